Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace ref.nl.dalnora.portal
    
    ''' <summary>
    ''' The XmlType namespace places this type's child elements in the portal's webservice
    ''' namespace. On input, XmlSerializer treats elements from any other namespace as unknown and
    ''' skips them, so the property stays at its default. With no TypeName given, the class name is
    ''' the schema type name, so renaming the class changes the type name on the wire. Serializable
    ''' lets runtime formatters copy the private fields by name, which ties stored data to these
    ''' field names. DebuggerStepThrough makes the debugger step over the trivial accessors.
    ''' DesignerCategory("code") makes Visual Studio open the file in the code editor instead of a
    ''' designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchAnimalInfo_Response_AnimalInfo
        
        ''' <summary>
        ''' ExternalId, AnimalGroup and RideNumber are plain value types, so they are always
        ''' written. An incoming message that lacks one of these elements leaves the property at 0.
        ''' A real 0 from the portal cannot be told apart from a missing element.
        ''' </summary>
        Private externalIdField As Integer
        
        ''' <summary>
        ''' AnimalGroup is stored apart from AnimalGroupDescription below. Setting the number
        ''' neither clears nor updates the description, so code that changes one has to keep the
        ''' other in step itself.
        ''' </summary>
        Private animalGroupField As Integer
        
        Private animalGroupDescriptionField As String
        
        ''' <summary>
        ''' A newly constructed instance holds 0 in the three plain numeric fields and Nothing
        ''' everywhere else. Serialized as it is, it writes ExternalId, AnimalGroup and RideNumber
        ''' as 0 and one xsi:nil element for each property marked IsNullable. It writes no element
        ''' at all for any String or Relation member.
        ''' </summary>
        Private inputOrScanField As String
        
        ''' <summary>
        ''' InputOrScan and AnimalOrPassport are free text. No member restricts them to a fixed set
        ''' of values, so whatever the portal sends, including unexpected words or mixed case, is
        ''' stored and returned unchanged.
        ''' </summary>
        Private animalOrPassportField As String
        
        ''' <summary>
        ''' ScanNumber is text, not a number. A value such as "007" keeps its leading zeros, and
        ''' separators or letters pass through as well, because nothing in this class parses it.
        ''' </summary>
        Private scanNumberField As String
        
        ''' <summary>
        ''' No length or format check applies here. A three-letter code or lower-case text is kept
        ''' exactly as received, so code that expects two upper-case letters must check the value
        ''' itself.
        ''' </summary>
        Private tagCountryISO2Field As String
        
        ''' <summary>
        ''' TagNumber and TagCountryISO2 are independent fields, and either can be Nothing while the
        ''' other is set. Code that builds a full tag from both has to handle each half being
        ''' absent.
        ''' </summary>
        Private tagNumberField As String
        
        ''' <summary>
        ''' WorkNumber is a separate String from TagNumber and ScanNumber. None of the three is
        ''' derived from another here, so they can disagree.
        ''' </summary>
        Private workNumberField As String
        
        ''' <summary>
        ''' RideNumber is a Long, while ExternalId and AnimalGroup are Integer. A value such as
        ''' 3000000000 fits here but would fail deserialization if it arrived in either Integer
        ''' element. Text beyond the Long range fails here as well.
        ''' </summary>
        Private rideNumberField As Long
        
        Private rideDescriptionField As String
        
        ''' <summary>
        ''' The three ride times are independent nullable values. Nothing checks that
        ''' RideStartDateTime comes before RideEndDateTime or that RideDateTime falls between them.
        ''' Any combination the portal sends, including an end before the start, is kept as it is.
        ''' </summary>
        Private rideDateTimeField As System.Nullable(Of Date)
        
        Private rideStartDateTimeField As System.Nullable(Of Date)
        
        Private rideEndDateTimeField As System.Nullable(Of Date)
        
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
        
        ''' <summary>
        ''' Nothing in this class limits the length of the short free-text values. A long string is
        ''' stored and written back whole, and its EdiCode partner is not required to be present.
        ''' </summary>
        Private scanFreeTextShort1ValueField As String
        
        Private scanFreeTextShort2EdiCodeField As String
        
        Private scanFreeTextShort2ValueField As String
        
        Private scanFreeTextShort3EdiCodeField As String
        
        Private scanFreeTextShort3ValueField As String
        
        Private scanFreeDate1EdiCodeField As String
        
        Private scanFreeDate1ValueField As System.Nullable(Of Date)
        
        Private scanFreeDate2EdiCodeField As String
        
        Private scanFreeDate2ValueField As System.Nullable(Of Date)
        
        Private scanFreeDate3EdiCodeField As String
        
        Private scanFreeDate3ValueField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The TB date and result are stored separately, and so is the BVD pair below. A date
        ''' without a result, or a result without a date, is kept just as received.
        ''' </summary>
        Private diseaseTestTbDateField As System.Nullable(Of Date)
        
        Private diseaseTestTbResultField As System.Nullable(Of Byte)
        
        Private diseaseTestBvdDateField As System.Nullable(Of Date)
        
        Private diseaseTestBvdResultField As System.Nullable(Of Byte)
        
        ''' <summary>
        ''' ExportDignity and its after-retest variant are two independent tri-state values. Neither
        ''' is derived from the other or from the disease test fields above.
        ''' </summary>
        Private exportDignityField As System.Nullable(Of Boolean)
        
        Private exportDignityAfterRetestField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Relation-typed properties have no IsNullable. A Nothing value leaves the element out,
        ''' and a missing element on input leaves the property Nothing. Every Relation reference,
        ''' from Origin through LoadAddress, must be checked before members are read.
        ''' </summary>
        Private originField As GetExchAnimalInfo_Response_Relation
        
        Private destinationField As GetExchAnimalInfo_Response_Relation
        
        Private nextDestinationField As GetExchAnimalInfo_Response_Relation
        
        Private traderField As GetExchAnimalInfo_Response_Relation
        
        Private firstTraderField As GetExchAnimalInfo_Response_Relation
        
        Private transporterField As GetExchAnimalInfo_Response_Relation
        
        ''' <summary>
        ''' Licence plates are plain text with no normalisation. Spacing, dashes and case survive
        ''' exactly as sent, so two spellings of one plate compare as different strings.
        ''' </summary>
        Private truckLicenseplateField As String
        
        Private trailerLicenseplateField As String
        
        Private cleaningPlaceField As String
        
        ''' <summary>
        ''' CleaningDateTime is independent of CleaningPlace. A place with no time, or a time with
        ''' no place, is stored as sent.
        ''' </summary>
        Private cleaningDateTimeField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The two traces values are separate strings. Nothing here links the location reference to
        ''' the certificate number or requires both.
        ''' </summary>
        Private tracesRefnoLocationField As String
        
        Private tracesCertificateNumberField As String
        
        ''' <summary>
        ''' HerdNumber is kept as text, so leading zeros and non-digit characters survive. It is not
        ''' tied to HerdDescription, and either one may be Nothing.
        ''' </summary>
        Private herdNumberField As String
        
        Private herdDescriptionField As String
        
        ''' <summary>
        ''' StableNumber and BoxNumber are strings too, so a box such as "12A" is accepted. Nothing
        ''' checks that a box belongs to the stable.
        ''' </summary>
        Private stableNumberField As String
        
        Private boxNumberField As String
        
        ''' <summary>
        ''' The property carries no DataType setting, so the serializer treats this as a full
        ''' date-and-time value. A birth date held as midnight still goes out with its time part.
        ''' </summary>
        Private birthDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' BirthFarm uses the same Relation type as the trade parties. Like them, it is Nothing
        ''' whenever the portal does not send the element.
        ''' </summary>
        Private birthFarmField As GetExchAnimalInfo_Response_Relation
        
        ''' <summary>
        ''' BirthCountryISO2 has no length or case check either. It is independent of BirthFarm, so
        ''' a country can be present while BirthFarm is Nothing.
        ''' </summary>
        Private birthCountryISO2Field As String
        
        ''' <summary>
        ''' The mother's tag is split into country and number like the animal's own tag, with the
        ''' same independence. Either half may be Nothing while the other is set.
        ''' </summary>
        Private motherTagCountryISO2Field As String
        
        Private motherTagNumberField As String
        
        ''' <summary>
        ''' MovementType is free text, and this class gives no meaning to any particular value of
        ''' it.
        ''' </summary>
        Private movementTypeField As String
        
        ''' <summary>
        ''' Gender arrives in three forms stored side by side: GenderCode, GenderOrgCode and the
        ''' numeric GenderBrightId. Nothing maps one to another, so they can disagree. Breed and
        ''' hair colour use the same three-part layout.
        ''' </summary>
        Private genderCodeField As String
        
        Private genderOrgCodeField As String
        
        Private genderBrightIdField As System.Nullable(Of Integer)
        
        Private breedCodeField As String
        
        Private breedOrgCodeField As String
        
        Private breedBrightIdField As System.Nullable(Of Integer)
        
        Private haircolorCodeField As String
        
        Private haircolorOrgCodeField As String
        
        Private haircolorBrightIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Production target has a current pair and a first pair. They are independent, so setting
        ''' ProductiontargetOrgCode leaves FirstProductiontargetOrgCode untouched, and the reverse
        ''' holds as well.
        ''' </summary>
        Private productiontargetOrgCodeField As String
        
        Private productiontargetDescriptionField As String
        
        Private firstProductiontargetOrgCodeField As String
        
        Private firstProductiontargetDescriptionField As String
        
        ''' <summary>
        ''' The classification pair holds a description and an org code that are not linked, and
        ''' either may arrive without the other.
        ''' </summary>
        Private classificationDescriptionField As String
        
        Private classificationOrgCodeField As String
        
        ''' <summary>
        ''' RemarkOrgCode and RemarkDescription form a coded remark, and Remark below is a third,
        ''' separate free-text value. None of the three is filled from another.
        ''' </summary>
        Private remarkOrgCodeField As String
        
        Private remarkDescriptionField As String
        
        Private remarkField As String
        
        ''' <summary>
        ''' ReportCountry is plain text with no check against BirthCountryISO2 or the tag country.
        ''' </summary>
        Private reportCountryField As String
        
        ''' <summary>
        ''' The import date and the export number below are unrelated fields here; one does not
        ''' imply the other.
        ''' </summary>
        Private importdateField As System.Nullable(Of Date)
        
        Private exportNumberField As String
        
        Private inseminationDateField As System.Nullable(Of Date)
        
        Private invoiceNumberField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' WeightScale, like the weights after it, is an unbounded Decimal. No member limits it to
        ''' positive values or to a maximum.
        ''' </summary>
        Private weightScaleField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' WeightUnit is the only unit text for the whole weight group. No weight is converted by
        ''' it, so a caller that changes the unit must rescale the numbers itself.
        ''' </summary>
        Private weightUnitField As String
        
        Private weightField As System.Nullable(Of Decimal)
        
        Private weightRemainPercField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Gross, net and group weights are stored as sent. With WeightGross 520.5 and WeightNet
        ''' 480.0 the class keeps both values, computes no difference of 40.5, and does not check
        ''' that net is below gross.
        ''' </summary>
        Private weightGrossField As System.Nullable(Of Decimal)
        
        Private weightNetField As System.Nullable(Of Decimal)
        
        Private weightGroupField As System.Nullable(Of Decimal)
        
        Private weightGroupGrossField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' CalculationPerc and WeightRemainPerc are Decimal with no range check, so a value such as
        ''' 150 or -5 is kept. This class does not fix whether 50 or 0.5 stands for half.
        ''' </summary>
        Private calculationPercField As System.Nullable(Of Decimal)
        
        Private premiumcalfField As System.Nullable(Of Boolean)
        
        Private premiumcalffarmField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' PriceUnit and PriceType are free text beside the numeric price. Neither is validated
        ''' here or used in any calculation.
        ''' </summary>
        Private priceUnitField As String
        
        Private priceTypeField As String
        
        ''' <summary>
        ''' Price and PriceBasic are two separate decimals. PriceBasic is not used in place of Price
        ''' when Price is Nothing.
        ''' </summary>
        Private priceField As System.Nullable(Of Decimal)
        
        Private priceBasicField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Amount is not computed from Price and weight. With Price 2.5 and WeightNet 100, Amount
        ''' holds whatever was sent rather than 250, and it is Nothing if no amount element came.
        ''' </summary>
        Private amountField As System.Nullable(Of Decimal)
        
        Private amountCostField As System.Nullable(Of Decimal)
        
        Private amountGroupTransportField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' EndDate and EndReason are independent. An end reason can arrive without a date, and a
        ''' date without a reason.
        ''' </summary>
        Private endDateField As System.Nullable(Of Date)
        
        Private endReasonField As String
        
        Private slaughterhouseField As GetExchAnimalInfo_Response_Relation
        
        ''' <summary>
        ''' The slaughter time is separate from the ride times and EndDate, and nothing here orders
        ''' or compares them.
        ''' </summary>
        Private slaughtDateTimeField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Batch and serial number are stored separately. This class does not check the pair for
        ''' uniqueness or require both to be present.
        ''' </summary>
        Private slaughtBatchnoField As System.Nullable(Of Integer)
        
        Private slaughtSerialnoField As System.Nullable(Of Integer)
        
        Private slaughtWeightGrossField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Tare, gross and net slaughter weights are stored as sent. With gross 350.0 and tare
        ''' 20.0, this class does not set SlaughtWeightNet to 330.0; that property keeps its own
        ''' value or Nothing.
        ''' </summary>
        Private slaughtWeightTareField As System.Nullable(Of Decimal)
        
        Private slaughtWeightRejectedField As System.Nullable(Of Decimal)
        
        Private slaughtWeightNetField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Warm and cold weights are two independent readings. Neither is derived from the other by
        ''' any factor here.
        ''' </summary>
        Private slaughtWeightWarmField As System.Nullable(Of Decimal)
        
        Private slaughtWeightColdField As System.Nullable(Of Decimal)
        
        Private slaughtWeightCorrectionField As System.Nullable(Of Decimal)
        
        Private slaughtWeightScanField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' The grading and fat codes are plain strings, and no set of allowed grades is checked.
        ''' </summary>
        Private slaughtSeuropCodeField As String
        
        Private slaughtFatCodeField As String
        
        Private slaughtColorField As System.Nullable(Of Integer)
        
        Private slaughtColorTextField As String
        
        Private slaughtBseTestField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Driver and LoadAddress also use the Relation type, so a driver carries the same shape of
        ''' data as a trader or farm, and the same Nothing check applies before its members are
        ''' read.
        ''' </summary>
        Private driverField As GetExchAnimalInfo_Response_Relation
        
        Private loadAddressField As GetExchAnimalInfo_Response_Relation
        
        ''' <summary>
        ''' XmlSerializer maps each public read/write property to a child element of the same name.
        ''' Renaming a property therefore renames its element on the wire, and both sides must agree
        ''' on the new name. A property without a setter is left out of the message. The private
        ''' fields are not written by XmlSerializer at all.
        ''' </summary>
        Public Property ExternalId() As Integer
            Get
                Return Me.externalIdField
            End Get
            Set
                ' Each setter stores the value without any check. XmlSerializer calls these
                ' setters while reading, so a field ends up holding exactly what its element
                ' parsed to, and a caller can overwrite it freely afterwards.
                Me.externalIdField = value
            End Set
        End Property
        
        Public Property AnimalGroup() As Integer
            Get
                Return Me.animalGroupField
            End Get
            Set
                Me.animalGroupField = value
            End Set
        End Property
        
        ''' <summary>
        ''' String properties carry no IsNullable. Nothing leaves the element out, while an empty
        ''' string writes an empty element. On input, a missing element stays Nothing and an empty
        ''' one becomes "", so callers have to check for both.
        ''' </summary>
        Public Property AnimalGroupDescription() As String
            Get
                Return Me.animalGroupDescriptionField
            End Get
            Set
                Me.animalGroupDescriptionField = value
            End Set
        End Property
        
        Public Property InputOrScan() As String
            Get
                Return Me.inputOrScanField
            End Get
            Set
                Me.inputOrScanField = value
            End Set
        End Property
        
        Public Property AnimalOrPassport() As String
            Get
                Return Me.animalOrPassportField
            End Get
            Set
                Me.animalOrPassportField = value
            End Set
        End Property
        
        Public Property ScanNumber() As String
            Get
                Return Me.scanNumberField
            End Get
            Set
                Me.scanNumberField = value
            End Set
        End Property
        
        Public Property TagCountryISO2() As String
            Get
                Return Me.tagCountryISO2Field
            End Get
            Set
                Me.tagCountryISO2Field = value
            End Set
        End Property
        
        Public Property TagNumber() As String
            Get
                Return Me.tagNumberField
            End Get
            Set
                Me.tagNumberField = value
            End Set
        End Property
        
        Public Property WorkNumber() As String
            Get
                Return Me.workNumberField
            End Get
            Set
                Me.workNumberField = value
            End Set
        End Property
        
        Public Property RideNumber() As Long
            Get
                Return Me.rideNumberField
            End Get
            Set
                Me.rideNumberField = value
            End Set
        End Property
        
        Public Property RideDescription() As String
            Get
                Return Me.rideDescriptionField
            End Get
            Set
                Me.rideDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable makes an empty value go out as an element with xsi:nil="true" instead of
        ''' being left out. On input, xsi:nil reads back as Nothing. Without the attribute, a
        ''' Nothing value would drop the element entirely, which changes the message shape.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RideDateTime() As System.Nullable(Of Date)
            Get
                ' Getters hand back the stored value directly, and for nullable members that may
                ' be Nothing. Reading .Value on Nothing throws InvalidOperationException, so test
                ' HasValue or call GetValueOrDefault first.
                Return Me.rideDateTimeField
            End Get
            Set
                Me.rideDateTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' RideStartDateTime follows the same nil rule as RideDateTime. Elements are matched by
        ''' exact name, so a start element spelled differently is skipped and the property stays
        ''' Nothing.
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
        ''' The scan free codes come as three numbered groups of EdiCode, Code and Description, and
        ''' the free texts and dates follow the same pattern. Each group is read by its number
        ''' suffix; nothing here ties the members of a group together or requires a group to be
        ''' complete.
        ''' </summary>
        Public Property ScanFreeCode1EdiCode() As String
            Get
                Return Me.scanFreeCode1EdiCodeField
            End Get
            Set
                Me.scanFreeCode1EdiCodeField = value
            End Set
        End Property
        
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
        
        Public Property ScanFreeTextShort1EdiCode() As String
            Get
                Return Me.scanFreeTextShort1EdiCodeField
            End Get
            Set
                Me.scanFreeTextShort1EdiCodeField = value
            End Set
        End Property
        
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
        ''' Each free date value is optional on its own. Its EdiCode string can be present while the
        ''' date is Nothing, or the reverse.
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
        ''' Like every Date here, DiseaseTestTbDate is written as a dateTime string. The Kind of the
        ''' stored Date can change how its time zone appears in the text.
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
        ''' The result is a Byte. Text outside 0 to 255, or text that is not a whole number, fails
        ''' deserialization of the whole message, not just this property. Nothing means no result
        ''' was sent, which is different from a result of 0.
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
        ''' The same Byte range rule applies here as for the TB result. An out-of-range value such
        ''' as 256 stops the whole response from being read.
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
        ''' Nullable Boolean gives three states: True, False, and Nothing when the portal sends
        ''' xsi:nil or omits the element. Code that tests this with If must handle Nothing
        ''' explicitly. Under Option Strict Off, Nothing converts to False and hides the missing
        ''' case.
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
        ''' The setter stores a reference. If Origin and Destination are given the same Relation
        ''' object, XmlSerializer writes its content twice as separate elements, and reading the
        ''' message back yields two distinct objects.
        ''' </summary>
        Public Property Origin() As GetExchAnimalInfo_Response_Relation
            Get
                Return Me.originField
            End Get
            Set
                Me.originField = value
            End Set
        End Property
        
        Public Property Destination() As GetExchAnimalInfo_Response_Relation
            Get
                Return Me.destinationField
            End Get
            Set
                Me.destinationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' NextDestination is independent of Destination. Nothing here keeps them different, or
        ''' checks that a next destination is set only when a destination is.
        ''' </summary>
        Public Property NextDestination() As GetExchAnimalInfo_Response_Relation
            Get
                Return Me.nextDestinationField
            End Get
            Set
                Me.nextDestinationField = value
            End Set
        End Property
        
        Public Property Trader() As GetExchAnimalInfo_Response_Relation
            Get
                Return Me.traderField
            End Get
            Set
                Me.traderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' FirstTrader is not filled from Trader. Either may be Nothing while the other is set, or
        ''' both may describe the same party.
        ''' </summary>
        Public Property FirstTrader() As GetExchAnimalInfo_Response_Relation
            Get
                Return Me.firstTraderField
            End Get
            Set
                Me.firstTraderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Transporter is a Relation, while the truck and trailer plates below are plain strings.
        ''' Nothing links a plate to a transporter.
        ''' </summary>
        Public Property Transporter() As GetExchAnimalInfo_Response_Relation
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
        
        Public Property TrailerLicenseplate() As String
            Get
                Return Me.trailerLicenseplateField
            End Get
            Set
                Me.trailerLicenseplateField = value
            End Set
        End Property
        
        Public Property CleaningPlace() As String
            Get
                Return Me.cleaningPlaceField
            End Get
            Set
                Me.cleaningPlaceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' CleaningDateTime is the only nullable value in the transport group, so a missing time
        ''' reads back as Nothing rather than as a default date.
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
        
        Public Property HerdNumber() As String
            Get
                Return Me.herdNumberField
            End Get
            Set
                Me.herdNumberField = value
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
        
        Public Property StableNumber() As String
            Get
                Return Me.stableNumberField
            End Get
            Set
                Me.stableNumberField = value
            End Set
        End Property
        
        Public Property BoxNumber() As String
            Get
                Return Me.boxNumberField
            End Get
            Set
                Me.boxNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BirthDate() As System.Nullable(Of Date)
            Get
                Return Me.birthDateField
            End Get
            Set
                Me.birthDateField = value
            End Set
        End Property
        
        Public Property BirthFarm() As GetExchAnimalInfo_Response_Relation
            Get
                Return Me.birthFarmField
            End Get
            Set
                Me.birthFarmField = value
            End Set
        End Property
        
        Public Property BirthCountryISO2() As String
            Get
                Return Me.birthCountryISO2Field
            End Get
            Set
                Me.birthCountryISO2Field = value
            End Set
        End Property
        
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
        
        Public Property MovementType() As String
            Get
                Return Me.movementTypeField
            End Get
            Set
                Me.movementTypeField = value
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
        
        Public Property GenderOrgCode() As String
            Get
                Return Me.genderOrgCodeField
            End Get
            Set
                Me.genderOrgCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The numeric id travels as a nullable Integer. The text 12 reads as 12, but 12.0, or an
        ''' empty element without xsi:nil, is parsed as a number and fails the read of the whole
        ''' message.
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
        
        Public Property BreedCode() As String
            Get
                Return Me.breedCodeField
            End Get
            Set
                Me.breedCodeField = value
            End Set
        End Property
        
        Public Property BreedOrgCode() As String
            Get
                Return Me.breedOrgCodeField
            End Get
            Set
                Me.breedOrgCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' BreedBrightId follows the same rule as GenderBrightId. xsi:nil gives Nothing, a whole
        ''' number within Integer range gives that number, and anything else stops the read.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HaircolorBrightId() As System.Nullable(Of Integer)
            Get
                Return Me.haircolorBrightIdField
            End Get
            Set
                Me.haircolorBrightIdField = value
            End Set
        End Property
        
        Public Property ProductiontargetOrgCode() As String
            Get
                Return Me.productiontargetOrgCodeField
            End Get
            Set
                Me.productiontargetOrgCodeField = value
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
        
        Public Property FirstProductiontargetOrgCode() As String
            Get
                Return Me.firstProductiontargetOrgCodeField
            End Get
            Set
                Me.firstProductiontargetOrgCodeField = value
            End Set
        End Property
        
        Public Property FirstProductiontargetDescription() As String
            Get
                Return Me.firstProductiontargetDescriptionField
            End Get
            Set
                Me.firstProductiontargetDescriptionField = value
            End Set
        End Property
        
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
        
        Public Property RemarkOrgCode() As String
            Get
                Return Me.remarkOrgCodeField
            End Get
            Set
                Me.remarkOrgCodeField = value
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
        
        Public Property Remark() As String
            Get
                Return Me.remarkField
            End Get
            Set
                Me.remarkField = value
            End Set
        End Property
        
        Public Property ReportCountry() As String
            Get
                Return Me.reportCountryField
            End Get
            Set
                Me.reportCountryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element names are matched case-sensitively, and this one is spelled Importdate with a
        ''' lower-case d. An incoming ImportDate element would not match: it is skipped as unknown
        ''' and the property stays Nothing. Renaming the property changes which spelling is read and
        ''' written.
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
        
        Public Property ExportNumber() As String
            Get
                Return Me.exportNumberField
            End Get
            Set
                Me.exportNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' InseminationDate is stored without reference to GenderCode, so nothing stops it being
        ''' set for any gender value.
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
        ''' InvoiceNumber is a Nullable Long. Digits that exceed the Long range, above
        ''' 9223372036854775807, fail deserialization of the whole message.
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
        ''' Decimal values go through XmlConvert, which uses the invariant format regardless of
        ''' thread culture. 12.5 is always written as "12.5", and input such as "12,5" fails
        ''' deserialization. The unit is not part of the number; it travels separately in
        ''' WeightUnit.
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
        ''' WeightUnit is a String, so Nothing drops its element while the weights keep theirs. A
        ''' message can therefore carry weights with no unit at all.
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
        ''' Weight, WeightGross and WeightNet are three separate values. When only one is sent, the
        ''' others read back as Nothing, not as copies of it.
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
        ''' WeightRemainPerc is independent of the weights. A percentage of 12 is not applied to
        ''' Weight by this class.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WeightGross() As System.Nullable(Of Decimal)
            Get
                Return Me.weightGrossField
            End Get
            Set
                Me.weightGrossField = value
            End Set
        End Property
        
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
        ''' WeightGroup and WeightGroupGross are stored as sent. Nothing sums individual weights
        ''' into them or ties them to AnimalGroup.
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
        ''' Booleans are written as "true" or "false". On input, XmlSerializer also accepts "1" and
        ''' "0".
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
        ''' Premiumcalffarm accepts only the exact lower-case words or the digits. Input such as
        ''' "True" or "yes" fails deserialization of the whole response, not just this value.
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
        
        Public Property PriceUnit() As String
            Get
                Return Me.priceUnitField
            End Get
            Set
                Me.priceUnitField = value
            End Set
        End Property
        
        Public Property PriceType() As String
            Get
                Return Me.priceTypeField
            End Get
            Set
                Me.priceTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Price and amount are Decimal, so values such as 0.1 keep their exact digits through the
        ''' round trip. The number carries no currency or unit; PriceUnit and PriceType travel
        ''' beside it.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PriceBasic() As System.Nullable(Of Decimal)
            Get
                Return Me.priceBasicField
            End Get
            Set
                Me.priceBasicField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Amount() As System.Nullable(Of Decimal)
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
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
        ''' AmountGroupTransport and AmountCost are separate from Amount. No rule here makes Amount
        ''' their sum or includes them in it.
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
        ''' Slaughterhouse is Nothing when the element is absent. The slaughter values that follow
        ''' are each optional on their own, so any one of them can be Nothing even when others are
        ''' set.
        ''' </summary>
        Public Property Slaughterhouse() As GetExchAnimalInfo_Response_Relation
            Get
                Return Me.slaughterhouseField
            End Get
            Set
                Me.slaughterhouseField = value
            End Set
        End Property
        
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
        ''' Batch and serial numbers are Nullable Integer. Input above 2147483647, or with a
        ''' fractional part, fails deserialization of the whole response.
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
        ''' XmlConvert reads a Decimal with an optional leading sign and a decimal point, but with
        ''' no thousands separator or exponent. So 1250.5 parses, while 1,250.5 or 1.2505E3 fails
        ''' the whole read.
        ''' </summary>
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
        Public Property SlaughtWeightTare() As System.Nullable(Of Decimal)
            Get
                Return Me.slaughtWeightTareField
            End Get
            Set
                Me.slaughtWeightTareField = value
            End Set
        End Property
        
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
        Public Property SlaughtWeightNet() As System.Nullable(Of Decimal)
            Get
                Return Me.slaughtWeightNetField
            End Get
            Set
                Me.slaughtWeightNetField = value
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
        ''' A correction weight can be negative, because input such as "-1.5" is accepted. Nothing
        ''' applies it to the other slaughter weights.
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
        Public Property SlaughtWeightScan() As System.Nullable(Of Decimal)
            Get
                Return Me.slaughtWeightScanField
            End Get
            Set
                Me.slaughtWeightScanField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SlaughtSeuropCode is a String, so a grade with a sign such as "R+" survives exactly.
        ''' Nothing here checks it against SlaughtFatCode.
        ''' </summary>
        Public Property SlaughtSeuropCode() As String
            Get
                Return Me.slaughtSeuropCodeField
            End Get
            Set
                Me.slaughtSeuropCodeField = value
            End Set
        End Property
        
        Public Property SlaughtFatCode() As String
            Get
                Return Me.slaughtFatCodeField
            End Get
            Set
                Me.slaughtFatCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SlaughtColor is a Nullable Integer that travels separately from SlaughtColorText.
        ''' Nothing keeps the two consistent with each other.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SlaughtBseTest() As System.Nullable(Of Boolean)
            Get
                Return Me.slaughtBseTestField
            End Get
            Set
                Me.slaughtBseTestField = value
            End Set
        End Property
        
        Public Property Driver() As GetExchAnimalInfo_Response_Relation
            Get
                Return Me.driverField
            End Get
            Set
                Me.driverField = value
            End Set
        End Property
        
        ''' <summary>
        ''' LoadAddress is a Relation distinct from Origin. When it is Nothing, no load place is
        ''' taken from Origin or any other party.
        ''' </summary>
        Public Property LoadAddress() As GetExchAnimalInfo_Response_Relation
            Get
                Return Me.loadAddressField
            End Get
            Set
                Me.loadAddressField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the single email element of the response receiver. It carries the same attributes as
    ''' the animal record, so its Email element is matched only in the portal namespace and the
    ''' class name is the schema type name. No constructor is declared, so Visual Basic supplies the
    ''' public parameterless one that XmlSerializer needs to create the object while reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchAnimalInfo_Response_Receiver
        
        ''' <summary>
        ''' Receiver.Email and Sender.Email are separate fields in separate classes, so filling one
        ''' never fills the other.
        ''' </summary>
        Private emailField As String
        
        ''' <summary>
        ''' No format check is applied, so any text, including text without an at sign, is stored
        ''' and written back unchanged.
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
    ''' Describes who produced the response: a name, an id, the producing application and its
    ''' version, a timestamp and an email. Every member except the timestamp is a string that may be
    ''' Nothing, while the timestamp is a plain Date and always appears in the written message. As
    ''' with Receiver, the parameterless constructor that Visual Basic supplies leaves every field
    ''' at its default until the serializer or a caller sets it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchAnimalInfo_Response_Sender
        
        ''' <summary>
        ''' Name, Id, ApplicationName and the email are all optional strings that the class does not
        ''' require. A Sender with every string Nothing still writes its DateTime element.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Id is a String, so an id such as "00042" keeps its zeros and is never parsed as a
        ''' number.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' ApplicationName and ApplicationVersion are separate fields. Nothing checks that a
        ''' version comes with a name.
        ''' </summary>
        Private applicationNameField As String
        
        Private applicationVersionField As String
        
        ''' <summary>
        ''' This is a plain Date, unlike the optional dates of the animal record, so XmlSerializer
        ''' always writes it. If nothing sets it, the message carries Date.MinValue,
        ''' 0001-01-01T00:00:00. An incoming message without the element also reads back as that
        ''' value.
        ''' </summary>
        Private dateTimeField As Date
        
        Private emailField As String
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property ApplicationName() As String
            Get
                Return Me.applicationNameField
            End Get
            Set
                Me.applicationNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ApplicationVersion is kept as text and never parsed, so any format is accepted as it
        ''' stands.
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
        ''' Inside this class the name DateTime resolves to this property, not to System.DateTime.
        ''' That is why the type is spelled with the Date keyword. Code added here that needs the
        ''' structure has to qualify it as System.DateTime.
        ''' </summary>
        Public Property DateTime() As Date
            Get
                ' The getter returns the stored Date with its Kind unchanged; no time-zone
                ' conversion happens in this class.
                Return Me.dateTimeField
            End Get
            Set
                Me.dateTimeField = value
            End Set
        End Property
        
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
