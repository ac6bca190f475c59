Namespace My.Resources

    ''' <summary>
    ''' The program's resources, read from Resources.resx (embedded as GarleRex.Resources.resources).
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("GarleRex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property import() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("import"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
