Partial Public Class k3dDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dx_all_d() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.dx_all_dColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""dx_all_d""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.dx_all_dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dx_all_x() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.dx_all_xColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""dx_all_x""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.dx_all_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zh0z() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zh0zColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zh0z""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zh0zColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zh0h() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zh0hColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zh0h""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zh0hColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zh00z() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zh00zColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zh00z""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zh00zColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zh00h() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zh00hColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zh00h""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zh00hColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zh000z() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zh000zColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zh000z""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zh000zColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zh000h() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zh000hColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zh000h""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zh000hColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zh_all_z() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zh_all_zColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zh_all_z""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zh_all_zColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zh_all_h() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.zh_all_hColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""zh_all_h""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.zh_all_hColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jrj() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.jrjColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""jrj""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.jrjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jrr() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.jrrColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""jrr""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.jrrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jr0j() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.jr0jColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""jr0j""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.jr0jColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jr0r() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.jr0rColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""jr0r""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.jr0rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jr00j() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.jr00jColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""jr00j""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.jr00jColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jr00r() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.jr00rColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""jr00r""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.jr00rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jr_all_j() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.jr_all_jColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""jr_all_j""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.jr_all_jColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jr_all_r() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletb.jr_all_rColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""tb""中列""jr_all_r""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabletb.jr_all_rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsawardNull() As Boolean
            Return Me.IsNull(Me.tabletb.awardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetawardNull()
            Me(Me.tabletb.awardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdanmaNull() As Boolean
            Return Me.IsNull(Me.tabletb.danmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdanmaNull()
            Me(Me.tabletb.danmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyn_kdanmaNull() As Boolean
            Return Me.IsNull(Me.tabletb.yn_kdanmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyn_kdanmaNull()
            Me(Me.tabletb.yn_kdanmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk_1maNull() As Boolean
            Return Me.IsNull(Me.tabletb.k_1maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk_1maNull()
            Me(Me.tabletb.k_1maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyn_k1maNull() As Boolean
            Return Me.IsNull(Me.tabletb.yn_k1maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyn_k1maNull()
            Me(Me.tabletb.yn_k1maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk_heweiNull() As Boolean
            Return Me.IsNull(Me.tabletb.k_heweiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk_heweiNull()
            Me(Me.tabletb.k_heweiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyn_kheweiNull() As Boolean
            Return Me.IsNull(Me.tabletb.yn_kheweiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyn_kheweiNull()
            Me(Me.tabletb.yn_kheweiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk_kuaduNull() As Boolean
            Return Me.IsNull(Me.tabletb.k_kuaduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk_kuaduNull()
            Me(Me.tabletb.k_kuaduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyn_kuaduNull() As Boolean
            Return Me.IsNull(Me.tabletb.yn_kuaduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyn_kuaduNull()
            Me(Me.tabletb.yn_kuaduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk_shigechaNull() As Boolean
            Return Me.IsNull(Me.tabletb.k_shigechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk_shigechaNull()
            Me(Me.tabletb.k_shigechaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyn_kshigechaNull() As Boolean
            Return Me.IsNull(Me.tabletb.yn_kshigechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyn_kshigechaNull()
            Me(Me.tabletb.yn_kshigechaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk_baishiheNull() As Boolean
            Return Me.IsNull(Me.tabletb.k_baishiheColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk_baishiheNull()
            Me(Me.tabletb.k_baishiheColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyn_kbaishiheNull() As Boolean
            Return Me.IsNull(Me.tabletb.yn_kbaishiheColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyn_kbaishiheNull()
            Me(Me.tabletb.yn_kbaishiheColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk_souweiheNull() As Boolean
            Return Me.IsNull(Me.tabletb.k_souweiheColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk_souweiheNull()
            Me(Me.tabletb.k_souweiheColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyn_ksouweiheNull() As Boolean
            Return Me.IsNull(Me.tabletb.yn_ksouweiheColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyn_ksouweiheNull()
            Me(Me.tabletb.yn_ksouweiheColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk_allzuxianNull() As Boolean
            Return Me.IsNull(Me.tabletb.k_allzuxianColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk_allzuxianNull()
            Me(Me.tabletb.k_allzuxianColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyn_allzuxianNull() As Boolean
            Return Me.IsNull(Me.tabletb.yn_allzuxianColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyn_allzuxianNull()
            Me(Me.tabletb.yn_allzuxianColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk_dwzuxian_bsNull() As Boolean
            Return Me.IsNull(Me.tabletb.k_dwzuxian_bsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk_dwzuxian_bsNull()
            Me(Me.tabletb.k_dwzuxian_bsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyn_kdwzuxian_bsNull() As Boolean
            Return Me.IsNull(Me.tabletb.yn_kdwzuxian_bsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyn_kdwzuxian_bsNull()
            Me(Me.tabletb.yn_kdwzuxian_bsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk_dwzuxian_sgNull() As Boolean
            Return Me.IsNull(Me.tabletb.k_dwzuxian_sgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk_dwzuxian_sgNull()
            Me(Me.tabletb.k_dwzuxian_sgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyn_kdwzuxian_sgNull() As Boolean
            Return Me.IsNull(Me.tabletb.yn_kdwzuxian_sgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyn_kdwzuxian_sgNull()
            Me(Me.tabletb.yn_kdwzuxian_sgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk_dwzuxian_bgNull() As Boolean
            Return Me.IsNull(Me.tabletb.k_dwzuxian_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk_dwzuxian_bgNull()
            Me(Me.tabletb.k_dwzuxian_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyn_kdwzuxian_bgNull() As Boolean
            Return Me.IsNull(Me.tabletb.yn_kdwzuxian_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyn_kdwzuxian_bgNull()
            Me(Me.tabletb.yn_kdwzuxian_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk_3weiNull() As Boolean
            Return Me.IsNull(Me.tabletb.k_3weiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk_3weiNull()
            Me(Me.tabletb.k_3weiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyn_k3weiNull() As Boolean
            Return Me.IsNull(Me.tabletb.yn_k3weiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyn_k3weiNull()
            Me(Me.tabletb.yn_k3weiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk_totalNull() As Boolean
            Return Me.IsNull(Me.tabletb.k_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk_totalNull()
            Me(Me.tabletb.k_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk_dingwNull() As Boolean
            Return Me.IsNull(Me.tabletb.k_dingwColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk_dingwNull()
            Me(Me.tabletb.k_dingwColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyn_dingwNull() As Boolean
            Return Me.IsNull(Me.tabletb.yn_dingwColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyn_dingwNull()
            Me(Me.tabletb.yn_dingwColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ish0Null() As Boolean
            Return Me.IsNull(Me.tabletb.h0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seth0Null()
            Me(Me.tabletb.h0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ish1Null() As Boolean
            Return Me.IsNull(Me.tabletb.h1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seth1Null()
            Me(Me.tabletb.h1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ish2Null() As Boolean
            Return Me.IsNull(Me.tabletb.h2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seth2Null()
            Me(Me.tabletb.h2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ish3Null() As Boolean
            Return Me.IsNull(Me.tabletb.h3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seth3Null()
            Me(Me.tabletb.h3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ish4Null() As Boolean
            Return Me.IsNull(Me.tabletb.h4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seth4Null()
            Me(Me.tabletb.h4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ish5Null() As Boolean
            Return Me.IsNull(Me.tabletb.h5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seth5Null()
            Me(Me.tabletb.h5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ish6Null() As Boolean
            Return Me.IsNull(Me.tabletb.h6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seth6Null()
            Me(Me.tabletb.h6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ish7Null() As Boolean
            Return Me.IsNull(Me.tabletb.h7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seth7Null()
            Me(Me.tabletb.h7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ish8Null() As Boolean
            Return Me.IsNull(Me.tabletb.h8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seth8Null()
            Me(Me.tabletb.h8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ish9Null() As Boolean
            Return Me.IsNull(Me.tabletb.h9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seth9Null()
            Me(Me.tabletb.h9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk0Null() As Boolean
            Return Me.IsNull(Me.tabletb.k0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk0Null()
            Me(Me.tabletb.k0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk1Null() As Boolean
            Return Me.IsNull(Me.tabletb.k1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk1Null()
            Me(Me.tabletb.k1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk2Null() As Boolean
            Return Me.IsNull(Me.tabletb.k2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk2Null()
            Me(Me.tabletb.k2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk3Null() As Boolean
            Return Me.IsNull(Me.tabletb.k3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk3Null()
            Me(Me.tabletb.k3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk4Null() As Boolean
            Return Me.IsNull(Me.tabletb.k4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk4Null()
            Me(Me.tabletb.k4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk5Null() As Boolean
            Return Me.IsNull(Me.tabletb.k5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk5Null()
            Me(Me.tabletb.k5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk6Null() As Boolean
            Return Me.IsNull(Me.tabletb.k6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk6Null()
            Me(Me.tabletb.k6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk7Null() As Boolean
            Return Me.IsNull(Me.tabletb.k7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk7Null()
            Me(Me.tabletb.k7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk8Null() As Boolean
            Return Me.IsNull(Me.tabletb.k8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk8Null()
            Me(Me.tabletb.k8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk9Null() As Boolean
            Return Me.IsNull(Me.tabletb.k9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk9Null()
            Me(Me.tabletb.k9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss0Null() As Boolean
            Return Me.IsNull(Me.tabletb.s0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets0Null()
            Me(Me.tabletb.s0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss1Null() As Boolean
            Return Me.IsNull(Me.tabletb.s1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets1Null()
            Me(Me.tabletb.s1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss2Null() As Boolean
            Return Me.IsNull(Me.tabletb.s2Column)
        End Function
        
    End Class
    
End Class
