Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal
    
    ''' <summary>
    ''' This is the element type for one animal in the exchange request. Every public property
    ''' becomes a child element in the namespace given by XmlTypeAttribute. Changing that namespace
    ''' string changes the qualified names the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddExchAnimalInfo_Request_AnimalInfo
        
        ''' <summary>
        ''' All Nullable value fields below start as Nothing. Their properties carry
        ''' IsNullable:=true, so an unset value still produces an element, marked xsi:nil="true",
        ''' rather than being dropped.
        ''' </summary>
        Private amountField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Nothing ties amountCostField to amountField, so AmountCost goes out exactly as assigned,
        ''' even when Amount is Nothing and is written as nil.
        ''' </summary>
        Private amountCostField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Like the other Decimal amounts, this keeps the scale of the value it was given. 12.50
        ''' and 12.5 are equal as numbers, but they are written as the different texts "12.50" and
        ''' "12.5".
        ''' </summary>
        Private amountGroupTransportField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' This is a plain Integer, unlike most numeric fields here. It can't be Nothing, so an
        ''' unset group goes out as 0 and the receiver can't tell it from a deliberate 0.
        ''' </summary>
        Private animalGroupField As Integer
        
        ''' <summary>
        ''' The description is never derived from animalGroupField. If the number is never set and
        ''' the description is Nothing, the XML carries an AnimalGroup of 0 and no
        ''' AnimalGroupDescription element.
        ''' </summary>
        Private animalGroupDescriptionField As String
        
        Private animalOrPassportField As String
        
        Private birthCountryISO2Field As String
        
        ''' <summary>
        ''' Stores the whole Date, including its Kind. A value built with Date.Today has Kind Local,
        ''' so the BirthDate element carries the local offset even though only a day is meant.
        ''' </summary>
        Private birthDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' This is one of ten fields typed AddExchAnimalInfo_Request_Relation. Each one that isn't
        ''' Nothing is written as a nested element named after its property, so in the XML the
        ''' element name, not the type, tells these parties apart.
        ''' </summary>
        Private birthFarmField As AddExchAnimalInfo_Request_Relation
        
        Private boxNumberField As String
        
        ''' <summary>
        ''' Breed is held three ways: this nullable id and the BreedCode and BreedOrgCode strings.
        ''' The class never checks that they agree or that any of them is set. Gender and haircolor
        ''' use the same three-field layout.
        ''' </summary>
        Private breedBrightIdField As System.Nullable(Of Integer)
        
        Private breedCodeField As String
        
        Private breedOrgCodeField As String
        
        Private calculationPercField As System.Nullable(Of Decimal)
        
        Private classificationDescriptionField As String
        
        Private classificationOrgCodeField As String
        
        ''' <summary>
        ''' The cleaning timestamp and cleaningPlaceField are related only by their names. Either
        ''' one can be set and sent without the other.
        ''' </summary>
        Private cleaningDateTimeField As System.Nullable(Of Date)
        
        Private cleaningPlaceField As String
        
        ''' <summary>
        ''' Destination and NextDestination are separate references. If both are given the same
        ''' object, XmlSerializer writes its content twice, once under each element name, because it
        ''' keeps no object identity.
        ''' </summary>
        Private destinationField As AddExchAnimalInfo_Request_Relation
        
        Private nextDestinationField As AddExchAnimalInfo_Request_Relation
        
        Private endDateField As System.Nullable(Of Date)
        
        Private endReasonField As String
        
        ''' <summary>
        ''' The export number is kept as text, so leading zeros survive. "007" is written as "007",
        ''' where a numeric field would produce "7".
        ''' </summary>
        Private exportNumberField As String
        
        Private externalIdField As Integer
        
        Private firstProductiontargetDescriptionField As String
        
        Private firstProductiontargetOrgCodeField As String
        
        Private firstTraderField As AddExchAnimalInfo_Request_Relation
        
        Private genderBrightIdField As System.Nullable(Of Integer)
        
        Private genderCodeField As String
        
        Private genderOrgCodeField As String
        
        Private haircolorBrightIdField As System.Nullable(Of Integer)
        
        Private haircolorCodeField As String
        
        Private haircolorOrgCodeField As String
        
        ''' <summary>
        ''' The herd description and herd number are separate strings. Either can be sent while the
        ''' other is left out.
        ''' </summary>
        Private herdDescriptionField As String
        
        Private herdNumberField As String
        
        ''' <summary>
        ''' The field name uses a lowercase d, but the XML element name comes from the Importdate
        ''' property, not from this field.
        ''' </summary>
        Private importdateField As System.Nullable(Of Date)
        
        Private inputOrScanField As String
        
        Private inseminationDateField As System.Nullable(Of Date)
        
        Private invoiceNumberField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' The mother's tag country and number mirror tagCountryISO2Field and tagNumberField.
        ''' Nothing links them to the animal's own tag fields or checks that they differ.
        ''' </summary>
        Private motherTagCountryISO2Field As String
        
        Private motherTagNumberField As String
        
        ''' <summary>
        ''' The movement type is a free string. No list of allowed values is enforced anywhere in
        ''' this class.
        ''' </summary>
        Private movementTypeField As String
        
        Private originField As AddExchAnimalInfo_Request_Relation
        
        ''' <summary>
        ''' Three independent Nullable Booleans follow. If all three are left Nothing, the XML
        ''' carries three nil elements, not three false values.
        ''' </summary>
        Private premiumcalfField As System.Nullable(Of Boolean)
        
        Private premiumcalffarmField As System.Nullable(Of Boolean)
        
        Private fixedpricecalffarmField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' XmlSerializer formats the price with invariant culture, so 1234.5 goes out as "1234.5"
        ''' with a dot, whatever the culture of the running thread.
        ''' </summary>
        Private priceField As System.Nullable(Of Decimal)
        
        Private priceBasicField As System.Nullable(Of Decimal)
        
        Private priceUnitField As String
        
        Private priceTypeField As String
        
        Private productiontargetDescriptionField As String
        
        Private productiontargetOrgCodeField As String
        
        Private remarkField As String
        
        Private remarkDescriptionField As String
        
        Private remarkOrgCodeField As String
        
        Private reportCountryField As String
        
        Private rideDateTimeField As System.Nullable(Of Date)
        
        Private rideEndDateTimeField As System.Nullable(Of Date)
        
        Private rideNumberField As Long
        
        Private rideDescriptionField As String
        
        Private rideStartDateTimeField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' This is the first of nine strings that form three ScanFreeCode slots. The digit in each
        ''' name is the only thing that groups an EdiCode, a Code and a Description into one slot.
        ''' </summary>
        Private scanFreeCode1EdiCodeField As String
        
        Private scanFreeCode1CodeField As String
        
        Private scanFreeCode1DescriptionField As String
        
        Private scanFreeCode2EdiCodeField As String
        
        Private scanFreeCode2CodeField As String
        
        Private scanFreeCode2DescriptionField As String
        
        Private scanFreeCode3EdiCodeField As String
        
        Private scanFreeCode3CodeField As String
        
        Private scanFreeCode3DescriptionField As String
        
        Private scanFreeTextShort1EdiCodeField As String
        
        Private scanFreeTextShort1ValueField As String
        
        Private scanFreeTextShort2EdiCodeField As String
        
        Private scanFreeTextShort2ValueField As String
        
        Private scanFreeTextShort3EdiCodeField As String
        
        Private scanFreeTextShort3ValueField As String
        
        ''' <summary>
        ''' Three ScanFreeDate slots follow. Each pairs a string EdiCode field with a Nullable Date
        ''' value field.
        ''' </summary>
        Private scanFreeDate1EdiCodeField As String
        
        Private scanFreeDate1ValueField As System.Nullable(Of Date)
        
        Private scanFreeDate2EdiCodeField As String
        
        Private scanFreeDate2ValueField As System.Nullable(Of Date)
        
        Private scanFreeDate3EdiCodeField As String
        
        Private scanFreeDate3ValueField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The TB and BVD tests each pair a nullable date with a nullable Byte result. A result set
        ''' without its date is sent with a nil date element, because no pairing is checked.
        ''' </summary>
        Private diseaseTestTbDateField As System.Nullable(Of Date)
        
        Private diseaseTestTbResultField As System.Nullable(Of Byte)
        
        Private diseaseTestBvdDateField As System.Nullable(Of Date)
        
        Private diseaseTestBvdResultField As System.Nullable(Of Byte)
        
        Private exportDignityField As System.Nullable(Of Boolean)
        
        Private exportDignityAfterRetestField As System.Nullable(Of Boolean)
        
        Private scanNumberField As String
        
        ''' <summary>
        ''' The batch and serial numbers are Nullable Integers. Unlike rideNumberField, they can be
        ''' sent as nil when unknown.
        ''' </summary>
        Private slaughtBatchnoField As System.Nullable(Of Integer)
        
        Private slaughtBseTestField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' The numeric color and slaughtColorTextField are independent. A color of 3 with no text
        ''' sends "3" and omits SlaughtColorText entirely.
        ''' </summary>
        Private slaughtColorField As System.Nullable(Of Integer)
        
        Private slaughtColorTextField As String
        
        Private slaughtDateTimeField As System.Nullable(Of Date)
        
        Private slaughterhouseField As AddExchAnimalInfo_Request_Relation
        
        Private slaughtFatCodeField As String
        
        Private slaughtSerialnoField As System.Nullable(Of Integer)
        
        Private slaughtSeuropCodeField As String
        
        ''' <summary>
        ''' Eight Nullable Decimal slaughter weights follow. Each is sent or written as nil on its
        ''' own, whatever the others hold.
        ''' </summary>
        Private slaughtWeightColdField As System.Nullable(Of Decimal)
        
        Private slaughtWeightCorrectionField As System.Nullable(Of Decimal)
        
        Private slaughtWeightGrossField As System.Nullable(Of Decimal)
        
        Private slaughtWeightNetField As System.Nullable(Of Decimal)
        
        Private slaughtWeightRejectedField As System.Nullable(Of Decimal)
        
        Private slaughtWeightScanField As System.Nullable(Of Decimal)
        
        Private slaughtWeightTareField As System.Nullable(Of Decimal)
        
        Private slaughtWeightWarmField As System.Nullable(Of Decimal)
        
        Private stableNumberField As String
        
        Private tagCountryISO2Field As String
        
        Private tagNumberField As String
        
        ''' <summary>
        ''' The two traces strings are sent as given. One can be present while the other is omitted.
        ''' </summary>
        Private tracesRefnoLocationField As String
        
        Private tracesCertificateNumberField As String
        
        Private traderField As AddExchAnimalInfo_Request_Relation
        
        ''' <summary>
        ''' The trailer and truck plates are stored with their exact case and spacing. Nothing
        ''' normalizes them before they are serialized.
        ''' </summary>
        Private trailerLicenseplateField As String
        
        Private transporterField As AddExchAnimalInfo_Request_Relation
        
        Private truckLicenseplateField As String
        
        Private weightField As System.Nullable(Of Decimal)
        
        Private weightGrossField As System.Nullable(Of Decimal)
        
        Private weightGroupField As System.Nullable(Of Decimal)
        
        Private weightGroupGrossField As System.Nullable(Of Decimal)
        
        Private weightNetField As System.Nullable(Of Decimal)
        
        Private weightRemainPercField As System.Nullable(Of Decimal)
        
        Private weightScaleField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' A single unit string sits beside all the weight fields. The class does not attach it to
        ''' any particular weight, so it is written once as its own element.
        ''' </summary>
        Private weightUnitField As String
        
        Private workNumberField As String
        
        ''' <summary>
        ''' The driver is typed as a Relation, like the trading and transport parties, and is
        ''' omitted when Nothing.
        ''' </summary>
        Private driverField As AddExchAnimalInfo_Request_Relation
        
        Private loadAddressField As AddExchAnimalInfo_Request_Relation
        
        ''' <summary>
        ''' IsNullable:=true means a Nothing amount is written as an empty element with
        ''' xsi:nil="true". Removing the attribute would drop the element entirely. Those are two
        ''' different messages to the receiver.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Amount() As System.Nullable(Of Decimal)
            Get
                ' Returns the Nullable as it is stored. A caller that reads Amount.Value must
                ' check HasValue first, because .Value on an unset Nullable throws
                ' InvalidOperationException.
                Return Me.amountField
            End Get
            Set
                ' Assigning Nothing clears an earlier amount. From then on, Amount is written as
                ' nil again.
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When XML is read back into this class, a nil AmountCost element and a missing one both
        ''' give Nothing. The reader can't tell them apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AmountCost() As System.Nullable(Of Decimal)
            Get
                Return Me.amountCostField
            End Get
            Set
                Me.amountCostField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This amount has no link to AnimalGroup or WeightGroup in this class. Each of them is
        ''' sent exactly as assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AmountGroupTransport() As System.Nullable(Of Decimal)
            Get
                Return Me.amountGroupTransportField
            End Get
            Set
                Me.amountGroupTransportField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No IsNullable attribute and no Nullable type, so this element is always written. The
        ''' default is 0 when the caller never assigns it.
        ''' </summary>
        Public Property AnimalGroup() As Integer
            Get
                ' A newly created instance returns 0 here, exactly the same as after an explicit
                ' assignment of 0.
                Return Me.animalGroupField
            End Get
            Set
                Me.animalGroupField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This element is written only when the string isn't Nothing. It can therefore appear
        ''' while AnimalGroup still carries its default of 0.
        ''' </summary>
        Public Property AnimalGroupDescription() As String
            Get
                Return Me.animalGroupDescriptionField
            End Get
            Set
                Me.animalGroupDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A single string holds this value. Nothing here splits it, checks it or decides which
        ''' kind of identifier it contains.
        ''' </summary>
        Public Property AnimalOrPassport() As String
            Get
                Return Me.animalOrPassportField
            End Get
            Set
                Me.animalOrPassportField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores any string as given. No check of length, case or country code happens
        ''' here, so any validation must happen before the value is assigned.
        ''' </summary>
        Public Property BirthCountryISO2() As String
            Get
                Return Me.birthCountryISO2Field
            End Get
            Set
                Me.birthCountryISO2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Date is written as an xs:dateTime, including the time part, because no DataType is
        ''' set. The Kind of the value decides the suffix: a Utc value gets "Z", a Local value gets
        ''' its offset, and an Unspecified value gets neither.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BirthDate() As System.Nullable(Of Date)
            Get
                Return Me.birthDateField
            End Get
            Set
                Me.birthDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a reference property without IsNullable. When it is left as Nothing, the element
        ''' is omitted rather than written as nil. The same applies to every Relation and String
        ''' property in this class.
        ''' </summary>
        Public Property BirthFarm() As AddExchAnimalInfo_Request_Relation
            Get
                Return Me.birthFarmField
            End Get
            Set
                Me.birthFarmField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The box number is text, so "01" keeps its leading zero in the XML instead of becoming 1.
        ''' </summary>
        Public Property BoxNumber() As String
            Get
                Return Me.boxNumberField
            End Get
            Set
                Me.boxNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When breed data is absent altogether, this still yields a nil BreedBrightId element,
        ''' while BreedCode and BreedOrgCode are left out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BreedBrightId() As System.Nullable(Of Integer)
            Get
                Return Me.breedBrightIdField
            End Get
            Set
                Me.breedBrightIdField = value
            End Set
        End Property
        
        Public Property BreedCode() As String
            Get
                Return Me.breedCodeField
            End Get
            Set
                Me.breedCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The organization code is independent of BreedCode. A code can be sent without its
        ''' organization code, and the reverse.
        ''' </summary>
        Public Property BreedOrgCode() As String
            Get
                Return Me.breedOrgCodeField
            End Get
            Set
                Me.breedOrgCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is sent exactly as stored; no scaling is applied here. For example, 12.5 is
        ''' written as "12.5", so callers must use the scale the receiver expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CalculationPerc() As System.Nullable(Of Decimal)
            Get
                Return Me.calculationPercField
            End Get
            Set
                Me.calculationPercField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Classification uses only a description and an organization code, with no code or id
        ''' field, unlike breed, gender and haircolor.
        ''' </summary>
        Public Property ClassificationDescription() As String
            Get
                Return Me.classificationDescriptionField
            End Get
            Set
                Me.classificationDescriptionField = value
            End Set
        End Property
        
        Public Property ClassificationOrgCode() As String
            Get
                Return Me.classificationOrgCodeField
            End Get
            Set
                Me.classificationOrgCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Kind rules described at BirthDate apply here too. A timestamp taken with Date.UtcNow
        ''' ends in "Z", while one taken with Date.Now carries an offset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CleaningDateTime() As System.Nullable(Of Date)
            Get
                Return Me.cleaningDateTimeField
            End Get
            Set
                Me.cleaningDateTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cleaning place is a free string and is omitted when Nothing, even if
        ''' CleaningDateTime is set.
        ''' </summary>
        Public Property CleaningPlace() As String
            Get
                Return Me.cleaningPlaceField
            End Get
            Set
                Me.cleaningPlaceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning any object here makes the Destination element appear, even if none of that
        ''' object's members were filled in. Only Nothing leaves the element out.
        ''' </summary>
        Public Property Destination() As AddExchAnimalInfo_Request_Relation
            Get
                Return Me.destinationField
            End Get
            Set
                Me.destinationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' NextDestination is never filled from Destination. If it is left Nothing, its element is
        ''' omitted even when Destination is set.
        ''' </summary>
        Public Property NextDestination() As AddExchAnimalInfo_Request_Relation
            Get
                Return Me.nextDestinationField
            End Get
            Set
                Me.nextDestinationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' EndDate and EndReason are independent. An EndReason can be sent while EndDate is nil,
        ''' because the class does not require both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EndDate() As System.Nullable(Of Date)
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        Public Property EndReason() As String
            Get
                Return Me.endReasonField
            End Get
            Set
                Me.endReasonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The export number is sent verbatim. No format or length is checked before serialization.
        ''' </summary>
        Public Property ExportNumber() As String
            Get
                Return Me.exportNumberField
            End Get
            Set
                Me.exportNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is always serialized, like AnimalGroup. A request built without setting it carries
        ''' ExternalId 0, because Integer has no "not set" state.
        ''' </summary>
        Public Property ExternalId() As Integer
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This description and its organization code stand apart from ProductiontargetDescription
        ''' and ProductiontargetOrgCode. Setting one pair leaves the other Nothing, so those
        ''' elements are omitted.
        ''' </summary>
        Public Property FirstProductiontargetDescription() As String
            Get
                Return Me.firstProductiontargetDescriptionField
            End Get
            Set
                Me.firstProductiontargetDescriptionField = value
            End Set
        End Property
        
        Public Property FirstProductiontargetOrgCode() As String
            Get
                Return Me.firstProductiontargetOrgCodeField
            End Get
            Set
                Me.firstProductiontargetOrgCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' FirstTrader and Trader are separate properties. Nothing copies one into the other, so a
        ''' request can carry either one, both or neither.
        ''' </summary>
        Public Property FirstTrader() As AddExchAnimalInfo_Request_Relation
            Get
                Return Me.firstTraderField
            End Get
            Set
                Me.firstTraderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The gender id starts as Nothing and is written as nil until it is assigned, even when
        ''' GenderCode is filled in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property GenderBrightId() As System.Nullable(Of Integer)
            Get
                Return Me.genderBrightIdField
            End Get
            Set
                Me.genderBrightIdField = value
            End Set
        End Property
        
        Public Property GenderCode() As String
            Get
                Return Me.genderCodeField
            End Get
            Set
                Me.genderCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The gender organization code is sent whether or not GenderCode is set. The class does
        ''' not pair them.
        ''' </summary>
        Public Property GenderOrgCode() As String
            Get
                Return Me.genderOrgCodeField
            End Get
            Set
                Me.genderOrgCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Haircolor follows the breed layout: a nullable id that is written as nil when unset,
        ''' beside two strings that are omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HaircolorBrightId() As System.Nullable(Of Integer)
            Get
                Return Me.haircolorBrightIdField
            End Get
            Set
                Me.haircolorBrightIdField = value
            End Set
        End Property
        
        Public Property HaircolorCode() As String
            Get
                Return Me.haircolorCodeField
            End Get
            Set
                Me.haircolorCodeField = value
            End Set
        End Property
        
        Public Property HaircolorOrgCode() As String
            Get
                Return Me.haircolorOrgCodeField
            End Get
            Set
                Me.haircolorOrgCodeField = value
            End Set
        End Property
        
        Public Property HerdDescription() As String
            Get
                Return Me.herdDescriptionField
            End Get
            Set
                Me.herdDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text, so a herd number with leading zeros or letters goes out unchanged.
        ''' </summary>
        Public Property HerdNumber() As String
            Get
                Return Me.herdNumberField
            End Get
            Set
                Me.herdNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name comes from this property name, letter case included. Renaming it to
        ''' ImportDate would produce &lt;ImportDate&gt;, which is a different element name in XML.
        ''' The same holds for Premiumcalf, Fixedpricecalffarm, SlaughtBatchno and the other names
        ''' with unusual casing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Importdate() As System.Nullable(Of Date)
            Get
                Return Me.importdateField
            End Get
            Set
                Me.importdateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a free string. No set of allowed values is enforced in this class, so any text
        ''' reaches the XML.
        ''' </summary>
        Public Property InputOrScan() As String
            Get
                Return Me.inputOrScanField
            End Get
            Set
                Me.inputOrScanField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This value is written as a full xs:dateTime, so a date meant as just a day still carries
        ''' a time part, midnight if none was set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property InseminationDate() As System.Nullable(Of Date)
            Get
                Return Me.inseminationDateField
            End Get
            Set
                Me.inseminationDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is Nullable(Of Long). Nothing is written as an element with xsi:nil="true", not
        ''' left out. A number such as 2024001234 is written as plain digits.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property InvoiceNumber() As System.Nullable(Of Long)
            Get
                Return Me.invoiceNumberField
            End Get
            Set
                Me.invoiceNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The mother's tag country is sent independently of MotherTagNumber, so a tag number can
        ''' go out without its country.
        ''' </summary>
        Public Property MotherTagCountryISO2() As String
            Get
                Return Me.motherTagCountryISO2Field
            End Get
            Set
                Me.motherTagCountryISO2Field = value
            End Set
        End Property
        
        Public Property MotherTagNumber() As String
            Get
                Return Me.motherTagNumberField
            End Get
            Set
                Me.motherTagNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any string is accepted and sent. This class does not compare it with the other ride or
        ''' movement fields.
        ''' </summary>
        Public Property MovementType() As String
            Get
                Return Me.movementTypeField
            End Get
            Set
                Me.movementTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Origin is a Relation like Destination. It is omitted when Nothing and written as a
        ''' nested element otherwise.
        ''' </summary>
        Public Property Origin() As AddExchAnimalInfo_Request_Relation
            Get
                Return Me.originField
            End Get
            Set
                Me.originField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Nullable Boolean gives three outcomes in the XML: "true", "false", or an xsi:nil
        ''' element when Nothing. A receiver can tell "not answered" apart from "false".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Premiumcalf() As System.Nullable(Of Boolean)
            Get
                Return Me.premiumcalfField
            End Get
            Set
                Me.premiumcalfField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is unrelated to Premiumcalf in code. Setting this to True while Premiumcalf
        ''' stays Nothing sends "true" here and a nil element there.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Premiumcalffarm() As System.Nullable(Of Boolean)
            Get
                Return Me.premiumcalffarmField
            End Get
            Set
                Me.premiumcalffarmField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a third independent three-state flag. Booleans are written as the lowercase
        ''' "true" or "false".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Fixedpricecalffarm() As System.Nullable(Of Boolean)
            Get
                Return Me.fixedpricecalffarmField
            End Get
            Set
                Me.fixedpricecalffarmField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Price, PriceBasic, PriceUnit and PriceType are stored and sent independently. This class
        ''' keeps no link between a price and its unit.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Price() As System.Nullable(Of Decimal)
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' PriceBasic is never computed from Price or CalculationPerc. Each value reaches the XML
        ''' exactly as assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PriceBasic() As System.Nullable(Of Decimal)
            Get
                Return Me.priceBasicField
            End Get
            Set
                Me.priceBasicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When PriceUnit is Nothing its element is omitted, while Price is still written. A price
        ''' can therefore reach the receiver with no unit element beside it.
        ''' </summary>
        Public Property PriceUnit() As String
            Get
                Return Me.priceUnitField
            End Get
            Set
                Me.priceUnitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The price type is a free string with no list of allowed values in this class.
        ''' </summary>
        Public Property PriceType() As String
            Get
                Return Me.priceTypeField
            End Get
            Set
                Me.priceTypeField = value
            End Set
        End Property
        
        Public Property ProductiontargetDescription() As String
            Get
                Return Me.productiontargetDescriptionField
            End Get
            Set
                Me.productiontargetDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The organization code for the production target is independent of
        ''' ProductiontargetDescription. Either one can be sent alone.
        ''' </summary>
        Public Property ProductiontargetOrgCode() As String
            Get
                Return Me.productiontargetOrgCodeField
            End Get
            Set
                Me.productiontargetOrgCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Remark holds free text. XmlSerializer escapes characters such as &lt; and &amp; when it
        ''' writes the element, so callers should not escape them first or they will be escaped
        ''' twice.
        ''' </summary>
        Public Property Remark() As String
            Get
                Return Me.remarkField
            End Get
            Set
                Me.remarkField = value
            End Set
        End Property
        
        Public Property RemarkDescription() As String
            Get
                Return Me.remarkDescriptionField
            End Get
            Set
                Me.remarkDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The remark organization code is a separate string, so a code can be sent with no Remark
        ''' text at all.
        ''' </summary>
        Public Property RemarkOrgCode() As String
            Get
                Return Me.remarkOrgCodeField
            End Get
            Set
                Me.remarkOrgCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the fields whose names end in ISO2, this one gives no hint of a format. Any
        ''' string is stored and sent.
        ''' </summary>
        Public Property ReportCountry() As String
            Get
                Return Me.reportCountryField
            End Get
            Set
                Me.reportCountryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RideDateTime() As System.Nullable(Of Date)
            Get
                Return Me.rideDateTimeField
            End Get
            Set
                Me.rideDateTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RideEndDateTime() As System.Nullable(Of Date)
            Get
                Return Me.rideEndDateTimeField
            End Get
            Set
                Me.rideEndDateTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' RideNumber is a plain Long, so it is always written and defaults to 0. InvoiceNumber, by
        ''' contrast, is Nullable(Of Long) and can be left out as nil.
        ''' </summary>
        Public Property RideNumber() As Long
            Get
                Return Me.rideNumberField
            End Get
            Set
                Me.rideNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The ride description is independent of RideNumber. A description can go out while
        ''' RideNumber still carries its default of 0.
        ''' </summary>
        Public Property RideDescription() As String
            Get
                Return Me.rideDescriptionField
            End Get
            Set
                Me.rideDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The start, end and general ride timestamps are separate nullable elements. No ordering
        ''' between them is enforced here, and each unset one is written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RideStartDateTime() As System.Nullable(Of Date)
            Get
                Return Me.rideStartDateTimeField
            End Get
            Set
                Me.rideStartDateTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The three ScanFreeCode slots each keep an EdiCode, Code and Description side by side.
        ''' Filling one member of a slot does not fill the others, so each string is sent or omitted
        ''' on its own.
        ''' </summary>
        Public Property ScanFreeCode1EdiCode() As String
            Get
                Return Me.scanFreeCode1EdiCodeField
            End Get
            Set
                Me.scanFreeCode1EdiCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Code member of slot 1 is omitted when Nothing, even if ScanFreeCode1EdiCode and
        ''' ScanFreeCode1Description are filled in.
        ''' </summary>
        Public Property ScanFreeCode1Code() As String
            Get
                Return Me.scanFreeCode1CodeField
            End Get
            Set
                Me.scanFreeCode1CodeField = value
            End Set
        End Property
        
        Public Property ScanFreeCode1Description() As String
            Get
                Return Me.scanFreeCode1DescriptionField
            End Get
            Set
                Me.scanFreeCode1DescriptionField = value
            End Set
        End Property
        
        Public Property ScanFreeCode2EdiCode() As String
            Get
                Return Me.scanFreeCode2EdiCodeField
            End Get
            Set
                Me.scanFreeCode2EdiCodeField = value
            End Set
        End Property
        
        Public Property ScanFreeCode2Code() As String
            Get
                Return Me.scanFreeCode2CodeField
            End Get
            Set
                Me.scanFreeCode2CodeField = value
            End Set
        End Property
        
        Public Property ScanFreeCode2Description() As String
            Get
                Return Me.scanFreeCode2DescriptionField
            End Get
            Set
                Me.scanFreeCode2DescriptionField = value
            End Set
        End Property
        
        Public Property ScanFreeCode3EdiCode() As String
            Get
                Return Me.scanFreeCode3EdiCodeField
            End Get
            Set
                Me.scanFreeCode3EdiCodeField = value
            End Set
        End Property
        
        Public Property ScanFreeCode3Code() As String
            Get
                Return Me.scanFreeCode3CodeField
            End Get
            Set
                Me.scanFreeCode3CodeField = value
            End Set
        End Property
        
        Public Property ScanFreeCode3Description() As String
            Get
                Return Me.scanFreeCode3DescriptionField
            End Get
            Set
                Me.scanFreeCode3DescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The ScanFreeTextShort slots pair an EdiCode with a Value. Both are plain strings, so
        ''' either can be sent without the other. No length limit is applied in this class.
        ''' </summary>
        Public Property ScanFreeTextShort1EdiCode() As String
            Get
                Return Me.scanFreeTextShort1EdiCodeField
            End Get
            Set
                Me.scanFreeTextShort1EdiCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value of short text slot 1 is stored without trimming, so leading and trailing
        ''' spaces reach the XML.
        ''' </summary>
        Public Property ScanFreeTextShort1Value() As String
            Get
                Return Me.scanFreeTextShort1ValueField
            End Get
            Set
                Me.scanFreeTextShort1ValueField = value
            End Set
        End Property
        
        Public Property ScanFreeTextShort2EdiCode() As String
            Get
                Return Me.scanFreeTextShort2EdiCodeField
            End Get
            Set
                Me.scanFreeTextShort2EdiCodeField = value
            End Set
        End Property
        
        Public Property ScanFreeTextShort2Value() As String
            Get
                Return Me.scanFreeTextShort2ValueField
            End Get
            Set
                Me.scanFreeTextShort2ValueField = value
            End Set
        End Property
        
        Public Property ScanFreeTextShort3EdiCode() As String
            Get
                Return Me.scanFreeTextShort3EdiCodeField
            End Get
            Set
                Me.scanFreeTextShort3EdiCodeField = value
            End Set
        End Property
        
        Public Property ScanFreeTextShort3Value() As String
            Get
                Return Me.scanFreeTextShort3ValueField
            End Get
            Set
                Me.scanFreeTextShort3ValueField = value
            End Set
        End Property
        
        Public Property ScanFreeDate1EdiCode() As String
            Get
                Return Me.scanFreeDate1EdiCodeField
            End Get
            Set
                Me.scanFreeDate1EdiCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The ScanFreeDate slots pair a string EdiCode with a nullable date. A Nothing date still
        ''' produces a nil element, while a Nothing EdiCode is left out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ScanFreeDate1Value() As System.Nullable(Of Date)
            Get
                Return Me.scanFreeDate1ValueField
            End Get
            Set
                Me.scanFreeDate1ValueField = value
            End Set
        End Property
        
        Public Property ScanFreeDate2EdiCode() As String
            Get
                Return Me.scanFreeDate2EdiCodeField
            End Get
            Set
                Me.scanFreeDate2EdiCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ScanFreeDate2Value() As System.Nullable(Of Date)
            Get
                Return Me.scanFreeDate2ValueField
            End Get
            Set
                Me.scanFreeDate2ValueField = value
            End Set
        End Property
        
        Public Property ScanFreeDate3EdiCode() As String
            Get
                Return Me.scanFreeDate3EdiCodeField
            End Get
            Set
                Me.scanFreeDate3EdiCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ScanFreeDate3Value() As System.Nullable(Of Date)
            Get
                Return Me.scanFreeDate3ValueField
            End Get
            Set
                Me.scanFreeDate3ValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The TB test date is written as a full xs:dateTime, so a value meant as a day still
        ''' carries a time part.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DiseaseTestTbDate() As System.Nullable(Of Date)
            Get
                Return Me.diseaseTestTbDateField
            End Get
            Set
                Me.diseaseTestTbDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Byte type limits the result to 0 through 255. Option Strict is Off, so assigning an
        ''' Integer compiles. A value such as 300 then throws an OverflowException at run time, not
        ''' when the project is built.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DiseaseTestTbResult() As System.Nullable(Of Byte)
            Get
                Return Me.diseaseTestTbResultField
            End Get
            Set
                Me.diseaseTestTbResultField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DiseaseTestBvdDate() As System.Nullable(Of Date)
            Get
                Return Me.diseaseTestBvdDateField
            End Get
            Set
                Me.diseaseTestBvdDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This has the same 0 to 255 range as DiseaseTestTbResult. Under Option Strict Off,
        ''' out-of-range Integers fail only at run time with an OverflowException. Nothing here
        ''' sends no value, which is written as an xsi:nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DiseaseTestBvdResult() As System.Nullable(Of Byte)
            Get
                Return Me.diseaseTestBvdResultField
            End Get
            Set
                Me.diseaseTestBvdResultField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This has the same three states as the other Nullable Booleans. ExportDignityAfterRetest
        ''' is a separate element, so setting one does not imply the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ExportDignity() As System.Nullable(Of Boolean)
            Get
                Return Me.exportDignityField
            End Get
            Set
                Me.exportDignityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ExportDignityAfterRetest() As System.Nullable(Of Boolean)
            Get
                Return Me.exportDignityAfterRetestField
            End Get
            Set
                Me.exportDignityAfterRetestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The scan number is held as text. No link to InputOrScan or to the ScanFree slots is
        ''' kept.
        ''' </summary>
        Public Property ScanNumber() As String
            Get
                Return Me.scanNumberField
            End Get
            Set
                Me.scanNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off, assigning a Long above 2147483647 compiles but throws an
        ''' OverflowException at run time, because the value must fit in an Integer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SlaughtBatchno() As System.Nullable(Of Integer)
            Get
                Return Me.slaughtBatchnoField
            End Get
            Set
                Me.slaughtBatchnoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a three-state flag. Nothing writes a nil element, which a receiver can tell
        ''' apart from a test reported as "false".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SlaughtBseTest() As System.Nullable(Of Boolean)
            Get
                Return Me.slaughtBseTestField
            End Get
            Set
                Me.slaughtBseTestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The color number is written as plain xs:int digits. Leaving it Nothing sends nil,
        ''' whatever SlaughtColorText holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SlaughtColor() As System.Nullable(Of Integer)
            Get
                Return Me.slaughtColorField
            End Get
            Set
                Me.slaughtColorField = value
            End Set
        End Property
        
        Public Property SlaughtColorText() As String
            Get
                Return Me.slaughtColorTextField
            End Get
            Set
                Me.slaughtColorTextField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is written as a full xs:dateTime. The DateTimeKind of the assigned value decides
        ''' whether an offset or "Z" appears, so local and UTC values from the same moment produce
        ''' different text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SlaughtDateTime() As System.Nullable(Of Date)
            Get
                Return Me.slaughtDateTimeField
            End Get
            Set
                Me.slaughtDateTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The slaughterhouse is one of the Relation parties. It is omitted when Nothing and is
        ''' never filled from Destination.
        ''' </summary>
        Public Property Slaughterhouse() As AddExchAnimalInfo_Request_Relation
            Get
                Return Me.slaughterhouseField
            End Get
            Set
                Me.slaughterhouseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The fat code is a free string. No allowed values or length are checked before it is
        ''' sent.
        ''' </summary>
        Public Property SlaughtFatCode() As String
            Get
                Return Me.slaughtFatCodeField
            End Get
            Set
                Me.slaughtFatCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serial number is independent of SlaughtBatchno. Either one can be nil while the
        ''' other holds a value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SlaughtSerialno() As System.Nullable(Of Integer)
            Get
                Return Me.slaughtSerialnoField
            End Get
            Set
                Me.slaughtSerialnoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The classification code is sent verbatim, with no check against SlaughtFatCode or the
        ''' classification fields.
        ''' </summary>
        Public Property SlaughtSeuropCode() As String
            Get
                Return Me.slaughtSeuropCodeField
            End Get
            Set
                Me.slaughtSeuropCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each slaughter weight is its own nullable element. This class does not derive one weight
        ''' from another. For example, setting gross 320 and tare 20 does not fill in a net of 300.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SlaughtWeightCold() As System.Nullable(Of Decimal)
            Get
                Return Me.slaughtWeightColdField
            End Get
            Set
                Me.slaughtWeightColdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No sign check is made here, so a negative correction such as -1.5 is stored and written
        ''' as "-1.5".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SlaughtWeightCorrection() As System.Nullable(Of Decimal)
            Get
                Return Me.slaughtWeightCorrectionField
            End Get
            Set
                Me.slaughtWeightCorrectionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SlaughtWeightGross() As System.Nullable(Of Decimal)
            Get
                Return Me.slaughtWeightGrossField
            End Get
            Set
                Me.slaughtWeightGrossField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SlaughtWeightNet() As System.Nullable(Of Decimal)
            Get
                Return Me.slaughtWeightNetField
            End Get
            Set
                Me.slaughtWeightNetField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The rejected weight is not subtracted from any other weight here. It is sent as its own
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SlaughtWeightRejected() As System.Nullable(Of Decimal)
            Get
                Return Me.slaughtWeightRejectedField
            End Get
            Set
                Me.slaughtWeightRejectedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SlaughtWeightScan() As System.Nullable(Of Decimal)
            Get
                Return Me.slaughtWeightScanField
            End Get
            Set
                Me.slaughtWeightScanField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SlaughtWeightTare() As System.Nullable(Of Decimal)
            Get
                Return Me.slaughtWeightTareField
            End Get
            Set
                Me.slaughtWeightTareField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SlaughtWeightWarm() As System.Nullable(Of Decimal)
            Get
                Return Me.slaughtWeightWarmField
            End Get
            Set
                Me.slaughtWeightWarmField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The stable number is text, so a value such as "0012" keeps its leading zeros.
        ''' </summary>
        Public Property StableNumber() As String
            Get
                Return Me.stableNumberField
            End Get
            Set
                Me.stableNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any string is stored as given. It is separate from MotherTagCountryISO2 and
        ''' BirthCountryISO2.
        ''' </summary>
        Public Property TagCountryISO2() As String
            Get
                Return Me.tagCountryISO2Field
            End Get
            Set
                Me.tagCountryISO2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' The tag number is stored exactly as given, so spaces inside it are kept in the XML.
        ''' </summary>
        Public Property TagNumber() As String
            Get
                Return Me.tagNumberField
            End Get
            Set
                Me.tagNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The location reference is sent independently of TracesCertificateNumber. Either can be
        ''' omitted while the other is present.
        ''' </summary>
        Public Property TracesRefnoLocation() As String
            Get
                Return Me.tracesRefnoLocationField
            End Get
            Set
                Me.tracesRefnoLocationField = value
            End Set
        End Property
        
        Public Property TracesCertificateNumber() As String
            Get
                Return Me.tracesCertificateNumberField
            End Get
            Set
                Me.tracesCertificateNumberField = value
            End Set
        End Property
        
        Public Property Trader() As AddExchAnimalInfo_Request_Relation
            Get
                Return Me.traderField
            End Get
            Set
                Me.traderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The trailer plate is independent of TruckLicenseplate. A request can carry a truck plate
        ''' with no trailer element.
        ''' </summary>
        Public Property TrailerLicenseplate() As String
            Get
                Return Me.trailerLicenseplateField
            End Get
            Set
                Me.trailerLicenseplateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The transporter is a Relation party, separate from Driver. Nothing copies one into the
        ''' other.
        ''' </summary>
        Public Property Transporter() As AddExchAnimalInfo_Request_Relation
            Get
                Return Me.transporterField
            End Get
            Set
                Me.transporterField = value
            End Set
        End Property
        
        Public Property TruckLicenseplate() As String
            Get
                Return Me.truckLicenseplateField
            End Get
            Set
                Me.truckLicenseplateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The live weights are independent Nullable Decimals. None is computed from another here.
        ''' WeightUnit, a plain string, is sent separately and is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Weight() As System.Nullable(Of Decimal)
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The gross weight is never used to fill WeightNet or Weight. Each is set and sent on its
        ''' own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WeightGross() As System.Nullable(Of Decimal)
            Get
                Return Me.weightGrossField
            End Get
            Set
                Me.weightGrossField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The group weight has no link to AnimalGroup, so a group weight can be sent while
        ''' AnimalGroup is 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WeightGroup() As System.Nullable(Of Decimal)
            Get
                Return Me.weightGroupField
            End Get
            Set
                Me.weightGroupField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WeightGroupGross() As System.Nullable(Of Decimal)
            Get
                Return Me.weightGroupGrossField
            End Get
            Set
                Me.weightGroupGrossField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The net weight is not derived from WeightGross or WeightRemainPerc. Gross 320 with 5
        ''' percent remaining fills in nothing here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WeightNet() As System.Nullable(Of Decimal)
            Get
                Return Me.weightNetField
            End Get
            Set
                Me.weightNetField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is sent as given, with no conversion, in the same way as CalculationPerc. For
        ''' example, 3.75 is written as "3.75".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WeightRemainPerc() As System.Nullable(Of Decimal)
            Get
                Return Me.weightRemainPercField
            End Get
            Set
                Me.weightRemainPercField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The scale reading is a separate Nullable Decimal and is written as nil when unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WeightScale() As System.Nullable(Of Decimal)
            Get
                Return Me.weightScaleField
            End Get
            Set
                Me.weightScaleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' WeightUnit is omitted when Nothing, while the weights themselves still appear as values
        ''' or nil elements.
        ''' </summary>
        Public Property WeightUnit() As String
            Get
                Return Me.weightUnitField
            End Get
            Set
                Me.weightUnitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The work number is held as text and sent verbatim, so its leading zeros are kept.
        ''' </summary>
        Public Property WorkNumber() As String
            Get
                Return Me.workNumberField
            End Get
            Set
                Me.workNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The driver is omitted when Nothing. When set, it is written as a nested Relation element
        ''' like the other parties.
        ''' </summary>
        Public Property Driver() As AddExchAnimalInfo_Request_Relation
            Get
                Return Me.driverField
            End Get
            Set
                Me.driverField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last property declared. In practice XmlSerializer writes elements in
        ''' declaration order, so moving a property also moves its element within the request.
        ''' </summary>
        Public Property LoadAddress() As AddExchAnimalInfo_Request_Relation
            Get
                Return Me.loadAddressField
            End Get
            Set
                Me.loadAddressField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This is the receiving party of the request and carries only an email address. If Email is
    ''' Nothing, the element is omitted, because String properties have no IsNullable attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddExchAnimalInfo_Request_Receiver
        
        ''' <summary>
        ''' This is the only field of the receiver. If a Receiver is serialized while it is Nothing,
        ''' the Receiver element has no children.
        ''' </summary>
        Private emailField As String
        
        ''' <summary>
        ''' This is the only property of the Receiver type. It is independent of Sender.Email, so
        ''' both addresses must be set separately.
        ''' </summary>
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This identifies the sending application and person. All members are strings except DateTime,
    ''' which is always serialized, because a Date value type can't be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddExchAnimalInfo_Request_Sender
        
        ''' <summary>
        ''' The application name and version are kept as separate strings. Either one can be omitted
        ''' while the other is sent.
        ''' </summary>
        Private applicationNameField As String
        
        ''' <summary>
        ''' The version is text and is sent exactly as given. Nothing here parses it or compares it
        ''' with any other version.
        ''' </summary>
        Private applicationVersionField As String
        
        ''' <summary>
        ''' This field is a plain Date, not a Nullable, and has no IsNullable attribute. If it is
        ''' never set, the request still carries the default 0001-01-01T00:00:00 (Date.MinValue),
        ''' not an empty or nil element.
        ''' </summary>
        Private dateTimeField As Date
        
        ''' <summary>
        ''' The sender id is a string, so leading zeros or letters in it survive serialization.
        ''' </summary>
        Private idField As String
        
        Private nameField As String
        
        Private emailField As String
        
        ''' <summary>
        ''' This is a plain string. It is sent only when assigned, and the element is absent when
        ''' Nothing.
        ''' </summary>
        Public Property ApplicationName() As String
            Get
                Return Me.applicationNameField
            End Get
            Set
                Me.applicationNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The version is omitted when Nothing, even if ApplicationName is set.
        ''' </summary>
        Public Property ApplicationVersion() As String
            Get
                Return Me.applicationVersionField
            End Get
            Set
                Me.applicationVersionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Inside this class the name DateTime means this property, not the type. Code added here
        ''' that needs the type must write Date or System.DateTime, or the name resolves to this
        ''' property.
        ''' </summary>
        Public Property DateTime() As Date
            Get
                Return Me.dateTimeField
            End Get
            Set
                ' The Kind of the assigned value is kept. Date.Now gives an offset in the XML and
                ' Date.UtcNow gives "Z" for the same moment.
                Me.dateTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sender.Id is a free string and is omitted when Nothing. The class makes no uniqueness
        ''' check.
        ''' </summary>
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The sender name is sent verbatim, and XmlSerializer escapes any special XML characters
        ''' in it.
        ''' </summary>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sender.Email and Receiver.Email are separate. Nothing copies one into the other, and
        ''' this one is omitted when Nothing.
        ''' </summary>
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
    End Class
    
End Namespace
