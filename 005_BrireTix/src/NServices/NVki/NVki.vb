' Looks up an animal's VKI status through per-species SOAP clients and through the CRV food chain
' service. Service keeps a URL per client type plus shared credentials, builds each client on
' first use and caches it by type, then routes cattle, sheep and goat requests to InfoRund,
' InfoSchaap and InfoGeit. VkiCrv, built only for .NET Framework, sends one
' getFoodChainInfoAvailable request per tag and maps the reply status and chain fields onto a
' VkiStatus. State changes of the attached TraceExtension surface as the service's own StateChange
' event.
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NExtensions
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NDataSources
Imports BrireTix.NServices.NVki.NEnums
Imports BrireTix.NServices.NVki.NInterfaces
Imports BrireTix.NServices.NVki.NModels
Imports BrireTix.ref.nl

Imports System.Collections.Generic
Imports System.Globalization

Namespace NServices.NVki
#Region "CUSTOMER SPECIFIC IMPLEMENTATION"
#Region "SERVICE FOR OTHER SERVICES"
#Region "SERVICE"
    Public Class Service
        Implements IService, ITracable

        ''' <summary>
        ''' Maps client type to URL; mGetService builds a client only for types present here.
        ''' </summary>
        Private _urls As IDictionary(Of Type, String)
        Private _username As String : Private _password As String : Private _relationNumber As String : Private _ubnNumber As String

        ''' <summary>
        ''' Clients cached by type and filled lazily; whatever mGetService returned is stored, even
        ''' Nothing, and an entry is never replaced, so URLs or credentials set after the first call
        ''' for a type don't reach that client.
        ''' </summary>
        Private _services As IDictionary(Of Type, Object) = New Dictionary(Of Type, Object)

        ''' <summary>
        ''' Declared WithEvents, so assigning pTraceExtension moves the StateChange handler to the
        ''' new instance.
        ''' </summary>
        Private WithEvents _traceExtension As TraceExtension
        Public Event StateChange As ITracable.StateChangeEventHandler Implements ITracable.StateChange

        ''' <summary>Create a new service instance.</summary>
        Public Sub New()
            _urls = New Dictionary(Of Type, String)
        End Sub

        ''' <summary>
        ''' Re-raises the trace extension's state change with this service as sender, so listeners
        ''' see the service rather than the extension.
        ''' </summary>
        Private Sub hOnStateChange(ByVal iSender As Object, ByVal iEventArgs As EventArgs) Handles _traceExtension.StateChange
            RaiseEvent StateChange(Me, iEventArgs)
        End Sub

#Region "CONNECTION"
        ''' <summary>
        ''' Nothing to prepare here; clients are built and initialised per type when first needed.
        ''' </summary>
        Public Overridable Sub mInit() Implements IService.mInit
        End Sub

        ''' <summary>Authenticate to the service.</summary>
        Public Overridable Sub mSetAuthentication(ByVal iUsername As String, ByVal iPassword As String) Implements IService.mSetAuthentication
            ' Only stored; mGetService hands them to each client it builds afterwards.
            _username = iUsername
            _password = iPassword
        End Sub

        ''' <summary>Sets a service url.</summary>
        Public Overridable Sub mSetUrl(Of TService As ISkvInfo)(ByVal iUrl As String)
            ' Adds or overwrites, so the last URL set for a type wins.
            If Not _urls.ContainsKey(GetType(TService)) Then
                _urls.Add(GetType(TService), iUrl)
            Else
                _urls(GetType(TService)) = iUrl
            End If
        End Sub
#End Region

