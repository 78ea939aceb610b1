Namespace My.Resources

    'Strongly typed access to the project's resources (My/Resources.resx).
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("InstantCoupon.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property application_exit() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("application_exit", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property document_print() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("document_print", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property emblem_symbolic_link() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("emblem_symbolic_link", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property media_optical_burn() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("media_optical_burn", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property view_refresh() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("view_refresh", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property list_remove() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("list_remove", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property system_run() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("system_run", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property network_transmit_receive() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("network_transmit_receive", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
