' Wraps the VeeVolgSysteem SOAP service: each callable method copies the inherited username and
' password into a request, calls the operation on the client from mGetConnection, and maps the
' reply into an NModels response. A reply whose Succes flag is false is thrown as
' VeeVolgSysteemException and caught within the same method, like any other exception in the Try,
' so failures surface only as an ERROR state with pException set. Upload replies pass through
' mProcessUploadItems and download replies through mProcessDownloadItems.
Namespace NServices.NVeeVolgSysteem
	Public Class VeeVolgSysteemManager
		Inherits BrireTix.NServices.NCommon.ServiceReference(Of BrireTix.NServices.NVeeVolgSysteem.NServices.VeeVolgSysteemClient)

#Region "Callable methods"
		''' <summary>
		''' Both flags go straight into the request's GetProcessedAnimals and GetDeletedAnimals
		''' fields; no filtering is done on this side.
		''' </summary>
		Public Overridable Function mDownloadAnimaldata(iProccessedAnimalsYN As Boolean, iDeletedAnimalsYN As Boolean) As NModels.DownloadAnimaldataResponse
			Dim qResult As New NModels.DownloadAnimaldataResponse
			Try
				'Call downloadservice
				Dim qRequest As New ref.nl.calvador.veevolgsysteem.DownloadRequest
				qRequest.Loginname = pUsername
				qRequest.Password = pPassword
				qRequest.GetProcessedAnimals = iProccessedAnimalsYN
				qRequest.GetDeletedAnimals = iDeletedAnimalsYN

				Dim qResponse As ref.nl.calvador.veevolgsysteem.DownloadResponse = MyBase.mGetConnection.DownloadAnimaldata(qRequest)

				'Check response
				If Not qResponse.Succes Then Throw New NExceptions.VeeVolgSysteemException(qResponse)

				' Items are taken only after the Succes check, so a failed reply never fills
				' pItems.
				qResult.pItems = mProcessDownloadItems(qResponse.Items)
				qResult.pState = mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.SUCCESS)

			Catch ex As Exception
				'Something went whrong. Log and return error
				mLog(ex)
				' The exception is kept on the result because it is not rethrown; callers must
				' check pState and pException.
				qResult.pException = ex
				qResult.pState = mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.ERROR)
			End Try

			'Return result
			Return qResult
		End Function

		''' <summary>
		''' Applies the same Processed and Deleted flags to every id in a single request; for ids
		''' {12, 40} with iProcessedYN True and iDeletedYN False, two items are sent, both Processed
		''' True and Deleted False.
		''' </summary>
		Public Function mChangeAnimalStatus(iVeeVolgAnimalIds() As Integer, iProcessedYN As Boolean, iDeletedYN As Boolean) As NModels.ChangeAnimalStatusResponse
			Dim qResult As New NModels.ChangeAnimalStatusResponse
			Try

				' An empty array skips the service call and reports NOT_NEEDED; a Nothing array
				' makes Count throw, which the Catch below turns into ERROR.
				If iVeeVolgAnimalIds.Count > 0 Then

					'Call changestatusservice
					Dim qRequest As New ref.nl.calvador.veevolgsysteem.ChangeAnimalStatusRequest
					qRequest.Loginname = pUsername
					qRequest.Password = pPassword
					qRequest.Changes = (From qVeeVolgAnimalId In iVeeVolgAnimalIds Select New ref.nl.calvador.veevolgsysteem.ChangeAnimalStatusItem With
											{
												.VeeVolgDierID = qVeeVolgAnimalId,
												.Deleted = iDeletedYN,
												.Processed = iProcessedYN
											}).ToArray

					Dim qResponse As ref.nl.calvador.veevolgsysteem.ChangeAnimalStatusResponse = MyBase.mGetConnection().ChangeAnimalStatus(qRequest)

					'Check response
					If Not qResponse.Succes Then Throw New NExceptions.VeeVolgSysteemException(qResponse)

					qResult.pState = mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.SUCCESS)
				Else
					'niks te doen, maar alles is gelukt
					qResult.pState = mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.NOT_NEEDED)
				End If

			Catch ex As Exception
				'Something went whrong. Log and return error
				mLog(ex)
				qResult.pException = ex
				qResult.pState = mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.ERROR)
			End Try

			'Return result
			Return qResult
		End Function

		''' <summary>
		''' ParamArray lets callers pass transport items one by one; with no arguments an empty
		''' array is sent as MailItems and the service's reply decides the outcome.
		''' </summary>
		Public Overridable Function mUploadTransport(ParamArray iUploadItems As ref.nl.calvador.veevolgsysteem.UploadItem_Transport()) As NModels.UploadResponse
			Dim qResult As New NModels.UploadResponse
			Try
				'Send mail
				Dim qRequest As New ref.nl.calvador.veevolgsysteem.UploadRequest_Transport
				qRequest.Loginname = pUsername
				qRequest.Password = pPassword
				qRequest.MailItems = iUploadItems

				Dim qResponse As ref.nl.calvador.veevolgsysteem.UploadResponse = MyBase.mGetConnection.UploadAnimalTransportdata(qRequest)

				'Check response
				If Not qResponse.Succes Then Throw New NExceptions.VeeVolgSysteemException(qResponse)

				' The per-item results are read only after the overall Succes check passes.
				qResult.pItems = mProcessUploadItems(qResponse.Items)
				qResult.pState = mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.SUCCESS)

			Catch ex As Exception
				'Something went whrong. Log and return error
				mLog(ex)
				qResult.pException = ex
				qResult.pState = mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.ERROR)
			End Try

			'Return result
			Return qResult
		End Function

		''' <summary>
		''' Follows the same flow as mUploadTransport, but sends slaughter items through
		''' UploadAnimalSlachtdata.
		''' </summary>
		Public Overridable Function mUploadSlaughter(ParamArray iUploadItems As ref.nl.calvador.veevolgsysteem.UploadItem_Slacht()) As NModels.UploadResponse
			Dim qResult As New NModels.UploadResponse
			Try
				'Send mail
				Dim qRequest As New ref.nl.calvador.veevolgsysteem.UploadRequest_Slacht
				qRequest.Loginname = pUsername
				qRequest.Password = pPassword
				qRequest.MailItems = iUploadItems

				Dim qResponse As ref.nl.calvador.veevolgsysteem.UploadResponse = MyBase.mGetConnection.UploadAnimalSlachtdata(qRequest)

				'Check response
				If Not qResponse.Succes Then Throw New NExceptions.VeeVolgSysteemException(qResponse)

				qResult.pItems = mProcessUploadItems(qResponse.Items)
				qResult.pState = mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.SUCCESS)

			Catch ex As Exception
				'Something went whrong. Log and return error
				mLog(ex)
				qResult.pException = ex
				qResult.pState = mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.ERROR)
			End Try

			'Return result
			Return qResult
		End Function
#End Region

#Region "Helpers"
		''' <summary>
		''' Availability checks are not offered here; any call raises NotSupportedException, so
		''' callers cannot use it to probe this service.
		''' </summary>
		Public Overrides Function mIsAvailable() As Boolean
			Throw New NotSupportedException
		End Function

		''' <summary>
		''' Copies the array into a list unchanged; a Nothing array makes ToList throw, so a
		''' successful reply without Items still ends as an ERROR result in mDownloadAnimaldata.
		''' </summary>
		Private Function mProcessDownloadItems(iDownloadItemsResponse() As ref.nl.calvador.veevolgsysteem.DownloadItem) As IList(Of ref.nl.calvador.veevolgsysteem.DownloadItem)
			Return iDownloadItemsResponse.ToList()
		End Function

		''' <summary>
		''' Maps each ResponseItem one-for-one and in order to an UploadItemResponse; unlike
		''' mProcessDownloadItems, a Nothing array yields an empty list instead of an error.
		''' </summary>
		Private Function mProcessUploadItems(iResponseItems() As ref.nl.calvador.veevolgsysteem.ResponseItem) As IList(Of NModels.UploadItemResponse)
			Dim qResult As New List(Of NModels.UploadItemResponse)
			If iResponseItems IsNot Nothing Then
				For Each qResponseItem As ref.nl.calvador.veevolgsysteem.ResponseItem In iResponseItems
					Dim qItemResult As New NModels.UploadItemResponse
					qItemResult.pSendTo = qResponseItem.SendTo
					qItemResult.pSuccess = qResponseItem.Succes
					qItemResult.pMessage = qResponseItem.Message

					qResult.Add(qItemResult)
				Next
			End If


			Return qResult
		End Function

#End Region

	End Class
End Namespace
