' Holds the response payloads that XmlSerializer fills from the web service's XML replies and
' writes back out, with one class per operation that adds only that operation's data on top of
' what it inherits from Response. Each class keeps its data in private fields behind plain get/set
' properties: the serializer calls the setters while it reads a reply, and the caller then reads
' the getters, with no logic between the two steps. Most classes carry one array of item records,
' some pair it with a Date or Nullable(Of Date) boundary, and GetExchExportData_Response carries a
' single record instead of an array. All types share one XML namespace through XmlTypeAttribute,
' so the element names on the wire come from the property names declared here. Option Strict Off
' allows implicit narrowing conversions and late binding in this file, while Option Explicit On
' still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetSlhsOrder_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds whatever array the setter or XmlSerializer supplies. It stays Nothing when the
        ''' reply has no pSlhsOrders element, so callers must test for Nothing before reading Length
        ''' or looping. An empty wrapper element gives a zero-length array instead.
        ''' </summary>
        Private pSlhsOrdersField() As GetSlhsOrder_Response_SlhsOrder
        
        ''' <summary>
        ''' This is a plain Date, not a Nullable one, so XmlSerializer always writes it. If the
        ''' element is missing on reading, the field keeps its default of Date.MinValue
        ''' (0001-01-01T00:00:00), and a caller can only spot a missing value by comparing against
        ''' that date.
        ''' </summary>
        Private pDateTimeUntilField As Date
        
        '''<remarks/>
        Public Property pSlhsOrders() As GetSlhsOrder_Response_SlhsOrder()
            Get
                ' Returns the stored array itself and not a copy, so changing an item through the
                ' returned reference also changes this response's contents.
                Return Me.pSlhsOrdersField
            End Get
            Set
                ' Stores the reference exactly as given, with no checks. Assigning Nothing makes
                ' XmlSerializer leave the pSlhsOrders element out when writing, and assigning an
                ' array that another response also holds makes the two share every item.
                Me.pSlhsOrdersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDateTimeUntil() As Date
            Get
                ' Returns Date.MinValue until a value has been set or read, because the backing
                ' field is a value type that starts at its default.
                Return Me.pDateTimeUntilField
            End Get
            Set
                ' Accepts any Date, including Date.MinValue, so there is no way to mark this
                ' boundary as unknown. GetExchMessage_Response uses Nullable(Of Date) when that is
                ' needed.
                Me.pDateTimeUntilField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetExchTreatment_Response
        Inherits Response
        
        ''' <summary>
        ''' The property is named Treatments, with no p prefix, and the XML element name follows the
        ''' property name, so the serializer expects a Treatments element. If the property is
        ''' renamed, a reply that still sends Treatments leaves this field Nothing without any
        ''' error.
        ''' </summary>
        Private treatmentsField() As GetExchTreatment_Response_Treatment
        
        '''<remarks/>
        Public Property Treatments() As GetExchTreatment_Response_Treatment()
            Get
                ' Returns Nothing when no Treatments element was present, and a zero-length array
                ' when the element was present but empty.
                Return Me.treatmentsField
            End Get
            Set
                ' Replaces the whole array. Adding one treatment means building a new array with
                ' one more slot, because .NET arrays have a fixed length.
                Me.treatmentsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetExchRelationTemplate_Response
        Inherits Response
        
        ''' <summary>
        ''' The element type GetExchRelationTemplate_Response_ExchRelationTemplate is used only by
        ''' this class within this file, so each item in the reply becomes one instance of it.
        ''' </summary>
        Private pExchRelationTemplatesField() As GetExchRelationTemplate_Response_ExchRelationTemplate
        
        '''<remarks/>
        Public Property pExchRelationTemplates() As GetExchRelationTemplate_Response_ExchRelationTemplate()
            Get
                ' Returns the live array, so sorting it in place changes the order seen by every
                ' later reader of this response.
                Return Me.pExchRelationTemplatesField
            End Get
            Set
                Me.pExchRelationTemplatesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetExchRelationStamp_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the pExchRelationStamps items in the order they appeared in the XML, because
        ''' XmlSerializer appends the child elements to the array as it reads them.
        ''' </summary>
        Private pExchRelationStampsField() As GetExchRelationStamp_Response_ExchRelationStamp
        
        '''<remarks/>
        Public Property pExchRelationStamps() As GetExchRelationStamp_Response_ExchRelationStamp()
            Get
                Return Me.pExchRelationStampsField
            End Get
            Set
                ' Stores the reference as given. Nothing means "no element" on writing, which a
                ' reader of the XML cannot tell apart from a reply that never had the element.
                Me.pExchRelationStampsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetExchMessageType_Response
        Inherits Response
        
        ''' <summary>
        ''' Each child element inside pExchMessageTypes becomes one
        ''' GetExchMessageType_Response_ExchMessageType entry. Three child elements give an array of
        ''' Length 3, with indexes 0 to 2.
        ''' </summary>
        Private pExchMessageTypesField() As GetExchMessageType_Response_ExchMessageType
        
        '''<remarks/>
        Public Property pExchMessageTypes() As GetExchMessageType_Response_ExchMessageType()
            Get
                ' Callers looping over the result with For Each must guard against Nothing first,
                ' because For Each over a Nothing array throws NullReferenceException.
                Return Me.pExchMessageTypesField
            End Get
            Set
                Me.pExchMessageTypesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetExchMessage_Response
        Inherits Response
        
        ''' <summary>
        ''' Unlike the plain Date boundaries in this file, this one can be empty. With IsNullable
        ''' set on the property, a value of Nothing is written as an element marked xsi:nil="true"
        ''' instead of being left out, and reading that element sets the field back to Nothing.
        ''' </summary>
        Private pDateTimeUntilField As Nullable(Of Date)
        
        ''' <summary>
        ''' This array can be Nothing while pDateTimeUntil still has a value, and the reverse can
        ''' also happen. The two members are set independently and nothing here ties one to the
        ''' other.
        ''' </summary>
        Private pExchMessagesField() As GetExchMessage_Response_ExchMessage
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pDateTimeUntil() As Nullable(Of Date)
            Get
                ' Returns a Nullable(Of Date), so callers should check HasValue before reading
                ' Value. Reading Value when it is empty throws InvalidOperationException.
                Return Me.pDateTimeUntilField
            End Get
            Set
                ' Accepts Nothing as well as any Date. For example, assigning Nothing and then
                ' serializing writes pDateTimeUntil with xsi:nil="true" and no text.
                Me.pDateTimeUntilField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pExchMessages() As GetExchMessage_Response_ExchMessage()
            Get
                ' Returns the live message array and not a snapshot. Later changes through the
                ' setter replace the reference but do not affect arrays that were already handed
                ' out.
                Return Me.pExchMessagesField
            End Get
            Set
                Me.pExchMessagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetExchExportData_Response
        Inherits Response
        
        ''' <summary>
        ''' Like GetSlhsOrder_Response, this uses a non-nullable Date, so an absent element reads
        ''' back as Date.MinValue and is still written out as 0001-01-01T00:00:00.
        ''' </summary>
        Private pDateTimeUntilField As Date
        
        ''' <summary>
        ''' This is a single record rather than an array, so exactly one pExportFile element binds
        ''' to it. The field stays Nothing when the reply has no such element.
        ''' </summary>
        Private pExportFileField As GetExchExportData_Response_ExportFile
        
        '''<remarks/>
        Public Property pDateTimeUntil() As Date
            Get
                Return Me.pDateTimeUntilField
            End Get
            Set
                Me.pDateTimeUntilField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pExportFile() As GetExchExportData_Response_ExportFile
            Get
                ' Returns the same object instance each time, so changes made to it through one
                ' caller are seen by all others.
                Return Me.pExportFileField
            End Get
            Set
                ' Stores the given record by reference. Nothing makes XmlSerializer omit the
                ' pExportFile element on writing.
                Me.pExportFileField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetExchImportData_Response
        Inherits Response
        
        ''' <summary>
        ''' The names here have no p prefix, so the XML elements are Data and DateTimeUntil. Code
        ''' written against the p-prefixed naming used by the other classes will not find them.
        ''' </summary>
        Private dataField() As GetExchImportData_Response_Data
        
        ''' <summary>
        ''' The field name starts with a lower-case letter but the property is DateTimeUntil.
        ''' XmlSerializer binds through the public property, so only the property name matters for
        ''' XML.
        ''' </summary>
        Private dateTimeUntilField As Date
        
        '''<remarks/>
        Public Property Data() As GetExchImportData_Response_Data()
            Get
                ' Returns Nothing when no Data element was read, so callers should check for
                ' Nothing before indexing, for example Data(0).
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateTimeUntil() As Date
            Get
                Return Me.dateTimeUntilField
            End Get
            Set
                ' Stores any Date without validation. Setting a value earlier than the newest item
                ' in Data is not prevented here.
                Me.dateTimeUntilField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetExchHbMeasurement_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds one GetExchHbMeasurement_Response_Animal per child element of the Animals wrapper,
        ''' and stays Nothing when the wrapper is missing.
        ''' </summary>
        Private animalsField() As GetExchHbMeasurement_Response_Animal
        
        '''<remarks/>
        Public Property Animals() As GetExchHbMeasurement_Response_Animal()
            Get
                Return Me.animalsField
            End Get
            Set
                ' Replaces the reference only. Items in the previous array are not copied or
                ' cleared.
                Me.animalsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetExchCodelist_Response
        Inherits Response
        
        ''' <summary>
        ''' Codes has no p prefix either, so its wire element is Codes, matching the property name
        ''' exactly, including its upper-case first letter.
        ''' </summary>
        Private codesField() As GetExchCodelist_Response_Code
        
        '''<remarks/>
        Public Property Codes() As GetExchCodelist_Response_Code()
            Get
                ' Returns Nothing when the reply did not include Codes, and a zero-length array
                ' when the reply included an empty Codes element.
                Return Me.codesField
            End Get
            Set
                Me.codesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetExchAnimalInfoOverview_Response
        Inherits Response
        
        ''' <summary>
        ''' The From side of the range is nullable and the Until side is not. An open start can
        ''' therefore travel as xsi:nil, while the end always carries a concrete Date, which is
        ''' Date.MinValue if nothing was set.
        ''' </summary>
        Private pDateTimeFromField As Nullable(Of Date)
        
        ''' <summary>
        ''' A non-nullable Date, so it is written even when never assigned. Leaving it unset sends
        ''' 0001-01-01T00:00:00 as the upper bound.
        ''' </summary>
        Private pDateTimeUntilField As Date
        
        Private pMessagesField() As GetExchAnimalInfoOverview_Response_Message
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pDateTimeFrom() As Nullable(Of Date)
            Get
                ' HasValue is False both when the reply omitted pDateTimeFrom and when it sent it
                ' as xsi:nil, so the two cases cannot be told apart after reading.
                Return Me.pDateTimeFromField
            End Get
            Set
                ' Assigning Nothing makes the serializer write an xsi:nil element, not skip the
                ' element, because of IsNullable on the property.
                Me.pDateTimeFromField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDateTimeUntil() As Date
            Get
                Return Me.pDateTimeUntilField
            End Get
            Set
                ' No check links this value to pDateTimeFrom. A From later than Until is stored
                ' exactly as given.
                Me.pDateTimeUntilField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pMessages() As GetExchAnimalInfoOverview_Response_Message()
            Get
                ' Returns the live array of overview messages, which is Nothing when the reply
                ' carried no pMessages element.
                Return Me.pMessagesField
            End Get
            Set
                Me.pMessagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetExchAnimalInfo_Response
        Inherits Response
        
        ''' <summary>
        ''' This class has the same From/Until/messages layout as
        ''' GetExchAnimalInfoOverview_Response, but its messages use their own item type,
        ''' GetExchAnimalInfo_Response_Message.
        ''' </summary>
        Private pDateTimeFromField As Nullable(Of Date)
        
        Private pDateTimeUntilField As Date
        
        ''' <summary>
        ''' Stays Nothing when the reply has no pMessages element, and is independent of whether the
        ''' From and Until boundaries were present.
        ''' </summary>
        Private pMessagesField() As GetExchAnimalInfo_Response_Message
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pDateTimeFrom() As Nullable(Of Date)
            Get
                Return Me.pDateTimeFromField
            End Get
            Set
                ' Nothing is a valid value and is serialized as xsi:nil, because the property
                ' carries IsNullable:=True.
                Me.pDateTimeFromField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDateTimeUntil() As Date
            Get
                Return Me.pDateTimeUntilField
            End Get
            Set
                Me.pDateTimeUntilField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pMessages() As GetExchAnimalInfo_Response_Message()
            Get
                Return Me.pMessagesField
            End Get
            Set
                ' Stores the reference without copying, so later changes to the caller's array
                ' show up in this response.
                Me.pMessagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseRelation_Response
        Inherits Response
        
        ''' <summary>
        ''' Serializable makes binary serialization record private fields by name. Renaming a field
        ''' such as pBaseRelationsField breaks binary data stored earlier, even though the XML form,
        ''' which follows the property name, stays the same.
        ''' </summary>
        Private pBaseRelationsField() As GetBaseRelation_Response_Relation
        
        '''<remarks/>
        Public Property pBaseRelations() As GetBaseRelation_Response_Relation()
            Get
                ' Returns Nothing when no pBaseRelations element was read, so a Length check needs
                ' a Nothing guard first.
                Return Me.pBaseRelationsField
            End Get
            Set
                Me.pBaseRelationsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseUser_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds one GetBaseUser_Response_User per child element of pUsers, in document order.
        ''' </summary>
        Private pUsersField() As GetBaseUser_Response_User
        
        '''<remarks/>
        Public Property pUsers() As GetBaseUser_Response_User()
            Get
                Return Me.pUsersField
            End Get
            Set
                ' Stores the reference directly. Nothing on writing omits pUsers, while a
                ' zero-length array writes an empty pUsers element.
                Me.pUsersField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseUnit_Response
        Inherits Response
        
        ''' <summary>
        ''' Like the other lookup-list classes, this class's only member is this unit array. The
        ''' field is Nothing until the setter or the serializer assigns it.
        ''' </summary>
        Private pUnitsField() As GetBaseUnit_Response_Unit
        
        '''<remarks/>
        Public Property pUnits() As GetBaseUnit_Response_Unit()
            Get
                ' Stepping into this accessor in the debugger skips over it, because the class
                ' carries DebuggerStepThroughAttribute.
                Return Me.pUnitsField
            End Get
            Set
                Me.pUnitsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseRelationNumberType_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the relation number type records, one per child element. It stays Nothing when the
        ''' reply carried no pRelationNumberTypes element.
        ''' </summary>
        Private pRelationNumberTypesField() As GetBaseRelationNumberType_Response_RelationNumberType
        
        '''<remarks/>
        Public Property pRelationNumberTypes() As GetBaseRelationNumberType_Response_RelationNumberType()
            Get
                Return Me.pRelationNumberTypesField
            End Get
            Set
                ' Replaces the array wholesale. No merging with earlier contents takes place.
                Me.pRelationNumberTypesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseRelationHerdType_Response
        Inherits Response
        
        ''' <summary>
        ''' An absent pRelationHerdTypes element leaves this Nothing, and an empty one gives a
        ''' zero-length array, so callers should treat both as "no entries".
        ''' </summary>
        Private pRelationHerdTypesField() As GetBaseRelationHerdType_Response_RelationHerdType
        
        '''<remarks/>
        Public Property pRelationHerdTypes() As GetBaseRelationHerdType_Response_RelationHerdType()
            Get
                Return Me.pRelationHerdTypesField
            End Get
            Set
                Me.pRelationHerdTypesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBasePhoneType_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the phone type records in the order the reply listed them.
        ''' </summary>
        Private pPhoneTypesField() As GetBasePhoneType_Response_PhoneType
        
        '''<remarks/>
        Public Property pPhoneTypes() As GetBasePhoneType_Response_PhoneType()
            Get
                Return Me.pPhoneTypesField
            End Get
            Set
                ' Assigning the same array to two responses makes them share items, because only
                ' the reference is stored.
                Me.pPhoneTypesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBasePackagingGroup_Response
        Inherits Response
        
        ''' <summary>
        ''' The element type is GetBasePackagingGroup_Response_BasePackagingGroup. Each child
        ''' element of pBasePackagingGroups becomes one instance of it.
        ''' </summary>
        Private pBasePackagingGroupsField() As GetBasePackagingGroup_Response_BasePackagingGroup
        
        '''<remarks/>
        Public Property pBasePackagingGroups() As GetBasePackagingGroup_Response_BasePackagingGroup()
            Get
                Return Me.pBasePackagingGroupsField
            End Get
            Set
                Me.pBasePackagingGroupsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseOrderState_Response
        Inherits Response
        
        ''' <summary>
        ''' Stays Nothing when the reply carries no pBaseOrderStates element, so any lookup by index
        ''' needs a Nothing check first.
        ''' </summary>
        Private pBaseOrderStatesField() As GetBaseOrderState_Response_BaseOrderState
        
        '''<remarks/>
        Public Property pBaseOrderStates() As GetBaseOrderState_Response_BaseOrderState()
            Get
                Return Me.pBaseOrderStatesField
            End Get
            Set
                ' Stores the given reference unchanged. There is no de-duplication, so repeated
                ' entries stay repeated.
                Me.pBaseOrderStatesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseOrder_Response
        Inherits Response
        
        ''' <summary>
        ''' Pairs an order array with an Until Date, the same layout as GetSlhsOrder_Response but
        ''' with GetBaseOrder_Response_BaseOrder items.
        ''' </summary>
        Private pBaseOrdersField() As GetBaseOrder_Response_BaseOrder
        
        ''' <summary>
        ''' This is a non-nullable Date: it is always serialized and reads back as Date.MinValue
        ''' when the element is absent.
        ''' </summary>
        Private pDateTimeUntilField As Date
        
        '''<remarks/>
        Public Property pBaseOrders() As GetBaseOrder_Response_BaseOrder()
            Get
                Return Me.pBaseOrdersField
            End Get
            Set
                Me.pBaseOrdersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDateTimeUntil() As Date
            Get
                Return Me.pDateTimeUntilField
            End Get
            Set
                ' Accepts any Date, and no check against the dates carried by the orders is made
                ' here.
                Me.pDateTimeUntilField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseMailAddressType_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the mail address type records, and stays Nothing when no pMailAddressTypes element
        ''' was read.
        ''' </summary>
        Private pMailAddressTypesField() As GetBaseMailAddressType_Response_MailAddressType
        
        '''<remarks/>
        Public Property pMailAddressTypes() As GetBaseMailAddressType_Response_MailAddressType()
            Get
                Return Me.pMailAddressTypesField
            End Get
            Set
                Me.pMailAddressTypesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseLanguage_Response
        Inherits Response
        
        ''' <summary>
        ''' One GetBaseLanguage_Response_Language per child element, in document order, and Nothing
        ''' when the wrapper is absent.
        ''' </summary>
        Private pLanguagesField() As GetBaseLanguage_Response_Language
        
        '''<remarks/>
        Public Property pLanguages() As GetBaseLanguage_Response_Language()
            Get
                Return Me.pLanguagesField
            End Get
            Set
                ' Replaces the language list by reference. Earlier readers keep the array they
                ' already obtained.
                Me.pLanguagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseCountry_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the country records, and is Nothing until assigned or read.
        ''' </summary>
        Private pCountriesField() As GetBaseCountry_Response_Country
        
        '''<remarks/>
        Public Property pCountries() As GetBaseCountry_Response_Country()
            Get
                ' Returns the stored array directly, so writing to an element of the result
                ' modifies this response.
                Return Me.pCountriesField
            End Get
            Set
                Me.pCountriesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseArticleGroup_Response
        Inherits Response
        
        ''' <summary>
        ''' Each article group child element becomes one array entry. An empty wrapper element
        ''' yields Length 0 rather than Nothing.
        ''' </summary>
        Private pArticleGroupsField() As GetBaseArticleGroup_Response_ArticleGroup
        
        '''<remarks/>
        Public Property pArticleGroups() As GetBaseArticleGroup_Response_ArticleGroup()
            Get
                Return Me.pArticleGroupsField
            End Get
            Set
                Me.pArticleGroupsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseArticleContentType_Response
        Inherits Response
        
        ''' <summary>
        ''' The property name pBaseArticleContentTypes sets the XML element name, so renaming it
        ''' changes what the serializer reads and writes.
        ''' </summary>
        Private pBaseArticleContentTypesField() As GetBaseArticleContentType_Response_ArticleContentType
        
        '''<remarks/>
        Public Property pBaseArticleContentTypes() As GetBaseArticleContentType_Response_ArticleContentType()
            Get
                Return Me.pBaseArticleContentTypesField
            End Get
            Set
                Me.pBaseArticleContentTypesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseArticle_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the article records, and stays Nothing when the reply has no pArticles element.
        ''' </summary>
        Private pArticlesField() As GetBaseArticle_Response_Article
        
        '''<remarks/>
        Public Property pArticles() As GetBaseArticle_Response_Article()
            Get
                Return Me.pArticlesField
            End Get
            Set
                ' Stores the reference without validation. Nothing entries inside the array are
                ' kept as they are.
                Me.pArticlesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseAnimalSlaughterType_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the slaughter type records in the order received.
        ''' </summary>
        Private pAnimalSlaughterTypesField() As GetBaseAnimalSlaughterType_Response_AnimalSlaughterType
        
        '''<remarks/>
        Public Property pAnimalSlaughterTypes() As GetBaseAnimalSlaughterType_Response_AnimalSlaughterType()
            Get
                Return Me.pAnimalSlaughterTypesField
            End Get
            Set
                Me.pAnimalSlaughterTypesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseAnimalSlaughterSeurop_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the records of type GetBaseAnimalSlaughterSeurop_Response_AnimalSlaughterSeurop.
        ''' It is Nothing when the element is missing and Length 0 when it is present but empty.
        ''' </summary>
        Private pAnimalSlaughterSeuropsField() As GetBaseAnimalSlaughterSeurop_Response_AnimalSlaughterSeurop
        
        '''<remarks/>
        Public Property pAnimalSlaughterSeurops() As GetBaseAnimalSlaughterSeurop_Response_AnimalSlaughterSeurop()
            Get
                Return Me.pAnimalSlaughterSeuropsField
            End Get
            Set
                Me.pAnimalSlaughterSeuropsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseAnimalSlaughterFat_Response
        Inherits Response
        
        ''' <summary>
        ''' pAnimalSlaughterFat has a singular name but is still an array, so callers must index
        ''' into it or loop over it rather than treat it as one record.
        ''' </summary>
        Private pAnimalSlaughterFatField() As GetBaseAnimalSlaughterFat_Response_AnimalSlaughterFat
        
        '''<remarks/>
        Public Property pAnimalSlaughterFat() As GetBaseAnimalSlaughterFat_Response_AnimalSlaughterFat()
            Get
                Return Me.pAnimalSlaughterFatField
            End Get
            Set
                Me.pAnimalSlaughterFatField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseAnimalSlaughterColorGroup_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the color group records. Missing and empty wrapper elements give Nothing and a
        ''' zero-length array respectively.
        ''' </summary>
        Private pAnimalSlaughterColorGroupsField() As GetBaseAnimalSlaughterColorGroup_Response_AnimalSlaughterColorGroup
        
        '''<remarks/>
        Public Property pAnimalSlaughterColorGroups() As GetBaseAnimalSlaughterColorGroup_Response_AnimalSlaughterColorGroup()
            Get
                Return Me.pAnimalSlaughterColorGroupsField
            End Get
            Set
                ' Replaces the array reference only, and the previous array is left as it was.
                Me.pAnimalSlaughterColorGroupsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseAnimalRemark_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the animal remark records, and is Nothing until assigned or read from a reply
        ''' containing pAnimalRemarks.
        ''' </summary>
        Private pAnimalRemarksField() As GetBaseAnimalRemark_Response_AnimalRemark
        
        '''<remarks/>
        Public Property pAnimalRemarks() As GetBaseAnimalRemark_Response_AnimalRemark()
            Get
                Return Me.pAnimalRemarksField
            End Get
            Set
                Me.pAnimalRemarksField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseAnimalProductionTarget_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the production target records in document order.
        ''' </summary>
        Private pProductionTargetsField() As GetBaseAnimalProductionTarget_Response_ProductionTarget
        
        '''<remarks/>
        Public Property pProductionTargets() As GetBaseAnimalProductionTarget_Response_ProductionTarget()
            Get
                Return Me.pProductionTargetsField
            End Get
            Set
                Me.pProductionTargetsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseAnimalMovementType_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the movement type records, and stays Nothing when the reply has no
        ''' pAnimalMovementTypes element.
        ''' </summary>
        Private pAnimalMovementTypesField() As GetBaseAnimalMovementType_Response_AnimalMovementType
        
        '''<remarks/>
        Public Property pAnimalMovementTypes() As GetBaseAnimalMovementType_Response_AnimalMovementType()
            Get
                Return Me.pAnimalMovementTypesField
            End Get
            Set
                Me.pAnimalMovementTypesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseAnimalHealthState_Response
        Inherits Response
        
        ''' <summary>
        ''' The property name carries a Base segment (pBaseAnimalHealthStates) while the item type
        ''' name does not, and only the property name decides the XML element.
        ''' </summary>
        Private pBaseAnimalHealthStatesField() As GetBaseAnimalHealthState_Response_AnimalHealthState
        
        '''<remarks/>
        Public Property pBaseAnimalHealthStates() As GetBaseAnimalHealthState_Response_AnimalHealthState()
            Get
                Return Me.pBaseAnimalHealthStatesField
            End Get
            Set
                Me.pBaseAnimalHealthStatesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseAnimalHealthProblem_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the health problem records. A Nothing check is needed before use, because an
        ''' absent element leaves this field unset.
        ''' </summary>
        Private pAnimalHealthProblemsField() As GetBaseAnimalHealthProblem_Response_AnimalHealthProblem
        
        '''<remarks/>
        Public Property pAnimalHealthProblems() As GetBaseAnimalHealthProblem_Response_AnimalHealthProblem()
            Get
                Return Me.pAnimalHealthProblemsField
            End Get
            Set
                Me.pAnimalHealthProblemsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseAnimalHaircolor_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the hair color records, one per child element of pAnimalHaircolors.
        ''' </summary>
        Private pAnimalHaircolorsField() As GetBaseAnimalHaircolor_Response_AnimalHaircolor
        
        '''<remarks/>
        Public Property pAnimalHaircolors() As GetBaseAnimalHaircolor_Response_AnimalHaircolor()
            Get
                Return Me.pAnimalHaircolorsField
            End Get
            Set
                Me.pAnimalHaircolorsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseAnimalGroup_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the animal group records, and is Nothing until assigned or read.
        ''' </summary>
        Private pAnimalGroupsField() As GetBaseAnimalGroup_Response_AnimalGroup
        
        '''<remarks/>
        Public Property pAnimalGroups() As GetBaseAnimalGroup_Response_AnimalGroup()
            Get
                Return Me.pAnimalGroupsField
            End Get
            Set
                Me.pAnimalGroupsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseAnimalGender_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the gender records in the order the reply listed them.
        ''' </summary>
        Private pAnimalGendersField() As GetBaseAnimalGender_Response_AnimalGender
        
        '''<remarks/>
        Public Property pAnimalGenders() As GetBaseAnimalGender_Response_AnimalGender()
            Get
                Return Me.pAnimalGendersField
            End Get
            Set
                Me.pAnimalGendersField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Partial Public Class GetBaseAnimalClassification_Response
        Inherits Response
        
        ''' <summary>
        ''' Holds the classification records. Like the other array fields, it starts as Nothing, not
        ''' as an empty array.
        ''' </summary>
        Private pClassificationsField() As GetBaseAnimalClassification_Response_Classification
        
        '''<remarks/>
        Public Property pClassifications() As GetBaseAnimalClassification_Response_Classification()
            Get
                ' Returns the live array, so callers that need a stable list should copy it before
                ' changing anything.
                Return Me.pClassificationsField
            End Get
            Set
                ' Stores the reference as given. Nothing omits pClassifications when writing,
                ' while an empty array writes an empty element.
                Me.pClassificationsField = value
            End Set
        End Property
    End Class
    
End Namespace
