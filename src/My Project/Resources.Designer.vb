Namespace My.Resources

    'This module holds the project's resources from My Project/Resources.resx.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        'Returns the cached ResourceManager instance used by this module.
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ScrollBar.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property project_support() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("project_support"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
