Option Strict On
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NMinLnv
Imports BrireTix.NServices.NMinLnv.NEnums
Imports BrireTix.NServices.NMinLnv.NModels
Imports BrireTix.NServices.NMinLnv.NServices

Namespace NServices.NMinLnv
''' <summary>
''' Class with API to the ReferentieWS of MinLNV
''' </summary>
<System.Serializable()> _
Public Class ReferentieWS
    Inherits WebService(Of NServices.ReferentieWS)
    Implements ICodelistLoader

    ''' <summary>
    ''' Shared by every instance and keyed only by the enum type. All instances see the same lists,
    ''' and the animal group of an instance is not part of the key.
    ''' </summary>
    Private Shared _domainlists As IDictionary(Of Type, IList(Of DomainItem))
    ''' <summary>
    ''' This is Nothing until mSetAnimalGroup is called. It is kept per instance while the domain
    ''' cache is shared.
    ''' </summary>
    Private _animalGroup As EAnimalGroup?

    ''' <summary>
    ''' Empty ReferentieWS constructor
    ''' </summary>
    ''' <remarks>Required for serialization</remarks>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Return the model for the given domain
    ''' </summary>
    ''' <typeparam name="TEnum">Domain</typeparam>
    ''' <returns>Model</returns>
    ''' <remarks></remarks>
    Public Overridable Function mGetDomain(Of TEnum)() As List(Of DomainItem)
        Dim xList As List(Of DomainItem) = Nothing
        Select Case GetType(TEnum)
            Case GetType(EAction)
                xList = Me.mRequestAction()
            Case GetType(EAddressType)
                xList = Me.mRequestAddressType()
            Case GetType(EAgreement)
                xList = Me.mRequestAgreement()
            Case GetType(EAnimalGroup)
                xList = Me.mRequestAnimalGroup()
            Case GetType(EAnimalCategory)
                xList = Me.mRequestAnimalCategory()
            Case GetType(EAuthorizationDirection)
                xList = Me.mRequestAuthorizationDirection()
            Case GetType(EAuthorizationType)
                xList = Me.mRequestAuthorizationType()
            Case GetType(ECompanyType)
                xList = Me.mRequestCompanyType()
            Case GetType(ECountry)
                xList = Me.mRequestCountry()
            Case GetType(EDeadReason)
                xList = Me.mRequestDeadReason()
            Case GetType(EErrorType)
                xList = Me.mRequestErrorType()
            Case GetType(EExportDignity)
                xList = Me.mRequestExportDignity()
            Case GetType(EFrequenty)
                xList = Me.mRequestFrequency()
            Case GetType(EGender)
                xList = Me.mRequestGender()
            Case GetType(EHairColor)
                xList = Me.mRequestHairColor()
            Case GetType(EManufacturer)
                xList = Me.mRequestManufacturer()
            Case GetType(EMeasureCode)
                xList = Me.mRequestMeasureCode()
            Case GetType(EMedium)
                xList = Me.mRequestMedium()
            Case GetType(EMessageType)
                xList = Me.mRequestMessageType()
            Case GetType(ENotificationStatus)
                xList = Me.mRequestNotificationStatus()
            Case GetType(EPremiumApp)
                xList = Me.mRequestPremiumApp()
            Case GetType(EProductionGoal)
                xList = Me.mRequestProductionGoal()
            Case GetType(EReasonTagBlock)
                xList = Me.mRequestReasonTagBlock()
            Case GetType(ERecoverabilities)
                xList = Me.mRequestRecoverabilities()
            Case GetType(ERecoverable)
                xList = Me.mRequestRecoverable()
            Case GetType(ERemarkType)
                xList = Me.mRequestRemarkType()
            ' EReportingUnit and EStateInfoProduct both request IRD_STATUS_AIT. Each enum type
            ' still gets its own cache entry and its own service call.
            Case GetType(EReportingUnit)
                xList = Me.mRequestReportingUnit()
            Case GetType(EShippingMethod)
                xList = Me.mRequestShippingMethod()
            Case GetType(ESignalingOccasion)
                xList = Me.mRequestSignalingOccasion()
            Case GetType(ESignalingReason)
                xList = Me.mRequestSignalingReason()
            Case GetType(EStateInfoProduct)
                xList = Me.mRequestStateInfoProduct()
            Case GetType(EStateOrder)
                xList = Me.mRequestStateOrder()
            Case GetType(ETagFreeOrdered)
                xList = Me.mRequestTagFreeOrdered()
            Case GetType(ETagOrderType)
                xList = Me.mRequestTagOrderType()
            Case GetType(ETagShape)
                xList = Me.mRequestTagShape()
            Case GetType(ETagType)
                xList = Me.mRequestTagType()
            Case GetType(EYesNo)
                xList = Me.mRequestYesNo()
            ' Any enum type without a case here ends in this exception, including one that reaches
            ' this method through mGetDescription.
            Case Else
                Throw New Exception("Invalid domain")
        End Select
        ' This can be Nothing, because the request methods return Nothing for an empty domain or a
        ' failed call.
        Return xList
    End Function

    ''' <summary>
    ''' Set the animal group
    ''' </summary>
    ''' <param name="iAnimalGroup">Animal group</param>
    Public Overridable Sub mSetAnimalGroup(ByVal iAnimalGroup As EAnimalGroup)
        ' Setting the group changes only this instance. It has no effect on lists that are already
        ' cached.
        Me._animalGroup = iAnimalGroup
    End Sub

    ''' <summary>
    ''' Get the codelist with given code and domain
    ''' </summary>
    ''' <typeparam name="TEnum">Domain</typeparam>
    ''' <param name="iValue">Code</param>
    ''' <returns>Codelist with given values</returns>
    ''' <remarks>Code is string</remarks>
    Public Overridable Function mGetCodelist(Of TEnum As Structure)(ByVal iValue As String) As ICodelist(Of TEnum) Implements ICodelistLoader.mGetCodelist
        Return New NCommon.NModels.Codelist(Of TEnum)(Me, iValue)
    End Function

    ''' <summary>
    ''' Get the codelist with given code and domain
    ''' </summary>
    ''' <typeparam name="TEnum">Domain</typeparam>
    ''' <param name="iValue">Code</param>
    ''' <returns>Codelist with given values</returns>
    ''' <remarks>Code is integer</remarks>
    Public Overridable Function mGetCodelist(Of TEnum As Structure)(ByVal iValue As Integer?) As ICodelist(Of TEnum) Implements ICodelistLoader.mGetCodelist
        Return New NCommon.NModels.Codelist(Of TEnum)(Me, iValue)
    End Function

    ''' <summary>
    ''' Get the description blonging to the given code
    ''' </summary>
    ''' <typeparam name="TEnum">Domain</typeparam>
    ''' <param name="iCode">Code (string)</param>
    ''' <returns>Description</returns>
    Public Overridable Function mGetDescription(Of TEnum As Structure)(ByVal iCode As ICodelist(Of TEnum)) As String Implements ICodelistLoader.mGetDescription
        Dim xDescription As String = Nothing
        ' This comes from the shared cache, so the service is called only while no list is cached
        ' for the domain.
        Dim xList As IList(Of DomainItem) = Me.mGetDomainlist(Of TEnum)()
        If xList Is Nothing Then
            Return xDescription
        End If
        For Each xItem As DomainItem In xList
            ' The match is on pEnum, not on the code text, so two codes that give the same pEnum
            ' count as equal. The first match wins, and Nothing is returned when none matches.
            If Nullable.Equals(New NCommon.NModels.Codelist(Of TEnum)(Nothing, xItem.pCode).pEnum, iCode.pEnum) Then
                xDescription = xItem.pDescription
                Exit For
            End If
        Next
        Return xDescription
    End Function

    ''' <summary>
    ''' Check if the web service is available
    ''' </summary>
    ''' <returns>True if available</returns>
    Public Overrides Function mIsAvailable() As Boolean
        Dim xIsAvailable As Boolean = False
        Try
            ' This calls mGetDomain directly, not the cache, so every availability check calls the
            ' service for the country list.
            Dim xCountries As List(Of DomainItem) = Me.mGetDomain(Of ECountry)()
            ' An empty or Nothing country list counts as unavailable. mRequestCountry catches and
            ' logs its own errors and returns Nothing, so a connection failure also lands here.
            ' Every exception in this block is swallowed and reported only as False.
            If xCountries Is Nothing OrElse xCountries.Count <= 0 Then
                Throw New Exception("Service response invalid")
            Else
                xIsAvailable = True
            End If
        Catch xEx As Exception
        End Try
        Return xIsAvailable
    End Function

    ''' <summary>
    ''' Convert string with date and time to object
    ''' </summary>
    ''' <param name="iStrDateTime">String with date and time (format dd-MM-yyyy)</param>
    ''' <returns>Date time object</returns>
    Protected Overridable Function mConvertDateTime(ByVal iStrDateTime As String) As Date?
        Dim xDate As Date? = Nothing
        ' Length picks the format. Exactly 10 characters is parsed as date only, and anything
        ' longer as date and time. Nothing, empty or shorter text gives Nothing. Text that fits
        ' neither format throws FormatException to the caller.
        If iStrDateTime IsNot Nothing AndAlso iStrDateTime.Length = 10 Then
            'Complete date
            xDate = Date.ParseExact(iStrDateTime, "dd-MM-yyyy", System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat)
        End If
        If iStrDateTime IsNot Nothing AndAlso iStrDateTime.Length > 10 Then
            'Date with time
            xDate = Date.ParseExact(iStrDateTime, "dd-MM-yyyy HH:mm:ss", System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat)
        End If
        Return xDate
    End Function

    ''' <summary>
    ''' Get the domain list with given domain
    ''' </summary>
    ''' <typeparam name="TEnum">Domain</typeparam>
    ''' <returns>List of items</returns>
    ''' <remarks>List is cached</remarks>
    Protected Overridable Function mGetDomainlist(Of TEnum As Structure)() As IList(Of DomainItem)
        'AUTO CACHING
        If _domainlists Is Nothing Then
            ' The dictionary is created on first use by any instance.
            _domainlists = New Dictionary(Of Type, IList(Of DomainItem))
        End If
        ' The first list for a type is kept for the life of the process. A Nothing result after an
        ' empty or failed request is not kept, so a later call queries the service again.
        If Not _domainlists.ContainsKey(GetType(TEnum)) Then
            Dim xList As IList(Of DomainItem) = Me.mGetDomain(Of TEnum)()
            If xList Is Nothing Then
                Return Nothing
            End If
            _domainlists.Add(GetType(TEnum), xList)
        End If
        ' The cached list itself is returned, so a change made by a caller shows up in every later
        ' lookup for that type.
        Return _domainlists(GetType(TEnum))
    End Function

    ''' <summary>
    ''' Retrieve Lijst actie
    ''' </summary>
    ''' <returns>List with all action</returns>
    ''' <remarks></remarks>
    Private Function mRequestAction() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_CODE_ACTIE")
    End Function

    ''' <summary>
    ''' Retrieve Lijst adres soorten.
    ''' </summary>
    ''' <returns>List with all adress types</returns>
    ''' <remarks></remarks>
    Private Function mRequestAddressType() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_TYPE_ADRES")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met overeenkomsten.
    ''' </summary>
    ''' <returns>List with all agreements</returns>
    ''' <remarks></remarks>
    Private Function mRequestAgreement() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_OVEREENKOMSTEN")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met diercategorie.
    ''' </summary>
    ''' <returns>List with all animal category</returns>
    ''' <remarks></remarks>
    Private Function mRequestAnimalCategory() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_DIERCATEGORIEEN")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met diersoorten.
    ''' </summary>
    ''' <returns>List with all animal groups</returns>
    ''' <remarks>Make use of the Enum EAnimalGroup to select the animal group</remarks>
    Private Function mRequestAnimalGroup() As List(Of DomainItem)
        Dim xResult As List(Of DomainItem) = Nothing
        Try
            'Obtain request object
            Dim xRequest As New ref.nl.minlnv.referentiews.diersoortenRequestType()
            ' The request id is the current local time as text in the current culture's format, so
            ' calls within the same second send the same id.
            xRequest.requestID = Date.Now.ToString()
            Dim xResponse As ref.nl.minlnv.referentiews.diersoortenResponseType = Me.mGetConnection().raadplegenDiersoorten(xRequest)
            ' The list is created only when the response has items, so an empty species list comes
            ' back as Nothing.
            If xResponse.diersoorten.Count > 0 Then
                xResult = New List(Of DomainItem)
            End If
            'Add domain items
            For Each xDiersoort As ref.nl.minlnv.referentiews.diersoortenType In xResponse.diersoorten
                Dim xItem As New DomainItem
                xItem.pCode = CType(xDiersoort.code.Value, String)
                xItem.pDescription = xDiersoort.naam
                xItem.pFromDateTime = Me.mConvertDateTime(xDiersoort.datumIngang)
                xItem.pUntilDateTime = Me.mConvertDateTime(xDiersoort.datumEinde)
                ' Species items carry no animal group of their own.
                xItem.pAnimalGroup = Nothing
                xResult.Add(xItem)
            Next
        Catch xEx As Exception
            ' A failure is logged and not rethrown. The caller gets Nothing, or the items added
            ' before the failure.
            mLog(xEx)
        End Try
        Return xResult
    End Function

    ''' <summary>
    ''' Retrieve Lijst met autorisatie rechten.
    ''' </summary>
    ''' <returns>List with all authorisation directions</returns>
    ''' <remarks></remarks>
    Private Function mRequestAuthorizationDirection() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_IND_RLE_IN_MTG")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met autorisatie types.
    ''' </summary>
    ''' <returns>List with all authorisaion types</returns>
    ''' <remarks></remarks>
    Private Function mRequestAuthorizationType() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_TYPE_MTG")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met bedrijfstype.
    ''' </summary>
    ''' <returns>List with all companies</returns>
    ''' <remarks></remarks>
    Private Function mRequestCompanyType() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRM_TYPE_BEDRIJFSVESTIGING_BVG")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met landen.
    ''' </summary>
    ''' <returns>List with all countries</returns>
    ''' <remarks></remarks>
    Private Function mRequestCountry() As List(Of DomainItem)
        Dim xResult As List(Of DomainItem) = Nothing
        Try
            'Obtain request object
            Dim xRequest As New ref.nl.minlnv.referentiews.EUlandenRequestType()
            xRequest.requestID = Date.Now.ToString()
            Dim xResponse As ref.nl.minlnv.referentiews.EUlandenResponseType = Me.mGetConnection().raadplegenEULanden(xRequest)
            ' The list is created only when the response has items, so an empty country list comes
            ' back as Nothing.
            If xResponse.euLand.Count > 0 Then
                xResult = New List(Of DomainItem)
            End If
            'Add domain items
            For Each xEuLanden As ref.nl.minlnv.referentiews.EUlandenType In xResponse.euLand
                Dim xItem As New DomainItem
                xItem.pCode = xEuLanden.code
                xItem.pDescription = xEuLanden.naam
                xItem.pFromDateTime = Me.mConvertDateTime(xEuLanden.datumIngang)
                xItem.pUntilDateTime = Me.mConvertDateTime(xEuLanden.datumEinde)
                xItem.pAnimalGroup = Nothing
                xResult.Add(xItem)
            Next
        Catch xEx As Exception
            ' A failure is logged and not rethrown. mIsAvailable reads the resulting Nothing or
            ' short list as the service state.
            mLog(xEx)
        End Try
        Return xResult
    End Function

    ''' <summary>
    ''' Retrieve Lijst met eindereden.
    ''' </summary>
    ''' <returns>List with all dead reasons</returns>
    ''' <remarks></remarks>
    Private Function mRequestDeadReason() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_CODE_REDEN_EINDE_DIR")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met foutsoorten.
    ''' </summary>
    ''' <returns>List with all error types</returns>
    ''' <remarks></remarks>
    Private Function mRequestErrorType() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_CODE_FOUTSOORT")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met content for export notifications.
    ''' </summary>
    ''' <returns>List with all reasons for export </returns>
    ''' <remarks></remarks>
    Private Function mRequestExportDignity() As List(Of DomainItem)
        ' The five BS_ items are appended after the service items on every fetch. They have no
        ' validity dates and no animal group.
        Dim xResult As List(Of DomainItem) = Me.mRequestDomainType("IRD_OPM_EXPORTWAARDIGHEID")
        If xResult Is Nothing Then
            xResult = New List(Of DomainItem)
        End If
        Dim xItem As New DomainItem
        xItem.pCode = "BS_3"
        xItem.pDescription = "Het dier is na verblijf op een verzamelplaats aangevoerd op een veehouderijbedrijf"
        xResult.Add(xItem)
        xItem = New DomainItem
        xItem.pCode = "BS_4"
        xItem.pDescription = "Het dier heeft een exportmelding"
        xResult.Add(xItem)
        xItem = New DomainItem
        xItem.pCode = "BS_5"
        xItem.pDescription = "Het dier heeft een slachtmelding"
        xResult.Add(xItem)
        xItem = New DomainItem
        xItem.pCode = "BS_6"
        xItem.pDescription = "Het dier heeft een reden einde"
        xResult.Add(xItem)
        xItem = New DomainItem
        xItem.pCode = "BS_7"
        xItem.pDescription = "Dier heeft een afvoermelding"
        xResult.Add(xItem)
        Return xResult
    End Function

    ''' <summary>
    ''' Retrieve Lijst met frequenties.
    ''' </summary>
    ''' <returns>List with all frequencies</returns>
    ''' <remarks></remarks>
    Private Function mRequestFrequency() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_CODE_FREQUENTIE_AIT")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met geslacht.
    ''' </summary>
    ''' <returns>List with all genders</returns>
    ''' <remarks></remarks>
    Private Function mRequestGender() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_IND_GESLACHT")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met haarkleuren.
    ''' </summary>
    ''' <returns>List with all hair colors</returns>
    ''' <remarks></remarks>
    Private Function mRequestHairColor() As List(Of DomainItem)
        Dim xResult As List(Of DomainItem) = Nothing
        Try
            'Obtain request object
            Dim xRequest As New ref.nl.minlnv.referentiews.haarkleurenRequestType()
            xRequest.requestID = Date.Now.ToString()
            Dim xResponse As ref.nl.minlnv.referentiews.haarkleurenResponseType = Me.mGetConnection().raadplegenHaarkleuren(xRequest)
            ' The list is created only when the response has items, so an empty hair colour list
            ' comes back as Nothing.
            If xResponse.haarkleur.Count > 0 Then
                xResult = New List(Of DomainItem)
            End If
            'Add domain items
            For Each xHaarkleur As ref.nl.minlnv.referentiews.haarkleurenType In xResponse.haarkleur
                Dim xItem As New DomainItem
                xItem.pCode = xHaarkleur.code
                xItem.pDescription = xHaarkleur.omschrijving
                xItem.pFromDateTime = Me.mConvertDateTime(xHaarkleur.datumIngang)
                xItem.pUntilDateTime = Me.mConvertDateTime(xHaarkleur.datumEinde)
                xItem.pAnimalGroup = Nothing
                xResult.Add(xItem)
            Next
        Catch xEx As Exception
            ' A failure is logged and not rethrown. The caller gets Nothing, or the items added
            ' before the failure.
            mLog(xEx)
        End Try
        Return xResult
    End Function

    ''' <summary>
    ''' Retrieve Lijst met merkfabrikanten.
    ''' </summary>
    ''' <returns>List with all manufactures</returns>
    ''' <remarks></remarks>
    Private Function mRequestManufacturer() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_CODE_FABRIKANT_MTE")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met maatregelcodes.
    ''' </summary>
    ''' <returns>List with all measure codes</returns>
    ''' <remarks></remarks>
    Private Function mRequestMeasureCode() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_CODE_MAATREGEL_MRL")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met medium.
    ''' </summary>
    ''' <returns>List with all mediums</returns>
    ''' <remarks></remarks>
    Private Function mRequestMedium() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_CODE_MEDIUM_IFT")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met notificatiesoorten.
    ''' </summary>
    ''' <returns>List with all message types</returns>
    ''' <remarks></remarks>
    Private Function mRequestMessageType() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_TYPE_MELDING")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met meldingsstatus
    ''' </summary>
    ''' <returns>List with all notification statuses</returns>
    ''' <remarks></remarks>
    Private Function mRequestNotificationStatus() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_STATUS_MELDING")
    End Function

    ''' <summary>
    ''' Retrieve Hent Lijst met premieaanvraagtype
    ''' </summary>
    ''' <returns>List with all premium apps</returns>
    ''' <remarks></remarks>
    Private Function mRequestPremiumApp() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_STATUS_PREMIEAANVRAAG")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met productiedoelen.
    ''' </summary>
    ''' <returns>List with all production goals</returns>
    ''' <remarks></remarks>
    Private Function mRequestProductionGoal() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRM_PRODUCTIEDOELEN")
    End Function

    ''' <summary>
    ''' Retrieve Opvragen van reden merkblokkades.
    ''' </summary>
    ''' <returns>List with all reasons for a blocked tag</returns>
    ''' <remarks></remarks>
    Private Function mRequestReasonTagBlock() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_CODE_REDEN_MERKBLOKKADE")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met herstelmogelijkheden
    ''' </summary>
    ''' <returns>List with all recoverabilities</returns>
    ''' <remarks></remarks>
    Private Function mRequestRecoverabilities() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_IND_HERSTELMOGELIJKHEDEN")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met herstelbaarheden.
    ''' </summary>
    ''' <returns>List with all recoverable</returns>
    ''' <remarks></remarks>
    Private Function mRequestRecoverable() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_IND_ALLEEN_HERSTELBAAR")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met opmerkingsoorten.
    ''' </summary>
    ''' <returns>List with all reamarkt types</returns>
    ''' <remarks></remarks>
    Private Function mRequestRemarkType() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_SOORT_OPMERKING_VVL")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met rapporteringseenheden.
    ''' </summary>
    ''' <returns>List with all reporting units</returns>
    ''' <remarks></remarks>
    Private Function mRequestReportingUnit() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_STATUS_AIT")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met code verzending met type.
    ''' </summary>
    ''' <returns>List with all shipping methods</returns>
    ''' <remarks></remarks>
    Private Function mRequestShippingMethod() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_CODE_WIJZE_VERZENDING_IFT")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met signaleringsaanleidingen.
    ''' </summary>
    ''' <returns>List with all signaling occasions</returns>
    ''' <remarks></remarks>
    Private Function mRequestSignalingOccasion() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_TYPE_AANLEIDING_SNG")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met signaleringsredenen.
    ''' </summary>
    ''' <returns>List with all signaling reasons</returns>
    ''' <remarks></remarks>
    Private Function mRequestSignalingReason() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_CODE_REDEN_SNG")
    End Function

    ''' <summary>
    ''' Retrieve Lijst statussen.
    ''' </summary>
    ''' <returns>List with all states for a product</returns>
    ''' <remarks></remarks>
    'SAME AS mRequestReportingUnit
    Private Function mRequestStateInfoProduct() As List(Of DomainItem)
        ' This uses the same domain code as mRequestReportingUnit.
        Return Me.mRequestDomainType("IRD_STATUS_AIT")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met statussen voor bestellingen.
    ''' </summary>
    ''' <returns>List with all states for a order</returns>
    ''' <remarks></remarks>
    Private Function mRequestStateOrder() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_STATUS_ODR")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met vrij besteld.
    ''' </summary>
    ''' <returns>List with all free ordered items</returns>
    ''' <remarks></remarks>
    Private Function mRequestTagFreeOrdered() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_IND_MERK_VRIJ_BESTELD")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met type bestelling
    ''' </summary>
    ''' <returns>List with all orders types</returns>
    ''' <remarks></remarks>
    Private Function mRequestTagOrderType() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_CODE_TYPE_BESTELLING")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met merkvormen.
    ''' </summary>
    ''' <returns>List with all type of shapes</returns>
    ''' <remarks></remarks>
    Private Function mRequestTagShape() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_CODE_VORM_OORMERK_MTE")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met soort merk.
    ''' </summary>
    ''' <returns>List with all sorts of tags</returns>
    ''' <remarks></remarks>
    Private Function mRequestTagType() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_CODE_SOORT_MERK_MTE")
    End Function

    ''' <summary>
    ''' Retrieve Lijst met indicatoren voor een ja/nee veld
    ''' </summary>
    ''' <returns>List with all yes/no flags</returns>
    ''' <remarks></remarks>
    Private Function mRequestYesNo() As List(Of DomainItem)
        Return Me.mRequestDomainType("IRD_IND_JA_NEE")
    End Function

    ''' <summary>
    ''' Retrieve specific domain
    ''' </summary>
    ''' <param name="iDomainType">Type of the domain</param>
    ''' <returns>List with all values in a domain</returns>
    ''' <remarks></remarks>
    Public Overridable Function mRequestDomainType(ByVal iDomainType As String) As List(Of DomainItem)
        'Setup the list
        Dim xResult As List(Of DomainItem) = Nothing
        Try
            'Obtain request object
            Dim xRequest As New ref.nl.minlnv.referentiews.domeinenRequestType()
            ' The request id is the current local time as text in the current culture's format.
            xRequest.requestID = Date.Now.ToString()
            ' The domain code selects which code list the service returns. Every wrapper method
            ' above passes a fixed code here.
            xRequest.selDomeincode = iDomainType
            Dim xResponse As ref.nl.minlnv.referentiews.domeinenResponseType = Me.mGetConnection().raadplegenDomeinen(xRequest)
            ' The list is created only when the service returns items. An empty domain comes back
            ' as Nothing rather than an empty list, and so does any failure before this point.
            If xResponse.domein.Count > 0 Then
                xResult = New List(Of DomainItem)
            End If
            ' An exception on any item ends the loop. The catch logs it and the items added so far
            ' are returned, so the result can be a partly filled list.
            For Each xRegion As ref.nl.minlnv.referentiews.domeinType In xResponse.domein
                Dim xItem As New DomainItem
                xItem.pCode = xRegion.code
                xItem.pDescription = xRegion.omschrijving
                xItem.pFromDateTime = Me.mConvertDateTime(xRegion.datumIngang)
                xItem.pUntilDateTime = Me.mConvertDateTime(xRegion.datumEinde)
                ' Service species codes 1, 3 and 4 map to cattle, sheep and goat. Any other value
                ' leaves the item without an animal group.
                Select Case xRegion.dierSoort
                    Case 1 : xItem.pAnimalGroup = EAnimalGroup.CATTLE
                    Case 3 : xItem.pAnimalGroup = EAnimalGroup.SHEEP
                    Case 4 : xItem.pAnimalGroup = EAnimalGroup.GOAT
                    Case Else : xItem.pAnimalGroup = Nothing
                End Select
                xResult.Add(xItem)
            Next
        Catch xEx As Exception
            ' A failure is logged and not rethrown, so callers must handle a Nothing result
            ' themselves.
            mLog(xEx)
        End Try
        Return xResult
    End Function

End Class
End Namespace