#Region "VKI"
        ''' <summary>
        ''' Routes by animal group to the matching client; any group other than cattle, sheep or
        ''' goat returns Nothing without a call.
        ''' </summary>
        Public Overridable Function mGetVki(ByVal iAnimalType As EAnimalGroup, ByVal iAnimalTagCountry As ECountry, ByVal iAnimalTagNumber As String) As VkiStatus
            Dim vStatus As VkiStatus = Nothing

            Select Case iAnimalType
                Case EAnimalGroup.CATTLE
                    vStatus = mGetVkiSkvInfo(Of InfoRund)(iAnimalTagCountry, iAnimalTagNumber)
                Case EAnimalGroup.SHEEP
                    vStatus = mGetVkiSkvInfo(Of InfoSchaap)(iAnimalTagCountry, iAnimalTagNumber)
                Case EAnimalGroup.GOAT
                    vStatus = mGetVkiSkvInfo(Of InfoGeit)(iAnimalTagCountry, iAnimalTagNumber)
            End Select
            Return vStatus
        End Function

        Public Overridable Function mIsAvailable() As Boolean Implements IService.mIsAvailable
            Dim vResult As Boolean = False

            Try
                ' Checks stop at the first unavailable group; that exception and any thrown by the
                ' checks themselves are caught, so the result is False rather than an error, and
                ' only all three available gives True.
                If Not mIsAvailable(EAnimalGroup.CATTLE) Then Throw New Exception("Service 'cattle' unavailable")
                If Not mIsAvailable(EAnimalGroup.GOAT) Then Throw New Exception("Service 'goat' unavailable")
                If Not mIsAvailable(EAnimalGroup.SHEEP) Then Throw New Exception("Service 'sheep' unavailable")
                vResult = True
            Catch ex As Exception

            End Try
            Return vResult
        End Function

        Public Overridable Function mIsAvailable(ByVal iAnimalType As EAnimalGroup) As Boolean
            Dim vIsAvailable As Boolean = False

            Select Case iAnimalType
                Case EAnimalGroup.CATTLE
                    vIsAvailable = mIsAvailable(Of InfoRund)()
                Case EAnimalGroup.SHEEP
                    vIsAvailable = mIsAvailable(Of InfoSchaap)()
                Case EAnimalGroup.GOAT
                    vIsAvailable = mIsAvailable(Of InfoGeit)()
            End Select
            Return vIsAvailable
        End Function

        Protected Overridable Function mGetService(Of TService As {New, ISkvInfo})() As ISkvInfo
            Dim vSOAPClient As TService = Nothing

            ' Without a registered URL no client is built and Nothing is returned.
            If _urls.ContainsKey(GetType(TService)) Then
                vSOAPClient = Activator.CreateInstance(Of TService)
                ' URL and credentials go into the fresh TService before mInit is called.
                vSOAPClient.mSetUrl(_urls(GetType(TService)))
                vSOAPClient.mSetAuthentication(_username, _password)
                vSOAPClient.mInit()
            End If
            Return vSOAPClient
        End Function

        Private Function mGetVkiSkvInfo(Of TSkvInfo As {New, ISkvInfo})(ByVal iAnimalTagCountry As ECountry, ByVal iAnimalTagNumber As String) As VkiStatus
            If Not _services.ContainsKey(GetType(TSkvInfo)) Then
                _services(GetType(TSkvInfo)) = mGetService(Of TSkvInfo)()
            End If
            Dim vSkvInfo As ISkvInfo = CType(_services(GetType(TSkvInfo)), ISkvInfo)

            ' mInit runs on the cached client before every lookup, not only once after it is
            ' built.
            vSkvInfo.mInit()
            Return vSkvInfo.mGetVki(iAnimalTagCountry, iAnimalTagNumber)
        End Function
        Private Function mIsAvailable(Of TSkvInfo As {New, ISkvInfo})() As Boolean
            If Not _services.ContainsKey(GetType(TSkvInfo)) Then
                _services(GetType(TSkvInfo)) = mGetService(Of TSkvInfo)()
            End If
            Dim vSkvInfo As ISkvInfo = CType(_services(GetType(TSkvInfo)), ISkvInfo)

            ' As with lookups, the cached client is initialised again before each availability
            ' check.
            vSkvInfo.mInit()
            Return vSkvInfo.mIsAvailable
        End Function
#End Region
        Public Property pTraceExtension As TraceExtension Implements ITracable.pTraceExtension
            Get
                Return _traceExtension
            End Get
            Set(ByVal iValue As TraceExtension)
                _traceExtension = iValue
            End Set
        End Property
    End Class
#End Region
#End Region
#End Region

#Region "PLATFORM SPECIFIC IMPLEMENTATION"
#Region ".NET FRAMEWORK"
#If NETFRAMEWORK Then
    Partial Public Class VkiCrv
        Inherits ServiceReference(Of NServices.VkiCrvClient)


