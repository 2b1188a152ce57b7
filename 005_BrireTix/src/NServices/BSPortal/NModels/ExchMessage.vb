' Carries one outgoing message: credentials, subject and body text, a list of BaseRelation
' receivers and a list of file attachments.
Namespace NServices.BSPortal.NModels
    Public Class ExchMessage
        Public Property pUsername As String
        Public Property pPassword As String
        Public Property pSubject As String
        Public Property pMessage As String
        Public Property pReceivers As IList(Of BaseRelation)
        Public Property pAttachements As IList(Of ExchMessageAttachement)
    End Class
End Namespace
