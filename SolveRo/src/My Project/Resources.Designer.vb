Namespace My.Resources

    'The project's resources (My Project/Resources.resx); Green is a blank placeholder image.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then resourceMan = New Global.System.Resources.ResourceManager("SolveRo.Resources", GetType(Resources).Assembly)
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Green() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Green"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
