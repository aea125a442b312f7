Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  强类型资源类，读取 Resources.resx 中的图片与图标。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("k3d.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property big() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("big"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis0() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis0"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis4() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis4"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis5() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis5"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis6() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis6"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis7() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis7"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis8() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis8"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dis9() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis9"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property he() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("he"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ji() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ji"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rou() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rou"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property small() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("small"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tl_his() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tl_his"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tl_open() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tl_open"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property toolbk() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("toolbk"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zi() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zi"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property k3d() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("k3d"), Global.System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
