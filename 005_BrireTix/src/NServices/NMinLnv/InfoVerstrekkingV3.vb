' Acts as a client for the InfoVerstrekkingV3 web service. It queries delivery addresses, ordered
' information products and available information products for a relation number, places an animal
' tag reorder, and maps each service response into NModels objects. mSetUrl and mSetToken must run
' before mInit, and mSetRelation must run before any request that relies on the default relation
' number. Every request gets its proxy through the overridden mGetConnection, which stamps the
' stored token on it, and service codes are translated with mGetCode. The address and order-list
' queries let exceptions reach the caller, while the product query and the order method log them
' and return a result.
Imports BrireTix.NServices.NCommon
Imports BrireTix.NHelpers
Imports BRIGHT_Framework_Lib_Log.NLog
Imports System.Globalization

Namespace NServices.NMinLnv
    ''' <summary>
    ''' Wraps the generated NServices.InfoVerstrekkingV3 proxy through ServiceReference, overriding
    ''' initialisation, URL handling, availability and connection creation.
    ''' </summary>
    Public Class InfoVerstrekkingV3
        Inherits ServiceReference(Of NServices.InfoVerstrekkingV3)

#Region "Fields - Private/Protected"
        ''' <summary>
        ''' Copy of the configured URL; mInit derives the reference service URL from it, so mSetUrl
        ''' must be called before mInit or the Replace call fails on Nothing.
        ''' </summary>
        Private _url As String
        ''' <summary>
        ''' Read by mGetConnection on every request and passed to the reference service in mInit.
        ''' </summary>
        Private _token As String
        ''' <summary>
        ''' Default holder relation number put into every request; address queries use it only when
        ''' no relation number is passed.
        ''' </summary>
        Private _relationNumber As String
        ''' <summary>
        ''' Stored together with the relation number by mSetRelation.
        ''' </summary>
        Private _ubnNumber As String
#End Region

