'------------------------------------------------------------------------------
' The project's images, kept in Resources.resx. Every image is a blank placeholder.
'------------------------------------------------------------------------------
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("CyreVik.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Cancel1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cancel1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Control_Panel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Control_Panel"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DLL_File() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DLL_File"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Downloadable() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Downloadable"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GoLtrHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GoLtrHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Internet_Explorer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Internet_Explorer"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MSN() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MSN"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mozilla() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mozilla"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Paypal() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Paypal"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Power_of_Internet() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Power_of_Internet"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Run() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Run"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Settings() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Settings"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Super_Effect() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Super_Effect"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Technical_Support() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Technical_Support"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Utilities() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Utilities"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Vista_Disk_Defragmenter() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Vista_Disk_Defragmenter"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Windows_Theme() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Windows_Theme"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
