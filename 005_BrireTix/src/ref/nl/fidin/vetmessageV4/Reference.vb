' Maps three SOAP message bodies to and from XML through XmlSerializer: one response carrying a
' completeProduct and a producent, and two requests that each carry a Credentials block and a
' leverancierId. Every class is the inline type of its own message element. Its child elements are
' therefore qualified with that message's namespace, unless a property names another namespace, as
' the response's two properties do with the Types namespace. The classes hold no logic; each
' property only reads or writes its backing field, and what reaches the wire is decided by the
' serialization attributes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.fidin.vetmessageV4
    
    ''' <summary>
    ''' Neither element of this response is marked nullable, so a null completeProduct or producent
    ''' is left out of the XML rather than written as an empty element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.fidin.nl/bct/getProductInfoResponse")>  _
    Public Class getProductInfoResponse
        
        Private completeProductField As completeProductType
        
        Private producentField As leverancierInfoType
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
        Public Property completeProduct() As completeProductType
            Get
                Return Me.completeProductField
            End Get
            Set
                Me.completeProductField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
        Public Property producent() As leverancierInfoType
            Get
                Return Me.producentField
            End Get
            Set
                Me.producentField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.fidin.nl/bct/getUpdatePrijsStaffelsRequest")>  _
    Public Class getUpdatePrijsStaffelsRequest
        
        Private credentialsField As CredentialsType
        
        ''' <summary>
        ''' Date is a value type with no matching Specified flag, so this element is always written;
        ''' if it is never set, the Date default value goes out.
        ''' </summary>
        Private dateField As Date
        
        Private leverancierIdField As String
        
        Public Property Credentials() As CredentialsType
            Get
                Return Me.credentialsField
            End Get
            Set
                Me.credentialsField = value
            End Set
        End Property
        
        Public Property [date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The integer value is held as text, so whole numbers beyond the range of Long still fit.
        ''' With IsNullable, a null id is written as an element marked xsi:nil instead of being
        ''' dropped, unlike the same property in getAllProductEANVersionsRequest.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=true)>  _
        Public Property leverancierId() As String
            Get
                Return Me.leverancierIdField
            End Get
            Set
                Me.leverancierIdField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.fidin.nl/bct/getAllProductEANVersionsRequest")>  _
    Public Class getAllProductEANVersionsRequest
        
        Private credentialsField As CredentialsType
        
        Private leverancierIdField As String
        
        Public Property Credentials() As CredentialsType
            Get
                Return Me.credentialsField
            End Get
            Set
                Me.credentialsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property is not nullable, so a null leverancierId omits the element entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property leverancierId() As String
            Get
                Return Me.leverancierIdField
            End Get
            Set
                Me.leverancierIdField = value
            End Set
        End Property
    End Class
    
End Namespace