#Region "Methods - Public"

        ''' <summary>
        ''' Registers a ReferentieV3 instance as code list loader, runs the base initialisation,
        ''' then points that instance at the reference endpoint with the same token and initialises
        ''' it.
        ''' </summary>
        Public Overrides Sub mInit()

            ' Init reference service
            Dim vReferentieService As New NMinLnv.ReferentieV3
            ' Registered before MyBase.mInit so the loader is already in place when the base
            ' initialisation runs.
            mSetCodelistLoader(vReferentieService)

            MyBase.mInit()

            ' Init reference service with refrence url, token
            vReferentieService.mSetUrl(_url.Replace("InfoverstrekkingV3", "ReferentieV3"))
            vReferentieService.mSetToken(_token)
            ' Initialised only after URL and token are set, because both are read from this
            ' class's fields.
            vReferentieService.mInit()
        End Sub

        ''' <summary>
        ''' Set token
        ''' </summary>
        ''' <param name="iToken">Value</param>
        Public Sub mSetToken(ByVal iToken As String)
            ' Only stored here; mGetConnection applies it to the proxy on each call, so a new
            ' token takes effect on the next request.
            _token = iToken
        End Sub

        ''' <summary>
        ''' Set url to init of service
        ''' </summary>
        ''' <param name="iUrl">Value</param>
        ''' <remarks>Backup of url (necesary in different webreferences)</remarks>
        Public Overrides Sub mSetUrl(ByVal iUrl As String)
            ' The base keeps the URL for its connection, and the local copy serves mInit's URL
            ' derivation.
            MyBase.mSetUrl(iUrl)
            _url = iUrl
        End Sub


        ''' <summary>
        ''' Values are stored without validation and become the defaults for every later request of
        ''' this instance.
        ''' </summary>
        Public Overridable Sub mSetRelation(ByVal iRelationNumber As String, ByVal iUbnNumber As String)
            _relationNumber = iRelationNumber
            _ubnNumber = iUbnNumber
        End Sub

        ''' <summary>
        ''' Returns the raw service response without mapping; mIsAvailable uses it as a probe call.
        ''' </summary>
        Public Overridable Function mGetAddress(ByVal iRelationNumber As String) As ref.nl.minlnv.infoverstrekking.v3.raadpOntvangstAdressenResponseType
            Dim vService As NServices.InfoVerstrekkingV3 = mGetConnection()
            Dim vRequest As New ref.nl.minlnv.infoverstrekking.v3.raadpOntvangstAdressenRequestType
            ' The request ID is the local time in the current culture's default format, so two
            ' requests within the same second share an ID.
            vRequest.requestID = Now.ToString
            ' Null and empty both fall back to the relation number set through mSetRelation.
            If Not String.IsNullOrEmpty(iRelationNumber) Then
                vRequest.selRelatienummerHouder = iRelationNumber
            Else
                vRequest.selRelatienummerHouder = _relationNumber
            End If

            ' No Try block, so service and connection exceptions reach the caller.
            Return vService.raadplegenOntvangstadressen(vRequest)
        End Function


        ''' <summary>
        ''' Get delivery address
        ''' </summary>
        ''' <param name="iRelationNumber">Relation delivery address (Option)</param>
        ''' <returns>List(of DeliveryAddress)</returns>
        Public Overridable Function mGetDeliveryAddresses(Optional ByVal iRelationNumber As String = Nothing) As List(Of NModels.DeliveryAddress)
            ' Stays Nothing when the response holds no addresses, so callers must handle Nothing
            ' rather than an empty list.
            Dim vReturn As List(Of NModels.DeliveryAddress) = Nothing

            Dim vService As NServices.InfoVerstrekkingV3 = mGetConnection()
            Dim vRequest As New ref.nl.minlnv.infoverstrekking.v3.raadpOntvangstAdressenRequestType
            vRequest.requestID = Now.ToString
            If Not String.IsNullOrEmpty(iRelationNumber) Then
                vRequest.selRelatienummerHouder = iRelationNumber
            Else
                vRequest.selRelatienummerHouder = _relationNumber
            End If

            ' Service exceptions are not caught here and reach the caller.
            Dim vResponse As ref.nl.minlnv.infoverstrekking.v3.raadpOntvangstAdressenResponseType = vService.raadplegenOntvangstadressen(vRequest)
            If Not vResponse.ontvangstAdres Is Nothing Then
                ' An empty, non-null array leaves vReturn Nothing, but the loop below then runs
                ' zero times, so Add is never called on Nothing.
                If vResponse.ontvangstAdres.Count > 0 Then
                    vReturn = New List(Of NModels.DeliveryAddress)
                End If

                ' Add delivery address objects
                For Each vDeliveryAddress As ref.nl.minlnv.infoverstrekking.v3.ontvangstAdresType In vResponse.ontvangstAdres
                    Dim vDeliveryAddressObject As New NModels.DeliveryAddress
                    ' Object to list
                    vDeliveryAddressObject.pRelationNumber = vDeliveryAddress.relatienummer
                    vDeliveryAddressObject.pAddressDescription = vDeliveryAddress.adresOmschrijving
                    vDeliveryAddressObject.pZipcode = vDeliveryAddress.postCode
                    vDeliveryAddressObject.pCity = vDeliveryAddress.woonplaats
                    ' The service's address type code is translated into EAddressType, while the
                    ' other fields are copied as plain strings.
                    vDeliveryAddressObject.pAddressType = mGetCode(Of NEnums.EAddressType)(vDeliveryAddress.adresType)
                    vReturn.Add(vDeliveryAddressObject)
                Next
            End If

            Return vReturn
        End Function

        ''' <summary>
        ''' Optional filters use sentinels: an unset Date is Nothing (DateTime.MinValue) and an
        ''' unset product is -1, so each filter is sent only when a real value was given; an
        ''' explicit MinValue is treated as unset too.
        ''' </summary>
        Public Overridable Function mGetOrderInfoProduct(Optional ByVal iFromDate As Date = Nothing, Optional ByVal iUntilDate As Date = Nothing, Optional ByVal iInfoProduct As NEnums.EInfoProduct = -1) As List(Of NModels.OrderInfoProduct)
            Dim vReturn As List(Of NModels.OrderInfoProduct) = Nothing

            Dim vService As NServices.InfoVerstrekkingV3 = mGetConnection()
            Dim vRequest As New ref.nl.minlnv.infoverstrekking.v3.raadpAanvInfoProdRequestType
            vRequest.requestID = Now.ToString
            ' Always uses the stored relation number, because this method takes no relation
            ' parameter.
            vRequest.relatienummerHouder = _relationNumber

            ' Comparing a Date with Nothing compares it with DateTime.MinValue, the default of an
            ' omitted optional Date.
            If iFromDate <> Nothing Then
                ' The service expects day-month-year with dashes and two-digit day and month, the
                ' same layout that mConvertDateTime parses back.
                vRequest.selDatumIngangAanvInfoProd = String.Format("{0:dd-MM-yyyy}", iFromDate)
            End If
            If iUntilDate <> Nothing Then
                vRequest.selDatumEindeAanvInfoProd = String.Format("{0:dd-MM-yyyy}", iUntilDate)
            End If
            If iInfoProduct <> -1 Then
                ' The filter is sent as the enum member's name, not its numeric value.
                vRequest.selInformatieproductCode = NHelpers.Enum.mGetName(Of NEnums.EInfoProduct)(iInfoProduct)
            End If

            Dim vResponse As ref.nl.minlnv.infoverstrekking.v3.raadpAanvInfoProdResponseType = vService.raadplegenAanvraagInformatieproduct(vRequest)
            If Not vResponse.raadpAanvInfoProd Is Nothing Then
                If vResponse.raadpAanvInfoProd.Count > 0 Then
                    vReturn = New List(Of NModels.OrderInfoProduct)
                End If

                For Each vRaadpAanvInfo As ref.nl.minlnv.infoverstrekking.v3.raadpAanvInfoProdType In vResponse.raadpAanvInfoProd
                    Dim vOrderInfoMinLnvObject As New NModels.OrderInfoProduct
                    ' An empty request number maps to 0, and a non-numeric one makes Long.Parse
                    ' throw, which ends the whole call with the exception.
                    vOrderInfoMinLnvObject.pRequestNumber = If(Not String.IsNullOrEmpty(vRaadpAanvInfo.aanvraagnummer), Long.Parse(vRaadpAanvInfo.aanvraagnummer), 0)
                    vOrderInfoMinLnvObject.pInfoProduct = mGetCode(Of NEnums.EInfoProduct)(vRaadpAanvInfo.informatieproductCode)
                    ' Each date string may yield Nothing; see mConvertDateTime for the length
                    ' rules.
                    vOrderInfoMinLnvObject.pRequestDate = mConvertDateTime(vRaadpAanvInfo.datumAanvraag)
                    vOrderInfoMinLnvObject.pFromDate = mConvertDateTime(vRaadpAanvInfo.datumIngangAanvInfoProd)
                    vOrderInfoMinLnvObject.pUntilDate = mConvertDateTime(vRaadpAanvInfo.datumEindeAanvInfoProd)
                    vOrderInfoMinLnvObject.pAddress = vRaadpAanvInfo.adres
                    vOrderInfoMinLnvObject.pZipcode = vRaadpAanvInfo.postCode
                    vOrderInfoMinLnvObject.pCity = vRaadpAanvInfo.plaatsnaam
                    vOrderInfoMinLnvObject.pMailAddress = vRaadpAanvInfo.emailAdres
                    vOrderInfoMinLnvObject.pMailAddress2 = vRaadpAanvInfo.emailAdres2
                    vOrderInfoMinLnvObject.pMailAddress3 = vRaadpAanvInfo.emailAdres3
                    vOrderInfoMinLnvObject.pProductDescription = vRaadpAanvInfo.productOmschrijving
                    vOrderInfoMinLnvObject.pMedium = mGetCode(Of NEnums.EMedium)(vRaadpAanvInfo.codeMedium)
                    vOrderInfoMinLnvObject.pShippingMethod = mGetCode(Of NEnums.EShippingMethod)(vRaadpAanvInfo.codeWijzeVerzending)
                    vOrderInfoMinLnvObject.pFrequency = mGetCode(Of NEnums.EFrequenty)(vRaadpAanvInfo.codeFrequentie)
                    vOrderInfoMinLnvObject.pStateOrder = mGetCode(Of NEnums.EStateOrder)(vRaadpAanvInfo.codeStatus)
                    vReturn.Add(vOrderInfoMinLnvObject)
                Next
            End If

            Return vReturn
        End Function

        ''' <summary>
        ''' Returns Nothing when the service lists no products or the call fails before the list
        ''' exists; a failure inside the loop returns the items mapped so far.
        ''' </summary>
        Public Overridable Function mRequestInformationProduct() As List(Of NModels.DomainItem)
            Dim vReturn As List(Of NModels.DomainItem) = Nothing

            Try
                Dim vRaadpInfoProdRequest As New ref.nl.minlnv.infoverstrekking.v3.raadpInfoProdRequestType
                vRaadpInfoProdRequest.requestID = Date.Now.ToString
                vRaadpInfoProdRequest.relatienummerHouder = _relationNumber

                Dim vService As NServices.InfoVerstrekkingV3 = mGetConnection()
                Dim vRaadpInfoProdResponse As ref.nl.minlnv.infoverstrekking.v3.raadpInfoProdResponseType = vService.raadplegenInformatieproduct(vRaadpInfoProdRequest)
                ' A Nothing array throws here and lands in the Catch, so the method then returns
                ' Nothing.
                If vRaadpInfoProdResponse.raadpInfoProd.Count > 0 Then
                    vReturn = New List(Of NModels.DomainItem)
                End If
                For Each vRaadpInfoProd As ref.nl.minlnv.infoverstrekking.v3.raadpInfoProdType In vRaadpInfoProdResponse.raadpInfoProd
                    ' Added to a List(Of DomainItem), so InformationProduct must derive from
                    ' DomainItem.
                    Dim vInformationProduct As New NModels.InformationProduct
                    vInformationProduct.pCode = vRaadpInfoProd.codeProduct
                    vInformationProduct.pDescription = vRaadpInfoProd.productOmschrijving
                    ' Period and animal group are not supplied by this service and are cleared
                    ' explicitly.
                    vInformationProduct.pFromDateTime = Nothing
                    vInformationProduct.pUntilDateTime = Nothing
                    vInformationProduct.pAnimalGroup = Nothing
                    ' Each code is translated only when present, and a missing code leaves the
                    ' property at its default.
                    If Not vRaadpInfoProd.codeProduct Is Nothing Then
                        vInformationProduct.pBrightCode = mGetCode(Of NEnums.EInfoProduct)(vRaadpInfoProd.codeProduct)
                    End If
                    If Not vRaadpInfoProd.codeMedium Is Nothing Then
                        vInformationProduct.pMedium = mGetCode(Of NEnums.EMedium)(vRaadpInfoProd.codeMedium)
                    End If
                    If Not vRaadpInfoProd.codeWijzeVerzending Is Nothing Then
                        vInformationProduct.pShippingMethod = mGetCode(Of NEnums.EShippingMethod)(vRaadpInfoProd.codeWijzeVerzending)
                    End If
                    If Not vRaadpInfoProd.voorgeschrevenFrequentie Is Nothing Then
                        vInformationProduct.pProposedFrequenty = mGetCode(Of NEnums.EFrequenty)(vRaadpInfoProd.voorgeschrevenFrequentie)
                    End If
                    vReturn.Add(vInformationProduct)
                Next
            Catch ex As Exception
                ' Logged and swallowed, so callers see only a Nothing or partial result.
                mLog(ex)
            End Try

            Return vReturn
        End Function

        ''' <summary>
        ''' Order animal tag reorder (v3/12004)
        ''' </summary>
        ''' <param name="iMailAddress">Mail address</param>
        ''' <param name="iAddressType">Address type to send new tag (Frontoffice/Backoffice)</param>
        ''' <param name="iRelationNumberAddress">Relationnumber address type when differend from default</param>
        ''' <param name="iAnimalGroup">Animal group</param>
        ''' <param name="iTagTypeCode">Tag type (Code)</param>
        ''' <param name="iTagCountry">Tag land</param>
        ''' <param name="iTagNumber">Tag number (9 digid)</param>
        ''' <param name="iDateFrom">Date from date</param>
        ''' <param name="iDateUntil">Date until date</param>
        ''' <returns>OrderResponse</returns>
        Public Overridable Function mOrderInformationProductAnimalTagReorder(ByVal iMailAddress As String,
                                                                   ByVal iAddressType As NEnums.EAddressType,
                                                                   ByVal iRelationNumberAddress As Nullable(Of Long),
                                                                   ByVal iAnimalGroup As NEnums.EAnimalGroup,
                                                                   ByVal iTagTypeCode As String,
                                                                   ByVal iTagCountry As NEnums.ECountry,
                                                                   ByVal iTagNumber As String,
                                                                   ByVal iDateFrom As Date,
                                                                   ByVal iDateUntil As Date) As NModels.OrderResponse
            ' Created before the Try so the method always returns an OrderResponse, and failures
            ' are reported through pState and pException instead of being thrown.
            Dim vReturn As New NModels.OrderResponse
            Try
                Dim vVastlAanvInfoProdRequest As New ref.nl.minlnv.infoverstrekking.v3.vastlAanvInfoProdRequestType
                vVastlAanvInfoProdRequest.requestID = Now.ToString
                vVastlAanvInfoProdRequest.relatienummerHouder = _relationNumber
                ' Action V, product MRKHER and frequency EM are fixed for this order type and sent
                ' as enum names.
                vVastlAanvInfoProdRequest.actie = NHelpers.Enum.mGetName(Of NEnums.EAction)(NEnums.EAction.V)
                vVastlAanvInfoProdRequest.codeProduct = NHelpers.Enum.mGetName(Of NEnums.EInfoProduct)(NEnums.EInfoProduct.MRKHER)
                ' Both dates are required and sent as dd-MM-yyyy text.
                vVastlAanvInfoProdRequest.datumIngang = String.Format("{0:dd-MM-yyyy}", iDateFrom)
                vVastlAanvInfoProdRequest.datumEinde = String.Format("{0:dd-MM-yyyy}", iDateUntil)
                vVastlAanvInfoProdRequest.emailAdres = iMailAddress
                vVastlAanvInfoProdRequest.codeFrequentie = NHelpers.Enum.mGetName(Of NEnums.EFrequenty)(NEnums.EFrequenty.EM)
                ' The address type enum is assigned directly to the request field rather than
                ' converted to a name.
                vVastlAanvInfoProdRequest.typeAdres = iAddressType
                ' Without an explicit addressee relation number, the order is addressed to the
                ' stored holder relation number.
                vVastlAanvInfoProdRequest.relatienrGeadresseerde = If(iRelationNumberAddress Is Nothing, _relationNumber, iRelationNumberAddress.ToString)

                ' Parameters
                ReDim vVastlAanvInfoProdRequest.infoProdParametersRequest(3)
                ' ReDim with upper bound 3 creates four slots (0 to 3), and each one is filled
                ' below with a fixed parameter code and its caller-supplied value.
                vVastlAanvInfoProdRequest.infoProdParametersRequest(0) = New ref.nl.minlnv.infoverstrekking.v3.infoProdParametersRequestType
                vVastlAanvInfoProdRequest.infoProdParametersRequest(0).parameterCode = "IRD_CODE_DIERSOORT"
                vVastlAanvInfoProdRequest.infoProdParametersRequest(0).parameterWaarde = iAnimalGroup
                vVastlAanvInfoProdRequest.infoProdParametersRequest(1) = New ref.nl.minlnv.infoverstrekking.v3.infoProdParametersRequestType
                vVastlAanvInfoProdRequest.infoProdParametersRequest(1).parameterCode = "MTE_CODE"
                vVastlAanvInfoProdRequest.infoProdParametersRequest(1).parameterWaarde = iTagTypeCode
                vVastlAanvInfoProdRequest.infoProdParametersRequest(2) = New ref.nl.minlnv.infoverstrekking.v3.infoProdParametersRequestType
                vVastlAanvInfoProdRequest.infoProdParametersRequest(2).parameterCode = "ELD_CODE"
                ' The tag country goes out as the enum member name, unlike the animal group, which
                ' is assigned as the enum value.
                vVastlAanvInfoProdRequest.infoProdParametersRequest(2).parameterWaarde = NHelpers.Enum.mGetName(Of NEnums.ECountry)(iTagCountry)
                vVastlAanvInfoProdRequest.infoProdParametersRequest(3) = New ref.nl.minlnv.infoverstrekking.v3.infoProdParametersRequestType
                vVastlAanvInfoProdRequest.infoProdParametersRequest(3).parameterCode = "MRK_LEVENSNR"
                vVastlAanvInfoProdRequest.infoProdParametersRequest(3).parameterWaarde = iTagNumber


                Dim vService As NServices.InfoVerstrekkingV3 = mGetConnection()
                Dim vVastlAanvInfoProdResponse As ref.nl.minlnv.infoverstrekking.v3.vastlAanvInfoProdResponseType = vService.vastleggenAanvraagInformatieproduct(vVastlAanvInfoProdRequest)
                ' A Nothing processing result makes mGetProcessingResult throw, which the Catch
                ' turns into state Mislukt.
                vReturn.pProcessingResult = mGetProcessingResult(vVastlAanvInfoProdResponse.verwerkingsresultaat)
                ' On success, request and order numbers are parsed only when present; a
                ' non-numeric value throws inside the Try, so the order is then reported as
                ' Mislukt with the exception attached.
                If vReturn.pProcessingResult.pSuccesIndicator.pEnum = NEnums.EYesNo.Yes Then
                    ' Response status: GELUKT
                    If Not String.IsNullOrEmpty(vVastlAanvInfoProdResponse.aanvraagnummer) Then
                        vReturn.pRequestNumber = Long.Parse(vVastlAanvInfoProdResponse.aanvraagnummer)
                    End If
                    If Not String.IsNullOrEmpty(vVastlAanvInfoProdResponse.orderVolgnummer) Then
                        vReturn.pOrderSerialNumber = Long.Parse(vVastlAanvInfoProdResponse.orderVolgnummer)
                    End If
                    vReturn.pState = mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.Succesvol)
                End If
                ' An indicator that is neither Yes nor No leaves pState unset.
                If vReturn.pProcessingResult.pSuccesIndicator.pEnum = NEnums.EYesNo.No Then
                    ' Response status: MISLUKT
                    vReturn.pState = mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.Mislukt)
                End If
                ' Response parameters
                If Not vVastlAanvInfoProdResponse.infoProdParametersResponse Is Nothing Then
                    ' pParameters is assigned only for a non-empty array; otherwise it keeps
                    ' whatever default OrderResponse gives it.
                    If vVastlAanvInfoProdResponse.infoProdParametersResponse.Count > 0 Then
                        Dim vParameterList As New List(Of NModels.OrderResponseParameter)
                        For Each vParameter As ref.nl.minlnv.infoverstrekking.v3.infoProdParametersResponseType In vVastlAanvInfoProdResponse.infoProdParametersResponse
                            Dim vParameterObject As New NModels.OrderResponseParameter
                            vParameterObject.pCode = vParameter.parameterCode
                            vParameterObject.pValue = vParameter.parameterWaarde
                            vParameterObject.pErrorCode = vParameter.parmFoutcode
                            vParameterObject.pErrorMessage = vParameter.parmFoutmelding
                            vParameterObject.pErrorIndicatorType = mGetCode(Of NEnums.EErrorType)(vParameter.parmSoortFoutIndicator)
                            vParameterObject.pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(vParameter.parmSuccesIndicator)
                            vParameterList.Add(vParameterObject)
                        Next
                        ' Each parameter keeps its own error and success fields, so a successful
                        ' overall result can still carry per-parameter errors.
                        vReturn.pParameters = vParameterList.ToArray()
                    End If
                End If
                ' Response remarks
                If Not vVastlAanvInfoProdResponse.opmerkingen Is Nothing Then
                    If vVastlAanvInfoProdResponse.opmerkingen.Count > 0 Then
                        Dim vRemarkList As New List(Of NModels.OrderResponseRemark)
                        For Each vRemark As ref.nl.minlnv.infoverstrekking.v3.opmerkingenType In vVastlAanvInfoProdResponse.opmerkingen
                            Dim vRemarkObject As New NModels.OrderResponseRemark
                            ' Remark type goes through mGetCode, while code and text are copied
                            ' unchanged; pRemarks is set only when remarks exist.
                            vRemarkObject.pRemarkType = mGetCode(Of NEnums.ERemarkType)(vRemark.soortOpmerking)
                            vRemarkObject.pRemarkCode = vRemark.codeOpmerking
                            vRemarkObject.pDescription = vRemark.tekstOpmerking
                            vRemarkList.Add(vRemarkObject)
                        Next
                        vReturn.pRemarks = vRemarkList.ToArray()
                    End If
                End If
            Catch ex As Exception
                ' Exceptions from building the request, the call or the mapping all end here.
                mLog(ex)

                ' The state is overwritten to Mislukt even if the success branch already set
                ' Succesvol before a later step failed.
                vReturn.pState = mGetCode(Of NCommon.NEnums.EResponseState)(NCommon.NEnums.EResponseState.Mislukt)
                vReturn.pException = ex
            End Try

            Return vReturn
        End Function
