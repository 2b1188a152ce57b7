' Plain data classes that XmlSerializer turns into namespaced XML elements for a web service, one
' per kind of record: relation articles, delivery moments, article production types, treatments,
' relation herds and animals, and a relation's phone, number, mail address and address rows. The
' classes hold no logic, shared state or required call order; callers fill properties and
' serialization reads them through the getters. Each property name becomes its element name, so
' the member list is the wire contract. Empty nullable value types go out as xsi:nil, Nothing
' strings are left out, and plain value types are always written, with their default if never set.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal
    
    ''' <summary>
    ''' Serializable lets runtime formatters copy the private fields, DebuggerStepThrough makes the
    ''' debugger step over the accessors, and the XmlType namespace qualifies this type and its
    ''' child elements, so editing that namespace string changes every element name the serializer
    ''' writes for the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveFdorRelationArticle_Request_FdorRelationArticle
        
        ''' <summary>
        ''' Backing store for the nullable record id; it starts as Nothing and stays so unless the
        ''' caller assigns it.
        ''' </summary>
        Private pFdorRelationArticleIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Plain Integer, so it can never be absent: an instance whose caller forgets to set it
        ''' sends 0, which the output cannot distinguish from a deliberate 0.
        ''' </summary>
        Private pBaseRelationIdField As Integer
        
        ''' <summary>
        ''' Follows the same always-written rule as pBaseRelationIdField; neither id is
        ''' range-checked or looked up here.
        ''' </summary>
        Private pBaseArticleIdField As Integer
        
        ''' <summary>
        ''' Optional id; unlike the two base ids above, leaving it unset yields a nil element rather
        ''' than a 0.
        ''' </summary>
        Private pBasePackagingUnitIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Date is a value type, so an unassigned start date is Date.MinValue, not empty, and that
        ''' value is what gets serialized.
        ''' </summary>
        Private pDateFromField As Date
        
        ''' <summary>
        ''' End date that may be empty; nothing here checks that it falls after pDateFromField.
        ''' </summary>
        Private pDateUntilField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' String whose property has no IsNullable setting: Nothing drops the element entirely,
        ''' while an empty string writes an empty element.
        ''' </summary>
        Private pDefaultSiloField As String
        
        ''' <summary>
        ''' Decimal keeps exact base-10 digits, so a quantity of 0.1 added to 0.2 is exactly 0.3
        ''' with no binary rounding before it reaches the XML.
        ''' </summary>
        Private pDefaultQuantityField As System.Nullable(Of Decimal)
        
        Private pDefaultFdorArticleProductionTypeIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Boolean flags have no empty state; an untouched instance carries False.
        ''' </summary>
        Private pDefaultActiveYNField As Boolean
        
        ''' <summary>
        ''' Integer with range −2147483648 to 2147483647; default 0 when the caller never sets it.
        ''' </summary>
        Private pSerialnoField As Integer
        
        ''' <summary>
        ''' Nullable parent id; no comparison with pFdorRelationArticleIdField or any other check is
        ''' made here.
        ''' </summary>
        Private pFdorRelationArticleParentIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' IsNullable:=true makes XmlSerializer write the element with xsi:nil="true" when the
        ''' value is Nothing instead of leaving it out; for a value of 42 it writes the element with
        ''' text 42.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pFdorRelationArticleId() As System.Nullable(Of Integer)
            Get
                Return Me.pFdorRelationArticleIdField
            End Get
            Set
                ' The setter stores the value as given with no range or existence check, so any
                ' validation has to happen in calling code before serialization.
                Me.pFdorRelationArticleIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No XmlElement attribute here: the element takes the property name and is always present
        ''' because Integer cannot be Nothing.
        ''' </summary>
        Public Property pBaseRelationId() As Integer
            Get
                Return Me.pBaseRelationIdField
            End Get
            Set
                Me.pBaseRelationIdField = value
            End Set
        End Property
        
        Public Property pBaseArticleId() As Integer
            Get
                Return Me.pBaseArticleIdField
            End Get
            Set
                Me.pBaseArticleIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' For Nothing the element still appears, marked nil, so the output carries an explicit
        ''' empty value rather than a missing one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBasePackagingUnitId() As System.Nullable(Of Integer)
            Get
                Return Me.pBasePackagingUnitIdField
            End Get
            Set
                Me.pBasePackagingUnitIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as xsd:dateTime; the Kind of the Date decides the suffix, so a Utc value ends
        ''' in Z, a Local value gets the machine's offset, and an Unspecified value gets none.
        ''' </summary>
        Public Property pDateFrom() As Date
            Get
                Return Me.pDateFromField
            End Get
            Set
                Me.pDateFromField = value
            End Set
        End Property
        
        ''' <summary>
        ''' HasValue False gives a nil element; a value goes out in the same dateTime form, Kind
        ''' rules included, as pDateFrom.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pDateUntil() As System.Nullable(Of Date)
            Get
                Return Me.pDateUntilField
            End Get
            Set
                Me.pDateUntilField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text passes through unchanged; characters such as &lt; and &amp; are escaped by the
        ''' serializer when written, not by this property.
        ''' </summary>
        Public Property pDefaultSilo() As String
            Get
                Return Me.pDefaultSiloField
            End Get
            Set
                Me.pDefaultSiloField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer formats Decimal with invariant culture, so 12.5 is sent as 12.5 even on a
        ''' machine whose culture uses a decimal comma.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pDefaultQuantity() As System.Nullable(Of Decimal)
            Get
                Return Me.pDefaultQuantityField
            End Get
            Set
                Me.pDefaultQuantityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Carries an id value only; nothing in this class ties it to the production type class
        ''' further down, so any match depends on the caller copying the id across.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pDefaultFdorArticleProductionTypeId() As System.Nullable(Of Integer)
            Get
                Return Me.pDefaultFdorArticleProductionTypeIdField
            End Get
            Set
                Me.pDefaultFdorArticleProductionTypeIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as lowercase true or false per xsd:boolean; an instance that never sets it sends
        ''' false.
        ''' </summary>
        Public Property pDefaultActiveYN() As Boolean
            Get
                Return Me.pDefaultActiveYNField
            End Get
            Set
                Me.pDefaultActiveYNField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same element name as the pSerialno of the delivery moment class, but each lives under
        ''' its own parent type, so the two never collide.
        ''' </summary>
        Public Property pSerialno() As Integer
            Get
                Return Me.pSerialnoField
            End Get
            Set
                Me.pSerialnoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here produces a nil element, which is distinct from omitting it; callers that
        ''' need no parent should leave the value Nothing rather than 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pFdorRelationArticleParentId() As System.Nullable(Of Integer)
            Get
                Return Me.pFdorRelationArticleParentIdField
            End Get
            Set
                Me.pFdorRelationArticleParentIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Delivery moment payload with a nullable id, code and description text, a serial number, a
    ''' default flag and an optional end date, each written as its own element in the order the
    ''' properties are declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveFdorDeliveryMoment_Request_FdorDeliveryMoment
        
        ''' <summary>
        ''' Nullable id; Nothing unless the caller sets it, and then serialized as nil by the
        ''' attribute on its property.
        ''' </summary>
        Private pFdorDeliveryMomentIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Code and description are independent strings; neither has a length or format check here.
        ''' </summary>
        Private pCodeField As String
        
        Private pDescriptionField As String
        
        ''' <summary>
        ''' Always serialized; 0 when unset.
        ''' </summary>
        Private pSerialnoField As Integer
        
        ''' <summary>
        ''' Each instance carries its own flag; nothing here stops several instances in one request
        ''' from all being True.
        ''' </summary>
        Private pIsDefaultYNField As Boolean
        
        ''' <summary>
        ''' Optional end date; Nothing means no end date is sent, only a nil marker.
        ''' </summary>
        Private pDateUntilField As System.Nullable(Of Date)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pFdorDeliveryMomentId() As System.Nullable(Of Integer)
            Get
                Return Me.pFdorDeliveryMomentIdField
            End Get
            Set
                Me.pFdorDeliveryMomentIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting pCode to an empty string yields an empty pCode element, while leaving it Nothing
        ''' omits the element.
        ''' </summary>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                Me.pCodeField = value
            End Set
        End Property
        
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set
                Me.pDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer with no nullable form, so every delivery moment sends a serial number even when
        ''' the caller has no value for it.
        ''' </summary>
        Public Property pSerialno() As Integer
            Get
                Return Me.pSerialnoField
            End Get
            Set
                Me.pSerialnoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as xsd:boolean; the getter returns the stored field unchanged.
        ''' </summary>
        Public Property pIsDefaultYN() As Boolean
            Get
                Return Me.pIsDefaultYNField
            End Get
            Set
                Me.pIsDefaultYNField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Date with IsNullable, so an instance without an end date still emits the
        ''' element, marked nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pDateUntil() As System.Nullable(Of Date)
            Get
                Return Me.pDateUntilField
            End Get
            Set
                Me.pDateUntilField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Smallest of the reference-data payloads: nullable id, code, description and optional end
    ''' date, with no serial number or default flag, unlike the delivery moment class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveFdorArticleProductionType_Request_FdorArticleProductionType
        
        ''' <summary>
        ''' Nothing until set; the property below turns that into a nil element.
        ''' </summary>
        Private pFdorArticleProductionTypeIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Code string; Nothing omits the element.
        ''' </summary>
        Private pCodeField As String
        
        ''' <summary>
        ''' Description string; an empty string and Nothing serialize differently, as an empty
        ''' element and no element respectively.
        ''' </summary>
        Private pDescriptionField As String
        
        ''' <summary>
        ''' Only optional date in this class; there is no start date to compare it against.
        ''' </summary>
        Private pDateUntilField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Same nil-on-Nothing behaviour as the other nullable ids; a value such as 7 is written as
        ''' plain text 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pFdorArticleProductionTypeId() As System.Nullable(Of Integer)
            Get
                Return Me.pFdorArticleProductionTypeIdField
            End Get
            Set
                Me.pFdorArticleProductionTypeIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element is named pCode, identical to the delivery moment's code element but qualified by
        ''' this type's parent.
        ''' </summary>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                Me.pCodeField = value
            End Set
        End Property
        
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set
                Me.pDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four properties are written in declaration order, so reordering them here changes
        ''' the element order in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pDateUntil() As System.Nullable(Of Date)
            Get
                Return Me.pDateUntilField
            End Get
            Set
                Me.pDateUntilField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike the other classes here, properties are PascalCase with camelCase fields and no p
    ''' prefix, so element names such as TreatmentId start with a capital; the treatment id is a
    ''' String rather than a nullable Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveExchTreatment_Request_Treatment
        
        ''' <summary>
        ''' String id: Nothing omits the element, so a treatment with no id set is sent without any
        ''' TreatmentId element.
        ''' </summary>
        Private treatmentIdField As String
        
        ''' <summary>
        ''' Herd code and description travel as separate strings; nothing checks that they describe
        ''' the same herd.
        ''' </summary>
        Private relationHerdCodeField As String
        
        Private relationHerdDescriptionField As String
        
        ''' <summary>
        ''' Tag country and tag number are separate strings; the class joins or formats nothing,
        ''' each becomes its own element.
        ''' </summary>
        Private animalTagCountryField As String
        
        Private animalTagNumberField As String
        
        ''' <summary>
        ''' Three-state flag: Nothing sends nil, while True and False send true or false.
        ''' </summary>
        Private relationHerdTreatmentField As System.Nullable(Of Boolean)
        
        Private treatmentGroupCodeField As String
        
        Private treatmentGroupDescriptionField As String
        
        ''' <summary>
        ''' Each code here has a matching description field; none are checked against one another.
        ''' </summary>
        Private diagnosisCodeField As String
        
        Private diagnosisDescriptionField As String
        
        Private medicineCodeField As String
        
        Private medicineDescriptionField As String
        
        ''' <summary>
        ''' Free-form string; no format is enforced before serialization.
        ''' </summary>
        Private medicineRegistrationCodeField As String
        
        ''' <summary>
        ''' Plain Boolean, so unlike RelationHerdTreatment it cannot be left unknown; unset means
        ''' False.
        ''' </summary>
        Private medicineAntibioticsField As Boolean
        
        ''' <summary>
        ''' Short range is −32768 to 32767; values outside it cannot be stored.
        ''' </summary>
        Private medicineTreatmentDaysField As System.Nullable(Of Short)
        
        ''' <summary>
        ''' Non-nullable, so an unset treatment time is Date.MinValue and is sent as such.
        ''' </summary>
        Private treatmentDateTimeField As Date
        
        ''' <summary>
        ''' Always written; 0 when the caller sets nothing.
        ''' </summary>
        Private dosageQuantityField As Decimal
        
        ''' <summary>
        ''' Unit text is not tied to DosageQuantity by any code; a quantity can be sent with a
        ''' Nothing unit, which omits the unit element.
        ''' </summary>
        Private dosageUnitField As String
        
        ''' <summary>
        ''' Nullable Short; unset becomes a nil element.
        ''' </summary>
        Private dosageIntervalField As System.Nullable(Of Short)
        
        ''' <summary>
        ''' The only non-nullable Short here, so it always appears, as 0 when unset.
        ''' </summary>
        Private treatmentAmountField As Short
        
        ''' <summary>
        ''' Remaining counts below are nullable Shorts, each nil when empty.
        ''' </summary>
        Private treatmentNumberField As System.Nullable(Of Short)
        
        Private waitTimeDaysField As System.Nullable(Of Short)
        
        Private amountOfAnimalsField As System.Nullable(Of Short)
        
        Private amountOfAnimalsSelectionField As System.Nullable(Of Short)
        
        ''' <summary>
        ''' Property names here are the element names, so renaming TreatmentId to anything else
        ''' changes the XML sent.
        ''' </summary>
        Public Property TreatmentId() As String
            Get
                Return Me.treatmentIdField
            End Get
            Set
                Me.treatmentIdField = value
            End Set
        End Property
        
        Public Property RelationHerdCode() As String
            Get
                Return Me.relationHerdCodeField
            End Get
            Set
                Me.relationHerdCodeField = value
            End Set
        End Property
        
        Public Property RelationHerdDescription() As String
            Get
                Return Me.relationHerdDescriptionField
            End Get
            Set
                Me.relationHerdDescriptionField = value
            End Set
        End Property
        
        Public Property AnimalTagCountry() As String
            Get
                Return Me.animalTagCountryField
            End Get
            Set
                Me.animalTagCountryField = value
            End Set
        End Property
        
        Public Property AnimalTagNumber() As String
            Get
                Return Me.animalTagNumberField
            End Get
            Set
                Me.animalTagNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true keeps the three states distinct on the wire: nil, true or false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RelationHerdTreatment() As System.Nullable(Of Boolean)
            Get
                Return Me.relationHerdTreatmentField
            End Get
            Set
                Me.relationHerdTreatmentField = value
            End Set
        End Property
        
        Public Property TreatmentGroupCode() As String
            Get
                Return Me.treatmentGroupCodeField
            End Get
            Set
                Me.treatmentGroupCodeField = value
            End Set
        End Property
        
        Public Property TreatmentGroupDescription() As String
            Get
                Return Me.treatmentGroupDescriptionField
            End Get
            Set
                Me.treatmentGroupDescriptionField = value
            End Set
        End Property
        
        Public Property DiagnosisCode() As String
            Get
                Return Me.diagnosisCodeField
            End Get
            Set
                Me.diagnosisCodeField = value
            End Set
        End Property
        
        Public Property DiagnosisDescription() As String
            Get
                Return Me.diagnosisDescriptionField
            End Get
            Set
                Me.diagnosisDescriptionField = value
            End Set
        End Property
        
        Public Property MedicineCode() As String
            Get
                Return Me.medicineCodeField
            End Get
            Set
                Me.medicineCodeField = value
            End Set
        End Property
        
        Public Property MedicineDescription() As String
            Get
                Return Me.medicineDescriptionField
            End Get
            Set
                Me.medicineDescriptionField = value
            End Set
        End Property
        
        Public Property MedicineRegistrationCode() As String
            Get
                Return Me.medicineRegistrationCodeField
            End Get
            Set
                Me.medicineRegistrationCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as true or false; there is no attribute because a Boolean is never empty.
        ''' </summary>
        Public Property MedicineAntibiotics() As Boolean
            Get
                Return Me.medicineAntibioticsField
            End Get
            Set
                Me.medicineAntibioticsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Under Option Strict On an Integer cannot be assigned here implicitly; CShort(40000)
        ''' throws OverflowException because Short tops out at 32767.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MedicineTreatmentDays() As System.Nullable(Of Short)
            Get
                Return Me.medicineTreatmentDaysField
            End Get
            Set
                Me.medicineTreatmentDaysField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as xsd:dateTime with the Kind rules described on pDateFrom; a Local time carries
        ''' the sending machine's offset.
        ''' </summary>
        Public Property TreatmentDateTime() As Date
            Get
                Return Me.treatmentDateTimeField
            End Get
            Set
                Me.treatmentDateTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Invariant formatting applies, so a dosage of 2.5 is written as 2.5 whatever the current
        ''' culture.
        ''' </summary>
        Public Property DosageQuantity() As Decimal
            Get
                Return Me.dosageQuantityField
            End Get
            Set
                Me.dosageQuantityField = value
            End Set
        End Property
        
        Public Property DosageUnit() As String
            Get
                Return Me.dosageUnitField
            End Get
            Set
                Me.dosageUnitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DosageInterval() As System.Nullable(Of Short)
            Get
                Return Me.dosageIntervalField
            End Get
            Set
                Me.dosageIntervalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No attribute is needed since a Short is always present; 0 is sent when unset.
        ''' </summary>
        Public Property TreatmentAmount() As Short
            Get
                Return Me.treatmentAmountField
            End Get
            Set
                Me.treatmentAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing produces a nil element; 3 produces an element with text 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TreatmentNumber() As System.Nullable(Of Short)
            Get
                Return Me.treatmentNumberField
            End Get
            Set
                Me.treatmentNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same nil-or-number pattern as TreatmentNumber.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WaitTimeDays() As System.Nullable(Of Short)
            Get
                Return Me.waitTimeDaysField
            End Get
            Set
                Me.waitTimeDaysField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The two animal counts are independent; nothing checks that the selection count stays
        ''' within AmountOfAnimals.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AmountOfAnimals() As System.Nullable(Of Short)
            Get
                Return Me.amountOfAnimalsField
            End Get
            Set
                Me.amountOfAnimalsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of a treatment; declaration order puts it after AmountOfAnimals.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AmountOfAnimalsSelection() As System.Nullable(Of Short)
            Get
                Return Me.amountOfAnimalsSelectionField
            End Get
            Set
                Me.amountOfAnimalsSelectionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Herd payload that pairs each nullable Integer id with a member of type General_Identifier,
    ''' so one reference can be given as a plain id, through General_Identifier, or both; the class
    ''' neither chooses between them nor checks that they agree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseRelationHerd_Request_RelationHerd
        
        ''' <summary>
        ''' Nullable Integer form of the herd reference.
        ''' </summary>
        Private pRelationHerdIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Serialized as a nested element whose content comes from General_Identifier's own
        ''' members; its property has no IsNullable setting.
        ''' </summary>
        Private pBaseRelationHerdIdField As General_Identifier
        
        ''' <summary>
        ''' Nullable Integer form of the relation reference, paired with pBaseRelationIdField below.
        ''' </summary>
        Private pRelationIdField As System.Nullable(Of Integer)
        
        Private pBaseRelationIdField As General_Identifier
        
        ''' <summary>
        ''' Herd type given as nullable id and as code string; both are sent independently.
        ''' </summary>
        Private pRelationHerdTypeIdField As System.Nullable(Of Integer)
        
        Private pRelationHerdTypeCodeField As String
        
        ''' <summary>
        ''' Description and code strings follow the omit-on-Nothing rule.
        ''' </summary>
        Private pDescriptionField As String
        
        Private pCodeField As String
        
        ''' <summary>
        ''' Non-nullable start date; Date.MinValue if never assigned.
        ''' </summary>
        Private pStartDateField As Date
        
        ''' <summary>
        ''' Nothing produces a nil element, so the herd id element is always present in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRelationHerdId() As System.Nullable(Of Integer)
            Get
                Return Me.pRelationHerdIdField
            End Get
            Set
                Me.pRelationHerdIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is pBaseRelationHerdId and its content is General_Identifier serialized
        ''' as a child type.
        ''' </summary>
        Public Property pBaseRelationHerdId() As General_Identifier
            Get
                Return Me.pBaseRelationHerdIdField
            End Get
            Set
                Me.pBaseRelationHerdIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRelationId() As System.Nullable(Of Integer)
            Get
                Return Me.pRelationIdField
            End Get
            Set
                Me.pRelationIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the relation reference as General_Identifier, next to the Integer form in
        ''' pRelationId.
        ''' </summary>
        Public Property pBaseRelationId() As General_Identifier
            Get
                Return Me.pBaseRelationIdField
            End Get
            Set
                Me.pBaseRelationIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Empty type id yields a nil element even when pRelationHerdTypeCode is filled.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRelationHerdTypeId() As System.Nullable(Of Integer)
            Get
                Return Me.pRelationHerdTypeIdField
            End Get
            Set
                Me.pRelationHerdTypeIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing omits this element, unlike the type id which is written as nil.
        ''' </summary>
        Public Property pRelationHerdTypeCode() As String
            Get
                Return Me.pRelationHerdTypeCodeField
            End Get
            Set
                Me.pRelationHerdTypeCodeField = value
            End Set
        End Property
        
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set
                Me.pDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Code string; the setter accepts any value, including an empty string.
        ''' </summary>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                Me.pCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, in xsd:dateTime form with the Kind rules described on pDateFrom.
        ''' </summary>
        Public Property pStartDate() As Date
            Get
                Return Me.pStartDateField
            End Get
            Set
                Me.pStartDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Largest payload: animal, relation and herd references, then two parallel blocks prefixed
    ''' Arrival and Removal, each with movement group ids, weight, amount, trader, country,
    ''' production target, classification and a relation identifier; Arrival has an origin where
    ''' Removal has a destination, and only Removal carries a remark id and code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseRelationAnimal_Request_RelationAnimal
        
        ''' <summary>
        ''' Every reference in this class comes as a nullable Integer plus a
        ''' General_Identifier-typed sibling, except the two relation identifiers at the end of each
        ''' block.
        ''' </summary>
        Private pRelationAnimalIdField As System.Nullable(Of Integer)
        
        Private pBaseRelationAnimalIdField As General_Identifier
        
        Private pRelationIdField As System.Nullable(Of Integer)
        
        Private pBaseRelationIdField As General_Identifier
        
        ''' <summary>
        ''' Nullable Integer form of the animal reference; its General_Identifier partner is
        ''' pBaseAnimalIdField.
        ''' </summary>
        Private pAnimalIdField As System.Nullable(Of Integer)
        
        Private pBaseAnimalIdField As General_Identifier
        
        Private pRelationHerdIdField As System.Nullable(Of Integer)
        
        Private pBaseRelationHerdIdField As General_Identifier
        
        ''' <summary>
        ''' Start of the Arrival block; its members run down to pArrivalRelationIdField.
        ''' </summary>
        Private pArrivalAnimalMovementGroupIdField As System.Nullable(Of Integer)
        
        Private pArrivalBaseAnimalMovementGroupIdField As General_Identifier
        
        ''' <summary>
        ''' Origin text for arrival; Nothing omits it.
        ''' </summary>
        Private pArrivalOriginField As String
        
        ''' <summary>
        ''' Nullable Decimal weight; nothing checks sign or range.
        ''' </summary>
        Private pArrivalWeightField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Amount is also a nullable Decimal, so fractional amounts such as 1.5 are stored exactly.
        ''' </summary>
        Private pArrivalAmountField As System.Nullable(Of Decimal)
        
        Private pArrivalTraderField As String
        
        ''' <summary>
        ''' Country given as id and as code; a request can send one, both, or neither.
        ''' </summary>
        Private pArrivalCountryIdField As System.Nullable(Of Integer)
        
        Private pArrivalCountryCodeField As String
        
        Private pArrivalAnimalProductionTargetIdField As System.Nullable(Of Integer)
        
        Private pArrivalAnimalProductionTargetCodeField As String
        
        Private pArrivalAnimalClassificationIdField As System.Nullable(Of Integer)
        
        Private pArrivalAnimalClassificationCodeField As String
        
        ''' <summary>
        ''' Arrival relation has only a General_Identifier form, with no nullable Integer partner.
        ''' </summary>
        Private pArrivalRelationIdField As General_Identifier
        
        ''' <summary>
        ''' Start of the Removal block, mirroring the arrival members.
        ''' </summary>
        Private pRemovalAnimalMovementGroupIdField As System.Nullable(Of Integer)
        
        Private pRemovalBaseAnimalMovementGroupIdField As General_Identifier
        
        ''' <summary>
        ''' Destination text, the removal counterpart of pArrivalOriginField.
        ''' </summary>
        Private pRemovalDestinationField As String
        
        ''' <summary>
        ''' Removal weight; nothing relates it to pArrivalWeightField.
        ''' </summary>
        Private pRemovalWeightField As System.Nullable(Of Decimal)
        
        Private pRemovalAmountField As System.Nullable(Of Decimal)
        
        Private pRemovalTraderField As String
        
        Private pRemovalCountryIdField As System.Nullable(Of Integer)
        
        Private pRemovalCountryCodeField As String
        
        ''' <summary>
        ''' Remark id and code exist only on the removal side.
        ''' </summary>
        Private pRemovalAnimalRemarkIdField As System.Nullable(Of Integer)
        
        Private pRemovalAnimalRemarkCodeField As String
        
        Private pRemovalAnimalProductionTargetIdField As System.Nullable(Of Integer)
        
        Private pRemovalAnimalProductionTargetCodeField As String
        
        Private pRemovalAnimalClassificationIdField As System.Nullable(Of Integer)
        
        Private pRemovalAnimalClassificationCodeField As String
        
        ''' <summary>
        ''' Closes the Removal block; like its arrival counterpart it has no Integer id partner.
        ''' </summary>
        Private pRemovalRelationIdField As General_Identifier
        
        ''' <summary>
        ''' Element order follows this declaration order, so the relation animal id is written
        ''' first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRelationAnimalId() As System.Nullable(Of Integer)
            Get
                Return Me.pRelationAnimalIdField
            End Get
            Set
                Me.pRelationAnimalIdField = value
            End Set
        End Property
        
        Public Property pBaseRelationAnimalId() As General_Identifier
            Get
                Return Me.pBaseRelationAnimalIdField
            End Get
            Set
                Me.pBaseRelationAnimalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRelationId() As System.Nullable(Of Integer)
            Get
                Return Me.pRelationIdField
            End Get
            Set
                Me.pRelationIdField = value
            End Set
        End Property
        
        Public Property pBaseRelationId() As General_Identifier
            Get
                Return Me.pBaseRelationIdField
            End Get
            Set
                Me.pBaseRelationIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nil when Nothing; a value such as 15 is written as plain text 15.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pAnimalId() As System.Nullable(Of Integer)
            Get
                Return Me.pAnimalIdField
            End Get
            Set
                Me.pAnimalIdField = value
            End Set
        End Property
        
        Public Property pBaseAnimalId() As General_Identifier
            Get
                Return Me.pBaseAnimalIdField
            End Get
            Set
                Me.pBaseAnimalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Herd reference for the animal, given as an Integer alongside its General_Identifier
        ''' form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRelationHerdId() As System.Nullable(Of Integer)
            Get
                Return Me.pRelationHerdIdField
            End Get
            Set
                Me.pRelationHerdIdField = value
            End Set
        End Property
        
        Public Property pBaseRelationHerdId() As General_Identifier
            Get
                Return Me.pBaseRelationHerdIdField
            End Get
            Set
                Me.pBaseRelationHerdIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Arrival movement group id; Nothing gives a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pArrivalAnimalMovementGroupId() As System.Nullable(Of Integer)
            Get
                Return Me.pArrivalAnimalMovementGroupIdField
            End Get
            Set
                Me.pArrivalAnimalMovementGroupIdField = value
            End Set
        End Property
        
        Public Property pArrivalBaseAnimalMovementGroupId() As General_Identifier
            Get
                Return Me.pArrivalBaseAnimalMovementGroupIdField
            End Get
            Set
                Me.pArrivalBaseAnimalMovementGroupIdField = value
            End Set
        End Property
        
        Public Property pArrivalOrigin() As String
            Get
                Return Me.pArrivalOriginField
            End Get
            Set
                Me.pArrivalOriginField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written with invariant culture, so a weight of 512.75 is sent as 512.75.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pArrivalWeight() As System.Nullable(Of Decimal)
            Get
                Return Me.pArrivalWeightField
            End Get
            Set
                Me.pArrivalWeightField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing is sent as nil, not as 0, so an unknown amount stays distinguishable from zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pArrivalAmount() As System.Nullable(Of Decimal)
            Get
                Return Me.pArrivalAmountField
            End Get
            Set
                Me.pArrivalAmountField = value
            End Set
        End Property
        
        Public Property pArrivalTrader() As String
            Get
                Return Me.pArrivalTraderField
            End Get
            Set
                Me.pArrivalTraderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nil-marked when empty even if pArrivalCountryCode is filled in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pArrivalCountryId() As System.Nullable(Of Integer)
            Get
                Return Me.pArrivalCountryIdField
            End Get
            Set
                Me.pArrivalCountryIdField = value
            End Set
        End Property
        
        Public Property pArrivalCountryCode() As String
            Get
                Return Me.pArrivalCountryCodeField
            End Get
            Set
                Me.pArrivalCountryCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pArrivalAnimalProductionTargetId() As System.Nullable(Of Integer)
            Get
                Return Me.pArrivalAnimalProductionTargetIdField
            End Get
            Set
                Me.pArrivalAnimalProductionTargetIdField = value
            End Set
        End Property
        
        Public Property pArrivalAnimalProductionTargetCode() As String
            Get
                Return Me.pArrivalAnimalProductionTargetCodeField
            End Get
            Set
                Me.pArrivalAnimalProductionTargetCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pArrivalAnimalClassificationId() As System.Nullable(Of Integer)
            Get
                Return Me.pArrivalAnimalClassificationIdField
            End Get
            Set
                Me.pArrivalAnimalClassificationIdField = value
            End Set
        End Property
        
        Public Property pArrivalAnimalClassificationCode() As String
            Get
                Return Me.pArrivalAnimalClassificationCodeField
            End Get
            Set
                Me.pArrivalAnimalClassificationCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No IsNullable setting, so the XML attribute rules applied to the Integer ids do not
        ''' apply to this member.
        ''' </summary>
        Public Property pArrivalRelationId() As General_Identifier
            Get
                Return Me.pArrivalRelationIdField
            End Get
            Set
                Me.pArrivalRelationIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Removal movement group id, written nil when Nothing, like its arrival counterpart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRemovalAnimalMovementGroupId() As System.Nullable(Of Integer)
            Get
                Return Me.pRemovalAnimalMovementGroupIdField
            End Get
            Set
                Me.pRemovalAnimalMovementGroupIdField = value
            End Set
        End Property
        
        Public Property pRemovalBaseAnimalMovementGroupId() As General_Identifier
            Get
                Return Me.pRemovalBaseAnimalMovementGroupIdField
            End Get
            Set
                Me.pRemovalBaseAnimalMovementGroupIdField = value
            End Set
        End Property
        
        Public Property pRemovalDestination() As String
            Get
                Return Me.pRemovalDestinationField
            End Get
            Set
                Me.pRemovalDestinationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Removal weight; invariant formatting as for the arrival weight.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRemovalWeight() As System.Nullable(Of Decimal)
            Get
                Return Me.pRemovalWeightField
            End Get
            Set
                Me.pRemovalWeightField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nil when Nothing, so a missing removal amount is distinct from 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRemovalAmount() As System.Nullable(Of Decimal)
            Get
                Return Me.pRemovalAmountField
            End Get
            Set
                Me.pRemovalAmountField = value
            End Set
        End Property
        
        Public Property pRemovalTrader() As String
            Get
                Return Me.pRemovalTraderField
            End Get
            Set
                Me.pRemovalTraderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRemovalCountryId() As System.Nullable(Of Integer)
            Get
                Return Me.pRemovalCountryIdField
            End Get
            Set
                Me.pRemovalCountryIdField = value
            End Set
        End Property
        
        Public Property pRemovalCountryCode() As String
            Get
                Return Me.pRemovalCountryCodeField
            End Get
            Set
                Me.pRemovalCountryCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable remark id; Nothing produces a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRemovalAnimalRemarkId() As System.Nullable(Of Integer)
            Get
                Return Me.pRemovalAnimalRemarkIdField
            End Get
            Set
                Me.pRemovalAnimalRemarkIdField = value
            End Set
        End Property
        
        Public Property pRemovalAnimalRemarkCode() As String
            Get
                Return Me.pRemovalAnimalRemarkCodeField
            End Get
            Set
                Me.pRemovalAnimalRemarkCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRemovalAnimalProductionTargetId() As System.Nullable(Of Integer)
            Get
                Return Me.pRemovalAnimalProductionTargetIdField
            End Get
            Set
                Me.pRemovalAnimalProductionTargetIdField = value
            End Set
        End Property
        
        Public Property pRemovalAnimalProductionTargetCode() As String
            Get
                Return Me.pRemovalAnimalProductionTargetCodeField
            End Get
            Set
                Me.pRemovalAnimalProductionTargetCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRemovalAnimalClassificationId() As System.Nullable(Of Integer)
            Get
                Return Me.pRemovalAnimalClassificationIdField
            End Get
            Set
                Me.pRemovalAnimalClassificationIdField = value
            End Set
        End Property
        
        Public Property pRemovalAnimalClassificationCode() As String
            Get
                Return Me.pRemovalAnimalClassificationCodeField
            End Get
            Set
                Me.pRemovalAnimalClassificationCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last element written for an animal, after all other removal members.
        ''' </summary>
        Public Property pRemovalRelationId() As General_Identifier
            Get
                Return Me.pRemovalRelationIdField
            End Get
            Set
                Me.pRemovalRelationIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Phone row: type given as a nullable id and as a code, the number text in pValue and a
    ''' default flag; the number, mail address and address classes below follow the same type-id and
    ''' type-code layout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseRelation_Request_RelationPhone
        
        ''' <summary>
        ''' Nothing until set, then written nil by the attribute on its property.
        ''' </summary>
        Private pPhoneTypeIdField As System.Nullable(Of Integer)
        
        Private pPhoneTypeCodeField As String
        
        ''' <summary>
        ''' Phone text is passed through as given; no digits or format are checked.
        ''' </summary>
        Private pValueField As String
        
        ''' <summary>
        ''' Each phone row has its own flag; several rows may all carry True.
        ''' </summary>
        Private pIsDefaultYNField As Boolean
        
        ''' <summary>
        ''' Nil-marked when empty, while the code sibling is simply omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pPhoneTypeId() As System.Nullable(Of Integer)
            Get
                Return Me.pPhoneTypeIdField
            End Get
            Set
                Me.pPhoneTypeIdField = value
            End Set
        End Property
        
        Public Property pPhoneTypeCode() As String
            Get
                Return Me.pPhoneTypeCodeField
            End Get
            Set
                Me.pPhoneTypeCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element is named pValue in each of the three sibling classes; the parent type keeps them
        ''' apart.
        ''' </summary>
        Public Property pValue() As String
            Get
                Return Me.pValueField
            End Get
            Set
                Me.pValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always written as true or false, false when unset.
        ''' </summary>
        Public Property pIsDefaultYN() As Boolean
            Get
                Return Me.pIsDefaultYNField
            End Get
            Set
                Me.pIsDefaultYNField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as the phone row minus the default flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseRelation_Request_RelationNumber
        
        ''' <summary>
        ''' Nullable number-type id; nil when Nothing.
        ''' </summary>
        Private pRelationNumberTypeIdField As System.Nullable(Of Integer)
        
        Private pRelationNumberTypeCodeField As String
        
        ''' <summary>
        ''' Number text, omitted when Nothing.
        ''' </summary>
        Private pValueField As String
        
        ''' <summary>
        ''' Type id and type code are sent independently; this class does not reconcile them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRelationNumberTypeId() As System.Nullable(Of Integer)
            Get
                Return Me.pRelationNumberTypeIdField
            End Get
            Set
                Me.pRelationNumberTypeIdField = value
            End Set
        End Property
        
        Public Property pRelationNumberTypeCode() As String
            Get
                Return Me.pRelationNumberTypeCodeField
            End Get
            Set
                Me.pRelationNumberTypeCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty string here writes an empty pValue element rather than omitting it.
        ''' </summary>
        Public Property pValue() As String
            Get
                Return Me.pValueField
            End Get
            Set
                Me.pValueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Mail address row with the same four-member layout as the phone row.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseRelation_Request_RelationMailAddress
        
        ''' <summary>
        ''' Nullable mail address type id.
        ''' </summary>
        Private pMailAddressTypeIdField As System.Nullable(Of Integer)
        
        Private pMailAddressTypeCodeField As String
        
        ''' <summary>
        ''' Address text passes through unchanged apart from XML escaping done by the serializer.
        ''' </summary>
        Private pValueField As String
        
        ''' <summary>
        ''' Always sent; False when the caller does not set it.
        ''' </summary>
        Private pIsDefaultYNField As Boolean
        
        ''' <summary>
        ''' Nil element when Nothing, so the type id element is present in every mail address row.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pMailAddressTypeId() As System.Nullable(Of Integer)
            Get
                Return Me.pMailAddressTypeIdField
            End Get
            Set
                Me.pMailAddressTypeIdField = value
            End Set
        End Property
        
        Public Property pMailAddressTypeCode() As String
            Get
                Return Me.pMailAddressTypeCodeField
            End Get
            Set
                Me.pMailAddressTypeCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No format check on the address text; any string is accepted.
        ''' </summary>
        Public Property pValue() As String
            Get
                Return Me.pValueField
            End Get
            Set
                Me.pValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each mail address row carries its own flag, with no cross-row check.
        ''' </summary>
        Public Property pIsDefaultYN() As Boolean
            Get
                Return Me.pIsDefaultYNField
            End Get
            Set
                Me.pIsDefaultYNField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Address row that splits street text, zipcode and city into separate strings and carries the
    ''' country both as a nullable id and as a code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseRelation_Request_RelationAddress
        
        ''' <summary>
        ''' Nullable address type id, nil when Nothing.
        ''' </summary>
        Private pAddressTypeIdField As System.Nullable(Of Integer)
        
        Private pAddressTypeCodeField As String
        
        ''' <summary>
        ''' Street text; Nothing omits the element.
        ''' </summary>
        Private pAddressField As String
        
        ''' <summary>
        ''' Zipcode is a String, so leading zeros and letters are kept as typed.
        ''' </summary>
        Private pZipcodeField As String
        
        Private pCityField As String
        
        ''' <summary>
        ''' Nullable country id, the counterpart of pCountryCodeField.
        ''' </summary>
        Private pCountryIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Country code string; not checked against pCountryIdField.
        ''' </summary>
        Private pCountryCodeField As String
        
        ''' <summary>
        ''' Always written; False unless set.
        ''' </summary>
        Private pIsDefaultYNField As Boolean
        
        ''' <summary>
        ''' Nil when Nothing, written before the type code since declaration order sets element
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pAddressTypeId() As System.Nullable(Of Integer)
            Get
                Return Me.pAddressTypeIdField
            End Get
            Set
                Me.pAddressTypeIdField = value
            End Set
        End Property
        
        Public Property pAddressTypeCode() As String
            Get
                Return Me.pAddressTypeCodeField
            End Get
            Set
                Me.pAddressTypeCodeField = value
            End Set
        End Property
        
        Public Property pAddress() As String
            Get
                Return Me.pAddressField
            End Get
            Set
                Me.pAddressField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Zipcode goes out as given; no spaces are trimmed or case changed.
        ''' </summary>
        Public Property pZipcode() As String
            Get
                Return Me.pZipcodeField
            End Get
            Set
                Me.pZipcodeField = value
            End Set
        End Property
        
        Public Property pCity() As String
            Get
                Return Me.pCityField
            End Get
            Set
                Me.pCityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Empty country id still emits an element, marked nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pCountryId() As System.Nullable(Of Integer)
            Get
                Return Me.pCountryIdField
            End Get
            Set
                Me.pCountryIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing drops this element, so a row may carry only the id form of the country.
        ''' </summary>
        Public Property pCountryCode() As String
            Get
                Return Me.pCountryCodeField
            End Get
            Set
                Me.pCountryCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of each address row, written as true or false.
        ''' </summary>
        Public Property pIsDefaultYN() As Boolean
            Get
                Return Me.pIsDefaultYNField
            End Get
            Set
                Me.pIsDefaultYNField = value
            End Set
        End Property
    End Class
    
End Namespace
