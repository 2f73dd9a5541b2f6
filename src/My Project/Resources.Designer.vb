Namespace My.Resources

    ''' <summary>
    ''' The program's pictures, read from the embedded Resources.resx by name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("PerioPad.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = Value
            End Set
        End Property

        Friend ReadOnly Property app() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("app", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property app2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("app2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bar1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bar1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ber2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ber2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bg1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bg1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bg2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bg2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bg3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bg3", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bg4() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bg4", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bg5() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bg5", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bg6() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bg6", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bg7() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bg7", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Close() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Close", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Close2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Close2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property colorfu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("colorfu", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Facebook() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Facebook", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fullzi() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fullzi", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mini() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mini", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property miniclose() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("miniclose", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
