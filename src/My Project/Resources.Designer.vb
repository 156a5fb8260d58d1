Namespace My.Resources

    'A strongly-typed resource module for My Project\Resources.resx; its images are blank placeholders.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ConnectToOMEGA.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property TaskHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TaskHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PrintHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PrintHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ProtectSubdocumentHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ProtectSubdocumentHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HomeHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HomeHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property openfolderHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("openfolderHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DeleteFolderHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DeleteFolderHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AttachmentHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AttachmentHS"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
