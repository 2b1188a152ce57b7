Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddBaseUserRelation_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddBaseUser_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddExchAnimalInfo_Request
        Inherits Request
        
        ''' <summary>
        ''' Backing store for InformationType. XmlSerializer reads and writes only public read/write
        ''' properties, so this private field can be renamed without changing the XML, while
        ''' renaming the property changes the element name sent on the wire. Being an enum field, it
        ''' holds the enum's zero value until something assigns it.
        ''' </summary>
        Private informationTypeField As GetExchAnimalInfo_Request_EInformationType
        
        '''<remarks/>
        Public Property InformationType() As GetExchAnimalInfo_Request_EInformationType
            Get
                ' An enum is a value type, so this getter can never return Nothing. XmlSerializer
                ' therefore emits an InformationType element for every AddExchAnimalInfo_Request
                ' it writes, using the enum member's XML name as the text rather than its number.
                Return Me.informationTypeField
            End Get
            Set
                ' Stores whatever value arrives, with no range check. There is no companion
                ' InformationTypeSpecified property, so a caller cannot leave this element out of
                ' the message; the only choice is which enum value it carries.
                Me.informationTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like InformationType, this is typed with an enum named after GetExchAnimalInfo_Request
        ''' rather than after this class. Any change to that enum's members therefore also changes
        ''' the values this request can carry and how they are spelled in the XML.
        ''' </summary>
        Private informationKindField As GetExchAnimalInfo_Request_EInformationKind
        
        '''<remarks/>
        Public Property InformationKind() As GetExchAnimalInfo_Request_EInformationKind
            Get
                ' XmlSerializer writes a class's own members in declaration order, after any
                ' members inherited from Request. InformationKind therefore follows
                ' InformationType in the output, and moving this property in the class moves its
                ' element in the message.
                Return Me.informationKindField
            End Get
            Set
                ' A plain assignment where the last write wins. Nothing here ties the kind to the
                ' value chosen for InformationType, so any pairing the two enums allow is accepted
                ' without a check.
                Me.informationKindField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a single AddExchAnimalInfo_Request_Sender object by reference and starts as
        ''' Nothing. While it is Nothing, XmlSerializer leaves the Sender element out of the message
        ''' entirely rather than writing an empty one.
        ''' </summary>
        Private senderField As AddExchAnimalInfo_Request_Sender
        
        '''<remarks/>
        Public Property Sender() As AddExchAnimalInfo_Request_Sender
            Get
                ' Returns the same Sender instance that was stored, not a copy. Changing members
                ' of the returned object therefore changes what this request will serialize the
                ' next time it is written.
                Return Me.senderField
            End Get
            Set
                ' Accepts Nothing, which drops the Sender element from the next serialization. If
                ' one Sender object is assigned to two requests, they share it, and a later edit
                ' made through either request shows up in both.
                Me.senderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Array of receivers, which XmlSerializer writes as a Receivers wrapper element holding
        ''' one child per array entry. The children are named after the item type's XML name.
        ''' Nothing omits the wrapper, while a zero-length array writes an empty Receivers element,
        ''' so the two cases look different on the wire.
        ''' </summary>
        Private receiversField As AddExchAnimalInfo_Request_Receiver()
        
        '''<remarks/>
        Public Property Receivers() As AddExchAnimalInfo_Request_Receiver()
            Get
                ' Returns the live array held in the field. Assigning to an element of the
                ' returned array changes this request, but the length cannot be changed that way.
                ' To add a receiver, build a new array and pass it to the setter.
                Return Me.receiversField
            End Get
            Set
                ' Stores the caller's array reference as it is, without copying. The caller and
                ' this request then share one array, so edits made afterwards by either side are
                ' seen by the other and are included when the request is serialized.
                Me.receiversField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Animals array, serialized the same way as Receivers: an Animals wrapper with one child
        ''' per AddExchAnimalInfo_Request_AnimalInfo. A request holding 3 entries writes 3 child
        ''' elements in array order, index 0 first.
        ''' </summary>
        Private animalsField As AddExchAnimalInfo_Request_AnimalInfo()
        
        '''<remarks/>
        Public Property Animals() As AddExchAnimalInfo_Request_AnimalInfo()
            Get
                ' Returns Nothing until something assigns the array. Code that loops over Animals
                ' must test for Nothing first, because For Each over a Nothing array throws
                ' NullReferenceException.
                Return Me.animalsField
            End Get
            Set
                ' Replaces the whole array in one step, since the class has no add method. To grow
                ' the list, allocate a larger array, for example by ReDim Preserve on a local
                ' copy, and assign that array here.
                Me.animalsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddExchHbMeasurement_Request
        Inherits Request
        
        ''' <summary>
        ''' RelationNumber is stored as text rather than as a number, so leading zeros such as in
        ''' "00123" survive serialization unchanged. A value of Nothing omits the element, while an
        ''' empty string writes an empty RelationNumber element.
        ''' </summary>
        Private relationNumberField As String
        
        '''<remarks/>
        Public Property RelationNumber() As String
            Get
                ' Returns the string exactly as stored. Nothing in this class trims or checks its
                ' format, so the value the caller set goes into the XML text with only the
                ' escaping XmlSerializer applies.
                Return Me.relationNumberField
            End Get
            Set
                ' Setter with no validation. A value such as "A&B" is accepted, and XmlSerializer
                ' writes it as A&amp;B in the output and turns it back into "A&B" when reading.
                Me.relationNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' RelationType is free text rather than an enum, so the compiler cannot restrict it to a
        ''' fixed set of codes. Any string is serialized as given, including one the receiving side
        ''' does not expect.
        ''' </summary>
        Private relationTypeField As String
        
        '''<remarks/>
        Public Property RelationType() As String
            Get
                ' Returns Nothing until the property is set. In that case the RelationType element
                ' is absent from the message rather than sent empty.
                Return Me.relationTypeField
            End Get
            Set
                ' Assignment replaces the earlier value. Strings are immutable, so if the caller
                ' later reassigns its own variable, the value held by this request does not
                ' change.
                Me.relationTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Laboratory text is serialized after RelationType and before Animals, because
        ''' XmlSerializer follows declaration order. Keep this order if the receiving schema expects
        ''' these elements as a sequence.
        ''' </summary>
        Private laboratoryField As String
        
        '''<remarks/>
        Public Property Laboratory() As String
            Get
                ' Plain read of the field. The DebuggerStepThrough attribute on the class makes
                ' the debugger step over this accessor rather than into it, as it does for every
                ' accessor in these classes.
                Return Me.laboratoryField
            End Get
            Set
                ' Stores the value without enforcing any length limit, so an oversized string is
                ' not caught before the request is sent.
                Me.laboratoryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Array of AddExchHbMeasurement_Request_Animal entries, written as an Animals wrapper with
        ''' one child per entry. The element name Animals is the same as in
        ''' AddExchAnimalInfo_Request, but the item types differ, so arrays cannot be moved between
        ''' the two requests.
        ''' </summary>
        Private animalsField As AddExchHbMeasurement_Request_Animal()
        
        '''<remarks/>
        Public Property Animals() As AddExchHbMeasurement_Request_Animal()
            Get
                ' Returns the stored array itself. Animals.Length therefore gives the number of
                ' child elements that will be serialized; for example, 5 entries produce 5
                ' children under Animals.
                Return Me.animalsField
            End Get
            Set
                ' Stores the array as passed, Nothing included. Assigning Nothing drops the
                ' Animals element from the output altogether.
                Me.animalsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddExchImportData_Request
        Inherits Request
        
        ''' <summary>
        ''' Code naming the import profile for the binary payload in ImportData. It is stored and
        ''' serialized as plain text and is written before ImportData because it is declared first.
        ''' </summary>
        Private importProfileCodeField As String
        
        '''<remarks/>
        Public Property ImportProfileCode() As String
            Get
                ' Returns Nothing until assigned. With Nothing, the ImportProfileCode element is
                ' omitted, and the payload would then be sent without any profile code.
                Return Me.importProfileCodeField
            End Get
            Set
                ' Stores the profile code unchanged. No lookup or check here ties the code to the
                ' bytes set on ImportData, so the two can be set in either order.
                Me.importProfileCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw bytes of the import payload. The XmlElement attribute below makes XmlSerializer
        ''' write them as base64 text, which grows the size by a third: every 3 bytes become 4
        ''' characters, so 300,000 bytes become 400,000 characters in the message.
        ''' </summary>
        Private importDataField As Byte()
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property ImportData() As Byte()
            Get
                ' Returns the stored array without copying. For example, the bytes 1, 2, 3 appear
                ' in the XML as the text AQID, and a value of Nothing omits the element.
                Return Me.importDataField
            End Get
            Set
                ' Keeps a reference to the caller's array, so changing its bytes after assigning
                ' it but before the request is serialized changes what is sent. When
                ' deserializing, XmlSerializer decodes the base64 text into a new byte array and
                ' passes it to this setter.
                Me.importDataField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddExchMessage_Request
        Inherits Request
        
        ''' <summary>
        ''' Holds the base user object for the message. The property name pBaseUser is used as the
        ''' XML element name exactly as written, so renaming the property changes the wire format.
        ''' </summary>
        Private pBaseUserField As AddExchMessage_Request_BaseUser
        
        '''<remarks/>
        Public Property pBaseUser() As AddExchMessage_Request_BaseUser
            Get
                ' Returns the stored object reference. When it is Nothing, no pBaseUser element is
                ' written.
                Return Me.pBaseUserField
            End Get
            Set
                ' Stores the reference without a check. This property and pExchMessage can be set
                ' in any order, since serialization reads both only when the request is written.
                Me.pBaseUserField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Message payload object. It is serialized after pBaseUser because it is declared later in
        ''' the class, and a value of Nothing omits its element.
        ''' </summary>
        Private pExchMessageField As AddExchMessage_Request_ExchMessage
        
        '''<remarks/>
        Public Property pExchMessage() As AddExchMessage_Request_ExchMessage
            Get
                ' Returns the same AddExchMessage_Request_ExchMessage instance that was stored, so
                ' edits made through the returned reference change the request.
                Return Me.pExchMessageField
            End Get
            Set
                ' Replaces the message object. Assigning Nothing removes the pExchMessage element
                ' from the next serialization.
                Me.pExchMessageField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteBaseAnimalMovementGroupItem_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteBaseAnimalMovementGroup_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteBaseAnimal_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteBaseArticle_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteBaseDeliveryMoment_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteBasePackaging_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteBaseRelationAnimal_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteBaseRelationHerd_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteBaseRelation_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteExchTreatment_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteFdorArticleProductionType_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteFdorDeliveryMoment_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteFdorRelationArticle_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteSlinChain_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteSlinInvoice_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteSlinPaymethod_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class DeleteStadRelationArticle_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAddressType_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalBreed_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalClassification_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalGender_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalGroup_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalHaircolor_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalHealthProblem_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalHealthState_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalMovementType_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalProductionTarget_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalRemark_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalSlaughterColorGroup_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalSlaughterFat_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalSlaughterSeurop_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalSlaughterType_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseArticleContentType_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseArticleGroup_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseArticle_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseCountry_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseLanguage_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseMailAddressType_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseOrderState_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseOrder_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBasePackagingGroup_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBasePhoneType_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseRelationHerdType_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseRelationNumberType_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseRelation_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseUnit_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseUser_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchAnimalInfoOverview_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchAnimalInfo_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchCodelist_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchExportData_Request
        Inherits Request
        
        ''' <summary>
        ''' Export profile code, held as free text. Nothing omits the element and an empty string
        ''' writes an empty one, so the receiver sees the two cases differently.
        ''' </summary>
        Private exportProfileCodeField As String
        
        '''<remarks/>
        Public Property ExportProfileCode() As String
            Get
                ' ExportProfileCode is written first, ahead of DateTimeFrom and RecordIdFrom,
                ' following declaration order.
                Return Me.exportProfileCodeField
            End Get
            Set
                ' Stores the code. No check links it to the optional DateTimeFrom and RecordIdFrom
                ' values, so a request may carry either, both or neither of them.
                Me.exportProfileCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional start moment, Nothing when unset. A plain Date always has a value, whereas
        ''' Nullable lets the request express "no date" separately from any real date.
        ''' </summary>
        Private dateTimeFromField As Nullable(Of Date)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DateTimeFrom() As Nullable(Of Date)
            Get
                ' IsNullable:=true above makes XmlSerializer write an empty element marked
                ' xsi:nil="true" when this returns Nothing, instead of leaving the element out. As
                ' a result, a DateTimeFrom element is present in every serialized request.
                Return Me.dateTimeFromField
            End Get
            Set
                ' Assigns the nullable value. A date that is set is written as xs:dateTime text
                ' whose zone suffix depends on its Kind: Z for Utc, a local offset for Local, and
                ' none for Unspecified. When reading, a nil element is stored here as Nothing.
                Me.dateTimeFromField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional starting record id. Nullable(Of Long) covers the full 64-bit range, and Nothing
        ''' stands for "no id", which is not the same as 0.
        ''' </summary>
        Private recordIdFromField As Nullable(Of Long)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RecordIdFrom() As Nullable(Of Long)
            Get
                ' As with DateTimeFrom, Nothing is written as a RecordIdFrom element marked
                ' xsi:nil="true" rather than omitted. A value such as 1500 is written as the
                ' digits 1500.
                Return Me.recordIdFromField
            End Get
            Set
                ' Stores the value. RecordIdFrom and DateTimeFrom are independent, so a caller may
                ' set one, both or neither, and each one left unset still appears as a nil
                ' element.
                Me.recordIdFromField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchHbMeasurement_Request
        Inherits Request
        
        ''' <summary>
        ''' Array of GetExchHbMeasurement_Request_Relation items, written as a Relations wrapper
        ''' with one child per item. Nothing omits the wrapper, while an empty array writes it with
        ''' no children.
        ''' </summary>
        Private relationsField As GetExchHbMeasurement_Request_Relation()
        
        '''<remarks/>
        Public Property Relations() As GetExchHbMeasurement_Request_Relation()
            Get
                ' Returns the stored array reference, so changing an item through it changes this
                ' request before it is serialized.
                Return Me.relationsField
            End Get
            Set
                ' Stores the caller's array as it is, so the array stays shared with the caller
                ' after the assignment.
                Me.relationsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchImportData_Request
        Inherits Request
        
        ''' <summary>
        ''' Uses the same Relations wire layout as GetExchHbMeasurement_Request, but the items are
        ''' of type GetExchImportData_Request_Relation. Because the item types differ, arrays cannot
        ''' be passed from one request to the other without converting each item.
        ''' </summary>
        Private relationsField As GetExchImportData_Request_Relation()
        
        '''<remarks/>
        Public Property Relations() As GetExchImportData_Request_Relation()
            Get
                ' Returns Nothing until assigned, so test for Nothing before indexing; reading
                ' Relations(0) on Nothing throws NullReferenceException.
                Return Me.relationsField
            End Get
            Set
                ' Replaces the whole array. Assigning a zero-length array, such as New
                ' GetExchImportData_Request_Relation() {}, sends an empty Relations element, which
                ' differs from Nothing, which sends no element at all.
                Me.relationsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchMessageType_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchMessage_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchRelationStamp_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchRelationTemplate_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchTreatment_Request
        Inherits Request
        
        ''' <summary>
        ''' Third Relations array in this namespace, typed GetExchTreatment_Request_Relation. It is
        ''' serialized the same way, with one child element per array entry in index order.
        ''' </summary>
        Private relationsField As GetExchTreatment_Request_Relation()
        
        '''<remarks/>
        Public Property Relations() As GetExchTreatment_Request_Relation()
            Get
                ' Returns the live field rather than a copy, so an item replaced in the returned
                ' array is what gets serialized.
                Return Me.relationsField
            End Get
            Set
                ' Stores the array without copying. An array with 2 entries yields 2 child
                ' elements under Relations, and Nothing yields no Relations element.
                Me.relationsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetSlhsOrder_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetSlinInvoiceState_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetStadRelationWeeksheetPartAnimalLoss_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class IsAvailable_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseAnimalMovementGroupItem_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseAnimalMovementGroup_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseAnimal_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseArticle_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseDeliveryMoment_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBasePackaging_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseRelationAnimal_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseRelationHerd_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseRelation_Request
        Inherits Request
        
        ''' <summary>
        ''' Single relation object. pRelation is used as the element name exactly as written, and a
        ''' value of Nothing omits the element.
        ''' </summary>
        Private pRelationField As SaveBaseRelation_Request_Relation
        
        '''<remarks/>
        Public Property pRelation() As SaveBaseRelation_Request_Relation
            Get
                ' Returns the stored instance, so edits made to it after it is assigned are
                ' serialized with the request.
                Return Me.pRelationField
            End Get
            Set
                ' Stores the reference. If the same object is placed in two requests, it is shared
                ' between them.
                Me.pRelationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveExchTreatment_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveFdorArticleProductionType_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveFdorDeliveryMoment_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveFdorRelationArticle_Request
        Inherits Request
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SessionClose_Request
        Inherits Request
        
        ''' <summary>
        ''' Session id held as an Integer, so it is always serialized, with 0 when never set. Its
        ''' range is that of Int32, from -2,147,483,648 to 2,147,483,647.
        ''' </summary>
        Private pSessionIdField As Integer
        
        '''<remarks/>
        Public Property pSessionId() As Integer
            Get
                ' Returns the stored number. For example, XmlSerializer writes the value 42 as a
                ' pSessionId element containing the text 42.
                Return Me.pSessionIdField
            End Get
            Set
                ' Accepts any Integer without a check. When deserializing, a missing element
                ' leaves the field at 0, so a 0 cannot be told apart from an absent id.
                Me.pSessionIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SessionRecovery_Request
        Inherits Request
    End Class
    
End Namespace
