' Client proxy for the support service's file operation, built on SoapHttpClientProtocol. A caller
' creates Index, can change Url, and then either calls mGetFile and blocks for the reply, or calls
' BeginmGetFile followed by EndmGetFile. Both paths send a GetFile_Request in a wrapped, literal
' SOAP body and cast the first returned object to GetFile_Response.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.support
    
    ''' <summary>
    ''' XmlInclude registers General_Response and General_Request with the serializer, so values of
    ''' those types can be read and written within this proxy's messages.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="BasicHttpBinding_IIndex", [Namespace]:="http://support.dalnora.nl/webservice"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(General_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(General_Request))>  _
    Public Class Index
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Sub New()
            MyBase.New
            ' This is the default endpoint, and assigning Url afterwards redirects every later
            ' call.
            Me.Url = "http://support.dalnora.nl/webservice/Index.svc"
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://support.dalnora.nl/webservice/IIndex/mGetFile", RequestNamespace:="http://support.dalnora.nl/webservice", ResponseNamespace:="http://support.dalnora.nl/webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mGetFile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal iRequest As GetFile_Request) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> GetFile_Response
            Dim results() As Object = Me.Invoke("mGetFile", New Object() {iRequest})
            Return CType(results(0),GetFile_Response)
        End Function
        
        Public Function BeginmGetFile(ByVal iRequest As GetFile_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetFile", New Object() {iRequest}, callback, asyncState)
        End Function
        
        Public Function EndmGetFile(ByVal asyncResult As System.IAsyncResult) As GetFile_Response
            ' EndInvoke waits for the call started by BeginmGetFile and raises any fault from it,
            ' so it must receive the IAsyncResult returned by that Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetFile_Response)
        End Function
    End Class
    
End Namespace
