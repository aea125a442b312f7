Option Strict Off
Option Explicit On

Partial Public Class k3dDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s4() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.s4Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""s4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.s4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s5() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.s5Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""s5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.s5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s6() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.s6Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""s6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.s6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s7() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.s7Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""s7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.s7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s8() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.s8Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""s8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.s8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s9() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.s9Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""s9""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.s9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zb0() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zb0Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zb0""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zb0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zb1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zb1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zb1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zb1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zb2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zb2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zb2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zb2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zb3() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zb3Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zb3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zb3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zb4() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zb4Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zb4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zb4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zb5() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zb5Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zb5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zb5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zb6() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zb6Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zb6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zb6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zb7() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zb7Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zb7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zb7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zb8() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zb8Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zb8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zb8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zb9() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zb9Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zb9""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zb9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zs0() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zs0Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zs0""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zs0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zs1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zs1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zs1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zs1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zs2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zs2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zs2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zs2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zs3() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zs3Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zs3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zs3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zs4() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zs4Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zs4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zs4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zs5() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zs5Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zs5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zs5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zs6() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zs6Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zs6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zs6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zs7() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zs7Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zs7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zs7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zs8() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zs8Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zs8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zs8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zs9() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zs9Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zs9""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zs9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zg0() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zg0Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zg0""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zg0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zg1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zg1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zg1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zg1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zg2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zg2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zg2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zg2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zg3() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zg3Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zg3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zg3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zg4() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zg4Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zg4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zg4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zg5() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zg5Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zg5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zg5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zg6() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zg6Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zg6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zg6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zg7() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zg7Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zg7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zg7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zg8() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zg8Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zg8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zg8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zg9() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zg9Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zg9""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zg9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property u0() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.u0Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""u0""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.u0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property u1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.u1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""u1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.u1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property u2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.u2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""u2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.u2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property u00() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.u00Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""u00""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.u00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property u01() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.u01Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""u01""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.u01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property u02() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.u02Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""u02""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.u02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property u000() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.u000Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""u000""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.u000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property u001() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.u001Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""u001""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.u001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property u002() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.u002Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""u002""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.u002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property u_all_b() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.u_all_bColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""u_all_b""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.u_all_bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property u_all_s() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.u_all_sColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""u_all_s""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.u_all_sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property u_all_g() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.u_all_gColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""u_all_g""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.u_all_gColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dx0d() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.dx0dColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""dx0d""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.dx0dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dx0x() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.dx0xColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""dx0x""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.dx0xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dx00d() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.dx00dColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""dx00d""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.dx00dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dx00x() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.dx00xColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""dx00x""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.dx00xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dx000d() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.dx000dColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""dx000d""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.dx000dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dx000x() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.dx000xColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""dx000x""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.dx000xColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
