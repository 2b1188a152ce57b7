' Defines three plain data holders that the .NET XmlSerializer maps to and from XML in one fixed
' service namespace: a sender block, a response message header, and a relation record with
' visiting and postal addresses, contact channels and several optional registration numbers. The
' message class links the others by holding a sender object, an array of receivers and two enum
' values, and the serializer walks that object graph property by property. Every public property
' only reads or writes its private backing field. No validation, defaulting or cross-field check
' happens anywhere here, so whatever a caller or the serializer assigns is kept exactly as given.
Option Strict On
Option Explicit On


Namespace ref.nl.dalnora.portal
    
    ''' <summary>
    ''' Serializable lets runtime serializers copy the private fields, and DebuggerStepThrough makes
    ''' the debugger skip over these accessors. The XmlType namespace must match the namespace the
    ''' service uses for this type, or XmlSerializer will not recognise the elements when reading a
    ''' response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchAnimalInfoOverview_Response_Sender
        
        ''' <summary>
        ''' A string left as Nothing is omitted from the XML by XmlSerializer, while an empty string
        ''' is written as an empty element, so the two are not interchangeable for whoever reads the
        ''' output.
        ''' </summary>
        Private nameField As String
        
        Private idField As String
        
        Private applicationNameField As String
        
        Private applicationVersionField As String
        
        ''' <summary>
        ''' Date is a value type, so this field is never missing: if nothing is assigned it holds
        ''' the default Date value, and the serializer still writes that element.
        ''' </summary>
        Private dateTimeField As Date
        
        Private emailField As String
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                ' Setters assign without checks, so an instance can hold any mix of values,
                ' including all Nothing, and still serialize without error.
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApplicationName() As String
            Get
                Return Me.applicationNameField
            End Get
            Set
                Me.applicationNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApplicationVersion() As String
            Get
                Return Me.applicationVersionField
            End Get
            Set
                Me.applicationVersionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateTime() As Date
            Get
                ' The property is named DateTime but typed with the Date keyword. Inside this
                ' class the bare name DateTime refers to this property, so any code added here
                ' that means the System.DateTime type must write it fully qualified.
                Return Me.dateTimeField
            End Get
            Set
                Me.dateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchAnimalInfoOverview_Response_Message
        
        ''' <summary>
        ''' Integer fields default to 0 and are always serialized, so a reader cannot tell an unset
        ''' message id from an id that really is 0.
        ''' </summary>
        Private animalInfoMessageIdField As Integer
        
        ''' <summary>
        ''' Both enum fields reuse the request-side enum types. XmlSerializer writes enum member
        ''' names as text, and reading a name that the enum does not declare raises an exception
        ''' during deserialization.
        ''' </summary>
        Private informationTypeField As GetExchAnimalInfoOverview_Request_EInformationType
        
        Private informationKindField As GetExchAnimalInfoOverview_Request_EInformationKind
        
        Private senderField As GetExchAnimalInfoOverview_Response_Sender
        
        ''' <summary>
        ''' The getter returns the stored array instance itself, so changes made through it alter
        ''' this message. A Nothing array leaves the Receivers element out. Otherwise XmlSerializer
        ''' writes a Receivers wrapper element with one child element per entry.
        ''' </summary>
        Private receiversField() As GetExchAnimalInfoOverview_Response_Receiver
        
        ''' <summary>
        ''' NumberOfItems is stored independently. Nothing here ties it to the length of Receivers
        ''' or to any other count, so a caller that changes one must keep the other in step itself.
        ''' </summary>
        Private numberOfItemsField As Integer
        
        '''<remarks/>
        Public Property AnimalInfoMessageId() As Integer
            Get
                Return Me.animalInfoMessageIdField
            End Get
            Set
                Me.animalInfoMessageIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InformationType() As GetExchAnimalInfoOverview_Request_EInformationType
            Get
                Return Me.informationTypeField
            End Get
            Set
                Me.informationTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InformationKind() As GetExchAnimalInfoOverview_Request_EInformationKind
            Get
                Return Me.informationKindField
            End Get
            Set
                Me.informationKindField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Sender() As GetExchAnimalInfoOverview_Response_Sender
            Get
                ' The sender is held by reference. A Nothing sender produces no Sender element,
                ' and a shared sender instance edited elsewhere changes every message that points
                ' to it.
                Return Me.senderField
            End Get
            Set
                Me.senderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Receivers() As GetExchAnimalInfoOverview_Response_Receiver()
            Get
                Return Me.receiversField
            End Get
            Set
                Me.receiversField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumberOfItems() As Integer
            Get
                Return Me.numberOfItemsField
            End Get
            Set
                Me.numberOfItemsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchAnimalInfo_Response_Relation
        
        ''' <summary>
        ''' XmlSerializer writes these properties in the order reflection returns them, which
        ''' follows their declaration order. Reordering properties can therefore change element
        ''' order, which matters if the service schema defines a strict sequence.
        ''' </summary>
        Private externalCodeField As String
        
        Private nameField As String
        
        Private visitAddressField As String
        
        Private visitZipcodeField As String
        
        Private visitCityField As String
        
        ''' <summary>
        ''' VisitCountryISO2 and PostCountryISO2 accept any string. No length, case or format check
        ''' is applied to them here.
        ''' </summary>
        Private visitCountryISO2Field As String
        
        Private visitCountryDescriptionField As String
        
        Private postAddressField As String
        
        Private postZipcodeField As String
        
        Private postCityField As String
        
        Private postCountryISO2Field As String
        
        Private postCountryDescriptionField As String
        
        Private contactField As String
        
        Private phone1Field As String
        
        Private phone2Field As String
        
        Private faxField As String
        
        Private mobileField As String
        
        Private emailField As String
        
        Private websiteField As String
        
        ''' <summary>
        ''' The nullable numeric properties carry IsNullable. When the value is Nothing, the element
        ''' is written with xsi:nil instead of being left out, and a nil element reads back as
        ''' Nothing rather than 0.
        ''' </summary>
        Private rvoUbnField As System.Nullable(Of Integer)
        
        Private rvoRelationNumberField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' HitCompanyNumber uses Long while the other numeric identifiers use Integer. Integer tops
        ''' out at 2,147,483,647, so an incoming value such as 3000000000 would fail to deserialize
        ''' into RvoUbn but fits here.
        ''' </summary>
        Private hitCompanyNumberField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' These identifiers are strings, so leading zeros and letters survive a round trip. A
        ''' value like 0123 stays 0123, whereas an Integer-typed property such as RvoRelationNumber
        ''' would turn it into 123.
        ''' </summary>
        Private beBeslagNumberField As String
        
        Private ieHerdNumberField As String
        
        Private registrationNumberField As String
        
        Private vatNumberField As String
        
        Private steuerNumberField As String
        
        ''' <summary>
        ''' EGNumber follows the same nil rule as RvoUbn, even though it is declared among the
        ''' string identifiers.
        ''' </summary>
        Private eGNumberField As System.Nullable(Of Integer)
        
        Private companyNumberField As String
        
        ''' <summary>
        ''' IbanNumber, like every string here, is stored exactly as given. No checksum, spacing or
        ''' case normalisation is applied.
        ''' </summary>
        Private ibanNumberField As String
        
        '''<remarks/>
        Public Property ExternalCode() As String
            Get
                Return Me.externalCodeField
            End Get
            Set
                Me.externalCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VisitAddress() As String
            Get
                Return Me.visitAddressField
            End Get
            Set
                Me.visitAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VisitZipcode() As String
            Get
                Return Me.visitZipcodeField
            End Get
            Set
                Me.visitZipcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VisitCity() As String
            Get
                Return Me.visitCityField
            End Get
            Set
                Me.visitCityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VisitCountryISO2() As String
            Get
                Return Me.visitCountryISO2Field
            End Get
            Set
                Me.visitCountryISO2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VisitCountryDescription() As String
            Get
                Return Me.visitCountryDescriptionField
            End Get
            Set
                Me.visitCountryDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostAddress() As String
            Get
                Return Me.postAddressField
            End Get
            Set
                Me.postAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostZipcode() As String
            Get
                Return Me.postZipcodeField
            End Get
            Set
                Me.postZipcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostCity() As String
            Get
                Return Me.postCityField
            End Get
            Set
                Me.postCityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostCountryISO2() As String
            Get
                Return Me.postCountryISO2Field
            End Get
            Set
                Me.postCountryISO2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostCountryDescription() As String
            Get
                Return Me.postCountryDescriptionField
            End Get
            Set
                Me.postCountryDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Contact() As String
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Phone1() As String
            Get
                Return Me.phone1Field
            End Get
            Set
                Me.phone1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Phone2() As String
            Get
                Return Me.phone2Field
            End Get
            Set
                Me.phone2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Mobile() As String
            Get
                Return Me.mobileField
            End Get
            Set
                Me.mobileField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Website() As String
            Get
                Return Me.websiteField
            End Get
            Set
                Me.websiteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RvoUbn() As System.Nullable(Of Integer)
            Get
                ' The Nullable is returned as stored. Callers should test HasValue before reading
                ' Value, which throws when the field holds Nothing.
                Return Me.rvoUbnField
            End Get
            Set
                Me.rvoUbnField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RvoRelationNumber() As System.Nullable(Of Integer)
            Get
                Return Me.rvoRelationNumberField
            End Get
            Set
                Me.rvoRelationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HitCompanyNumber() As System.Nullable(Of Long)
            Get
                ' Assigning Nothing clears the stored number. Assigning 0 keeps a real value of 0,
                ' which is serialized as 0 rather than as a nil element.
                Return Me.hitCompanyNumberField
            End Get
            Set
                Me.hitCompanyNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BeBeslagNumber() As String
            Get
                Return Me.beBeslagNumberField
            End Get
            Set
                Me.beBeslagNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IeHerdNumber() As String
            Get
                Return Me.ieHerdNumberField
            End Get
            Set
                Me.ieHerdNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RegistrationNumber() As String
            Get
                Return Me.registrationNumberField
            End Get
            Set
                Me.registrationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VatNumber() As String
            Get
                Return Me.vatNumberField
            End Get
            Set
                Me.vatNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SteuerNumber() As String
            Get
                Return Me.steuerNumberField
            End Get
            Set
                Me.steuerNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EGNumber() As System.Nullable(Of Integer)
            Get
                Return Me.eGNumberField
            End Get
            Set
                Me.eGNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompanyNumber() As String
            Get
                Return Me.companyNumberField
            End Get
            Set
                Me.companyNumberField = value
            End Set
        End Property
        
        '''<remarks/>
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
