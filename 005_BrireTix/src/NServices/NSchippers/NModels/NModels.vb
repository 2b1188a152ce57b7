' Plain data shapes for the handheld data service: request objects are read by the URL builders,
' and response objects are filled by Json.NET matching JSON property names to these field names.
' Nullable fields let an absent request filter be left out of the URL and an absent JSON value
' stay Nothing.
Namespace NServices.NSchippers.NModels

	Public Class DataRequest
		Public from As Date?
		Public till As Date?
		Public handheld As Integer?
		Public limit As Integer?
		Public offset As Integer?
	End Class
	Public Class DataResponse
		''' <summary>
		''' Stays Nothing when the JSON has no items property.
		''' </summary>
		Public items As DataResponseItem()
	End Class
	Public Class DataResponseItem
		Public timestamp As Date?
		Public tagId As String
		Public type As Integer?
		Public mother As String
		Public mother_additional As String
		Public father As String
		Public father_additional As String
		Public additional As String
		Public created As Date?
		Public handheld_serial As String
		Public additional_receiver As String
		Public additional_listnumber As String
		Public additional_boxnumber As String
	End Class

	Public Class OverviewRequest
		Public from As Date?
		Public till As Date?
		Public handheld As Integer?
		Public limit As Integer?
		Public offset As Integer?
	End Class
	Public Class OverviewResponse
		Public handhelds As OverviewResponseHandheld()
		''' <summary>
		''' Count reported alongside the handheld list; Nothing if the JSON omits it.
		''' </summary>
		Public datacount As Integer?
	End Class
	Public Class OverviewResponseHandheld
		Public id As Integer?
		Public serial_number As String
	End Class

End Namespace
