' Wraps two versions of a product-information SOAP service, each as a class that keeps credentials
' and builds them into every request. A caller first hands username and password to
' mSetAuthentication. mIsAvailable then probes the service by listing all EAN versions.
' mGetProducts lists them, drops codes failing the check-digit test, and queues one mGetProduct
' call per code on a Monitor. mGetProduct maps one response to Product, ProductProducer and
' ProductProperty models, and VetMessageV4 also sends and reads an internal code alongside the
' EAN.
Imports BrireTix.NServices.NCommon
Imports BrireTix.NHelpers
Imports BrireTix.NServices.NFidin.NModels
Imports BrireTix.NHelpers.Task

Namespace NServices.NFidin
  Public Class VetMessage
    Inherits WebService(Of NServices.VetMessage)

#Region " ***** Variables ***** "
#Region " * Private "
    ''' <summary>
    ''' Set by mSetAuthentication and copied into a new CredentialsType on every request; if that
    ''' method was never called, both values stay Nothing.
    ''' </summary>
    Private _username As String
    Private _password As String
#End Region
#End Region

#Region " ******* Methods ****** "
#Region " * Public "

    ''' <summary>
    ''' Only stores the values and makes no call, so wrong credentials surface first when a later
    ''' request fails.
    ''' </summary>
    Public Overrides Sub mSetAuthentication(ByVal iUsername As String, ByVal iPassword As String)
      _username = iUsername
      _password = iPassword
    End Sub

    ''' <summary>
    ''' Returns Nothing instead of throwing when anything fails, after logging the exception with
    ''' the EAN; this covers the call itself, a missing completeProduct or producent in the
    ''' response, and a conversion error.
    ''' </summary>
    Public Function mGetProduct(ByVal iEanCode As String) As Product
      Dim oProduct As Product = Nothing

      Try

        Dim oNetService = mGetConnection()
        Dim oCredentials As New ref.nl.fidin.vetmessage.CredentialsType() With {
          .username = _username,
          .password = _password
        }

        Dim oRequest As New ref.nl.fidin.vetmessage.getProductInfoRequest() With {
          .Credentials = oCredentials,
          .eancode = iEanCode
        }

        Dim oResponse = oNetService.getProductInfo(oRequest)
        Dim oCompleteProduct = oResponse.completeProduct

        ' Numeric-looking ids are converted and any other id becomes -1, so callers can tell a
        ' missing id from a real one; for example, id "abc" gives pId -1.
        Dim oParsedProduct As New Product With {
          .pId = If(IsNumeric(oCompleteProduct.id), CType(oCompleteProduct.id, Integer), -1),
          .pEanCode = oCompleteProduct.eancode,
          .pRegistrationNumber = oCompleteProduct.registratienummer,
          .pName = oCompleteProduct.productnaam,
          .pProperties = New List(Of ProductProperty)()
        }

        Dim oProducer As New ProductProducer With {
          .pId = If(IsNumeric(oResponse.producent.id), CType(oResponse.producent.id, Integer), -1),
          .pName = oResponse.producent.bedrijfsnaam,
          .pAddress = oResponse.producent.adres,
          .pCity = oResponse.producent.plaats
        }
        oParsedProduct.pProducer = oProducer

        ' A product without Repertorium or Onderdelen keeps an empty pProperties list, not
        ' Nothing.
        If oCompleteProduct.Repertorium IsNot Nothing AndAlso oCompleteProduct.Repertorium.Onderdelen IsNot Nothing Then
          For Each oProp As ref.nl.fidin.vetmessage.onderdeel In oCompleteProduct.Repertorium.Onderdelen
            Dim oProperty As New ProductProperty() With {
              .pId = If(IsNumeric(oProp.id), CType(oProp.id, Integer), -1),
              .pName = oProp.naam,
              .pValue = oProp.value,
              .pSerialno = If(IsNumeric(oProp.idx), CType(oProp.idx, Integer), -1)
            }
            oParsedProduct.pProperties.Add(oProperty)
          Next
        End If

        oProduct = oParsedProduct
      Catch oEx As Exception
        mLog(oEx, $"EAN: {iEanCode}")
      End Try

      Return oProduct
    End Function

    ''' <summary>
    ''' Unlike mGetProduct this rethrows after logging, so a failure of the list call or of the
    ''' Monitor reaches the caller; a failure for a single product only yields a Nothing result,
    ''' which is dropped.
    ''' </summary>
    Public Function mGetProducts() As IList(Of Product)
      Dim oProducts As IList(Of Product) = New List(Of Product)

      Try

        Dim oNetService = mGetConnection()
        Dim oCredentials As New ref.nl.fidin.vetmessage.CredentialsType() With {
          .username = _username,
          .password = _password
        }

        Dim oRequest As New ref.nl.fidin.vetmessage.getAllProductEANVersionsRequest() With {
          .Credentials = oCredentials
        }

        Dim vts = oNetService.getAllProductEANVersions(oRequest)
        Dim oMonitor = New Monitor(100)

        For Each v In vts
          If mIsValidEAN(v.EANcode) Then
            ' Codes failing mIsValidEAN are never fetched; each queued call carries its EAN as
            ' element 0 of its parameter array, where mGetProductAsync reads it back.
            oMonitor.mAdd(AddressOf mGetProductAsync, New Object() {v.EANcode})
          End If
        Next

        oMonitor.mStart(False)
        ' Each Monitor result is cast to Product, and Nothing entries from failed fetches are
        ' removed; the final Select(Function(p) p) leaves the sequence unchanged.
        oProducts = oMonitor.mGetResults().Select(Function(p) DirectCast(p, Product)).Where(Function(p) p IsNot Nothing).Select(Function(p) p).ToList()
      Catch oEx As Exception
        mLog(oEx)
        Throw oEx
      End Try

      Return oProducts
    End Function

    ''' <summary>
    ''' Reports the service as available only when the list call succeeds and returns at least one
    ''' entry; any exception, including one from bad credentials, is swallowed and yields False.
    ''' </summary>
    Public Overrides Function mIsAvailable() As Boolean
      Dim lResult = False

      Try

        Dim oNetService = mGetConnection()
        Dim oCredentials As New ref.nl.fidin.vetmessage.CredentialsType() With {
            .username = _username,
            .password = _password
          }

        Dim oRequest As New ref.nl.fidin.vetmessage.getAllProductEANVersionsRequest() With {
            .Credentials = oCredentials
          }

        Dim vts = oNetService.getAllProductEANVersions(oRequest)

        lResult = vts.Any()
      Catch oEx As Exception
      End Try

      Return lResult
    End Function
