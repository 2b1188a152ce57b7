Namespace ref.nl.fidin.vetmessageV4

    ''' <summary>
    ''' Client proxy for the service binding, with the two operations the V4 client calls. Bare,
    ''' literal bodies with an empty SOAPAction, as in the other versions.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Web.Services.WebServiceBindingAttribute(Name:="fidinBctServiceSoap11", [Namespace]:="http://www.fidin.nl/bct/wsdl/definitions")> _
    Public Class fidinBctServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' The constructor assigns no Url, so a caller sets the endpoint before invoking either
        ''' operation.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Invoke finds this method's attributes by the name passed, so that string must equal the
        ''' method name, and results(0) holds the deserialized return value. With Bare style the
        ''' argument is itself the body element, named getProductInfoRequest in the request
        ''' namespace. The type used is the one from this namespace, which includes internalcode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)> _
        Public Function getProductInfo(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/getProductInfoRequest")> ByVal getProductInfoRequest As getProductInfoRequest) As <System.Xml.Serialization.XmlElementAttribute("getProductInfoResponse", [Namespace]:="http://www.fidin.nl/bct/getProductInfoResponse")> getProductInfoResponse
            Dim results() As Object = Me.Invoke("getProductInfo", New Object() {getProductInfoRequest})
            Return CType(results(0), getProductInfoResponse)
        End Function

        ''' <summary>
        ''' The reply is a getAllProductEANVersionsResponse wrapper element. Its product children,
        ''' in the Types namespace, become the array items, and the result is cast to that array
        ''' type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)> _
        Public Function getAllProductEANVersions(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/getAllProductEANVersionsRequest")> ByVal getAllProductEANVersionsRequest As getAllProductEANVersionsRequest) As <System.Xml.Serialization.XmlArrayAttribute("getAllProductEANVersionsResponse", [Namespace]:="http://www.fidin.nl/bct/getAllProductEANVersionsResponse"), System.Xml.Serialization.XmlArrayItemAttribute("product", [Namespace]:="http://www.fidin.nl/bct/Types", IsNullable:=False)> productEanVersionType()
            Dim results() As Object = Me.Invoke("getAllProductEANVersions", New Object() {getAllProductEANVersionsRequest})
            Return CType(results(0), productEanVersionType())
        End Function
    End Class
End Namespace