#End Region

#Region "Methods - Overridables/Overloads"
        ''' <summary>
        ''' Chek is service available
        ''' </summary>
        ''' <returns>True: available</returns>
        Public Overrides Function mIsAvailable() As Boolean
            ' Returns True only when the probe call completes and returns a non-Nothing response;
            ' any exception yields False.
            Dim vReturn As Boolean = False

            Try
                ' Probes with a fixed relation number through mGetAddress, so the URL and token
                ' used are the current configuration.
                Dim vResult As ref.nl.minlnv.infoverstrekking.v3.raadpOntvangstAdressenResponseType = mGetAddress("202128285")

                ' Only a Nothing response counts as unavailable; the response content is not
                ' inspected.
                If vResult Is Nothing Then
                    Throw New Exception("Service response invalid")
                End If

                vReturn = True
            Catch ex As Exception

            End Try

            Return vReturn
        End Function
#End Region

#Region "Methods - Protected"

        ''' <summary>
        ''' Takes the proxy from the base and applies the current token each time, so every request
        ''' carries the latest value set through mSetToken.
        ''' </summary>
        Protected Overrides Function mGetConnection() As NServices.InfoVerstrekkingV3
            Dim vReturn As NServices.InfoVerstrekkingV3 = MyBase.mGetConnection()
            vReturn.mSetToken(_token)
            Return vReturn
        End Function

        ''' <summary>
        ''' Returns Nothing for a Nothing or shorter-than-10-character input; exactly 10 characters
        ''' are parsed as dd-MM-yyyy, and anything longer as dd-MM-yyyy HH:mm:ss (19 characters), so
        ''' lengths 11 to 18 or a mismatching layout make ParseExact throw a FormatException.
        ''' </summary>
        Protected Overridable Function mConvertDateTime(ByVal iStrDateTime As String) As Nullable(Of DateTime)
            Dim vReturn As Nullable(Of DateTime)

            vReturn = Nothing

            If Not iStrDateTime Is Nothing Then
                If iStrDateTime.Length = 10 Then
                    vReturn = DateTime.ParseExact(iStrDateTime, "dd-MM-yyyy", CultureInfo.CurrentCulture.DateTimeFormat)
                End If
                ' Checked separately from the length-10 case; the two conditions cannot both hold,
                ' so at most one parse runs.
                If iStrDateTime.Length > 10 Then
                    vReturn = DateTime.ParseExact(iStrDateTime, "dd-MM-yyyy HH:mm:ss", CultureInfo.CurrentCulture.DateTimeFormat)
                End If
            End If

            Return vReturn
        End Function

#End Region

#Region "Methods - Private"
        ''' <summary>
        ''' Maps the service's processing result, translating the error type and success indicator
        ''' through mGetCode; callers compare pSuccesIndicator.pEnum against EYesNo, and a Nothing
        ''' argument throws.
        ''' </summary>
        Private Function mGetProcessingResult(ByVal iVerwerkingsresultaat As ref.nl.minlnv.infoverstrekking.v3.verwerkingsresultaatType) As NModels.ProcessingResult
            Return New NModels.ProcessingResult With {
                .pErrorCode = iVerwerkingsresultaat.foutcode,
                .pErrorMessage = iVerwerkingsresultaat.foutmelding,
                .pErrorIndicatorType = mGetCode(Of NEnums.EErrorType)(iVerwerkingsresultaat.soortFoutIndicator),
                .pSuccesIndicator = mGetCode(Of NEnums.EYesNo)(iVerwerkingsresultaat.succesIndicator)
            }
        End Function
#End Region


    End Class
End Namespace
