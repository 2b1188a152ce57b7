' XmlSerializer mappings for the mutaties_v3_0 schema namespace: a request type of selection
' fields, a response type that inherits it and adds order entries and a processing result, and
' types for a period, an ordered mark and name data. The properties only store what they are
' given, and all XML shaping comes from the attributes. No member sets Order, so elements follow
' the order the serializer reflects the properties in, base class first. DebuggerStepThrough makes
' the debugger step over every accessor.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.mutaties.v3

    ''' <summary>
    ''' The XmlInclude lets a serializer built for this request type also write and read a
    ''' raadplegenMutatieOrdersResponseType. That element is written with an xsi:type naming the
    ''' response type, and reading it yields the response object. Without the XmlInclude, passing a
    ''' response where this type is expected makes XmlSerializer throw.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raadplegenMutatieOrdersResponseType))>  _
    Public Class raadplegenMutatieOrdersRequestType

        ''' <summary>
        ''' There is no XmlElement attribute, so a Nothing requestId is left out of the XML rather
        ''' than written as a nil element.
        ''' </summary>
        Private requestIdField As String

        Private selInfoProdCodeField As String

        Private selAanvraagnummerField As String

        Private selOrderVolgnummerField As String

        Private selAanmaakPeriodeField As periodeType

        Public Property requestId() As String
            Get
                Return Me.requestIdField
            End Get
            Set
                Me.requestIdField = value
            End Set
        End Property

        ''' <summary>
        ''' With IsNullable a Nothing value is still written, e.g. &lt;selAanvraagnummer
        ''' xsi:nil="true" /&gt;, while "" gives &lt;selAanvraagnummer /&gt;; reading those back
        ''' gives Nothing and "" again. The same holds for every IsNullable member below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selInfoProdCode() As String
            Get
                Return Me.selInfoProdCodeField
            End Get
            Set
                Me.selInfoProdCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selAanvraagnummer() As String
            Get
                Return Me.selAanvraagnummerField
            End Get
            Set
                Me.selAanvraagnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selOrderVolgnummer() As String
            Get
                Return Me.selOrderVolgnummerField
            End Get
            Set
                Me.selOrderVolgnummerField = value
            End Set
        End Property

        ''' <summary>
        ''' Without an attribute a Nothing period is omitted, and a set one becomes a
        ''' selAanmaakPeriode element holding periodeType's own child elements.
        ''' </summary>
        Public Property selAanmaakPeriode() As periodeType
            Get
                Return Me.selAanmaakPeriodeField
            End Get
            Set
                Me.selAanmaakPeriodeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Because this inherits the request, its XML carries the selection elements ahead of
    ''' mutatieOrder and verwerkingsresultaat.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class raadplegenMutatieOrdersResponseType
        Inherits raadplegenMutatieOrdersRequestType
        
        ''' <summary>
        ''' The array is written as repeated mutatieOrder elements directly under the response with
        ''' no wrapper, so two orders give two siblings. Deserializing gathers all such elements
        ''' into a new array, and a Nothing array writes no element.
        ''' </summary>
        Private mutatieOrderField() As mutatieOrderType
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        ''' <summary>
        ''' IsNullable acts per item here: a Nothing entry in the array becomes a nil mutatieOrder
        ''' element and reads back as a Nothing item, so loops over the array must allow Nothing
        ''' entries.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("mutatieOrder", IsNullable:=True)>  _
        Public Property mutatieOrder() As mutatieOrderType()
            Get
                Return Me.mutatieOrderField
            End Get
            Set
                Me.mutatieOrderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This member has no attribute, so a Nothing result is left out rather than written as
        ''' nil.
        ''' </summary>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Both ends of the period are plain text. Nothing in this type parses them or ties the begin
    ''' to the end.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class periodeType

        ''' <summary>
        ''' As a String, the serializer passes the element text through unchanged and does no date
        ''' validation, so a caller needing a DateTime must parse it.
        ''' </summary>
        Private datumTijdBeginField As String

        Private datumTijdEindeField As String

        Public Property datumTijdBegin() As String
            Get
                Return Me.datumTijdBeginField
            End Get
            Set
                Me.datumTijdBeginField = value
            End Set
        End Property

        ''' <summary>
        ''' The end may be sent as nil, whereas a Nothing begin is omitted, since datumTijdBegin has
        ''' no IsNullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumTijdEinde() As String
            Get
                Return Me.datumTijdEindeField
            End Get
            Set
                Me.datumTijdEindeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' All six members carry IsNullable, so a serialized bestellingMerkType always holds all six
    ''' elements, with xsi:nil for those left Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class bestellingMerkType

        Private idCodeField As String

        Private barcodeField As String

        Private werknrField As String

        Private controlegetalField As String

        ''' <summary>
        ''' When merkVersienummer has no value (HasValue False) it is written as a nil element, and
        ''' 3 is written as the text 3. Reading text that is not an integer makes deserialization
        ''' throw.
        ''' </summary>
        Private merkVersienummerField As System.Nullable(Of Integer)

        Private regel1OormerkField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property idCode() As String
            Get
                Return Me.idCodeField
            End Get
            Set
                Me.idCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property barcode() As String
            Get
                Return Me.barcodeField
            End Get
            Set
                Me.barcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property werknr() As String
            Get
                Return Me.werknrField
            End Get
            Set
                Me.werknrField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property controlegetal() As String
            Get
                Return Me.controlegetalField
            End Get
            Set
                Me.controlegetalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property merkVersienummer() As System.Nullable(Of Integer)
            Get
                Return Me.merkVersienummerField
            End Get
            Set
                Me.merkVersienummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property regel1Oormerk() As String
            Get
                Return Me.regel1OormerkField
            End Get
            Set
                Me.regel1OormerkField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' All five members carry IsNullable, so each one is always written, as nil when it is Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class nawGegevensType

        Private naamField As String

        Private naamVoorlettersField As String

        Private naamVoorvoegselsField As String

        Private naamToevoegingField As String

        ''' <summary>
        ''' adres nests an adresType, and when it is Nothing it is written as a nil adres element
        ''' rather than an empty one.
        ''' </summary>
        Private adresField As adresType

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naamVoorletters() As String
            Get
                Return Me.naamVoorlettersField
            End Get
            Set
                Me.naamVoorlettersField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naamVoorvoegsels() As String
            Get
                Return Me.naamVoorvoegselsField
            End Get
            Set
                Me.naamVoorvoegselsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naamToevoeging() As String
            Get
                Return Me.naamToevoegingField
            End Get
            Set
                Me.naamToevoegingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property adres() As adresType
            Get
                Return Me.adresField
            End Get
            Set
                Me.adresField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' All five members are Strings marked IsNullable, so every serialized entry has all five
    ''' elements and none of them is parsed or checked.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class mutatieOrderType
        
        Private infoProdCodeField As String
        
        Private aanvraagnummerField As String
        
        Private orderVolgnummerField As String
        
        Private aanmaakDatumTijdField As String
        
        ''' <summary>
        ''' The count is held as text, so code needing a number must parse it and handle the Nothing
        ''' that a nil element gives.
        ''' </summary>
        Private aantalVermeldingenField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property infoProdCode() As String
            Get
                Return Me.infoProdCodeField
            End Get
            Set
                Me.infoProdCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property aanvraagnummer() As String
            Get
                Return Me.aanvraagnummerField
            End Get
            Set
                Me.aanvraagnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property orderVolgnummer() As String
            Get
                Return Me.orderVolgnummerField
            End Get
            Set
                Me.orderVolgnummerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like periodeType's dates, this moment stays exactly as the text in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property aanmaakDatumTijd() As String
            Get
                Return Me.aanmaakDatumTijdField
            End Get
            Set
                Me.aanmaakDatumTijdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property aantalVermeldingen() As String
            Get
                Return Me.aantalVermeldingenField
            End Get
            Set
                Me.aantalVermeldingenField = value
            End Set
        End Property
    End Class

End Namespace
