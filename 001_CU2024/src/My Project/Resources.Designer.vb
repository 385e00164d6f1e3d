' The project's own resources (My Project\Resources.resx, embedded as CU2024.Resources.resources).
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("CU2024.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ' The program's icon, shown by the forms as IconOptions.Image.
        Friend ReadOnly Property CU2024() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CU2024"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
