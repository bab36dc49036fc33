Namespace My.Resources

    'Strongly typed access to the project's resources in Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleName()> _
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

        Friend ReadOnly Property velsavia200x100() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("velsavia200x100"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
