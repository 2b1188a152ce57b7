' Defines the XmlSerializer-shaped payloads for two overview export requests:
' AnimalOverviewExportRequest with repeated Animal filter items, and
' AnimalMovementNotificationOverviewExportRequest with repeated Movement items. Each request keeps
' its caller context in attributes and its items as child elements, in its own schema namespace.
' Optional value-type members use the paired XxxSpecified Boolean convention: XmlSerializer writes
' the value only when the flag is True and sets the flag when reading, so callers must set both
' the value and its flag. Strings and arrays need no flag, since Nothing already means absent.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalOverviewExportRequestS" &
                                                            "chema")> _
    Public Class AnimalOverviewExportRequest

        ''' <summary>
        ''' Each array item is written as its own Animal element directly under the request, with no
        ''' enclosing list element; Nothing or a zero-length array sends no Animal elements.
        ''' </summary>
        Private animalField() As AnimalOverviewExportRequestAnimal

        ''' <summary>
        ''' User, SecurityToken, ResultIndex, OnBehalfRole, OnBehalfEntity and UserLanguage all
        ''' become attributes of the request element rather than child elements.
        ''' </summary>
        Private userField As String

        Private securityTokenField As String

        ''' <summary>
        ''' An Integer cannot be Nothing, so its default 0 would look the same as a real 0;
        ''' resultIndexFieldSpecified decides instead whether the attribute is written at all.
        ''' </summary>
        Private resultIndexField As Integer

        ''' <summary>
        ''' Backing flag for ResultIndexSpecified, which XmlIgnore keeps out of the XML. Example:
        ''' ResultIndex = 5 with this flag False writes no ResultIndex attribute; with it True the
        ''' request carries ResultIndex="5". When reading, XmlSerializer sets it True only if the
        ''' attribute was present.
        ''' </summary>
        Private resultIndexFieldSpecified As Boolean

        Private onBehalfRoleField As String

        Private onBehalfEntityField As String

        Private userLanguageField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Animal")>
        Public Property Animal() As AnimalOverviewExportRequestAnimal()
            Get
                ' Returns the stored array itself, not a copy, so changes made to its items after
                ' assignment are what XmlSerializer writes.
                Return Me.animalField
            End Get
            Set
                Me.animalField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property ResultIndex() As Integer
            Get
                ' Returns the stored value whether or not ResultIndexSpecified is set; code
                ' reading a deserialized instance should check the flag before trusting a 0.
                Return Me.resultIndexField
            End Get
            Set
                ' Setting the value does not touch resultIndexFieldSpecified; callers must also
                ' set ResultIndexSpecified = True, or the value is dropped on serialization.
                Me.resultIndexField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ResultIndexSpecified() As Boolean
            Get
                ' XmlSerializer finds this property by its name pattern, the property name plus
                ' Specified; renaming either one breaks the pairing, and the attribute would then
                ' always be written.
                Return Me.resultIndexFieldSpecified
            End Get
            Set
                Me.resultIndexFieldSpecified = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property UserLanguage() As String
            Get
                Return Me.userLanguageField
            End Get
            Set
                Me.userLanguageField = Value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalOverviewExportRequestS" &
                                                                  "chema")> _
    Public Class AnimalOverviewExportRequestAnimal

        ''' <summary>
        ''' The string members below become child elements named after their properties, written in
        ''' declaration order. A member left Nothing is omitted, which makes every string in this
        ''' class optional on the wire.
        ''' </summary>
        Private cDEField As String

        Private aNTP_CDEField As String

        Private pRUN_REF_NBRField As String

        Private fCLT_CDEField As String

        Private sNUN_CDEField As String

        ''' <summary>
        ''' Date is a value type, so absence is expressed through uPD_DTE_FRMFieldSpecified; when
        ''' the date is written, XmlSerializer uses the xs:dateTime form, time of day included.
        ''' </summary>
        Private uPD_DTE_FRMField As Date

        ''' <summary>
        ''' UPD_DTE_FRM appears in the XML only when this flag is True. Left False, even an assigned
        ''' date is not sent, and the unset default DateTime.MinValue is never sent by accident.
        ''' </summary>
        Private uPD_DTE_FRMFieldSpecified As Boolean

        ''' <summary>
        ''' Follows the same pattern as UPD_DTE_FRM: the value is written only when
        ''' uPD_DTE_TOFieldSpecified is True, so the two dates can be sent independently, either one
        ''' alone or both.
        ''' </summary>
        Private uPD_DTE_TOField As Date

        Private uPD_DTE_TOFieldSpecified As Boolean

        Private tRGR_CDEField As String

        Private cDE_MHRField As String

        '''<remarks/>
        Public Property CDE() As String
            Get
                ' CDE is the first child element of each Animal item; moving property declarations
                ' changes the element order XmlSerializer produces.
                Return Me.cDEField
            End Get
            Set
                Me.cDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set
                Me.aNTP_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property PRUN_REF_NBR() As String
            Get
                ' Like the other strings of this class, an empty string still writes an empty
                ' PRUN_REF_NBR element, whereas Nothing writes none.
                Return Me.pRUN_REF_NBRField
            End Get
            Set
                Me.pRUN_REF_NBRField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property FCLT_CDE() As String
            Get
                Return Me.fCLT_CDEField
            End Get
            Set
                Me.fCLT_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property SNUN_CDE() As String
            Get
                Return Me.sNUN_CDEField
            End Get
            Set
                Me.sNUN_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property UPD_DTE_FRM() As Date
            Get
                Return Me.uPD_DTE_FRMField
            End Get
            Set
                ' Assigning a date leaves UPD_DTE_FRMSpecified unchanged; set both before
                ' serializing.
                Me.uPD_DTE_FRMField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property UPD_DTE_FRMSpecified() As Boolean
            Get
                Return Me.uPD_DTE_FRMFieldSpecified
            End Get
            Set
                Me.uPD_DTE_FRMFieldSpecified = Value
            End Set
        End Property

        '''<remarks/>
        Public Property UPD_DTE_TO() As Date
            Get
                Return Me.uPD_DTE_TOField
            End Get
            Set
                Me.uPD_DTE_TOField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property UPD_DTE_TOSpecified() As Boolean
            Get
                ' Read this after deserialization to tell a missing UPD_DTE_TO from one that was
                ' sent; the date field alone cannot show the difference.
                Return Me.uPD_DTE_TOFieldSpecified
            End Get
            Set
                Me.uPD_DTE_TOFieldSpecified = Value
            End Set
        End Property

        '''<remarks/>
        Public Property TRGR_CDE() As String
            Get
                Return Me.tRGR_CDEField
            End Get
            Set
                Me.tRGR_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property CDE_MHR() As String
            Get
                Return Me.cDE_MHRField
            End Get
            Set
                Me.cDE_MHRField = Value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalMovementNotificationOv" &
                                                            "erviewExportRequestSchema")> _
    Public Class AnimalMovementNotificationOverviewExportRequest

        ''' <summary>
        ''' Items are written as repeated Movement elements directly under the request, without a
        ''' wrapper; Nothing sends none.
        ''' </summary>
        Private movementField() As AnimalMovementNotificationOverviewExportRequestMovement

        Private userField As String

        Private securityTokenField As String

        ''' <summary>
        ''' ReturnCode and ReturnMessage are ordinary string attributes on this request, written
        ''' only when not Nothing, like the caller context attributes around them.
        ''' </summary>
        Private returnCodeField As String

        Private returnMessageField As String

        Private onBehalfRoleField As String

        Private onBehalfEntityField As String

        Private userLanguageField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Movement")> _
        Public Property Movement() As AnimalMovementNotificationOverviewExportRequestMovement()
            Get
                Return Me.movementField
            End Get
            Set
                Me.movementField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ReturnCode() As String
            Get
                ' Returned as stored; XmlSerializer leaves the attribute out entirely while this
                ' is Nothing.
                Return Me.returnCodeField
            End Get
            Set
                Me.returnCodeField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ReturnMessage() As String
            Get
                Return Me.returnMessageField
            End Get
            Set
                Me.returnMessageField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property UserLanguage() As String
            Get
                Return Me.userLanguageField
            End Get
            Set
                Me.userLanguageField = Value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalMovementNotificationOv" &
                                                                  "erviewExportRequestSchema")> _
    Public Class AnimalMovementNotificationOverviewExportRequestMovement

        ''' <summary>
        ''' NOTF_ID is a Long, so the 0 of an untouched instance would look like a real identifier;
        ''' it is written as an element only while nOTF_IDFieldSpecified is True.
        ''' </summary>
        Private nOTF_IDField As Long

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. Example: NOTF_ID = 42 with this flag
        ''' False sends no NOTF_ID element; after NOTF_IDSpecified = True the element carries 42.
        ''' </summary>
        Private nOTF_IDFieldSpecified As Boolean

        ''' <summary>
        ''' NOTP_CDE, NOKD_CDE and NOST_CDE are optional string elements: each is omitted when
        ''' Nothing and otherwise written in declaration order.
        ''' </summary>
        Private nOTP_CDEField As String

        Private nOKD_CDEField As String

        Private nOST_CDEField As String

        ''' <summary>
        ''' DTE_FRM and DTE_TO each carry their own Specified flag, so either can be sent without
        ''' the other.
        ''' </summary>
        Private dTE_FRMField As Date

        ''' <summary>
        ''' Must be True for DTE_FRM to be written. When deserializing, XmlSerializer sets it True
        ''' only if a DTE_FRM element was present, so a False flag means the date field holds its
        ''' default rather than data.
        ''' </summary>
        Private dTE_FRMFieldSpecified As Boolean

        Private dTE_TOField As Date

        Private dTE_TOFieldSpecified As Boolean

        ''' <summary>
        ''' From REF_NBR through ANML_REF_NBR the members are plain strings with no flag: Nothing
        ''' omits the element, while an empty string still writes an empty element.
        ''' </summary>
        Private rEF_NBRField As String

        Private dOC_NBRField As String

        Private lIC_PLTField As String

        Private aNTP_CDEField As String

        Private aNSB_CDEField As String

        Private pATY_CDE_TRSField As String

        Private fCLT_CDEField As String

        Private sNUN_CDEField As String

        Private zIPField As String

        Private aNML_REF_NBRField As String

        ''' <summary>
        ''' This class carries a second pair of dates, UPD_DTE_FRM and UPD_DTE_TO, each again gated
        ''' by its own Specified flag and independent of DTE_FRM and DTE_TO.
        ''' </summary>
        Private uPD_DTE_FRMField As Date

        Private uPD_DTE_FRMFieldSpecified As Boolean

        Private uPD_DTE_TOField As Date

        Private uPD_DTE_TOFieldSpecified As Boolean

        '''<remarks/>
        Public Property NOTF_ID() As Long
            Get
                Return Me.nOTF_IDField
            End Get
            Set
                ' Setting NOTF_ID does not set NOTF_IDSpecified; if the flag is forgotten, the
                ' value is silently dropped from the request.
                Me.nOTF_IDField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property NOTF_IDSpecified() As Boolean
            Get
                ' XmlSerializer also sets this when reading, True only when the XML being read
                ' held a NOTF_ID element.
                Return Me.nOTF_IDFieldSpecified
            End Get
            Set
                Me.nOTF_IDFieldSpecified = Value
            End Set
        End Property

        '''<remarks/>
        Public Property NOTP_CDE() As String
            Get
                Return Me.nOTP_CDEField
            End Get
            Set
                Me.nOTP_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property NOKD_CDE() As String
            Get
                Return Me.nOKD_CDEField
            End Get
            Set
                Me.nOKD_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property NOST_CDE() As String
            Get
                Return Me.nOST_CDEField
            End Get
            Set
                Me.nOST_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property DTE_FRM() As Date
            Get
                Return Me.dTE_FRMField
            End Get
            Set
                ' Assigning DTE_FRM leaves its flag unchanged, so a caller filling in dates must
                ' also set DTE_FRMSpecified = True.
                Me.dTE_FRMField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DTE_FRMSpecified() As Boolean
            Get
                Return Me.dTE_FRMFieldSpecified
            End Get
            Set
                Me.dTE_FRMFieldSpecified = Value
            End Set
        End Property

        '''<remarks/>
        Public Property DTE_TO() As Date
            Get
                Return Me.dTE_TOField
            End Get
            Set
                Me.dTE_TOField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DTE_TOSpecified() As Boolean
            Get
                ' Read this before using DTE_TO from a deserialized instance; when it is False,
                ' the date is the default value, not data.
                Return Me.dTE_TOFieldSpecified
            End Get
            Set
                Me.dTE_TOFieldSpecified = Value
            End Set
        End Property

        '''<remarks/>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property DOC_NBR() As String
            Get
                Return Me.dOC_NBRField
            End Get
            Set
                Me.dOC_NBRField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property LIC_PLT() As String
            Get
                Return Me.lIC_PLTField
            End Get
            Set
                Me.lIC_PLTField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set
                Me.aNTP_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property ANSB_CDE() As String
            Get
                Return Me.aNSB_CDEField
            End Get
            Set
                Me.aNSB_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property PATY_CDE_TRS() As String
            Get
                Return Me.pATY_CDE_TRSField
            End Get
            Set
                Me.pATY_CDE_TRSField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property FCLT_CDE() As String
            Get
                Return Me.fCLT_CDEField
            End Get
            Set
                Me.fCLT_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property SNUN_CDE() As String
            Get
                Return Me.sNUN_CDEField
            End Get
            Set
                Me.sNUN_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property ZIP() As String
            Get
                Return Me.zIPField
            End Get
            Set
                Me.zIPField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property ANML_REF_NBR() As String
            Get
                ' ANML_REF_NBR is also the only member of AnimalExternalLabsExportRequestAnimal;
                ' here it is one optional element among many.
                Return Me.aNML_REF_NBRField
            End Get
            Set
                Me.aNML_REF_NBRField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property UPD_DTE_FRM() As Date
            Get
                Return Me.uPD_DTE_FRMField
            End Get
            Set
                Me.uPD_DTE_FRMField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property UPD_DTE_FRMSpecified() As Boolean
            Get
                ' This is the gate for UPD_DTE_FRM on this movement item, separate from the flag
                ' of the same name on AnimalOverviewExportRequestAnimal.
                Return Me.uPD_DTE_FRMFieldSpecified
            End Get
            Set
                Me.uPD_DTE_FRMFieldSpecified = Value
            End Set
        End Property

        '''<remarks/>
        Public Property UPD_DTE_TO() As Date
            Get
                Return Me.uPD_DTE_TOField
            End Get
            Set
                Me.uPD_DTE_TOField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property UPD_DTE_TOSpecified() As Boolean
            Get
                Return Me.uPD_DTE_TOFieldSpecified
            End Get
            Set
                Me.uPD_DTE_TOFieldSpecified = Value
            End Set
        End Property

    End Class

End Namespace