#End Region

#Region " * Private "
    ''' <summary>
    ''' Adapts the Object() parameter form used with Monitor.mAdd to mGetProduct, so the array must
    ''' hold the EAN string at index 0.
    ''' </summary>
    Private Function mGetProductAsync(ByVal iParameters As Object()) As Object
      Return mGetProduct(CStr(iParameters(0)))
    End Function

    ''' <summary>
    ''' Accepts numeric codes of 8, 12, 13 or 14 characters, left-pads them to 14, and checks the
    ''' last digit against the GTIN weighting; any other length returns False.
    ''' </summary>
    Private Function mIsValidEAN(ByVal iCode As String) As Boolean
      Dim lResult = False
      Dim lEAN = iCode

      If IsNumeric(lEAN) Then
        'Fill with leading zero's
        Select Case lEAN.Length
          Case 8 : lEAN = "000000" & lEAN
          Case 12 : lEAN = "00" & lEAN
          Case 13 : lEAN = "0" & lEAN
        End Select

        ' Digits at even indexes 0 to 12 are weighted 3 and those at odd indexes 1 to 11 are
        ' weighted 1; the check digit must be the amount that lifts the sum to a multiple of ten.
        ' Example: "12345670" becomes "00000012345670", the sum is 3+2+9+4+15+6+21 = 60, y = (10 -
        ' 0) Mod 10 = 0, and the last digit 0 matches.
        If lEAN.Length = 14 Then
          Dim lCheckSum = 0
          lCheckSum += CType(lEAN(0).ToString(), Integer) * 3
          lCheckSum += CType(lEAN(1).ToString(), Integer)

          lCheckSum += CType(lEAN(2).ToString(), Integer) * 3
          lCheckSum += CType(lEAN(3).ToString(), Integer)

          lCheckSum += CType(lEAN(4).ToString(), Integer) * 3
          lCheckSum += CType(lEAN(5).ToString(), Integer)

          lCheckSum += CType(lEAN(6).ToString(), Integer) * 3
          lCheckSum += CType(lEAN(7).ToString(), Integer)

          lCheckSum += CType(lEAN(8).ToString(), Integer) * 3
          lCheckSum += CType(lEAN(9).ToString(), Integer)

          lCheckSum += CType(lEAN(10).ToString(), Integer) * 3
          lCheckSum += CType(lEAN(11).ToString(), Integer)

          lCheckSum += CType(lEAN(12).ToString(), Integer) * 3
          Dim x = CType(lEAN(13).ToString(), Integer)
          ' The outer Mod 10 turns a sum already divisible by ten into 0 rather than 10.
          Dim y = (10 - (lCheckSum Mod 10)) Mod 10

          If x = y Then
            lResult = True
          End If
        End If
      End If

      Return lResult
    End Function
