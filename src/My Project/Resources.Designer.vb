Namespace My.Resources

    ''' <summary>
    ''' The images in Resources.resx that the forms' buttons show.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Diagramme() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Diagramme"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Drucker() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Drucker"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property jetzt() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("jetzt"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property weiter() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("weiter"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zurück() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zurück"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
