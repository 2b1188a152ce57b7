Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal
    ''' <summary>
    ''' One file attached to an exchanged message, carried in
    ''' GetExchMessage_Response_ExchMessage.pAttachments. The XmlType namespace must equal the one
    ''' the service uses in its schema; if they differ, the serializer skips the incoming elements
    ''' and every property stays at its default (0 or Nothing) without raising an error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchMessage_Response_BaseFileUpload

        ''' <summary>
        ''' Backing field for pBaseFileUploadId; as a non-nullable Integer it is always written, and
        ''' it reads as 0 when the element is absent, so 0 cannot be told apart from a missing id.
        ''' </summary>
        Private pBaseFileUploadIdField As Integer

        ''' <summary>
        ''' A Nothing file name makes the serializer leave the element out instead of writing an
        ''' empty one.
        ''' </summary>
        Private pFileNameField As String

        ''' <summary>
        ''' Nothing in this class ties the size to the content: it holds whatever number the sender
        ''' put in, so code that needs the real byte count should use pFileContent.Length.
        ''' </summary>
        Private pFileSizeField As Integer

        ''' <summary>
        ''' The setter stores the array reference it is given, so changing the caller's array after
        ''' assignment also changes what gets serialized.
        ''' </summary>
        Private pFileContentField() As Byte

        ''' <summary>
        ''' Property names become XML element names, so renaming this or any other property here
        ''' changes the element the serializer looks for and the value would no longer be filled
        ''' from responses.
        ''' </summary>
        Public Property pBaseFileUploadId() As Integer
            Get
                Return Me.pBaseFileUploadIdField
            End Get
            Set
                ' No range check happens here; a negative or zero id is stored and sent as given.
                Me.pBaseFileUploadIdField = value
            End Set
        End Property

        Public Property pFileName() As String
            Get
                Return Me.pFileNameField
            End Get
            Set
                Me.pFileNameField = value
            End Set
        End Property

        Public Property pFileSize() As Integer
            Get
                Return Me.pFileSizeField
            End Get
            Set
                Me.pFileSizeField = value
            End Set
        End Property

        ''' <summary>
        ''' base64Binary makes the bytes travel as base64 text, costing four characters per three
        ''' bytes: a 3,000-byte file becomes 4,000 characters in the message. A Nothing array leaves
        ''' the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
        Public Property pFileContent() As Byte()
            Get
                Return Me.pFileContentField
            End Get
            Set
                Me.pFileContentField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One party on an exchanged message, used both as the single pSender and as each entry of
    ''' pReceivers on GetExchMessage_Response_ExchMessage, so any change to its shape affects both
    ''' roles at once.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchMessage_Response_ExchRelationMessage

        ''' <summary>
        ''' Reads as 0 when the element is not present in a response, like every plain Integer in
        ''' these classes.
        ''' </summary>
        Private pExchRelationMessageIdField As Integer

        ''' <summary>
        ''' Here pBaseRelationId is a plain Integer, while GetExchImportData_Response_Relation uses
        ''' the same property name with the type General_Identifier; code moving values between the
        ''' two cannot rely on the names matching.
        ''' </summary>
        Private pBaseRelationIdField As Integer

        ''' <summary>
        ''' The relation's name and mail address sit beside the separate pMailName and pMailAddress;
        ''' the class does not relate the two pairs, and each is filled independently from its own
        ''' element.
        ''' </summary>
        Private pBaseRelationNameField As String

        Private pBaseRelationMailAddressField As String

        Private pMailNameField As String

        Private pMailAddressField As String

        ''' <summary>
        ''' Wrapping the recipient type in Nullable lets the message say that no type was given,
        ''' which a plain value type could not express.
        ''' </summary>
        Private pExchRelationMessageRecipientTypeField As System.Nullable(Of GetExchMessage_Response_ERelationMessageRecipientType)

        Public Property pExchRelationMessageId() As Integer
            Get
                Return Me.pExchRelationMessageIdField
            End Get
            Set
                Me.pExchRelationMessageIdField = value
            End Set
        End Property

        Public Property pBaseRelationId() As Integer
            Get
                Return Me.pBaseRelationIdField
            End Get
            Set
                Me.pBaseRelationIdField = value
            End Set
        End Property

        Public Property pBaseRelationName() As String
            Get
                Return Me.pBaseRelationNameField
            End Get
            Set
                Me.pBaseRelationNameField = value
            End Set
        End Property

        Public Property pBaseRelationMailAddress() As String
            Get
                Return Me.pBaseRelationMailAddressField
            End Get
            Set
                Me.pBaseRelationMailAddressField = value
            End Set
        End Property

        Public Property pMailName() As String
            Get
                Return Me.pMailNameField
            End Get
            Set
                Me.pMailNameField = value
            End Set
        End Property

        Public Property pMailAddress() As String
            Get
                Return Me.pMailAddressField
            End Get
            Set
                Me.pMailAddressField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable makes a Nothing value go out as an element marked xsi:nil="true" rather than
        ''' being left out; when reading, both a nil element and a missing one give Nothing, so
        ''' check HasValue before using Value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property pExchRelationMessageRecipientType() As System.Nullable(Of GetExchMessage_Response_ERelationMessageRecipientType)
            Get
                Return Me.pExchRelationMessageRecipientTypeField
            End Get
            Set
                Me.pExchRelationMessageRecipientTypeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One exchanged message: an id, subject and body text, one sender, any number of receivers and
    ''' any number of file attachments. The tree is built from the two classes above, and every
    ''' attachment carries its full content, so the serialized size grows with the files included.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchMessage_Response_ExchMessage

        Private pExchMessageIdField As Integer

        ''' <summary>
        ''' A single reference; when Nothing, no sender element is written, and reading a response
        ''' without one leaves this Nothing.
        ''' </summary>
        Private pSenderField As GetExchMessage_Response_ExchRelationMessage

        ''' <summary>
        ''' Without an XmlArrayItem attribute, each receiver is written as a child element named
        ''' after its class inside one pReceivers wrapper element.
        ''' </summary>
        Private pReceiversField() As GetExchMessage_Response_ExchRelationMessage

        Private pSubjectField As String

        ''' <summary>
        ''' Plain text body; the serializer escapes characters such as &lt; and &amp; when writing
        ''' and restores them when reading, so the string is held here unescaped.
        ''' </summary>
        Private pMessageField As String

        Private pAttachmentsField() As GetExchMessage_Response_BaseFileUpload

        Public Property pExchMessageId() As Integer
            Get
                Return Me.pExchMessageIdField
            End Get
            Set
                Me.pExchMessageIdField = value
            End Set
        End Property

        Public Property pSender() As GetExchMessage_Response_ExchRelationMessage
            Get
                Return Me.pSenderField
            End Get
            Set
                Me.pSenderField = value
            End Set
        End Property

        ''' <summary>
        ''' When the wrapper element is absent this returns Nothing rather than an empty array, so
        ''' callers must test for Nothing before a For Each, which would otherwise throw a
        ''' NullReferenceException.
        ''' </summary>
        Public Property pReceivers() As GetExchMessage_Response_ExchRelationMessage()
            Get
                Return Me.pReceiversField
            End Get
            Set
                Me.pReceiversField = value
            End Set
        End Property

        Public Property pSubject() As String
            Get
                Return Me.pSubjectField
            End Get
            Set
                Me.pSubjectField = value
            End Set
        End Property

        Public Property pMessage() As String
            Get
                Return Me.pMessageField
            End Get
            Set
                Me.pMessageField = value
            End Set
        End Property

        ''' <summary>
        ''' Same rule as pReceivers: an absent pAttachments element reads as Nothing, and an entry
        ''' may itself have a Nothing pFileContent.
        ''' </summary>
        Public Property pAttachments() As GetExchMessage_Response_BaseFileUpload()
            Get
                Return Me.pAttachmentsField
            End Get
            Set
                Me.pAttachmentsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One exported file with its bytes, a size, RecordIdUntil and IsLastYN. Properties here start
    ''' with a capital letter and drop the p prefix used by the message classes; both spellings are
    ''' element names the serializer matches exactly, so neither style may be changed to match the
    ''' other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchExportData_Response_ExportFile

        ''' <summary>
        ''' A Nothing file name omits the element on write and stays Nothing when the element is
        ''' absent on read.
        ''' </summary>
        Private fileNameField As String

        ''' <summary>
        ''' Stored as sent and not checked against FileContent.Length.
        ''' </summary>
        Private fileSizeField As Integer

        Private fileContentField() As Byte

        ''' <summary>
        ''' A Long, so values above 2,147,483,647, the top of the Integer ids used elsewhere here,
        ''' still fit.
        ''' </summary>
        Private recordIdUntilField As System.Nullable(Of Long)

        ''' <summary>
        ''' A plain Boolean: always written, and it reads as False when the element is absent, so a
        ''' response lacking it looks the same as one saying False.
        ''' </summary>
        Private isLastYNField As Boolean

        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
            End Set
        End Property

        Public Property FileSize() As Integer
            Get
                Return Me.fileSizeField
            End Get
            Set
                Me.fileSizeField = value
            End Set
        End Property

        ''' <summary>
        ''' base64 encoding as on pFileContent above: 300 bytes of export data travel as 400
        ''' characters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
        Public Property FileContent() As Byte()
            Get
                Return Me.fileContentField
            End Get
            Set
                Me.fileContentField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing is written as a nil element; a response with a nil or missing element leaves
        ''' this Nothing, which must be checked before reading Value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property RecordIdUntil() As System.Nullable(Of Long)
            Get
                Return Me.recordIdUntilField
            End Get
            Set
                Me.recordIdUntilField = value
            End Set
        End Property

        Public Property IsLastYN() As Boolean
            Get
                Return Me.isLastYNField
            End Get
            Set
                Me.isLastYNField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One delivery line within import data: relation and address, article, quantities and amounts,
    ''' supplier details, medicine data and treatment data, all flat on one object. Every numeric,
    ''' date and Boolean field except ExchImportDataDeliveryId is Nullable and marked IsNullable, so
    ''' a value the sender left empty reads back as Nothing rather than as 0 or False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchImportData_Response_DataDelivery

        ''' <summary>
        ''' The only non-nullable value in this class; it is always written and reads as 0 when
        ''' missing.
        ''' </summary>
        Private exchImportDataDeliveryIdField As Integer

        ''' <summary>
        ''' Held as a String, not System.Guid, so the text is neither parsed nor checked. Inside
        ''' this class the simple name Guid resolves to this property, so the System.Guid type has
        ''' to be written out in full here.
        ''' </summary>
        Private guidField As String

        ''' <summary>
        ''' Key is a Visual Basic keyword, hence the brackets on the property; the XML element name
        ''' is still plain Key.
        ''' </summary>
        Private keyField As String

        ''' <summary>
        ''' DeliveryType, RelationType and the other code-like strings are stored as received;
        ''' nothing here restricts them to a known set of values.
        ''' </summary>
        Private deliveryTypeField As String

        Private relationTypeField As String

        Private relationNumberField As String

        Private relationNameField As String

        Private relationStreetField As String

        Private relationZipcodeField As String

        Private relationCityField As String

        ''' <summary>
        ''' Stored as sent, with no length or format check on the country code.
        ''' </summary>
        Private relationCountryIso2Field As String

        Private slipNumberField As String

        ''' <summary>
        ''' A Nullable Date without a date DataType, so it travels in xs:dateTime form including its
        ''' time part, unlike MeasurementDate further down, which keeps only the date.
        ''' </summary>
        Private deliveryDateField As System.Nullable(Of Date)

        Private articleNumberField As String

        Private articleCodeField As String

        Private articleDescriptionField As String

        Private articleAmountField As System.Nullable(Of Decimal)

        ''' <summary>
        ''' XML numbers always use a period as decimal separator, so 12.5 is written as 12.5 on
        ''' every machine whatever the local culture, and read back the same way.
        ''' </summary>
        Private quantityField As System.Nullable(Of Decimal)

        Private baseUnitCodeField As String

        ''' <summary>
        ''' DrymatterQuantity is not derived here from Quantity and DrymatterPercentage; each of the
        ''' three comes from its own element.
        ''' </summary>
        Private drymatterPercentageField As System.Nullable(Of Decimal)

        Private drymatterQuantityField As System.Nullable(Of Decimal)

        ''' <summary>
        ''' AmountGross, AmountNet and AmountTax are independent fields; nothing here computes one
        ''' from the others, so a reader cannot assume they add up.
        ''' </summary>
        Private amountGrossField As System.Nullable(Of Decimal)

        Private amountNetField As System.Nullable(Of Decimal)

        Private amountTaxField As System.Nullable(Of Decimal)

        Private supplierCodeField As String

        Private supplierNameField As String

        Private remarkField As String

        ''' <summary>
        ''' Three states: True, False, or Nothing when the element is nil or missing, which is
        ''' different from False and must be handled on its own.
        ''' </summary>
        Private deliveryDeletedField As System.Nullable(Of Boolean)

        Private documentNumberField As String

        Private batchNumberManufacturerField As String

        Private batchNumberSupplierField As String

        Private supplierNumberField As String

        Private supplierTypeField As String

        Private supplierAddressField As String

        Private supplierZipcodeField As String

        Private supplierCityField As String

        Private supplierCountryField As String

        ''' <summary>
        ''' Pieces is a Nullable Integer while Quantity and QuantityTotal are Nullable Decimal, so a
        ''' fractional count cannot be carried in this field.
        ''' </summary>
        Private piecesField As System.Nullable(Of Integer)

        ''' <summary>
        ''' The totals are separate elements from the per-line quantity and amounts and are not
        ''' summed from them by this class.
        ''' </summary>
        Private quantityTotalField As System.Nullable(Of Decimal)

        Private amountTotalExclField As System.Nullable(Of Decimal)

        Private amountTaxTotalField As System.Nullable(Of Decimal)

        Private amountInclTotalField As System.Nullable(Of Decimal)

        Private medicineRegistrationNumberField As String

        Private medicineBarcodeManufacturerField As String

        Private medicineBarcodeSupplierField As String

        ''' <summary>
        ''' The medicine wait period, repeats and interval are whole numbers; a decimal value in a
        ''' response fails to convert and stops deserialization.
        ''' </summary>
        Private medicineWaitPeriodField As System.Nullable(Of Integer)

        Private medicineDosageValueField As System.Nullable(Of Decimal)

        Private medicineDosageUnitField As String

        Private medicineDosageWeightField As System.Nullable(Of Decimal)

        Private medicineRepeatsField As System.Nullable(Of Integer)

        Private medicineIntervalField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Nullable unlike IsLastYN on the export file, so here a missing value reads as Nothing
        ''' rather than False.
        ''' </summary>
        Private medicineAntibioticsYNField As System.Nullable(Of Boolean)

        Private medicineDispenseMethodCodeField As String

        Private medicineDispenseMethodDescriptionField As String

        Private treatmentTypeField As String

        Private treatmentHerdCodeField As String

        Private treatmentGroupCodeField As String

        Private treatmentAnimalCountField As System.Nullable(Of Integer)

        Private treatmentDiagnoseCodeField As String

        Private treatmentDiagnoseDescriptionField As String

        Private treatmentDosageDescriptionField As String

        ''' <summary>
        ''' TreatmentDosageValue and TreatmentDosageUnit travel as separate elements; the unit
        ''' string is not applied to the number anywhere here.
        ''' </summary>
        Private treatmentDosageValueField As System.Nullable(Of Decimal)

        Private treatmentDosageUnitField As String

        Private treatmentRepeatsField As System.Nullable(Of Integer)

        Private treatmentIntervalField As System.Nullable(Of Integer)

        ''' <summary>
        ''' TreatmentAnimals and TreatmentExecutionDateTimes are single strings even though their
        ''' names are plural; any list inside them is text the caller must split, and the serializer
        ''' does not parse the date values in them.
        ''' </summary>
        Private treatmentAnimalsField As String

        Private treatmentExecutionDateTimesField As String

        Public Property ExchImportDataDeliveryId() As Integer
            Get
                Return Me.exchImportDataDeliveryIdField
            End Get
            Set
                Me.exchImportDataDeliveryIdField = value
            End Set
        End Property

        Public Property Guid() As String
            Get
                Return Me.guidField
            End Get
            Set
                Me.guidField = value
            End Set
        End Property

        Public Property [Key]() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property

        Public Property DeliveryType() As String
            Get
                Return Me.deliveryTypeField
            End Get
            Set
                Me.deliveryTypeField = value
            End Set
        End Property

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

        Public Property RelationName() As String
            Get
                Return Me.relationNameField
            End Get
            Set
                Me.relationNameField = value
            End Set
        End Property

        Public Property RelationStreet() As String
            Get
                Return Me.relationStreetField
            End Get
            Set
                Me.relationStreetField = value
            End Set
        End Property

        Public Property RelationZipcode() As String
            Get
                Return Me.relationZipcodeField
            End Get
            Set
                Me.relationZipcodeField = value
            End Set
        End Property

        Public Property RelationCity() As String
            Get
                Return Me.relationCityField
            End Get
            Set
                Me.relationCityField = value
            End Set
        End Property

        Public Property RelationCountryIso2() As String
            Get
                Return Me.relationCountryIso2Field
            End Get
            Set
                Me.relationCountryIso2Field = value
            End Set
        End Property

        Public Property SlipNumber() As String
            Get
                Return Me.slipNumberField
            End Get
            Set
                Me.slipNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property DeliveryDate() As System.Nullable(Of Date)
            Get
                Return Me.deliveryDateField
            End Get
            Set
                Me.deliveryDateField = value
            End Set
        End Property

        Public Property ArticleNumber() As String
            Get
                Return Me.articleNumberField
            End Get
            Set
                Me.articleNumberField = value
            End Set
        End Property

        Public Property ArticleCode() As String
            Get
                Return Me.articleCodeField
            End Get
            Set
                Me.articleCodeField = value
            End Set
        End Property

        Public Property ArticleDescription() As String
            Get
                Return Me.articleDescriptionField
            End Get
            Set
                Me.articleDescriptionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property ArticleAmount() As System.Nullable(Of Decimal)
            Get
                Return Me.articleAmountField
            End Get
            Set
                Me.articleAmountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property Quantity() As System.Nullable(Of Decimal)
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property

        Public Property BaseUnitCode() As String
            Get
                Return Me.baseUnitCodeField
            End Get
            Set
                Me.baseUnitCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property DrymatterPercentage() As System.Nullable(Of Decimal)
            Get
                Return Me.drymatterPercentageField
            End Get
            Set
                Me.drymatterPercentageField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property DrymatterQuantity() As System.Nullable(Of Decimal)
            Get
                Return Me.drymatterQuantityField
            End Get
            Set
                Me.drymatterQuantityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property AmountGross() As System.Nullable(Of Decimal)
            Get
                Return Me.amountGrossField
            End Get
            Set
                Me.amountGrossField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property AmountNet() As System.Nullable(Of Decimal)
            Get
                Return Me.amountNetField
            End Get
            Set
                Me.amountNetField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property AmountTax() As System.Nullable(Of Decimal)
            Get
                Return Me.amountTaxField
            End Get
            Set
                Me.amountTaxField = value
            End Set
        End Property

        Public Property SupplierCode() As String
            Get
                Return Me.supplierCodeField
            End Get
            Set
                Me.supplierCodeField = value
            End Set
        End Property

        Public Property SupplierName() As String
            Get
                Return Me.supplierNameField
            End Get
            Set
                Me.supplierNameField = value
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property DeliveryDeleted() As System.Nullable(Of Boolean)
            Get
                Return Me.deliveryDeletedField
            End Get
            Set
                Me.deliveryDeletedField = value
            End Set
        End Property

        Public Property DocumentNumber() As String
            Get
                Return Me.documentNumberField
            End Get
            Set
                Me.documentNumberField = value
            End Set
        End Property

        Public Property BatchNumberManufacturer() As String
            Get
                Return Me.batchNumberManufacturerField
            End Get
            Set
                Me.batchNumberManufacturerField = value
            End Set
        End Property

        Public Property BatchNumberSupplier() As String
            Get
                Return Me.batchNumberSupplierField
            End Get
            Set
                Me.batchNumberSupplierField = value
            End Set
        End Property

        Public Property SupplierNumber() As String
            Get
                Return Me.supplierNumberField
            End Get
            Set
                Me.supplierNumberField = value
            End Set
        End Property

        Public Property SupplierType() As String
            Get
                Return Me.supplierTypeField
            End Get
            Set
                Me.supplierTypeField = value
            End Set
        End Property

        Public Property SupplierAddress() As String
            Get
                Return Me.supplierAddressField
            End Get
            Set
                Me.supplierAddressField = value
            End Set
        End Property

        Public Property SupplierZipcode() As String
            Get
                Return Me.supplierZipcodeField
            End Get
            Set
                Me.supplierZipcodeField = value
            End Set
        End Property

        Public Property SupplierCity() As String
            Get
                Return Me.supplierCityField
            End Get
            Set
                Me.supplierCityField = value
            End Set
        End Property

        Public Property SupplierCountry() As String
            Get
                Return Me.supplierCountryField
            End Get
            Set
                Me.supplierCountryField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property Pieces() As System.Nullable(Of Integer)
            Get
                Return Me.piecesField
            End Get
            Set
                Me.piecesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property QuantityTotal() As System.Nullable(Of Decimal)
            Get
                Return Me.quantityTotalField
            End Get
            Set
                Me.quantityTotalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property AmountTotalExcl() As System.Nullable(Of Decimal)
            Get
                Return Me.amountTotalExclField
            End Get
            Set
                Me.amountTotalExclField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property AmountTaxTotal() As System.Nullable(Of Decimal)
            Get
                Return Me.amountTaxTotalField
            End Get
            Set
                Me.amountTaxTotalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property AmountInclTotal() As System.Nullable(Of Decimal)
            Get
                Return Me.amountInclTotalField
            End Get
            Set
                Me.amountInclTotalField = value
            End Set
        End Property

        Public Property MedicineRegistrationNumber() As String
            Get
                Return Me.medicineRegistrationNumberField
            End Get
            Set
                Me.medicineRegistrationNumberField = value
            End Set
        End Property

        Public Property MedicineBarcodeManufacturer() As String
            Get
                Return Me.medicineBarcodeManufacturerField
            End Get
            Set
                Me.medicineBarcodeManufacturerField = value
            End Set
        End Property

        Public Property MedicineBarcodeSupplier() As String
            Get
                Return Me.medicineBarcodeSupplierField
            End Get
            Set
                Me.medicineBarcodeSupplierField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property MedicineWaitPeriod() As System.Nullable(Of Integer)
            Get
                Return Me.medicineWaitPeriodField
            End Get
            Set
                Me.medicineWaitPeriodField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property MedicineDosageValue() As System.Nullable(Of Decimal)
            Get
                Return Me.medicineDosageValueField
            End Get
            Set
                Me.medicineDosageValueField = value
            End Set
        End Property

        Public Property MedicineDosageUnit() As String
            Get
                Return Me.medicineDosageUnitField
            End Get
            Set
                Me.medicineDosageUnitField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property MedicineDosageWeight() As System.Nullable(Of Decimal)
            Get
                Return Me.medicineDosageWeightField
            End Get
            Set
                Me.medicineDosageWeightField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property MedicineRepeats() As System.Nullable(Of Integer)
            Get
                Return Me.medicineRepeatsField
            End Get
            Set
                Me.medicineRepeatsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property MedicineInterval() As System.Nullable(Of Integer)
            Get
                Return Me.medicineIntervalField
            End Get
            Set
                Me.medicineIntervalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property MedicineAntibioticsYN() As System.Nullable(Of Boolean)
            Get
                Return Me.medicineAntibioticsYNField
            End Get
            Set
                Me.medicineAntibioticsYNField = value
            End Set
        End Property

        Public Property MedicineDispenseMethodCode() As String
            Get
                Return Me.medicineDispenseMethodCodeField
            End Get
            Set
                Me.medicineDispenseMethodCodeField = value
            End Set
        End Property

        Public Property MedicineDispenseMethodDescription() As String
            Get
                Return Me.medicineDispenseMethodDescriptionField
            End Get
            Set
                Me.medicineDispenseMethodDescriptionField = value
            End Set
        End Property

        Public Property TreatmentType() As String
            Get
                Return Me.treatmentTypeField
            End Get
            Set
                Me.treatmentTypeField = value
            End Set
        End Property

        Public Property TreatmentHerdCode() As String
            Get
                Return Me.treatmentHerdCodeField
            End Get
            Set
                Me.treatmentHerdCodeField = value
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property TreatmentAnimalCount() As System.Nullable(Of Integer)
            Get
                Return Me.treatmentAnimalCountField
            End Get
            Set
                Me.treatmentAnimalCountField = value
            End Set
        End Property

        Public Property TreatmentDiagnoseCode() As String
            Get
                Return Me.treatmentDiagnoseCodeField
            End Get
            Set
                Me.treatmentDiagnoseCodeField = value
            End Set
        End Property

        Public Property TreatmentDiagnoseDescription() As String
            Get
                Return Me.treatmentDiagnoseDescriptionField
            End Get
            Set
                Me.treatmentDiagnoseDescriptionField = value
            End Set
        End Property

        Public Property TreatmentDosageDescription() As String
            Get
                Return Me.treatmentDosageDescriptionField
            End Get
            Set
                Me.treatmentDosageDescriptionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property TreatmentDosageValue() As System.Nullable(Of Decimal)
            Get
                Return Me.treatmentDosageValueField
            End Get
            Set
                Me.treatmentDosageValueField = value
            End Set
        End Property

        Public Property TreatmentDosageUnit() As String
            Get
                Return Me.treatmentDosageUnitField
            End Get
            Set
                Me.treatmentDosageUnitField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property TreatmentRepeats() As System.Nullable(Of Integer)
            Get
                Return Me.treatmentRepeatsField
            End Get
            Set
                Me.treatmentRepeatsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property TreatmentInterval() As System.Nullable(Of Integer)
            Get
                Return Me.treatmentIntervalField
            End Get
            Set
                Me.treatmentIntervalField = value
            End Set
        End Property

        Public Property TreatmentAnimals() As String
            Get
                Return Me.treatmentAnimalsField
            End Get
            Set
                Me.treatmentAnimalsField = value
            End Set
        End Property

        Public Property TreatmentExecutionDateTimes() As String
            Get
                Return Me.treatmentExecutionDateTimesField
            End Get
            Set
                Me.treatmentExecutionDateTimesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The relation that owns one set of import data, referenced from
    ''' GetExchImportData_Response_Data.Relation. Its properties use the p prefix like the message
    ''' classes, while the delivery and data classes around it do not; each element name must stay
    ''' exactly as written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchImportData_Response_Relation

        ''' <summary>
        ''' The identifier is serialized as a nested element by the rules of General_Identifier's
        ''' own type, not as a plain number.
        ''' </summary>
        Private pBaseRelationIdField As General_Identifier

        Private pSearchCodeField As String

        Private pShortCodeField As String

        Private pCompanyNameField As String

        ''' <summary>
        ''' First, middle and last name are separate elements; no full name is built from them here,
        ''' and any of them may be Nothing.
        ''' </summary>
        Private pFirstnameField As String

        Private pMiddlenameField As String

        Private pLastnameField As String

        ''' <summary>
        ''' A plain Date, always written; when the element is missing on read it keeps
        ''' Date.MinValue, so that value means no creation time was received.
        ''' </summary>
        Private pCreationDateTimeField As Date

        Private pChangingDateTimeField As System.Nullable(Of Date)

        Public Property pBaseRelationId() As General_Identifier
            Get
                Return Me.pBaseRelationIdField
            End Get
            Set
                Me.pBaseRelationIdField = value
            End Set
        End Property

        Public Property pSearchCode() As String
            Get
                Return Me.pSearchCodeField
            End Get
            Set
                Me.pSearchCodeField = value
            End Set
        End Property

        Public Property pShortCode() As String
            Get
                Return Me.pShortCodeField
            End Get
            Set
                Me.pShortCodeField = value
            End Set
        End Property

        Public Property pCompanyName() As String
            Get
                Return Me.pCompanyNameField
            End Get
            Set
                Me.pCompanyNameField = value
            End Set
        End Property

        Public Property pFirstname() As String
            Get
                Return Me.pFirstnameField
            End Get
            Set
                Me.pFirstnameField = value
            End Set
        End Property

        Public Property pMiddlename() As String
            Get
                Return Me.pMiddlenameField
            End Get
            Set
                Me.pMiddlenameField = value
            End Set
        End Property

        Public Property pLastname() As String
            Get
                Return Me.pLastnameField
            End Get
            Set
                Me.pLastnameField = value
            End Set
        End Property

        Public Property pCreationDateTime() As Date
            Get
                Return Me.pCreationDateTimeField
            End Get
            Set
                Me.pCreationDateTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' The change time is optional: Nothing is written as a nil element and read back as
        ''' Nothing, unlike pCreationDateTime just above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property pChangingDateTime() As System.Nullable(Of Date)
            Get
                Return Me.pChangingDateTimeField
            End Get
            Set
                Me.pChangingDateTimeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One block of import data: an id, a guid string, the relation it belongs to, a creation time,
    ''' a destination type and the array of delivery lines. Readers walk from here into Relation and
    ''' Deliveries, and either may be Nothing when the response leaves it out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchImportData_Response_Data

        Private exchImportDataIdField As Integer

        ''' <summary>
        ''' A String like the Guid on each delivery; the two are separate elements and this class
        ''' does not compare or link them.
        ''' </summary>
        Private guidField As String

        Private relationField As GetExchImportData_Response_Relation

        Private creationDateTimeField As Date

        Private destinationTypeField As String

        ''' <summary>
        ''' Each delivery is written as a child element named after its class inside a Deliveries
        ''' wrapper; an absent wrapper reads as Nothing, not as an empty array.
        ''' </summary>
        Private deliveriesField() As GetExchImportData_Response_DataDelivery

        Public Property ExchImportDataId() As Integer
            Get
                Return Me.exchImportDataIdField
            End Get
            Set
                Me.exchImportDataIdField = value
            End Set
        End Property

        Public Property Guid() As String
            Get
                Return Me.guidField
            End Get
            Set
                Me.guidField = value
            End Set
        End Property

        Public Property Relation() As GetExchImportData_Response_Relation
            Get
                Return Me.relationField
            End Get
            Set
                Me.relationField = value
            End Set
        End Property

        ''' <summary>
        ''' Always written; a response without it leaves Date.MinValue.
        ''' </summary>
        Public Property CreationDateTime() As Date
            Get
                Return Me.creationDateTimeField
            End Get
            Set
                Me.creationDateTimeField = value
            End Set
        End Property

        Public Property DestinationType() As String
            Get
                Return Me.destinationTypeField
            End Get
            Set
                Me.destinationTypeField = value
            End Set
        End Property

        Public Property Deliveries() As GetExchImportData_Response_DataDelivery()
            Get
                Return Me.deliveriesField
            End Get
            Set
                Me.deliveriesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One Hb measurement for an animal, held in GetExchHbMeasurement_Response_Animal.Measurements.
    ''' Most values are Nullable with IsNullable, while MeasurementDate, CreationDatetime and
    ''' RecordNumber are plain value types that are always written and take their default when
    ''' missing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchHbMeasurement_Response_Measurement

        Private departmentField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Three states: True, False, or Nothing when no value was sent.
        ''' </summary>
        Private firstAnimalField As System.Nullable(Of Boolean)

        Private sequenceNumberField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Backing field for MeasurementDate, whose attribute sends only the date part.
        ''' </summary>
        Private measurementDateField As Date

        Private measurementNumberField As System.Nullable(Of Integer)

        Private hbTypeField As String

        Private hbValueField As System.Nullable(Of Decimal)

        Private serumValueField As System.Nullable(Of Decimal)

        Private injectionCCField As System.Nullable(Of Decimal)

        ''' <summary>
        ''' A Byte holds only 0 to 255; a larger number in a response cannot be converted and makes
        ''' deserialization fail.
        ''' </summary>
        Private injectionCountField As System.Nullable(Of Byte)

        ''' <summary>
        ''' ExpectedHbValue and HbValue are independent fields; no comparison or difference between
        ''' them is computed here.
        ''' </summary>
        Private expectedHbValueField As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Spelled with a lower-case t, unlike CreationDateTime in GetExchImportData_Response_Data;
        ''' element names are case-sensitive, so this spelling must be kept to match the service.
        ''' </summary>
        Private creationDatetimeField As Date

        ''' <summary>
        ''' A plain Integer, always written and 0 when absent.
        ''' </summary>
        Private recordNumberField As Integer

        Private laboratoryField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property Department() As System.Nullable(Of Integer)
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property FirstAnimal() As System.Nullable(Of Boolean)
            Get
                Return Me.firstAnimalField
            End Get
            Set
                Me.firstAnimalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property SequenceNumber() As System.Nullable(Of Integer)
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType date writes only the year-month-day part: a value set to half past two in the
        ''' afternoon goes out as just its date, and a value read back always has a midnight time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
        Public Property MeasurementDate() As Date
            Get
                Return Me.measurementDateField
            End Get
            Set
                Me.measurementDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property MeasurementNumber() As System.Nullable(Of Integer)
            Get
                Return Me.measurementNumberField
            End Get
            Set
                Me.measurementNumberField = value
            End Set
        End Property

        Public Property HbType() As String
            Get
                Return Me.hbTypeField
            End Get
            Set
                Me.hbTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property HbValue() As System.Nullable(Of Decimal)
            Get
                Return Me.hbValueField
            End Get
            Set
                Me.hbValueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property SerumValue() As System.Nullable(Of Decimal)
            Get
                Return Me.serumValueField
            End Get
            Set
                Me.serumValueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property InjectionCC() As System.Nullable(Of Decimal)
            Get
                Return Me.injectionCCField
            End Get
            Set
                Me.injectionCCField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property InjectionCount() As System.Nullable(Of Byte)
            Get
                Return Me.injectionCountField
            End Get
            Set
                Me.injectionCountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property ExpectedHbValue() As System.Nullable(Of Decimal)
            Get
                Return Me.expectedHbValueField
            End Get
            Set
                Me.expectedHbValueField = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike MeasurementDate, this has no date DataType and so carries its time part on the
        ''' wire.
        ''' </summary>
        Public Property CreationDatetime() As Date
            Get
                Return Me.creationDatetimeField
            End Get
            Set
                Me.creationDatetimeField = value
            End Set
        End Property

        Public Property RecordNumber() As Integer
            Get
                Return Me.recordNumberField
            End Get
            Set
                Me.recordNumberField = value
            End Set
        End Property

        Public Property Laboratory() As String
            Get
                Return Me.laboratoryField
            End Get
            Set
                Me.laboratoryField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One animal with its Hb measurements. RelationType and RelationNumber share names with the
    ''' fields on GetExchImportData_Response_DataDelivery, but the two classes are separate and
    ''' nothing here links them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchHbMeasurement_Response_Animal

        Private relationTypeField As String

        Private relationNumberField As String

        ''' <summary>
        ''' TagCountry and TagNumber are separate strings; this class does not combine or check
        ''' them.
        ''' </summary>
        Private tagCountryField As String

        Private tagNumberField As String

        ''' <summary>
        ''' Measurements serialize as a Measurements wrapper with one child per entry named after
        ''' the measurement class; an absent wrapper leaves this Nothing.
        ''' </summary>
        Private measurementsField() As GetExchHbMeasurement_Response_Measurement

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

        Public Property Measurements() As GetExchHbMeasurement_Response_Measurement()
            Get
                Return Me.measurementsField
            End Get
            Set
                Me.measurementsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One entry of a code list, with a code, a description and a validity window. DateFrom is
    ''' required and always written, while DateUntil is optional and Nothing when the entry has no
    ''' end; the class does not check that DateFrom comes before DateUntil.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchCodelist_Response_Code

        Private codeField As String

        Private descriptionField As String

        ''' <summary>
        ''' Reads as Date.MinValue when the element is missing, which would make a start-date filter
        ''' treat the entry as valid from the earliest possible date.
        ''' </summary>
        Private dateFromField As Date

        Private dateUntilField As System.Nullable(Of Date)

        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property

        Public Property DateFrom() As Date
            Get
                Return Me.dateFromField
            End Get
            Set
                Me.dateFromField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing travels as a nil element and means the entry has no end date; compare against it
        ''' only after checking HasValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property DateUntil() As System.Nullable(Of Date)
            Get
                Return Me.dateUntilField
            End Get
            Set
                Me.dateUntilField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A receiver in the animal-info overview, carrying only an email address.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchAnimalInfoOverview_Response_Receiver

        ''' <summary>
        ''' Stored as received with no format check; a Nothing value omits the element on write.
        ''' </summary>
        Private emailField As String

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
