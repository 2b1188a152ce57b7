' Maps the XML of the dieren v3 messages onto classes that XmlSerializer fills on read and writes
' on send. dierDetailsRequestType holds selection values (sel…) and indicator strings (ind…).
' dierDetailsResponseType inherits it, so one object carries the echoed request values next to the
' reply parts and a verwerkingsresultaatType. dierenResponseType pairs a processing result with an
' array of dierenType rows, and each row can nest a dierVerblijfplaatsType and remark entries. No
' property validates or converts its value, so element names, order, namespaces, nil handling and
' which optional numbers are sent all come from the serializer attributes alone.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.dieren.v3

    ''' <summary>
    ''' Reply to a list query. It inherits every member of dierenRequestType and adds the processing
    ''' result and the animal rows. Both added properties carry an Order, which puts
    ''' verwerkingsresultaat before dieren. XmlSerializer refuses a class where only some element
    ''' members set Order, so any property added to this class needs an Order as well.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0")>  _
    Public Class dierenResponseType
        Inherits dierenRequestType
        
        ''' <summary>
        ''' Stays Nothing when the reply has no verwerkingsresultaat element, so callers have to
        ''' test it before reading foutcode or succesIndicator.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        ''' <summary>
        ''' Backing array for the repeated dieren elements, filled with one entry per element in the
        ''' order they appear in the document.
        ''' </summary>
        Private dierenField() As dierenType
        
        ''' <summary>
        ''' Order 0 makes this the first element among the members declared in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit name with no wrapper attribute makes every row a sibling dieren element. An
        ''' array that is Nothing or has length zero writes no dieren element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dieren", Order:=1)>  _
        Public Property dieren() As dierenType()
            Get
                Return Me.dierenField
            End Get
            Set
                Me.dierenField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    <System.ComponentModel.DesignerCategory("code")>
    <XmlInclude(GetType(dierDetailsResponseType))>
    <XmlType(Namespace:="http://www.ienr.org/schemas/types/dieren_v3_0")> _
    Partial Public Class dierDetailsRequestType
        ''' <summary>
        ''' Request for one animal's details. The XmlInclude on this class registers
        ''' dierDetailsResponseType, so a serializer built for the request type can also write and
        ''' read response instances, marking them with xsi:type. Properties without IsNullable are
        ''' left out of the XML when Nothing. Those marked IsNullable:=True are written as an empty
        ''' element with xsi:nil="true" instead.
        ''' </summary>
        Private requestIDField As String

        Private selRelatienummerHouderField As String

        Private selMeldingeenheidField As String

        Private selDierLandcodeField As String

        Private selDierLevensnummerField As String

        Private selDierWerknummerField As String

        ''' <summary>
        ''' Nullable Integer with IsNullable. When it has no value it is sent as a nil element, and
        ''' a value such as 3 is sent as the text 3. On read, a nil element gives back Nothing
        ''' rather than 0.
        ''' </summary>
        Private selDierSoortField As System.Nullable(Of Integer)

        Private selNummerGezondheidscertificaatField As String

        Private indVerblijfplaatsenField As String

        Private indBuitenlandseVerblijvenField As String

        Private indVlaggenField As String

        Private indNakomelingenField As String

        Private indPaspoortenField As String

        Private indAndereDatabasesField As String

        Private indExportwaardigheidField As String

        Private selCodeExportwaardigheidField As String

        ''' <summary>
        ''' A plain Integer cannot hold Nothing, so it starts at 0. Whether it goes on the wire
        ''' depends on aantalSpecified, not on its value.
        ''' </summary>
        Private aantalField As Integer

        ''' <summary>
        ''' Companion flag that XmlSerializer finds through the public aantalSpecified property,
        ''' matched by the Specified suffix on the same name.
        ''' </summary>
        Private aantalFieldSpecified As Boolean

        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set(ByVal value As String)
                Me.requestIDField = value
            End Set
        End Property

        ''' <summary>
        ''' With IsNullable:=True a Nothing value still produces an element, marked xsi:nil="true".
        ''' This differs in the XML from leaving the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selRelatienummerHouder() As String
            Get
                Return Me.selRelatienummerHouderField
            End Get
            Set(ByVal value As String)
                Me.selRelatienummerHouderField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selMeldingeenheid() As String
            Get
                Return Me.selMeldingeenheidField
            End Get
            Set(ByVal value As String)
                Me.selMeldingeenheidField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set(ByVal value As String)
                Me.selDierLandcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.selDierLevensnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set(ByVal value As String)
                Me.selDierWerknummerField = value
            End Set
        End Property

        ''' <summary>
        ''' The only request selector typed as a number. Every other sel… value is a string and
        ''' passes through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selDierSoort() As System.Nullable(Of Integer)
            Get
                Return Me.selDierSoortField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.selDierSoortField = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike most of its neighbours this property has no IsNullable, so a Nothing value drops
        ''' the element instead of sending it as nil. The same holds for requestID,
        ''' indBuitenlandseVerblijven, indPaspoorten and indAndereDatabases.
        ''' </summary>
        Public Property selNummerGezondheidscertificaat() As String
            Get
                Return Me.selNummerGezondheidscertificaatField
            End Get
            Set(ByVal value As String)
                Me.selNummerGezondheidscertificaatField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property indVerblijfplaatsen() As String
            Get
                Return Me.indVerblijfplaatsenField
            End Get
            Set(ByVal value As String)
                Me.indVerblijfplaatsenField = value
            End Set
        End Property

        Public Property indBuitenlandseVerblijven() As String
            Get
                Return Me.indBuitenlandseVerblijvenField
            End Get
            Set(ByVal value As String)
                Me.indBuitenlandseVerblijvenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property indVlaggen() As String
            Get
                Return Me.indVlaggenField
            End Get
            Set(ByVal value As String)
                Me.indVlaggenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property indNakomelingen() As String
            Get
                Return Me.indNakomelingenField
            End Get
            Set(ByVal value As String)
                Me.indNakomelingenField = value
            End Set
        End Property

        Public Property indPaspoorten() As String
            Get
                Return Me.indPaspoortenField
            End Get
            Set(ByVal value As String)
                Me.indPaspoortenField = value
            End Set
        End Property

        Public Property indAndereDatabases() As String
            Get
                Return Me.indAndereDatabasesField
            End Get
            Set(ByVal value As String)
                Me.indAndereDatabasesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property indExportwaardigheid() As String
            Get
                Return Me.indExportwaardigheidField
            End Get
            Set(ByVal value As String)
                Me.indExportwaardigheidField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property selCodeExportwaardigheid() As String
            Get
                Return Me.selCodeExportwaardigheidField
            End Get
            Set(ByVal value As String)
                Me.selCodeExportwaardigheidField = value
            End Set
        End Property

        ''' <summary>
        ''' Example: with aantal = 0 and aantalSpecified False, no aantal element is written.
        ''' Setting aantal to 25 alone still sends nothing. To send any count, including 0, the
        ''' caller must also set aantalSpecified to True.
        ''' </summary>
        Public Property aantal() As Integer
            Get
                Return Me.aantalField
            End Get
            Set(ByVal value As Integer)
                Me.aantalField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire. XmlSerializer checks it before writing
        ''' aantal, and sets it to True when the XML it reads contains an aantal element.
        ''' </summary>
        <XmlIgnore()> _
        Public Property aantalSpecified() As Boolean
            Get
                Return Me.aantalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.aantalFieldSpecified = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    <System.ComponentModel.DesignerCategory("code")>
    <XmlType(Namespace:="http://www.ienr.org/schemas/types/dieren_v3_0")>
    Partial Public Class dierDetailsResponseType
        Inherits dierDetailsRequestType

        ''' <summary>
        ''' Details reply. It inherits all dierDetailsRequestType members, so the request's sel… and
        ''' ind… values and aantal can also be read and written here. None of the members declared
        ''' below sets an Order, so they are written in declaration order, after the inherited
        ''' members. They take the dieren_v3_0 namespace from this class's XmlType.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType

        Private dierDetailsField As dierDetailsType

        ''' <summary>
        ''' Each array from here down maps to repeated sibling elements of the named tag with no
        ''' wrapper element. An array left Nothing writes none of them.
        ''' </summary>
        Private dierDetailsVerblijfplaatsenField() As dierDetailsVerblijfplaatsenType

        Private dierBuitenlandseVerblijvenField() As dierBuitenlandseVerblijvenType

        Private dierVlaggenField() As dierDetailsVlaggenType

        Private dierNakomelingenField() As dierDetailsNakomelingenType

        Private opmerkingenExportwaardigheidField() As dierOpmerkingenExportwaardigheidType

        Private paspoortGegevensField() As paspoortGegevensType

        Private overigeDierenField() As overigeDierenType

        ''' <summary>
        ''' Processing result of the call. Its type lives in the algemeen_v3_0 namespace, unlike the
        ''' rest of this reply. It stays Nothing when the reply has no such element.
        ''' </summary>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set(ByVal value As verwerkingsresultaatType)
                Me.verwerkingsresultaatField = value
            End Set
        End Property

        ''' <summary>
        ''' Single nested element named after the property. It has no IsNullable, so Nothing omits
        ''' the element rather than writing nil.
        ''' </summary>
        Public Property dierDetails() As ref.nl.minlnv.dieren.v3.dierDetailsType
            Get
                Return Me.dierDetailsField
            End Get
            Set(ByVal value As ref.nl.minlnv.dieren.v3.dierDetailsType)
                Me.dierDetailsField = value
            End Set
        End Property

        ''' <summary>
        ''' The XmlElement name matches the property name. It only makes the array flat instead of
        ''' wrapped in an outer element of the same name.
        ''' </summary>
        <XmlElement("dierDetailsVerblijfplaatsen")>
        Public Property dierDetailsVerblijfplaatsen() As dierDetailsVerblijfplaatsenType()
            Get
                Return Me.dierDetailsVerblijfplaatsenField
            End Get
            Set(ByVal value As dierDetailsVerblijfplaatsenType())
                Me.dierDetailsVerblijfplaatsenField = value
            End Set
        End Property

        <XmlElement("dierBuitenlandseVerblijven")>
        Public Property dierBuitenlandseVerblijven() As dierBuitenlandseVerblijvenType()
            Get
                Return Me.dierBuitenlandseVerblijvenField
            End Get
            Set(ByVal value As dierBuitenlandseVerblijvenType())
                Me.dierBuitenlandseVerblijvenField = value
            End Set
        End Property

        <XmlElement("dierVlaggen")>
        Public Property dierVlaggen() As dierDetailsVlaggenType()
            Get
                Return Me.dierVlaggenField
            End Get
            Set(ByVal value As dierDetailsVlaggenType())
                Me.dierVlaggenField = value
            End Set
        End Property

        <XmlElement("dierNakomelingen")>
        Public Property dierNakomelingen() As dierDetailsNakomelingenType()
            Get
                Return Me.dierNakomelingenField
            End Get
            Set(ByVal value As dierDetailsNakomelingenType())
                Me.dierNakomelingenField = value
            End Set
        End Property

        <XmlElement("opmerkingenExportwaardigheid")>
        Public Property opmerkingenExportwaardigheid() As dierOpmerkingenExportwaardigheidType()
            Get
                Return Me.opmerkingenExportwaardigheidField
            End Get
            Set(ByVal value As dierOpmerkingenExportwaardigheidType())
                Me.opmerkingenExportwaardigheidField = value
            End Set
        End Property

        <XmlElement("paspoortGegevens")>
        Public Property paspoortGegevens() As paspoortGegevensType()
            Get
                Return Me.paspoortGegevensField
            End Get
            Set(ByVal value As paspoortGegevensType())
                Me.paspoortGegevensField = value
            End Set
        End Property

        <XmlElement("overigeDieren")>
        Public Property overigeDieren() As ref.nl.minlnv.dieren.v3.overigeDierenType()
            Get
                Return Me.overigeDierenField
            End Get
            Set(ByVal value As ref.nl.minlnv.dieren.v3.overigeDierenType())
                Me.overigeDierenField = value
            End Set
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    <System.ComponentModel.DesignerCategory("code")>
    <XmlType(Namespace:="http://www.ienr.org/schemas/types/algemeen_v3_0")>
    Partial Public Class verwerkingsresultaatType

        ''' <summary>
        ''' Outcome of a service call. This type sits in the algemeen_v3_0 namespace, so its child
        ''' elements must carry that namespace. Under a different namespace, XmlSerializer skips
        ''' them as unknown elements and every field comes back Nothing without an error.
        ''' </summary>
        Private foutcodeField As String

        ''' <summary>
        ''' Each of the four values is kept exactly as it arrives. No property here trims, parses or
        ''' maps the text to codes.
        ''' </summary>
        Private foutmeldingField As String

        Private soortFoutIndicatorField As String

        ''' <summary>
        ''' Kept as text rather than Boolean, so callers compare the received string themselves.
        ''' Nothing means the element was missing or nil.
        ''' </summary>
        Private succesIndicatorField As String

        ''' <summary>
        ''' All four members use IsNullable. A Nothing value is written as a nil element, and a nil
        ''' element read back gives Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property foutcode() As String
            Get
                Return Me.foutcodeField
            End Get
            Set(ByVal value As String)
                Me.foutcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property foutmelding() As String
            Get
                Return Me.foutmeldingField
            End Get
            Set(ByVal value As String)
                Me.foutmeldingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property soortFoutIndicator() As String
            Get
                Return Me.soortFoutIndicatorField
            End Get
            Set(ByVal value As String)
                Me.soortFoutIndicatorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property succesIndicator() As String
            Get
                Return Me.succesIndicatorField
            End Get
            Set(ByVal value As String)
                Me.succesIndicatorField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One animal row of a list reply, in the same dieren_v3_0 namespace as the reply that holds
    ''' it. The nested dierVerblijfplaatsType declares that namespace itself. The
    ''' opmerkingenExportwaardigheid array reuses the element type found in dierDetailsResponseType.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0")>  _
    Public Class dierenType
        
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        Private dierWerknummerField As String
        
        Private moederLandcodeField As String
        
        Private moederLevensnummerField As String
        
        ''' <summary>
        ''' Integer? is the same Nullable(Of Integer) as selDierSoort in the request and behaves the
        ''' same way: a nil element comes in as Nothing.
        ''' </summary>
        Private dierSoortField As Integer?
        
        ''' <summary>
        ''' Dates are kept as strings, so nothing parses them on read and whatever text the element
        ''' holds passes through unchanged. datumIngang and datumEinde in dierVerblijfplaatsType
        ''' follow the same rule.
        ''' </summary>
        Private geboorteDatumField As String
        
        Private dierHaarkleurField As String
        
        Private dierGeslachtField As String
        
        Private naamField As String
        
        ''' <summary>
        ''' Each counter below pairs with a Specified flag. The number only reaches the XML when its
        ''' flag is True. On read the flag shows whether the element came back at all, which
        ''' separates a real 0 from a missing value.
        ''' </summary>
        Private aantalEnkelExportwaardigheidField As Integer
        
        Private aantalEnkelExportwaardigheidFieldSpecified As Boolean
        
        Private aantalDubbelExportwaardigheidField As Integer
        
        Private aantalDubbelExportwaardigheidFieldSpecified As Boolean
        
        Private dierLandcodeAliasField As String
        
        Private dierLevensnummerAliasField As String
        
        Private dierWerknummerAliasField As String
        
        Private dierVerblijfplaatsField As dierVerblijfplaatsType
        
        Private opmerkingenExportwaardigheidField() As dierOpmerkingenExportwaardigheidType
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moederLandcode() As String
            Get
                Return Me.moederLandcodeField
            End Get
            Set
                Me.moederLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moederLevensnummer() As String
            Get
                Return Me.moederLevensnummerField
            End Get
            Set
                Me.moederLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierSoort() As Integer?
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: a row with aantalEnkelExportwaardigheid holding 2 and no
        ''' aantalDubbelExportwaardigheid element leaves this at 2 with its flag True. The double
        ''' count stays 0 with its flag False.
        ''' </summary>
        Public Property aantalEnkelExportwaardigheid() As Integer
            Get
                Return Me.aantalEnkelExportwaardigheidField
            End Get
            Set
                Me.aantalEnkelExportwaardigheidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag off the wire; it only steers whether the counter above is
        ''' written and reports whether it was read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalEnkelExportwaardigheidSpecified() As Boolean
            Get
                Return Me.aantalEnkelExportwaardigheidFieldSpecified
            End Get
            Set
                Me.aantalEnkelExportwaardigheidFieldSpecified = value
            End Set
        End Property
        
        Public Property aantalDubbelExportwaardigheid() As Integer
            Get
                Return Me.aantalDubbelExportwaardigheidField
            End Get
            Set
                Me.aantalDubbelExportwaardigheidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalDubbelExportwaardigheidSpecified() As Boolean
            Get
                Return Me.aantalDubbelExportwaardigheidFieldSpecified
            End Get
            Set
                Me.aantalDubbelExportwaardigheidFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierLandcodeAlias() As String
            Get
                Return Me.dierLandcodeAliasField
            End Get
            Set
                Me.dierLandcodeAliasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierLevensnummerAlias() As String
            Get
                Return Me.dierLevensnummerAliasField
            End Get
            Set
                Me.dierLevensnummerAliasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierWerknummerAlias() As String
            Get
                Return Me.dierWerknummerAliasField
            End Get
            Set
                Me.dierWerknummerAliasField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Single optional element without IsNullable. It is omitted when Nothing, and stays
        ''' Nothing after a read when the element is absent.
        ''' </summary>
        Public Property dierVerblijfplaats() As dierVerblijfplaatsType
            Get
                Return Me.dierVerblijfplaatsField
            End Get
            Set
                Me.dierVerblijfplaatsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat repeated elements with this name, shaped like the array of the same name in
        ''' dierDetailsResponseType. A row without remarks leaves the array Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("opmerkingenExportwaardigheid")>  _
        Public Property opmerkingenExportwaardigheid() As dierOpmerkingenExportwaardigheidType()
            Get
                Return Me.opmerkingenExportwaardigheidField
            End Get
            Set
                Me.opmerkingenExportwaardigheidField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    <System.ComponentModel.DesignerCategory("code")>
    <XmlType(Namespace:="http://www.ienr.org/schemas/types/dieren_v3_0")>
    Partial Public Class dierVerblijfplaatsType
        ''' <summary>
        ''' This type is declared in this file, but its XML namespace is dieren_v3_0. The XmlType
        ''' attribute sets the namespace, not the file or the VB namespace.
        ''' </summary>
        Private datumIngangField As String

        ''' <summary>
        ''' Both dates are nil-able strings handled independently. datumEinde can be Nothing or nil
        ''' while datumIngang holds text, and no code here compares the two.
        ''' </summary>
        Private datumEindeField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set(ByVal value As String)
                Me.datumIngangField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing here is written as a nil element, not left out, because of IsNullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set(ByVal value As String)
                Me.datumEindeField = value
            End Set
        End Property
    End Class

End Namespace
