' Wraps the information-supply web service: it looks up reception addresses, lists ordered and
' orderable information products, and places an order for a tag-reorder information product,
' mapping each service response onto the program's own model types. Configuration comes first:
' mSetUrl and mSetAuthentication store the endpoint and credentials, mSetRelation stores the
' holder's relation number and UBN, and mInit then builds a companion reference service whose
' address is derived from the stored URL. Requests send the stored relation number as holder,
' unless a caller passes one to the address queries. Coded response fields become typed values
' through mGetCode, and dates go out as dd-MM-yyyy text and come back through mConvertDateTime.
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NMinLnv.NServices
Imports BrireTix.NServices.NMinLnv.NModels
Imports BrireTix.NHelpers
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NMinLnv.NEnums
Imports BrireTix.ref.nl.minlnv.infoverstrekkingws
Imports System.Globalization

Namespace NServices.NMinLnv
Public Class InfoVerstrekkingWS
    Inherits WebService(Of NServices.InfoVerstrekkingWS)

    ''' <summary>
    ''' Reference service created in mInit and handed to the base class through mSetCodelistLoader;
    ''' it shares this service's credentials.
    ''' </summary>
    Private _codelistLoader As ReferentieWS

    ''' <summary>
    ''' Kept locally because mInit needs it to derive the reference service address; the base class
    ''' gets its own copy in mSetUrl.
    ''' </summary>
    Private _url As String
    Private _username As String
    Private _password As String
    ''' <summary>
    ''' Holder relation number sent with every request; it stays Nothing until mSetRelation is
    ''' called.
    ''' </summary>
    Private _relationNumber As String
    Private _ubnNumber As String

    ''' <summary>
    ''' mSetUrl and mSetAuthentication must run before this, because _url.Replace throws on Nothing.
    ''' </summary>
    Public Overrides Sub mInit()
        'Setting the specific environment provided 
        _codelistLoader = New ReferentieWS()
        ' The loader is registered before MyBase.mInit runs, so the base initialisation already
        ' sees it.
        mSetCodelistLoader(_codelistLoader)

        MyBase.mInit()

        'Setting end/acceptance configuration
        _codelistLoader.mSetUrl(_url.Replace("InfoverstrekkingWS", "ReferentieWS"))
        _codelistLoader.mSetAuthentication(_username, _password)

        ' The loader is initialised last, once its URL and credentials are in place.
        _codelistLoader.mInit()
    End Sub

    Public Overrides Sub mSetUrl(iUrl As String)
        MyBase.mSetUrl(iUrl)
        ' Both the base class and this class keep the URL, since mInit needs it for the reference
        ' service.
        _url = iUrl
    End Sub

    Public Overrides Sub mSetAuthentication(iUsername As String, iPassword As String)
        MyBase.mSetAuthentication(iUsername, iPassword)
        ' The credentials are stored here so that mInit can pass the same pair to the reference
        ' service.
        _password = iPassword
        _username = iUsername
    End Sub

    ''' <summary>
    ''' Sets the holder used by every later request; the UBN is stored but no method here reads it.
    ''' </summary>
    Public Overridable Sub mSetRelation(iRelationNumber As String, iUbnNumber As String)
        _relationNumber = iRelationNumber
        _ubnNumber = iUbnNumber
    End Sub

    ''' <summary>
    ''' Returns the raw service response without mapping; mIsAvailable uses it as its probe call.
    ''' </summary>
    Public Overridable Function mGetAddress(iRelationNumber As String) As raadpOntvangstAdressenResponseType
        Dim ws = mGetConnection()
        Dim iRequest = New raadpOntvangstAdressenRequestType()

        ' The request ID is the current time in the current culture's default text form.
        iRequest.requestID = Now.ToString()
        ' An empty or Nothing argument falls back to the relation number set through mSetRelation.
        If Not String.IsNullOrEmpty(iRelationNumber) Then
            iRequest.selRelatienummerHouder = iRelationNumber
        Else
            iRequest.selRelatienummerHouder = _relationNumber
        End If

        Return ws.raadplegenOntvangstadressen(iRequest)
    End Function

    ''' <summary>
    ''' Same query as mGetAddress, but each returned address is mapped into a DeliveryAddress.
    ''' </summary>
    Public Overridable Function mGetDeliveryAddresses(Optional iRelationNumber As String = Nothing) As List(Of DeliveryAddress)
        Dim oDeliveryAddresses As List(Of DeliveryAddress) = Nothing

        Dim ws = mGetConnection()
        Dim iRequest = New raadpOntvangstAdressenRequestType()

        iRequest.requestID = Now.ToString()
        If Not String.IsNullOrEmpty(iRelationNumber) Then
            iRequest.selRelatienummerHouder = iRelationNumber
        Else
            iRequest.selRelatienummerHouder = _relationNumber
        End If

        Dim response = ws.raadplegenOntvangstadressen(iRequest)

        ' Returns Nothing, not an empty list, when the response holds no addresses at all or an
        ' empty collection.
        If response.ontvangstAdres IsNot Nothing Then
            If response.ontvangstAdres.Count > 0 Then
                oDeliveryAddresses = New List(Of DeliveryAddress)
            End If

            For Each adres In response.ontvangstAdres
                Dim oDeliveryAddress = New DeliveryAddress
                oDeliveryAddress.pRelationNumber = adres.relatienummer
                oDeliveryAddress.pAddressDescription = adres.adresOmschrijving
                oDeliveryAddress.pZipcode = adres.postCode
                oDeliveryAddress.pCity = adres.woonplaats
                ' The service's address-type code is turned into an EAddressType value through
                ' mGetCode.
                oDeliveryAddress.pAddressType = mGetCode(Of EAddressType)(adres.adresType)

                oDeliveryAddresses.Add(oDeliveryAddress)
            Next
        End If

        Return oDeliveryAddresses
    End Function

    ''' <summary>
    ''' Each filter is optional; a default Date (Nothing) or an info product of -1 leaves that
    ''' filter out of the request.
    ''' </summary>
    Public Overridable Function mGetOrderInfoProduct(Optional iFromDate As Date = Nothing, Optional iUntilDate As Date = Nothing, Optional iInfoProduct As EInfoProduct = -1) As List(Of OrderInfoProduct)
        Dim oOrderInfoProducts As List(Of OrderInfoProduct) = Nothing

        Dim ws = mGetConnection()
        Dim iRequest = New raadpAanvInfoProdRequestType()

        iRequest.requestID = Now.ToString()
        iRequest.relatienummerHouder = _relationNumber
        ' In VB, comparing a Date with Nothing compares it with the default value 01-01-0001, so
        ' only a date the caller actually supplies is sent.
        If iFromDate <> Nothing Then
            iRequest.selDatumIngangAanvInfoProd = String.Format("{0:dd-MM-yyyy}", iFromDate)
        End If
        If iUntilDate <> Nothing Then
            iRequest.selDatumEindeAanvInfoProd = String.Format("{0:dd-MM-yyyy}", iUntilDate)
        End If

        ' -1 is the sentinel for no product filter; any other value is sent as its enum name.
        If iInfoProduct <> -1 Then
            iRequest.selInformatieproductCode = [Enum].mGetName(iInfoProduct)
        End If

        Dim response = ws.raadplegenAanvraagInformatieproduct(iRequest)

        ' As in mGetDeliveryAddresses, no results gives Nothing rather than an empty list.
        If response.raadpAanvInfoProd Is Nothing Then Return oOrderInfoProducts
        If response.raadpAanvInfoProd.Count > 0 Then
            oOrderInfoProducts = New List(Of OrderInfoProduct)
        End If

        For Each product In response.raadpAanvInfoProd
            Dim oOrderInfoProduct = New OrderInfoProduct()
            ' An empty request number becomes 0; a non-numeric one makes Long.Parse throw, and no
            ' handler here catches it.
            oOrderInfoProduct.pRequestNumber = If(Not String.IsNullOrEmpty(product.aanvraagnummer), Long.Parse(product.aanvraagnummer), 0)
            oOrderInfoProduct.pInfoProduct = mGetCode(Of EInfoProduct)(product.informatieproductCode)
            ' The service dates are text; mConvertDateTime returns Nothing for values it cannot
            ' match by length.
            oOrderInfoProduct.pRequestDate = mConvertDateTime(product.datumAanvraag)
            oOrderInfoProduct.pFromDate = mConvertDateTime(product.datumIngangAanvInfoProd)
            oOrderInfoProduct.pUntilDate = mConvertDateTime(product.datumEindeAanvInfoProd)
            oOrderInfoProduct.pAddress = product.adres
            oOrderInfoProduct.pZipcode = product.postCode
            oOrderInfoProduct.pCity = product.plaatsnaam
            oOrderInfoProduct.pMailAddress = product.emailAdres
            oOrderInfoProduct.pMailAddress2 = product.emailAdres2
            oOrderInfoProduct.pMailAddress3 = product.emailAdres3
            oOrderInfoProduct.pProductDescription = product.productOmschrijving
            oOrderInfoProduct.pMedium = mGetCode(Of EMedium)(product.codeMedium)
            oOrderInfoProduct.pShippingMethod = mGetCode(Of EShippingMethod)(product.codeWijzeVerzending)
            oOrderInfoProduct.pFrequency = mGetCode(Of EFrequenty)(product.codeFrequentie)
            oOrderInfoProduct.pStateOrder = mGetCode(Of EStateOrder)(product.codeStatus)

            oOrderInfoProducts.Add(oOrderInfoProduct)
        Next

        Return oOrderInfoProducts
    End Function

    ''' <summary>
    ''' Lists the information products the holder can order; on any exception it logs the error and
    ''' returns whatever was built so far, which is Nothing or a partly filled list.
    ''' </summary>
    Public Overridable Function mRequestInformationProduct() As List(Of DomainItem)
        Dim oInformationProducts As List(Of DomainItem) = Nothing
        Try

            Dim oRequest As New raadpInfoProdRequestType
            oRequest.requestID = Date.Now.ToString
            oRequest.relatienummerHouder = _relationNumber

            Dim oResponse = mGetConnection.raadplegenInformatieproduct(oRequest)

            ' An empty result leaves the list as Nothing, and the loop below does not run.
            If oResponse.raadpInfoProd.Count > 0 Then
                oInformationProducts = New List(Of DomainItem)
            End If

            For Each product In oResponse.raadpInfoProd
                Dim oInformationProduct As New InformationProduct
                oInformationProduct.pCode = product.codeProduct
                oInformationProduct.pDescription = product.productOmschrijving
                ' Period and animal group are not supplied by this query, so they are set to
                ' Nothing explicitly.
                oInformationProduct.pFromDateTime = Nothing
                oInformationProduct.pUntilDateTime = Nothing
                oInformationProduct.pAnimalGroup = Nothing
                ' Each coded field is mapped only when present, so an absent code leaves the
                ' model's default value.
                If product.codeProduct IsNot Nothing Then
                    oInformationProduct.pBrightCode = mGetCode(Of EInfoProduct)(product.codeProduct)
                End If

                If product.codeMedium IsNot Nothing Then
                    oInformationProduct.pMedium = mGetCode(Of EMedium)(product.codeMedium)
                End If
                If product.codeWijzeVerzending IsNot Nothing Then
                    oInformationProduct.pShippingMethod = mGetCode(Of EShippingMethod)(product.codeWijzeVerzending)
                End If
                If product.voorgeschrevenFrequentie IsNot Nothing Then
                    oInformationProduct.pProposedFrequenty = mGetCode(Of EFrequenty)(product.voorgeschrevenFrequentie)
                End If
                oInformationProducts.Add(oInformationProduct)
            Next

        Catch ex As Exception
            mLog(ex)
            'Nothing to do wrong connection
        End Try

        Return oInformationProducts
    End Function

    ''' <summary>
    ''' Builds and sends a reorder request for ear tags (product MRKHER, action V) and turns the
    ''' service's verdict, parameter feedback and remarks into an OrderResponse; failures never
    ''' throw but come back as a FAILED state with the exception attached.
    ''' </summary>
    Public Overridable Function mOrderInformationProductAnimalTagReorder(iMailAddress As String, iAddressType As EAddressType, iRelationNumberAddress As Nullable(Of Long), iAnimalGroup As NEnums.EAnimalGroup, iTagTypeCode As String, iTagCountry As ECountry, iTagNumber As String, iDateFrom As Date, iDateUntil As Date) As OrderResponse
        Dim oOrderResponse = New OrderResponse()
        Try

            Dim request = New vastlAanvInfoProdRequestType()
            Dim response As vastlAanvInfoProdResponseType

            request.requestID = Date.Now.ToString()
            request.relatienummerHouder = _relationNumber
            request.actie = [Enum].mGetName(EAction.V)
            request.codeProduct = [Enum].mGetName(EInfoProduct.MRKHER)

            ' Both dates are always sent; a default Date would be sent as 01-01-0001.
            request.datumIngang = String.Format("{0:dd-MM-yyyy}", iDateFrom)
            request.datumEinde = String.Format("{0:dd-MM-yyyy}", iDateUntil)

            'Filling mailadress
            request.emailAdres = iMailAddress

            'Is imposed always monthly
            request.codeFrequentie = [Enum].mGetName(EFrequenty.EM)
            ' The address type is sent as the enum's numeric value, not its name.
            request.typeAdres = CType(iAddressType, Integer).ToString

            ' Falls back to the own relation number when no address relation number is given
            request.relatienrGeadresseerde = If(Not iRelationNumberAddress.HasValue, _relationNumber, iRelationNumberAddress.Value.ToString)

            ' The bound 3 creates four slots, one for each parameter filled in below.
            request.infoProdParametersRequest = New infoProdParametersRequestType(3) {}
            request.infoProdParametersRequest(0) = New infoProdParametersRequestType()
            request.infoProdParametersRequest(0).parameterCode = "IRD_CODE_DIERSOORT"
            'This is the particular animal group
            request.infoProdParametersRequest(0).parameterWaarde = CType(iAnimalGroup, Integer).ToString
            request.infoProdParametersRequest(1) = New infoProdParametersRequestType()
            request.infoProdParametersRequest(1).parameterCode = "MTE_CODE"
            'This is given by the client and can be requested by the web service
            request.infoProdParametersRequest(1).parameterWaarde = iTagTypeCode
            request.infoProdParametersRequest(2) = New infoProdParametersRequestType()
            request.infoProdParametersRequest(2).parameterCode = "ELD_CODE"
            request.infoProdParametersRequest(2).parameterWaarde = [Enum].mGetName(iTagCountry)
            request.infoProdParametersRequest(3) = New infoProdParametersRequestType()
            request.infoProdParametersRequest(3).parameterCode = "MRK_LEVENSNR"
            request.infoProdParametersRequest(3).parameterWaarde = iTagNumber

            response = mGetConnection.vastleggenAanvraagInformatieproduct(request)

            ' mGetProcessingResult reads the response's processing result directly; if that is
            ' missing, the resulting exception is caught below and the order is marked FAILED.
            oOrderResponse.pProcessingResult = mGetProcessingResult(response.verwerkingsresultaat)

            ' On success, missing request and order numbers stay at their defaults; a non-numeric
            ' value throws, which the Catch turns into FAILED even though the service accepted the
            ' order.
            If oOrderResponse.pProcessingResult.pSuccesIndicator.pEnum = EYesNo.J Then 'Ok
                'order has been accepted
                If Not String.IsNullOrEmpty(response.aanvraagnummer) Then oOrderResponse.pRequestNumber = Long.Parse(response.aanvraagnummer)
                If Not String.IsNullOrEmpty(response.orderVolgnummer) Then oOrderResponse.pOrderSerialNumber = Long.Parse(response.orderVolgnummer)
                oOrderResponse.pState = mGetCode(Of EResponseState)(EResponseState.OK)
            End If

            ' A success indicator that is neither J nor N leaves pState unset.
            If oOrderResponse.pProcessingResult.pSuccesIndicator.pEnum = EYesNo.N Then 'Nok
                'change state order to rejection
                oOrderResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
            End If

            ' Per-parameter feedback lets the caller see which of the four parameters the service
            ' rejected and why.
            If response.infoProdParametersResponse IsNot Nothing Then
                If response.infoProdParametersResponse.Count > 0 Then
                    Dim orderResponseParameters = New List(Of OrderResponseParameter)
                    For Each infoProdParam In response.infoProdParametersResponse
                        Dim orderResponseParameter = New OrderResponseParameter()
                        orderResponseParameter.pCode = infoProdParam.parameterCode
                        orderResponseParameter.pValue = infoProdParam.parameterWaarde
                        orderResponseParameter.pErrorCode = infoProdParam.parmFoutcode
                        orderResponseParameter.pErrorMessage = infoProdParam.parmFoutmelding
                        orderResponseParameter.pErrorIndicatorType = mGetCode(Of EErrorType)(infoProdParam.parmSoortFoutIndicator)
                        orderResponseParameter.pSuccesIndicator = mGetCode(Of EYesNo)(infoProdParam.parmSuccesIndicator)

                        orderResponseParameters.Add(orderResponseParameter)
                    Next

                    oOrderResponse.pParameters = orderResponseParameters.ToArray
                End If
            End If

            ' Remarks are copied only when present; otherwise pRemarks keeps its default value.
            If response.opmerkingen IsNot Nothing Then
                If response.opmerkingen.Count > 0 Then
                    Dim remarks = New List(Of OrderResponseRemark)
                    For Each responseRemark In response.opmerkingen
                        Dim remark = New OrderResponseRemark()
                        remark.pRemarkType = mGetCode(Of ERemarkType)(responseRemark.soortOpmerking)
                        remark.pRemarkCode = responseRemark.codeOpmerking
                        remark.pDescription = responseRemark.tekstOpmerking

                        remarks.Add(remark)
                    Next

                    oOrderResponse.pRemarks = remarks.ToArray
                End If
            End If

        Catch ex As Exception
            ' The exception is logged and also kept on the response, so the caller can inspect it
            ' without a rethrow.
            mLog(ex)
            'Set upon error as failure
            oOrderResponse.pState = mGetCode(Of EResponseState)(EResponseState.FAILED)
            oOrderResponse.pException = ex
        End Try

        Return oOrderResponse
    End Function


    ''' <summary>
    ''' Treats the service as available when an address query for a fixed relation number returns
    ''' any response; any exception, including one thrown by the service call, yields False.
    ''' </summary>
    Public Overrides Function mIsAvailable() As Boolean
        'Default gone wrong
        Dim isAvailable As Boolean = False

        Try
            Dim fixedRelationNumber As String = "202128285"
            Dim response = mGetAddress(fixedRelationNumber)
            ' A Nothing response is turned into an exception, so it takes the same False path as a
            ' failed call.
            If response Is Nothing Then
                Throw New Exception("Service response invalid")
            End If
            'All went well
            isAvailable = True
        Catch ex As Exception
            'Nothing to do here, remains default false
        End Try

        Return isAvailable
    End Function

    ''' <summary>
    ''' Chooses the format by length: exactly 10 characters parse as dd-MM-yyyy, and longer text
    ''' parses as dd-MM-yyyy HH:mm:ss, for example a 19-character date with time; shorter text or
    ''' Nothing returns Nothing, and text that fits neither pattern throws.
    ''' </summary>
    Protected Overridable Function mConvertDateTime(iStrDateTime As String) As Nullable(Of Date)
        Dim value As Nullable(Of Date) = Nothing

        If iStrDateTime IsNot Nothing Then
            If iStrDateTime.Length = 10 Then
                value = Date.ParseExact(iStrDateTime, "dd-MM-yyyy", CultureInfo.CurrentCulture.DateTimeFormat)
            End If
            If iStrDateTime.Length > 10 Then
                value = Date.ParseExact(iStrDateTime, "dd-MM-yyyy HH:mm:ss", CultureInfo.CurrentCulture.DateTimeFormat)
            End If
        End If

        Return value
    End Function

    ''' <summary>
    ''' Copies the error code, message, error type and success indicator; the success indicator
    ''' decides the order state in mOrderInformationProductAnimalTagReorder.
    ''' </summary>
    Private Function mGetProcessingResult(iVerwerkingsresultaat As verwerkingsresultaatType) As NMinLnv.NModels.ProcessingResult
        Dim pResult As New NMinLnv.NModels.ProcessingResult
        pResult.pErrorCode = iVerwerkingsresultaat.foutcode
        pResult.pErrorMessage = iVerwerkingsresultaat.foutmelding
        pResult.pErrorIndicatorType = mGetCode(Of EErrorType)(iVerwerkingsresultaat.soortFoutIndicator)
        pResult.pSuccesIndicator = mGetCode(Of EYesNo)(iVerwerkingsresultaat.succesIndicator)
        Return pResult
    End Function

End Class
End Namespace
