' Defines plain data classes that a SOAP client hands to XmlSerializer to build request bodies for
' a web service in the namespace named on each type. Each class keeps private backing fields
' behind public properties with no logic, so class and property names become the XML type and
' element names on the wire. Some classes nest: a message carries arrays of receivers and
' attachments, a schedule carries articles that carry daily usages, and a product carries
' General_Identifier values. Callers create the objects, fill them in any order and pass the outer
' object to the serializer.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal
    
    ''' <summary>
    ''' The XmlType namespace places this class, and every other class here, in one schema
    ''' namespace, and with no TypeName given the class name itself is the XML type name. Renaming a
    ''' class or property therefore changes what the service receives. DesignerCategory("code")
    ''' keeps Visual Studio from opening the class in a component designer, and DebuggerStepThrough
    ''' makes the debugger step over these trivial accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddExchMessage_Request_ExchMessageAttachment
        
        ''' <summary>
        ''' One file attached to a message. A String property without IsNullable is left out of the
        ''' XML when Nothing, so a missing file name produces no pFilename element at all.
        ''' </summary>
        Private pFilenameField As String
        
        ''' <summary>
        ''' Written as base64 text because of the base64Binary DataType on the property, so every
        ''' three bytes become four characters: a 3000-byte file yields a 4000-character element. An
        ''' empty array writes an empty element, while Nothing omits the element.
        ''' </summary>
        Private pFilecontentField() As Byte
        
        ''' <summary>
        ''' With IsNullable set on the property, Nothing is not dropped: the element is still
        ''' written, carrying xsi:nil="true".
        ''' </summary>
        Private pExchRelationStampIdField As System.Nullable(Of Integer)
        
        '''<remarks/>
        Public Property pFilename() As String
            Get
                ' Getter and setter pass values straight through with no checks; XmlSerializer
                ' reads and writes through these public properties, not through the private
                ' fields.
                Return Me.pFilenameField
            End Get
            Set
                Me.pFilenameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property pFilecontent() As Byte()
            Get
                ' Returns the stored array reference itself, so a caller that edits the returned
                ' array also changes the content this object will serialize.
                Return Me.pFilecontentField
            End Get
            Set
                ' Stores the caller's array reference without copying it; later edits to that
                ' array by the caller still show up when the object is serialized.
                Me.pFilecontentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pExchRelationStampId() As System.Nullable(Of Integer)
            Get
                Return Me.pExchRelationStampIdField
            End Get
            Set
                Me.pExchRelationStampIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddExchMessage_Request_ExchMessageReceiver
        
        ''' <summary>
        ''' One entry in a message's receiver array. Both nullable members are always written, as
        ''' xsi:nil when Nothing, whereas a Nothing name or email is simply left out.
        ''' </summary>
        Private pBaseRelationIdField As System.Nullable(Of Integer)
        
        Private pNameField As String
        
        Private pEmailField As String
        
        ''' <summary>
        ''' Nullable(Of T) only accepts structures, so the recipient type is a value type; leaving
        ''' it Nothing sends a nil element rather than that type's default value.
        ''' </summary>
        Private pRecipientTypeField As System.Nullable(Of AddExchMessage_Request_ExchRecipientType)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseRelationId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseRelationIdField
            End Get
            Set
                ' A plain pass-through; whether an id of 0 or a negative number is meaningful is
                ' not checked here.
                Me.pBaseRelationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pName() As String
            Get
                Return Me.pNameField
            End Get
            Set
                Me.pNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pEmail() As String
            Get
                Return Me.pEmailField
            End Get
            Set
                ' No format check is made on the address; any string, including an empty one, goes
                ' out as element text.
                Me.pEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRecipientType() As System.Nullable(Of AddExchMessage_Request_ExchRecipientType)
            Get
                Return Me.pRecipientTypeField
            End Get
            Set
                Me.pRecipientTypeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddExchMessage_Request_ExchMessage
        
        ''' <summary>
        ''' Serialized as a wrapper element named pExchMessageReceivers holding one child per entry,
        ''' each named after the item type AddExchMessage_Request_ExchMessageReceiver. Nothing omits
        ''' the wrapper entirely, while an empty array writes the wrapper with no children.
        ''' </summary>
        Private pExchMessageReceiversField() As AddExchMessage_Request_ExchMessageReceiver
        
        ''' <summary>
        ''' Sender name, email, subject and body are plain strings with no length or format rules
        ''' here; each one that is Nothing is left out of the XML.
        ''' </summary>
        Private pSenderNameField As String
        
        Private pSenderEmailField As String
        
        Private pSubjectField As String
        
        ''' <summary>
        ''' Any markup in the body is escaped by XmlSerializer when written, so characters such as
        ''' &lt; arrive as text, not as XML structure.
        ''' </summary>
        Private pMessageField As String
        
        ''' <summary>
        ''' Nullable ids here are always written, as xsi:nil when Nothing, so the element order of
        ''' the request stays the same whichever values are set.
        ''' </summary>
        Private pBaseLanguageIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' A numeric type id and the coded type below travel side by side; nothing in this class
        ''' requires exactly one of them, so both, either or neither can be sent.
        ''' </summary>
        Private pExchMessageTypeIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Nullable(Of T) again limits the element type to a structure; Nothing is sent as a nil
        ''' element rather than as a default member of that type.
        ''' </summary>
        Private pExchMessageTypeBrightCodeField As System.Nullable(Of AddExchMessage_Request_ExchMessageType)
        
        Private pExchRelationTemplateIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Same wrapper rule as the receivers array, and each attachment's content inside it is
        ''' base64 text, so the request grows by roughly a third over the raw file sizes.
        ''' </summary>
        Private pExchMessageAttachmentsField() As AddExchMessage_Request_ExchMessageAttachment
        
        '''<remarks/>
        Public Property pExchMessageReceivers() As AddExchMessage_Request_ExchMessageReceiver()
            Get
                ' Returns the live array; adding receivers means assigning a new, larger array,
                ' since .NET arrays cannot grow in place.
                Return Me.pExchMessageReceiversField
            End Get
            Set
                Me.pExchMessageReceiversField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSenderName() As String
            Get
                Return Me.pSenderNameField
            End Get
            Set
                Me.pSenderNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSenderEmail() As String
            Get
                Return Me.pSenderEmailField
            End Get
            Set
                Me.pSenderEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSubject() As String
            Get
                Return Me.pSubjectField
            End Get
            Set
                Me.pSubjectField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pMessage() As String
            Get
                Return Me.pMessageField
            End Get
            Set
                Me.pMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseLanguageId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseLanguageIdField
            End Get
            Set
                Me.pBaseLanguageIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pExchMessageTypeId() As System.Nullable(Of Integer)
            Get
                Return Me.pExchMessageTypeIdField
            End Get
            Set
                Me.pExchMessageTypeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pExchMessageTypeBrightCode() As System.Nullable(Of AddExchMessage_Request_ExchMessageType)
            Get
                Return Me.pExchMessageTypeBrightCodeField
            End Get
            Set
                Me.pExchMessageTypeBrightCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pExchRelationTemplateId() As System.Nullable(Of Integer)
            Get
                Return Me.pExchRelationTemplateIdField
            End Get
            Set
                Me.pExchRelationTemplateIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pExchMessageAttachments() As AddExchMessage_Request_ExchMessageAttachment()
            Get
                Return Me.pExchMessageAttachmentsField
            End Get
            Set
                Me.pExchMessageAttachmentsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddExchMessage_Request_BaseUser
        
        ''' <summary>
        ''' Same shape as AddBaseUser_Request_BaseUser, but the two are unrelated classes with no
        ''' shared base, so one cannot be passed where the other is expected without copying the
        ''' fields across.
        ''' </summary>
        Private pUsernameField As String
        
        Private pPasswordField As String
        
        '''<remarks/>
        Public Property pUsername() As String
            Get
                Return Me.pUsernameField
            End Get
            Set
                Me.pUsernameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pPassword() As String
            Get
                ' Returned and stored exactly as given; the string is written into the XML as
                ' ordinary element text.
                Return Me.pPasswordField
            End Get
            Set
                Me.pPasswordField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddBaseUserRelation_Request_BaseUserRelation
        
        ''' <summary>
        ''' All four members are non-nullable, so each is always written: a new, unfilled instance
        ''' sends pBaseUserId 0, pBaseRelationId 0 and both flags as false.
        ''' </summary>
        Private pBaseUserIdField As Integer
        
        Private pBaseRelationIdField As Integer
        
        ''' <summary>
        ''' Booleans are written in XML Schema form as lowercase "true" or "false", never as the Y/N
        ''' that the member names might suggest.
        ''' </summary>
        Private pSlinTechnicalRightsYNField As Boolean
        
        Private pSlinFinancialRightsYNField As Boolean
        
        '''<remarks/>
        Public Property pBaseUserId() As Integer
            Get
                Return Me.pBaseUserIdField
            End Get
            Set
                Me.pBaseUserIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pBaseRelationId() As Integer
            Get
                ' Being a plain Integer, there is no way to send "no relation"; an unset value
                ' goes out as 0.
                Return Me.pBaseRelationIdField
            End Get
            Set
                Me.pBaseRelationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlinTechnicalRightsYN() As Boolean
            Get
                Return Me.pSlinTechnicalRightsYNField
            End Get
            Set
                Me.pSlinTechnicalRightsYNField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlinFinancialRightsYN() As Boolean
            Get
                Return Me.pSlinFinancialRightsYNField
            End Get
            Set
                Me.pSlinFinancialRightsYNField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class AddBaseUser_Request_BaseUser
        
        ''' <summary>
        ''' Credentials for a new user. Like the other username and password pair, a Nothing value
        ''' leaves its element out, while an empty string writes an empty element.
        ''' </summary>
        Private pUsernameField As String
        
        Private pPasswordField As String
        
        '''<remarks/>
        Public Property pUsername() As String
            Get
                Return Me.pUsernameField
            End Get
            Set
                Me.pUsernameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pPassword() As String
            Get
                Return Me.pPasswordField
            End Get
            Set
                Me.pPasswordField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class UpdateFdorOrderState_Request_FdorOrder
        
        ''' <summary>
        ''' Both ids are plain Integer and cannot be left out: a freshly created object sends order
        ''' id 0 and state id 0, so callers must set both before sending.
        ''' </summary>
        Private pFdorOrderIdField As Integer
        
        Private pBaseOrderStateIdField As Integer
        
        '''<remarks/>
        Public Property pFdorOrderId() As Integer
            Get
                Return Me.pFdorOrderIdField
            End Get
            Set
                Me.pFdorOrderIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pBaseOrderStateId() As Integer
            Get
                ' No check ties this value to a known list of states; any Integer, including 0 or
                ' negative, is accepted.
                Return Me.pBaseOrderStateIdField
            End Get
            Set
                Me.pBaseOrderStateIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveStadSchedule_Request_StadScheduleArticleUsage
        
        ''' <summary>
        ''' One daily usage line inside a schedule article. pDay is a plain Integer with no range
        ''' check here, so 0 or 400 pass through unchanged.
        ''' </summary>
        Private pDayField As Integer
        
        ''' <summary>
        ''' Decimals are written with the invariant culture, so 2.5 goes out as "2.5" with a period
        ''' whatever the machine's regional settings; trailing zeros kept in the Decimal value, such
        ''' as 2.50, are kept in the text.
        ''' </summary>
        Private pProductField As Decimal
        
        '''<remarks/>
        Public Property pDay() As Integer
            Get
                Return Me.pDayField
            End Get
            Set
                Me.pDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pProduct() As Decimal
            Get
                Return Me.pProductField
            End Get
            Set
                Me.pProductField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveStadSchedule_Request_StadScheduleArticle
        
        ''' <summary>
        ''' An article line of a schedule. Nothing here links pFeedingsPerDay to the number of usage
        ''' entries, so the two can disagree without any error on this side.
        ''' </summary>
        Private pBaseArticleIdField As Integer
        
        Private pFeedingsPerDayField As Integer
        
        ''' <summary>
        ''' Innermost array of the schedule tree, serialized as a pStadScheduleArticleUsages wrapper
        ''' with one child per usage named after its item type.
        ''' </summary>
        Private pStadScheduleArticleUsagesField() As SaveStadSchedule_Request_StadScheduleArticleUsage
        
        '''<remarks/>
        Public Property pBaseArticleId() As Integer
            Get
                Return Me.pBaseArticleIdField
            End Get
            Set
                Me.pBaseArticleIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pFeedingsPerDay() As Integer
            Get
                Return Me.pFeedingsPerDayField
            End Get
            Set
                Me.pFeedingsPerDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pStadScheduleArticleUsages() As SaveStadSchedule_Request_StadScheduleArticleUsage()
            Get
                Return Me.pStadScheduleArticleUsagesField
            End Get
            Set
                Me.pStadScheduleArticleUsagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveStadSchedule_Request_StadSchedule
        
        ''' <summary>
        ''' The schedule id is the only nullable member: Nothing is sent as xsi:nil, while
        ''' pBaseRelationHerdId, a plain Integer, always goes out and is 0 if never set.
        ''' </summary>
        Private pStadScheduleIdField As System.Nullable(Of Integer)
        
        Private pBaseRelationHerdIdField As Integer
        
        Private pCodeField As String
        
        Private pDescriptionField As String
        
        ''' <summary>
        ''' Top of a three-level tree, schedule to articles to usages; each level serializes as a
        ''' wrapper element with children named after the item type, so one schedule with 2 articles
        ''' of 7 usages each writes 14 usage elements.
        ''' </summary>
        Private pStadScheduleArticlesField() As SaveStadSchedule_Request_StadScheduleArticle
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pStadScheduleId() As System.Nullable(Of Integer)
            Get
                Return Me.pStadScheduleIdField
            End Get
            Set
                Me.pStadScheduleIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pBaseRelationHerdId() As Integer
            Get
                Return Me.pBaseRelationHerdIdField
            End Get
            Set
                Me.pBaseRelationHerdIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                Me.pCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set
                Me.pDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pStadScheduleArticles() As SaveStadSchedule_Request_StadScheduleArticle()
            Get
                Return Me.pStadScheduleArticlesField
            End Get
            Set
                Me.pStadScheduleArticlesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveStadRelationArticle_Request_StadRelationArticle
        
        ''' <summary>
        ''' Only pBaseRelationId, pBaseArticleId, pDateFrom and pSerialno are non-nullable; every
        ''' other member carries its own nil-or-value state independently.
        ''' </summary>
        Private pStadRelationArticleIdField As System.Nullable(Of Integer)
        
        Private pBaseRelationIdField As Integer
        
        Private pBaseArticleIdField As Integer
        
        ''' <summary>
        ''' A non-nullable Date is always written as xs:dateTime; an unset value sends
        ''' Date.MinValue. The time-zone suffix follows the value's Kind: Utc adds "Z", Local adds
        ''' the machine offset, Unspecified adds none.
        ''' </summary>
        Private pDateFromField As Date
        
        ''' <summary>
        ''' Nullable end date: Nothing writes a nil element instead of a dateTime; the class does
        ''' not check that it falls after pDateFrom.
        ''' </summary>
        Private pDateUntilField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Each of these nullable flags has three states on the wire: "true", "false" or xsi:nil,
        ''' so a caller can leave a flag unstated rather than forcing false.
        ''' </summary>
        Private pEnterStockYNField As System.Nullable(Of Boolean)
        
        Private pEnterDrymatterYNField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Nullable decimals follow the same invariant-culture text as other decimals, with nil for
        ''' Nothing; no range is enforced, so negative values pass through.
        ''' </summary>
        Private pDefaultDrymatterField As System.Nullable(Of Decimal)
        
        Private pDefaultVEVIField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Always written, 0 if never assigned; nothing here keeps serial numbers unique or ordered
        ''' across objects.
        ''' </summary>
        Private pSerialnoField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pStadRelationArticleId() As System.Nullable(Of Integer)
            Get
                Return Me.pStadRelationArticleIdField
            End Get
            Set
                Me.pStadRelationArticleIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pBaseRelationId() As Integer
            Get
                Return Me.pBaseRelationIdField
            End Get
            Set
                Me.pBaseRelationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pBaseArticleId() As Integer
            Get
                Return Me.pBaseArticleIdField
            End Get
            Set
                Me.pBaseArticleIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDateFrom() As Date
            Get
                Return Me.pDateFromField
            End Get
            Set
                Me.pDateFromField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pDateUntil() As System.Nullable(Of Date)
            Get
                Return Me.pDateUntilField
            End Get
            Set
                Me.pDateUntilField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pEnterStockYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pEnterStockYNField
            End Get
            Set
                Me.pEnterStockYNField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pEnterDrymatterYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pEnterDrymatterYNField
            End Get
            Set
                Me.pEnterDrymatterYNField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pDefaultDrymatter() As System.Nullable(Of Decimal)
            Get
                Return Me.pDefaultDrymatterField
            End Get
            Set
                Me.pDefaultDrymatterField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pDefaultVEVI() As System.Nullable(Of Decimal)
            Get
                Return Me.pDefaultVEVIField
            End Get
            Set
                Me.pDefaultVEVIField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSerialno() As Integer
            Get
                Return Me.pSerialnoField
            End Get
            Set
                Me.pSerialnoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveSlhsProduct_Request_SlhsProduct
        
        ''' <summary>
        ''' Both identifier members use General_Identifier, so their XML shape comes from that type;
        ''' these properties only hold and return what was assigned.
        ''' </summary>
        Private pSlhsProductIdField As General_Identifier
        
        Private pBaseAnimalIdField As General_Identifier
        
        Private pBatchNumberField As String
        
        ''' <summary>
        ''' Barcode and batch number are free strings with no format check; Nothing leaves the
        ''' element out.
        ''' </summary>
        Private pBarcodeField As String
        
        ''' <summary>
        ''' Gross, tare and net weights are independent nullable decimals. Nothing derives one from
        ''' the others: setting gross 12.5 and tare 0.5 still leaves net as Nothing, written as nil,
        ''' unless 12.0 is assigned to it explicitly.
        ''' </summary>
        Private pWeightGrossField As System.Nullable(Of Decimal)
        
        Private pWeightTareField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Nullable so that an unknown net weight is sent as xsi:nil rather than as 0.
        ''' </summary>
        Private pWeightNetField As System.Nullable(Of Decimal)
        
        '''<remarks/>
        Public Property pSlhsProductId() As General_Identifier
            Get
                Return Me.pSlhsProductIdField
            End Get
            Set
                Me.pSlhsProductIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pBaseAnimalId() As General_Identifier
            Get
                Return Me.pBaseAnimalIdField
            End Get
            Set
                Me.pBaseAnimalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pBatchNumber() As String
            Get
                Return Me.pBatchNumberField
            End Get
            Set
                Me.pBatchNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pBarcode() As String
            Get
                Return Me.pBarcodeField
            End Get
            Set
                Me.pBarcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWeightGross() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightGrossField
            End Get
            Set
                Me.pWeightGrossField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWeightTare() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightTareField
            End Get
            Set
                Me.pWeightTareField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWeightNet() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightNetField
            End Get
            Set
                Me.pWeightNetField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveSlinPaymethod_Request_SlinPaymethod
        
        ''' <summary>
        ''' The id is nullable and written as xsi:nil when Nothing; code and description are plain
        ''' strings left out when Nothing. No rule here ties code to description or limits their
        ''' length.
        ''' </summary>
        Private pSlinPaymethodIdField As System.Nullable(Of Integer)
        
        Private pCodeField As String
        
        Private pDescriptionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlinPaymethodId() As System.Nullable(Of Integer)
            Get
                Return Me.pSlinPaymethodIdField
            End Get
            Set
                Me.pSlinPaymethodIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                Me.pCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set
                Me.pDescriptionField = value
            End Set
        End Property
    End Class
    
End Namespace
