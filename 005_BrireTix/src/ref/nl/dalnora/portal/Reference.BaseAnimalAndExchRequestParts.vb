' Defines data classes that XmlSerializer writes as request elements for a web service: a
' base-animal save record, filters for treatment, Hb-measurement and import-data queries, two
' username/password holders, a treatment delete key, an animal with its Hb measurements, and a
' relation's contact and registration record. Each class is a set of private backing fields behind
' plain get/set properties with no validation, so whatever a caller assigns is sent as is. A
' caller fills a request object and the serializer reads its public properties to build the XML.
' No state is shared between classes; the only links are typed members, such as an animal holding
' an array of measurements. How a Nothing value appears in the XML depends on each member's type
' and whether it carries an XmlElement attribute with IsNullable set, as noted at the members.
Option Strict On
Option Explicit On


Namespace ref.nl.dalnora.portal
    
    ''' <summary>
    ''' Serializable lets the private fields take part in runtime serialization, and
    ''' DebuggerStepThrough makes the debugger step over these accessors. XmlType places the class
    ''' in the service's XML namespace. The class gathers one animal's identity, tag, birth,
    ''' parentage, origin, first trader, blood entries and slaughter results in a single flat
    ''' record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseAnimal_Request_BaseAnimal
        
        ''' <summary>
        ''' Each field backs the property whose name is the field name minus the Field suffix.
        ''' XmlSerializer reads the public properties, so renaming only a field leaves the XML
        ''' unchanged. Runtime serialization under Serializable uses field names, so it is affected.
        ''' </summary>
        Private pAnimalIdField As Nullable(Of Integer)
        
        ''' <summary>
        ''' Typed as General_Identifier rather than a Nullable number. Its property has no
        ''' XmlElement attribute, so how an unset value is written follows the serializer's default
        ''' for that type, not the explicit-nil rule used for the Nullable neighbours.
        ''' </summary>
        Private pBaseAnimalIdField As General_Identifier
        
        ''' <summary>
        ''' The group is carried twice, as an optional numeric id and as a string code. Nothing in
        ''' this class keeps the two in agreement. A caller who sets neither sends a nil id element
        ''' and no code element at all.
        ''' </summary>
        Private pAnimalGroupIdField As Nullable(Of Integer)
        
        Private pAnimalGroupCodeField As String
        
        Private pTagCountryIdField As Nullable(Of Integer)
        
        Private pTagCountryCodeField As String
        
        ''' <summary>
        ''' The tag number and work number are held as strings, so leading zeros survive. For
        ''' example, "000123" is sent exactly as written, whereas a numeric field would reduce it to
        ''' 123.
        ''' </summary>
        Private pTagNumberField As String
        
        Private pTagWorkNumberField As String
        
        Private pScanNumberField As String
        
        ''' <summary>
        ''' The input type and method are free strings with no fixed list of values here, so any
        ''' text, including an empty string, goes to the service unchanged.
        ''' </summary>
        Private pInputTypeField As String
        
        Private pInputMethodField As String
        
        Private pReportCountryIdField As Nullable(Of Integer)
        
        Private pReportCountryCodeField As String
        
        ''' <summary>
        ''' The birth date is Nullable(Of Date), so an unknown date can be left as Nothing instead
        ''' of being forced to Date.MinValue.
        ''' </summary>
        Private pDateBirthField As Nullable(Of Date)
        
        Private pAnimalGenderIdField As Nullable(Of Integer)
        
        Private pAnimalGenderCodeField As String
        
        Private pAnimalHaircolorIdField As Nullable(Of Integer)
        
        Private pAnimalHaircolorCodeField As String
        
        Private pAnimalBreedIdField As Nullable(Of Integer)
        
        Private pAnimalBreedCodeField As String
        
        ''' <summary>
        ''' The mother is identified by tag country, as both id and code, plus a tag number. These
        ''' are independent fields, so a partly filled mother reference is sent as partly filled.
        ''' </summary>
        Private pMotherTagCountryIdField As Nullable(Of Integer)
        
        Private pMotherTagCountryCodeField As String
        
        Private pMotherTagNumberField As String
        
        Private pOriginCountryIdField As Nullable(Of Integer)
        
        Private pOriginCountryCodeField As String
        
        Private pOriginTagNumberField As String
        
        ''' <summary>
        ''' The first trader and the birth relation use the same identifier type as the animal
        ''' itself, so the same identifier handling applies to all three.
        ''' </summary>
        Private pFirstTraderIdField As General_Identifier
        
        Private pFirstAnimalProductionTargetIdField As Nullable(Of Integer)
        
        Private pFirstAnimalProductionTargetCodeField As String
        
        Private pRelationBirthIdField As General_Identifier
        
        ''' <summary>
        ''' The blood entries are an array field. A Nothing array and an empty array are written
        ''' differently, as described at the property.
        ''' </summary>
        Private pBaseAnimalBloodField() As SaveBaseAnimal_Request_BaseAnimalBlood
        
        Private pSlaughterHouseEGField As String
        
        Private pSlaughterHouseCountryIdField As Nullable(Of Integer)
        
        Private pSlaughterHouseCountryCodeField As String
        
        Private pSlaughterDateField As Nullable(Of Date)
        
        Private pSlaughterSerialnoField As Nullable(Of Integer)
        
        ''' <summary>
        ''' Slaughter weight and colour are each kept as an original and a corrected Decimal. This
        ''' class never derives one from the other, so the caller must supply both when both are
        ''' wanted.
        ''' </summary>
        Private pSlaughterWeightOriginalField As Nullable(Of Decimal)
        
        Private pSlaughterWeightCorrectedField As Nullable(Of Decimal)
        
        Private pSlaughterColorOriginalField As Nullable(Of Decimal)
        
        Private pSlaughterColorCorrectedField As Nullable(Of Decimal)
        
        Private pSlaughterColorGroupIdField As Nullable(Of Integer)
        
        Private pSlaughterColorGroupCodeField As String
        
        Private pSlaughterFatIdField As Nullable(Of Integer)
        
        Private pSlaughterFatCodeField As String
        
        Private pSlaughterSeuropIdField As Nullable(Of Integer)
        
        Private pSlaughterSeuropCodeField As String
        
        ''' <summary>
        ''' pBox is an optional integer with the same nil behaviour as the other Nullable members.
        ''' Nothing in this class limits its range.
        ''' </summary>
        Private pBoxField As Nullable(Of Integer)
        
        ''' <summary>
        ''' With IsNullable true, a pAnimalId of Nothing is still written, as an empty element
        ''' marked xsi:nil="true". The receiver therefore sees an explicit null rather than a
        ''' missing element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pAnimalId() As Nullable(Of Integer)
            Get
                Return Me.pAnimalIdField
            End Get
            Set
                ' The setter stores the value without checks, so zero or negative ids pass
                ' straight into the request.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pAnimalGroupId() As Nullable(Of Integer)
            Get
                Return Me.pAnimalGroupIdField
            End Get
            Set
                Me.pAnimalGroupIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' String members carry no IsNullable attribute. A Nothing code is left out of the XML
        ''' entirely, while an empty string is written as an empty element, and the two reach the
        ''' service differently.
        ''' </summary>
        Public Property pAnimalGroupCode() As String
            Get
                Return Me.pAnimalGroupCodeField
            End Get
            Set
                Me.pAnimalGroupCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The tag country follows the same id-plus-code pattern as the group. Setting only the
        ''' code, for example, sends the code element with a nil id beside it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pTagCountryId() As Nullable(Of Integer)
            Get
                Return Me.pTagCountryIdField
            End Get
            Set
                Me.pTagCountryIdField = value
            End Set
        End Property
        
        Public Property pTagCountryCode() As String
            Get
                Return Me.pTagCountryCodeField
            End Get
            Set
                Me.pTagCountryCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Leading zeros in the tag number are kept because the property is a string.
        ''' </summary>
        Public Property pTagNumber() As String
            Get
                Return Me.pTagNumberField
            End Get
            Set
                Me.pTagNumberField = value
            End Set
        End Property
        
        Public Property pTagWorkNumber() As String
            Get
                Return Me.pTagWorkNumberField
            End Get
            Set
                Me.pTagWorkNumberField = value
            End Set
        End Property
        
        Public Property pScanNumber() As String
            Get
                Return Me.pScanNumberField
            End Get
            Set
                Me.pScanNumberField = value
            End Set
        End Property
        
        Public Property pInputType() As String
            Get
                Return Me.pInputTypeField
            End Get
            Set
                Me.pInputTypeField = value
            End Set
        End Property
        
        Public Property pInputMethod() As String
            Get
                Return Me.pInputMethodField
            End Get
            Set
                Me.pInputMethodField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The report country is a separate id/code pair from the tag country. Setting one pair
        ''' never fills the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pReportCountryId() As Nullable(Of Integer)
            Get
                Return Me.pReportCountryIdField
            End Get
            Set
                Me.pReportCountryIdField = value
            End Set
        End Property
        
        Public Property pReportCountryCode() As String
            Get
                Return Me.pReportCountryCodeField
            End Get
            Set
                Me.pReportCountryCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Date is written as an xs:dateTime, including the time part. For example, a value of
        ''' midnight on a day with Kind Unspecified is written with a zero time and no offset. With
        ''' Kind Local it also carries the machine's UTC offset, so the same day can read
        ''' differently on receivers in other zones.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pDateBirth() As Nullable(Of Date)
            Get
                Return Me.pDateBirthField
            End Get
            Set
                Me.pDateBirthField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gender, hair colour and breed each repeat the Nullable id plus string code pattern.
        ''' Every id is nil when unset, and every code is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pAnimalGenderId() As Nullable(Of Integer)
            Get
                Return Me.pAnimalGenderIdField
            End Get
            Set
                Me.pAnimalGenderIdField = value
            End Set
        End Property
        
        Public Property pAnimalGenderCode() As String
            Get
                Return Me.pAnimalGenderCodeField
            End Get
            Set
                Me.pAnimalGenderCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pAnimalHaircolorId() As Nullable(Of Integer)
            Get
                Return Me.pAnimalHaircolorIdField
            End Get
            Set
                Me.pAnimalHaircolorIdField = value
            End Set
        End Property
        
        Public Property pAnimalHaircolorCode() As String
            Get
                Return Me.pAnimalHaircolorCodeField
            End Get
            Set
                Me.pAnimalHaircolorCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pAnimalBreedId() As Nullable(Of Integer)
            Get
                Return Me.pAnimalBreedIdField
            End Get
            Set
                Me.pAnimalBreedIdField = value
            End Set
        End Property
        
        Public Property pAnimalBreedCode() As String
            Get
                Return Me.pAnimalBreedCodeField
            End Get
            Set
                Me.pAnimalBreedCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The mother's tag country id is written as nil when unset, even if the mother's tag
        ''' number is filled in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pMotherTagCountryId() As Nullable(Of Integer)
            Get
                Return Me.pMotherTagCountryIdField
            End Get
            Set
                Me.pMotherTagCountryIdField = value
            End Set
        End Property
        
        Public Property pMotherTagCountryCode() As String
            Get
                Return Me.pMotherTagCountryCodeField
            End Get
            Set
                Me.pMotherTagCountryCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The mother tag number is a string, so its formatting and leading zeros are preserved
        ''' exactly.
        ''' </summary>
        Public Property pMotherTagNumber() As String
            Get
                Return Me.pMotherTagNumberField
            End Get
            Set
                Me.pMotherTagNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The origin country and origin tag number form their own group, separate from the current
        ''' tag. An animal with only a current tag sends a nil origin country id and omits the
        ''' origin code and number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pOriginCountryId() As Nullable(Of Integer)
            Get
                Return Me.pOriginCountryIdField
            End Get
            Set
                Me.pOriginCountryIdField = value
            End Set
        End Property
        
        Public Property pOriginCountryCode() As String
            Get
                Return Me.pOriginCountryCodeField
            End Get
            Set
                Me.pOriginCountryCodeField = value
            End Set
        End Property
        
        Public Property pOriginTagNumber() As String
            Get
                Return Me.pOriginTagNumberField
            End Get
            Set
                Me.pOriginTagNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The first trader is held as a General_Identifier with no XmlElement attribute, like
        ''' pBaseAnimalId.
        ''' </summary>
        Public Property pFirstTraderId() As General_Identifier
            Get
                Return Me.pFirstTraderIdField
            End Get
            Set
                Me.pFirstTraderIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The first production target is another id/code pair. When unset, the id is written as
        ''' nil and the code is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pFirstAnimalProductionTargetId() As Nullable(Of Integer)
            Get
                Return Me.pFirstAnimalProductionTargetIdField
            End Get
            Set
                Me.pFirstAnimalProductionTargetIdField = value
            End Set
        End Property
        
        Public Property pFirstAnimalProductionTargetCode() As String
            Get
                Return Me.pFirstAnimalProductionTargetCodeField
            End Get
            Set
                Me.pFirstAnimalProductionTargetCodeField = value
            End Set
        End Property
        
        Public Property pRelationBirthId() As General_Identifier
            Get
                Return Me.pRelationBirthIdField
            End Get
            Set
                Me.pRelationBirthIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no XmlArray attributes, the array is written as a wrapper element named
        ''' pBaseAnimalBlood with one child per entry. When Nothing, the wrapper is omitted; an
        ''' array of length zero gives an empty wrapper element.
        ''' </summary>
        Public Property pBaseAnimalBlood() As SaveBaseAnimal_Request_BaseAnimalBlood()
            Get
                Return Me.pBaseAnimalBloodField
            End Get
            Set
                ' The setter keeps the caller's array reference itself, so later changes the
                ' caller makes to that array's items show up when the object is serialized.
                Me.pBaseAnimalBloodField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The slaughterhouse EG value is a string here. AddExchAnimalInfo_Request_Relation holds
        ''' an EG number as a Nullable Integer, so values moving between the two need an explicit
        ''' conversion under Option Strict.
        ''' </summary>
        Public Property pSlaughterHouseEG() As String
            Get
                Return Me.pSlaughterHouseEGField
            End Get
            Set
                Me.pSlaughterHouseEGField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlaughterHouseCountryId() As Nullable(Of Integer)
            Get
                Return Me.pSlaughterHouseCountryIdField
            End Get
            Set
                Me.pSlaughterHouseCountryIdField = value
            End Set
        End Property
        
        Public Property pSlaughterHouseCountryCode() As String
            Get
                Return Me.pSlaughterHouseCountryCodeField
            End Get
            Set
                Me.pSlaughterHouseCountryCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The slaughter date is written as an xs:dateTime, so the same time-part and offset rules
        ''' as for pDateBirth apply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlaughterDate() As Nullable(Of Date)
            Get
                Return Me.pSlaughterDateField
            End Get
            Set
                Me.pSlaughterDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The slaughter serial number is a Nullable Integer, so a value with leading zeros loses
        ''' them; for example, 007 is sent as 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlaughterSerialno() As Nullable(Of Integer)
            Get
                Return Me.pSlaughterSerialnoField
            End Get
            Set
                Me.pSlaughterSerialnoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal values are written in invariant culture with a point as separator. For example,
        ''' 312.5 is sent as "312.5" whatever the machine's regional settings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlaughterWeightOriginal() As Nullable(Of Decimal)
            Get
                Return Me.pSlaughterWeightOriginalField
            End Get
            Set
                Me.pSlaughterWeightOriginalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlaughterWeightCorrected() As Nullable(Of Decimal)
            Get
                Return Me.pSlaughterWeightCorrectedField
            End Get
            Set
                Me.pSlaughterWeightCorrectedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Colour is Decimal rather than integer, so fractional readings such as 4.25 are kept
        ''' exactly, without binary rounding.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlaughterColorOriginal() As Nullable(Of Decimal)
            Get
                Return Me.pSlaughterColorOriginalField
            End Get
            Set
                Me.pSlaughterColorOriginalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlaughterColorCorrected() As Nullable(Of Decimal)
            Get
                Return Me.pSlaughterColorCorrectedField
            End Get
            Set
                Me.pSlaughterColorCorrectedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Colour group, fat class and Seurop class each use the id-plus-code pattern. A caller may
        ''' send either half, both or neither.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlaughterColorGroupId() As Nullable(Of Integer)
            Get
                Return Me.pSlaughterColorGroupIdField
            End Get
            Set
                Me.pSlaughterColorGroupIdField = value
            End Set
        End Property
        
        Public Property pSlaughterColorGroupCode() As String
            Get
                Return Me.pSlaughterColorGroupCodeField
            End Get
            Set
                Me.pSlaughterColorGroupCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlaughterFatId() As Nullable(Of Integer)
            Get
                Return Me.pSlaughterFatIdField
            End Get
            Set
                Me.pSlaughterFatIdField = value
            End Set
        End Property
        
        Public Property pSlaughterFatCode() As String
            Get
                Return Me.pSlaughterFatCodeField
            End Get
            Set
                Me.pSlaughterFatCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlaughterSeuropId() As Nullable(Of Integer)
            Get
                Return Me.pSlaughterSeuropIdField
            End Get
            Set
                Me.pSlaughterSeuropIdField = value
            End Set
        End Property
        
        Public Property pSlaughterSeuropCode() As String
            Get
                Return Me.pSlaughterSeuropCodeField
            End Get
            Set
                Me.pSlaughterSeuropCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As an integer, pBox cannot hold fractional or text values; such values would have to be
        ''' converted before assignment.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBox() As Nullable(Of Integer)
            Get
                Return Me.pBoxField
            End Get
            Set
                Me.pBoxField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A query filter for treatments, built from relation type and number, a date window, a record
    ''' count and number, and an animal tag. Nothing in this class checks that DateFrom comes before
    ''' DateUntil.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchTreatment_Request_Relation
        
        Private relationTypeField As String
        
        Private relationNumberField As String
        
        ''' <summary>
        ''' Both ends of the date window are optional. Leaving one as Nothing sends it as nil, so
        ''' the window can be open on either side.
        ''' </summary>
        Private dateFromField As Nullable(Of Date)
        
        Private dateUntilField As Nullable(Of Date)
        
        Private recordCountField As Nullable(Of Integer)
        
        Private recordNumberField As String
        
        Private animalTagCountryField As String
        
        Private animalTagNumberField As String
        
        ''' <summary>
        ''' The relation type and number are strings. When Nothing they are omitted, so a request
        ''' without them carries no relation elements at all.
        ''' </summary>
        Public Property RelationType() As String
            Get
                Return Me.relationTypeField
            End Get
            Set
                Me.relationTypeField = value
            End Set
        End Property
        
        Public Property RelationNumber() As String
            Get
                Return Me.relationNumberField
            End Get
            Set
                Me.relationNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DateFrom() As Nullable(Of Date)
            Get
                Return Me.dateFromField
            End Get
            Set
                Me.dateFromField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DateUntil() As Nullable(Of Date)
            Get
                Return Me.dateUntilField
            End Get
            Set
                Me.dateUntilField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The record count is a Nullable Integer written as nil when unset. No minimum is enforced
        ''' here, so zero or negative counts are passed through.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RecordCount() As Nullable(Of Integer)
            Get
                Return Me.recordCountField
            End Get
            Set
                Me.recordCountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the member of the same name in GetExchHbMeasurement_Request_Relation, this
        ''' RecordNumber is a string. When Nothing it is omitted rather than sent as nil, and it can
        ''' hold non-numeric text.
        ''' </summary>
        Public Property RecordNumber() As String
            Get
                Return Me.recordNumberField
            End Get
            Set
                Me.recordNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The tag country and tag number narrow the query to one animal. Either may be left
        ''' Nothing, in which case that element is dropped from the request.
        ''' </summary>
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
    End Class
    
    ''' <summary>
    ''' Holds a username and password for the relation-template request. Both are plain strings with
    ''' no transformation in this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchRelationTemplate_Request_BaseUser
        
        Private pUsernameField As String
        
        Private pPasswordField As String
        
        ''' <summary>
        ''' A Nothing username is omitted from the XML, while an empty string is sent as an empty
        ''' element.
        ''' </summary>
        Public Property pUsername() As String
            Get
                Return Me.pUsernameField
            End Get
            Set
                Me.pUsernameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The password is stored and returned exactly as assigned. The serializer writes it as
        ''' ordinary element text, applying only the standard XML character escaping.
        ''' </summary>
        Public Property pPassword() As String
            Get
                Return Me.pPasswordField
            End Get
            Set
                Me.pPasswordField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same two members as GetExchRelationTemplate_Request_BaseUser, but as a separate
    ''' class. Its XML type name therefore follows this class name, and the two types are not
    ''' interchangeable in code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchRelationStamp_Request_BaseUser
        
        Private pUsernameField As String
        
        Private pPasswordField As String
        
        Public Property pUsername() As String
            Get
                Return Me.pUsernameField
            End Get
            Set
                Me.pUsernameField = value
            End Set
        End Property
        
        Public Property pPassword() As String
            Get
                Return Me.pPasswordField
            End Get
            Set
                Me.pPasswordField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A filter for import data, made of a relation type and number, one optional start moment and
    ''' a destination code. There is no end bound, so the range runs open from DateTimeFrom.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchImportData_Request_Relation
        
        Private relationTypeField As String
        
        Private relationNumberField As String
        
        ''' <summary>
        ''' The name says DateTime, and the value is written as xs:dateTime. For example, a value of
        ''' 14:30 with Kind Utc is sent with a Z suffix, while Kind Unspecified carries no zone.
        ''' </summary>
        Private dateTimeFromField As Nullable(Of Date)
        
        Private importDestinationCodeField As String
        
        Public Property RelationType() As String
            Get
                Return Me.relationTypeField
            End Get
            Set
                Me.relationTypeField = value
            End Set
        End Property
        
        Public Property RelationNumber() As String
            Get
                Return Me.relationNumberField
            End Get
            Set
                Me.relationNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DateTimeFrom() As Nullable(Of Date)
            Get
                Return Me.dateTimeFromField
            End Get
            Set
                Me.dateTimeFromField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The destination code is a free string. When Nothing it is omitted, leaving the
        ''' destination unstated in the request.
        ''' </summary>
        Public Property ImportDestinationCode() As String
            Get
                Return Me.importDestinationCodeField
            End Get
            Set
                Me.importDestinationCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same filter shape as GetExchTreatment_Request_Relation, except that RecordNumber is
    ''' a Nullable Integer here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchHbMeasurement_Request_Relation
        
        Private relationTypeField As String
        
        Private relationNumberField As String
        
        Private dateFromField As Nullable(Of Date)
        
        Private dateUntilField As Nullable(Of Date)
        
        Private recordCountField As Nullable(Of Integer)
        
        ''' <summary>
        ''' Because this RecordNumber is numeric and marked IsNullable, an unset value is sent as an
        ''' explicit nil element, and only whole numbers within Integer range can be given.
        ''' </summary>
        Private recordNumberField As Nullable(Of Integer)
        
        Private animalTagCountryField As String
        
        Private animalTagNumberField As String
        
        Public Property RelationType() As String
            Get
                Return Me.relationTypeField
            End Get
            Set
                Me.relationTypeField = value
            End Set
        End Property
        
        Public Property RelationNumber() As String
            Get
                Return Me.relationNumberField
            End Get
            Set
                Me.relationNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The start and end of the measurement date window are each optional and written as nil
        ''' when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DateFrom() As Nullable(Of Date)
            Get
                Return Me.dateFromField
            End Get
            Set
                Me.dateFromField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DateUntil() As Nullable(Of Date)
            Get
                Return Me.dateUntilField
            End Get
            Set
                Me.dateUntilField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RecordCount() As Nullable(Of Integer)
            Get
                Return Me.recordCountField
            End Get
            Set
                Me.recordCountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RecordNumber() As Nullable(Of Integer)
            Get
                Return Me.recordNumberField
            End Get
            Set
                Me.recordNumberField = value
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
    End Class
    
    ''' <summary>
    ''' The delete request carries only a treatment id, held as a string. If it is Nothing the
    ''' element is omitted, and the request names no treatment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteExchTreatment_Request_Treatment
        
        Private treatmentIdField As String
        
        Public Property TreatmentId() As String
            Get
                Return Me.treatmentIdField
            End Get
            Set
                Me.treatmentIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One Hb measurement within AddExchHbMeasurement_Request_Animal. Every member is optional
    ''' except MeasurementDate, which is a plain Date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddExchHbMeasurement_Request_Measurement
        
        Private departmentField As Nullable(Of Integer)
        
        ''' <summary>
        ''' FirstAnimal is a Nullable Boolean with three states. True and False are written as
        ''' "true" and "false", and Nothing is written as nil.
        ''' </summary>
        Private firstAnimalField As Nullable(Of Boolean)
        
        Private sequenceNumberField As Nullable(Of Integer)
        
        ''' <summary>
        ''' MeasurementDate is not Nullable, so it is always written. If never set, it holds
        ''' Date.MinValue, midnight on 1 January of year 1, and that value is sent.
        ''' </summary>
        Private measurementDateField As Date
        
        Private measurementNumberField As Nullable(Of Integer)
        
        Private hbTypeField As String
        
        Private hbValueField As Nullable(Of Decimal)
        
        Private serumValueField As Nullable(Of Decimal)
        
        ''' <summary>
        ''' The injection volume is a Decimal and the count is a Nullable Byte, so the count is
        ''' limited to 0 through 255.
        ''' </summary>
        Private injectionCCField As Nullable(Of Decimal)
        
        ''' <summary>
        ''' Under Option Strict, setting InjectionCount from an Integer needs an explicit
        ''' conversion. For example, CByte(300) throws an OverflowException before the value ever
        ''' reaches this field.
        ''' </summary>
        Private injectionCountField As Nullable(Of Byte)
        
        ''' <summary>
        ''' The expected Hb value sits beside the measured HbValue. This class never compares or
        ''' derives the two, so any difference must be computed by the caller.
        ''' </summary>
        Private expectedHbValueField As Nullable(Of Decimal)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Department() As Nullable(Of Integer)
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FirstAnimal() As Nullable(Of Boolean)
            Get
                Return Me.firstAnimalField
            End Get
            Set
                Me.firstAnimalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SequenceNumber() As Nullable(Of Integer)
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No XmlElement attribute is needed here, because a value type that is not Nullable always
        ''' has a value to write.
        ''' </summary>
        Public Property MeasurementDate() As Date
            Get
                Return Me.measurementDateField
            End Get
            Set
                Me.measurementDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MeasurementNumber() As Nullable(Of Integer)
            Get
                Return Me.measurementNumberField
            End Get
            Set
                Me.measurementNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' HbType is a free string, omitted when Nothing, and no list of allowed types is enforced
        ''' here.
        ''' </summary>
        Public Property HbType() As String
            Get
                Return Me.hbTypeField
            End Get
            Set
                Me.hbTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HbValue() As Nullable(Of Decimal)
            Get
                Return Me.hbValueField
            End Get
            Set
                Me.hbValueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SerumValue() As Nullable(Of Decimal)
            Get
                Return Me.serumValueField
            End Get
            Set
                Me.serumValueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property InjectionCC() As Nullable(Of Decimal)
            Get
                Return Me.injectionCCField
            End Get
            Set
                Me.injectionCCField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property InjectionCount() As Nullable(Of Byte)
            Get
                Return Me.injectionCountField
            End Get
            Set
                Me.injectionCountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ExpectedHbValue() As Nullable(Of Decimal)
            Get
                Return Me.expectedHbValueField
            End Get
            Set
                Me.expectedHbValueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups one animal, identified by tag country and tag number, with its array of measurements,
    ''' so one request element can carry many measurements for a single animal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddExchHbMeasurement_Request_Animal
        
        Private tagCountryField As String
        
        Private tagNumberField As String
        
        Private measurementsField() As AddExchHbMeasurement_Request_Measurement
        
        Public Property TagCountry() As String
            Get
                Return Me.tagCountryField
            End Get
            Set
                Me.tagCountryField = value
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
        
        ''' <summary>
        ''' Written as a Measurements wrapper with one child per
        ''' AddExchHbMeasurement_Request_Measurement. A Nothing array omits the wrapper, and an
        ''' empty array sends it with no children.
        ''' </summary>
        Public Property Measurements() As AddExchHbMeasurement_Request_Measurement()
            Get
                Return Me.measurementsField
            End Get
            Set
                ' The array reference is stored as given, so items added or replaced in that same
                ' array before serialization are included.
                Me.measurementsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A relation's contact and registration record: several registration numbers, contact
    ''' channels, and separate postal and visit addresses. Members named with national or agency
    ''' prefixes are kept as they stand; their numeric types differ, as noted at each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddExchAnimalInfo_Request_Relation
        
        Private beBeslagNumberField As String
        
        Private ieHerdNumberField As String
        
        Private contactField As String
        
        ''' <summary>
        ''' EGNumber is a Nullable Integer marked IsNullable, so an unset value goes out as nil.
        ''' Values are limited to Integer range, and leading zeros are lost.
        ''' </summary>
        Private eGNumberField As Nullable(Of Integer)
        
        Private emailField As String
        
        Private externalCodeField As String
        
        Private faxField As String
        
        ''' <summary>
        ''' HitCompanyNumber is a Nullable Long, so it can hold values up to
        ''' 9,223,372,036,854,775,807, beyond the Integer range of the other numeric ids.
        ''' </summary>
        Private hitCompanyNumberField As Nullable(Of Long)
        
        Private mobileField As String
        
        Private nameField As String
        
        Private phone1Field As String
        
        Private phone2Field As String
        
        ''' <summary>
        ''' Postal and visit addresses are two independent sets of address, city, country
        ''' description, ISO2 code and zipcode. Filling one never copies into the other.
        ''' </summary>
        Private postAddressField As String
        
        Private postCityField As String
        
        Private postCountryDescriptionField As String
        
        ''' <summary>
        ''' The ISO2 country code is an unchecked string, so a three-letter value or lowercase text
        ''' is sent as given.
        ''' </summary>
        Private postCountryISO2Field As String
        
        Private postZipcodeField As String
        
        Private registrationNumberField As String
        
        ''' <summary>
        ''' Both Rvo numbers are Nullable Integers, written as nil when unset. A number entered as
        ''' "012345" becomes 12345 once parsed to fit this type.
        ''' </summary>
        Private rvoRelationNumberField As Nullable(Of Integer)
        
        Private rvoUbnField As Nullable(Of Integer)
        
        Private steuerNumberField As String
        
        ''' <summary>
        ''' The tax, VAT, company and IBAN numbers are strings, so their spacing and letters are
        ''' preserved. None of them is validated or normalised in this class.
        ''' </summary>
        Private vatNumberField As String
        
        Private visitAddressField As String
        
        Private visitCityField As String
        
        Private visitCountryDescriptionField As String
        
        Private visitCountryISO2Field As String
        
        Private visitZipcodeField As String
        
        Private websiteField As String
        
        Private companyNumberField As String
        
        Private ibanNumberField As String
        
        Public Property BeBeslagNumber() As String
            Get
                Return Me.beBeslagNumberField
            End Get
            Set
                Me.beBeslagNumberField = value
            End Set
        End Property
        
        Public Property IeHerdNumber() As String
            Get
                Return Me.ieHerdNumberField
            End Get
            Set
                Me.ieHerdNumberField = value
            End Set
        End Property
        
        Public Property Contact() As String
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Among the numeric members of this class, EGNumber, HitCompanyNumber, RvoRelationNumber
        ''' and RvoUbn are the only ones marked IsNullable. Every other member is a string and is
        ''' omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EGNumber() As Nullable(Of Integer)
            Get
                Return Me.eGNumberField
            End Get
            Set
                Me.eGNumberField = value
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
        
        Public Property ExternalCode() As String
            Get
                Return Me.externalCodeField
            End Get
            Set
                Me.externalCodeField = value
            End Set
        End Property
        
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HitCompanyNumber() As Nullable(Of Long)
            Get
                Return Me.hitCompanyNumberField
            End Get
            Set
                Me.hitCompanyNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The phone, mobile and fax values are free-form strings, so formats such as "+31 6
        ''' 12345678" pass through unchanged.
        ''' </summary>
        Public Property Mobile() As String
            Get
                Return Me.mobileField
            End Get
            Set
                Me.mobileField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property Phone1() As String
            Get
                Return Me.phone1Field
            End Get
            Set
                Me.phone1Field = value
            End Set
        End Property
        
        Public Property Phone2() As String
            Get
                Return Me.phone2Field
            End Get
            Set
                Me.phone2Field = value
            End Set
        End Property
        
        Public Property PostAddress() As String
            Get
                Return Me.postAddressField
            End Get
            Set
                Me.postAddressField = value
            End Set
        End Property
        
        Public Property PostCity() As String
            Get
                Return Me.postCityField
            End Get
            Set
                Me.postCityField = value
            End Set
        End Property
        
        Public Property PostCountryDescription() As String
            Get
                Return Me.postCountryDescriptionField
            End Get
            Set
                Me.postCountryDescriptionField = value
            End Set
        End Property
        
        Public Property PostCountryISO2() As String
            Get
                Return Me.postCountryISO2Field
            End Get
            Set
                Me.postCountryISO2Field = value
            End Set
        End Property
        
        Public Property PostZipcode() As String
            Get
                Return Me.postZipcodeField
            End Get
            Set
                Me.postZipcodeField = value
            End Set
        End Property
        
        Public Property RegistrationNumber() As String
            Get
                Return Me.registrationNumberField
            End Get
            Set
                Me.registrationNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RvoRelationNumber() As Nullable(Of Integer)
            Get
                Return Me.rvoRelationNumberField
            End Get
            Set
                Me.rvoRelationNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RvoUbn() As Nullable(Of Integer)
            Get
                Return Me.rvoUbnField
            End Get
            Set
                Me.rvoUbnField = value
            End Set
        End Property
        
        Public Property SteuerNumber() As String
            Get
                Return Me.steuerNumberField
            End Get
            Set
                Me.steuerNumberField = value
            End Set
        End Property
        
        Public Property VatNumber() As String
            Get
                Return Me.vatNumberField
            End Get
            Set
                Me.vatNumberField = value
            End Set
        End Property
        
        Public Property VisitAddress() As String
            Get
                Return Me.visitAddressField
            End Get
            Set
                Me.visitAddressField = value
            End Set
        End Property
        
        Public Property VisitCity() As String
            Get
                Return Me.visitCityField
            End Get
            Set
                Me.visitCityField = value
            End Set
        End Property
        
        Public Property VisitCountryDescription() As String
            Get
                Return Me.visitCountryDescriptionField
            End Get
            Set
                Me.visitCountryDescriptionField = value
            End Set
        End Property
        
        Public Property VisitCountryISO2() As String
            Get
                Return Me.visitCountryISO2Field
            End Get
            Set
                Me.visitCountryISO2Field = value
            End Set
        End Property
        
        Public Property VisitZipcode() As String
            Get
                Return Me.visitZipcodeField
            End Get
            Set
                Me.visitZipcodeField = value
            End Set
        End Property
        
        Public Property Website() As String
            Get
                Return Me.websiteField
            End Get
            Set
                Me.websiteField = value
            End Set
        End Property
        
        Public Property CompanyNumber() As String
            Get
                Return Me.companyNumberField
            End Get
            Set
                Me.companyNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The IBAN is sent exactly as assigned. Since no checksum or length check exists here, an
        ''' incorrect value reaches the request unchanged.
        ''' </summary>
        Public Property IbanNumber() As String
            Get
                Return Me.ibanNumberField
            End Get
            Set
                Me.ibanNumberField = value
            End Set
        End Property
    End Class
    
End Namespace
