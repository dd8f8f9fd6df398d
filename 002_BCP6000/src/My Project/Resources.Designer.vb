Namespace My.Resources

    'The images of Resources.resx, read as the designer's generated module would read them.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("BCP6000.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property j0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("j0"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property j2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("j2"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
