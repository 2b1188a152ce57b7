Namespace ref.nl.fidin.vetmessageV4
    
    ''' <summary>
    ''' The product is asked for by EAN and internal code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.fidin.nl/bct/getProductInfoRequest")>  _
    Public Class getProductInfoRequest
        
        Private credentialsField As CredentialsType
        
        Private eancodeField As String
        
        ''' <summary>
        ''' Long is a value type with no Specified partner here, so internalcode is always sent. A
        ''' request that sets only eancode still carries internalcode 0.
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
    
    ''' <summary>
    ''' A named type in the shared Types namespace, so it is matched by type rather than being tied
    ''' to one request element as the anonymous types are.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class CredentialsType
        
        Private usernameField As String
        
        Private passwordField As String
        
        ''' <summary>
        ''' A Nothing username or password is left out of the message, since neither property sets
        ''' IsNullable.
        ''' </summary>
        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property
        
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
    ''' One item of the getAllProductEANVersions result, filled from each product element inside the
    ''' response wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class productEanVersionType
        
        Private eANcodeField As String
        
        Private internalcodeField As Long
        
        Private versienummerField As String
        
        Private statusField As String
        
        Public Property EANcode() As String
            Get
                Return Me.eANcodeField
            End Get
            Set
                Me.eANcodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Here internalcode maps to the bounded xs:long, while completeProductType keeps it as
        ''' unbounded integer text. Moving a value between them needs a parse, for example
        ''' Long.Parse("42") gives 42.
        ''' </summary>
        Public Property internalcode() As Long
            Get
                Return Me.internalcodeField
            End Get
            Set
                Me.internalcodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer text kept as String, so its size is never limited by a numeric type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property versienummer() As String
            Get
                Return Me.versienummerField
            End Get
            Set
                Me.versienummerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same mapping as versienummer: status arrives as integer text and is not turned into a
        ''' number here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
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
        
        Private repertoriumField As repertoriumType
        
        Private idField As String
        
        Private statusField As String
        
        Private versienummerField As String
        
        ''' <summary>
        ''' Stored as text, unlike the Long internalcode of productEanVersionType and of
        ''' getProductInfoRequest.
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
        ''' The capitalised property name makes the element Repertorium. A missing element leaves
        ''' this Nothing, so callers check it before reading Onderdelen.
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
        ''' XmlAttribute puts the value on the element's start tag. A Nothing id simply leaves the
        ''' attribute out.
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
        ''' Read from an attribute as integer text, like id; no numeric check is made on it here.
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class leverancierInfoType
        
        Private idField As String
        
        Private adresField As String
        
        Private bedrijfsnaamField As String
        
        Private plaatsField As String
        
        ''' <summary>
        ''' Another unbounded integer kept as String. The other three members are plain text
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property adres() As String
            Get
                Return Me.adresField
            End Get
            Set
                Me.adresField = value
            End Set
        End Property
        
        Public Property bedrijfsnaam() As String
            Get
                Return Me.bedrijfsnaamField
            End Get
            Set
                Me.bedrijfsnaamField = value
            End Set
        End Property
        
        Public Property plaats() As String
            Get
                Return Me.plaatsField
            End Get
            Set
                Me.plaatsField = value
            End Set
        End Property
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class repertoriumType
        
        Private onderdelenField As onderdeel()
        
        ''' <summary>
        ''' With no XmlElement on the array, the default array mapping applies: an Onderdelen
        ''' wrapper element holds one Onderdeel element per item. IsNullable false means a Nothing
        ''' item is skipped rather than written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Onderdeel", IsNullable:=false)>  _
        Public Property Onderdelen() As onderdeel()
            Get
                Return Me.onderdelenField
            End Get
            Set
                Me.onderdelenField = value
            End Set
        End Property
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>  _
    Public Class onderdeel
        
        Private naamField As String
        
        Private valueField As String
        
        Private idField As String
        
        Private idxField As String
        
        ''' <summary>
        ''' naam and value are elements, while id and idx are attributes of the same Onderdeel
        ''' element.
        ''' </summary>
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is named value, the same as the setter's implicit parameter. Inside Set,
        ''' value refers to that parameter, so the assignment stores the incoming value.
        ''' </summary>
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
        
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
        ''' Like id, idx is integer text on an attribute; this class neither orders the parts by it
        ''' nor checks it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property idx() As String
            Get
                Return Me.idxField
            End Get
            Set
                Me.idxField = value
            End Set
        End Property
        
    End Class
    
End Namespace
