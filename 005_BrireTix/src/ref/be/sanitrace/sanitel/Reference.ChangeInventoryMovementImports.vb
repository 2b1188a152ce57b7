' Defines the XmlSerializer data classes for five import messages: change notifications,
' meat-quality changes, production-quality changes, inventory notifications and movement
' notifications. Each root class holds one array of records plus five caller attributes (User,
' SecurityToken, OnBehalfRole, OnBehalfEntity, UserLanguage), and records in turn hold arrays of
' smaller child records, so a caller builds each message as a tree from the root down. No member
' has logic; the serialization attributes alone decide element names, namespaces and nesting.
' Optional value-type members are paired with an XmlIgnore'd ...Specified flag that must be set
' True before the value is written.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeNotificationImportSc"& _ 
        "hema")>  _
    Partial Public Class ChangeNotificationImport
        
        ''' <summary>
        ''' Root of a change-notification import; AnonymousType with the given namespace makes
        ''' XmlSerializer treat it as an unnamed type whose elements are qualified by that
        ''' namespace. Because the array property uses XmlElement rather than XmlArray, each record
        ''' becomes its own ChangeNotification element directly under the root, so three records
        ''' give three sibling elements with no wrapper, and Nothing gives none.
        ''' </summary>
        Private changeNotificationField() As ChangeNotificationImportChangeNotification
        
        ''' <summary>
        ''' This field and the next four back properties marked XmlAttribute, so they are written as
        ''' attributes on the root element; a field left as Nothing is left out of the XML, while an
        ''' empty string is written as an empty attribute value.
        ''' </summary>
        Private userField As String
        
        ''' <summary>
        ''' Stored and written as an ordinary string attribute beside User; the class neither
        ''' encodes nor checks it, so whatever string is set goes into the XML as given.
        ''' </summary>
        Private securityTokenField As String
        
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        ''' <summary>
        ''' The same five caller attributes recur with the same names on each root class in this
        ''' file, but the classes share no base type, so each message kind must have them filled
        ''' separately.
        ''' </summary>
        Private userLanguageField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ChangeNotification")>  _
        Public Property ChangeNotification() As ChangeNotificationImportChangeNotification()
            Get
                ' Returns the stored array itself, not a copy, so changing its items through this
                ' getter changes what will be serialized.
                Return Me.changeNotificationField
            End Get
            Set
                ' Keeps the reference it is given without copying; later edits by the caller to
                ' that array also show up in this message.
                Me.changeNotificationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                ' No trimming or validation happens here; the value reaches the XML exactly as
                ' set.
                Me.userField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeNotificationImportSc"& _ 
        "hema")>  _
    Partial Public Class ChangeNotificationImportChangeNotification
        
        ''' <summary>
        ''' One record of a change-notification import, in the same namespace as its root. None of
        ''' its members carries an element name, so XmlSerializer writes each as a child element
        ''' named exactly like the property; a string left as Nothing produces no element, while an
        ''' empty string produces an empty one.
        ''' </summary>
        Private nOTP_CDEField As String
        
        Private nOKD_CDEField As String
        
        ''' <summary>
        ''' Has no OCR_DTESpecified companion here, so XmlSerializer writes it even when it was
        ''' never set and still holds DateTime.MinValue, the Date default.
        ''' </summary>
        Private oCR_DTEField As Date
        
        ''' <summary>
        ''' Same rule as OCR_DTE: RCV_DTE is written even if unset, so a caller that forgets it
        ''' sends DateTime.MinValue rather than leaving the element out.
        ''' </summary>
        Private rCV_DTEField As Date
        
        ''' <summary>
        ''' This and the following string codes are not checked for length or allowed values by this
        ''' class; they are serialized exactly as set.
        ''' </summary>
        Private rEF_NBRField As String
        
        Private dOC_NBRField As String
        
        Private aNTP_CDEField As String
        
        Private aNTP_CDE_ALTField As String
        
        Private pATY_CDEField As String
        
        Private fCLT_CDEField As String
        
        Private sNUN_CDEField As String
        
        Private aNML_CDEField As String
        
        Private nORS_CDEField As String
        
        Private rQS_CMNField As String
        
        ''' <summary>
        ''' Nested changes of this record, written as repeated Change elements inside this
        ''' ChangeNotification element with no wrapping element.
        ''' </summary>
        Private changeField() As ChangeNotificationImportChangeNotificationChange
        
        '''<remarks/>
        Public Property NOTP_CDE() As String
            Get
                Return Me.nOTP_CDEField
            End Get
            Set
                ' Stores the string unchanged; because the field is a reference, a later
                ' assignment replaces the value, but the string itself cannot change afterwards.
                Me.nOTP_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NOKD_CDE() As String
            Get
                Return Me.nOKD_CDEField
            End Get
            Set
                Me.nOKD_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OCR_DTE() As Date
            Get
                Return Me.oCR_DTEField
            End Get
            Set
                ' The Kind of the Date set here decides how XmlSerializer writes it: a local value
                ' carries an offset, a UTC value a Z suffix and an unspecified one neither, so the
                ' same clock time can serialize differently.
                Me.oCR_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RCV_DTE() As Date
            Get
                Return Me.rCV_DTEField
            End Get
            Set
                ' Stored as given; nothing here compares RCV_DTE with OCR_DTE or enforces any
                ' order between them.
                Me.rCV_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DOC_NBR() As String
            Get
                Return Me.dOC_NBRField
            End Get
            Set
                Me.dOC_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set
                Me.aNTP_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANTP_CDE_ALT() As String
            Get
                Return Me.aNTP_CDE_ALTField
            End Get
            Set
                Me.aNTP_CDE_ALTField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PATY_CDE() As String
            Get
                Return Me.pATY_CDEField
            End Get
            Set
                Me.pATY_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FCLT_CDE() As String
            Get
                Return Me.fCLT_CDEField
            End Get
            Set
                Me.fCLT_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SNUN_CDE() As String
            Get
                Return Me.sNUN_CDEField
            End Get
            Set
                Me.sNUN_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANML_CDE() As String
            Get
                Return Me.aNML_CDEField
            End Get
            Set
                Me.aNML_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NORS_CDE() As String
            Get
                Return Me.nORS_CDEField
            End Get
            Set
                Me.nORS_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RQS_CMN() As String
            Get
                Return Me.rQS_CMNField
            End Get
            Set
                Me.rQS_CMNField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Change")>  _
        Public Property Change() As ChangeNotificationImportChangeNotificationChange()
            Get
                ' Returns the live array reference; Nothing here means no Change elements are
                ' written for this record.
                Return Me.changeField
            End Get
            Set
                ' An empty array and Nothing both lead to no Change elements being written, so the
                ' receiver sees no difference between them.
                Me.changeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeNotificationImportSc"& _ 
        "hema")>  _
    Partial Public Class ChangeNotificationImportChangeNotificationChange
        
        ''' <summary>
        ''' Leaf of a change notification with three string members; each becomes a child element of
        ''' its Change element, and any one left as Nothing is simply omitted, so VAL_OLD or VAL_NEW
        ''' can be sent without the other.
        ''' </summary>
        Private aTRB_CDEField As String
        
        ''' <summary>
        ''' Both values are plain strings, so a non-text value has to be formatted to text by the
        ''' caller before it is set; nothing in this class converts or compares them.
        ''' </summary>
        Private vAL_OLDField As String
        
        Private vAL_NEWField As String
        
        '''<remarks/>
        Public Property ATRB_CDE() As String
            Get
                ' Plain pass-through to the backing field, as for every accessor in these classes.
                Return Me.aTRB_CDEField
            End Get
            Set
                Me.aTRB_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VAL_OLD() As String
            Get
                Return Me.vAL_OLDField
            End Get
            Set
                Me.vAL_OLDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VAL_NEW() As String
            Get
                Return Me.vAL_NEWField
            End Get
            Set
                Me.vAL_NEWField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeMeatQualityImportSc"& _ 
        "hema")>  _
    Partial Public Class ChangeMeatQualityImport
        
        ''' <summary>
        ''' Root of a meat-quality change import, built like the change-notification root: an array
        ''' of records written as repeated elements plus the same five caller attributes, all in
        ''' this message's own namespace. The element name keeps the spelling
        ''' Changeanimalmeatquality from XmlElement, and because XML names are case-sensitive it
        ''' must stay exactly so for the receiver to match it.
        ''' </summary>
        Private changeanimalmeatqualityField() As ChangeMeatQualityImportChangeanimalmeatquality
        
        ''' <summary>
        ''' Like the other roots, these caller fields become attributes of the root element and are
        ''' dropped from the XML when left as Nothing.
        ''' </summary>
        Private userField As String
        
        Private securityTokenField As String
        
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        Private userLanguageField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Changeanimalmeatquality")>  _
        Public Property Changeanimalmeatquality() As ChangeMeatQualityImportChangeanimalmeatquality()
            Get
                ' Returns the array reference held by the root; callers that append by building a
                ' new array must assign it back through the setter.
                Return Me.changeanimalmeatqualityField
            End Get
            Set
                ' Stores the reference without copying; a VB array has fixed length, so adding
                ' records means assigning a new, larger array here.
                Me.changeanimalmeatqualityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeMeatQualityImportSc"& _ 
        "hema")>  _
    Partial Public Class ChangeMeatQualityImportChangeanimalmeatquality
        
        ''' <summary>
        ''' One meat-quality change record. Neither date has a Specified flag, so both are written
        ''' even when left at DateTime.MinValue, while the two strings are optional and the Animal
        ''' array lists nested animal records.
        ''' </summary>
        Private oCR_DTEField As Date
        
        Private rCV_DTEField As Date
        
        ''' <summary>
        ''' Optional string code; Nothing omits the AMQL_CDE element, an empty string writes an
        ''' empty one.
        ''' </summary>
        Private aMQL_CDEField As String
        
        Private rEF_NBRField As String
        
        ''' <summary>
        ''' Written as repeated Animal elements inside each Changeanimalmeatquality element; this
        ''' Animal class belongs to the meat-quality namespace and is a distinct type from any other
        ''' Animal class in this file.
        ''' </summary>
        Private animalField() As ChangeMeatQualityImportChangeanimalmeatqualityAnimal
        
        '''<remarks/>
        Public Property OCR_DTE() As Date
            Get
                Return Me.oCR_DTEField
            End Get
            Set
                Me.oCR_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RCV_DTE() As Date
            Get
                Return Me.rCV_DTEField
            End Get
            Set
                Me.rCV_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AMQL_CDE() As String
            Get
                Return Me.aMQL_CDEField
            End Get
            Set
                Me.aMQL_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Animal")>  _
        Public Property Animal() As ChangeMeatQualityImportChangeanimalmeatqualityAnimal()
            Get
                ' Returns the stored array; Nothing here yields a record with no Animal children.
                Return Me.animalField
            End Get
            Set
                Me.animalField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeMeatQualityImportSc"& _ 
        "hema")>  _
    Partial Public Class ChangeMeatQualityImportChangeanimalmeatqualityAnimal
        
        ''' <summary>
        ''' Leaf of the meat-quality message with three optional strings; nothing requires any of
        ''' them, so if all three are Nothing an Animal element with no children is still written
        ''' for this item.
        ''' </summary>
        Private fUNC_CDEField As String
        
        Private mACT_CDEField As String
        
        ''' <summary>
        ''' MRK_NBR is kept as a string, so leading zeros or letters in the value survive
        ''' serialization unchanged.
        ''' </summary>
        Private mRK_NBRField As String
        
        '''<remarks/>
        Public Property FUNC_CDE() As String
            Get
                Return Me.fUNC_CDEField
            End Get
            Set
                Me.fUNC_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MACT_CDE() As String
            Get
                Return Me.mACT_CDEField
            End Get
            Set
                Me.mACT_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MRK_NBR() As String
            Get
                Return Me.mRK_NBRField
            End Get
            Set
                Me.mRK_NBRField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeProductionQualityI"& _ 
        "mportSchema")>  _
    Partial Public Class ChangeProductionQualityImport
        
        ''' <summary>
        ''' Root of a production-quality change import, shaped like the other roots: the record
        ''' array is written as repeated ChangeProductionQuality elements and the caller fields as
        ''' attributes, under this message's own namespace.
        ''' </summary>
        Private changeProductionQualityField() As ChangeProductionQualityImportChangeProductionQuality
        
        ''' <summary>
        ''' Caller fields as on the other roots; each is an optional attribute that disappears from
        ''' the XML when Nothing.
        ''' </summary>
        Private userField As String
        
        Private securityTokenField As String
        
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        Private userLanguageField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ChangeProductionQuality")>  _
        Public Property ChangeProductionQuality() As ChangeProductionQualityImportChangeProductionQuality()
            Get
                ' Returns the live array reference, not a copy.
                Return Me.changeProductionQualityField
            End Get
            Set
                Me.changeProductionQualityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeProductionQualityI"& _ 
        "mportSchema")>  _
    Partial Public Class ChangeProductionQualityImportChangeProductionQuality
        
        ''' <summary>
        ''' One production-quality change record: two dates written even when unset, two optional
        ''' strings, and the SanitaryUnit array holding nested child records.
        ''' </summary>
        Private oCR_DTEField As Date
        
        Private rCV_DTEField As Date
        
        ''' <summary>
        ''' Optional reference string, omitted from the XML when Nothing.
        ''' </summary>
        Private rEF_NBRField As String
        
        Private pRQU_CDEField As String
        
        ''' <summary>
        ''' Serialized as repeated SanitaryUnit elements inside each ChangeProductionQuality
        ''' element, with no wrapping element.
        ''' </summary>
        Private sanitaryUnitField() As ChangeProductionQualityImportChangeProductionQualitySanitaryUnit
        
        '''<remarks/>
        Public Property OCR_DTE() As Date
            Get
                Return Me.oCR_DTEField
            End Get
            Set
                Me.oCR_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RCV_DTE() As Date
            Get
                Return Me.rCV_DTEField
            End Get
            Set
                Me.rCV_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PRQU_CDE() As String
            Get
                Return Me.pRQU_CDEField
            End Get
            Set
                Me.pRQU_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SanitaryUnit")>  _
        Public Property SanitaryUnit() As ChangeProductionQualityImportChangeProductionQualitySanitaryUnit()
            Get
                ' Returns the stored array itself; editing an item through it changes the outgoing
                ' XML.
                Return Me.sanitaryUnitField
            End Get
            Set
                Me.sanitaryUnitField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ChangeProductionQualityI"& _ 
        "mportSchema")>  _
    Partial Public Class ChangeProductionQualityImportChangeProductionQualitySanitaryUnit
        
        ''' <summary>
        ''' Leaf of the production-quality message with two optional strings. FUNC_CDE and SNUN_CDE
        ''' also appear on other classes in this file, but those are separate properties in other
        ''' namespaces and must be set on each class independently.
        ''' </summary>
        Private fUNC_CDEField As String
        
        Private sNUN_CDEField As String
        
        '''<remarks/>
        Public Property FUNC_CDE() As String
            Get
                Return Me.fUNC_CDEField
            End Get
            Set
                Me.fUNC_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SNUN_CDE() As String
            Get
                Return Me.sNUN_CDEField
            End Get
            Set
                Me.sNUN_CDEField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/InventoryNotificationImpor"& _ 
        "tSchema")>  _
    Partial Public Class InventoryNotificationImport
        
        ''' <summary>
        ''' Root of an inventory-notification import, shaped like the other roots; its records are
        ''' written as repeated InventoryNotification elements under this message's namespace, with
        ''' the caller fields as root attributes.
        ''' </summary>
        Private inventoryNotificationField() As InventoryNotificationImportInventoryNotification
        
        ''' <summary>
        ''' Caller fields as on the other roots, each an optional attribute of the root element.
        ''' </summary>
        Private userField As String
        
        Private securityTokenField As String
        
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        Private userLanguageField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("InventoryNotification")>  _
        Public Property InventoryNotification() As InventoryNotificationImportInventoryNotification()
            Get
                ' Returns the array reference held by the root.
                Return Me.inventoryNotificationField
            End Get
            Set
                Me.inventoryNotificationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/InventoryNotificationImpor"& _ 
        "tSchema")>  _
    Partial Public Class InventoryNotificationImportInventoryNotification
        
        ''' <summary>
        ''' One inventory record. It shares its leading string codes with the change-notification
        ''' record but has no PATY_CDE, ANML_CDE, NORS_CDE or RQS_CMN, adds CMN, makes OCR_DTE
        ''' optional, and holds Party and Marking arrays in place of Change.
        ''' </summary>
        Private nOTP_CDEField As String
        
        Private nOKD_CDEField As String
        
        ''' <summary>
        ''' Written only while OCR_DTESpecified is True; XmlSerializer finds that flag by the name
        ''' pattern property name plus Specified, so renaming either property breaks the pairing and
        ''' the date is then written every time.
        ''' </summary>
        Private oCR_DTEField As Date
        
        ''' <summary>
        ''' Defaults to False, so a caller who sets OCR_DTE but not this flag sends no OCR_DTE
        ''' element; when reading XML, XmlSerializer sets it True if the element was present.
        ''' </summary>
        Private oCR_DTEFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike OCR_DTE, RCV_DTE has no Specified flag in this record, so it is written even when
        ''' unset and carries DateTime.MinValue in that case.
        ''' </summary>
        Private rCV_DTEField As Date
        
        Private rEF_NBRField As String
        
        Private dOC_NBRField As String
        
        Private aNTP_CDEField As String
        
        Private aNTP_CDE_ALTField As String
        
        Private fCLT_CDEField As String
        
        Private sNUN_CDEField As String
        
        ''' <summary>
        ''' Optional free-text string, serialized as given and omitted when Nothing.
        ''' </summary>
        Private cMNField As String
        
        ''' <summary>
        ''' Written as repeated Party elements inside the InventoryNotification element.
        ''' </summary>
        Private partyField() As InventoryNotificationImportInventoryNotificationParty
        
        ''' <summary>
        ''' Written as repeated Marking elements inside the InventoryNotification element, after the
        ''' Party elements.
        ''' </summary>
        Private markingField() As InventoryNotificationImportInventoryNotificationMarking
        
        '''<remarks/>
        Public Property NOTP_CDE() As String
            Get
                Return Me.nOTP_CDEField
            End Get
            Set
                Me.nOTP_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NOKD_CDE() As String
            Get
                Return Me.nOKD_CDEField
            End Get
            Set
                Me.nOKD_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OCR_DTE() As Date
            Get
                ' Returns the stored date whether or not OCR_DTESpecified is set; a reader of
                ' deserialized data should check the flag before trusting this value.
                Return Me.oCR_DTEField
            End Get
            Set
                Me.oCR_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OCR_DTESpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML; it only steers whether OCR_DTE
                ' is written and records whether it was read.
                Return Me.oCR_DTEFieldSpecified
            End Get
            Set
                ' Setting True with OCR_DTE still unset writes DateTime.MinValue, so the flag and
                ' the date should be set together.
                Me.oCR_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RCV_DTE() As Date
            Get
                Return Me.rCV_DTEField
            End Get
            Set
                Me.rCV_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DOC_NBR() As String
            Get
                Return Me.dOC_NBRField
            End Get
            Set
                Me.dOC_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set
                Me.aNTP_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANTP_CDE_ALT() As String
            Get
                Return Me.aNTP_CDE_ALTField
            End Get
            Set
                Me.aNTP_CDE_ALTField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FCLT_CDE() As String
            Get
                Return Me.fCLT_CDEField
            End Get
            Set
                Me.fCLT_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SNUN_CDE() As String
            Get
                Return Me.sNUN_CDEField
            End Get
            Set
                Me.sNUN_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CMN() As String
            Get
                Return Me.cMNField
            End Get
            Set
                Me.cMNField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Party")>  _
        Public Property Party() As InventoryNotificationImportInventoryNotificationParty()
            Get
                ' Returns the stored Party array reference.
                Return Me.partyField
            End Get
            Set
                Me.partyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Marking")>  _
        Public Property Marking() As InventoryNotificationImportInventoryNotificationMarking()
            Get
                Return Me.markingField
            End Get
            Set
                Me.markingField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/InventoryNotificationImpor"& _ 
        "tSchema")>  _
    Partial Public Class InventoryNotificationImportInventoryNotificationParty
        
        ''' <summary>
        ''' Leaf party entry of an inventory record holding two optional strings, NPTP_CDE and CDE,
        ''' each written as its own child element of Party.
        ''' </summary>
        Private nPTP_CDEField As String
        
        Private cDEField As String
        
        '''<remarks/>
        Public Property NPTP_CDE() As String
            Get
                Return Me.nPTP_CDEField
            End Get
            Set
                Me.nPTP_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CDE() As String
            Get
                Return Me.cDEField
            End Get
            Set
                Me.cDEField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/InventoryNotificationImpor"& _ 
        "tSchema")>  _
    Partial Public Class InventoryNotificationImportInventoryNotificationMarking
        
        ''' <summary>
        ''' Leaf marking entry of an inventory record: four optional strings and a Decimal count.
        ''' </summary>
        Private mACT_CDEField As String
        
        Private nBRField As String
        
        Private cDGField As String
        
        Private rEF_NBRField As String
        
        ''' <summary>
        ''' Decimal without a Specified flag, so CNT is written even when unset and then reads 0; a
        ''' value of 2.5 is written as 2.5 with a dot whatever the thread culture, since
        ''' XmlSerializer formats numbers culture-independently.
        ''' </summary>
        Private cNTField As Decimal
        
        '''<remarks/>
        Public Property MACT_CDE() As String
            Get
                Return Me.mACT_CDEField
            End Get
            Set
                Me.mACT_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NBR() As String
            Get
                Return Me.nBRField
            End Get
            Set
                Me.nBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CDG() As String
            Get
                Return Me.cDGField
            End Get
            Set
                Me.cDGField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CNT() As Decimal
            Get
                ' Returns the stored count; 0 after deserializing may be a sent zero, since this
                ' class keeps no flag that tells it apart from an unset value.
                Return Me.cNTField
            End Get
            Set
                Me.cNTField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationImport"& _ 
        "Schema")>  _
    Partial Public Class MovementNotificationImport
        
        ''' <summary>
        ''' Root of a movement-notification import, shaped like the other roots; records are written
        ''' as repeated MovementNotification elements in this message's namespace, with the caller
        ''' fields as root attributes.
        ''' </summary>
        Private movementNotificationField() As MovementNotificationImportMovementNotification
        
        ''' <summary>
        ''' Caller fields as on the other roots, each written as an optional attribute of the root
        ''' element.
        ''' </summary>
        Private userField As String
        
        Private securityTokenField As String
        
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        Private userLanguageField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MovementNotification")>  _
        Public Property MovementNotification() As MovementNotificationImportMovementNotification()
            Get
                ' Returns the array reference held by the root, not a copy.
                Return Me.movementNotificationField
            End Get
            Set
                Me.movementNotificationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationImport"& _ 
        "Schema")>  _
    Partial Public Class MovementNotificationImportMovementNotification
        
        ''' <summary>
        ''' One movement record, the largest in the file. Of its value-type members, all but
        ''' NORE_NOTF_ID_FRM have a Specified flag, so each of those is left out of the XML unless
        ''' its flag is True, while the strings are left out when Nothing and the Party, Facility
        ''' and Animal arrays hold nested records.
        ''' </summary>
        Private nOTP_CDEField As String
        
        Private nOKD_CDEField As String
        
        ''' <summary>
        ''' Here OCR_DTE is optional, unlike in the change-notification record, and is written only
        ''' with OCR_DTESpecified set True.
        ''' </summary>
        Private oCR_DTEField As Date
        
        Private oCR_DTEFieldSpecified As Boolean
        
        ''' <summary>
        ''' UNL_DTE follows the same pairing: set the date and UNL_DTESpecified together, or the
        ''' element is not written.
        ''' </summary>
        Private uNL_DTEField As Date
        
        Private uNL_DTEFieldSpecified As Boolean
        
        ''' <summary>
        ''' In this record RCV_DTE also gets a flag, so it can be omitted; in the inventory record
        ''' the same-named date cannot.
        ''' </summary>
        Private rCV_DTEField As Date
        
        Private rCV_DTEFieldSpecified As Boolean
        
        Private rEF_NBRField As String
        
        Private dOC_NBRField As String
        
        Private aNTP_CDEField As String
        
        Private aNSB_CDEField As String
        
        Private tASB_CDEField As String
        
        ''' <summary>
        ''' Example: ANM_CNT set to 12 with ANM_CNTSpecified False writes nothing; with the flag
        ''' True it writes an ANM_CNT element whose text is 12.
        ''' </summary>
        Private aNM_CNTField As Decimal
        
        Private aNM_CNTFieldSpecified As Boolean
        
        Private aNCO_CDEField As String
        
        Private cRF_NBRField As String
        
        Private lIC_PLTField As String
        
        ''' <summary>
        ''' Country strings for both ends are passed as given; this class does not check that they
        ''' differ or that either is set.
        ''' </summary>
        Private cTRY_CDE_FRMField As String
        
        Private cTRY_CDE_TOField As String
        
        Private aDPR_CDEField As String
        
        ''' <summary>
        ''' Boolean with a Specified flag, so three states can be sent: absent, true or false. False
        ''' with VRV_IDN_CRD_FLGSpecified True writes false, while the flag left False writes no
        ''' element.
        ''' </summary>
        Private vRV_IDN_CRD_FLGField As Boolean
        
        Private vRV_IDN_CRD_FLGFieldSpecified As Boolean
        
        Private cMNField As String
        
        ''' <summary>
        ''' Long with no Specified flag, so it is written even when unset and then carries 0.
        ''' </summary>
        Private nORE_NOTF_ID_FRMField As Long
        
        ''' <summary>
        ''' Same three-state scheme as VRV_IDN_CRD_FLG: the flag decides whether
        ''' RETURN_ALL_ANOMALIES appears at all, and the Boolean decides its text.
        ''' </summary>
        Private rETURN_ALL_ANOMALIESField As Boolean
        
        Private rETURN_ALL_ANOMALIESFieldSpecified As Boolean
        
        Private aNDT_CDEField As String
        
        ''' <summary>
        ''' Optional date paired with NOMV_ORI_BTH_DTESpecified; left out of the XML unless that
        ''' flag is True.
        ''' </summary>
        Private nOMV_ORI_BTH_DTEField As Date
        
        Private nOMV_ORI_BTH_DTEFieldSpecified As Boolean
        
        ''' <summary>
        ''' Optional strings for both ends; each is omitted when Nothing.
        ''' </summary>
        Private nOMV_ORI_FLCK_EXT_REF_NBRField As String
        
        Private nOMV_DST_FLCK_EXT_REF_NBRField As String
        
        ''' <summary>
        ''' Written as repeated Party elements inside the MovementNotification element.
        ''' </summary>
        Private partyField() As MovementNotificationImportMovementNotificationParty
        
        ''' <summary>
        ''' Written as repeated Facility elements inside the MovementNotification element.
        ''' </summary>
        Private facilityField() As MovementNotificationImportMovementNotificationFacility
        
        ''' <summary>
        ''' Written as repeated Animal elements inside the MovementNotification element.
        ''' </summary>
        Private animalField() As MovementNotificationImportMovementNotificationAnimal
        
        '''<remarks/>
        Public Property NOTP_CDE() As String
            Get
                Return Me.nOTP_CDEField
            End Get
            Set
                Me.nOTP_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NOKD_CDE() As String
            Get
                Return Me.nOKD_CDEField
            End Get
            Set
                Me.nOKD_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OCR_DTE() As Date
            Get
                Return Me.oCR_DTEField
            End Get
            Set
                Me.oCR_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OCR_DTESpecified() As Boolean
            Get
                Return Me.oCR_DTEFieldSpecified
            End Get
            Set
                ' Needed only for serializing: setting it True makes XmlSerializer write OCR_DTE,
                ' and it is also set by XmlSerializer when OCR_DTE is read.
                Me.oCR_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UNL_DTE() As Date
            Get
                Return Me.uNL_DTEField
            End Get
            Set
                Me.uNL_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UNL_DTESpecified() As Boolean
            Get
                Return Me.uNL_DTEFieldSpecified
            End Get
            Set
                Me.uNL_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RCV_DTE() As Date
            Get
                Return Me.rCV_DTEField
            End Get
            Set
                Me.rCV_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RCV_DTESpecified() As Boolean
            Get
                Return Me.rCV_DTEFieldSpecified
            End Get
            Set
                Me.rCV_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DOC_NBR() As String
            Get
                Return Me.dOC_NBRField
            End Get
            Set
                Me.dOC_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set
                Me.aNTP_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANSB_CDE() As String
            Get
                Return Me.aNSB_CDEField
            End Get
            Set
                Me.aNSB_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TASB_CDE() As String
            Get
                Return Me.tASB_CDEField
            End Get
            Set
                Me.tASB_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANM_CNT() As Decimal
            Get
                Return Me.aNM_CNTField
            End Get
            Set
                ' Storing a count here does not by itself cause it to be sent; ANM_CNTSpecified
                ' must also be True.
                Me.aNM_CNTField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ANM_CNTSpecified() As Boolean
            Get
                Return Me.aNM_CNTFieldSpecified
            End Get
            Set
                Me.aNM_CNTFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANCO_CDE() As String
            Get
                Return Me.aNCO_CDEField
            End Get
            Set
                Me.aNCO_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CRF_NBR() As String
            Get
                Return Me.cRF_NBRField
            End Get
            Set
                Me.cRF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LIC_PLT() As String
            Get
                Return Me.lIC_PLTField
            End Get
            Set
                Me.lIC_PLTField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CTRY_CDE_FRM() As String
            Get
                Return Me.cTRY_CDE_FRMField
            End Get
            Set
                Me.cTRY_CDE_FRMField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CTRY_CDE_TO() As String
            Get
                Return Me.cTRY_CDE_TOField
            End Get
            Set
                Me.cTRY_CDE_TOField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ADPR_CDE() As String
            Get
                Return Me.aDPR_CDEField
            End Get
            Set
                Me.aDPR_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VRV_IDN_CRD_FLG() As Boolean
            Get
                Return Me.vRV_IDN_CRD_FLGField
            End Get
            Set
                Me.vRV_IDN_CRD_FLGField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VRV_IDN_CRD_FLGSpecified() As Boolean
            Get
                Return Me.vRV_IDN_CRD_FLGFieldSpecified
            End Get
            Set
                Me.vRV_IDN_CRD_FLGFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CMN() As String
            Get
                Return Me.cMNField
            End Get
            Set
                Me.cMNField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NORE_NOTF_ID_FRM() As Long
            Get
                ' Returns 0 after deserializing if the element held 0 or was absent; no flag tells
                ' these cases apart.
                Return Me.nORE_NOTF_ID_FRMField
            End Get
            Set
                Me.nORE_NOTF_ID_FRMField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RETURN_ALL_ANOMALIES() As Boolean
            Get
                Return Me.rETURN_ALL_ANOMALIESField
            End Get
            Set
                Me.rETURN_ALL_ANOMALIESField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RETURN_ALL_ANOMALIESSpecified() As Boolean
            Get
                Return Me.rETURN_ALL_ANOMALIESFieldSpecified
            End Get
            Set
                Me.rETURN_ALL_ANOMALIESFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANDT_CDE() As String
            Get
                Return Me.aNDT_CDEField
            End Get
            Set
                Me.aNDT_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NOMV_ORI_BTH_DTE() As Date
            Get
                Return Me.nOMV_ORI_BTH_DTEField
            End Get
            Set
                Me.nOMV_ORI_BTH_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NOMV_ORI_BTH_DTESpecified() As Boolean
            Get
                Return Me.nOMV_ORI_BTH_DTEFieldSpecified
            End Get
            Set
                Me.nOMV_ORI_BTH_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NOMV_ORI_FLCK_EXT_REF_NBR() As String
            Get
                Return Me.nOMV_ORI_FLCK_EXT_REF_NBRField
            End Get
            Set
                Me.nOMV_ORI_FLCK_EXT_REF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NOMV_DST_FLCK_EXT_REF_NBR() As String
            Get
                Return Me.nOMV_DST_FLCK_EXT_REF_NBRField
            End Get
            Set
                Me.nOMV_DST_FLCK_EXT_REF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Party")>  _
        Public Property Party() As MovementNotificationImportMovementNotificationParty()
            Get
                ' Returns the stored Party array reference.
                Return Me.partyField
            End Get
            Set
                Me.partyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Facility")>  _
        Public Property Facility() As MovementNotificationImportMovementNotificationFacility()
            Get
                Return Me.facilityField
            End Get
            Set
                Me.facilityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Animal")>  _
        Public Property Animal() As MovementNotificationImportMovementNotificationAnimal()
            Get
                Return Me.animalField
            End Get
            Set
                Me.animalField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MovementNotificationImport"& _ 
        "Schema")>  _
    Partial Public Class MovementNotificationImportMovementNotificationParty
        
        ''' <summary>
        ''' Same two members as the inventory Party class, but a distinct type in the movement
        ''' namespace, so a Party from one message cannot be put in the other; its NPTP_CDE and CDE
        ''' values must be copied into a new object instead.
        ''' </summary>
        Private nPTP_CDEField As String
        
        Private cDEField As String
        
        '''<remarks/>
        Public Property NPTP_CDE() As String
            Get
                Return Me.nPTP_CDEField
            End Get
            Set
                Me.nPTP_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CDE() As String
            Get
                ' Returns the stored code; Nothing means the CDE element is left out of this Party
                ' element.
                Return Me.cDEField
            End Get
            Set
                ' Stores the code as given without checking it against NPTP_CDE or any list of
                ' values.
                Me.cDEField = value
            End Set
        End Property
    End Class
    
End Namespace
