' Base for SOAP clients that answer VKI queries behind ISkvInfo: initialisation, URL and timeout
' go straight to the WebService base, while credentials are kept here for subclasses to put into
' their own requests through pUsername and pPassword.
Imports System.Web.Services.Protocols
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NVki.NEnums
Imports BrireTix.NServices.NVki.NInterfaces
Imports BrireTix.NServices.NVki.NModels

Namespace NServices.NVki
    Public MustInherit Class SkvInfo(Of TService As {SoapHttpClientProtocol, New})
        Inherits WebService(Of TService)
        Implements ISkvInfo

        Private _username As String : Private _password As String

        ''' <summary>
        ''' Protected, so only subclasses create instances.
        ''' </summary>
        Protected Sub New()
        End Sub

        Public Overridable Function mGetVki(ByVal iAnimalTagCountry As ECountry, ByVal iAnimalTagNumber As String) As VkiStatus Implements ISkvInfo.mGetVki
            ' Returns Nothing unless a subclass overrides it; Service passes that result on
            ' unchanged.
            Return Nothing
        End Function

        Protected Overrides Function mGetConnection() As TService
            Return MyBase.mGetConnection()
        End Function

        Public Overrides Sub mInit() Implements ISkvInfo.mInit
            MyBase.mInit()
        End Sub

        Public Overrides Sub mSetUrl(ByVal iUrl As String) Implements ISkvInfo.mSetUrl
            MyBase.mSetUrl(iUrl)
        End Sub

        Public Overrides Sub mSetTimeout(ByVal iTimeout As Integer) Implements ISkvInfo.mSetTimeout
            MyBase.mSetTimeout(iTimeout)
        End Sub

        ''' <summary>
        ''' Credentials are stored here and not passed to the base; subclasses read them back
        ''' through pUsername and pPassword.
        ''' </summary>
        Public Overrides Sub mSetAuthentication(ByVal iUsername As String, ByVal iPassword As String) Implements ISkvInfo.mSetAuthentication
            _username = iUsername
            _password = iPassword
        End Sub

#Region "HELPER"
        Protected ReadOnly Property pUsername As String
            Get
                Return _username
            End Get
        End Property

        Protected ReadOnly Property pPassword As String
            Get
                Return _password
            End Get
        End Property
#End Region
    End Class
End Namespace
