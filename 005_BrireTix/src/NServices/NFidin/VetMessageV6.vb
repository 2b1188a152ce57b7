' Fetches product records from a remote service through the V6 proxy and maps them into Product,
' ProductProducer and ProductProperty objects. Credentials stored by mSetAuthentication are copied
' into each request, so it must run before any lookup. mGetProducts lists all EAN versions and
' keeps those passing the GTIN check in mIsValidEAN. It queues an mGetProductAsync job per code on
' a Monitor and collects the non-Nothing results. The mapping matches the V5 class, except that
' getProductInfo returns a collection here and only its first element is used.
Imports System.Web.Services
Imports System.ServiceModel
Imports V6_ = BrireTix.ref.nl.fidin.vetmessageV6
Imports VetMessageV6_ = BrireTix.NServices.NFidin.NServices.VetMessageV6
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NFidin.NServices
Imports BrireTix.NServices.NFidin.NModels
Imports BrireTix.NHelpers
Imports BrireTix.NHelpers.Task

Namespace NServices.NFidin
  Partial Public Class VetMessageV6
    Inherits ServiceReference(Of VetMessageV6_)

    ''' <summary>
    ''' Written only by mSetAuthentication; every request method reads both fields when building its
    ''' CredentialsType.
    ''' </summary>
    Private _username As String
    Private _password As String

    Public Overrides Sub mSetAuthentication(iUsername As String, iPassword As String)
      Me._username = iUsername
      Me._password = iPassword
    End Sub

    ''' <summary>
    ''' Returns Nothing on any exception after logging the EAN and internal code, so callers never
    ''' see a failure from this method.
    ''' </summary>
    Public Function mGetProduct(iEanCode As String, iInternalCode As Long) As Product
      Dim lResult As Product = Nothing
      Try
        Dim lServVetMessage As VetMessageV6_ = MyBase.mGetConnection()

        ' Credentials
        Dim lCreds As New V6_.CredentialsType
        lCreds.username = _username
        lCreds.password = _password

        ' Get product
        Dim lReq As New V6_.getProductInfoRequest
        lReq.Credentials = lCreds
        lReq.eancode = iEanCode
        lReq.internalcode = iInternalCode

        ' Only the first returned entry is mapped. An empty result yields Nothing, and the
        ' dereference below then throws, so the method logs and returns Nothing.
        Dim lProduct As V6_.completeProductProducentType = lServVetMessage.getProductInfo(lReq).FirstOrDefault
        Dim lProductVet As New Product

        ' Ids that are not numeric map to -1; the producer and each property follow the same rule.
        lProductVet.pId = If(IsNumeric(lProduct.completeProduct.id), CInt(lProduct.completeProduct.id), -1)
        lProductVet.pEanCode = lProduct.completeProduct.eancode
        lProductVet.pInternalCode = CLng(lProduct.completeProduct.internalcode)
        lProductVet.pRegistrationNumber = lProduct.completeProduct.registratienummer
        lProductVet.pName = lProduct.completeProduct.productnaam
        ' A product without a brand keeps pBrandName as Nothing.
        lProductVet.pBrandName = If(lProduct.completeProduct.merknaam IsNot Nothing, lProduct.completeProduct.merknaam.naam, Nothing)

        ' Always initialised, so a product without Repertorium parts ends with an empty property
        ' list.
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
        mLog(ex,
             $"EAN: {iEanCode}",
             $"Internalcode: {iInternalCode}")
      End Try
      Return lResult
    End Function

    Public Function mGetProducts() As IList(Of Product)
      Dim lProducts As IList(Of Product) = New List(Of Product)
      Try
        Dim lServVetMessage As VetMessageV6_ = MyBase.mGetConnection()

        ' Credentials
        Dim lCreds As New V6_.CredentialsType
        lCreds.username = _username
        lCreds.password = _password

        ' Get all eancodes
        Dim lReq As New V6_.getAllProductEANVersionsRequest
        lReq.Credentials = lCreds
        Dim lGetAllEANcodes As V6_.productEanVersionType() = lServVetMessage.getAllProductEANVersions(lReq)

        ' Start getting the products
        Dim lMonitor As New Monitor(10)
        ' Codes that fail the check-digit test are skipped without a request.
        For Each lEANversions In lGetAllEANcodes

          ' Only send valid eancodes!
          If mIsValidEAN(lEANversions.EANcode) Then
            ' Index 0 is the EAN and index 1 the internal code, as read back by mGetProductAsync.
            lMonitor.mAdd(AddressOf mGetProductAsync, {lEANversions.EANcode, lEANversions.internalcode})
          End If
        Next
        lMonitor.mStart(False)
        ' Nothing results from failed lookups are filtered out, so the returned count can be lower
        ' than the number of queued jobs.
        lProducts = (From p In lMonitor.mGetResults()
                     Select p = CType(p, Product)
                     Where p IsNot Nothing
                     Select p).ToList()

      Catch ex As Exception
        ' Errors here are logged and rethrown, unlike the per-product lookups, which swallow them.
        mLog(ex)
        Throw ex
      End Try

      Return lProducts
    End Function

    Public Overrides Function mIsAvailable() As Boolean
      Dim lResults As Boolean = False
      Try
        Dim lServVetMessage As VetMessageV6_ = MyBase.mGetConnection()

        ' Credentials
        Dim lCreds As New V6_.CredentialsType
        lCreds.username = _username
        lCreds.password = _password

        ' Get all eancodes
        Dim lReq As New V6_.getAllProductEANVersionsRequest
        lReq.Credentials = lCreds

        ' A successful call with at least one EAN version returns True; an empty list or any
        ' exception returns False.
        lResults = lServVetMessage.getAllProductEANVersions(lReq).Any

      Catch ex As Exception

      End Try
      Return lResults
    End Function

    ''' <summary>
    ''' Unpacks the Object array queued in mGetProducts back into typed arguments.
    ''' </summary>
    Private Function mGetProductAsync(iParameters() As Object) As Object
      Return mGetProduct(CStr(iParameters(0)), CLng(iParameters(1)))
    End Function

    Private Function mIsValidEAN(iCode As String) As Boolean
      Dim lResults As Boolean = False
      Dim lCode As String = iCode

      If IsNumeric(lCode) Then
        ' 8-, 12- and 13-digit codes are left-padded with zeros to 14 so every digit keeps its
        ' weight; any other non-14 length is rejected.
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

          ' Digits 0 to 12 are weighted 3,1,3,...; for example, "04006381333931" (padded from 13
          ' digits) sums to 89.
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
          ' (10 - 89 Mod 10) Mod 10 = 1 equals the final digit 1, so the example passes. The outer
          ' Mod turns a sum ending in 0 into check digit 0.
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
