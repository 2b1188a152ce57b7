Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel

''' <summary>
''' Maps to the root XML element for XmlSerializer: the Animal array becomes its child elements and
''' the other five properties become attributes. AnonymousType:=true means the schema declares this
''' element's type inline, and all classes here share the namespace. That namespace is split into
''' two string pieces joined with &amp;, which the compiler folds into one constant. An edit must
''' keep the pieces joined with nothing added, or the namespace stops matching incoming documents.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalExternalLabsExpo"& _ 
    "rtSchema")>  _
Public Class AnimalExternalLabsExport
    
    ''' <summary>
    ''' Holds the Animal children in the order they were read. It stays Nothing until the serializer
    ''' or a caller assigns it, so any loop over Animal needs a Nothing check first.
    ''' </summary>
    Private animalField() As AnimalExternalLabsExportAnimal
    
    Private userField As String
    
    Private securityTokenField As String
    
    Private returnCodeField As String
    
    Private returnMessageField As String
    
    ''' <summary>
    ''' Defaults to 0, so a document without the attribute reads the same as one carrying the value
    ''' 0.
    ''' </summary>
    Private animalExternalLabsExport_IdField As Integer
    
    ''' <summary>
    ''' XmlElementAttribute on an array makes each item a bare repeated Animal element directly
    ''' under the root, with no wrapping container element. Removing the attribute would make the
    ''' serializer expect a wrapper element holding the items instead.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Animal")>  _
    Public Property Animal() As AnimalExternalLabsExportAnimal()
        Get
            Return Me.animalField
        End Get
        Set
            Me.animalField = value
        End Set
    End Property
    
    ''' <summary>
    ''' User, SecurityToken, ReturnCode and ReturnMessage are plain string attributes on the root
    ''' element. A Nothing value leaves the attribute out when writing, and a missing attribute
    ''' leaves the property Nothing when reading.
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
    
    ''' <summary>
    ''' Kept as text, so callers must compare it as a string; nothing here parses or checks its
    ''' content.
    ''' </summary>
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
    
    ''' <summary>
    ''' Unlike the property of the same name on the nested classes, this one is an attribute with no
    ''' Specified flag. It is therefore always written, as 0 when never set.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property AnimalExternalLabsExport_Id() As Integer
        Get
            Return Me.animalExternalLabsExport_IdField
        End Get
        Set
            Me.animalExternalLabsExport_IdField = value
        End Set
    End Property
End Class

''' <summary>
''' One Animal element carries a single Sanitaryunit child, any number of RSP and CVET children, and
''' the ANML_REF_NBR attribute.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalExternalLabsExpo"& _ 
    "rtSchema")>  _
Public Class AnimalExternalLabsExportAnimal
    
    ''' <summary>
    ''' Stays Nothing when the Animal element has no Sanitaryunit child, so readers must check it
    ''' before using its members.
    ''' </summary>
    Private sanitaryunitField As AnimalExternalLabsExportAnimalSanitaryunit
    
    Private rSPField() As AnimalExternalLabsExportAnimalRSP
    
    Private cVETField() As AnimalExternalLabsExportAnimalCVET
    
    Private aNML_REF_NBRField As String
    
    ''' <summary>
    ''' With no XmlElementAttribute, the element name comes from the property name itself, so
    ''' renaming this property renames the expected XML element.
    ''' </summary>
    Public Property Sanitaryunit() As AnimalExternalLabsExportAnimalSanitaryunit
        Get
            Return Me.sanitaryunitField
        End Get
        Set
            Me.sanitaryunitField = value
        End Set
    End Property
    
    ''' <summary>
    ''' As with Animal on the root, RSP and CVET items appear as repeated sibling elements with
    ''' exactly these names. Either array stays Nothing unless something assigns it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("RSP")>  _
    Public Property RSP() As AnimalExternalLabsExportAnimalRSP()
        Get
            Return Me.rSPField
        End Get
        Set
            Me.rSPField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("CVET")>  _
    Public Property CVET() As AnimalExternalLabsExportAnimalCVET()
        Get
            Return Me.cVETField
        End Get
        Set
            Me.cVETField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Read from an attribute on the Animal element itself, not from a nested child element, so its
    ''' value sits in the opening tag.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ANML_REF_NBR() As String
        Get
            Return Me.aNML_REF_NBRField
        End Get
        Set
            Me.aNML_REF_NBRField = value
        End Set
    End Property
End Class

