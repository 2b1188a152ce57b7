' Holds the replies of the portal web service as plain XML-serializable data classes. A Response
' base class carries the request id, paired state, code, message and exception fields, and
' per-operation subclasses add returned ids, dates or arrays of row objects. Small standalone row
' classes hold lookup entries, each an id, a code and a description, plus per-receiver results.
' Every property is a pass-through to its own private field, with no checks, conversion or side
' effects, so nothing depends on the order of calls and unset fields keep their .NET defaults.
' XmlSerializer fills these objects through the public properties, and the XmlInclude list on
' Response lets it map an element declared as Response to the concrete subclass named in the XML.
Option Strict Off
Option Explicit On

Namespace ref.nl.dalnora.portal
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalHaircolor_Response_AnimalHaircolor
        
        ''' <summary>
        ''' Numeric key of a hair-colour row. As a plain Integer it holds 0 when the reply leaves
        ''' the element out, so this field alone cannot tell a missing key from a real 0.
        ''' </summary>
        Private pAnimalHaircolorIdField As Integer
        
        ''' <summary>
        ''' Code text of the row. It stays Nothing when the element is absent, so callers that
        ''' compare, trim or format it need a Nothing check first.
        ''' </summary>
        Private pCodeField As String
        
        ''' <summary>
        ''' Description text paired with the code. No length, case or content rule is applied to it
        ''' anywhere in this class.
        ''' </summary>
        Private pDescriptionField As String
        
        '''<remarks/>
        Public Property pAnimalHaircolorId() As Integer
            Get
                ' Returns the stored key unchanged. XmlSerializer reads public properties like
                ' this one, not the private field, when it writes the object out.
                Return Me.pAnimalHaircolorIdField
            End Get
            Set
                ' Accepts any Integer, including 0 and negatives. During deserialization
                ' XmlSerializer calls this setter with the parsed element value.
                Me.pAnimalHaircolorIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pCode() As String
            Get
                ' Hands back the same String reference that was stored. Strings are immutable, so
                ' sharing it cannot change this object.
                Return Me.pCodeField
            End Get
            Set
                ' Stores Nothing as readily as text. An empty element reads back as an empty
                ' string and a missing one leaves Nothing, so callers may meet either.
                Me.pCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDescription() As String
            Get
                ' A plain pass-through getter. The DebuggerStepThrough attribute on the class
                ' makes the debugger step over it.
                Return Me.pDescriptionField
            End Get
            Set
                ' Replacing the description raises no notification, so nothing else learns that
                ' the value changed.
                Me.pDescriptionField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalGroup_Response_AnimalGroup
        
        ''' <summary>
        ''' Key of an animal-group row. The same rule applies as for the other lookup keys: a
        ''' missing element leaves 0.
        ''' </summary>
        Private pAnimalGroupIdField As Integer
        
        ''' <summary>
        ''' This class has the same id, code and description shape as the other lookup rows but
        ''' shares no base type or interface with them. Code that handles them alike needs per-type
        ''' branches or reflection.
        ''' </summary>
        Private pCodeField As String
        
        ''' <summary>
        ''' Description text of the group row, kept exactly as received.
        ''' </summary>
        Private pDescriptionField As String
        
        '''<remarks/>
        Public Property pAnimalGroupId() As Integer
            Get
                ' Returns the stored group key with no lookup or range check.
                Return Me.pAnimalGroupIdField
            End Get
            Set
                ' Keeps whatever key is assigned. The class never checks that it matches a known
                ' group.
                Me.pAnimalGroupIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                ' Replacing the code leaves pAnimalGroupId and pDescription untouched, because the
                ' three fields are independent.
                Me.pCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set
                ' Because the class is marked Serializable, binary serialization copies this
                ' private field directly instead of going through the property.
                Me.pDescriptionField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalGender_Response_AnimalGender
        
        ''' <summary>
        ''' Key of an animal-gender row. A value of 0 covers both "sent as 0" and "not sent".
        ''' </summary>
        Private pAnimalGenderIdField As Integer
        
        ''' <summary>
        ''' Code of the gender row; Nothing when absent.
        ''' </summary>
        Private pCodeField As String
        
        ''' <summary>
        ''' Description of the gender row, with no rule on its content.
        ''' </summary>
        Private pDescriptionField As String
        
        '''<remarks/>
        Public Property pAnimalGenderId() As Integer
            Get
                ' Returns the key as stored.
                Return Me.pAnimalGenderIdField
            End Get
            Set
                ' Stores the key without checking it against any list of genders.
                Me.pAnimalGenderIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                ' Stores the code text exactly as given, with no trimming or case folding, so
                ' comparisons elsewhere see what the service sent.
                Me.pCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set
                Me.pDescriptionField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalClassification_Response_Classification
        
        ''' <summary>
        ''' Key of a classification row. Unlike the other lookup rows, its property name carries a
        ''' Base prefix, so the XML element is pBaseAnimalClassificationId and generic handling must
        ''' use that name.
        ''' </summary>
        Private pBaseAnimalClassificationIdField As Integer
        
        ''' <summary>
        ''' Code text of the classification row; Nothing when absent.
        ''' </summary>
        Private pCodeField As String
        
        ''' <summary>
        ''' Description text of the classification row.
        ''' </summary>
        Private pDescriptionField As String
        
        '''<remarks/>
        Public Property pBaseAnimalClassificationId() As Integer
            Get
                ' Returns the stored classification key.
                Return Me.pBaseAnimalClassificationIdField
            End Get
            Set
                ' No XmlElement attribute pins the element name, so renaming this property would
                ' change the element name XmlSerializer reads and writes and break the exchange
                ' with the service.
                Me.pBaseAnimalClassificationIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                Me.pCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set
                Me.pDescriptionField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalBreed_Response_AnimalBreed
        
        ''' <summary>
        ''' Key of a breed row; 0 when the element is missing.
        ''' </summary>
        Private pAnimalBreedIdField As Integer
        
        ''' <summary>
        ''' Code of the breed row.
        ''' </summary>
        Private pCodeField As String
        
        ''' <summary>
        ''' Description of the breed row.
        ''' </summary>
        Private pDescriptionField As String
        
        '''<remarks/>
        Public Property pAnimalBreedId() As Integer
            Get
                ' Returns the stored breed key unchanged.
                Return Me.pAnimalBreedIdField
            End Get
            Set
                ' Stores the breed key without validation.
                Me.pAnimalBreedIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                Me.pCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set
                Me.pDescriptionField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAddressType_Response_AddressType
        
        ''' <summary>
        ''' Key of an address-type row; 0 when not sent.
        ''' </summary>
        Private pAddressTypeIdField As Integer
        
        ''' <summary>
        ''' Code of the address type; Nothing when absent.
        ''' </summary>
        Private pCodeField As String
        
        ''' <summary>
        ''' Description of the address type.
        ''' </summary>
        Private pDescriptionField As String
        
        '''<remarks/>
        Public Property pAddressTypeId() As Integer
            Get
                ' Returns the stored address-type key.
                Return Me.pAddressTypeIdField
            End Get
            Set
                ' Stores any Integer as the address-type key.
                Me.pAddressTypeIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                Me.pCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set
                Me.pDescriptionField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddExchAnimalInfo_Response_Receiver
        
        ''' <summary>
        ''' Address this receiver entry reports on. It is held as plain text with no format check.
        ''' </summary>
        Private emailField As String
        
        ''' <summary>
        ''' Outcome for this one receiver. The class does not inherit Response, so this is its own
        ''' field, and it holds the enum's zero value when the element is absent.
        ''' </summary>
        Private stateField As EResponseState
        
        ''' <summary>
        ''' Error code text for this receiver; Nothing when the service sends none.
        ''' </summary>
        Private errorCodeField As String
        
        ''' <summary>
        ''' Error description text, kept apart from ErrorCode. Neither is derived from the other, so
        ''' either may be filled without the other.
        ''' </summary>
        Private errorDescriptionField As String
        
        '''<remarks/>
        Public Property Email() As String
            Get
                ' Returns the stored address as is.
                Return Me.emailField
            End Get
            Set
                Me.emailField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property State() As EResponseState
            Get
                ' Returns the per-receiver state, so callers read one outcome per entry rather
                ' than one for the whole reply.
                Return Me.stateField
            End Get
            Set
                ' Stores the state. Any value of the enum type is accepted, with no range check.
                Me.stateField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorCode() As String
            Get
                Return Me.errorCodeField
            End Get
            Set
                ' Stores the error code without relating it to State; a failed State with a
                ' Nothing code is possible.
                Me.errorCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorDescription() As String
            Get
                Return Me.errorDescriptionField
            End Get
            Set
                ' Stores the description text as given.
                Me.errorDescriptionField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddExchMessage_Response_ExchMessageReceiver
        
        ''' <summary>
        ''' Relation key of a message receiver; 0 when the element is missing.
        ''' </summary>
        Private pBaseRelationIdField As Integer
        
        ''' <summary>
        ''' Mail flag. A Boolean defaults to False, so an absent element reads the same as a
        ''' reported False.
        ''' </summary>
        Private pMailOkField As Boolean
        
        '''<remarks/>
        Public Property pBaseRelationId() As Integer
            Get
                ' Returns the stored relation key.
                Return Me.pBaseRelationIdField
            End Get
            Set
                Me.pBaseRelationIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pMailOk() As Boolean
            Get
                ' Returns the mail flag. When it is False, this property alone cannot show whether
                ' the service sent False or nothing at all.
                Return Me.pMailOkField
            End Get
            Set
                ' Stores the flag; no other field changes with it.
                Me.pMailOkField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveSlinChain_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveFdorRelationArticle_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveFdorDeliveryMoment_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveFdorArticleProductionType_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveExchTreatment_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBaseRelationHerd_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBaseRelationAnimal_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBaseRelation_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBasePackaging_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBaseDeliveryMoment_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBaseArticle_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBaseAnimalMovementGroupItem_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBaseAnimalMovementGroup_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBaseAnimal_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(IsAvailable_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetStadRelationWeeksheetPartAnimalLoss_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSlinInvoiceState_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSlhsOrder_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchTreatment_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchRelationTemplate_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchRelationStamp_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchMessageType_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchMessage_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchExportData_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchImportData_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchHbMeasurement_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchCodelist_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchAnimalInfoOverview_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchAnimalInfo_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseRelation_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseUser_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseUnit_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseRelationNumberType_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseRelationHerdType_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBasePhoneType_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBasePackagingGroup_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseOrderState_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseOrder_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseMailAddressType_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseLanguage_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseCountry_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseArticleGroup_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseArticleContentType_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseArticle_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalSlaughterType_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalSlaughterSeurop_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalSlaughterFat_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalSlaughterColorGroup_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalRemark_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalProductionTarget_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalMovementType_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalHealthState_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalHealthProblem_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalHaircolor_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalGroup_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalGender_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalClassification_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalBreed_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAddressType_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteStadRelationArticle_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteSlinPaymethod_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteSlinInvoice_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteSlinChain_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteFdorRelationArticle_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteFdorDeliveryMoment_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteFdorArticleProductionType_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteExchTreatment_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBaseRelationHerd_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBaseRelationAnimal_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBaseRelation_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBasePackaging_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBaseDeliveryMoment_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBaseArticle_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBaseAnimalMovementGroupItem_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBaseAnimalMovementGroup_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBaseAnimal_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddExchImportData_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddExchHbMeasurement_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddExchAnimalInfo_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddExchMessage_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddBaseUserRelation_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddBaseUser_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SessionRecovery_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SessionClose_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SessionOpen_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExecuteMultiple_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateFdorOrderState_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveStadSchedule_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveStadRelationArticle_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveSlhsProduct_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveSlinPayMethod_Response)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveSlinInvoice_Response))>  _
    Public Class Response
        
        ''' <summary>
        ''' Request identifier text of the reply. Nothing in this class creates it or checks it
        ''' against a request. The XmlInclude list on this class lets XmlSerializer choose a
        ''' subclass from xsi:type when a member is declared as Response. A new subclass missing
        ''' from that list fails with an InvalidOperationException when serialized through such a
        ''' member.
        ''' </summary>
        Private requestIdField As String
        
        ''' <summary>
        ''' One of two status fields. pState and State are stored separately and no code copies one
        ''' into the other, so a reply may fill either, both or neither.
        ''' </summary>
        Private pStateField As EResponseState
        
        ''' <summary>
        ''' Second status field. When absent it holds the enum's zero value, which reads like a real
        ''' state.
        ''' </summary>
        Private stateField As EResponseState
        
        ''' <summary>
        ''' Code text paired with Code below; the two fields are independent.
        ''' </summary>
        Private pCodeField As String
        
        ''' <summary>
        ''' Second code field, filled only if the reply carries a Code element.
        ''' </summary>
        Private codeField As String
        
        ''' <summary>
        ''' One of two message texts (pMessage and Message), stored independently.
        ''' </summary>
        Private pMessageField As String
        
        ''' <summary>
        ''' Second message text; Nothing when absent.
        ''' </summary>
        Private messageField As String
        
        ''' <summary>
        ''' Exception details held as a String. Storing text here throws nothing, so callers must
        ''' inspect it themselves.
        ''' </summary>
        Private pExceptionField As String
        
        ''' <summary>
        ''' Second exception text field, independent of pException.
        ''' </summary>
        Private exceptionField As String
        
        '''<remarks/>
        Public Property RequestId() As String
            Get
                ' Returns the request id exactly as stored.
                Return Me.requestIdField
            End Get
            Set
                Me.requestIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pState() As EResponseState
            Get
                ' Returns only pStateField and never falls back to State when this one is unset.
                Return Me.pStateField
            End Get
            Set
                ' Changes pState alone; State keeps its previous value.
                Me.pStateField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property State() As EResponseState
            Get
                ' Returns State as stored, with no merging with pState.
                Return Me.stateField
            End Get
            Set
                ' Changes State alone; pState is left untouched.
                Me.stateField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                ' Stores pCode without touching Code.
                Me.pCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                ' Stores Code without touching pCode.
                Me.codeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pMessage() As String
            Get
                Return Me.pMessageField
            End Get
            Set
                ' Stores pMessage; Message is unaffected.
                Me.pMessageField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                ' Stores Message; pMessage is unaffected.
                Me.messageField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pException() As String
            Get
                ' Returns the stored pException text, or Nothing.
                Return Me.pExceptionField
            End Get
            Set
                Me.pExceptionField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Exception() As String
            Get
                ' Although named Exception, this property returns text, not an exception object.
                Return Me.exceptionField
            End Get
            Set
                ' Stores the text. Assigning it has no effect on control flow.
                Me.exceptionField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveSlinChain_Response
        Inherits Response
        
        ''' <summary>
        ''' Key returned for the saved chain; 0 when the element is missing.
        ''' </summary>
        Private pSlinChainIdField As Integer
        
        '''<remarks/>
        Public Property pSlinChainId() As Integer
            Get
                ' Returns the stored chain key.
                Return Me.pSlinChainIdField
            End Get
            Set
                ' Stores the chain key with no check.
                Me.pSlinChainIdField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveFdorRelationArticle_Response
        Inherits Response
        
        ''' <summary>
        ''' Key returned for the saved relation-article; 0 when absent.
        ''' </summary>
        Private pFdorRelationArticleIdField As Integer
        
        '''<remarks/>
        Public Property pFdorRelationArticleId() As Integer
            Get
                ' Returns the stored relation-article key.
                Return Me.pFdorRelationArticleIdField
            End Get
            Set
                ' Stores the relation-article key.
                Me.pFdorRelationArticleIdField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveFdorDeliveryMoment_Response
        Inherits Response
        
        ''' <summary>
        ''' Nullable key. Because IsNullable is true, Nothing is written as an element marked
        ''' xsi:nil="true", and such an element reads back as Nothing. For example,
        ''' &lt;pBaseDeliveryMomentId xsi:nil="true"/&gt; gives HasValue False, while
        ''' &lt;pBaseDeliveryMomentId&gt;42&lt;/pBaseDeliveryMomentId&gt; gives Value 42.
        ''' </summary>
        Private pBaseDeliveryMomentIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Plain Integer companion key. Unlike the nullable one above, it cannot signal absence and
        ''' reads 0 instead.
        ''' </summary>
        Private pFdorDeliveryMomentIdField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseDeliveryMomentId() As System.Nullable(Of Integer)
            Get
                ' Reading .Value on the result when HasValue is False throws
                ' InvalidOperationException, so test HasValue or use GetValueOrDefault.
                Return Me.pBaseDeliveryMomentIdField
            End Get
            Set
                ' Accepts Nothing or a number; both survive a round trip through the XML.
                Me.pBaseDeliveryMomentIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pFdorDeliveryMomentId() As Integer
            Get
                ' Returns the stored delivery-moment key.
                Return Me.pFdorDeliveryMomentIdField
            End Get
            Set
                ' Stores the delivery-moment key with no check.
                Me.pFdorDeliveryMomentIdField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveFdorArticleProductionType_Response
        Inherits Response
        
        ''' <summary>
        ''' Key returned for the saved article production type; 0 when absent.
        ''' </summary>
        Private pFdorArticleProductionTypeIdField As Integer
        
        '''<remarks/>
        Public Property pFdorArticleProductionTypeId() As Integer
            Get
                ' Returns the stored production-type key.
                Return Me.pFdorArticleProductionTypeIdField
            End Get
            Set
                ' Stores the production-type key.
                Me.pFdorArticleProductionTypeIdField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveExchTreatment_Response
        Inherits Response
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseRelationHerd_Response
        Inherits Response
        
        ''' <summary>
        ''' Nullable herd key under the same nil rule. An element holding 7 gives HasValue True and
        ''' Value 7; a nil element gives Nothing.
        ''' </summary>
        Private pBaseRelationHerdIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Integer herd key, independent of the nullable one; the class does not keep the two
        ''' equal.
        ''' </summary>
        Private pRelationHerdIdField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseRelationHerdId() As System.Nullable(Of Integer)
            Get
                ' Returns the nullable herd key; callers must handle Nothing.
                Return Me.pBaseRelationHerdIdField
            End Get
            Set
                ' Stores the nullable herd key.
                Me.pBaseRelationHerdIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pRelationHerdId() As Integer
            Get
                ' Returns the plain herd key.
                Return Me.pRelationHerdIdField
            End Get
            Set
                ' Stores the plain herd key.
                Me.pRelationHerdIdField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseRelationAnimal_Response
        Inherits Response
        
        ''' <summary>
        ''' Nullable relation-animal key. Nothing is serialized as a nil element, not omitted.
        ''' </summary>
        Private pBaseRelationAnimalIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Plain relation-animal key; 0 when missing.
        ''' </summary>
        Private pRelationAnimalIdField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseRelationAnimalId() As System.Nullable(Of Integer)
            Get
                ' Returns the nullable relation-animal key.
                Return Me.pBaseRelationAnimalIdField
            End Get
            Set
                Me.pBaseRelationAnimalIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pRelationAnimalId() As Integer
            Get
                ' Returns the plain relation-animal key.
                Return Me.pRelationAnimalIdField
            End Get
            Set
                Me.pRelationAnimalIdField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseRelation_Response
        Inherits Response
        
        ''' <summary>
        ''' Nullable relation key, following the same nil handling as the other Base-prefixed keys.
        ''' </summary>
        Private pBaseRelationIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Plain relation key, set separately from pBaseRelationId.
        ''' </summary>
        Private pRelationIdField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseRelationId() As System.Nullable(Of Integer)
            Get
                ' Returns the nullable relation key; check HasValue before using Value.
                Return Me.pBaseRelationIdField
            End Get
            Set
                Me.pBaseRelationIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pRelationId() As Integer
            Get
                ' Returns the plain relation key.
                Return Me.pRelationIdField
            End Get
            Set
                Me.pRelationIdField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBasePackaging_Response
        Inherits Response
        
        ''' <summary>
        ''' Key returned for the saved packaging; 0 when absent.
        ''' </summary>
        Private pBasePackagingIdField As Integer
        
        '''<remarks/>
        Public Property pBasePackagingId() As Integer
            Get
                ' Returns the stored packaging key.
                Return Me.pBasePackagingIdField
            End Get
            Set
                Me.pBasePackagingIdField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseDeliveryMoment_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds a General_Identifier object rather than an Integer, unlike its sibling replies. It
        ''' is Nothing until set or when the element is absent.
        ''' </summary>
        Private pBaseDeliveryMomentIdField As General_Identifier
        
        '''<remarks/>
        Public Property pBaseDeliveryMomentId() As General_Identifier
            Get
                ' Returns the same object reference, so changes made through it show in this
                ' response.
                Return Me.pBaseDeliveryMomentIdField
            End Get
            Set
                ' Stores the reference without copying it.
                Me.pBaseDeliveryMomentIdField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseArticle_Response
        Inherits Response
        
        ''' <summary>
        ''' Key returned for the saved article; 0 when absent.
        ''' </summary>
        Private pBaseArticleIdField As Integer
        
        '''<remarks/>
        Public Property pBaseArticleId() As Integer
            Get
                ' Returns the stored article key.
                Return Me.pBaseArticleIdField
            End Get
            Set
                Me.pBaseArticleIdField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseAnimalMovementGroupItem_Response
        Inherits Response
        
        ''' <summary>
        ''' Nullable movement-group-item key. A nil element reads back as Nothing.
        ''' </summary>
        Private pBaseAnimalMovementGroupItemIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Plain movement-group-item key; 0 when missing.
        ''' </summary>
        Private pAnimalMovementGroupItemIdField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseAnimalMovementGroupItemId() As System.Nullable(Of Integer)
            Get
                ' Returns the nullable item key.
                Return Me.pBaseAnimalMovementGroupItemIdField
            End Get
            Set
                Me.pBaseAnimalMovementGroupItemIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pAnimalMovementGroupItemId() As Integer
            Get
                ' Returns the plain item key.
                Return Me.pAnimalMovementGroupItemIdField
            End Get
            Set
                Me.pAnimalMovementGroupItemIdField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseAnimalMovementGroup_Response
        Inherits Response
        
        ''' <summary>
        ''' Nullable movement-group key under the same nil rule.
        ''' </summary>
        Private pBaseAnimalMovementGroupIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Plain movement-group key, independent of the nullable one.
        ''' </summary>
        Private pAnimalMovementGroupIdField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseAnimalMovementGroupId() As System.Nullable(Of Integer)
            Get
                ' Returns the nullable group key; callers must handle Nothing.
                Return Me.pBaseAnimalMovementGroupIdField
            End Get
            Set
                Me.pBaseAnimalMovementGroupIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pAnimalMovementGroupId() As Integer
            Get
                ' Returns the plain group key.
                Return Me.pAnimalMovementGroupIdField
            End Get
            Set
                Me.pAnimalMovementGroupIdField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveBaseAnimal_Response
        Inherits Response
        
        ''' <summary>
        ''' Nullable animal key. Nothing round-trips as xsi:nil, and a number round-trips as its
        ''' value.
        ''' </summary>
        Private pBaseAnimalIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Plain animal key; 0 when the element is absent.
        ''' </summary>
        Private pAnimalIdField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseAnimalId() As System.Nullable(Of Integer)
            Get
                ' Returns the nullable animal key.
                Return Me.pBaseAnimalIdField
            End Get
            Set
                Me.pBaseAnimalIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pAnimalId() As Integer
            Get
                ' Returns the plain animal key.
                Return Me.pAnimalIdField
            End Get
            Set
                Me.pAnimalIdField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class IsAvailable_Response
        Inherits Response
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetStadRelationWeeksheetPartAnimalLoss_Response
        Inherits Response
        
        ''' <summary>
        ''' When the element is absent, this Date stays Date.MinValue (midnight, 1 January of year
        ''' 1), which callers should not take for a real value.
        ''' </summary>
        Private pUntilDateTimeField As Date
        
        ''' <summary>
        ''' Array of loss rows. It stays Nothing when the wrapper element is missing and becomes an
        ''' empty array when the wrapper is present with no items, so check for Nothing before
        ''' looping.
        ''' </summary>
        Private pRelationWeeksheetPartAnimalLossField() As GetStadRelationWeeksheetPartAnimalLoss_Response_RelationWeeksheetPartAnimalLoss
        
        '''<remarks/>
        Public Property pUntilDateTime() As Date
            Get
                ' Returns the stored Date. Date is a value type, so the caller gets a copy.
                Return Me.pUntilDateTimeField
            End Get
            Set
                ' Stores the Date as given, with its Kind unchanged.
                Me.pUntilDateTimeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pRelationWeeksheetPartAnimalLoss() As GetStadRelationWeeksheetPartAnimalLoss_Response_RelationWeeksheetPartAnimalLoss()
            Get
                ' Returns the array itself, not a copy, so element changes made by a caller alter
                ' this response.
                Return Me.pRelationWeeksheetPartAnimalLossField
            End Get
            Set
                ' Stores the caller's array reference, so later changes to that array show here.
                Me.pRelationWeeksheetPartAnimalLossField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetSlinInvoiceState_Response
        Inherits Response
        
        ''' <summary>
        ''' Array of invoice-state rows, following the same Nothing-versus-empty rule as other array
        ''' members.
        ''' </summary>
        Private pSlinInvoiceStatesField() As GetSlinInvoiceState_Response_SlinInvoiceState
        
        '''<remarks/>
        Public Property pSlinInvoiceStates() As GetSlinInvoiceState_Response_SlinInvoiceState()
            Get
                ' Returns the live array held by this object, not a copy.
                Return Me.pSlinInvoiceStatesField
            End Get
            Set
                ' Stores the array reference as given; Nothing is accepted.
                Me.pSlinInvoiceStatesField = Value
            End Set
        End Property
    End Class
    
End Namespace
