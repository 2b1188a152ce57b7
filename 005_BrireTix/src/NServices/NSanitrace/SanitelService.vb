Imports System.ServiceModel
Imports System.Web.Services.Protocols
Imports BRIGHT_Framework_Lib_Log_PC
Imports BrireTix.NServices
Imports BrireTix.NServices.NSanitrace.NEnums
Imports BrireTix.NServices.NSanitrace.NModels
Imports BrireTix.NServices.NCommon.NEnums

Namespace NServices.NSanitrace
    ''' <summary>
    ''' Service wrapper whose generic base supplies mGetConnection, mGetCode and the base logging;
    ''' this class adds credentials and facility context, response mapping, and the notification
    ''' synchronisation pipeline.
    ''' </summary>
    Public Class SanitelService
        Inherits NCommon.WebService(Of Ref.be.sanitrace.sanitel.Sanitel_SanitelServices)

        ''' <summary>
        ''' Batch size for detail lookups during synchronisation: mGetNotifications pages new
        ''' notifications with Skip and Take by this amount, so 45 new notifications become detail
        ''' and movement calls for 20, 20 and then 5 animals.
        ''' </summary>
        Const MAX_ANIMALDETAIL_REQUESTS As Integer = 20
        ''' <summary>
        ''' Copied into the User field of every request built here, and written to the log details
        ''' by mLog.
        ''' </summary>
        Dim _user As String
        ''' <summary>
        ''' Copied into the SecurityToken field of every request; mLog only records whether it is
        ''' set and masks the value itself.
        ''' </summary>
        Dim _securityToken As String
        ''' <summary>
        ''' Used only as the FCLT_CDE filter of the movement overview request, and only when it is
        ''' not empty; the other exports do not read it.
        ''' </summary>
        Dim _facilityCode As String
        ''' <summary>
        ''' Sets the ANTP_CDE of overview requests and the group used for batched detail lookups;
        ''' mSynchroniseRelation overwrites it from the sync request before doing any work.
        ''' </summary>
        Dim _animalGroup As NEnums.EAnimalGroup
        ''' <summary>
        ''' Running count of animals already handled, shown as the first number of the progress
        ''' text; this class only ever adds to it.
        ''' </summary>
        Private _notifyAnimalChecked As Integer = 0
        ''' <summary>
        ''' Retry depth shared by the recursive calls of mMovementNotificationOverview; it is reset
        ''' to zero once a call succeeds or the retry limit is reached.
        ''' </summary>
        Private _triesMovementNotificationOverview As Integer = 0

        Public Overrides Sub mInit()
            MyBase.mInit()
        End Sub

        '''<summary>
        ''' Setting client credentials
        ''' </summary>
        ''' <param name="iUser"></param>
        ''' <param name="iSecurityToken"></param>
        ''' <remarks></remarks>
        Public Overridable Sub mSetUser(iUser As String, iSecurityToken As String)
            ' Both values are read each time a request is built, so changing them affects only
            ' later calls, not requests already sent.
            _user = iUser
            _securityToken = iSecurityToken
        End Sub


        '''<summary>
        ''' Setting client facility
        ''' </summary>
        ''' <param name="iFacilityCode"></param>
        ''' <remarks></remarks>
        Public Overridable Sub mSetFacility(iFacilityCode As String)
            ' A null or empty code leaves overview requests without a facility filter.
            _facilityCode = iFacilityCode
        End Sub

        '''<summary>
        ''' Setting client animalgroup
        ''' </summary>
        ''' <param name="iAnimalGroup"></param>
        ''' <remarks></remarks>
        Public Overridable Sub mSetAnimalGroup(iAnimalGroup As NEnums.EAnimalGroup)
            ' Also set by mSynchroniseRelation, so a value set here is replaced at the start of
            ' each synchronisation.
            _animalGroup = iAnimalGroup
        End Sub

        '''<summary>
        ''' Get detailed information about a animal based on national animal number.
        ''' Animals MUST be present on the relation that requested it.
        ''' </summary>
        ''' <param name="iAnimalGroup"></param>
        ''' <param name="iAnimalNumber"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overridable Function mGetExportAnimal(iAnimalGroup As NEnums.EAnimalGroup, iAnimalNumber As String) As AnimalDetails
            ' Created up front so that a failure still returns an object the caller can inspect
            ' through pState and pException.
            Dim xRtn As AnimalDetails = New AnimalDetails
            Try
                Dim xAnimalExportAnimal As Ref.be.sanitrace.sanitel.AnimalExportRequestAnimal = New Ref.be.sanitrace.sanitel.AnimalExportRequestAnimal()
                xAnimalExportAnimal.CDE = iAnimalNumber
                ' The group code is taken from NHelpers.Enum.mGetName of the enum value, the same
                ' conversion the batched export and the overview request use.
                xAnimalExportAnimal.ANTP_CDE = NHelpers.Enum.mGetName(iAnimalGroup)
                Dim xAnimalExportRequest As Ref.be.sanitrace.sanitel.AnimalExportRequest = New Ref.be.sanitrace.sanitel.AnimalExportRequest()
                xAnimalExportRequest.User = _user
                xAnimalExportRequest.SecurityToken = _securityToken
                xAnimalExportRequest.Animal = {xAnimalExportAnimal}
                ' The request holds a single animal, so at most the first returned entry is
                ' mapped; any further entries are ignored.
                Dim xAnimalExport As Ref.be.sanitrace.sanitel.AnimalExport = mGetConnection().ExportAnimal(xAnimalExportRequest)
                If xAnimalExport.Animal IsNot Nothing AndAlso xAnimalExport.Animal.Length > 0 Then
                    xRtn = mProcessExportAnimalResponse(xAnimalExport.Animal(0))
                End If
                ' An empty or missing animal array leaves the default object marked NOK, yet the
                ' service return code and message below are still attached.
                If xAnimalExport.Animal Is Nothing OrElse xAnimalExport.Animal.Length = 0 Then
                    xRtn.pState = mGetCode(Of EResponseState)(EResponseState.NOK) 'No items
                End If
                ' The return code and message are copied whatever the state, so a caller can see a
                ' service-level message even on an OK result.
                Dim xProcessingResult = New ProcessingResult
                xProcessingResult.pErrorCode = xAnimalExport.ReturnCode
                xProcessingResult.pErrorMessage = xAnimalExport.ReturnMessage
                xRtn.pProcessingResult = xProcessingResult
            Catch ex As Exception
                mLog(ex)
                xRtn.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                xRtn.pException = ex
            End Try
            Return xRtn
        End Function

        '''<summary>
        ''' Retrieves a overview of risks, risk statuses and risk conditions for a given animal based on the National animal number.
        ''' Animal MUST be present on the relation that requested it.
        ''' </summary>
        ''' <param name="iAnimalGroup"></param>
        ''' <param name="iAnimalNumber"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overridable Function mGetExportAnimalRisks(iAnimalGroup As NEnums.EAnimalGroup, iAnimalNumber As String) As AnimalRisks
            ' As in mGetExportAnimal, the default object is returned on failure so the caller
            ' always gets a state.
            Dim xAnimalRisks As AnimalRisks = New AnimalRisks
            Try
                Dim xAnimalRiskExportRequestAnimal As Ref.be.sanitrace.sanitel.AnimalRiskExportRequestAnimal = New Ref.be.sanitrace.sanitel.AnimalRiskExportRequestAnimal()
                ' The risk export identifies the animal only by ANML_REF_NBR and sends no group
                ' code.
                xAnimalRiskExportRequestAnimal.ANML_REF_NBR = iAnimalNumber
                Dim xAnimalRiskExportRequest As Ref.be.sanitrace.sanitel.AnimalRiskExportRequest = New Ref.be.sanitrace.sanitel.AnimalRiskExportRequest()
                xAnimalRiskExportRequest.User = _user
                xAnimalRiskExportRequest.SecurityToken = _securityToken
                xAnimalRiskExportRequest.Animal = {xAnimalRiskExportRequestAnimal}
                ' Only the first returned animal is mapped; an empty result is marked NOK below,
                ' with the return code still attached.
                Dim xAnimalRiskExport As Ref.be.sanitrace.sanitel.AnimalRiskExport = mGetConnection().ExportAnimalRisk(xAnimalRiskExportRequest)
                If xAnimalRiskExport.Animal IsNot Nothing AndAlso xAnimalRiskExport.Animal.Length > 0 Then
                    xAnimalRisks = mProcessExportAnimalRiskResponse(xAnimalRiskExport.Animal(0))
                End If
                If xAnimalRiskExport.Animal Is Nothing OrElse xAnimalRiskExport.Animal.Length = 0 Then
                    xAnimalRisks.pState = mGetCode(Of EResponseState)(EResponseState.NOK) 'No items
                End If
                Dim xProcessingResult = New ProcessingResult
                xProcessingResult.pErrorCode = xAnimalRiskExport.ReturnCode
                xProcessingResult.pErrorMessage = xAnimalRiskExport.ReturnMessage
                xAnimalRisks.pProcessingResult = xProcessingResult
            Catch xSoapException As SoapException
                If Not xSoapException.Message.Contains("Not allowed to view Animal of other Facility") Then
                    mLog(xSoapException)
                End If
                xAnimalRisks.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                xAnimalRisks.pException = xSoapException
            Catch ex As Exception
                mLog(ex)
                xAnimalRisks.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                xAnimalRisks.pException = ex
            End Try
            Return xAnimalRisks
        End Function

        '''<summary>
        ''' Get detailed information about animals based on a list of animals.
        ''' Animals MUST be present on the relation of the client..
        ''' </summary>
        ''' <param name="iAnimalGroup"></param>
        ''' <param name="iAnimalNumbers"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overridable Function mGetExportAnimals(iAnimalGroup As NEnums.EAnimalGroup, iAnimalNumbers As String()) As IList(Of AnimalDetails)
            ' Unlike the single lookups, this method throws on failure, so the synchronisation
            ' that calls it through mGetAnimalDetails stops.
            Dim xRtn As List(Of AnimalDetails) = New List(Of AnimalDetails)
            Try
                Dim xAnimals As List(Of Ref.be.sanitrace.sanitel.AnimalExportRequestAnimal) = New List(Of Ref.be.sanitrace.sanitel.AnimalExportRequestAnimal)
                ' One request entry per number, all with the same group code; duplicate numbers
                ' are sent as given, and an empty array still sends a request with no animals.
                For Each iAnimalNumber As String In iAnimalNumbers
                    Dim xAnimalExportAnimal As Ref.be.sanitrace.sanitel.AnimalExportRequestAnimal = New Ref.be.sanitrace.sanitel.AnimalExportRequestAnimal()
                    xAnimalExportAnimal.CDE = iAnimalNumber
                    xAnimalExportAnimal.ANTP_CDE = NHelpers.Enum.mGetName(iAnimalGroup)
                    xAnimals.Add(xAnimalExportAnimal)
                Next
                Dim xAnimalExportRequest As Ref.be.sanitrace.sanitel.AnimalExportRequest = New Ref.be.sanitrace.sanitel.AnimalExportRequest()
                xAnimalExportRequest.User = _user
                xAnimalExportRequest.SecurityToken = _securityToken
                xAnimalExportRequest.Animal = xAnimals.ToArray()
                ' The response need not match the request in order or count, which is why
                ' mGetAnimalDetails matches results by tag number and not by position.
                Dim xAnimalExport As Ref.be.sanitrace.sanitel.AnimalExport = mGetConnection().ExportAnimal(xAnimalExportRequest)
                If xAnimalExport.Animal IsNot Nothing AndAlso xAnimalExport.Animal.Length > 0 Then
                    For Each iAnimal As Ref.be.sanitrace.sanitel.AnimalExportAnimal In xAnimalExport.Animal
                        Dim xAnimalDetails As AnimalDetails = mProcessExportAnimalResponse(iAnimal)
                        ' Each mapped animal gets its own ProcessingResult, but all of them carry
                        ' the same call-level return code and message.
                        Dim xProcessingResult = New ProcessingResult
                        xProcessingResult.pErrorCode = xAnimalExport.ReturnCode
                        xProcessingResult.pErrorMessage = xAnimalExport.ReturnMessage
                        xAnimalDetails.pProcessingResult = xProcessingResult
                        xRtn.Add(xAnimalDetails)
                    Next
                End If
            Catch ex As Exception
                mLog(ex)
                Throw ex
            End Try
            Return xRtn
        End Function

        '''<summary>
        ''' Get Movement Notification information from notifications.
        ''' </summary>
        ''' <param name="iNotificationNumbers"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overridable Function mGetMovementNotifications(iNotificationNumbers As Long()) As IList(Of MovementNotification)
            ' Results come back in the order the service returns them; callers match them by
            ' notification number.
            Dim xRtn As List(Of MovementNotification) = New List(Of MovementNotification)
            Try
                ' An empty array returns an empty list without calling the service, which matters
                ' because mGetMovementNotification often filters its batch down to nothing.
                If iNotificationNumbers.Length > 0 Then
                    Dim xMovements As List(Of Ref.be.sanitrace.sanitel.MovementNotificationExportRequestMovement) = New List(Of Ref.be.sanitrace.sanitel.MovementNotificationExportRequestMovement)
                    For Each iNotificationNumber As Long In iNotificationNumbers
                        Dim xMovement As Ref.be.sanitrace.sanitel.MovementNotificationExportRequestMovement = New Ref.be.sanitrace.sanitel.MovementNotificationExportRequestMovement()
                        xMovement.ID = iNotificationNumber
                        xMovements.Add(xMovement)
                    Next
                    Dim xMovementNotificationExportRequest As Ref.be.sanitrace.sanitel.MovementNotificationExportRequest = New Ref.be.sanitrace.sanitel.MovementNotificationExportRequest()
                    xMovementNotificationExportRequest.User = _user
                    xMovementNotificationExportRequest.SecurityToken = _securityToken
                    xMovementNotificationExportRequest.Movement = xMovements.ToArray()
                    Dim xMovementNotificationExport As Ref.be.sanitrace.sanitel.MovementNotificationExport = mGetConnection().ExportMovementNotification(xMovementNotificationExportRequest)
                    ' Each returned movement is mapped on its own; a missing or empty array leaves
                    ' the list empty, with no state reported.
                    If xMovementNotificationExport.Movement IsNot Nothing AndAlso xMovementNotificationExport.Movement.Length > 0 Then
                        For Each iMovementNotificationMovementResponse As Ref.be.sanitrace.sanitel.MovementNotificationExportMovement In xMovementNotificationExport.Movement
                            Dim xMovementNotification As MovementNotification = mProcessMovementNotificationExportMovementResponse(iMovementNotificationMovementResponse)
                            xRtn.Add(xMovementNotification)
                        Next
                    End If
                End If
            Catch ex As Exception
                mLog(ex)
                Throw ex
            End Try
            Return xRtn
        End Function

        '''<summary>
        ''' Get information about the facility code
        ''' </summary>
        ''' <param name="iFacilityCode"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overridable Function mGetFacilityDetails(iFacilityCode As String) As FacilityDetails
            ' Returned even on failure, carrying pState FAILED and the exception.
            Dim xRtn As FacilityDetails = New FacilityDetails
            Try
                Dim xFacility As Ref.be.sanitrace.sanitel.FacilityOverviewExportRequestFacility = New Ref.be.sanitrace.sanitel.FacilityOverviewExportRequestFacility()
                xFacility.CDE = iFacilityCode
                Dim xFacilityOverviewExportRequest As Ref.be.sanitrace.sanitel.FacilityOverviewExportRequest = New Ref.be.sanitrace.sanitel.FacilityOverviewExportRequest()
                xFacilityOverviewExportRequest.User = _user
                xFacilityOverviewExportRequest.SecurityToken = _securityToken
                xFacilityOverviewExportRequest.Facility = {xFacility}
                Dim xFacilityOverviewExport As Ref.be.sanitrace.sanitel.FacilityOverviewExport = mGetConnection().ExportFacilityOverview(xFacilityOverviewExportRequest)
                ' Only the first facility of the response is mapped; OK is set only on this path.
                If xFacilityOverviewExport.Facility IsNot Nothing AndAlso xFacilityOverviewExport.Facility.Length > 0 Then
                    Dim xFacilityOverviewExportFacility As Ref.be.sanitrace.sanitel.FacilityOverviewExportFacility = xFacilityOverviewExport.Facility(0)
                    xRtn.pName = xFacilityOverviewExportFacility.NAM
                    xRtn.pFacilityCode = xFacilityOverviewExportFacility.CDE
                    xRtn.pFacilityType = mGetCode(Of EFacilityType)(xFacilityOverviewExportFacility.FATP_CDE)
                    ' Street and house number are joined with one space, so a street of "Street"
                    ' and a number of "12" give "Street 12", and a missing number leaves a
                    ' trailing space.
                    xRtn.pAddress = String.Format("{0} {1}", xFacilityOverviewExportFacility.STR, xFacilityOverviewExportFacility.NBR)
                    xRtn.pCity = xFacilityOverviewExportFacility.CTY
                    xRtn.pZipcode = xFacilityOverviewExportFacility.ZIP
                    xRtn.pPhone = xFacilityOverviewExportFacility.TPH
                    xRtn.pCountry = mGetCode(Of ECountryIso)(xFacilityOverviewExportFacility.CTRY_CDE)
                    xRtn.pState = mGetCode(Of EResponseState)(EResponseState.OK)
                End If
                ' No facility returned means NOK, and in that case no field of the result is
                ' filled.
                If xFacilityOverviewExport.Facility Is Nothing OrElse xFacilityOverviewExport.Facility.Length = 0 Then
                    xRtn.pState = mGetCode(Of EResponseState)(EResponseState.NOK) 'No items
                End If
            Catch ex As Exception
                mLog(ex)
                xRtn.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
                xRtn.pException = ex
            End Try
            Return xRtn
        End Function

        ''' <summary>
        ''' Runs two passes over the shared list: inflow types first (arrival, import, birth), then
        ''' outflow types (dead, removal, export). Each pass fetches, enriches, groups, saves and
        ''' processes its own new notifications before the next starts, and the shared list makes
        ''' the progress totals of the second pass include the first pass. Errors from notification
        ''' or detail lookups propagate to the caller.
        ''' </summary>
        Public Overridable Function mSynchroniseRelation(iRequestSynchronisation As SyncSanitraceRequest) As IList(Of AnimalNotification)
            Dim xAnimalNotifications As List(Of AnimalNotification) = New List(Of AnimalNotification)
            ' Must come first, because the overview requests and the batched detail lookups read
            ' _animalGroup rather than the request.
            mSetAnimalGroup(iRequestSynchronisation.pAnimalGroup)
            mGetNotifications(iRequestSynchronisation, New ESyncType() {ESyncType.ARRIVAL, ESyncType.IMPORT, ESyncType.BIRTH}, xAnimalNotifications)
            mGetNotifications(iRequestSynchronisation, New ESyncType() {ESyncType.DEAD, ESyncType.REMOVAL, ESyncType.EXPORT}, xAnimalNotifications)
            Return xAnimalNotifications
        End Function


        ''' <summary>
        ''' Probes the service with one lookup of a fixed animal number; it returns True only when
        ''' that lookup comes back OK.
        ''' </summary>
        Public Overrides Function mIsAvailable() As Boolean
            Dim xRtn As Boolean = False
            Try
                ' mGetExportAnimal catches its own errors, so a failing service shows up here as a
                ' FAILED or NOK state, not as an exception.
                Dim xDetails As AnimalDetails = mGetExportAnimal(NEnums.EAnimalGroup.BOV, "BE111115528")
                ' A non-OK state is turned into an exception so that every failure path, including
                ' a missing state, ends in the catch below and returns False.
                If xDetails Is Nothing OrElse xDetails.pState.pEnum.Value <> EResponseState.OK Then
                    Throw New Exception("Service response invalid")
                End If
                xRtn = True
            Catch xException As Exception
                'Service not available
            End Try
            Return xRtn
        End Function


#Region "Logging functions"


        ''' <summary>
        ''' Adds the current user, facility and animal group to whatever details the caller passed,
        ''' then defers to the base logger.
        ''' </summary>
        Protected Overrides Sub mLog(iException As Exception, ParamArray iDetails() As String)
            Dim xDetails As List(Of String) = New List(Of String)(iDetails)
            xDetails.Add($"User: {_user}")
            ' The token value itself is not passed on; an empty string marks a missing token and
            ' "***" marks one that is set.
            xDetails.Add("SecurityToken: " & If(String.IsNullOrEmpty(_securityToken), String.Empty, "***"))
            xDetails.Add($"FacilityCode: {_facilityCode}")
            xDetails.Add($"AnimalGroup: {_animalGroup}")
            MyBase.mLog(iException, xDetails.ToArray)
        End Sub

#End Region


#Region "Process response functions"

        ''' <summary>
        ''' Process the response to a AnimalDetails object
        ''' </summary>
        ''' <param name="iAnimal"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function mProcessExportAnimalResponse(iAnimal As Ref.be.sanitrace.sanitel.AnimalExportAnimal) As AnimalDetails
            ' Maps one exported animal field by field. Code fields go through mGetCode into typed
            ' code wrappers, and optional value fields are copied only when their Specified flag
            ' is set, so absent values keep the model's defaults instead of the default value the
            ' deserialiser gives them.
            Dim xRtn As AnimalDetails = New AnimalDetails
            xRtn.pAnimalTagNumber = iAnimal.CDE
            xRtn.pAnimalGroup = mGetCode(Of NEnums.EAnimalGroup)(iAnimal.ANTP_CDE)
            xRtn.pMarkingCountryCode = iAnimal.MACT_CDE
            xRtn.pMarkingCheckDigit = iAnimal.MRK_CDG
            xRtn.pMarkingNumber = iAnimal.MRK_NBR
            xRtn.pFacilityCode = iAnimal.FCLT_CDE
            xRtn.pSanitaryUnitCode = iAnimal.SNUN_CDE
            xRtn.pAnimalMotherTagNumber = iAnimal.CDE_MHR
            xRtn.pTrackingUnitStatus = mGetCode(Of ETrackingUnitStatus)(iAnimal.TUST_CDE)
            xRtn.pAnimalMotherGenetic = iAnimal.CDE_MHR_GTC
            xRtn.pBlockingState = mGetCode(Of EBlockingStatus)(iAnimal.BLST_CDE)
            xRtn.pBlockingReason = mGetCode(Of EBlockingReason)(iAnimal.TUBR_CDE)
            xRtn.pAnimalSubGroup = mGetCode(Of EAnimalSubGroup)(iAnimal.ANSB_CDE)
            xRtn.pAnimalRace = mGetCode(Of EAnimalRace)(iAnimal.ANRC_CDE)
            xRtn.pAnimalRaceType = mGetCode(Of EAnimalRaceType)(iAnimal.ANRT_CDE)
            xRtn.pAnimalSurvival = mGetCode(Of EAnimalSurvival)(iAnimal.ASRV_CDE)
            xRtn.pAnimalGender = mGetCode(Of EGender)(iAnimal.GNDR_CDE)
            'workaround for bug bei SANITEL turns BLU in updates to BLUW in exports
            Dim xVal = If(iAnimal.HRTP_CDE = "BLUW", "BLU", iAnimal.HRTP_CDE)
            ' The code is converted only after the substitution above, so both spellings map to
            ' the same hair colour.
            xRtn.pAnimalHaircolor = mGetCode(Of EHairColor)(xVal)
            If iAnimal.BTH_DTESpecified Then xRtn.pAnimalBirthDate = iAnimal.BTH_DTE
            If iAnimal.DTH_DTESpecified Then xRtn.pDeathDate = iAnimal.DTH_DTE
            xRtn.pProductionUnitReferenceNumber = iAnimal.PRUN_REF_NBR
            xRtn.pExtentionGroupNumber = iAnimal.EXT_GRP_NBR
            xRtn.pExtentionSubGroupNumber = iAnimal.EXT_SGP_NBR
            xRtn.pFacilityBirth = iAnimal.FCLT_CDE_BTH
            xRtn.pFacilityEnd = iAnimal.FCLT_CDE_END
            xRtn.pImportCountry = mGetCode(Of ECountryIso)(iAnimal.CTRY_CDE_IMO)
            xRtn.pExportCountry = mGetCode(Of ECountryIso)(iAnimal.CTRY_CDE_EPO)
            If iAnimal.DNA_ANA_FLGSpecified Then xRtn.pDnaAnalystFlag = iAnimal.DNA_ANA_FLG
            If iAnimal.VGN_FLGSpecified Then xRtn.pVignetFlag = iAnimal.VGN_FLG
            If iAnimal.PPT_VRS_NBRSpecified Then xRtn.pPassportVersion = iAnimal.PPT_VRS_NBR
            xRtn.pPassportPrintReason = mGetCode(Of EPassportPrintReason)(iAnimal.PPPR_CDE)
            If iAnimal.VRV_FLGSpecified Then xRtn.pVrvFlag = iAnimal.VRV_FLG
            xRtn.pBeefinessCode = mGetCode(Of EBeefiness)(iAnimal.ABFY_CDE)
            xRtn.pAnimalBirthSpecificBag = iAnimal.ADSP_CDE
            xRtn.pAnimalDeliverySpecifics = mGetCode(Of EAnimalDeliverySpecifics)(iAnimal.ADSP_CDE)
            xRtn.pAnimalConception = mGetCode(Of EAnimalConception)(iAnimal.ANCP_CDE)
            If iAnimal.NRS_MHR_FLGSpecified Then xRtn.pNourishMother = iAnimal.NRS_MHR_FLG
            xRtn.pAnimalPremiumCodesCodeBag = iAnimal.ANPR_CDE_BAG
            xRtn.pAnimalMeatQualityLabelCode = mGetCode(Of EAnimalMeatQualityLabel)(iAnimal.AMQL_CDE_BAG)
            If iAnimal.VRV_IDN_CRD_FLGSpecified Then xRtn.pVrvIdentificationCard = iAnimal.VRV_IDN_CRD_FLG
            xRtn.pVrvSpecification = mGetCode(Of EAnimalVrvSpecification)(iAnimal.ANVS_CDE)
            xRtn.pVrvNameType = mGetCode(Of EAnimalVrvName)(iAnimal.ANVN_CDE)
            xRtn.pVrvName = iAnimal.VRV_NAM
            If iAnimal.BTH_WGHSpecified Then xRtn.pBirthWeight = iAnimal.BTH_WGH
            If iAnimal.LST_UPD_DTESpecified Then xRtn.pLastUpdateDate = iAnimal.LST_UPD_DTE
            xRtn.pBlockStatusComment = iAnimal.BLO_STA_CMN
            If iAnimal.IMO_DTESpecified Then xRtn.pImportDate = iAnimal.IMO_DTE
            If iAnimal.EPO_DTESpecified Then xRtn.pExportDate = iAnimal.EPO_DTE
            If iAnimal.PUR_DTESpecified Then xRtn.pPurchaseDate = iAnimal.PUR_DTE
            xRtn.pOriginatorNumber = iAnimal.ORI_NBR
            xRtn.pCertificateNumber = iAnimal.CRF_NBR
            xRtn.pDnaAnalystReference = iAnimal.DNA_ANA_REF_NBR
            If iAnimal.DNA_SMP_FLGSpecified Then xRtn.pDnaSampleFlag = iAnimal.DNA_SMP_FLG
            xRtn.pDnaQuality = mGetCode(Of EDnaQuality)(iAnimal.DNAQ_CDE)
            If iAnimal.ANPP_PNT_DTESpecified Then xRtn.pPassportPrintDate = iAnimal.ANPP_PNT_DTE
            If iAnimal.FRT_DLV_DTESpecified Then xRtn.pFirstDeliveryDate = iAnimal.FRT_DLV_DTE
            If iAnimal.LST_DLV_DTESpecified Then xRtn.pLastDeliveryDate = iAnimal.LST_DLV_DTE
            If iAnimal.FRT_MLK_DTESpecified Then xRtn.pFirstMilkDate = iAnimal.FRT_MLK_DTE
            If iAnimal.FRT_NUR_DTESpecified Then xRtn.pFirstNursingDate = iAnimal.FRT_NUR_DTE
            ' History and risk lists are always created, so callers get an empty list instead of
            ' Nothing when the response has none.
            xRtn.pAnimalHistory = New List(Of AnimalHistory)
            If iAnimal.History IsNot Nothing Then
                ' History entries are numbered from 1 in the order the service returns them; the
                ' index is not taken from the response.
                Dim xIndex As Integer = 1
                For Each xHistory As Ref.be.sanitrace.sanitel.AnimalExportAnimalHistory In iAnimal.History
                    Dim xAnimalHistory As AnimalHistory = New AnimalHistory
                    xAnimalHistory.pIndex = xIndex
                    xAnimalHistory.pSanitaryUnit = xHistory.SNUN_CDE
                    xAnimalHistory.pProductionUnitReferenceNumber = xHistory.PRU_REF_NBR
                    xAnimalHistory.pPassportVersion = xHistory.PPT_VRS_NBR
                    xAnimalHistory.pBlockingStatus = mGetCode(Of EBlockingStatus)(xHistory.BLST_CDE)
                    xAnimalHistory.pBlockadeStatusComment = xHistory.BLO_STA_CMN
                    xAnimalHistory.pRiskQualification = mGetCode(Of ERiskQualification)(xHistory.RIQU_CDE)
                    xAnimalHistory.pRiskQualificationComment = xHistory.RSK_QAL_CMN
                    xAnimalHistory.pBlockingReason = mGetCode(Of EBlockingReason)(xHistory.TUBR_CDE)
                    xAnimalHistory.pTrackingUnitStatus = mGetCode(Of ETrackingUnitStatus)(xHistory.TUST_CDE)
                    xAnimalHistory.pPassportPrintReason = mGetCode(Of EPassportPrintReason)(xHistory.PPR_CDE)
                    xAnimalHistory.pPassportBlockingStatus = mGetCode(Of ESanitaryUnitPassportBlockingStatus)(xHistory.PBST_CDE)
                    xAnimalHistory.pPassportBlockingStatusComment = xHistory.PPT_BLO_STA_CMN
                    xAnimalHistory.pPassportBlockingReason = mGetCode(Of ESanitaryUnitPassportBlockingReason)(xHistory.PBRS_CDE)
                    If xHistory.DTE_FRMSpecified Then xAnimalHistory.pDateFrom = xHistory.DTE_FRM
                    xRtn.pAnimalHistory.Add(xAnimalHistory)
                    xIndex += 1
                Next
            End If
            ' Risks embedded in the animal export carry no item code or show flags; those come
            ' only from the separate risk export.
            xRtn.pAnimalRisk = New List(Of AnimalRisk)
            If iAnimal.Risk IsNot Nothing Then
                For Each xRisk As Ref.be.sanitrace.sanitel.AnimalExportAnimalRisk In iAnimal.Risk
                    Dim xAnimalRisk As New AnimalRisk
                    xAnimalRisk.pRiskCondition = mGetCode(Of ERiskCondition)(xRisk.RSST_CDE)
                    xAnimalRisk.pRiskStatus = mGetCode(Of ERiskStatus)(xRisk.RIST_CDE)
                    xAnimalRisk.pDescription = xRisk.DES
                    If xRisk.DTE_FRMSpecified Then xAnimalRisk.pDateFrom = xRisk.DTE_FRM
                    If xRisk.DTE_TOSpecified Then xAnimalRisk.pDateUntil = xRisk.DTE_TO
                    xAnimalRisk.pRiskOrigin = mGetCode(Of ERiskOrigin)(xRisk.RIOG_CDE)
                    xRtn.pAnimalRisk.Add(xAnimalRisk)
                Next
            End If
            ' Always OK here; callers set NOK only when no animal came back at all.
            xRtn.pState = mGetCode(Of EResponseState)(EResponseState.OK)
            Return xRtn
        End Function

        ''' <summary>
        ''' Process the response to a AnimalRisks object
        ''' </summary>
        ''' <param name="iAnimal"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function mProcessExportAnimalRiskResponse(iAnimal As Ref.be.sanitrace.sanitel.AnimalRiskExportAnimal) As AnimalRisks
            ' Maps the separate risk export, which, unlike the embedded risks, carries the item
            ' code and the two risk flags.
            Dim xRtn As AnimalRisks = New AnimalRisks
            xRtn.pAnimalRisk = New List(Of AnimalRisk)
            If iAnimal.AnimalRiskInfo IsNot Nothing Then
                For Each xAnimalRiskInfo As Ref.be.sanitrace.sanitel.AnimalRiskExportAnimalAnimalRiskInfo In iAnimal.AnimalRiskInfo
                    Dim xRisk As AnimalRisk = New AnimalRisk
                    xRisk.pRiskItemCode = xAnimalRiskInfo.ANRS_RIIM_CDE
                    xRisk.pDescription = xAnimalRiskInfo.ANRS_RIIM_NAM
                    xRisk.pRiskStatus = mGetCode(Of ERiskStatus)(xAnimalRiskInfo.ANRS_RIST_CDE)
                    xRisk.pRiskCondition = mGetCode(Of ERiskCondition)(xAnimalRiskInfo.ANRS_RSST_CDE)
                    If xAnimalRiskInfo.ANRS_DTE_FRMSpecified Then xRisk.pDateFrom = xAnimalRiskInfo.ANRS_DTE_FRM
                    If xAnimalRiskInfo.ANRS_DTE_TOSpecified Then xRisk.pDateUntil = xAnimalRiskInfo.ANRS_DTE_TO
                    xRisk.pRiskOrigin = mGetCode(Of ERiskOrigin)(xAnimalRiskInfo.ANRS_RIOG_CDE)
                    ' The two flags are copied directly, without a Specified check.
                    xRisk.pFlagShow = xAnimalRiskInfo.ANRS_SRSK_FLG
                    xRisk.pFlagOptimal = xAnimalRiskInfo.ANRS_ORSK_FLG
                    xRtn.pAnimalRisk.Add(xRisk)
                Next
            End If
            ' The state is OK even when AnimalRiskInfo is missing; the result then holds an empty
            ' risk list.
            xRtn.pState = mGetCode(Of EResponseState)(EResponseState.OK)
            Return xRtn
        End Function


        ''' <summary>
        ''' Process the response to a MovementNotification object
        ''' </summary>
        ''' <param name="iMovementNotificationMovementResponse"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function mProcessMovementNotificationExportMovementResponse(iMovementNotificationMovementResponse As Ref.be.sanitrace.sanitel.MovementNotificationExportMovement) As MovementNotification
            ' Maps one movement notification, including its parties and facilities; unlike the
            ' animal mapping, it adds to pParties and pFacilities as the new MovementNotification
            ' provides them and does not create those lists itself.
            Dim xRtn As MovementNotification = New MovementNotification
            ' The number copied here is what mGetMovementNotification later matches against
            ' pNotificationNumber.
            xRtn.pNoticationNumber = iMovementNotificationMovementResponse.ID
            xRtn.pNotificationType = mGetCode(Of ENotificationType)(iMovementNotificationMovementResponse.NOTP_CDE)
            xRtn.pNotificationStatus = mGetCode(Of ENotificationStatus)(iMovementNotificationMovementResponse.NOST_CDE)
            If iMovementNotificationMovementResponse.RCV_DTESpecified Then xRtn.pReceiveDate = iMovementNotificationMovementResponse.RCV_DTE
            xRtn.pAnimalGroup = mGetCode(Of NEnums.EAnimalGroup)(iMovementNotificationMovementResponse.ANTP_CDE)
            xRtn.pAnimalSubGroup = mGetCode(Of EAnimalSubGroup)(iMovementNotificationMovementResponse.ANSB_CDE)
            xRtn.pAnimalCondition = mGetCode(Of EAnimalCondition)(iMovementNotificationMovementResponse.ANCO_CDE)
            If iMovementNotificationMovementResponse.ANM_CNTSpecified Then xRtn.pNumberOfAnimals = iMovementNotificationMovementResponse.ANM_CNT
            ' Parties and facilities keep the order of the response.
            If iMovementNotificationMovementResponse.Party IsNot Nothing Then
                For Each xParty As Ref.be.sanitrace.sanitel.MovementNotificationExportMovementParty In iMovementNotificationMovementResponse.Party
                    xRtn.pParties.Add(mProcessMovementNotificationExportPartyResponse(xParty))
                Next
            End If
            If iMovementNotificationMovementResponse.Facility IsNot Nothing Then
                For Each xFacility As Ref.be.sanitrace.sanitel.MovementNotificationExportMovementFacility In iMovementNotificationMovementResponse.Facility
                    xRtn.pFacilities.Add(mProcessMovementNotificationExportFacilityResponse(xFacility))
                Next
            End If
            xRtn.pState = mGetCode(Of EResponseState)(EResponseState.OK)
            Return xRtn
        End Function

        ''' <summary>
        ''' Process the response to a MovementNotificationParty object
        ''' </summary>
        ''' <param name="iPartyResponse"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function mProcessMovementNotificationExportPartyResponse(iPartyResponse As Ref.be.sanitrace.sanitel.MovementNotificationExportMovementParty) As MovementNotificationParty
            ' Same address format as the facility lookup: street and number joined by one space.
            Return New MovementNotificationParty() With {
                .pNotificationPartyType = mGetCode(Of ENotificationPartyType)(iPartyResponse.NPTP_CDE),
                .pPartyCode = iPartyResponse.CDE,
                .pName = iPartyResponse.NAM,
                .pAddress = String.Format("{0} {1}", iPartyResponse.STR, iPartyResponse.NBR),
                .pCity = iPartyResponse.CTY,
                .pZipcode = iPartyResponse.ZIP,
                .pPhone = iPartyResponse.TPH,
                .pCountry = mGetCode(Of ECountryIso)(iPartyResponse.CTRY_CDE)
            }
        End Function


        ''' <summary>
        ''' Process the response to a MovementNotificationFacility object
        ''' </summary>
        ''' <param name="iFacilityResponse"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function mProcessMovementNotificationExportFacilityResponse(iFacilityResponse As Ref.be.sanitrace.sanitel.MovementNotificationExportMovementFacility) As MovementNotificationFacility
            ' The facility's notification role and location type are converted separately through
            ' mGetCode.
            Return New MovementNotificationFacility() With {
                .pName = iFacilityResponse.NAM,
                .pFacilityCode = iFacilityResponse.CDE,
                .pNotificationFacilityType = mGetCode(Of ENotificationFacilityType)(iFacilityResponse.NFTP_CDE),
                .pFacilityLocationType = mGetCode(Of EFacilityLocationType)(iFacilityResponse.FLTP_CDE),
                .pAddress = String.Format("{0} {1}", iFacilityResponse.STR, iFacilityResponse.NBR),
                .pCity = iFacilityResponse.CTY,
                .pZipcode = iFacilityResponse.ZIP,
                .pPhone = iFacilityResponse.TPH,
                .pCountry = mGetCode(Of ECountryIso)(iFacilityResponse.CTRY_CDE)
            }
        End Function
#End Region

#Region "Add notification methods"

        ''' <summary>
        ''' Captures how many notifications were already collected when a sync type starts, so the
        ''' progress callback passed to mGetAnimalNotifications, which only knows its own running
        ''' count, can report a total. With 30 notifications collected before and a callback count
        ''' of 12, the client sees checked/42.
        ''' </summary>
        Private Class DoNotifyNotifications
            Private _currentAnimalNotifications As Integer
            Private _requestSynchronisation As SyncSanitraceRequest
            Private _sanitelService As SanitelService
            Public Sub New(iSanitelService As SanitelService, iRequestSynchronisation As SyncSanitraceRequest, iCurrentAnimalNotifications As Integer)
                _sanitelService = iSanitelService
                _requestSynchronisation = iRequestSynchronisation
                _currentAnimalNotifications = iCurrentAnimalNotifications
            End Sub
            Public Sub mNotifyClient(icount As Integer)
                ' Forwards to the outer mNotifyClient, adding the captured offset to the count for
                ' this sync type.
                _sanitelService.mNotifyClient(_requestSynchronisation, icount + _currentAnimalNotifications)
            End Sub
        End Class

        ''' <summary>
        ''' Collects notifications for the given sync types, appends them to the caller's list, and,
        ''' when a save callback exists, enriches them in batches, groups them and saves each group.
        ''' The process callback runs after every pass, even when nothing new was found.
        ''' </summary>
        Private Sub mGetNotifications(iRequestSynchronisation As SyncSanitraceRequest, iSyncTypes As ESyncType(), iAnimalNotifications As List(Of AnimalNotification))
            Dim xNewAnimalNotifications As List(Of AnimalNotification) = New List(Of AnimalNotification)
            For Each xSynctype In iSyncTypes
                ' Only sync types present in the request dictionary are queried; the dictionary
                ' value carries the date settings for that type.
                If iRequestSynchronisation.pTypeOfSynchronisation.ContainsKey(xSynctype) Then
                    ' The offset counts both earlier passes and earlier types of this pass, so
                    ' progress totals keep rising across types.
                    Dim xDoNotify = New DoNotifyNotifications(Me, iRequestSynchronisation, iAnimalNotifications.Count + xNewAnimalNotifications.Count)
                    xNewAnimalNotifications.AddRange(mGetAnimalNotifications(iRequestSynchronisation.pRelation, xSynctype, iRequestSynchronisation.pTypeOfSynchronisation(xSynctype), iRequestSynchronisation.pAddToAnimalListYN, AddressOf xDoNotify.mNotifyClient))
                End If
            Next
            ' Appended before enrichment, so the progress totals reported below already cover this
            ' whole pass.
            iAnimalNotifications.AddRange(xNewAnimalNotifications)
            ' Enrichment, grouping and saving are skipped when nothing new was found or no save
            ' callback is set.
            If xNewAnimalNotifications.Count > 0 AndAlso iRequestSynchronisation.pSaveAnimals IsNot Nothing Then
                If iRequestSynchronisation.pAnimalDetailsYN Then
                    Dim i As Integer = 0
                    While i < xNewAnimalNotifications.Count
                        ' Pages through the new notifications MAX_ANIMALDETAIL_REQUESTS at a time;
                        ' with 45 items i goes 0, 20, 40 and the batches hold 20, 20 and 5.
                        ' Details and movement notifications are fetched for each batch, and
                        ' progress is reported after each one.
                        Dim xxAnimalDetails As List(Of AnimalNotification) = (From animalNotifications In xNewAnimalNotifications Skip i Take MAX_ANIMALDETAIL_REQUESTS).ToList()
                        'Get details
                        mGetAnimalDetails(xxAnimalDetails)
                        'Get movement notification
                        mGetMovementNotification(xxAnimalDetails)
                        i += xxAnimalDetails.Count
                        _notifyAnimalChecked += xxAnimalDetails.Count
                        mNotifyClient(iRequestSynchronisation, iAnimalNotifications.Count)
                    End While
                End If
                ' Without detail lookups, every new notification counts as checked at once.
                If Not iRequestSynchronisation.pAnimalDetailsYN Then
                    _notifyAnimalChecked += xNewAnimalNotifications.Count
                End If
                mNotifyClient(iRequestSynchronisation, iAnimalNotifications.Count)
                'Create groups
                Dim xAnimalNotificationGroups As IDictionary(Of AnimalNotificationGroup, IList(Of NCommon.NInterfaces.IAnimalNotification)) = mCreateGroups(xNewAnimalNotifications, iRequestSynchronisation)
                ' Groups are saved in ascending order of the key's pDateMovement, one callback
                ' call per group with that group's notifications.
                For Each xAnimalNotificationGroup In (From animalNotificationGroup In xAnimalNotificationGroups Order By animalNotificationGroup.Key.pDateMovement)
                    'Save group
                    iRequestSynchronisation.pSaveAnimals.Invoke(xAnimalNotificationGroup.Key, xAnimalNotificationGroup.Value)
                Next
            End If
            ' Runs even when the pass found nothing new or no save callback is set.
            If iRequestSynchronisation.pProcessAnimalList IsNot Nothing Then
                iRequestSynchronisation.pProcessAnimalList.Invoke()
            End If
        End Sub