''' <summary>
''' Each string property here is written as a child element named after the property. No format,
''' length or content checks happen in this class.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalExternalLabsExpo"& _ 
    "rtSchema")>  _
Public Class AnimalExternalLabsExportAnimalSanitaryunit
    
    ''' <summary>
    ''' Every string field starts as Nothing, and the serializer writes no element for a Nothing
    ''' string. A value that was absent on read and one that was never set therefore look the same
    ''' to callers.
    ''' </summary>
    Private sNUN_CDEField As String
    
    Private fALO_EXT_REF_NBRField As String
    
    Private fALO_STRField As String
    
    Private fALO_NBRField As String
    
    Private fALO_BOXField As String
    
    Private fALO_AL1Field As String
    
    Private fALO_AL2Field As String
    
    Private fALO_ZIPField As String
    
    Private fALO_MCPField As String
    
    Private fALO_CTYField As String
    
    Private fALO_TPHField As String
    
    ''' <summary>
    ''' Paired with the flag below through the serializer's Specified naming convention. The Integer
    ''' is written only while AnimalExternalLabsExport_IdSpecified is True, and reading sets that
    ''' flag True when the element is present. This is the only way to tell a real 0 apart from a
    ''' missing value.
    ''' </summary>
    Private animalExternalLabsExport_IdField As Integer
    
    ''' <summary>
    ''' False by default. A caller that sets AnimalExternalLabsExport_Id to 42 but leaves this False
    ''' gets XML with no identifier element at all, and a reader then sees 0.
    ''' </summary>
    Private animalExternalLabsExport_IdFieldSpecified As Boolean
    
    Public Property SNUN_CDE() As String
        Get
            Return Me.sNUN_CDEField
        End Get
        Set
            Me.sNUN_CDEField = value
        End Set
    End Property
    
    Public Property FALO_EXT_REF_NBR() As String
        Get
            Return Me.fALO_EXT_REF_NBRField
        End Get
        Set
            Me.fALO_EXT_REF_NBRField = value
        End Set
    End Property
    
    Public Property FALO_STR() As String
        Get
            Return Me.fALO_STRField
        End Get
        Set
            Me.fALO_STRField = value
        End Set
    End Property
    
    Public Property FALO_NBR() As String
        Get
            Return Me.fALO_NBRField
        End Get
        Set
            Me.fALO_NBRField = value
        End Set
    End Property
    
    Public Property FALO_BOX() As String
        Get
            Return Me.fALO_BOXField
        End Get
        Set
            Me.fALO_BOXField = value
        End Set
    End Property
    
    Public Property FALO_AL1() As String
        Get
            Return Me.fALO_AL1Field
        End Get
        Set
            Me.fALO_AL1Field = value
        End Set
    End Property
    
    Public Property FALO_AL2() As String
        Get
            Return Me.fALO_AL2Field
        End Get
        Set
            Me.fALO_AL2Field = value
        End Set
    End Property
    
    Public Property FALO_ZIP() As String
        Get
            Return Me.fALO_ZIPField
        End Get
        Set
            Me.fALO_ZIPField = value
        End Set
    End Property
    
    Public Property FALO_MCP() As String
        Get
            Return Me.fALO_MCPField
        End Get
        Set
            Me.fALO_MCPField = value
        End Set
    End Property
    
    Public Property FALO_CTY() As String
        Get
            Return Me.fALO_CTYField
        End Get
        Set
            Me.fALO_CTYField = value
        End Set
    End Property
    
    Public Property FALO_TPH() As String
        Get
            Return Me.fALO_TPHField
        End Get
        Set
            Me.fALO_TPHField = value
        End Set
    End Property
    
    Public Property AnimalExternalLabsExport_Id() As Integer
        Get
            Return Me.animalExternalLabsExport_IdField
        End Get
        Set
            Me.animalExternalLabsExport_IdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML while the serializer still finds it by name.
    ''' Renaming either this property or AnimalExternalLabsExport_Id silently breaks the pairing,
    ''' and the identifier is then always written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AnimalExternalLabsExport_IdSpecified() As Boolean
        Get
            Return Me.animalExternalLabsExport_IdFieldSpecified
        End Get
        Set
            Me.animalExternalLabsExport_IdFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One RSP item holds string values written as child elements named after their properties. It uses
