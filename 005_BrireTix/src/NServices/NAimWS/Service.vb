' Calls a SOAP web service through the AimWSClient proxy, which takes one batchJob XML document
' and returns a batchJobResponse, for three transaction kinds: animal details (AD), movement
' registration (MOV) and movement preclearance (MPC). Each call builds a batchJob object,
' serializes it with XmlSerializer into an XElement and wraps it in a serviceProcessorRequest. It
' sends that over an HTTPS binding that demands a client certificate, deserializes the reply and
' maps it into the shared result models. The certificate lives in one field filled by
' mSetCertificate and is copied onto the client before each send. mGetAnimalDetails can chain into
' mGetMovementPreclearance, feeding it a business id taken from the details it has just mapped.
Imports System.Security.Cryptography.X509Certificates
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports BrireTix.NHelpers.Enum
Imports BrireTix.NServices.NAimWS.NEnums
Imports BrireTix.NServices.NAimWS.NModels
Imports BrireTix.NServices.NAimWS.NServices
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels
Imports System.Text
Imports System.Xml.Serialization
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Net

Namespace NServices.NAimWS
    Partial Public Class Service
        Inherits NCommon.ServiceReference(Of AimWSClient)

#Region " Attributes "

        ''' <summary>
        ''' Client certificate loaded by mSetCertificate and assigned to the proxy's
        ''' ClientCredentials before each request; it stays Nothing until mSetCertificate succeeds,
        ''' and the transport binding from mGetBinding needs it.
        ''' </summary>
        Private _aimCertificate As X509Certificate2

#End Region

#Region " Methods - Public "

        ''' <summary>
        ''' Always reports the service as available; nothing is probed.
        ''' </summary>
        Public Overrides Function mIsAvailable() As Boolean

            Return True
        End Function

        ''' <summary>
        ''' Runs an AD transaction for one tag, then optionally an MPC transaction for the resulting
        ''' business id, and returns one AnimalDetails holding the raw XML, the state, the mapped
        ''' animal data and, when requested, the export eligibility.
        ''' </summary>
        Public Overridable Function mGetAnimalDetails(iRelationId As Integer,
                                                      iExportBusinessId As String,
                                                      iAnimalTagCountry As ECountry,
                                                      iTagNumber As String,
                                                      Optional iExportCountryCode As String = Nothing,
                                                      Optional iExportType As EExportType? = Nothing,
                                                      Optional iIncludeMovementPreclearance As Boolean =
                                                          True) As AnimalDetails

            ' An empty tag is rejected the same way as Nothing, with the parameter name
            ' "tagNumber", before any request is built.
            If String.IsNullOrEmpty(iTagNumber) Then
                Throw New ArgumentNullException("tagNumber")
            End If

            'build return result
            Dim oResult As New AnimalDetails() With
                {
                    .pExecutionDateTime = Date.Now,
                    .pServiceName = "AIM",
                    .pServiceAction = "AnimalDetails"
                }

            'ensure SecurityProtocol is TLS1.2
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

            ' The tag sent to the service is the country enum member's name followed by the
            ' caller's tag digits, so iTagNumber must not already carry the country prefix.
            Dim oTagNumber As String =
                    iAnimalTagCountry.ToString() +
                        iTagNumber

            '1. Build Request
            Dim oRequest As New batchJob With
                {
                    .fileName = String.Format("BS-{0}-{1}", iRelationId, Date.Now.Ticks),
                    .dateGen = Date.Now.ToString("yyyy-MM-dd"),
                    .numTrans = 1,
                    .BatchTrans = New BatchTrans With
                        {
                            .transType = EBatchTransType.AD.ToString(),
                            .AnimalDetails = New AnimalDetailsRequest With
                                {
                                    .speciesId = 1,
                                    .tagNum = oTagNumber
                                }
                        }
                }

            ' The request object is turned into XML first because the proxy's serviceProcessor
            ' method takes and returns raw XElements, not typed objects.
            Dim oXElementParent As XElement = mToXElement(Of batchJob)(oRequest)
            ' The batchJob element becomes the single payload of the generated
            ' serviceProcessorRequest; only its serviceProcessorElement is sent.
            Dim oData = New ref.ie.gov.agriculture.iuat.aimws.serviceProcessorRequest() _
            With {
                .serviceProcessorElement = oXElementParent
            }

            ' The raw request is recorded before the Try, so it is kept on the result even if
            ' connecting or sending throws.
            oResult.pRawRequest = oData.serviceProcessorElement?.ToString()
            Try

            '2. Send Request
            Dim oService = mGetConnection()

            'Set client certificate
            oService.ClientCredentials.ClientCertificate.Certificate =
                _aimCertificate

            ' Any exception from the send or from deserializing leaves this method through the
            ' Finally; unlike mMovementRequest, nothing here catches it.
            Dim oResponse As XElement = oService.serviceProcessor(oData.serviceProcessorElement)

            ' The reply XElement is read back into the batchJobResponse model, whose members drive
            ' all of the mapping below.
            Dim oBatchJobResponse As batchJobResponse = mFromXElement(Of batchJobResponse)(oResponse)

            ' The raw response is stored only when the service returned an element.
            If oResponse IsNot Nothing Then
                oResult.pRawResponse = oResponse.ToString()
            End If

            'Map Response into Result
            If (oBatchJobResponse.batchError IsNot Nothing AndAlso oBatchJobResponse.batchError.Any) OrElse
               (Not String.IsNullOrEmpty(oBatchJobResponse.batchTransResponse.AnimalDetailsResponse.amsError)) Then

                'Error
                oResult.pState = New Codelist(Of EResponseState)(Nothing, EResponseState.FAILED)

                ' VB's two-argument If returns the first batch error when one exists, otherwise
                ' the AD-level amsError; for example, no batch errors and amsError "X" gives error
                ' code "X".
                oResult.pErrorCode =
                    If _
                        (oBatchJobResponse.batchError?.FirstOrDefault(),
                         oBatchJobResponse.batchTransResponse.AnimalDetailsResponse.amsError)

            Else

                ' The move-tag and lot-details parts of the AD response are pulled out once and
                ' handed to mMapResponseToAnimalDetails.
                Dim oMoveTagResponse = oBatchJobResponse.batchTransResponse.AnimalDetailsResponse.moveTagResponse
                Dim oLotDetailsResponse = oBatchJobResponse.batchTransResponse.AnimalDetailsResponse.lotDetailsResponse

                ' Movement history is read from inside the move-tag response; mGetAnimalMovements
                ' turns Nothing here into an empty list.
                Dim oMovements As List(Of MovementsData) =
                        oBatchJobResponse.batchTransResponse.AnimalDetailsResponse.moveTagResponse.movementHistoryResponse.
                            movementsData

                'Success
                oResult.pState = New Codelist(Of EResponseState)(Nothing, EResponseState.OK)

                ' The transaction status string is converted to EBatchTransStatus through
                ' mGetValue.
                oResult.pBatchTransStatus =
                    mGetValue(Of EBatchTransStatus)(oBatchJobResponse.batchTransResponse.status)

                ' Movements must be mapped before the preclearance step, because mGetBusinessId
                ' reads pAnimalMovements to choose the latest farm.
                oResult.pAnimalMovements =
                    mGetAnimalMovements(oMovements)

                'Map Response into Result
                oResult =
                    mMapResponseToAnimalDetails(oResult,
                                                oMoveTagResponse,
                                                oLotDetailsResponse,
                                                iExportBusinessId)

                ' The preclearance request runs only when the caller asks for it (the default is
                ' True), and it adds a second round trip inside the same Try.
                If iIncludeMovementPreclearance Then

                    ' A business id from the caller wins; otherwise it is derived from the mapped
                    ' birth herd and movement history, which is why this step must follow
                    ' mMapResponseToAnimalDetails.
                    oResult.pExportBusinessId =
                        If(Not String.IsNullOrEmpty(iExportBusinessId),
                           iExportBusinessId,
                           mGetBusinessId(oResult))

                    ' With no business id at all, no preclearance is sent and
                    ' pAnimalExportEligible stays unset.
                    If Not String.IsNullOrEmpty(oResult.pExportBusinessId) Then

                        ' The tag number sent here is the one the service returned in the AD
                        ' response, not the caller's input.
                        oResult.pAnimalExportEligible =
                        mGetMovementPreclearance(iRelationId,
                                                 oResult.pExportBusinessId,
                                                 oResult.pAnimalTagNumber,
                                                 iExportCountryCode,
                                                 iExportType)

                    End If
                End If
            End If

            Finally
                ' mDisconnect runs whether the call succeeded or threw, after any nested
                ' preclearance call has finished.
                mDisconnect()
            End Try

            Return oResult
        End Function

#Region "Movement-Request"

        ''' <summary>
        ''' Sends one MOV transaction built from a MovementRequest model and returns a Register with
        ''' the raw XML, the state, the header status, the movement reference ids and the per-tag
        ''' results.
        ''' </summary>
        Public Overridable Function mMovementRequest(iFileName As String,
                                                     iDateGen As Date,
                                                     iMovementRequest As MovementRequest) As Register

            ' Unlike mGetAnimalDetails, the file name and generation date come from the caller
            ' instead of being generated here.
            Dim oResult As New Register() With
                {
                    .pExecutionDateTime = Date.Now,
                    .pServiceName = "AIM",
                    .pServiceAction = "MovementRequest"
                }

            'ensure SecurityProtocol is TLS1.2
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

            'Convert parameters into request
            Dim oTransType = mMapMovementRequest(iMovementRequest)

            '1. Build Request

            Dim oRequest As New batchJob With
            {
            .fileName = iFileName,
            .dateGen = iDateGen.ToString("yyyy-MM-dd"),
            .numTrans = 1,
            .BatchTrans = New BatchTrans() With
                {
                    .transType = EBatchTransType.MOV.ToString(),
                    .MovementRequest = oTransType
                }
            }

            ' The same serialize-then-wrap steps as the AD call, so the service receives a
            ' batchJob element whose only transaction is the movement request.
            Dim oXElementParent As XElement = mToXElement(Of batchJob)(oRequest)
            Dim oData = New ref.ie.gov.agriculture.iuat.aimws.serviceProcessorRequest() _
                With {
                        .serviceProcessorElement = oXElementParent
                    }

            ' As in mGetAnimalDetails, the raw request is stored before anything is sent.
            oResult.pRawRequest = oData.serviceProcessorElement?.ToString()
            ' The outer Try exists only so that mDisconnect runs; exceptions from connecting still
            ' leave the method.
            Try

            '2. Send Request
            Dim oRegisterAnimalMovementStatus As EResponseState

            ' The certificate is reassigned on every call, so a certificate replaced through
            ' mSetCertificate is used by the next request.
            Dim oService = mGetConnection()

            'Set client certificate
            oService.ClientCredentials.ClientCertificate.Certificate =
                _aimCertificate
            ' Starting at Nothing lets a swallowed send failure fall through to return a result
            ' that carries only the raw request and no state.
            Dim oResponse As XElement = Nothing
            ' A failed send is logged and not rethrown, so callers see an empty response instead
            ' of an exception and must check pState and pRawResponse.
            Try
                oResponse = oService.serviceProcessor(oData.serviceProcessorElement)
            Catch ex As Exception
                'Workaround for AIM bug:
                'closes the connection without responding and throws a null reference exception
                mLog(ex)
            End Try

            ' Without a response, no state, raw response or error code is set on the result.
            If oResponse IsNot Nothing Then
                oResult.pRawResponse = oResponse.ToString()

                ' Deserialization errors are not caught here and leave the method after
                ' mDisconnect runs.
                Dim oBatchJobResponse As batchJobResponse = mFromXElement(Of batchJobResponse)(oResponse)

                ' Success and failure are decided only by the transaction status; status "A" is
                ' handled as accepted and anything else as failed.
                If oBatchJobResponse IsNot Nothing Then
                    '3. Map Response

                    If oBatchJobResponse.batchTransResponse?.status = "A" Then
                        ' When the first batch error is "055" or "050" the movement is still
                        ' treated as accepted but marked OK_WITH_ERRORS; any other first error, or
                        ' none, gives OK.
                        If oBatchJobResponse.batchError.Any AndAlso (oBatchJobResponse.batchError.First = "055" OrElse oBatchJobResponse.batchError.First = "050") Then
                            'Success with errors
                            oRegisterAnimalMovementStatus = EResponseState.OK_WITH_ERRORS
                        Else
                            'Success
                            oRegisterAnimalMovementStatus = EResponseState.OK
                        End If

                        'Map to result object
                        oResult = mProcessMovementResponse(oBatchJobResponse, oRegisterAnimalMovementStatus, oResult)
                        ' The error code is set to the first batch error, or Nothing when there
                        ' are none.
                        oResult.pErrorCode = oBatchJobResponse.batchError.FirstOrDefault
                    End If

                    ' If batchTransResponse is Nothing, the null-conditional yields a Nothing
                    ' status; VB string comparison treats that as empty, so it differs from "A"
                    ' and the failure branch runs.
                    If oBatchJobResponse.batchTransResponse?.status <> "A" Then
                        'Error
                        oResult.pState = New Codelist(Of EResponseState)(Nothing, EResponseState.FAILED)
                        ' Header status and the inward reference are kept on failure too, so a
                        ' rejected movement can still be traced.
                        oResult.pHeaderStatus = oBatchJobResponse.batchTransResponse?.MovementResponse?.headerStatus
                        oResult.pInwardMovementRefId = oBatchJobResponse.batchTransResponse?.MovementResponse?.inwardMovementRefId
                        ' The error code prefers the first batch error and falls back to the
                        ' movement-level amsError.
                        oResult.pErrorCode = If(oBatchJobResponse.batchError?.FirstOrDefault(), oBatchJobResponse.batchTransResponse?.MovementResponse?.amsError)

                        ' Per-tag results are mapped only when a movement response exists, since
                        ' mMapMoveTagResponse needs its tag list.
                        If oBatchJobResponse.batchTransResponse?.MovementResponse IsNot Nothing Then
                            oResult.pMoveTagResponse = mMapMoveTagResponse(oBatchJobResponse.batchTransResponse.MovementResponse.moveTagResponse)
                        End If
                    End If

                End If
            End If
            Finally
                mDisconnect()
            End Try
            Return oResult
        End Function

