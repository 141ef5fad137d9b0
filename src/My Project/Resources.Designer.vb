Namespace My.Resources

    ''' <summary>
    ''' The images of Form1, read from My Project/Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Anticollisione_Client.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property AT() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AT"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property b245960a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b245960a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dash3d() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dash3d"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_aiuto_80() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_aiuto_80"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_informazioni_40__1_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_informazioni_40__1_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_sblocca_2_64() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_sblocca_2_64"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
