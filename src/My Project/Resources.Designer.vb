Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("TorvaBex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property adateoccurring_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("adateoccurring_16x16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property adateoccurring_16x161() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("adateoccurring_16x161", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property adateoccurring_16x162() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("adateoccurring_16x162", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chartsshowlegend_16x161() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("chartsshowlegend_16x161", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chartsshowlegend_16x162() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("chartsshowlegend_16x162", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chartsshowlegend_16x163() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("chartsshowlegend_16x163", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chartsshowlegend_32x321() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("chartsshowlegend_32x321", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property clear_16x161() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("clear_16x161", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property clear_32x321() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("clear_32x321", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close_16x16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close_16x161() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close_16x161", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close_32x321() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close_32x321", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property crossdatasourcefiltering__16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("crossdatasourcefiltering__16x16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exportfile_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exportfile_16x16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exportfile_16x161() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exportfile_16x161", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exportfile_32x321() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exportfile_32x321", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property filter_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("filter_16x16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print_16x16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print_16x161() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print_16x161", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print_32x321() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print_32x321", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tag_16x161() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tag_16x161", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