#End Region

#End Region

#Region " Methods - Private "

        ''' <summary>
        ''' Sends one MPC transaction for a single tag at a business and maps the reply into
        ''' AnimalExportEligible; header status E marks every error outcome this method produces.
        ''' </summary>
        Private Function mGetMovementPreclearance(iRelationId As Integer,
                                                  iAimBusinessId As String,
                                                  iTagNumber As String,
                                                  Optional iExportCountryCode As String = Nothing,
                                                  Optional iExportType As EExportType? = Nothing) _
            As AnimalExportEligible

            ' The result is built up field by field; on the early-return path only header fields
            ' are filled.
            Dim oAnimalExportEligible = New AnimalExportEligible()

            'ensure SecurityProtocol is TLS1.2
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

            '1. Build Request
            Dim oRequest As New batchJob With
                {
                    .fileName = String.Format("BS-{0}-{1}", iRelationId, Date.Now.Ticks),
                    .dateGen = Date.Now.ToString("yyyy-MM-dd"),
                    .numTrans = 1,
                    .BatchTrans = New BatchTrans With
                        {
                            .transType = EBatchTransType.MPC.ToString(),
                            .MovementPreclearanceRequest = New MovementPreclearanceRequestType With
                                {
                                    .speciesId = 1,
                                    .businessId = iAimBusinessId,
                                    .movementPreclearanceAnimalRequest = New List(Of MovementPreclearanceAnimalRequestType)()
                                }
                        }
                }

            ' Country code and export type go into the request only when supplied, so an unset
            ' value is not sent as an empty string.
            If Not String.IsNullOrEmpty(iExportCountryCode) Then
                oRequest.BatchTrans.MovementPreclearanceRequest.countryCode = iExportCountryCode
            End If

            If iExportType IsNot Nothing Then
                ' The export type is sent as its enum member name.
                oRequest.BatchTrans.MovementPreclearanceRequest.exportTypeInd = iExportType.ToString()
            End If

            ' Exactly one animal entry is added, which is why the reply is read through
            ' FirstOrDefault below.
            oRequest.BatchTrans.MovementPreclearanceRequest.movementPreclearanceAnimalRequest.Add(
                New MovementPreclearanceAnimalRequestType With
                    {
                        .tagNum = iTagNumber
                    })


            ' Same serialize-and-wrap steps as the other transactions.
            Dim oXElementParent As XElement = mToXElement(Of batchJob)(oRequest)
            Dim oData = New ref.ie.gov.agriculture.iuat.aimws.serviceProcessorRequest() _
                With {
                        .serviceProcessorElement = oXElementParent
                    }


            ' This method has no Try/Finally of its own and calls no mDisconnect; when called from
            ' mGetAnimalDetails, the caller's Finally runs after it.
            Dim oService = mGetConnection()
            'Set client certificate
            If oService.ClientCredentials.ClientCertificate.Certificate Is Nothing Then
                ' The certificate is assigned only if the client has none yet, so a certificate
                ' already on the client is kept.
                oService.ClientCredentials.ClientCertificate.Certificate = _aimCertificate
            End If

            ' Send failures are not caught here and leave the method, and from mGetAnimalDetails
            ' they leave that method too.
            Dim oResponse As XElement = oService.serviceProcessor(oData.serviceProcessorElement)

            ' The reply is deserialized the same way as in the other transactions.
            Dim oBatchJobResponse As batchJobResponse = mFromXElement(Of batchJobResponse)(oResponse)

            ' Any batch-level error marks the whole preclearance as failed, without reading the
            ' animal data.
            If oBatchJobResponse.batchError IsNot Nothing AndAlso oBatchJobResponse.batchError.Any Then

                'Error
                oAnimalExportEligible.pHeaderStatus = EMovementPreclearanceStatus.E
                ' The first batch error becomes the error code.
                oAnimalExportEligible.pErrorCode =
                    oBatchJobResponse.batchError.FirstOrDefault()


                ' The AMS error is looked up header first, then in the first animal, by
                ' mGetMovementPreclearanceError.
                oAnimalExportEligible.pAmsErrorCode = mGetMovementPreclearanceError(oBatchJobResponse.batchTransResponse?.MovementPreclearanceResponse)
            Else


                ' Success needs no header amsError, a non-Nothing animal list, and no amsError on
                ' its first entry; an empty list passes, because FirstOrDefault? then yields
                ' Nothing, which IsNullOrEmpty accepts.
                If String.IsNullOrEmpty(oBatchJobResponse.batchTransResponse.MovementPreclearanceResponse.amsError) AndAlso
                    (Not oBatchJobResponse.batchTransResponse.MovementPreclearanceResponse.movementPreclearanceAnimalResponse Is Nothing AndAlso
                    String.IsNullOrEmpty(oBatchJobResponse.batchTransResponse.MovementPreclearanceResponse.movementPreclearanceAnimalResponse.FirstOrDefault?.amsError)) Then
                    ' Holds the MPC section of the reply, whose header fields are copied just
                    ' below.
                    Dim oMovementPreclearanceResponse = oBatchJobResponse.batchTransResponse.MovementPreclearanceResponse
                    ' Takes the single animal entry matching the one tag that was sent, or Nothing
                    ' when the list is empty.
                    Dim oMovementPreclearanceAnimalResponse = oMovementPreclearanceResponse.movementPreclearanceAnimalResponse?.FirstOrDefault

                    'Movement Preclearance Header
                    oAnimalExportEligible.pHeaderStatus = mGetValue(Of EMovementPreclearanceStatus)(oMovementPreclearanceResponse.headerStatus)
                    ' The species, business and country values come back from the service and are
                    ' copied as returned.
                    oAnimalExportEligible.pSpeciesId = oMovementPreclearanceResponse.speciesId
                    oAnimalExportEligible.pBusinessId = oMovementPreclearanceResponse.businessId
                    oAnimalExportEligible.pExportCountryCode = oMovementPreclearanceResponse.countryCode
                    ' The returned export type code is mapped back to EExportType through
                    ' mGetCode.
                    oAnimalExportEligible.pExportTypeInd =
                        mGetCode(Of EExportType)(oMovementPreclearanceResponse.exportTypeInd)

                    ' Covers the empty-list case allowed above: the header fields are returned and
                    ' no animal fields are set.
                    If oMovementPreclearanceAnimalResponse Is Nothing Then
                        Return oAnimalExportEligible
                    End If

                    'Movement Preclearance Animal
                    oAnimalExportEligible.pAnimalStatus = mGetValue(Of EMovementPreclearanceStatus)(oMovementPreclearanceAnimalResponse.animalStatus)
                    ' The animal's tag, birth date and breed are copied as returned.
                    oAnimalExportEligible.pAnimalTagNumber = oMovementPreclearanceAnimalResponse.tagNum
                    oAnimalExportEligible.pAnimalBirthDate = oMovementPreclearanceAnimalResponse.dob
                    oAnimalExportEligible.pAnimalBreed = oMovementPreclearanceAnimalResponse.breed
                    ' The sex code is mapped to EGender through mGetCode.
                    oAnimalExportEligible.pAnimalGender = mGetCode(Of EGender)(oMovementPreclearanceAnimalResponse.sex)
                    ' Builds a three-state flag: "y" or "Y" gives True, any other non-empty value
                    ' gives False, and an empty or missing value gives Nothing (unknown).
                    oAnimalExportEligible.pExportEligibleYN =
                        If(Not String.IsNullOrEmpty(oMovementPreclearanceAnimalResponse.exportEligible),
                           String.Equals(oMovementPreclearanceAnimalResponse.exportEligible, "y", StringComparison.InvariantCultureIgnoreCase),
                           New Boolean?)
                    ' The retest indicator uses the same three-state Y/N conversion.
                    oAnimalExportEligible.pExportRetestIndYN =
                        If(Not String.IsNullOrEmpty(oMovementPreclearanceAnimalResponse.exportRetestInd),
                           String.Equals(oMovementPreclearanceAnimalResponse.exportRetestInd, "y", StringComparison.InvariantCultureIgnoreCase),
                           New Boolean?)
                    ' On this path the animal's amsError is empty, so this stores an empty value
                    ' or Nothing.
                    oAnimalExportEligible.pAmsErrorCode = oMovementPreclearanceAnimalResponse.amsError


                    'Movement Preclearance Irregularities
                    oAnimalExportEligible.pAnimalIrregularities = mMapAnimalIrregularities(oMovementPreclearanceAnimalResponse.aimIrreg)

                    ' Each test becomes an AnimalDiseaseTest; the result code is converted to
                    ' Integer before lookup, and TestDate.Value requires every test to carry a
                    ' date.
                    For Each oTestResponse In oMovementPreclearanceAnimalResponse.moveTagTestData
                        Dim oDiseaseTest = New AnimalDiseaseTest() With
                            {
                                .pCode = mGetCode(Of ETestTypeCode)(oTestResponse.testTypeCode),
                                .pTestResult = mGetCode(Of ETestResult)(CInt(oTestResponse.TestResult)),
                                .pDate = oTestResponse.TestDate.Value
                            }
                        ' Tests are appended to the list already on the result object, which this
                        ' code does not create.
                        oAnimalExportEligible.pAnimalDiseaseTests.Add(oDiseaseTest)
                    Next

                Else
                    'Error
                    oAnimalExportEligible.pHeaderStatus = EMovementPreclearanceStatus.E
                    ' This branch is reached only with no batch errors, so the error code is
                    ' whatever FirstOrDefault gives for that list.
                    oAnimalExportEligible.pErrorCode =
                        oBatchJobResponse.batchError.FirstOrDefault()

                    ' Here the AMS error explains the failure, taken from the header or else from
                    ' the first animal.
                    oAnimalExportEligible.pAmsErrorCode = mGetMovementPreclearanceError(oBatchJobResponse.batchTransResponse.MovementPreclearanceResponse)

                End If

            End If

            ' Both error branches and the full success path end here; only the animal-less success
            ' case returns earlier.
            Return oAnimalExportEligible
        End Function

        ''' <summary>
        ''' Returns the first non-empty AMS error, header level before the first animal's; for
        ''' example, an empty header and an animal amsError "X" give "X", and a Nothing response
        ''' gives Nothing.
        ''' </summary>
        Private Function mGetMovementPreclearanceError(iMovementPreclearanceResponse As MovementPreclearanceResponseType) As String
            ' 1. BatchTransResponse.MovementPreclearanceResponse.amsError
            ' 2. BatchTransResponse.MovementPreclearanceResponse.MovementPreclearanceAnimalResponse.amsError

            Dim res As String = Nothing
            ' A missing MPC section returns Nothing without touching the animal list.
            If iMovementPreclearanceResponse Is Nothing Then Return res

            ' A header-level error takes precedence over an animal-level one.
            If String.IsNullOrEmpty(res) AndAlso Not String.IsNullOrEmpty(iMovementPreclearanceResponse.amsError) Then
                res = iMovementPreclearanceResponse.amsError
            End If

            ' Checked only when the header gave nothing; the null-conditionals cover a missing or
            ' empty animal list.
            If String.IsNullOrEmpty(res) AndAlso Not String.IsNullOrEmpty(iMovementPreclearanceResponse.movementPreclearanceAnimalResponse?.FirstOrDefault?.amsError) Then
                res = iMovementPreclearanceResponse.movementPreclearanceAnimalResponse.FirstOrDefault.amsError
            End If

            Return res
        End Function

        ''' <summary>
        ''' Copies the accepted movement response onto the Register passed in and returns that same
        ''' instance, so the caller's reference is updated in place.
        ''' </summary>
        Private Function mProcessMovementResponse(iBatchJobResponse As batchJobResponse, iResponseState As EResponseState, iRegister As Register) As Register

            ' Expects batchTransResponse and MovementResponse to be present, which the status "A"
            ' check in mMovementRequest relies on.
            Dim oMovementResponse = iBatchJobResponse.batchTransResponse.MovementResponse
            Dim oMoveTagResponse = oMovementResponse.moveTagResponse

            ' The state comes from the caller, which has already chosen between OK and
            ' OK_WITH_ERRORS.
            iRegister.pState = New Codelist(Of EResponseState)(Nothing, iResponseState)
            iRegister.pHeaderStatus = oMovementResponse.headerStatus
            iRegister.pInwardMovementRefId = oMovementResponse.inwardMovementRefId
            iRegister.pOnwardMovementRefId = oMovementResponse.onwardMovementRefId
            iRegister.pSoftwareId = oMovementResponse.softwareId
            ' Per-tag outcomes, including any irregularities, are mapped by mMapMoveTagResponse.
            iRegister.pMoveTagResponse = mMapMoveTagResponse(oMovementResponse.moveTagResponse)
            iRegister.pErrorCode = iBatchJobResponse.batchError.FirstOrDefault
            Return iRegister

        End Function

        ''' <summary>
        ''' Converts the service's movement history into AnimalMovement models, keeping the
        ''' service's order; mGetBusinessId depends on that order.
        ''' </summary>
        Private Function mGetAnimalMovements(iMovementHistory As List(Of MovementsData)) _
            As List(Of AnimalMovement)

            Dim oAnimalMovements As New List(Of AnimalMovement)

            ' Nothing yields an empty list rather than Nothing, so callers can use Any safely.
            If iMovementHistory Is Nothing Then
                Return oAnimalMovements
            End If

            For Each oMovementData In iMovementHistory

                ' Roles are mapped through mGetCode; movementDate.Value requires every movement to
                ' have a date.
                Dim oAnimalMovement = New AnimalMovement() With
                            {
                                .pMovedFromId = oMovementData.movedFromId,
                                .pMovedFromRole = mGetCode(Of ERole)(oMovementData.MovedFromRole),
                                .pMovedToId = oMovementData.movedToId,
                                .pMovedToRole = mGetCode(Of ERole)(oMovementData.MovedToRole),
                                .pMovementDate = oMovementData.movementDate.Value
                            }
                oAnimalMovements.Add(oAnimalMovement)

            Next

            Return oAnimalMovements
        End Function

        ''' <summary>
        ''' Tells whether a herd number matches one of three patterns: "D" plus four digits, "M"
        ''' plus three digits, or "E" plus three digits. For example, "D1234" and "M123" match,
        ''' while "D123" and "M1234" do not.
        ''' </summary>
        Private Function mIsDealerMarketExport(iHerdno As String) As Boolean
            Dim IsDealerMarketExport As Boolean = False

            ' Each pattern is anchored at both ends, so extra leading or trailing characters make
            ' it fail.
            Dim oRegexDealer As String = "^D[0-9]{4}$"
            Dim oRegexMarket As String = "^M[0-9]{3}$"
            Dim oRegexDealerExport As String = "^E[0-9]{3}$"

            'If the herd is a dealer 
            Dim oMatchD As Match = (New Regex(oRegexDealer)).Match(iHerdno)
            ' Once a pattern has matched, the later checks cannot change the result; the regexes
            ' are still evaluated.
            If Not IsDealerMarketExport AndAlso oMatchD.Success = True Then
                IsDealerMarketExport = True
            End If

            'If the herd is a  market
            Dim oMatchM As Match = (New Regex(oRegexMarket)).Match(iHerdno)
            If Not IsDealerMarketExport AndAlso oMatchM.Success = True Then
                IsDealerMarketExport = True
            End If

            'if the herd is an export
            Dim oMatchE As Match = (New Regex(oRegexDealerExport)).Match(iHerdno)
            If Not IsDealerMarketExport AndAlso oMatchE.Success = True Then
                IsDealerMarketExport = True
            End If

            Return IsDealerMarketExport

        End Function


        ''' <summary>
        ''' Picks the business id for preclearance: the last movement whose destination is not a
        ''' dealer, market or export herd, or else the birth herd.
        ''' </summary>
        Private Function mGetBusinessId(iResult As AnimalDetails) As String

            ' pBirthRelation has to be filled already; mMapResponseToAnimalDetails sets it from
            ' herdOfOrigin.
            Dim oBusinessId As String = iResult.pBirthRelation

            'If no movement history, set businessId to birthRelation as default
            If iResult.pAnimalMovements Is Nothing OrElse
                Not iResult.pAnimalMovements.Any Then
                ' With no movements the birth herd is used, for example an animal that never left
                ' its herd of origin.
                Return oBusinessId
            End If

            'get latest farm business id, excluding Dealer/market
            Dim latestFarm =
                    (From movement In iResult.pAnimalMovements
                     Where (Not mIsDealerMarketExport(movement.pMovedToId)))?.LastOrDefault?.pMovedToId

            ' If every destination matches a dealer, market or export pattern, the birth herd
            ' stays the answer.
            If latestFarm IsNot Nothing Then
                oBusinessId = latestFarm
            End If

            Return oBusinessId

        End Function

        ''' <summary>
        ''' Copies animal, dam, birth-herd, lot and movement-id data from the AD response onto the
        ''' given AnimalDetails and returns the same instance.
        ''' </summary>
        Private Function mMapResponseToAnimalDetails(iResult As AnimalDetails,
                                                     iMoveTagResponse As MovementTagResponseType,
                                                     iLotDetailsTransType As LotDetailsTransType,
                                                     iExportBusinessId As String
                                                     ) As AnimalDetails

            'Animal
            iResult.pAnimalTagNumber = iMoveTagResponse.tagNum
            ' The country is read from the tag's own prefix by mGetCountryCode, not from the
            ' country the caller passed in.
            iResult.pAnimalTagCountryCode =
                mGetCountryCode(iMoveTagResponse.tagNum)
            iResult.pAnimalBirthDate = iMoveTagResponse.dob
            iResult.pAnimalBreed = iMoveTagResponse.breed
            iResult.pAnimalGender =
                mGetCode(Of EGender)(iMoveTagResponse.sex)

            'Mother
            iResult.pMotherTagNumber = iMoveTagResponse.tagNumDam
            ' The dam's country is read from the dam's tag the same way, so the dam's tag must
            ' have a readable prefix.
            iResult.pMotherTagCountryCode =
                mGetCountryCode(iMoveTagResponse.tagNumDam)
            iResult.pMotherBreed = iMoveTagResponse.damBreed
            ' True only for "y" or "Y"; an empty or missing value gives False, not unknown.
            iResult.pDamEventYN =
                (Not String.IsNullOrEmpty(iMoveTagResponse.damEvent) AndAlso
                                            String.Equals(iMoveTagResponse.damEvent, "y", StringComparison.InvariantCultureIgnoreCase))

            'Relation
            iResult.pBirthRelation = iMoveTagResponse.movementHistoryResponse.herdOfOrigin

            'Movement Animal Id
            iResult.pMovementAnimalId =
                iMoveTagResponse.movementAnimalId

            'Lot
            iResult.pLotNumber =
                iLotDetailsTransType.lotNum


            ' Lot number and inward reference come from the lot-details part of the response,
            ' which must be present.
            iResult.pInwardMovementReferenceId =
                iLotDetailsTransType.inwardMovementRefId

            Return iResult
        End Function

        ''' <summary>
        ''' Converts the caller's MovementRequest model into the service's transaction type.
        ''' </summary>
        Private Function mMapMovementRequest(iMovementRequest As MovementRequest) As MovementRequestTransType
            ' The move date is sent as yyyy-MM-dd, or Nothing when unset; a lot action that is
            ' Nothing stays Nothing instead of becoming a string.
            Dim oTransType As New MovementRequestTransType With
                {
                    .speciesId = iMovementRequest.pSpeciesId,
                    .movedFromId = iMovementRequest.pMovedFromId,
                    .movedToId = iMovementRequest.pMovedToId,
                    .thirdPartyId = iMovementRequest.pThirdPartyId,
                    .moveDate = iMovementRequest.pMoveDate?.ToString("yyyy-MM-dd"),
                    .lotNum = iMovementRequest.pLotNum,
                    .inwardMovementRefId = iMovementRequest.pInwardMovementRefId,
                    .onwardMovementRefId = iMovementRequest.pOnwardMovementRefId,
                    .softwareId = iMovementRequest.pSoftwareId,
                    .numTags = iMovementRequest.pNumTags,
                    .lotAction = If(iMovementRequest.pLotAction Is Nothing, Nothing, iMovementRequest.pLotAction.ToString()),
                    .movementTag = New List(Of [NModels].MovementTag)
                }

            ' Tags
            If iMovementRequest.pMovementTag IsNot Nothing AndAlso
               iMovementRequest.pMovementTag.Any Then
                ' Each tag is copied with its animal action sent as the enum member name; with no
                ' tags the list stays empty rather than Nothing.
                For Each tag In iMovementRequest.pMovementTag
                    Dim accessTag = New [NModels].MovementTag() With
                        {
                            .tagNum = tag.pTagNum,
                            .movementAnimalId = tag.pMovementAnimalId,
                            .softwareAnimalId = tag.pSoftwareAnimalId,
                            .animalAction = tag.pAnimalAction.ToString()
                        }
                    oTransType.movementTag.Add(accessTag)
                Next
            End If

            Return oTransType
        End Function

        ''' <summary>
        ''' Maps each returned tag result one for one, in order, converting the animal status with
        ''' mGetValue and its irregularities with mMapAnimalIrregularities.
        ''' </summary>
        Private Function mMapMoveTagResponse(iMoveTagResponse As List(Of MovementTagResponseType)) As List(Of MoveTag)

            Dim oResult As New List(Of MoveTag)

            ' The list must not be Nothing; mMovementRequest calls this only when a movement
            ' response exists.
            For Each res In iMoveTagResponse
                Dim tag = New MoveTag() With
                    {
                        .pTagNum = res.tagNum,
                        .pMovementAnimalId = res.movementAnimalId,
                        .pSoftwareAnimalId = res.softwareAnimalId,
                        .pAnimalStatus = mGetValue(Of EAnimalStatus)(res.animalStatus),
                        .pAmsError = res.amsError,
                        .pAimIrreg = mMapAnimalIrregularities(res.aimIrreg)
                    }
                oResult.Add(tag)
            Next

            Return oResult
        End Function

        ''' <summary>
        ''' Turns each irregularity, and the test criteria nested under it, into the shared models,
        ''' keeping their order.
        ''' </summary>
        Private Function mMapAnimalIrregularities(iAnimalIrregularities As List(Of Irregularity)) As List(Of AnimalIrregularity)

            Dim oResult As New List(Of AnimalIrregularity)

            For Each iIrregularity In iAnimalIrregularities
                ' The code is prefixed with "C_" before the EIrreglarity lookup; for example,
                ' irregCode "12" is looked up as "C_12".
                Dim oIrregularity = New AnimalIrregularity() With
                    {
                        .pCode = mGetCode(Of EIrreglarity)("C_" & iIrregularity.irregCode),
                        .pParameter = iIrregularity.parameter
                    }

                ' Criteria are appended to the list already held by each new AnimalIrregularity.
                For Each tca In iIrregularity.testCriteria
                    Dim tc = New AnimalTestCriteria() With
                        {
                            .pTestDate = tca.testDate,
                            .pTestTypeDesc = tca.testTypeDesc
                        }

                    oIrregularity.pCriteriaTests.Add(tc)
                Next

                oResult.Add(oIrregularity)
            Next

            Return oResult

        End Function

        ''' <summary>
        ''' Derives a country from a tag's prefix: three leading digits are parsed as a numeric
        ''' EILand code, otherwise the first two characters are used as a letter code. The result is
        ''' then mapped onto ECountry.
        ''' </summary>
        Private Function mGetCountryCode(iTagNum As String) As Codelist(Of ECountry)

            Dim oCountry As ICodelist(Of ECountry) = Nothing
            Dim oAIMCountry As ICodelist(Of EILand) = Nothing

            ' Only the start is anchored, so "123456" matches and gives code 123, while "AB123"
            ' falls back to the two-letter prefix "AB".
            Dim IsNumeric As Regex = New Regex("^\d{3}")
            Dim oMatch As Match = IsNumeric.Match(iTagNum)

            If oMatch.Success Then
                oAIMCountry = mGetCode(Of EILand)(Integer.Parse(iTagNum.Substring(0, 3)))
            Else
                oAIMCountry = mGetCode(Of EILand)(iTagNum.Substring(0, 2))
            End If

            ' Two EILand values get a different ECountry code: GB is looked up as "UK" and GR as
            ' "EL".
            If oCountry Is Nothing AndAlso
               oAIMCountry.pEnum = EILand.GB Then
                oCountry = mGetCode(Of ECountry)("UK")
            End If

            If oCountry Is Nothing AndAlso
               oAIMCountry.pEnum = EILand.GR Then
                oCountry = mGetCode(Of ECountry)("EL")
            End If

            ' Every other value keeps its own code for the ECountry lookup.
            If oCountry Is Nothing Then
                oCountry = mGetCode(Of ECountry)(oAIMCountry.pCode)
            End If

            Return oCountry
        End Function

