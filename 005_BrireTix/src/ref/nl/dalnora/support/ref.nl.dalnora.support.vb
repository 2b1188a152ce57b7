' Calls one SOAP web service through two client classes, alongside serializable request types for
' fetching a file and their shared base. The two client classes expose the same four operations
' and differ in binding name and default address. Each operation has a blocking form that runs
' Invoke and casts the first returned element. It also has a Begin/End pair: Begin starts the
' call, and End, given the IAsyncResult from Begin, waits for the call and returns the same cast
' result. GetFile_Request inherits the licence fields of General_Request. Value-type fields are
' sent only when their matching Specified flag is True.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.support

    ''' <summary>
    ''' The binding name and namespace tie these methods to one binding of the service description.
    ''' The XmlInclude entries make General_Response and General_Request known to the serializer
    ''' built for this proxy, so derived types can be written and read.
    ''' </summary>
    <DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     WebServiceBindingAttribute(Name:="BasicHttpBinding_IIndex", [Namespace]:="http://support.portal-vendor.example/webservice"),
     XmlIncludeAttribute(GetType(General_Response)),
     XmlIncludeAttribute(GetType(General_Request))>
    Public Class BasicHttpBinding_IIndex
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Public Sub New()
            MyBase.New()
            ' Default endpoint over plain HTTP. Callers can set Url after construction to point
            ' the same proxy at another host, because every call reads Url when it is sent.
            Me.Url = "http://support-dev.portal-vendor.example/webservice/Index.svc"
        End Sub

        ''' <summary>
        ''' The action string is sent as the SOAPAction header. Literal use with Wrapped style puts
        ''' iRequest inside an element named mGetFile in RequestNamespace and reads the reply from a
        ''' wrapper in ResponseNamespace. IsNullable on the parameter and return lets Nothing travel
        ''' as a nil element instead of being left out.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://support.portal-vendor.example/webservice/IIndex/mGetFile", RequestNamespace:="http://support.portal-vendor.example/webservice", ResponseNamespace:="http://support.portal-vendor.example/webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function mGetFile(<XmlElementAttribute(IsNullable:=True)> ByVal iRequest As GetFile_Request) As <XmlElementAttribute(IsNullable:=True)> GetFile_Response
            ' Invoke finds the SOAP metadata by this name, so the name must match the function's
            ' own name. The call blocks until the reply arrives and throws SoapException when the
            ' server returns a fault.
            Dim results() As Object = Me.Invoke("mGetFile", New Object() {iRequest})
            ' Index 0 holds the return value; out parameters would follow it, and this operation
            ' has none.
            Return CType(results(0), GetFile_Response)
        End Function

        ''' <summary>
        ''' Starts the same request without blocking. The callback runs when the call finishes, and
        ''' asyncState comes back as AsyncState on the returned IAsyncResult.
        ''' </summary>
        Public Function BeginmGetFile(ByVal iRequest As GetFile_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetFile", New Object() {iRequest}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginmGetFile on this same proxy. EndInvoke
        ''' waits if the call is still running and rethrows any failure here rather than in the
        ''' callback.
        ''' </summary>
        Public Function EndmGetFile(ByVal asyncResult As System.IAsyncResult) As GetFile_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), GetFile_Response)
        End Function

        ''' <summary>
        ''' Same wrapped, literal shape as mGetFile; only the action, the wrapper element name and
        ''' the request and response types change.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://support.portal-vendor.example/webservice/IIndex/mGetIPAddress", RequestNamespace:="http://support.portal-vendor.example/webservice", ResponseNamespace:="http://support.portal-vendor.example/webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function mGetIPAddress(<XmlElementAttribute(IsNullable:=True)> ByVal iRequest As GetIPAddress_Request) As <XmlElementAttribute(IsNullable:=True)> GetIPAddress_Response
            ' This string must match the function's name, because Invoke uses it to find the
            ' attribute above.
            Dim results() As Object = Me.Invoke("mGetIPAddress", New Object() {iRequest})
            Return CType(results(0), GetIPAddress_Response)
        End Function

        ''' <summary>
        ''' asyncState is not sent to the service; it only comes back on the returned IAsyncResult.
        ''' </summary>
        Public Function BeginmGetIPAddress(ByVal iRequest As GetIPAddress_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetIPAddress", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmGetIPAddress(ByVal asyncResult As System.IAsyncResult) As GetIPAddress_Response
            ' Blocks until the call started by BeginmGetIPAddress ends, if it has not ended
            ' already.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), GetIPAddress_Response)
        End Function

        ''' <summary>
        ''' mGetPortInfo follows the same pattern, with its reply unwrapped from the response
        ''' element into GetPortInfo_Response.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://support.portal-vendor.example/webservice/IIndex/mGetPortInfo", RequestNamespace:="http://support.portal-vendor.example/webservice", ResponseNamespace:="http://support.portal-vendor.example/webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function mGetPortInfo(<XmlElementAttribute(IsNullable:=True)> ByVal iRequest As GetPortInfo_Request) As <XmlElementAttribute(IsNullable:=True)> GetPortInfo_Response
            Dim results() As Object = Me.Invoke("mGetPortInfo", New Object() {iRequest})
            ' If the reply element is nil, results(0) is Nothing, and so is the return value.
            Return CType(results(0), GetPortInfo_Response)
        End Function

        Public Function BeginmGetPortInfo(ByVal iRequest As GetPortInfo_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetPortInfo", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmGetPortInfo(ByVal asyncResult As System.IAsyncResult) As GetPortInfo_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), GetPortInfo_Response)
        End Function

        ''' <summary>
        ''' Same SOAP shape for mIsAvailable. Nothing is cached, so every call makes a network round
        ''' trip.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://support.portal-vendor.example/webservice/IIndex/mIsAvailable", RequestNamespace:="http://support.portal-vendor.example/webservice", ResponseNamespace:="http://support.portal-vendor.example/webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function mIsAvailable(<XmlElementAttribute(IsNullable:=True)> ByVal iRequest As IsAvailable_Request) As <XmlElementAttribute(IsNullable:=True)> IsAvailable_Response
            Dim results() As Object = Me.Invoke("mIsAvailable", New Object() {iRequest})
            Return CType(results(0), IsAvailable_Response)
        End Function

        Public Function BeginmIsAvailable(ByVal iRequest As IsAvailable_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mIsAvailable", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmIsAvailable(ByVal asyncResult As System.IAsyncResult) As IsAvailable_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), IsAvailable_Response)
        End Function
    End Class

    ''' <summary>
    ''' Same operations and binding namespace as BasicHttpBinding_IIndex, under the binding name
    ''' BasicHttpBinding_IIndex1. The two classes share no code, so each keeps its own copy of every
    ''' member.
    ''' </summary>
    <DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     WebServiceBindingAttribute(Name:="BasicHttpBinding_IIndex1", [Namespace]:="http://support.portal-vendor.example/webservice"),
     XmlIncludeAttribute(GetType(General_Response)),
     XmlIncludeAttribute(GetType(General_Request))>
    Public Class BasicHttpBinding_IIndex1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Public Sub New()
            MyBase.New()
            ' Same default address as the first class except for the HTTPS scheme, which is the
            ' only difference between the two constructors.
            Me.Url = "https://support-dev.portal-vendor.example/webservice/Index.svc"
        End Sub

        ''' <summary>
        ''' From here on the members match those of BasicHttpBinding_IIndex one for one, so a change
        ''' to an operation must be made in both classes.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://support.portal-vendor.example/webservice/IIndex/mGetFile", RequestNamespace:="http://support.portal-vendor.example/webservice", ResponseNamespace:="http://support.portal-vendor.example/webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function mGetFile(<XmlElementAttribute(IsNullable:=True)> ByVal iRequest As GetFile_Request) As <XmlElementAttribute(IsNullable:=True)> GetFile_Response
            Dim results() As Object = Me.Invoke("mGetFile", New Object() {iRequest})
            Return CType(results(0), GetFile_Response)
        End Function

        Public Function BeginmGetFile(ByVal iRequest As GetFile_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetFile", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmGetFile(ByVal asyncResult As System.IAsyncResult) As GetFile_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), GetFile_Response)
        End Function

        <SoapDocumentMethodAttribute("http://support.portal-vendor.example/webservice/IIndex/mGetIPAddress", RequestNamespace:="http://support.portal-vendor.example/webservice", ResponseNamespace:="http://support.portal-vendor.example/webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function mGetIPAddress(<XmlElementAttribute(IsNullable:=True)> ByVal iRequest As GetIPAddress_Request) As <XmlElementAttribute(IsNullable:=True)> GetIPAddress_Response
            Dim results() As Object = Me.Invoke("mGetIPAddress", New Object() {iRequest})
            Return CType(results(0), GetIPAddress_Response)
        End Function

        Public Function BeginmGetIPAddress(ByVal iRequest As GetIPAddress_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetIPAddress", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmGetIPAddress(ByVal asyncResult As System.IAsyncResult) As GetIPAddress_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), GetIPAddress_Response)
        End Function

        <SoapDocumentMethodAttribute("http://support.portal-vendor.example/webservice/IIndex/mGetPortInfo", RequestNamespace:="http://support.portal-vendor.example/webservice", ResponseNamespace:="http://support.portal-vendor.example/webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function mGetPortInfo(<XmlElementAttribute(IsNullable:=True)> ByVal iRequest As GetPortInfo_Request) As <XmlElementAttribute(IsNullable:=True)> GetPortInfo_Response
            Dim results() As Object = Me.Invoke("mGetPortInfo", New Object() {iRequest})
            Return CType(results(0), GetPortInfo_Response)
        End Function

        Public Function BeginmGetPortInfo(ByVal iRequest As GetPortInfo_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mGetPortInfo", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmGetPortInfo(ByVal asyncResult As System.IAsyncResult) As GetPortInfo_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), GetPortInfo_Response)
        End Function

        <SoapDocumentMethodAttribute("http://support.portal-vendor.example/webservice/IIndex/mIsAvailable", RequestNamespace:="http://support.portal-vendor.example/webservice", ResponseNamespace:="http://support.portal-vendor.example/webservice", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function mIsAvailable(<XmlElementAttribute(IsNullable:=True)> ByVal iRequest As IsAvailable_Request) As <XmlElementAttribute(IsNullable:=True)> IsAvailable_Response
            Dim results() As Object = Me.Invoke("mIsAvailable", New Object() {iRequest})
            Return CType(results(0), IsAvailable_Response)
        End Function

        Public Function BeginmIsAvailable(ByVal iRequest As IsAvailable_Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mIsAvailable", New Object() {iRequest}, callback, asyncState)
        End Function

        Public Function EndmIsAvailable(ByVal asyncResult As System.IAsyncResult) As IsAvailable_Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), IsAvailable_Response)
        End Function
    End Class

    ''' <summary>
    ''' Request for mGetFile, carrying the inherited licence fields as well. XmlType sets the XML
    ''' namespace of its elements, and changing it changes the namespace the serialized request
    ''' carries.
    ''' </summary>
    <DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Support_Webservice.NActions.NGetFile.NModels")>
    Public Class GetFile_Request
        Inherits General_Request

        ''' <summary>
        ''' Integer, so an offset above 2,147,483,647 cannot be expressed. The offset is written
        ''' only when pFileContentOffsetSpecified is True.
        ''' </summary>
        Private pFileContentOffsetField As Integer

        ''' <summary>
        ''' Starts False, so a request that sets only pFileContentOffset = 4096 leaves the offset
        ''' element out entirely.
        ''' </summary>
        Private pFileContentOffsetFieldSpecified As Boolean

        ''' <summary>
        ''' An Integer like the offset, governed by the same Specified rule for whether it is
        ''' written.
        ''' </summary>
        Private pFileContentSizeField As Integer

        Private pFileContentSizeFieldSpecified As Boolean

        ''' <summary>
        ''' Both strings default to Nothing and, being IsNullable, are then written as nil elements
        ''' rather than left out.
        ''' </summary>
        Private pFileMd5Field As String

        Private pFilePathField As String

        Public Property pFileContentOffset() As Integer
            Get
                Return Me.pFileContentOffsetField
            End Get
            Set(value As Integer)
                Me.pFileContentOffsetField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire. XmlSerializer pairs it with
        ''' pFileContentOffset by the Specified name suffix, so renaming either property breaks the
        ''' link.
        ''' </summary>
        <XmlIgnoreAttribute()>
        Public Property pFileContentOffsetSpecified() As Boolean
            Get
                Return Me.pFileContentOffsetFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pFileContentOffsetFieldSpecified = value
            End Set
        End Property

        Public Property pFileContentSize() As Integer
            Get
                Return Me.pFileContentSizeField
            End Get
            Set(value As Integer)
                Me.pFileContentSizeField = value
            End Set
        End Property

        ''' <summary>
        ''' For example, a size of 65536 with this flag True sends the size; with the flag False the
        ''' size is dropped whatever its value.
        ''' </summary>
        <XmlIgnoreAttribute()>
        Public Property pFileContentSizeSpecified() As Boolean
            Get
                Return Me.pFileContentSizeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pFileContentSizeFieldSpecified = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)>
        Public Property pFileMd5() As String
            Get
                Return Me.pFileMd5Field
            End Get
            Set(value As String)
                Me.pFileMd5Field = value
            End Set
        End Property

        ''' <summary>
        ''' A Nothing path travels as an element marked nil, not as a missing element.
        ''' </summary>
        <XmlElementAttribute(IsNullable:=True)>
        Public Property pFilePath() As String
            Get
                Return Me.pFilePathField
            End Get
            Set(value As String)
                Me.pFilePathField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Base of the request types. The XmlInclude list names the four request types that may stand
    ''' in for it, so one passed where General_Request is declared is written with an xsi:type. A
    ''' new request class used that way must be added here too, or XmlSerializer throws
    ''' InvalidOperationException.
    ''' </summary>
    <XmlIncludeAttribute(GetType(GetFile_Request)),
     XmlIncludeAttribute(GetType(GetPortInfo_Request)),
     XmlIncludeAttribute(GetType(IsAvailable_Request)),
     XmlIncludeAttribute(GetType(GetIPAddress_Request)),
     DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Support_Webservice.NGeneral.NModels")>
    Public Class General_Request

        ''' <summary>
        ''' Inherited by each derived request, so any call made with one of them can carry the
        ''' dealer and number values.
        ''' </summary>
        Private pLicenseDealerField As Integer

        ''' <summary>
        ''' For example, pLicenseDealer = 7 with this flag False writes no dealer element, so the
        ''' service sees the field as absent rather than as 7.
        ''' </summary>
        Private pLicenseDealerFieldSpecified As Boolean

        Private pLicenseNumberField As Integer

        Private pLicenseNumberFieldSpecified As Boolean

        Public Property pLicenseDealer() As Integer
            Get
                Return Me.pLicenseDealerField
            End Get
            Set(value As Integer)
                Me.pLicenseDealerField = value
            End Set
        End Property

        ''' <summary>
        ''' Not serialized itself; it only decides whether pLicenseDealer is written.
        ''' </summary>
        <XmlIgnoreAttribute()>
        Public Property pLicenseDealerSpecified() As Boolean
            Get
                Return Me.pLicenseDealerFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pLicenseDealerFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer defaults to 0, so a set 0 and an unset value look the same here;
        ''' pLicenseNumberSpecified is what tells them apart on the wire.
        ''' </summary>
        Public Property pLicenseNumber() As Integer
            Get
                Return Me.pLicenseNumberField
            End Get
            Set(value As Integer)
                Me.pLicenseNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' Must be set True for pLicenseNumber to reach the service.
        ''' </summary>
        <XmlIgnoreAttribute()>
        Public Property pLicenseNumberSpecified() As Boolean
            Get
                Return Me.pLicenseNumberFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pLicenseNumberFieldSpecified = value
            End Set
        End Property

    End Class

End Namespace
