' Outcome of one upload item: its SendTo target, success flag and message.
Namespace NServices.NVeeVolgSysteem.NModels
	Public Class UploadItemResponse
		Public Property pSendTo As String
		Public Property pSuccess As Boolean
		Public Property pMessage As String
	End Class
End Namespace
