' Holds one attachment as raw bytes together with its file name.
Namespace NServices.BSPortal.NModels
    Public Class ExchMessageAttachement
        Public Property pContent As Byte()
        Public Property pFilename As String
    End Class
End Namespace
