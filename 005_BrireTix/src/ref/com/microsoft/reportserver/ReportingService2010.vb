Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.com.microsoft.reportserver

    '''<remarks>Report-server SOAP endpoint (ReportService2010), the two operations the callers use.</remarks>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ReportingService2010Soap", [Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public Class ReportingService2010
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' No Url is set here, so callers must assign Url, and any credentials the server needs,
        ''' before calling an operation.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListChildren", RequestNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListChildren(ByVal ItemPath As String, ByVal Recursive As Boolean) As <System.Xml.Serialization.XmlArrayAttribute("CatalogItems")> CatalogItem()
            ' Invoke reads the SOAP action and namespaces from this method's SoapDocumentMethod
            ' attribute and sends the arguments in parameter order. results(0) holds the
            ' CatalogItems array, and passing Recursive as True lists the whole subtree below
            ' ItemPath.
            Dim results() As Object = Me.Invoke("ListChildren", New Object() {ItemPath, Recursive})
            Return CType(results(0),CatalogItem())
        End Function

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListJobs", RequestNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", ResponseNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListJobs() As <System.Xml.Serialization.XmlArrayAttribute("Jobs")> Job()
            ' ListJobs takes no parameters, so a zero-length argument array is passed. results(0)
            ' holds the Jobs array of the reply.
            Dim results() As Object = Me.Invoke("ListJobs", New Object(-1) {})
            Return CType(results(0),Job())
        End Function
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public Partial Class CatalogItem

        '''<remarks/>
        Public ID As String

        '''<remarks/>
        Public Name As String

        '''<remarks/>
        Public Path As String

        '''<remarks/>
        Public TypeName As String

        '''<remarks/>
        Public Hidden As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public HiddenSpecified As Boolean
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public Partial Class Job

        '''<remarks/>
        Public JobID As String

        '''<remarks/>
        Public Name As String

        '''<remarks/>
        Public Path As String
    End Class
End Namespace
