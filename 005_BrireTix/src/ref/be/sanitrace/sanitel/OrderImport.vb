' XML-serializable classes describing an order import message for the namespace declared in their
' type attributes. OrderImport is the root: it carries caller context as XML attributes and holds
' repeated Order elements. Each OrderImportOrder holds a party, a facility, repeated order lines,
' dates, delivery and invoice address fields, archive numbers and optional flags. XmlSerializer
' maps the graph to and from XML by reflection, so the member names, types and attributes define
' the wire format. The optional Boolean values each have a companion Specified property that
' decides whether the element is written.
Namespace ref.be.sanitrace.sanitel
    
    ''' <summary>
    ''' Being anonymous, the type is not written as a named schema type. The namespace argument
    ''' places its elements under that XML namespace, so renaming the class does not change the
    ''' element names it reads or writes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/OrderImportSchema")>  _
    Public Class OrderImport
        
        ''' <summary>
        ''' Null or empty means no Order elements are emitted; on reading, the serializer builds
        ''' this array from however many Order elements it finds.
        ''' </summary>
        Private orderField() As OrderImportOrder
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        Private userLanguageField As String
        
        ''' <summary>
        ''' Because XmlElement is on an array, each item becomes its own Order element directly
        ''' under the root, with no wrapping element, and each one maps to an OrderImportOrder.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Order")>  _
        Public Property Order() As OrderImportOrder()
            Get
                Return Me.orderField
            End Get
            Set
                Me.orderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute of the root element rather than as a child; XmlSerializer omits
        ''' the attribute when the value is Nothing, and leaves it Nothing when the attribute is
        ''' absent on reading.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized the same way as User: a plain string attribute, passed through as is.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This and OnBehalfEntity are independent string attributes; the code does not check them
        ''' against each other.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property UserLanguage() As String
            Get
                Return Me.userLanguageField
            End Get
            Set
                Me.userLanguageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Members without XML attributes are serialized as child elements named exactly as the
    ''' properties, so names such as ORDR_DLV_NAM are the element names on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/OrderImportSchema")>  _
    Public Class OrderImportOrder
        
        Private orderPartyField As OrderImportOrderOrderParty
        
        Private orderFacilityField As OrderImportOrderOrderFacility
        
        Private orderLinesField() As OrderImportOrderOrderLines
        
        ''' <summary>
        ''' Date has no Specified companion, so it is always written; if never set it holds Date's
        ''' default value of 1 January year 1, and that is what gets serialized.
        ''' </summary>
        Private oRDR_RCV_DTEField As Date
        
        Private oRDR_PST_DTEField As Date
        
        ''' <summary>
        ''' On serialization this value is written only when oRDR_DLV_DIF_FLGFieldSpecified is True;
        ''' otherwise the element is left out even if this is True.
        ''' </summary>
        Private oRDR_DLV_DIF_FLGField As Boolean
        
        ''' <summary>
        ''' Set to True by the serializer when the element is present in input XML, so False after
        ''' reading means the element was absent, not that the flag was false.
        ''' </summary>
        Private oRDR_DLV_DIF_FLGFieldSpecified As Boolean
        
        Private oRDR_DLV_NAMField As String
        
        Private oRDR_DLV_AL1Field As String
        
        Private oRDR_DLV_ZIPField As String
        
        Private oRDR_DLV_CTYField As String
        
        Private oRDR_DLV_CTRY_CDEField As String
        
        Private oRDR_IVC_DIF_FLGField As Boolean
        
        Private oRDR_IVC_DIF_FLGFieldSpecified As Boolean
        
        Private oRDR_IVC_NAMField As String
        
        Private oRDR_IVC_AL1Field As String
        
        Private oRDR_IVC_ZIPField As String
        
        Private oRDR_IVC_CTYField As String
        
        Private oRDR_IVC_CTRY_CDEField As String
        
        Private oRDR_ARC_NBRField As String
        
        Private oRDR_ARC_BOX_NBRField As String
        
        Private oRDR_ARC_ENL_NBRField As String
        
        Private oRDR_ARC_LNE_NBRField As String
        
        Private rETURN_ALL_ANOMALIESField As Boolean
        
        Private rETURN_ALL_ANOMALIESFieldSpecified As Boolean
        
        Public Property OrderParty() As OrderImportOrderOrderParty
            Get
                Return Me.orderPartyField
            End Get
            Set
                Me.orderPartyField = value
            End Set
        End Property
        
        Public Property OrderFacility() As OrderImportOrderOrderFacility
            Get
                Return Me.orderFacilityField
            End Get
            Set
                Me.orderFacilityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same flattening as Order on the root: each line is a separate OrderLines element under
        ''' Order, and a null array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("OrderLines")>  _
        Public Property OrderLines() As OrderImportOrderOrderLines()
            Get
                Return Me.orderLinesField
            End Get
            Set
                Me.orderLinesField = value
            End Set
        End Property
        
        Public Property ORDR_RCV_DTE() As Date
            Get
                Return Me.oRDR_RCV_DTEField
            End Get
            Set
                Me.oRDR_RCV_DTEField = value
            End Set
        End Property
        
        Public Property ORDR_PST_DTE() As Date
            Get
                Return Me.oRDR_PST_DTEField
            End Get
            Set
                Me.oRDR_PST_DTEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' To send this flag, set both this property and ORDR_DLV_DIF_FLGSpecified; setting only
        ''' the value leaves it out of the XML.
        ''' </summary>
        Public Property ORDR_DLV_DIF_FLG() As Boolean
            Get
                Return Me.oRDR_DLV_DIF_FLGField
            End Get
            Set
                Me.oRDR_DLV_DIF_FLGField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this out of the XML itself; XmlSerializer still finds it by the name
        ''' pattern value name plus Specified, and uses it to decide whether ORDR_DLV_DIF_FLG is
        ''' emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ORDR_DLV_DIF_FLGSpecified() As Boolean
            Get
                Return Me.oRDR_DLV_DIF_FLGFieldSpecified
            End Get
            Set
                Me.oRDR_DLV_DIF_FLGFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The delivery address strings are written only when not Nothing; the code ties none of
        ''' them to ORDR_DLV_DIF_FLG.
        ''' </summary>
        Public Property ORDR_DLV_NAM() As String
            Get
                Return Me.oRDR_DLV_NAMField
            End Get
            Set
                Me.oRDR_DLV_NAMField = value
            End Set
        End Property
        
        Public Property ORDR_DLV_AL1() As String
            Get
                Return Me.oRDR_DLV_AL1Field
            End Get
            Set
                Me.oRDR_DLV_AL1Field = value
            End Set
        End Property
        
        Public Property ORDR_DLV_ZIP() As String
            Get
                Return Me.oRDR_DLV_ZIPField
            End Get
            Set
                Me.oRDR_DLV_ZIPField = value
            End Set
        End Property
        
        Public Property ORDR_DLV_CTY() As String
            Get
                Return Me.oRDR_DLV_CTYField
            End Get
            Set
                Me.oRDR_DLV_CTYField = value
            End Set
        End Property
        
        Public Property ORDR_DLV_CTRY_CDE() As String
            Get
                Return Me.oRDR_DLV_CTRY_CDEField
            End Get
            Set
                Me.oRDR_DLV_CTRY_CDEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same value and Specified pairing as ORDR_DLV_DIF_FLG, applied to the invoice address
        ''' group.
        ''' </summary>
        Public Property ORDR_IVC_DIF_FLG() As Boolean
            Get
                Return Me.oRDR_IVC_DIF_FLGField
            End Get
            Set
                Me.oRDR_IVC_DIF_FLGField = value
            End Set
        End Property
        
        ''' <summary>
        ''' For example, with ORDR_IVC_DIF_FLG = True and this False, the output has no
        ''' ORDR_IVC_DIF_FLG element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ORDR_IVC_DIF_FLGSpecified() As Boolean
            Get
                Return Me.oRDR_IVC_DIF_FLGFieldSpecified
            End Get
            Set
                Me.oRDR_IVC_DIF_FLGFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The invoice address strings follow the delivery set one for one and are serialized the
        ''' same way.
        ''' </summary>
        Public Property ORDR_IVC_NAM() As String
            Get
                Return Me.oRDR_IVC_NAMField
            End Get
            Set
                Me.oRDR_IVC_NAMField = value
            End Set
        End Property
        
        Public Property ORDR_IVC_AL1() As String
            Get
                Return Me.oRDR_IVC_AL1Field
            End Get
            Set
                Me.oRDR_IVC_AL1Field = value
            End Set
        End Property
        
        Public Property ORDR_IVC_ZIP() As String
            Get
                Return Me.oRDR_IVC_ZIPField
            End Get
            Set
                Me.oRDR_IVC_ZIPField = value
            End Set
        End Property
        
        Public Property ORDR_IVC_CTY() As String
            Get
                Return Me.oRDR_IVC_CTYField
            End Get
            Set
                Me.oRDR_IVC_CTYField = value
            End Set
        End Property
        
        Public Property ORDR_IVC_CTRY_CDE() As String
            Get
                Return Me.oRDR_IVC_CTRY_CDEField
            End Get
            Set
                Me.oRDR_IVC_CTRY_CDEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four archive numbers are kept as strings, so the serializer passes their text
        ''' through without numeric parsing or range checks.
        ''' </summary>
        Public Property ORDR_ARC_NBR() As String
            Get
                Return Me.oRDR_ARC_NBRField
            End Get
            Set
                Me.oRDR_ARC_NBRField = value
            End Set
        End Property
        
        Public Property ORDR_ARC_BOX_NBR() As String
            Get
                Return Me.oRDR_ARC_BOX_NBRField
            End Get
            Set
                Me.oRDR_ARC_BOX_NBRField = value
            End Set
        End Property
        
        Public Property ORDR_ARC_ENL_NBR() As String
            Get
                Return Me.oRDR_ARC_ENL_NBRField
            End Get
            Set
                Me.oRDR_ARC_ENL_NBRField = value
            End Set
        End Property
        
        Public Property ORDR_ARC_LNE_NBR() As String
            Get
                Return Me.oRDR_ARC_LNE_NBRField
            End Get
            Set
                Me.oRDR_ARC_LNE_NBRField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same value and Specified pairing: the element is written only when
        ''' RETURN_ALL_ANOMALIESSpecified is True.
        ''' </summary>
        Public Property RETURN_ALL_ANOMALIES() As Boolean
            Get
                Return Me.rETURN_ALL_ANOMALIESField
            End Get
            Set
                Me.rETURN_ALL_ANOMALIESField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When reading a message without the RETURN_ALL_ANOMALIES element, this stays False and
        ''' RETURN_ALL_ANOMALIES keeps its default of False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RETURN_ALL_ANOMALIESSpecified() As Boolean
            Get
                Return Me.rETURN_ALL_ANOMALIESFieldSpecified
            End Get
            Set
                Me.rETURN_ALL_ANOMALIESFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Maps the OrderParty child of an order; like the other types, it is anonymous and carries the
    ''' same namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/OrderImportSchema")>  _
    Public Class OrderImportOrderOrderParty
        
        Private cDEField As String
        
        ''' <summary>
        ''' Serialized as a CDE child element of OrderParty; left Nothing, the element is omitted
        ''' and OrderParty is written empty.
        ''' </summary>
        Public Property CDE() As String
            Get
                Return Me.cDEField
            End Get
            Set
                Me.cDEField = value
            End Set
        End Property
    End Class

End Namespace