#End Region
#End Region
  End Class

  ''' <summary>
  ''' Follows the same flow as VetMessage against the V4 service, carrying the internal code through
  ''' every product request and result.
  ''' </summary>
  Public Class VetMessageV4
    Inherits WebService(Of NServices.VetMessageV4)

#Region " ***** Variables ***** "
#Region " * Private "
    Private _username As String
    Private _password As String
#End Region
#End Region

#Region " ******* Methods ****** "
#Region " * Public "

    Public Overrides Sub mSetAuthentication(ByVal iUsername As String, ByVal iPassword As String)
      _username = iUsername
      _password = iPassword
    End Sub

    ''' <summary>
    ''' Sends both the EAN and the internal code; like VetMessage.mGetProduct it logs both and
    ''' returns Nothing on any failure.
    ''' </summary>
    Public Function mGetProduct(ByVal iEanCode As String, ByVal iInternalCode As Long) As Product
      Dim oProduct As Product = Nothing

      Try

        Dim oNetService = mGetConnection()
        Dim oCredentials As New ref.nl.fidin.vetmessageV4.CredentialsType() With {
          .username = _username,
          .password = _password
        }

        Dim oRequest As New ref.nl.fidin.vetmessageV4.getProductInfoRequest() With {
          .Credentials = oCredentials,
          .eancode = iEanCode,
          .internalcode = iInternalCode
        }

        Dim oResponse = oNetService.getProductInfo(oRequest)
        Dim oCompleteProduct = oResponse.completeProduct

        ' pInternalCode uses CLng without an IsNumeric guard, so an internalcode that cannot be
        ' converted throws; through the Catch, this makes the whole result Nothing.
        Dim oParsedProduct As New Product With {
          .pId = If(IsNumeric(oCompleteProduct.id), CType(oCompleteProduct.id, Integer), -1),
          .pEanCode = oCompleteProduct.eancode,
          .pInternalCode = CLng(oCompleteProduct.internalcode),
          .pRegistrationNumber = oCompleteProduct.registratienummer,
          .pName = oCompleteProduct.productnaam,
          .pProperties = New List(Of ProductProperty)()
        }

        Dim oProducer As New ProductProducer With {
          .pId = If(IsNumeric(oResponse.producent.id), CType(oResponse.producent.id, Integer), -1),
          .pName = oResponse.producent.bedrijfsnaam,
          .pAddress = oResponse.producent.adres,
          .pCity = oResponse.producent.plaats
        }
        oParsedProduct.pProducer = oProducer

        If oCompleteProduct.Repertorium IsNot Nothing AndAlso oCompleteProduct.Repertorium.Onderdelen IsNot Nothing Then
          For Each oProp As ref.nl.fidin.vetmessageV4.onderdeel In oCompleteProduct.Repertorium.Onderdelen
            Dim oProperty As New ProductProperty() With {
              .pId = If(IsNumeric(oProp.id), CType(oProp.id, Integer), -1),
              .pName = oProp.naam,
              .pValue = oProp.value,
              .pSerialno = If(IsNumeric(oProp.idx), CType(oProp.idx, Integer), -1)
            }
            oParsedProduct.pProperties.Add(oProperty)
          Next
        End If

        oProduct = oParsedProduct
      Catch oEx As Exception
        mLog(oEx, $"EAN: {iEanCode}", $"Internalcode: {iInternalCode}")
      End Try

      Return oProduct
    End Function

    Public Function mGetProducts() As IList(Of Product)
      Dim oProducts As IList(Of Product) = New List(Of Product)

      Try

        Dim oNetService = mGetConnection()
        Dim oCredentials As New ref.nl.fidin.vetmessageV4.CredentialsType() With {
          .username = _username,
          .password = _password
        }

        Dim oRequest As New ref.nl.fidin.vetmessageV4.getAllProductEANVersionsRequest() With {
          .Credentials = oCredentials
        }

        Dim vts = oNetService.getAllProductEANVersions(oRequest)
        ' Passes 10 to Monitor where VetMessage passes 100.
        Dim oMonitor = New Monitor(10)

        For Each v In vts
          If mIsValidEAN(v.EANcode) Then
            ' The parameter array order, EAN then internal code, must match the indexes read in
            ' mGetProductAsync.
            oMonitor.mAdd(AddressOf mGetProductAsync, New Object() {v.EANcode, v.internalcode})
          End If
        Next

        oMonitor.mStart(False)
        oProducts = oMonitor.mGetResults().Select(Function(p) DirectCast(p, Product)).Where(Function(p) p IsNot Nothing).Select(Function(p) p).ToList()
      Catch oEx As Exception
        mLog(oEx)
        Throw oEx
      End Try

      Return oProducts
    End Function

    ''' <summary>
    ''' Runs the same probe as VetMessage.mIsAvailable against V4, giving False on any exception or
    ''' on an empty list.
    ''' </summary>
    Public Overrides Function mIsAvailable() As Boolean
      Dim lResult = False

      Try

        Dim oNetService = mGetConnection()
        Dim oCredentials As New ref.nl.fidin.vetmessageV4.CredentialsType() With {
            .username = _username,
            .password = _password
          }

        Dim oRequest As New ref.nl.fidin.vetmessageV4.getAllProductEANVersionsRequest() With {
            .Credentials = oCredentials
          }

        Dim vts = oNetService.getAllProductEANVersions(oRequest)

        lResult = vts.Any()
      Catch oEx As Exception
      End Try

      Return lResult
    End Function
