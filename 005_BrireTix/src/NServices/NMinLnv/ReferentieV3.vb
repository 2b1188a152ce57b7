' Adapts a reference-data web service into lists of DomainItem, one list per code-list enum type.
' mGetDomain picks a private request method from the generic enum type. Most of these methods pass
' a fixed domain code to mRequestDomainType, while the animal-group, country and hair-color lists
' call their own service operations. Every request goes through mGetConnection, which applies the
' token set with mSetToken. mGetDescription reads lists through mGetDomainlist, which keeps each
' list loaded in a cache shared by all instances, and service failures are logged and come back as
' Nothing instead of exceptions.
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NMinLnv.NEnums
Imports BrireTix.NServices.NMinLnv.NModels
Imports BrireTix.NServices.NMinLnv.NServices
Imports BrireTix.ref.nl.minlnv.referentie.v3
Imports System.Globalization

Namespace NServices.NMinLnv

  ''' <summary>
  ''' Code-list loader backed by the reference service. Each instance keeps a token and an animal
  ''' group, but fetched domain lists live in a Shared dictionary, so every instance in the process
  ''' reuses them.
  ''' </summary>
  <Serializable>
  Public Class ReferentieV3 : Inherits ServiceReference(Of NServices.ReferentieV3) : Implements ICodelistLoader

    '================ PUBLIC  ================================================================================================
    'Set token
    Public Overridable Sub mSetToken(ByVal iToken As String)
      ' The token is read again on every mGetConnection call, so it must be set before the first
      ' request; setting it later affects only requests made after that.
      _token = iToken
    End Sub

    'Public mGet (Domain + Description)
    Public Overridable Function mGetDomain(Of TEnum)() As List(Of DomainItem)
      Dim lReturn As List(Of DomainItem) = Nothing

      ' Select Case compares Type objects, so TEnum must be exactly one of these enum types; a
      ' Nullable(Of EGender), for example, matches no case and reaches the throw below.
      Select Case GetType(TEnum)
        Case GetType(EAction) : lReturn = mRequestAction()
        Case GetType(EAddressType) : lReturn = mRequestAddressType()
        Case GetType(EAgreement) : lReturn = mRequestAgreement()
        Case GetType(EAnimalGroup) : lReturn = mRequestAnimalGroup()
        Case GetType(EAnimalCategory) : lReturn = mRequestAnimalCategory()
        Case GetType(EAuthorizationDirection) : lReturn = mRequestAuthorizationDirection()
        Case GetType(EAuthorizationType) : lReturn = mRequestAuthorizationType()
        Case GetType(ECompanyType) : lReturn = mRequestCompanyType()
        Case GetType(ECountry) : lReturn = mRequestCountry()
        Case GetType(EDeadReason) : lReturn = mRequestDeadReason()
        Case GetType(EErrorType) : lReturn = mRequestErrorType()
        Case GetType(EExportDignity) : lReturn = mRequestExportDignity()
        Case GetType(EFrequenty) : lReturn = mRequestFrequency()
        Case GetType(EGender) : lReturn = mRequestGender()
        Case GetType(EHairColor) : lReturn = mRequestHairColor()
        Case GetType(EManufacturer) : lReturn = mRequestManufacturer()
        Case GetType(EMeasureCode) : lReturn = mRequestMeasureCode()
        Case GetType(EMedium) : lReturn = mRequestMedium()
        Case GetType(EMessageType) : lReturn = mRequestMessageType()
        Case GetType(ENotificationStatus) : lReturn = mRequestNotificationStatus()
        Case GetType(EPremiumApp) : lReturn = mRequestPremiumApp()
        Case GetType(EProductionGoal) : lReturn = mRequestProductionGoal()
        Case GetType(EReasonTagBlock) : lReturn = mRequestReasonTagBlock()
        Case GetType(ERecoverabilities) : lReturn = mRequestRecoverabilities()
        Case GetType(ERecoverable) : lReturn = mRequestRecoverable()
        Case GetType(ERemarkType) : lReturn = mRequestRemarkType()
        ' EReportingUnit and EStateInfoProduct end up requesting the same domain code,
        ' IRD_STATUS_AIT, so both enums receive identical lists.
        Case GetType(EReportingUnit) : lReturn = mRequestReportingUnit()
        Case GetType(EShippingMethod) : lReturn = mRequestShippingMethod()
        Case GetType(ESignalingOccasion) : lReturn = mRequestSignalingOccasion()
        Case GetType(ESignalingReason) : lReturn = mRequestSignalingReason()
        Case GetType(EStateInfoProduct) : lReturn = mRequestStateInfoProduct()
        Case GetType(EStateOrder) : lReturn = mRequestStateOrder()
        Case GetType(ETagFreeOrdered) : lReturn = mRequestTagFreeOrdered()
        Case GetType(ETagOrderType) : lReturn = mRequestTagOrderType()
        Case GetType(ETagShape) : lReturn = mRequestTagShape()
        Case GetType(ETagType) : lReturn = mRequestTagType()
        Case GetType(EYesNo) : lReturn = mRequestYesNo()
        ' Unsupported types throw instead of returning Nothing, and the exception passes through
        ' mGetDomainlist and mGetDescription to their callers.
        Case Else : Throw New Exception("Invalid domain")
      End Select

      Return lReturn
    End Function

    'Set animal group
    Public Overridable Sub mSetAnimalGroup(ByVal iAnimalGroup As EAnimalGroup)
      _animalGroup = iAnimalGroup
    End Sub

    'Codelist
    Public Overridable Function mGetCodelist(Of TEnum As Structure)(ByVal iValue As String) As ICodelist(Of TEnum) Implements ICodelistLoader.mGetCodelist
      ' The raw value and this loader are handed to Codelist; turning the value into an enum is
      ' left to Codelist.
      Return New Codelist(Of TEnum)(Me, iValue)
    End Function

    'Codelist
    Public Overridable Function mGetCodelist(Of TEnum As Structure)(ByVal iValue As Integer?) As ICodelist(Of TEnum) Implements ICodelistLoader.mGetCodelist
      Return New Codelist(Of TEnum)(Me, iValue)
    End Function

    'Public mGet (Domain + Description)
    Public Overridable Function mGetDescription(Of TEnum As Structure)(ByVal iCode As ICodelist(Of TEnum)) As String Implements ICodelistLoader.mGetDescription
      ' Served from the shared cache after the first successful load for TEnum; Nothing means the
      ' service returned no items or the request failed.
      Dim lDomain As IList(Of DomainItem) = mGetDomainlist(Of TEnum)()
      If lDomain Is Nothing Then Return Nothing
      For Each lItem In lDomain
        ' Each item's code is converted to TEnum through a Codelist built without a loader and
        ' compared to the requested enum. Nullable.Equals treats two values as equal when both
        ' hold the same enum or both are Nothing.
        If Nullable.Equals(New Codelist(Of TEnum)(Nothing, lItem.pCode).pEnum, iCode.pEnum) Then
          Return lItem.pDescription
        End If
      Next
      ' Also reached when no item's code converts to the requested enum value.
      Return Nothing
    End Function

    'Check availability
    Public Overrides Function mIsAvailable() As Boolean
      Dim lAvailable As Boolean = False

      ' The country list serves as a probe. Any exception, a Nothing list or an empty list yields
      ' False, and only a non-empty list sets True.
      Try
        Dim lResponse = mGetDomain(Of ECountry)()
        ' mRequestCountry catches its own service errors and returns Nothing, so this check is
        ' what turns a failed call into False.
        If lResponse Is Nothing OrElse lResponse.Count <= 0 Then
          Throw New Exception("Service response invalid")
        End If
        lAvailable = True

      Catch lEx As Exception

      End Try

      Return lAvailable
    End Function

    ''' <summary>
    ''' Fetches one domain by its service code and maps each returned entry to a DomainItem. Any
    ''' exception is logged, and the caller gets Nothing or the items built before the failure.
    ''' </summary>
    Public Overridable Function mRequestDomainType(ByVal iDomainType As String) As List(Of DomainItem)
      Dim lReturn As List(Of DomainItem) = Nothing

      Try
        'Request
        Dim lRequestDomain As New domeinenRequestType
        ' The request ID is the current local time formatted by the current culture, so two
        ' requests within the same second carry the same ID.
        lRequestDomain.requestID = DateTime.Now.ToString
        lRequestDomain.selDomeincode = iDomainType

        'Domains
        Dim lResponseDomain = mGetConnection().raadplegenDomeinen(lRequestDomain)
        ' The list is created only when at least one entry comes back, so an empty domain yields
        ' Nothing, not an empty list. A Nothing domein collection throws here and ends up in the
        ' Catch.
        If lResponseDomain.domein.Count > 0 Then lReturn = New List(Of DomainItem)
        For Each bType As domeinType In lResponseDomain.domein
          Dim lNewItem As New DomainItem
          lNewItem.pCode = bType.code
          lNewItem.pDescription = bType.omschrijving
          lNewItem.pFromDateTime = mConvertDateTime(bType.datumIngang)
          lNewItem.pUntilDateTime = mConvertDateTime(bType.datumEinde)
          ' Only species numbers 1, 3 and 4 map to a group. With dierSoort 2, for example, the
          ' item is still added, but with no animal group.
          Select Case bType.dierSoort
            Case 1 : lNewItem.pAnimalGroup = EAnimalGroup.CATTLE
            Case 3 : lNewItem.pAnimalGroup = EAnimalGroup.SHEEP
            Case 4 : lNewItem.pAnimalGroup = EAnimalGroup.GOAT
            Case Else : lNewItem.pAnimalGroup = Nothing
          End Select
          lReturn.Add(lNewItem)
        Next
      Catch lEx As Exception
        ' Because lReturn is assigned before the loop, an exception partway through returns the
        ' items already added. A FormatException from mConvertDateTime on the third entry, for
        ' example, leaves two items.
        mLog(lEx)
      End Try

      Return lReturn
    End Function

    '================ PROTECTED ==============================================================================================
    'Get connection
    Protected Overrides Function mGetConnection() As NServices.ReferentieV3
      ' The token is applied to each connection as it is handed out, so the token in effect at
      ' call time is the one used.
      Dim lReturn As NServices.ReferentieV3 = MyBase.mGetConnection()
      lReturn.mSetToken(_token)
      Return lReturn
    End Function

    'Convert normal string to date
    Protected Overridable Function mConvertDateTime(ByVal iStrDateTime As String) As DateTime?
      ' Dispatches on length alone. Exactly 10 characters is parsed as "dd-MM-yyyy", more than 10
      ' as "dd-MM-yyyy HH:mm:ss", and Nothing or shorter strings give Nothing. A string of the
      ' chosen length that does not match the pattern makes ParseExact throw a FormatException,
      ' which the request methods catch and log.
      Dim lReturn As DateTime? = Nothing
      If iStrDateTime IsNot Nothing AndAlso iStrDateTime.Length = 10 Then
        lReturn = DateTime.ParseExact(iStrDateTime, "dd-MM-yyyy", CultureInfo.CurrentCulture.DateTimeFormat)
      End If
      If iStrDateTime IsNot Nothing AndAlso iStrDateTime.Length > 10 Then
        lReturn = DateTime.ParseExact(iStrDateTime, "dd-MM-yyyy HH:mm:ss", CultureInfo.CurrentCulture.DateTimeFormat)
      End If
      Return lReturn
    End Function

    'Domainlist
    Protected Overridable Function mGetDomainlist(Of TEnum As Structure)() As IList(Of DomainItem)
      'Initialize
      If ReferentieV3._domainlists Is Nothing Then ReferentieV3._domainlists = New Dictionary(Of Type, IList(Of DomainItem))()

      'Get 
      If Not ReferentieV3._domainlists.ContainsKey(GetType(TEnum)) Then
        ' Only non-Nothing lists are cached, so a failed or empty fetch is retried on the next
        ' call. A stored list is never refreshed in this class, and it reflects the token of
        ' whichever instance loaded it first.
        Dim lList As IList(Of DomainItem) = mGetDomain(Of TEnum)()
        If lList Is Nothing Then Return Nothing
        ' Add throws if the key already exists. The ContainsKey check above prevents that on a
        ' single thread.
        ReferentieV3._domainlists.Add(GetType(TEnum), lList)
      End If

      'Return
      Return ReferentieV3._domainlists(GetType(TEnum))
    End Function

    '================ PRIVATE ================================================================================================
    Private Shared _domainlists As IDictionary(Of Type, IList(Of DomainItem))

    ''' <summary>
    ''' Each of the short request methods below passes one fixed domain code to mRequestDomainType
    ''' and inherits its Nothing-on-empty and logging behaviour.
    ''' </summary>
    Private Function mRequestAction() As List(Of DomainItem)
      Return mRequestDomainType("IRD_CODE_ACTIE")
    End Function
    Private Function mRequestAddressType() As List(Of DomainItem)
      Return mRequestDomainType("IRD_TYPE_ADRES")
    End Function
    Private Function mRequestAgreement() As List(Of DomainItem)
      Return mRequestDomainType("IRD_OVEREENKOMSTEN")
    End Function
    ''' <summary>
    ''' Animal groups come from a dedicated operation instead of the generic domain request. Their
    ''' numeric codes are turned into strings with CStr, so they compare as text like other codes.
    ''' </summary>
    Private Function mRequestAnimalGroup() As List(Of DomainItem)
      Dim lReturn As List(Of DomainItem) = Nothing

      Try
        'Request
        Dim lRequestAnimalGroup As New diersoortenRequestType
        lRequestAnimalGroup.requestID = DateTime.Now.ToString

        'Animalgroups
        Dim lResponseAnimalGroup = mGetConnection().raadplegenDiersoorten(lRequestAnimalGroup)
        ' Same rule as the generic domain request: no entries gives Nothing, not an empty list.
        If lResponseAnimalGroup.diersoorten.Count > 0 Then lReturn = New List(Of DomainItem)
        For Each bType As diersoortenType In lResponseAnimalGroup.diersoorten
          Dim lNewItem As New DomainItem
          lNewItem.pCode = CStr(bType.code)
          lNewItem.pDescription = bType.naam
          lNewItem.pFromDateTime = mConvertDateTime(bType.datumIngang)
          lNewItem.pUntilDateTime = mConvertDateTime(bType.datumEinde)
          ' Items in the animal-group list never carry an animal group themselves.
          lNewItem.pAnimalGroup = Nothing
          lReturn.Add(lNewItem)
        Next
      Catch lEx As Exception
        mLog(lEx)
      End Try

      Return lReturn
    End Function
    Private Function mRequestAnimalCategory() As List(Of DomainItem)
      Return mRequestDomainType("IRD_DIERCATEGORIEEN")
    End Function
    Private Function mRequestAuthorizationDirection() As List(Of DomainItem)
      Return mRequestDomainType("IRD_IND_RLE_IN_MTG")
    End Function
    Private Function mRequestAuthorizationType() As List(Of DomainItem)
      Return mRequestDomainType("IRD_TYPE_MTG")
    End Function
    Private Function mRequestCompanyType() As List(Of DomainItem)
      Return mRequestDomainType("IRM_TYPE_BEDRIJFSVESTIGING_BVG")
    End Function
    ''' <summary>
    ''' Countries come from their own operation, and mIsAvailable uses this list to test whether the
    ''' service is reachable.
    ''' </summary>
    Private Function mRequestCountry() As List(Of DomainItem)
      Dim lReturn As List(Of DomainItem) = Nothing

      Try
        'Request
        Dim lRequestCountry As New EUlandenRequestType
        lRequestCountry.requestID = DateTime.Now.ToString

        'Countries
        Dim lResponseCountry = mGetConnection().raadplegenEULanden(lRequestCountry)
        ' An empty country response gives Nothing, which mIsAvailable reports as unavailable.
        If lResponseCountry.euLand.Count > 0 Then lReturn = New List(Of DomainItem)
        For Each bType As EUlandenType In lResponseCountry.euLand
          Dim lNewItem As New DomainItem
          lNewItem.pCode = bType.code
          lNewItem.pDescription = bType.naam
          lNewItem.pFromDateTime = mConvertDateTime(bType.datumIngang)
          lNewItem.pUntilDateTime = mConvertDateTime(bType.datumEinde)
          lNewItem.pAnimalGroup = Nothing
          lReturn.Add(lNewItem)
        Next
      Catch lEx As Exception
        mLog(lEx)
      End Try

      Return lReturn
    End Function
    Private Function mRequestDeadReason() As List(Of DomainItem)
      Return mRequestDomainType("IRD_CODE_REDEN_EINDE_DIR")
    End Function
    Private Function mRequestErrorType() As List(Of DomainItem)
      Return mRequestDomainType("IRD_CODE_FOUTSOORT")
    End Function
    Private Function mRequestExportDignity() As List(Of DomainItem)
      ' Unlike the other lists, this one is never Nothing. If the service fails or returns
      ' nothing, it starts empty and still receives the five fixed entries below.
      Dim lReturn As List(Of DomainItem) = mRequestDomainType("IRD_OPM_EXPORTWAARDIGHEID")
      If lReturn Is Nothing Then lReturn = New List(Of DomainItem)

      'Default
      lReturn.Add(New DomainItem() With {.pCode = "BS_3", .pDescription = "Het dier is na verblijf op een verzamelplaats aangevoerd op een veehouderijbedrijf"})
      ' The fixed entries are appended after whatever the service returned, without checking for
      ' existing codes, and they have no dates or animal group.
      lReturn.Add(New DomainItem() With {.pCode = "BS_4", .pDescription = "Het dier heeft een exportmelding"})
      lReturn.Add(New DomainItem() With {.pCode = "BS_5", .pDescription = "Het dier heeft een slachtmelding"})
      lReturn.Add(New DomainItem() With {.pCode = "BS_6", .pDescription = "Het dier heeft een reden einde"})
      lReturn.Add(New DomainItem() With {.pCode = "BS_7", .pDescription = "Dier heeft een afvoermelding"})

      Return lReturn
    End Function
    Private Function mRequestFrequency() As List(Of DomainItem)
      Return mRequestDomainType("IRD_CODE_FREQUENTIE_AIT")
    End Function
    Private Function mRequestGender() As List(Of DomainItem)
      Return mRequestDomainType("IRD_IND_GESLACHT")
    End Function
    ''' <summary>
    ''' Hair colors come from their own operation and use omschrijving as the description, like the
    ''' generic domains.
    ''' </summary>
    Private Function mRequestHairColor() As List(Of DomainItem)
      Dim lReturn As List(Of DomainItem) = Nothing

      Try
        'Request
        Dim lRequestHairColor As New haarkleurenRequestType
        lRequestHairColor.requestID = DateTime.Now.ToString

        'Haircolors
        Dim lResponseHairColor = mGetConnection().raadplegenHaarkleuren(lRequestHairColor)
        ' An empty hair-color response gives Nothing, and a failure partway through returns the
        ' items built so far.
        If lResponseHairColor.haarkleur.Count > 0 Then lReturn = New List(Of DomainItem)
        For Each bType As haarkleurenType In lResponseHairColor.haarkleur
          Dim lNewItem As New DomainItem
          lNewItem.pCode = bType.code
          lNewItem.pDescription = bType.omschrijving
          lNewItem.pFromDateTime = mConvertDateTime(bType.datumIngang)
          lNewItem.pUntilDateTime = mConvertDateTime(bType.datumEinde)
          lNewItem.pAnimalGroup = Nothing
          lReturn.Add(lNewItem)
        Next
      Catch lEx As Exception
        mLog(lEx)
      End Try

      Return lReturn
    End Function
    Private Function mRequestManufacturer() As List(Of DomainItem)
      Return mRequestDomainType("IRD_CODE_FABRIKANT_MTE")
    End Function
    Private Function mRequestMeasureCode() As List(Of DomainItem)
      Return mRequestDomainType("IRD_CODE_MAATREGEL_MRL")
    End Function
    Private Function mRequestMedium() As List(Of DomainItem)
      Return mRequestDomainType("IRD_CODE_MEDIUM_IFT")
    End Function
    Private Function mRequestMessageType() As List(Of DomainItem)
      Return mRequestDomainType("IRD_TYPE_MELDING")
    End Function
    Private Function mRequestNotificationStatus() As List(Of DomainItem)
      Return mRequestDomainType("IRD_STATUS_MELDING")
    End Function
    Private Function mRequestPremiumApp() As List(Of DomainItem)
      Return mRequestDomainType("IRD_STATUS_PREMIEAANVRAAG")
    End Function
    Private Function mRequestProductionGoal() As List(Of DomainItem)
      Return mRequestDomainType("IRM_PRODUCTIEDOELEN")
    End Function
    Private Function mRequestReasonTagBlock() As List(Of DomainItem)
      Return mRequestDomainType("IRD_CODE_REDEN_MERKBLOKKADE")
    End Function
    Private Function mRequestRecoverabilities() As List(Of DomainItem)
      Return mRequestDomainType("IRD_IND_HERSTELMOGELIJKHEDEN")
    End Function
    Private Function mRequestRecoverable() As List(Of DomainItem)
      Return mRequestDomainType("IRD_IND_ALLEEN_HERSTELBAAR")
    End Function
    Private Function mRequestRemarkType() As List(Of DomainItem)
      Return mRequestDomainType("IRD_SOORT_OPMERKING_VVL")
    End Function
    Private Function mRequestReportingUnit() As List(Of DomainItem)
      Return mRequestDomainType("IRD_STATUS_AIT")
    End Function
    Private Function mRequestShippingMethod() As List(Of DomainItem)
      Return mRequestDomainType("IRD_CODE_WIJZE_VERZENDING_IFT")
    End Function
    Private Function mRequestSignalingOccasion() As List(Of DomainItem)
      Return mRequestDomainType("IRD_TYPE_AANLEIDING_SNG")
    End Function
    Private Function mRequestSignalingReason() As List(Of DomainItem)
      Return mRequestDomainType("IRD_CODE_REDEN_SNG")
    End Function
    ''' <summary>
    ''' Same domain code as mRequestReportingUnit, so both methods issue the same service request.
    ''' </summary>
    Private Function mRequestStateInfoProduct() As List(Of DomainItem)
      Return mRequestDomainType("IRD_STATUS_AIT")
    End Function
    Private Function mRequestStateOrder() As List(Of DomainItem)
      Return mRequestDomainType("IRD_STATUS_ODR")
    End Function
    Private Function mRequestTagFreeOrdered() As List(Of DomainItem)
      Return mRequestDomainType("IRD_IND_MERK_VRIJ_BESTELD")
    End Function
    Private Function mRequestTagOrderType() As List(Of DomainItem)
      Return mRequestDomainType("IRD_CODE_TYPE_BESTELLING")
    End Function
    Private Function mRequestTagShape() As List(Of DomainItem)
      Return mRequestDomainType("IRD_CODE_VORM_OORMERK_MTE")
    End Function
    Private Function mRequestTagType() As List(Of DomainItem)
      Return mRequestDomainType("IRD_CODE_SOORT_MERK_MTE")
    End Function
    Private Function mRequestYesNo() As List(Of DomainItem)
      Return mRequestDomainType("IRD_IND_JA_NEE")
    End Function

    '================ PROPERTIES ============================================================================================
    Private _animalGroup As EAnimalGroup?
    ''' <summary>
    ''' Nothing until mSetToken is called. Whatever value it holds is passed to every connection
    ''' mGetConnection returns.
    ''' </summary>
    Private _token As String

  End Class

End Namespace