#End Region

#Region "Get animal details"

        ''' <summary>
        ''' Fetches details for the whole batch in one call and matches them back by tag. A detail's
        ''' tag number has its spaces removed and is compared case-insensitively, so "ab 12" matches
        ''' a notification tag of "AB12". A notification without a match gets Nothing, and failures
        ''' propagate from mGetExportAnimals.
        ''' </summary>
        Private Sub mGetAnimalDetails(iAnimalNotifications As IList(Of AnimalNotification))
            Dim xAnimalDetails As List(Of AnimalDetails) = mGetExportAnimals(_animalGroup, (iAnimalNotifications.Select(Function(q) q.pAnimalTag)).ToArray)
            For Each xAnimalNotification In iAnimalNotifications
                xAnimalNotification.pAnimalDetails = (From xAnimalDetail As AnimalDetails In xAnimalDetails Where xAnimalDetail.pAnimalTagNumber IsNot Nothing AndAlso String.Equals(xAnimalDetail.pAnimalTagNumber.Replace(" ", String.Empty), xAnimalNotification.pAnimalTag, StringComparison.InvariantCultureIgnoreCase) Select xAnimalDetail).FirstOrDefault
            Next
        End Sub
#End Region

#Region "Get movement notification"

        ''' <summary>
        ''' Attaches movement notifications, but only to notifications whose type is one of the
        ''' listed movement types and that carry a notification number. All such numbers go to the
        ''' service in one call and results are matched back by number; with duplicate numbers the
        ''' first match wins, and notifications outside the filter are left unchanged.
        ''' </summary>
        Private Sub mGetMovementNotification(iAnimalNotifications As IList(Of AnimalNotification))
            ' Works on a copy, so the filtering below does not touch the caller's batch, while the
            ' objects themselves are updated in place.
            Dim xAnimalNotifications As IList(Of AnimalNotification) = iAnimalNotifications.ToList
            Dim xTypes As ENotificationType() = {ENotificationType.MMEPO, ENotificationType.MMDPR, ENotificationType.MMARV, ENotificationType.MMLOD, ENotificationType.MMUNL, ENotificationType.MMIMO, ENotificationType.MMDPS, ENotificationType.MMDPD, ENotificationType.MMTRS, ENotificationType.MMDST, ENotificationType.MMSLG}
            xAnimalNotifications = (From animalNotification In xAnimalNotifications Where animalNotification.pNotificationType.pHasValue AndAlso animalNotification.pNotificationType.pEnum.HasValue AndAlso xTypes.Contains(animalNotification.pNotificationType.pEnum.Value) Select animalNotification).ToList
            ' Notifications without a number are dropped here so that the .Value reads below
            ' cannot fail.
            xAnimalNotifications = (From animalNotification In xAnimalNotifications Where animalNotification.pNotificationNumber.HasValue Select animalNotification).ToList
            Dim xNotificationNumbers As Long() = (From animalNotification In xAnimalNotifications Select animalNotification.pNotificationNumber.Value).ToArray
            ' When the filters leave nothing, the array is empty and mGetMovementNotifications
            ' makes no service call.
            Dim xMovementNotifications As List(Of MovementNotification) = mGetMovementNotifications(xNotificationNumbers)
            For Each xAnimalNotification In xAnimalNotifications
                Dim xNotificationNumber As Long = xAnimalNotification.pNotificationNumber.Value
                xAnimalNotification.pMovementNotification = (From xMovementNotification As MovementNotification In xMovementNotifications Where xMovementNotification.pNoticationNumber = xNotificationNumber Select xMovementNotification).FirstOrDefault
            Next
        End Sub