#End Region

        ''' <summary>
        ''' Builds on the base binding, which must be a BasicHttpBinding or the cast throws, and
        ''' switches it to transport security with client-certificate authentication, so the
        ''' endpoint must be HTTPS and _aimCertificate must be set.
        ''' </summary>
        Protected Overrides Function mGetBinding() As Binding

            Dim oBinding = CType(MyBase.mGetBinding(), BasicHttpBinding)

            oBinding.Security.Mode = BasicHttpSecurityMode.Transport
            oBinding.Security.Transport.ClientCredentialType = HttpClientCredentialType.Certificate

            Return oBinding
        End Function

        ''' <summary>
        ''' Loads the client certificate from raw bytes protected by a password and stores it for
        ''' later requests; calls mDisconnect once it is stored.
        ''' </summary>
        Public Overridable Sub mSetCertificate(iCertificateRaw As Byte(), iCertificatePassword As String)

            Try

                If iCertificateRaw Is Nothing OrElse
                   iCertificateRaw.Length = 0 Then
                    Throw New ArgumentNullException("certificateRaw")
                End If

                If String.IsNullOrEmpty(iCertificatePassword) Then
                    Throw New ArgumentNullException("certificatePassword")
                End If

                ' The X509Certificate2 constructor loads the bytes with the password and throws if
                ' either one is wrong.
                _aimCertificate = New X509Certificate2(iCertificateRaw, iCertificatePassword)

                mDisconnect()
            Catch ex As Exception

                ' Only the lengths of the raw bytes and the password are logged, never their
                ' contents; a Nothing argument is logged as length 0.
                mLog(ex,
                     String.Format("CertificateRaw byte length: {0}", If(iCertificateRaw IsNot Nothing, iCertificateRaw.Length, 0)),
                     String.Format("CertificatePassword length: {0}", If(iCertificatePassword IsNot Nothing, iCertificatePassword.Length, 0)))
                ' The exception is rethrown after logging, so the caller still sees the failure
                ' and the previous certificate stays in the field.
                Throw ex
            End Try

        End Sub

        ''' <summary>
        ''' Serializes obj as type T into an in-memory stream, decodes the bytes as UTF-8 and parses
        ''' them into an XElement.
        ''' </summary>
        Private Shared Function mToXElement(Of T)(obj As Object) As XElement
            Using memoryStream As New MemoryStream()
                Using writer As TextWriter = New StreamWriter(memoryStream)
                    Dim xs = New XmlSerializer(GetType(T))
                    xs.Serialize(writer, obj)
                    Return XElement.Parse(Encoding.UTF8.GetString(memoryStream.ToArray()))
                End Using
            End Using
        End Function

        ''' <summary>
        ''' Reads the XElement back into a T through a reader over the element, without going
        ''' through a string; a root element that does not match T makes the serializer throw.
        ''' </summary>
        Private Shared Function mFromXElement(Of T)(xElement As XElement) As T
            Dim xmlSerializer = New XmlSerializer(GetType(T))
            Return CType(xmlSerializer.Deserialize(xElement.CreateReader()), T)
        End Function

    End Class


End Namespace
