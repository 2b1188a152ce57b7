' Models a movement notification document for XML serialization. A container class holds repeated
' Movement records and four string attributes. Each movement record holds codes, dates, counts and
' three nested repeated lists of Party, Facility and Animal entries. Data flows from the XML into
' the container, down to each movement and then into its nested arrays, and back out the same way
' on writing. The accessors only store and return fields. Some value-typed members carry Specified
' flags and others do not, which decides whether a default value is written.
Option Strict On
Option Explicit On

Namespace ref.be.sanitrace.sanitel
    
    ''' <summary>
    ''' Container type. Its Namespace argument is the namespace its Movement children are read and
    ''' written in, and it matches the one declared on MovementNotificationExportMovement.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationExportSchema")>  _
    Public Class MovementNotificationExport
        
        Private movementField() As MovementNotificationExportMovement
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private returnCodeField As String
        
        Private returnMessageField As String
        
        ''' <summary>
        ''' A named XmlElement makes every array item a Movement element directly under the
        ''' container, with no wrapper element. A Nothing or empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Movement")>  _
        Public Property Movement() As MovementNotificationExportMovement()
            Get
                Return Me.movementField
            End Get
            Set
                Me.movementField = value
            End Set
        End Property
        
        ''' <summary>
        ''' User, SecurityToken, ReturnCode and ReturnMessage are serialized as attributes of the
        ''' container element and are omitted when Nothing. These classes neither fill nor check
        ''' them.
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
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnCode() As String
            Get
                Return Me.returnCodeField
            End Get
            Set
                Me.returnCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnMessage() As String
            Get
                Return Me.returnMessageField
            End Get
            Set
                Me.returnMessageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One movement record. ID, OCR_DTE and the three NOTF_ date fields have no Specified flag, so
    ''' they are always written, as 0 or the default Date if never assigned. RCV_DTE and ANM_CNT are
    ''' written only when their flags are True.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationExportSchema")>  _
    Public Class MovementNotificationExportMovement
        
        ''' <summary>
        ''' A Long with no Specified flag. A record read from XML without an ID element keeps 0,
        ''' which cannot be told apart from an ID of 0.
        ''' </summary>
        Private idField As Long
        
        Private nOTP_CDEField As String
        
        Private nOKD_CDEField As String
        
        Private nOST_CDEField As String
        
        Private rCV_DTEField As Date
        
        Private rCV_DTEFieldSpecified As Boolean
        
        Private oCR_DTEField As Date
        
        Private rEF_NBRField As String
        
        Private eXT_REF_NBRField As String
        
        Private aNTP_CDEField As String
        
        Private aNSB_CDEField As String
        
        Private tASB_CDEField As String
        
        Private aNM_CNTField As Long
        
        Private aNM_CNTFieldSpecified As Boolean
        
        Private aNCO_CDEField As String
        
        Private dOC_NBRField As String
        
        Private ePO_CRF_NBRField As String
        
        Private cTRY_CDE_EPOField As String
        
        Private iMO_CRF_NBRField As String
        
        Private cTRY_CDE_IMOField As String
        
        Private aDPR_CDEField As String
        
        Private lIC_PLTField As String
        
        ''' <summary>
        ''' The properties hand out these same array references. Changing an item obtained from
        ''' Party therefore changes this movement's data.
        ''' </summary>
        Private partyField() As MovementNotificationExportMovementParty
        
        Private facilityField() As MovementNotificationExportMovementFacility
        
        Private animalField() As MovementNotificationExportMovementAnimal
        
        Private nOTF_RCV_DTEField As Date
        
        Private nOTF_USR_CRE_DTEField As Date
        
        Private nOTF_PST_DTEField As Date
        
        Public Property ID() As Long
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property NOTP_CDE() As String
            Get
                Return Me.nOTP_CDEField
            End Get
            Set
                Me.nOTP_CDEField = value
            End Set
        End Property
        
        Public Property NOKD_CDE() As String
            Get
                Return Me.nOKD_CDEField
            End Get
            Set
                Me.nOKD_CDEField = value
            End Set
        End Property
        
        Public Property NOST_CDE() As String
            Get
                Return Me.nOST_CDEField
            End Get
            Set
                Me.nOST_CDEField = value
            End Set
        End Property
        
        Public Property RCV_DTE() As Date
            Get
                Return Me.rCV_DTEField
            End Get
            Set
                Me.rCV_DTEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore hides this flag, and the serializer pairs it with RCV_DTE by name. It omits
        ''' RCV_DTE while the flag is False, and on reading sets the flag True only when the element
        ''' is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RCV_DTESpecified() As Boolean
            Get
                Return Me.rCV_DTEFieldSpecified
            End Get
            Set
                Me.rCV_DTEFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike RCV_DTE, OCR_DTE has no presence flag. A new record therefore writes the default
        ''' Date here unless the caller assigns one.
        ''' </summary>
        Public Property OCR_DTE() As Date
            Get
                Return Me.oCR_DTEField
            End Get
            Set
                Me.oCR_DTEField = value
            End Set
        End Property
        
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property
        
        Public Property EXT_REF_NBR() As String
            Get
                Return Me.eXT_REF_NBRField
            End Get
            Set
                Me.eXT_REF_NBRField = value
            End Set
        End Property
        
        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set
                Me.aNTP_CDEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ANSB_CDE and TASB_CDE are independent string codes. They are written when not Nothing
        ''' and are never derived from ANTP_CDE.
        ''' </summary>
        Public Property ANSB_CDE() As String
            Get
                Return Me.aNSB_CDEField
            End Get
            Set
                Me.aNSB_CDEField = value
            End Set
        End Property
        
        Public Property TASB_CDE() As String
            Get
                Return Me.tASB_CDEField
            End Get
            Set
                Me.tASB_CDEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ANM_CNT is a Long here. While ANM_CNTSpecified is False, a count of 5 is still omitted,
        ''' so both must be set; 0 is written only when the flag is True.
        ''' </summary>
        Public Property ANM_CNT() As Long
            Get
                Return Me.aNM_CNTField
            End Get
            Set
                Me.aNM_CNTField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ANM_CNTSpecified() As Boolean
            Get
                Return Me.aNM_CNTFieldSpecified
            End Get
            Set
                Me.aNM_CNTFieldSpecified = value
            End Set
        End Property
        
        Public Property ANCO_CDE() As String
            Get
                Return Me.aNCO_CDEField
            End Get
            Set
                Me.aNCO_CDEField = value
            End Set
        End Property
        
        Public Property DOC_NBR() As String
            Get
                Return Me.dOC_NBRField
            End Get
            Set
                Me.dOC_NBRField = value
            End Set
        End Property
        
        ''' <summary>
        ''' EPO_CRF_NBR pairs with CTRY_CDE_EPO, and IMO_CRF_NBR with CTRY_CDE_IMO, by name only.
        ''' Each is a separate string, and nothing links or validates the pairs.
        ''' </summary>
        Public Property EPO_CRF_NBR() As String
            Get
                Return Me.ePO_CRF_NBRField
            End Get
            Set
                Me.ePO_CRF_NBRField = value
            End Set
        End Property
        
        Public Property CTRY_CDE_EPO() As String
            Get
                Return Me.cTRY_CDE_EPOField
            End Get
            Set
                Me.cTRY_CDE_EPOField = value
            End Set
        End Property
        
        Public Property IMO_CRF_NBR() As String
            Get
                Return Me.iMO_CRF_NBRField
            End Get
            Set
                Me.iMO_CRF_NBRField = value
            End Set
        End Property
        
        Public Property CTRY_CDE_IMO() As String
            Get
                Return Me.cTRY_CDE_IMOField
            End Get
            Set
                Me.cTRY_CDE_IMOField = value
            End Set
        End Property
        
        Public Property ADPR_CDE() As String
            Get
                Return Me.aDPR_CDEField
            End Get
            Set
                Me.aDPR_CDEField = value
            End Set
        End Property
        
        Public Property LIC_PLT() As String
            Get
                Return Me.lIC_PLTField
            End Get
            Set
                Me.lIC_PLTField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Party, Facility and Animal are each written as repeated elements named after the
        ''' property, placed directly inside the Movement element. A movement with two Party items
        ''' and no Animal array writes two Party elements and no Animal element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Party")>  _
        Public Property Party() As MovementNotificationExportMovementParty()
            Get
                Return Me.partyField
            End Get
            Set
                Me.partyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Facility")>  _
        Public Property Facility() As MovementNotificationExportMovementFacility()
            Get
                Return Me.facilityField
            End Get
            Set
                Me.facilityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' These three arrays start as Nothing on a new record. Code that builds a movement must
        ''' assign each one it wants written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Animal")>  _
        Public Property Animal() As MovementNotificationExportMovementAnimal()
            Get
                Return Me.animalField
            End Get
            Set
                Me.animalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' NOTF_RCV_DTE, NOTF_USR_CRE_DTE and NOTF_PST_DTE are always emitted. If any is left
        ''' unassigned, the XML carries the default Date value for it.
        ''' </summary>
        Public Property NOTF_RCV_DTE() As Date
            Get
                Return Me.nOTF_RCV_DTEField
            End Get
            Set
                Me.nOTF_RCV_DTEField = value
            End Set
        End Property
        
        Public Property NOTF_USR_CRE_DTE() As Date
            Get
                Return Me.nOTF_USR_CRE_DTEField
            End Get
            Set
                Me.nOTF_USR_CRE_DTEField = value
            End Set
        End Property
        
        Public Property NOTF_PST_DTE() As Date
            Get
                Return Me.nOTF_PST_DTEField
            End Get
            Set
                Me.nOTF_PST_DTEField = value
            End Set
        End Property
    End Class
End Namespace