#End Region

#Region "Synchronise relation"

        ''' <summary>
        ''' Sorts notifications into groups. mGetAnimalNotificationGroup returns the same group
        ''' instance for notifications that share a type, date and, where required, a source, so
        ''' those notifications end up in one list. Notifications are added in input order.
        ''' </summary>
        Private Function mCreateGroups(tAnimalNotifications As List(Of AnimalNotification), iSyncRequest As SyncSanitraceRequest) As IDictionary(Of AnimalNotificationGroup, IList(Of NCommon.NInterfaces.IAnimalNotification))
            Dim xRtn As IDictionary(Of AnimalNotificationGroup, IList(Of NCommon.NInterfaces.IAnimalNotification)) = New Dictionary(Of AnimalNotificationGroup, IList(Of NCommon.NInterfaces.IAnimalNotification))
            Dim xAnimalNotificationGroups As List(Of AnimalNotificationGroup) = New List(Of AnimalNotificationGroup)
            For Each iAnimalNotification As AnimalNotification In tAnimalNotifications
                ' Removed notifications on same date can be skipped
                If iAnimalNotification.pSyncType = ESyncType.REMOVAL AndAlso iAnimalNotification.pAnimalDetails IsNot Nothing Then
                    ' A removal is skipped when its animal's export date equals the removal's
                    ' movement date; removals without details or without an export date are always
                    ' kept.
                    If iAnimalNotification.pAnimalDetails.pExportDate IsNot Nothing AndAlso iAnimalNotification.pAnimalDetails.pExportDate.Value = iAnimalNotification.pDateMovement Then
                        Continue For
                    End If
                End If
                Dim xAnimalNotificationGroup As AnimalNotificationGroup = mGetAnimalNotificationGroup(iAnimalNotification, xAnimalNotificationGroups, iSyncRequest)
                ' The first notification of a group creates its list; later ones add to it.
                If Not xRtn.ContainsKey(xAnimalNotificationGroup) Then
                    xRtn.Add(xAnimalNotificationGroup, New List(Of NCommon.NInterfaces.IAnimalNotification))
                End If
                xRtn(xAnimalNotificationGroup).Add(iAnimalNotification)
            Next
            Return xRtn
        End Function

        ''' <summary>
        ''' Finds or creates the group for one notification. Candidates are groups with the same
        ''' sync type and movement date that are not revoked. Arrival, removal and export either
        ''' take any candidate or require the source to equal the relation number, depending on the
        ''' request flags, import requires the tag country as source, and birth and dead match none
        ''' of these branches, so each birth or dead notification gets a new group.
        ''' </summary>
        Private Function mGetAnimalNotificationGroup(iAnimalNotification As AnimalNotification, iAnimalNotificationGroups As List(Of AnimalNotificationGroup), iSyncRequest As SyncSanitraceRequest) As AnimalNotificationGroup
            Dim xRelationNumber = iAnimalNotification.pRelationNumber
            Dim xAnimalNotificationGroup As AnimalNotificationGroup = Nothing
            ' The query is lazy, so each FirstOrDefault below sees the groups added to the list so
            ' far.
            Dim xAnimalNotificationGroupsOnNotification As IEnumerable(Of NCommon.NInterfaces.IAnimalNotificationGroup) = (From animalNotificationGroup In iAnimalNotificationGroups Where animalNotificationGroup.pSyncType = iAnimalNotification.pSyncType AndAlso animalNotificationGroup.pNotificationDate = iAnimalNotification.pMovementDate AndAlso Not animalNotificationGroup.pRevoked)
            ' An unset pArrivalOnRelationYN counts as False, so by default arrivals on the same
            ' date share a group whatever their relation.
            If iAnimalNotification.pSyncType = ESyncType.ARRIVAL AndAlso Not If(iSyncRequest.pArrivalOnRelationYN, False) Then
                xAnimalNotificationGroup = xAnimalNotificationGroupsOnNotification.FirstOrDefault()
            End If
            ' For removals an unset pRemovalOnRelationYN counts as True, the opposite of the
            ' export default below; with the flag unset, removals are split by relation while
            ' exports are not.
            If iAnimalNotification.pSyncType = ESyncType.REMOVAL AndAlso Not If(iSyncRequest.pRemovalOnRelationYN, True) Then
                xAnimalNotificationGroup = xAnimalNotificationGroupsOnNotification.FirstOrDefault()
            End If
            If iAnimalNotification.pSyncType = ESyncType.EXPORT AndAlso Not If(iSyncRequest.pRemovalOnRelationYN, False) Then
                xAnimalNotificationGroup = xAnimalNotificationGroupsOnNotification.FirstOrDefault()
            End If

            ' These branches are the complements of the three above, so for each type exactly one
            ' of the pair decides the lookup.
            If iAnimalNotification.pSyncType = ESyncType.ARRIVAL AndAlso If(iSyncRequest.pArrivalOnRelationYN, False) Then
                xAnimalNotificationGroup = xAnimalNotificationGroupsOnNotification.Where(Function(q) q.pSource = xRelationNumber).FirstOrDefault()
            End If
            If iAnimalNotification.pSyncType = ESyncType.REMOVAL AndAlso If(iSyncRequest.pRemovalOnRelationYN, True) Then
                xAnimalNotificationGroup = xAnimalNotificationGroupsOnNotification.Where(Function(q) q.pSource = xRelationNumber).FirstOrDefault()
            End If
            If iAnimalNotification.pSyncType = ESyncType.EXPORT AndAlso If(iSyncRequest.pRemovalOnRelationYN, False) Then
                xAnimalNotificationGroup = xAnimalNotificationGroupsOnNotification.Where(Function(q) q.pSource = xRelationNumber).FirstOrDefault()
            End If

            ' Imports are grouped by the country code of the animal tag, taken from its first two
            ' characters in mConvertToAnimalNotifications.
            If iAnimalNotification.pSyncType = ESyncType.IMPORT Then
                xAnimalNotificationGroup = xAnimalNotificationGroupsOnNotification.Where(Function(q) q.pSource = iAnimalNotification.pAnimalTagCountry.pCode).FirstOrDefault()
            End If

            ' A new group copies the notification's type and date and gets the same source rule as
            ' the lookup, so later notifications with the same key find it.
            If xAnimalNotificationGroup Is Nothing Then
                xAnimalNotificationGroup = New AnimalNotificationGroup
                xAnimalNotificationGroup.pSyncType = iAnimalNotification.pSyncType
                xAnimalNotificationGroup.pNotificationDate = iAnimalNotification.pMovementDate
                xAnimalNotificationGroup.pRevoked = False
                If iAnimalNotification.pSyncType = ESyncType.IMPORT Then
                    xAnimalNotificationGroup.pSource = iAnimalNotification.pAnimalTagCountry.pCode
                End If
                If iAnimalNotification.pSyncType = ESyncType.ARRIVAL AndAlso If(iSyncRequest.pArrivalOnRelationYN, False) Then
                    xAnimalNotificationGroup.pSource = xRelationNumber
                End If
                If iAnimalNotification.pSyncType = ESyncType.REMOVAL AndAlso If(iSyncRequest.pRemovalOnRelationYN, True) Then
                    xAnimalNotificationGroup.pSource = xRelationNumber
                End If
                If iAnimalNotification.pSyncType = ESyncType.EXPORT AndAlso If(iSyncRequest.pRemovalOnRelationYN, False) Then
                    xAnimalNotificationGroup.pSource = xRelationNumber
                End If

                ' Added to the shared list so that later notifications in the same mCreateGroups
                ' call can reuse it.
                iAnimalNotificationGroups.Add(xAnimalNotificationGroup)
            End If
            Return xAnimalNotificationGroup
        End Function

        ''' <summary>
        ''' Fetches notifications of one sync type by mapping the type to message types, then
        ''' querying the movement overview in date windows for each. It works in one of two modes:
        ''' an update period when both sync dates are set, otherwise a from-date mode. Windows that
        ''' return no items are skipped, a failed window throws, and each kept notification is
        ''' tagged with the sync type and filtered through iAddToAnimalListYN.
        ''' </summary>
        Private Function mGetAnimalNotifications(iSyncMinSanitraceRelation As SyncSanitraceRelation, iSyncType As ESyncType, iSyncObject As NCommon.NModels.SyncObject, Optional iAddToAnimalListYN As Func(Of NCommon.NInterfaces.IAnimalNotification, ESyncType, Boolean) = Nothing, Optional iNotifyClient As Action(Of Integer) = Nothing) As List(Of AnimalNotification)
            Dim xRtn As List(Of AnimalNotification) = New List(Of AnimalNotification)

            'Get animal notifications
            Dim xAnimalNotifications As List(Of NMinLnv.NEnums.EMessageType) = New List(Of NMinLnv.NEnums.EMessageType)
            ' The message types are cast to ENotificationType below by their underlying value; a
            ' sync type outside this Select leaves the list empty, so no requests are made.
            Select Case iSyncType
                Case ESyncType.BIRTH
                    xAnimalNotifications.Add(NMinLnv.NEnums.EMessageType.AAN)
                Case ESyncType.REMOVAL
                    xAnimalNotifications.Add(NMinLnv.NEnums.EMessageType.CIS)
                    xAnimalNotifications.Add(NMinLnv.NEnums.EMessageType.GEV)
                Case ESyncType.ARRIVAL
                    xAnimalNotifications.Add(NMinLnv.NEnums.EMessageType.DOO)
                    xAnimalNotifications.Add(NMinLnv.NEnums.EMessageType.INB)
                Case ESyncType.IMPORT
                    xAnimalNotifications.Add(NMinLnv.NEnums.EMessageType.AFK)
                Case ESyncType.EXPORT
                    xAnimalNotifications.Add(NMinLnv.NEnums.EMessageType.AFV)
                Case ESyncType.DEAD
                    xAnimalNotifications.Add(NMinLnv.NEnums.EMessageType.HOA)
            End Select

            ' At least one mode must be possible: both sync dates, or a from date; otherwise
            ' nothing is queried and an ArgumentException is thrown.
            If Not ((iSyncObject.pSyncFromDate IsNot Nothing AndAlso iSyncObject.pSyncUntilDate IsNot Nothing) OrElse iSyncObject.pFromDate IsNot Nothing) Then
                Throw New ArgumentException("From date is required when no period selected")
            End If

            ' The update period is walked in one-month windows, and the last one is clipped to the
            ' end, so a period of two and a half months gives windows of one month, one month and
            ' half a month.
            If iSyncObject.pSyncFromDate IsNot Nothing AndAlso iSyncObject.pSyncUntilDate IsNot Nothing Then
                Dim xSyncStartDate As Date = iSyncObject.pSyncFromDate.Value
                Dim xSyncEndDate As Date = iSyncObject.pSyncUntilDate.Value
                Dim xSyncLocalStartDate As Date = xSyncStartDate
                While xSyncLocalStartDate < xSyncEndDate
                    Dim xSyncLocalEndDate As Date = If(xSyncLocalStartDate.AddMonths(1) < xSyncEndDate, xSyncLocalStartDate.AddMonths(1), xSyncEndDate)
                    For Each xAnimalNotification As NMinLnv.NEnums.EMessageType In xAnimalNotifications

                        ' Inside each update window the occurrence range runs from pFromDate, or
                        ' from the sync start when that is missing, to pUntilDate or today, in
                        ' six-month chunks.
                        Dim xStartDate As Date = If(iSyncObject.pFromDate Is Nothing, iSyncObject.pSyncFromDate.Value, iSyncObject.pFromDate.Value)
                        Dim xEndDate As Date = If(iSyncObject.pUntilDate Is Nothing, Date.Now.Date, iSyncObject.pUntilDate.Value)
                        Dim xLocalStartDate As Date = xStartDate
                        While xLocalStartDate < xEndDate

                            Dim xLocalEndDate As Date = If(xLocalStartDate.AddMonths(6) < xEndDate, xLocalStartDate.AddMonths(6), xEndDate)
                            ' Each chunk is sent with both its occurrence range and the current
                            ' update window, with up to five retries on failure.
                            Dim xPeriod As AnimalNotifications(Of AnimalNotification) = mMovementNotificationOverview(Of AnimalNotification)(CType(xAnimalNotification, ENotificationType), xLocalStartDate, xLocalEndDate, xSyncLocalStartDate, xSyncLocalEndDate, 5)
                            ' NOK, meaning no items, is skipped without error; only OK results
                            ' with a notification list are taken.
                            If xPeriod.pState IsNot Nothing AndAlso xPeriod.pState.pEnum = EResponseState.OK AndAlso xPeriod.pNotifications IsNot Nothing Then

                                If xPeriod.pNotifications IsNot Nothing Then
                                    For Each xAnimal In xPeriod.pNotifications
                                        xAnimal.pSyncType = iSyncType
                                    Next
                                End If

                                ' With no filter callback every notification is kept; otherwise
                                ' the callback decides per notification and sync type.
                                xRtn.AddRange(From animal In xPeriod.pNotifications Where If(iAddToAnimalListYN Is Nothing, True, iAddToAnimalListYN.Invoke(animal, iSyncType)) Select animal)
                            End If
                            ' A failure left after all retries aborts the whole synchronisation,
                            ' with the state code and exception message in the text.
                            If xPeriod.pState Is Nothing OrElse xPeriod.pState.pEnum = EResponseState.FAILED Then
                                Throw New Exception("Synchronisation failed " & If(xPeriod.pState IsNot Nothing, "(" & xPeriod.pState.pCode & ")", "") & ": " & If(xPeriod.pException IsNot Nothing, xPeriod.pException.Message, "Unknown exception"))
                            End If
                            ' Progress is reported after every six-month chunk with the count
                            ' collected so far for this sync type.
                            iNotifyClient?.Invoke(xRtn.Count)
                            xLocalStartDate = xLocalStartDate.AddMonths(6)
                        End While
                    Next
                    xSyncLocalStartDate = xSyncLocalStartDate.AddMonths(1)
                End While
            End If

            ' The update-period mode ends here, so the from-date mode below runs only when the
            ' sync dates are incomplete.
            If iSyncObject.pSyncFromDate IsNot Nothing AndAlso iSyncObject.pSyncUntilDate IsNot Nothing Then
                Return xRtn
            End If

            ' From-date mode walks the occurrence range in one-month windows. Because the loop
            ' test is <=, a range that ends exactly on a month step gets one more call with start
            ' equal to end: from two months before the end, the windows are month 0 to 1, month 1
            ' to 2, then 2 to 2.
            If iSyncObject.pFromDate IsNot Nothing Then
                Dim xStartDate As Date = iSyncObject.pFromDate.Value
                Dim xEndDate As Date = If(iSyncObject.pUntilDate Is Nothing, Date.Now.Date, iSyncObject.pUntilDate.Value)
                Dim xLocalStartDate As Date = xStartDate
                While xLocalStartDate <= xEndDate
                    Dim xLocalEndDate As Date = If(xLocalStartDate.AddMonths(1) < xEndDate, xLocalStartDate.AddMonths(1), xEndDate)
                    For Each xAnimalNotification As NMinLnv.NEnums.EMessageType In xAnimalNotifications
                        ' Any single sync date that is set is still passed on as an update bound.
                        Dim xPeriod As AnimalNotifications(Of AnimalNotification) = mMovementNotificationOverview(Of AnimalNotification)(CType(xAnimalNotification, ENotificationType), xLocalStartDate, xLocalEndDate, iSyncObject.pSyncFromDate, iSyncObject.pSyncUntilDate, 5)
                        If xPeriod.pState IsNot Nothing AndAlso xPeriod.pState.pEnum = EResponseState.OK AndAlso xPeriod.pNotifications IsNot Nothing Then
                            If xPeriod.pNotifications IsNot Nothing Then
                                For Each xAnimal In xPeriod.pNotifications
                                    xAnimal.pSyncType = iSyncType
                                Next
                            End If
                            xRtn.AddRange(From animal In xPeriod.pNotifications Where If(iAddToAnimalListYN Is Nothing, True, iAddToAnimalListYN.Invoke(animal, iSyncType)) Select animal)
                        End If
                        ' Unlike the update-period mode, the error text here joins the state code
                        ' and the exception message with a space.
                        If xPeriod.pState Is Nothing OrElse xPeriod.pState.pEnum = EResponseState.FAILED Then
                            Dim xException As String = If(xPeriod.pState IsNot Nothing, xPeriod.pState.pCode, "")
                            xException += If(xPeriod.pException IsNot Nothing, " " & xPeriod.pException.Message, "")
                            Throw New Exception("Synchronisation failed: " & xException)
                        End If
                    Next
                    ' Progress here is reported once per month window, after all message types of
                    ' that window.
                    iNotifyClient?.Invoke(xRtn.Count)
                    xLocalStartDate = xLocalStartDate.AddMonths(1)
                End While
            End If
            Return xRtn
        End Function

        ''' <summary>
        ''' Requests one movement notification overview and classifies the reply: return code "0"
        ''' with movements is OK, "0" without movements is NOK, and a missing reply or any other
        ''' code is FAILED, as is any exception. A FAILED result is retried recursively up to
        ''' iMaxTries more times, so a limit of 5 allows six attempts in all.
        ''' </summary>
        Private Function mMovementNotificationOverview(Of TAnimalNotification As {New, AnimalNotification})(iNotificationType As ENotificationType, iStartDate As Date?, iEndDate As Date?, iSyncStartDate As Date?, iSyncEndDate As Date?, Optional iMaxTries As Integer = 0) As AnimalNotifications(Of TAnimalNotification)
            Dim xRtn As AnimalNotifications(Of TAnimalNotification) = New AnimalNotifications(Of TAnimalNotification)
            Try
                Dim xRequest As Ref.be.sanitrace.sanitel.AnimalMovementNotificationOverviewExportRequest = New Ref.be.sanitrace.sanitel.AnimalMovementNotificationOverviewExportRequest()
                xRequest.User = _user
                xRequest.SecurityToken = _securityToken
                ' Role, entity and language are always sent as zero.
                xRequest.OnBehalfRole = 0
                xRequest.OnBehalfEntity = 0
                xRequest.UserLanguage = 0

                Dim xMovementNotification As Ref.be.sanitrace.sanitel.AnimalMovementNotificationOverviewExportRequestMovement = New Ref.be.sanitrace.sanitel.AnimalMovementNotificationOverviewExportRequestMovement()
                ' The group comes from the instance field, not from a parameter, so
                ' mSetAnimalGroup must have run first.
                xMovementNotification.ANTP_CDE = NHelpers.Enum.mGetName(_animalGroup)
                xMovementNotification.NOTP_CDE = NHelpers.Enum.mGetName(iNotificationType)
                If Not String.IsNullOrEmpty(_facilityCode) Then
                    xMovementNotification.FCLT_CDE = _facilityCode
                End If
                ' Each bound is sent only when given, together with its Specified flag, so that
                ' the serialiser includes it; DTE_* is the occurrence range and UPD_DTE_* the
                ' update range.
                If iStartDate IsNot Nothing Then
                    xMovementNotification.DTE_FRM = iStartDate.Value
                    xMovementNotification.DTE_FRMSpecified = True
                End If
                If iEndDate IsNot Nothing Then
                    xMovementNotification.DTE_TO = iEndDate.Value
                    xMovementNotification.DTE_TOSpecified = True
                End If
                If iSyncStartDate IsNot Nothing Then
                    xMovementNotification.UPD_DTE_FRM = iSyncStartDate.Value
                    xMovementNotification.UPD_DTE_FRMSpecified = True
                End If
                If iSyncEndDate IsNot Nothing Then
                    xMovementNotification.UPD_DTE_TO = iSyncEndDate.Value
                    xMovementNotification.UPD_DTE_TOSpecified = True
                End If
                ' Without an occurrence end, the update end also serves as the occurrence end.
                If iEndDate Is Nothing AndAlso iSyncEndDate IsNot Nothing Then
                    xMovementNotification.DTE_TO = iSyncEndDate.Value
                    xMovementNotification.DTE_TOSpecified = True
                End If
                xRequest.Movement = {xMovementNotification}
                Dim xMovementNotificationOverviewExport As Ref.be.sanitrace.sanitel.AnimalMovementNotificationOverviewExport = mGetConnection().ExportAnimalMovementNotificationOverview(xRequest)
                ' Starts again from a fresh object, so no partial state from before the call
                ' carries over.
                xRtn = New AnimalNotifications(Of TAnimalNotification)
                If xMovementNotificationOverviewExport IsNot Nothing AndAlso xMovementNotificationOverviewExport.ReturnCode = "0" Then
                    If xMovementNotificationOverviewExport.Movement Is Nothing OrElse xMovementNotificationOverviewExport.Movement.Length = 0 Then
                        xRtn.pState = mGetCode(Of EResponseState)(EResponseState.NOK) 'No items
                    End If
                End If
                ' Covers both a null reply and any non-zero return code; NOK is only possible with
                ' code "0".
                If xMovementNotificationOverviewExport Is Nothing OrElse xMovementNotificationOverviewExport.ReturnCode <> "0" Then
                    xRtn.pState = mGetCode(Of EResponseState)(EResponseState.FAILED) 'Error occured
                End If
                If xMovementNotificationOverviewExport IsNot Nothing AndAlso xMovementNotificationOverviewExport.ReturnCode = "0" AndAlso xMovementNotificationOverviewExport.Movement IsNot Nothing AndAlso xMovementNotificationOverviewExport.Movement.Length > 0 Then
                    ' Notifications are attached only on the OK path; NOK and FAILED results leave
                    ' pNotifications unset, which the callers check.
                    xRtn.pNotifications = mConvertToAnimalNotifications(Of TAnimalNotification)(xMovementNotificationOverviewExport.Movement, iNotificationType)
                    xRtn.pState = mGetCode(Of EResponseState)(EResponseState.OK)
                End If
            Catch xException As Exception
                ' The log gets the notification type, all four dates and the retry limit in
                ' addition to the user context.
                mLog(xException, $"iNotificationType: {iNotificationType}", $"iStartDate: {iStartDate:dd-MM-yyyy HH:mm:ss}", $"iEndDate: {iEndDate:dd-MM-yyyy HH:mm:ss}", $"iSyncStartDate: {iSyncStartDate:dd-MM-yyyy HH:mm:ss}", $"iSyncEndDate: {iSyncEndDate:dd-MM-yyyy HH:mm:ss}", $"iMaxTries: {iMaxTries:0}")
                xRtn.pException = xException
                xRtn.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
            End Try
            ' The counter is an instance field shared by the recursive calls: each failure raises
            ' it before recursing, until it reaches iMaxTries, so the deepest call is the one that
            ' gives up.
            If xRtn.pState.pEnum.Value = EResponseState.FAILED AndAlso iMaxTries > 0 AndAlso _triesMovementNotificationOverview < iMaxTries Then
                _triesMovementNotificationOverview += 1
                xRtn = mMovementNotificationOverview(Of TAnimalNotification)(iNotificationType, iStartDate, iEndDate, iSyncStartDate, iSyncEndDate, iMaxTries)
            End If
            ' Resets the counter after a non-failed result or once the limit is reached, so the
            ' next overview request starts with a full set of retries; with iMaxTries 0 it is
            ' always reset.
            If xRtn.pState.pEnum.Value <> EResponseState.FAILED OrElse _triesMovementNotificationOverview = iMaxTries Then
                _triesMovementNotificationOverview = 0
            End If
            Return xRtn
        End Function

        ''' <summary>
        ''' Converts overview movements into notification objects. Entries whose reference number is
        ''' missing or no longer than two characters are skipped. The notification type is read from
        ''' each entry's NOTP_CDE rather than from iNotificationType.
        ''' </summary>
        Private Function mConvertToAnimalNotifications(Of TAnimalNotification As {AnimalNotification, New})(iAnimalNotifications As Ref.be.sanitrace.sanitel.AnimalMovementNotificationOverviewExportMovement(), iNotificationType As ENotificationType) As IList(Of TAnimalNotification)
            Dim xRtn As IList(Of TAnimalNotification) = New List(Of TAnimalNotification)
            If iAnimalNotifications IsNot Nothing Then
                For Each xAnimalNotification As Ref.be.sanitrace.sanitel.AnimalMovementNotificationOverviewExportMovement In iAnimalNotifications
                    'Veel fouten op dat er lege animals werden geroduceerd.
                    If xAnimalNotification.ANML_REF_NBR IsNot Nothing AndAlso xAnimalNotification.ANML_REF_NBR.Length > 2 Then
                        Dim xCacheAnimal As TAnimalNotification = New TAnimalNotification
                        ' Spaces are removed before splitting, so "BE 123 456" gives the tag
                        ' "BE123456", the country code "BE" and the number "123456".
                        Dim xFullTag As String = xAnimalNotification.ANML_REF_NBR.Replace(" ", "")
                        Dim xCountry As String = xFullTag.Substring(0, 2)
                        xCacheAnimal.pAnimalTag = xFullTag
                        xCacheAnimal.pAnimalTagCountry = mGetCode(Of ECountryIso)(xCountry)
                        xCacheAnimal.pAnimalTagNumber = xFullTag.Substring(2)

                        xCacheAnimal.pAnimalGender = mGetCode(Of EGender)(xAnimalNotification.GNDR_CDE)
                        xCacheAnimal.pAnimalHaircolor = mGetCode(Of EHairColor)(xAnimalNotification.HRTP_CDE)
                        xCacheAnimal.pAnimalRace = mGetCode(Of EAnimalRace)(xAnimalNotification.ANRC_CDE)
                        xCacheAnimal.pAnimalRaceType = mGetCode(Of EAnimalRaceType)(xAnimalNotification.ANRT_CDE)
                        ' Dates and counts here are copied without Specified checks; ANM_CNT is
                        ' converted with Convert.ToInt32.
                        xCacheAnimal.pAnimalBirthDate = xAnimalNotification.BTH_DTE
                        xCacheAnimal.pAnimalGroup = mGetCode(Of NEnums.EAnimalGroup)(xAnimalNotification.ANTP_CDE)
                        xCacheAnimal.pAnimalSubGroup = mGetCode(Of EAnimalSubGroup)(xAnimalNotification.ANSB_CDE)

                        xCacheAnimal.pNotificationType = mGetCode(Of ENotificationType)(xAnimalNotification.NOTP_CDE)

                        ' This number is what mGetMovementNotification later uses to attach the
                        ' detailed movement notification.
                        xCacheAnimal.pNotificationNumber = xAnimalNotification.NOTF_ID
                        ' pMovementDate is the date that mGetAnimalNotificationGroup groups on.
                        xCacheAnimal.pMovementDate = xAnimalNotification.OCR_DTE
                        xCacheAnimal.pNotificationStatus = mGetCode(Of ENotificationStatus)(xAnimalNotification.NOST_CDE)
                        xCacheAnimal.pNumberOfAnimals = System.Convert.ToInt32(xAnimalNotification.ANM_CNT)
                        xCacheAnimal.pAnimalCondition = mGetCode(Of EAnimalCondition)(xAnimalNotification.ANCO_CDE)
                        xCacheAnimal.pFacilityCodeDestination = xAnimalNotification.FCLT_CDE_DST
                        xCacheAnimal.pFacilityCodeSource = xAnimalNotification.FCLT_CDE_SRC
                        xCacheAnimal.pSanitaryUnitCode = xAnimalNotification.SNUN_CDE
                        xCacheAnimal.pSanitaryUnitCodeDestination = xAnimalNotification.SNUN_CDE_DST
                        xCacheAnimal.pReceiveDateTime = xAnimalNotification.NOTF_RCV_DTE
                        xRtn.Add(xCacheAnimal)
                    End If
                Next
            End If
            Return xRtn
        End Function


#End Region

#Region "Notify PDS client"

        ''' <summary>
        ''' Sends progress text as checked/total, for example "40/45" after two batches of 20 out of
        ''' 45; nothing happens when the request has no callback.
        ''' </summary>
        Private Sub mNotifyClient(iRequestSynchronisation As SyncSanitraceRequest, iTotaalNotifications As Integer)
            If iRequestSynchronisation.pNotifyClient IsNot Nothing Then
                iRequestSynchronisation.pNotifyClient.Invoke($"{_notifyAnimalChecked}/{iTotaalNotifications}")
            End If
        End Sub

#End Region

    End Class
End Namespace