#Region "CONNECTION"
        ''' <summary>
        ''' User type sent in every request's context; "C" until mSetUserType changes it.
        ''' </summary>
        Private _userType As String = "C"
        ''' <summary>
        ''' Customer code and type are sent as the request's customer participant; both stay Nothing
        ''' until mSetCustomer is called.
        ''' </summary>
        Private _customerCode As String
        Private _customerType As String

        Public Overrides Function mIsAvailable() As Boolean
            Dim vIsAvailable As Boolean = False
            Try
                ' Probes with a fixed NL tag; only a reply mapped to state OK counts as available,
                ' so not-found, failed and any exception all count as unavailable.
                Dim vResult As VkiStatus = mGetVki(ECountry.NL, "123456782")

                vIsAvailable = If(vResult.pState.pHasValue AndAlso vResult.pState.pEnum.HasValue, vResult.pState.pEnum.Value = EResponseState.OK, False)
            Catch ex As Exception
            End Try
            Return vIsAvailable
        End Function

        Public Overridable Sub mSetCustomer(ByVal iCode As String, ByVal iType As String)
            _customerCode = iCode
            _customerType = iType
        End Sub

        Public Overridable Sub mSetUserType(ByVal iUserType As String)
            _userType = iUserType
        End Sub
#End Region

#Region "VKI"
        Public Overridable Function mGetVki(ByVal iAnimalTagCountry As ECountry, ByVal iAnimalTagNumber As String) As VkiStatus
            Dim vResult As VkiStatus = Nothing
            Dim vConnection = mGetConnection()

            ' The tag is sent as the country's enum name, a space, then the number.
            Dim vAnimalTagNumber As String = String.Format("{0} {1}", NHelpers.[Enum].mGetName(Of ECountry)(iAnimalTagCountry), iAnimalTagNumber)
            Dim vRequest = New all4crv.getFoodChainInfoAvailableRequest()
            ' Asks for the VKI chain of exactly one animal, identified with number type "IR".
            Dim vRequestMessage = New all4crv.getFoodChainInfoAvailableRequestType() With {
                .chainType = "VKI",
                .animal = {
                    New all4crv.animalId() With {.animalNumber = vAnimalTagNumber, .animalNumberType = "IR"}
                }
            }
            ' Context carries the credentials, the user type, the customer set by mSetCustomer and
            ' a fixed organisation entry.
            Dim vContextMessage = New all4crv.contextMessage() With {
                .username = pUsername,
                .password = pPassword,
                .userType = _userType,
                .customer = New all4crv.participantId() With {.participantCode = _customerCode, .participantCodeType = _customerType},
                .contextMessageDetail = {
                    New all4crv.contextMessageDetail() With {.contextCode = "organisation", .contextValue = "crv.nl"}
                }
            }

            vRequest.contextMessage = vContextMessage
            vRequest.requestMessage = vRequestMessage

            Dim vResponse = vConnection.getFoodChainInfoAvailable(vRequest)

            ' Status "0" with at least one response message maps the first message only; a null
            ' response or message list fails these null-conditional tests and falls through.
            If String.Equals(vResponse?.serviceMessage?.serviceStatus, "0") Then
                If vResponse?.responseMessage?.Length > 0 Then
                    vResult = mProcessResult(vResponse.responseMessage.First)
                End If
            End If
            If vResult Is Nothing Then
                ' Status "303" becomes NOTFOUND with the animal marked unknown.
                If String.Equals(vResponse?.serviceMessage?.serviceStatus, "303") Then
                    vResult = New VkiStatus() With {.pSource = mGetCode(Of EVkiSource)(EVkiSource.CRV), .pState = New Codelist(Of EResponseState)(Nothing, EResponseState.NOTFOUND), .pIsKnownYN = False}
                End If
            End If
            ' Anything else, including status "0" with no messages or no response at all, becomes
            ' FAILED, so a completed call always yields a VkiStatus.
            If vResult Is Nothing Then
                vResult = New VkiStatus() With {.pSource = mGetCode(Of EVkiSource)(EVkiSource.CRV), .pState = New Codelist(Of EResponseState)(Nothing, EResponseState.FAILED)}
            End If
            Return vResult
        End Function
        Private Function mProcessResult(ByVal iAnimalChainAvailable As all4crv.animalChainValueAvailable) As VkiStatus
            Dim vResult As New VkiStatus

            vResult.pSource = mGetCode(Of EVkiSource)(EVkiSource.CRV)
            ' Only "T" marks the animal known; "F" and any other value leave it unknown.
            vResult.pIsKnownYN = iAnimalChainAvailable.chainValueAvailable.chainAvailable = "T"

            'FROM CRV DOC: 
            'chainAvailable: Indicates whether the Chain Status Information is available for the requested animal. Values ‘T’ – True, AF’ – False.The value is ‘F’ if The animal was not found by CRV ‘.
            If vResult.pIsKnownYN Then
                Dim vProvider As IFormatProvider = CultureInfo.InvariantCulture
                Dim vDateSignature As DateTime

                ' Date and time are joined with a space and parsed with the invariant culture as
                ' month-day-year and 24-hour time; if either part is empty or the text doesn't
                ' match, pDateSignature is left unset.
                If Not String.IsNullOrEmpty(iAnimalChainAvailable.chainValueAvailable.chainDate) AndAlso Not String.IsNullOrEmpty(iAnimalChainAvailable.chainValueAvailable.chainTime) AndAlso
                        DateTime.TryParseExact(String.Format("{0} {1}", iAnimalChainAvailable.chainValueAvailable.chainDate, iAnimalChainAvailable.chainValueAvailable.chainTime), "MM-dd-yyyy HH:mm:ss", vProvider, DateTimeStyles.None, vDateSignature) Then

                    vResult.pDateSignature = vDateSignature
                End If
            End If
            ' The version is copied whether or not the animal is known.
            vResult.pVersion = iAnimalChainAvailable.chainValueAvailable.chainVersion
            ' NoData needs "F", no parsed date and an empty version; the date is parsed only for
            ' "T", so an "F" reply carrying a version ends as OK, as does any value other than "T"
            ' or "F".
            If iAnimalChainAvailable.chainValueAvailable.chainAvailable = "F" AndAlso Not vResult.pDateSignature.HasValue AndAlso String.IsNullOrEmpty(vResult.pVersion) Then vResult.pState = mGetCode(Of EResponseState)(EResponseState.NoData)
            ' Every reply not set to NoData above ends as OK, unknown animals included.
            If vResult.pState Is Nothing Then vResult.pState = mGetCode(Of EResponseState)(EResponseState.OK)

            Return vResult
        End Function
#End Region
    End Class
#End If
#End Region
#End Region
End Namespace
