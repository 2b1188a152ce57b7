' Wraps the portal web service client returned by mGetConnection and turns local models into
' portal request objects. Session state lives in _sessionId: mSessionOpen sets it,
' mSaveBaseRelation requires it, mSendEmail attaches it only if present, and mSessionClose reads
' it and then clears it. The fetch methods each stamp a fresh request id and set a timeout on the
' base class before calling. The import, export and measurement methods catch exceptions, pass
' them to mLog, and return False, handing results back through ByRef parameters.
Imports BrireTix.NServices.BSPortal.NModels
Imports BrireTix.ref.nl.dalnora.portal
Imports System.ServiceModel

Namespace NServices.BSPortal
	Public Class Service
		Inherits NCommon.WebService(Of BrireTix.ref.nl.dalnora.portal.Index)

#Region "Public Class Service"

#Region "Private Declarations, Constructor"
		''' <summary>
		''' Nothing until mSessionOpen gets an OK response, and reset to Nothing by mSessionClose;
		''' pSessionOpened reports whether it holds a value.
		''' </summary>
		Private _sessionId As Integer? = Nothing
		Private Shared _exchMessageTypes As IDictionary(Of String, Integer) = New Dictionary(Of String, Integer)

		Sub New()

		End Sub

#End Region

#Region "Public Methods"

		''' <summary>
		''' Sends the client's id, code and name with a fixed version string. On OK it stores the
		''' returned session id and overwrites iWebserviceClient.pClientId with the id the portal
		''' returned, so the caller's object changes. Any other state returns False and leaves
		''' _sessionId as it was; exceptions from the call are not caught here.
		''' </summary>
		Public Overloads Overridable Function mSessionOpen(iWebserviceClient As WebserviceClient) As Boolean
			Dim vReturn = False

			Dim vServiceRequest As New SessionOpen_Request()
			vServiceRequest.pVersion = "11"
			vServiceRequest.pWebserviceClientId = iWebserviceClient.pClientId
			vServiceRequest.pWebserviceClientCode = iWebserviceClient.pClientCode
			vServiceRequest.pWebserviceClientName = iWebserviceClient.pClientName

			Dim vServiceResponse As SessionOpen_Response = mGetConnection.mSessionOpen(vServiceRequest)

			If vServiceResponse.pState = EResponseState.OK Then

				vReturn = True
				_sessionId = vServiceResponse.pWebserviceSessionId
				iWebserviceClient.pClientId = vServiceResponse.pWebserviceClientId

			End If

			Return vReturn

		End Function

		''' <summary>
		''' Needs an open session, because _sessionId.Value throws InvalidOperationException when it
		''' is Nothing. The id is cleared only after the remote call returns, so if that call
		''' throws, the session still counts as open.
		''' </summary>
		Public Overloads Overridable Sub mSessionClose()

			Dim vServiceRequest As New SessionClose_Request
			vServiceRequest.pSessionId = _sessionId.Value

			mGetConnection.mSessionClose(vServiceRequest)

			_sessionId = Nothing

		End Sub

		Public Overloads Overridable Function mAddExchAnimalInfo(iRequest As AddExchAnimalInfo_Request) As AddExchAnimalInfo_Response
			Return mGetConnection.mAddExchAnimalInfo(iRequest)
		End Function

		''' <summary>
		''' Each RelationRequest becomes one relation entry, and an empty list sends an empty array.
		''' RequestId is a new GUID in "D" format (hyphenated, 36 characters), so two calls never
		''' share an id.
		''' </summary>
		Public Overloads Overridable Function mGetExchHbMeasurements(iRelationRequests As List(Of RelationRequest)) As GetExchHbMeasurement_Response
			Dim vRequest As New GetExchHbMeasurement_Request()
			vRequest.RequestId = System.Guid.NewGuid().ToString("D")
			vRequest.Relations = (From q In iRelationRequests
							 Select New GetExchHbMeasurement_Request_Relation With {.RelationType = q.pRelationNumberType, .RelationNumber = q.pRelationNumber, .DateFrom = q.pDateFrom, .RecordCount = q.pRecordCount}).ToArray()
			' The timeout is applied to the base connection before the call, so it covers this
			' request.
			MyBase.mSetTimeout(120)
			Return mGetConnection.mGetExchHbMeasurement(vRequest)
		End Function

		''' <summary>
		''' Same pattern as mGetExchHbMeasurements, but each relation also carries pRecordNumber,
		''' and the timeout is 200 instead of 120.
		''' </summary>
		Public Overloads Overridable Function mGetExchTreatments(iRelationRequests As List(Of RelationRequest)) As GetExchTreatment_Response
			Dim vRequest As New GetExchTreatment_Request()
			vRequest.RequestId = System.Guid.NewGuid().ToString("D")
			vRequest.Relations = (From q In iRelationRequests
							 Select New GetExchTreatment_Request_Relation With {.RelationType = q.pRelationNumberType, .RelationNumber = q.pRelationNumber, .DateFrom = q.pDateFrom, .RecordCount = q.pRecordCount, .RecordNumber = q.pRecordNumber}).ToArray()
			MyBase.mSetTimeout(200)
			Return mGetConnection.mGetExchTreatment(vRequest)
		End Function

		Public Overloads Overridable Function mGetExchImportData(iRelationRequests As List(Of RelationRequest)) As GetExchImportData_Response
			Dim vRequest As New GetExchImportData_Request()
			vRequest.RequestId = System.Guid.NewGuid().ToString("D")
			' pDateFrom is sent as DateTimeFrom, and each relation carries its import destination
			' code.
			vRequest.Relations = (From q In iRelationRequests
							 Select New GetExchImportData_Request_Relation With {.RelationType = q.pRelationNumberType, .RelationNumber = q.pRelationNumber, .DateTimeFrom = q.pDateFrom, .ImportDestinationCode = q.pImportDestinationCode}).ToArray()
			MyBase.mSetTimeout(120)
			Return mGetConnection.mGetExchImportData(vRequest)
		End Function

		''' <summary>
		''' Builds an EMAIL-type message in which every receiver becomes a TO recipient. Attachments
		''' are copied by content and file name. Returns True only when the response state is OK.
		''' </summary>
		Public Overloads Overridable Function mSendEmail(iExchMessage As ExchMessage) As Boolean
			Dim vReturn = False

			Dim vExchMessage = New AddExchMessage_Request_ExchMessage
			Dim vExchMessageReceivers As New List(Of AddExchMessage_Request_ExchMessageReceiver)

			If iExchMessage.pReceivers IsNot Nothing AndAlso iExchMessage.pReceivers.Count > 0 Then
				For Each vReceiver In iExchMessage.pReceivers

					Dim vExchMessageReceiver As New AddExchMessage_Request_ExchMessageReceiver
					vExchMessageReceiver.pBaseRelationId = vReceiver.pRelationId
					vExchMessageReceiver.pName = vReceiver.pCompanyName
					vExchMessageReceiver.pEmail = vReceiver.pEmail
					vExchMessageReceiver.pRecipientType = AddExchMessage_Request_ExchRecipientType.TO

					vExchMessageReceivers.Add(vExchMessageReceiver)

				Next
			End If
			' Assigned even when there are no receivers, so the request carries an empty array
			' rather than Nothing; the same holds for attachments below.
			vExchMessage.pExchMessageReceivers = vExchMessageReceivers.ToArray

			Dim vExchMessageAttachments As New List(Of AddExchMessage_Request_ExchMessageAttachment)
			If iExchMessage.pAttachements IsNot Nothing AndAlso iExchMessage.pAttachements.Count > 0 Then
				For Each vAttachement In iExchMessage.pAttachements
					Dim vExchMessageAttachment As New AddExchMessage_Request_ExchMessageAttachment
					vExchMessageAttachment.pFilecontent = vAttachement.pContent
					vExchMessageAttachment.pFilename = vAttachement.pFilename

					vExchMessageAttachments.Add(vExchMessageAttachment)
				Next
			End If
			vExchMessage.pExchMessageAttachments = vExchMessageAttachments.ToArray

			vExchMessage.pExchMessageTypeBrightCode = AddExchMessage_Request_ExchMessageType.EMAIL
			vExchMessage.pSubject = iExchMessage.pSubject
			vExchMessage.pMessage = iExchMessage.pMessage

			Dim vBaseUser As AddExchMessage_Request_BaseUser = Nothing

			' A BaseUser block is sent when either the username or the password is non-empty;
			' otherwise pBaseUser stays Nothing. The password is passed through
			' NHelpers.MD5Generator.mGetMD5 rather than sent as given.
			If Not String.IsNullOrEmpty(iExchMessage.pUsername) OrElse
			   Not String.IsNullOrEmpty(iExchMessage.pPassword) Then

				vBaseUser = New AddExchMessage_Request_BaseUser
				vBaseUser.pUsername = iExchMessage.pUsername
				vBaseUser.pPassword = NHelpers.MD5Generator.mGetMD5(iExchMessage.pPassword)

			End If

			Dim vRequest As New AddExchMessage_Request
			vRequest.pBaseUser = vBaseUser
			vRequest.pExchMessage = vExchMessage

			Dim vClient As Index = mGetConnection
			' The session is attached to the client's SessionValue only when one is open, so
			' e-mail can also be sent without a session.
			If _sessionId IsNot Nothing Then
				vClient.SessionValue = New Session
				vClient.SessionValue.pSessionId = _sessionId.Value
			End If

			Dim vResponse As AddExchMessage_Response = vClient.mAddExchMessage(vRequest)
			If vResponse.pState = EResponseState.OK Then
				vReturn = True
			End If

			Return vReturn
		End Function

		''' <summary>
		''' Throws before building anything when no session is open. The relation is always flagged
		''' as an exchange relation. On OK, the portal's relation id is written back into
		''' iBaseRelation.pRelationId, so the caller's object changes.
		''' </summary>
		Public Overridable Function mSaveBaseRelation(iBaseRelation As BaseRelation) As Boolean
			Dim vReturn = False

			If _sessionId Is Nothing Then
				Throw New Exception("No session available")
			End If

			Dim vRequest As New SaveBaseRelation_Request

			vRequest.pRelation = New SaveBaseRelation_Request_Relation
			vRequest.pRelation.pExchRelationYN = True
			vRequest.pRelation.pCompanyName = iBaseRelation.pCompanyName

			'Optional
			If Not String.IsNullOrEmpty(iBaseRelation.pEmail) Then
				Dim vMailAddress As New SaveBaseRelation_Request_RelationMailAddress
				vMailAddress.pIsDefaultYN = True
				vMailAddress.pMailAddressTypeId = 1 'EMAIL = 1 
				vMailAddress.pValue = iBaseRelation.pEmail
				vRequest.pRelation.pRelationMailAddresses = {vMailAddress}
			End If


			Dim vClient As Index = mGetConnection
			vClient.SessionValue = New Session
			vClient.SessionValue.pSessionId = _sessionId.Value

			Dim vResponse As SaveBaseRelation_Response = vClient.mSaveBaseRelation(vRequest)
			If vResponse.pState = EResponseState.OK Then
				iBaseRelation.pRelationId = vResponse.pRelationId
				vReturn = True
			End If

			Return vReturn
		End Function

		''' <summary>
		''' Requests export data for a profile, starting from an optional date and record id. The
		''' ByRef outputs are assigned only when the response is non-null and OK; otherwise they
		''' keep the values the caller passed in. Exceptions are logged and give False.
		''' </summary>
		Public Overridable Function mGetExchExportData(iExchProfileCode As String, iDateTimeFrom As DateTime?, iRecordIdFrom As Long?, ByRef oDateTimeUntil As DateTime?, ByRef oRecordIdUntil As Long?, ByRef oIsLastYN As Boolean, ByRef oFileContent As Byte(), ByRef oFileName As String) As Boolean
			Dim vReturn = False

			Try
				Dim vRequest As New GetExchExportData_Request
				vRequest.ExportProfileCode = iExchProfileCode
				vRequest.DateTimeFrom = iDateTimeFrom
				vRequest.RecordIdFrom = iRecordIdFrom

				Dim vResponse As GetExchExportData_Response = mGetConnection.mGetExchExportData(vRequest)
				If vResponse IsNot Nothing AndAlso vResponse.pState = EResponseState.OK Then
					oDateTimeUntil = vResponse.pDateTimeUntil
					' The until values and the IsLast flag come from the export file object, while
					' oDateTimeUntil comes from the response itself.
					oRecordIdUntil = vResponse.pExportFile.RecordIdUntil
					oIsLastYN = vResponse.pExportFile.IsLastYN
					oFileContent = vResponse.pExportFile.FileContent
					oFileName = vResponse.pExportFile.FileName
					vReturn = True
				End If
			Catch ex As Exception
				mLog(ex)
			End Try

			Return vReturn
		End Function

		''' <summary>
		''' Uploads a file's bytes under an import profile. Success means any state other than
		''' FAILED, so a non-OK state that is not FAILED still returns True and fills in the id and
		''' counts.
		''' </summary>
		Public Overridable Function mAddExchImportData(iExchProfileCode As String, iFileContent As Byte(), ByRef oResponseCode As String, ByRef oResponseMessage As String, ByRef oExchImportDataId As Integer?, ByRef oCountTotal As Integer, ByRef oCountFailed As Integer, ByRef oCountProcessed As Integer) As Boolean
			Dim vReturn = False

			Try
				Dim vRequest As New AddExchImportData_Request
				vRequest.ImportProfileCode = iExchProfileCode
				vRequest.ImportData = iFileContent

				Dim vResponse As AddExchImportData_Response = mGetConnection.mAddExchImportData(vRequest)
				' The code and message are copied whatever the state, so a caller can read them
				' even when False is returned.
				oResponseCode = vResponse.pCode
				oResponseMessage = vResponse.pMessage
				If vResponse IsNot Nothing AndAlso vResponse.pState <> EResponseState.FAILED Then
					oExchImportDataId = vResponse.pExchImportDataId
					oCountTotal = vResponse.pCountTotal
					oCountFailed = vResponse.pCountFailed
					oCountProcessed = vResponse.pCountProcessed
					vReturn = True
				End If


			Catch ex As Exception
				mLog(ex)
			End Try

			Return vReturn
		End Function

		''' <summary>
		''' Each HBMeasurement becomes its own animal entry holding exactly one measurement. For
		''' example, three measurements for the same tag send three animal entries, each with a
		''' single measurement. Success means any state other than FAILED, as in mAddExchImportData.
		''' </summary>
		Public Overridable Function mAddExchHbMeasurements(iRelationNumber As String, iRelationType As String, iLaboratory As String, iHbMeasurements As IEnumerable(Of HBMeasurement), ByRef oResponseCode As String, ByRef oResponseMessage As String) As Boolean
			Dim vReturn = False

			Try
				Dim vRequest As New AddExchHbMeasurement_Request
				vRequest.RequestId = System.Guid.NewGuid().ToString("D")
				vRequest.RelationNumber = iRelationNumber
				vRequest.RelationType = iRelationType
				vRequest.Laboratory = iLaboratory

				Dim vAnimals As New List(Of AddExchHbMeasurement_Request_Animal)
				For Each vHbMeasurement As HBMeasurement In iHbMeasurements
					Dim vAnimal As New AddExchHbMeasurement_Request_Animal

					vAnimal.TagCountry = vHbMeasurement.TagCountry
					vAnimal.TagNumber = vHbMeasurement.TagNumber

					Dim vMeasurement As New AddExchHbMeasurement_Request_Measurement
					vMeasurement.Department = vHbMeasurement.Department
					vMeasurement.ExpectedHbValue = vHbMeasurement.ExpectedHbValue
					vMeasurement.FirstAnimal = vHbMeasurement.FirstAnimal
					vMeasurement.HbType = vHbMeasurement.HbType
					vMeasurement.HbValue = vHbMeasurement.HbValue
					vMeasurement.InjectionCC = vHbMeasurement.InjectionCC
					vMeasurement.InjectionCount = vHbMeasurement.InjectionCount
					vMeasurement.MeasurementDate = vHbMeasurement.MeasurementDate
					vMeasurement.MeasurementNumber = vHbMeasurement.MeasurementNumber
					vMeasurement.SequenceNumber = vHbMeasurement.SequenceNumber
					vMeasurement.SerumValue = vHbMeasurement.SerumValue

					vAnimal.Measurements = {vMeasurement}
					vAnimals.Add(vAnimal)
				Next
				vRequest.Animals = vAnimals.ToArray

				Dim vResponse As AddExchHbMeasurement_Response = mGetConnection.mAddExchHbMeasurement(vRequest)
				' The code and message are returned whatever the state.
				oResponseCode = vResponse.pCode
				oResponseMessage = vResponse.pMessage

				If vResponse IsNot Nothing AndAlso vResponse.pState <> EResponseState.FAILED Then
					vReturn = True
				End If

			Catch ex As Exception
				mLog(ex)
			End Try

			Return vReturn
		End Function

		''' <summary>
		''' True only when the portal answers OK. Any exception is swallowed and gives False, and
		''' unlike the methods above, nothing is passed to mLog.
		''' </summary>
		Public Overrides Function mIsAvailable() As Boolean
			Dim vResult As Boolean = False

			Try
				Dim vClient As Index = mGetConnection()
				Dim vRequest As New IsAvailable_Request
				vResult = (vClient.mIsAvailable(vRequest).pState = EResponseState.OK)
			Catch ex As Exception

			End Try

			Return vResult

		End Function

#End Region

#Region "Public Properties"

		''' <summary>
		''' True from a successful mSessionOpen until mSessionClose resets the id.
		''' </summary>
		Public ReadOnly Property pSessionOpened()
			Get
				Return _sessionId IsNot Nothing
			End Get
		End Property

#End Region

#End Region

	End Class
End Namespace
