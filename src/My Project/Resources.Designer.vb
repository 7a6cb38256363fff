Namespace My.Resources

    ''' <summary>The project's images, read from My Project\Resources.resx.</summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Makini_PDF.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property tigo1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tigo1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vodacom_m_pesa() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("vodacom_m_pesa", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property makini_pdf() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("makini_pdf", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property baseline_close_black_18dp() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("baseline_close_black_18dp", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property baseline_minimize_black_18dp() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("baseline_minimize_black_18dp", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property maximize() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("maximize", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pdf_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Pdf_icon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wesite() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wesite", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bottom2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bottom2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bottomsecond() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bottomsecond", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Loading_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Loading_icon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnconcert() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnconcert", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
