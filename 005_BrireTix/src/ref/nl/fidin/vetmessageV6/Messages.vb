Namespace ref.nl.fidin.vetmessageV6
    
    ''' <summary>
    ''' The product is asked for by EAN and internal code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.fidin.nl/bct/getProductInfoRequest")>  _
    Public Class getProductInfoRequest
        
        ''' <summary>
        ''' Serialized as the Credentials element in this request's namespace. Its children use the
        ''' Types namespace declared on CredentialsType below.
        ''' </summary>
        Private credentialsField As CredentialsType
        
        Private eancodeField As String
        
        ''' <summary>
        ''' A Long, so it is never omitted. An unset internal code is sent as 0.
        ''' </summary>
        Private internalcodeField As Long
        
        Public Property Credentials() As CredentialsType
            Get
                Return Me.credentialsField
            End Get
            Set
                Me.credentialsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing EAN is simply not written to the request.
        ''' </summary>
        Public Property eancode() As String
            Get
                Return Me.eancodeField
            End Get
            Set
                Me.eancodeField = value
            End Set
        End Property
        
        Public Property internalcode() As Long
            Get
                Return Me.internalcodeField
            End Get
            Set
                Me.internalcodeField = value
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
        ''' DataType integer keeps the supplier id as xs:integer digit text. No numeric conversion
        ''' happens, so large ids cannot overflow.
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.fidin.nl/bct/getLeveranciersRequest")>  _
    Public Class getLeveranciersRequest
        
        Private credentialsField As CredentialsType
        
        Public Property Credentials() As CredentialsType
            Get
                Return Me.credentialsField
            End Get
            Set
                Me.credentialsField = value
            End Set
        End Property
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.fidin.nl/bct/getLeveranciersResponse")>  _
    Public Class getLeveranciersResponse
        
        ''' <summary>
        ''' Filled with one item per leverancier element in the reply, in document order.
        ''' </summary>
        Private leverancierField As leverancierInfoType()
        
        ''' <summary>
        ''' No wrapping element: suppliers appear as repeated leverancier siblings in the Types
        ''' namespace, not in the response namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("leverancier", [Namespace]:="http://www.fidin.nl/bct/Types")>  _
        Public Property leverancier() As leverancierInfoType()
            Get
                Return Me.leverancierField
            End Get
            Set
                Me.leverancierField = value
            End Set
        End Property
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.fidin.nl/bct/getAllActualPrijsInfoRequest")>  _
    Public Class getAllActualPrijsInfoRequest
        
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
        ''' Written as xs:integer text, and omitted entirely when Nothing.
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.fidin.nl/bct/getUpdatePrijsStaffelsRequest")>  _
    Public Class getUpdatePrijsStaffelsRequest
        
        Private credentialsField As CredentialsType
        
        ''' <summary>
        ''' Date is a value type, so it is always serialized as xs:dateTime. Without a value set,
        ''' Date.MinValue is sent.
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
        ''' IsNullable true: a Nothing id is sent as an element with xsi:nil="true", so the element
        ''' is present even without a supplier.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.fidin.nl/bct/getAfzetResponse")>  _
    Public Class getAfzetResponse
        
        ''' <summary>
        ''' The single afzet element of the reply. It stays Nothing if no afzet element in the Types
        ''' namespace is present.
        ''' </summary>
        Private afzetField As afzetType
        
        ''' <summary>
        ''' The explicit namespace places afzet in the Types namespace, not in the getAfzetResponse
        ''' namespace of the reply element itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
        Public Property afzet() As afzetType
            Get
                Return Me.afzetField
            End Get
            Set
                Me.afzetField = value
            End Set
        End Property
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.fidin.nl/bct/getAfzetRequest")>  _
    Public Class getAfzetRequest
        
        Private credentialsField As CredentialsType
        
        Private leverancierIdField As String
        
        Private periodeStartField As String
        
        Private periodeEindField As String
        
        Public Property Credentials() As CredentialsType
            Get
                Return Me.credentialsField
            End Get
            Set
                Me.credentialsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Supplier id as xs:integer text; left out of the request when Nothing.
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
        
        ''' <summary>
        ''' A plain String with no DataType, so the serializer passes the period start through
        ''' unchanged. Whatever format the caller puts in is exactly what is sent, with no date
        ''' checking here.
        ''' </summary>
        Public Property periodeStart() As String
            Get
                Return Me.periodeStartField
            End Get
            Set
                Me.periodeStartField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The period end is passed through the same way as the start. The order of the two bounds
        ''' is not checked here.
        ''' </summary>
        Public Property periodeEind() As String
            Get
                Return Me.periodeEindField
            End Get
            Set
                Me.periodeEindField = value
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Shared credentials type in the Types namespace. Each request above holds one instance in its
    ''' Credentials element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class CredentialsType
        
        Private usernameField As String
        
        Private passwordField As String
        
        ''' <summary>
        ''' Written as a username child element in the Types namespace, because the member has no
        ''' namespace of its own.
        ''' </summary>
        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as plain element text, like every other string member here. A Nothing password
        ''' is left out of the element.
        ''' </summary>
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Product record as far as it is read here; id, status and versienummer are attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class completeProductType
        
        Private internalcodeField As String
        
        Private eancodeField As String
        
        Private productnaamField As String
        
        Private registratienummerField As String
        
        Private merknaamField As merknaamType
        
        Private repertoriumField As repertoriumType
        
        Private idField As String
        
        Private statusField As String
        
        Private versienummerField As String
        
        ''' <summary>
        ''' internalcode is xs:integer text held in a string, while getProductInfoRequest sends the
        ''' code as a Long. Codes beyond the Long range still deserialize here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property internalcode() As String
            Get
                Return Me.internalcodeField
            End Get
            Set
                Me.internalcodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text, so leading zeros in the EAN survive the round trip.
        ''' </summary>
        Public Property eancode() As String
            Get
                Return Me.eancodeField
            End Get
            Set
                Me.eancodeField = value
            End Set
        End Property
        
        Public Property productnaam() As String
            Get
                Return Me.productnaamField
            End Get
            Set
                Me.productnaamField = value
            End Set
        End Property
        
        Public Property registratienummer() As String
            Get
                Return Me.registratienummerField
            End Get
            Set
                Me.registratienummerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nested type; the brand name itself sits in the naam element of merknaamType.
        ''' </summary>
        Public Property merknaam() As merknaamType
            Get
                Return Me.merknaamField
            End Get
            Set
                Me.merknaamField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The capital R in the property name sets the element name Repertorium exactly. XML names
        ''' are case-sensitive, so a lowercase element would not bind.
        ''' </summary>
        Public Property Repertorium() As repertoriumType
            Get
                Return Me.repertoriumField
            End Get
            Set
                Me.repertoriumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read from an attribute of the product element. The integer text is kept as a string, and
        ''' a missing attribute gives Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing when the attribute is absent. Parse it only after checking for that.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text. Ordering versions needs a numeric parse, because as strings 10 sorts
        ''' before 9.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property versienummer() As String
            Get
                Return Me.versienummerField
            End Get
            Set
                Me.versienummerField = value
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' One product with its producer, an item of the getProductInfo reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class completeProductProducentType
        
        ''' <summary>
        ''' Neither member names a namespace, so both the completeProduct and producent elements
        ''' take the Types namespace declared on this type.
        ''' </summary>
        Private completeProductField As completeProductType
        
        Private producentField As leverancierInfoType
        
        Public Property completeProduct() As completeProductType
            Get
                Return Me.completeProductField
            End Get
            Set
                Me.completeProductField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The producer of the paired product, read as a leverancierInfoType.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class merknaamType
        
        ''' <summary>
        ''' The brand name is the text of a single naam child element. A Nothing name is omitted on
        ''' write.
        ''' </summary>
        Private naamField As String
        
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property
        
    End Class
    
End Namespace
