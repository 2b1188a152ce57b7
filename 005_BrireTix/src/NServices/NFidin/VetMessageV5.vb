' Fetches product records from a remote service through the V5 proxy and maps them into Product,
' ProductProducer and ProductProperty objects. mSetAuthentication must be called first, because
' every request copies the stored username and password into a CredentialsType. mGetProducts
' requests all EAN versions and filters them with the GTIN check-digit test in mIsValidEAN. It
' queues one mGetProductAsync job per remaining code on a Monitor, and each job calls mGetProduct
' with the unpacked arguments. mIsAvailable sends the same list request only to report whether the
' service answers.
Imports System.Web.Services
Imports System.ServiceModel
Imports V5_ = BrireTix.ref.nl.fidin.vetmessageV5
Imports VetMessageV5_ = BrireTix.NServices.NFidin.NServices.VetMessageV5
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NFidin.NServices
Imports BrireTix.NServices.NFidin.NModels
Imports BrireTix.NHelpers
Imports BrireTix.NHelpers.Task

Namespace NServices.NFidin
  Public Class VetMessageV5
    Inherits WebService(Of VetMessageV5_)

    ''' <summary>
    ''' Set only by mSetAuthentication and copied into every request; until it runs, requests carry
    ''' Nothing for both username and password.
    ''' </summary>
    Private _username As String
    Private _password As String

    Public Overrides Sub mSetAuthentication(iUsername As String, iPassword As String)
      Me._username = iUsername
      Me._password = iPassword
    End Sub

    ''' <summary>
    ''' Returns Nothing instead of throwing. Any failure is logged with the EAN and internal code
    ''' and swallowed, including a missing response part or a non-numeric internal code in CLng, so
    ''' callers must check for Nothing.
    ''' </summary>
    Public Function mGetProduct(iEanCode As String, iInternalCode As Long) As Product
      Dim lResult As Product = Nothing
      Try
        Dim lServVetMessage As VetMessageV5_ = MyBase.mGetConnection()

        ' Credentials
        Dim lCreds As New V5_.CredentialsType
        lCreds.username = _username
        lCreds.password = _password

        ' Get product
        Dim lReq As New V5_.getProductInfoRequest
        lReq.Credentials = lCreds
        lReq.eancode = iEanCode
        lReq.internalcode = iInternalCode

        Dim lProduct As V5_.getProductInfoResponse = lServVetMessage.getProductInfo(lReq)
        Dim lProductVet As New Product

        ' A non-numeric id becomes -1 rather than failing the whole product; the same rule applies
        ' to producer ids, property ids and property serial numbers.
        lProductVet.pId = If(IsNumeric(lProduct.completeProduct.id), CInt(lProduct.completeProduct.id), -1)
        lProductVet.pEanCode = lProduct.completeProduct.eancode
        lProductVet.pInternalCode = CLng(lProduct.completeProduct.internalcode)
        lProductVet.pRegistrationNumber = lProduct.completeProduct.registratienummer
        lProductVet.pName = lProduct.completeProduct.productnaam
        lProductVet.pBrandName = If(lProduct.completeProduct.merknaam IsNot Nothing, lProduct.completeProduct.merknaam.naam, Nothing)

        ' Created before the Repertorium check so a product without parts still gets an empty list
        ' rather than Nothing.
        lProductVet.pProperties = New List(Of ProductProperty)

        Dim lProducerVet As New ProductProducer
        lProducerVet.pId = If(IsNumeric(lProduct.producent.id), CInt(lProduct.producent.id), -1)
        lProducerVet.pName = lProduct.producent.bedrijfsnaam
        lProducerVet.pAddress = lProduct.producent.adres
        lProducerVet.pCity = lProduct.producent.plaats

        lProductVet.pProducer = lProducerVet

        If lProduct.completeProduct.Repertorium IsNot Nothing _
        AndAlso lProduct.completeProduct.Repertorium.Onderdelen IsNot Nothing Then

          For Each lOnderdeel In lProduct.completeProduct.Repertorium.Onderdelen
            Dim lPropertyVet As New ProductProperty
            lPropertyVet.pId = If(IsNumeric(lOnderdeel.id), CInt(lOnderdeel.id), -1)
            lPropertyVet.pName = lOnderdeel.naam
            lPropertyVet.pValue = lOnderdeel.value
            lPropertyVet.pSerialno = If(IsNumeric(lOnderdeel.idx), CInt(lOnderdeel.idx), -1)

            lProductVet.pProperties.Add(lPropertyVet)
          Next
        End If

        lResult = lProductVet
      Catch ex As Exception
        MyBase.mLog(ex,
             $"EAN: {iEanCode}",
             $"Internalcode: {iInternalCode}")
      End Try
      Return lResult
    End Function

    Public Function mGetProducts() As IList(Of Product)
      Dim lProducts As IList(Of Product) = New List(Of Product)
      Try
        Dim lServVetMessage As VetMessageV5_ = MyBase.mGetConnection()

        ' Credentials
        Dim lCreds As New V5_.CredentialsType
        lCreds.username = _username
        lCreds.password = _password

        ' Get all eancodes
        Dim lReq As New V5_.getAllProductEANVersionsRequest
        lReq.Credentials = lCreds
        Dim lGetAllEANcodes As V5_.productEanVersionType() = lServVetMessage.getAllProductEANVersions(lReq)

        ' Start getting the products
        Dim lMonitor As New Monitor(10)
        ' Codes that fail the check-digit test are never queried.
        For Each lEANversions In lGetAllEANcodes

          ' Only send valid eancodes!
          If mIsValidEAN(lEANversions.EANcode) Then
            ' The argument order, EAN then internal code, must match the indexes unpacked in
            ' mGetProductAsync.
            lMonitor.mAdd(AddressOf mGetProductAsync, {lEANversions.EANcode, lEANversions.internalcode})
          End If
        Next
        lMonitor.mStart(False)
        ' Results come back as Object; Nothing entries are failed lookups from mGetProduct and are
        ' dropped, so the list can be shorter than the number of queued codes.
        lProducts = (From p In lMonitor.mGetResults()
                     Select p = CType(p, Product)
                     Where p IsNot Nothing
                     Select p).ToList()

      Catch ex As Exception
        ' Unlike mGetProduct, a failure here is logged and passed on to the caller.
        MyBase.mLog(ex)
        Throw ex
      End Try

      Return lProducts
    End Function

    Public Overrides Function mIsAvailable() As Boolean
      Dim lResults As Boolean = False
      Try
        Dim lServVetMessage As VetMessageV5_ = MyBase.mGetConnection()

        ' Credentials
        Dim lCreds As New V5_.CredentialsType
        lCreds.username = _username
        lCreds.password = _password

        ' Get all eancodes
        Dim lReq As New V5_.getAllProductEANVersionsRequest
        lReq.Credentials = lCreds

        ' True only when the call succeeds and returns at least one entry; any exception leaves
        ' the result False.
        lResults = lServVetMessage.getAllProductEANVersions(lReq).Any

      Catch ex As Exception

      End Try
      Return lResults
    End Function

    ''' <summary>
    ''' Adapts mGetProduct to the Object-array signature that the Monitor queue accepts.
    ''' </summary>
    Private Function mGetProductAsync(iParameters() As Object) As Object
      Return mGetProduct(CStr(iParameters(0)), CLng(iParameters(1)))
    End Function

    Private Function mIsValidEAN(iCode As String) As Boolean
      Dim lResults As Boolean = False
      Dim lCode As String = iCode

      If IsNumeric(lCode) Then
        ' Shorter GTIN forms are left-padded with zeros to 14 digits so the 3,1 weights stay
        ' aligned from the right; any length other than 8, 12, 13 or 14 fails.
        Select Case lCode.Length
          ' GTIN-8
          Case 8
            lCode = "000000" + lCode

          ' GTIN-12
          Case 12
            lCode = "00" + lCode

          ' GTIN-13
          Case 13
            lCode = "0" + lCode
        End Select

        If lCode.Length = 14 Then

          ' Weights alternate 3,1 over the first 13 digits. For example, "4006381333931" pads to
          ' "04006381333931", and its weighted sum is 89.
          Dim lChecksum As Integer = 0
          lChecksum += CInt(lCode(0).ToString) * 3
          lChecksum += CInt(lCode(1).ToString)
          lChecksum += CInt(lCode(2).ToString) * 3
          lChecksum += CInt(lCode(3).ToString)
          lChecksum += CInt(lCode(4).ToString) * 3
          lChecksum += CInt(lCode(5).ToString)
          lChecksum += CInt(lCode(6).ToString) * 3
          lChecksum += CInt(lCode(7).ToString)
          lChecksum += CInt(lCode(8).ToString) * 3
          lChecksum += CInt(lCode(9).ToString)
          lChecksum += CInt(lCode(10).ToString) * 3
          lChecksum += CInt(lCode(11).ToString)
          lChecksum += CInt(lCode(12).ToString) * 3

          Dim lValidation As Integer = CInt(lCode(13).ToString)
          ' The check digit is what brings the sum up to the next multiple of 10: 89 gives (10 -
          ' 9) Mod 10 = 1, which matches the last digit, so the code is valid. A sum ending in 0
          ' gives 0, not 10.
          Dim lCheckDigit As Integer = (10 - (lChecksum Mod 10)) Mod 10

          If lValidation = lCheckDigit Then
            lResults = True
          End If

        End If
      End If

      Return lResults
    End Function

  End Class
End Namespace
