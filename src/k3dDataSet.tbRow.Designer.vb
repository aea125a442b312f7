Partial Public Class k3dDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbRow
        Inherits Global.System.Data.DataRow
        
        Private tabletb As tbDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yn_kdanma() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.yn_kdanmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""yn_kdanma""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.yn_kdanmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k_1ma() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.k_1maColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k_1ma""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k_1maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yn_k1ma() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.yn_k1maColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""yn_k1ma""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.yn_k1maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k_hewei() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.k_heweiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k_hewei""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k_heweiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yn_khewei() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.yn_kheweiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""yn_khewei""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.yn_kheweiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k_kuadu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.k_kuaduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k_kuadu""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k_kuaduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yn_kuadu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.yn_kuaduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""yn_kuadu""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.yn_kuaduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k_shigecha() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.k_shigechaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k_shigecha""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k_shigechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yn_kshigecha() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.yn_kshigechaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""yn_kshigecha""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.yn_kshigechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k_baishihe() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.k_baishiheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k_baishihe""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k_baishiheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yn_kbaishihe() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.yn_kbaishiheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""yn_kbaishihe""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.yn_kbaishiheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k_souweihe() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.k_souweiheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k_souweihe""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k_souweiheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yn_ksouweihe() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.yn_ksouweiheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""yn_ksouweihe""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.yn_ksouweiheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k_allzuxian() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.k_allzuxianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k_allzuxian""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k_allzuxianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yn_allzuxian() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.yn_allzuxianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""yn_allzuxian""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.yn_allzuxianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k_dwzuxian_bs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.k_dwzuxian_bsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k_dwzuxian_bs""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k_dwzuxian_bsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yn_kdwzuxian_bs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.yn_kdwzuxian_bsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""yn_kdwzuxian_bs""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.yn_kdwzuxian_bsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k_dwzuxian_sg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.k_dwzuxian_sgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k_dwzuxian_sg""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k_dwzuxian_sgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yn_kdwzuxian_sg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.yn_kdwzuxian_sgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""yn_kdwzuxian_sg""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.yn_kdwzuxian_sgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k_dwzuxian_bg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.k_dwzuxian_bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k_dwzuxian_bg""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k_dwzuxian_bgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yn_kdwzuxian_bg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.yn_kdwzuxian_bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""yn_kdwzuxian_bg""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.yn_kdwzuxian_bgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k_3wei() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.k_3weiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k_3wei""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k_3weiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yn_k3wei() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.yn_k3weiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""yn_k3wei""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.yn_k3weiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k_total() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.k_totalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k_total""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k_dingw() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.k_dingwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k_dingw""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k_dingwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yn_dingw() As String
            Get
                Try 
                    Return CType(Me(Me.tabletb.yn_dingwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""yn_dingw""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.yn_dingwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h0() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.h0Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""h0""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.h0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.h1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""h1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.h1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.h2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""h2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.h2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h3() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.h3Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""h3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.h3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h4() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.h4Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""h4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.h4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h5() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.h5Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""h5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.h5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h6() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.h6Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""h6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.h6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h7() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.h7Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""h7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.h7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h8() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.h8Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""h8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.h8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h9() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.h9Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""h9""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.h9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k0() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.k0Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k0""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.k1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.k2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k3() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.k3Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k4() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.k4Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k5() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.k5Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k6() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.k6Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k7() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.k7Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k8() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.k8Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k9() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.k9Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""k9""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.k9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s0() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.s0Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""s0""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.s0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.s1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""s1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.s1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.s2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""s2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.s2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s3() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.s3Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""s3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.s3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