#End Region

#Region " * Private "
    Private Function mGetProductAsync(ByVal iParameters As Object()) As Object
      ' Index 0 is the EAN and index 1 the internal code, in the order mGetProducts queues them.
      Return mGetProduct(CStr(iParameters(0)), CLng(iParameters(1)))
    End Function

    ''' <summary>
    ''' Repeats VetMessage.mIsValidEAN digit for digit, so both versions accept the same codes only
    ''' while the two copies stay identical.
    ''' </summary>
    Private Function mIsValidEAN(ByVal iCode As String) As Boolean
      Dim lResult = False
      Dim lEAN = iCode

      If IsNumeric(lEAN) Then
        'Fill with leading zero's
        Select Case lEAN.Length
          Case 8 : lEAN = "000000" & lEAN
          Case 12 : lEAN = "00" & lEAN
          Case 13 : lEAN = "0" & lEAN
        End Select

        If lEAN.Length = 14 Then
          Dim lCheckSum = 0
          lCheckSum += CType(lEAN(0).ToString(), Integer) * 3
          lCheckSum += CType(lEAN(1).ToString(), Integer)

          lCheckSum += CType(lEAN(2).ToString(), Integer) * 3
          lCheckSum += CType(lEAN(3).ToString(), Integer)

          lCheckSum += CType(lEAN(4).ToString(), Integer) * 3
          lCheckSum += CType(lEAN(5).ToString(), Integer)

          lCheckSum += CType(lEAN(6).ToString(), Integer) * 3
          lCheckSum += CType(lEAN(7).ToString(), Integer)

          lCheckSum += CType(lEAN(8).ToString(), Integer) * 3
          lCheckSum += CType(lEAN(9).ToString(), Integer)

          lCheckSum += CType(lEAN(10).ToString(), Integer) * 3
          lCheckSum += CType(lEAN(11).ToString(), Integer)

          lCheckSum += CType(lEAN(12).ToString(), Integer) * 3
          Dim x = CType(lEAN(13).ToString(), Integer)
          Dim y = (10 - (lCheckSum Mod 10)) Mod 10

          If x = y Then
            lResult = True
          End If
        End If
      End If

      Return lResult
    End Function
#End Region
#End Region
  End Class
End Namespace