''' the same optional-identifier pairing as the Sanitaryunit class.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalExternalLabsExpo"& _ 
    "rtSchema")>  _
Public Class AnimalExternalLabsExportAnimalRSP
    
    ''' <summary>
    ''' Each string field defaults to Nothing, and no element is emitted for it until a value is
    ''' assigned.
    ''' </summary>
    Private pATY_REF_NBRField As String
    
    Private pATY_CDEField As String
    
    Private pATY_PAKD_CDEField As String
    
    Private pACO_NAM_LSTField As String
    
    Private pACO_NAM_FRTField As String
    
    Private pACO_EXT_REF_NBRField As String
    
    Private pACO_STRField As String
    
    Private pACO_NBRField As String
    
    Private pACO_BOXField As String
    
    Private pACO_AL1Field As String
    
    Private pACO_AL2Field As String
    
    Private pACO_ZIPField As String
    
    Private pACO_MCPField As String
    
    Private pACO_CTYField As String
    
    Private pACO_TPHField As String
    
    Private pACO_GSMField As String
    
    ''' <summary>
    ''' Same Specified pairing as in AnimalExternalLabsExportAnimalSanitaryunit: the identifier is
    ''' left out on write unless the flag below is True.
    ''' </summary>
    Private animalExternalLabsExport_IdField As Integer
    
    Private animalExternalLabsExport_IdFieldSpecified As Boolean
    
    Public Property PATY_REF_NBR() As String
        Get
            Return Me.pATY_REF_NBRField
        End Get
        Set
            Me.pATY_REF_NBRField = value
        End Set
    End Property
    
    Public Property PATY_CDE() As String
        Get
            Return Me.pATY_CDEField
        End Get
        Set
            Me.pATY_CDEField = value
        End Set
    End Property
    
    Public Property PATY_PAKD_CDE() As String
        Get
            Return Me.pATY_PAKD_CDEField
        End Get
        Set
            Me.pATY_PAKD_CDEField = value
        End Set
    End Property
    
    Public Property PACO_NAM_LST() As String
        Get
            Return Me.pACO_NAM_LSTField
        End Get
        Set
            Me.pACO_NAM_LSTField = value
        End Set
    End Property
    
    Public Property PACO_NAM_FRT() As String
        Get
            Return Me.pACO_NAM_FRTField
        End Get
        Set
            Me.pACO_NAM_FRTField = value
        End Set
    End Property
    
    Public Property PACO_EXT_REF_NBR() As String
        Get
            Return Me.pACO_EXT_REF_NBRField
        End Get
        Set
            Me.pACO_EXT_REF_NBRField = value
        End Set
    End Property
    
    Public Property PACO_STR() As String
        Get
            Return Me.pACO_STRField
        End Get
        Set
            Me.pACO_STRField = value
        End Set
    End Property
    
    Public Property PACO_NBR() As String
        Get
            Return Me.pACO_NBRField
        End Get
        Set
            Me.pACO_NBRField = value
        End Set
    End Property
    
    Public Property PACO_BOX() As String
        Get
            Return Me.pACO_BOXField
        End Get
        Set
            Me.pACO_BOXField = value
        End Set
    End Property
    
    Public Property PACO_AL1() As String
        Get
            Return Me.pACO_AL1Field
        End Get
        Set
            Me.pACO_AL1Field = value
        End Set
    End Property
    
    Public Property PACO_AL2() As String
        Get
            Return Me.pACO_AL2Field
        End Get
        Set
            Me.pACO_AL2Field = value
        End Set
    End Property
    
    Public Property PACO_ZIP() As String
        Get
            Return Me.pACO_ZIPField
        End Get
        Set
            Me.pACO_ZIPField = value
        End Set
    End Property
    
    Public Property PACO_MCP() As String
        Get
            Return Me.pACO_MCPField
        End Get
        Set
            Me.pACO_MCPField = value
        End Set
    End Property
    
    Public Property PACO_CTY() As String
        Get
            Return Me.pACO_CTYField
        End Get
        Set
            Me.pACO_CTYField = value
        End Set
    End Property
    
    Public Property PACO_TPH() As String
        Get
            Return Me.pACO_TPHField
        End Get
        Set
            Me.pACO_TPHField = value
        End Set
    End Property
    
    Public Property PACO_GSM() As String
        Get
            Return Me.pACO_GSMField
        End Get
        Set
            Me.pACO_GSMField = value
        End Set
    End Property
    
    Public Property AnimalExternalLabsExport_Id() As Integer
        Get
            Return Me.animalExternalLabsExport_IdField
        End Get
        Set
            Me.animalExternalLabsExport_IdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must stay a Boolean whose name is the Integer property's name plus Specified, or the
    ''' serializer will not treat it as the presence flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AnimalExternalLabsExport_IdSpecified() As Boolean
        Get
            Return Me.animalExternalLabsExport_IdFieldSpecified
        End Get
        Set
            Me.animalExternalLabsExport_IdFieldSpecified = value
        End Set
    End Property
End Class

End Namespace
