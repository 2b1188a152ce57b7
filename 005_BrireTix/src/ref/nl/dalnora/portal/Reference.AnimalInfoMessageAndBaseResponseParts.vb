' Declares the data shapes that the XmlSerializer fills from an animal-information exchange
' response and from a range of base lookup and order queries. Each class only stores data: private
' fields behind public read/write properties, with no logic or validation. Most lookup classes
' pair an integer id with code and description strings. The order types nest: a base order holds
' sub-orders, each sub-order holds lines, and each line may hold more lines of the same type. A
' missing element leaves value types at their defaults and reference types at Nothing.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal

    ''' <summary>
    ''' Top-level record of one animal-information exchange message: a message id, two classifiers,
    ''' one sender, and arrays of receivers and animals. The type-level attributes recur on every
    ''' class below. They place the type in the given XML namespace for the XmlSerializer, mark it
    ''' serializable for runtime formatters, and make the debugger step over its accessors. They
    ''' also open the file in code view rather than the designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetExchAnimalInfo_Response_Message

        ''' <summary>
        ''' An Integer defaults to 0 when its element is missing from the XML. A message with id 0
        ''' therefore looks the same as one that had no id element at all.
        ''' </summary>
        Private animalInfoMessageIdField As Integer

        ''' <summary>
        ''' Both classifiers use the request-side types rather than response-specific ones, so a
        ''' value read here has the same type as the one sent. Changing those types affects both
        ''' directions at once.
        ''' </summary>
        Private informationTypeField As GetExchAnimalInfo_Request_EInformationType

        Private informationKindField As GetExchAnimalInfo_Request_EInformationKind

        ''' <summary>
        ''' Single nested object. It stays Nothing when the response has no sender element, so
        ''' callers must check it before reading its members.
        ''' </summary>
        Private senderField As GetExchAnimalInfo_Response_Sender

        ''' <summary>
        ''' No array attributes are given, so the XmlSerializer maps this field to a wrapper element
        ''' named after the property. Each child element is named after the item type. A missing
        ''' wrapper leaves the field Nothing, while an empty wrapper yields a zero-length array, so
        ''' callers must handle both.
        ''' </summary>
        Private receiversField() As GetExchAnimalInfo_Response_Receiver

        Private animalsField() As GetExchAnimalInfo_Response_AnimalInfo

        ''' <summary>
        ''' No XmlElement name is given, so each property name is also its XML element name. If a
        ''' property is renamed, elements under the old name are skipped on read and the property
        ''' keeps its default.
        ''' </summary>
        Public Property AnimalInfoMessageId() As Integer
            Get
                Return Me.animalInfoMessageIdField
            End Get
            Set
                Me.animalInfoMessageIdField = value
            End Set
        End Property

        Public Property InformationType() As GetExchAnimalInfo_Request_EInformationType
            Get
                Return Me.informationTypeField
            End Get
            Set
                Me.informationTypeField = value
            End Set
        End Property

        Public Property InformationKind() As GetExchAnimalInfo_Request_EInformationKind
            Get
                Return Me.informationKindField
            End Get
            Set
                Me.informationKindField = value
            End Set
        End Property

        Public Property Sender() As GetExchAnimalInfo_Response_Sender
            Get
                Return Me.senderField
            End Get
            Set
                Me.senderField = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored array itself, not a copy. Changing an item through the result changes
        ''' this message, while assigning a new array replaces the reference outright.
        ''' </summary>
        Public Property Receivers() As GetExchAnimalInfo_Response_Receiver()
            Get
                Return Me.receiversField
            End Get
            Set
                Me.receiversField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the animal records of the message. It follows the same Nothing-versus-empty rule
        ''' as Receivers, so a loop over it needs a Nothing check first.
        ''' </summary>
        Public Property Animals() As GetExchAnimalInfo_Response_AnimalInfo()
            Get
                Return Me.animalsField
            End Get
            Set
                Me.animalsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Minimal relation record that pairs an integer id with a company name. The p prefix is part
    ''' of each property name and so also appears in the element names, such as pCompanyName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseRelation_Response_Relation

        Private pBaseRelationIdField As Integer

        ''' <summary>
        ''' A String field stays Nothing when its element is absent. An empty element such as a
        ''' self-closed pCompanyName gives an empty string instead, so the two cases differ.
        ''' </summary>
        Private pCompanyNameField As String

        Public Property pBaseRelationId() As Integer
            Get
                Return Me.pBaseRelationIdField
            End Get
            Set
                Me.pBaseRelationIdField = value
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
    End Class

    ''' <summary>
    ''' User record that carries only an id and a username. Neither value is checked here, so a user
    ''' with id 0 and a username of Nothing is accepted as is.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseUser_Response_User

        ''' <summary>
        ''' Defaults to 0 when the element is absent, so 0 cannot serve as a real user id if callers
        ''' need to detect a missing value.
        ''' </summary>
        Private pUserIdField As Integer

        Private pUsernameField As String

        Public Property pUserId() As Integer
            Get
                Return Me.pUserIdField
            End Get
            Set
                Me.pUserIdField = value
            End Set
        End Property

        Public Property pUsername() As String
            Get
                Return Me.pUsernameField
            End Get
            Set
                Me.pUsernameField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' First of many lookup shapes made of an id, a code and a description. Each class gives its id
    ''' property its own name, so the XML element names differ even though the layout matches. The
    ''' XmlSerializer binds each element by name, so one of these classes cannot read another's
    ''' data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseUnit_Response_Unit

        ''' <summary>
        ''' Key of the unit. A value type is always written on serialization, so a unit that was
        ''' never given an id goes out as 0.
        ''' </summary>
        Private pUnitIdField As Integer

        ''' <summary>
        ''' Code and description are independent strings. This class does not check that either is
        ''' present, unique or non-empty.
        ''' </summary>
        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pUnitId() As Integer
            Get
                Return Me.pUnitIdField
            End Get
            Set
                Me.pUnitIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Lookup for relation number types, keyed by pRelationNumberTypeId with a code and a
    ''' description string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseRelationNumberType_Response_RelationNumberType

        ''' <summary>
        ''' The id is the only non-nullable member. The two strings may both be Nothing after a read
        ''' if the response leaves them out.
        ''' </summary>
        Private pRelationNumberTypeIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pRelationNumberTypeId() As Integer
            Get
                Return Me.pRelationNumberTypeIdField
            End Get
            Set
                Me.pRelationNumberTypeIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Lookup for relation herd types with the same id, code and description layout. Its id element
    ''' name is pRelationHerdTypeId, so data for the number-type lookup above will not bind here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseRelationHerdType_Response_RelationHerdType

        ''' <summary>
        ''' Comes through as 0 when the id element is missing from the response.
        ''' </summary>
        Private pRelationHerdTypeIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pRelationHerdTypeId() As Integer
            Get
                Return Me.pRelationHerdTypeIdField
            End Get
            Set
                Me.pRelationHerdTypeIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Lookup for phone types keyed by pPhoneTypeId. As in the other lookups, code and description
    ''' are plain strings with no length or format rule.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBasePhoneType_Response_PhoneType

        Private pPhoneTypeIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        ''' <summary>
        ''' Read and written as the element pPhoneTypeId. Renaming the property changes that element
        ''' name.
        ''' </summary>
        Public Property pPhoneTypeId() As Integer
            Get
                Return Me.pPhoneTypeIdField
            End Get
            Set
                Me.pPhoneTypeIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Lookup for packaging groups. The class name repeats BasePackagingGroup after the underscore,
    ''' and that name also governs how array items of this type are named.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBasePackagingGroup_Response_BasePackagingGroup

        ''' <summary>
        ''' The id field name carries the Base prefix, so its element is pBasePackagingGroupId
        ''' rather than pPackagingGroupId.
        ''' </summary>
        Private pBasePackagingGroupIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pBasePackagingGroupId() As Integer
            Get
                Return Me.pBasePackagingGroupIdField
            End Get
            Set
                Me.pBasePackagingGroupIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Lookup for base order states with an id, a code and a description. It has no link to the
    ''' order classes here, so any matching between them is left to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseOrderState_Response_BaseOrderState

        ''' <summary>
        ''' 0 when absent. It is a value type, so it is always present in serialized output.
        ''' </summary>
        Private pBaseOrderStateIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pBaseOrderStateId() As Integer
            Get
                Return Me.pBaseOrderStateIdField
            End Get
            Set
                Me.pBaseOrderStateIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' One line of a sub-order. Three integer members are required, three members are Nullable and
    ''' nil-able in XML, and pFdorOrderLineAdditions holds more lines of this same type. Lines can
    ''' therefore form a tree of any depth.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseOrder_Response_FdorOrderLine

        ''' <summary>
        ''' pFdorOrderLineId, pBaseArticleId and pSerialno are plain Integers, so each is always
        ''' written on serialization. Each goes out as 0 if it was never set.
        ''' </summary>
        Private pFdorOrderLineIdField As Integer

        Private pBaseArticleIdField As Integer

        ''' <summary>
        ''' A Nullable id, where Nothing means no packaging unit was given. This is distinct from an
        ''' explicit 0.
        ''' </summary>
        Private pBasePackagingUnitIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Independent of the packaging unit id. Setting one does not affect or check the other.
        ''' </summary>
        Private pFdorArticleProductionTypeIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' The silo is held as free text rather than as an id. Nothing limits its length or format.
        ''' </summary>
        Private pSiloField As String

        ''' <summary>
        ''' Decimal keeps fractional quantities exact, so 12.5 stays 12.5 with no binary rounding.
        ''' Nothing means no quantity was sent, which differs from a quantity of 0.
        ''' </summary>
        Private pQuantityField As System.Nullable(Of Decimal)

        Private pRemarkField As String

        ''' <summary>
        ''' This class does not enforce that pSerialno is unique or ordered within a sub-order. Any
        ''' order among lines rests on whoever builds the array.
        ''' </summary>
        Private pSerialnoField As Integer

        ''' <summary>
        ''' Child lines of the same type. The structure must stay a tree, because the XmlSerializer
        ''' throws when it meets a circular reference. A line must never appear among its own
        ''' additions, at any depth.
        ''' </summary>
        Private pFdorOrderLineAdditionsField() As GetBaseOrder_Response_FdorOrderLine

        Public Property pFdorOrderLineId() As Integer
            Get
                Return Me.pFdorOrderLineIdField
            End Get
            Set
                Me.pFdorOrderLineIdField = value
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
        ''' IsNullable:=true makes the XmlSerializer write xsi:nil="true" for Nothing rather than
        ''' leaving the element out. On read, a nil element comes back as Nothing.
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pFdorArticleProductionTypeId() As System.Nullable(Of Integer)
            Get
                Return Me.pFdorArticleProductionTypeIdField
            End Get
            Set
                Me.pFdorArticleProductionTypeIdField = value
            End Set
        End Property

        Public Property pSilo() As String
            Get
                Return Me.pSiloField
            End Get
            Set
                Me.pSiloField = value
            End Set
        End Property

        ''' <summary>
        ''' Without this marker a Nothing quantity would simply be left out. With it, the element is
        ''' always present, either holding a number or marked nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pQuantity() As System.Nullable(Of Decimal)
            Get
                Return Me.pQuantityField
            End Get
            Set
                Me.pQuantityField = value
            End Set
        End Property

        Public Property pRemark() As String
            Get
                Return Me.pRemarkField
            End Get
            Set
                Me.pRemarkField = value
            End Set
        End Property

        Public Property pSerialno() As Integer
            Get
                Return Me.pSerialnoField
            End Get
            Set
                Me.pSerialnoField = value
            End Set
        End Property

        ''' <summary>
        ''' Each level of nesting adds its own wrapper element named pFdorOrderLineAdditions. For
        ''' example, a line with two additions, each having one addition of its own, holds five
        ''' lines across three levels.
        ''' </summary>
        Public Property pFdorOrderLineAdditions() As GetBaseOrder_Response_FdorOrderLine()
            Get
                Return Me.pFdorOrderLineAdditionsField
            End Get
            Set
                Me.pFdorOrderLineAdditionsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Sub-order within a base order. It has its own id and relation id, optional delivery moment
    ''' ids, a from/until date pair, a remark, and its lines.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseOrder_Response_FdorOrder

        Private pFdorOrderIdField As Integer

        ''' <summary>
        ''' Repeats a relation id that also exists on the parent base order. Nothing here keeps the
        ''' two values in step, so they can disagree after a read.
        ''' </summary>
        Private pBaseRelationIdField As Integer

        ''' <summary>
        ''' The three Fdor delivery moment ids are independent Nullable values, each nil-able in
        ''' XML. Setting one neither clears nor checks the others.
        ''' </summary>
        Private pFdorDeliveryMomentIdField As System.Nullable(Of Integer)

        Private pFdorDeliveryMomentFirstIdField As System.Nullable(Of Integer)

        Private pFdorDeliveryMomentLastIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' These two base moment ids use the General_Identifier type and have no IsNullable marker.
        ''' A Nothing value is therefore left out of the XML rather than written as nil.
        ''' </summary>
        Private pBaseDeliveryMomentFirstIdField As General_Identifier

        Private pBaseDeliveryMomentLastIdField As General_Identifier

        ''' <summary>
        ''' The start of the delivery period is a plain Date. If it is never set, it reads and
        ''' writes as Date.MinValue rather than Nothing.
        ''' </summary>
        Private pDeliveryDateFromField As Date

        ''' <summary>
        ''' The end of the period is Nullable and marked IsNullable. An open-ended period shows up
        ''' as an xsi:nil element and reads back as Nothing.
        ''' </summary>
        Private pDeliveryDateUntilField As System.Nullable(Of Date)

        ''' <summary>
        ''' Free-text remark for the sub-order. It is separate from the remark on each line, and
        ''' neither one is copied into the other.
        ''' </summary>
        Private pRemarkField As String

        ''' <summary>
        ''' Lines of this sub-order. Each line may carry nested additions, so counting all lines
        ''' needs a recursive walk rather than just this array's length.
        ''' </summary>
        Private pFdorOrderLinesField() As GetBaseOrder_Response_FdorOrderLine

        Public Property pFdorOrderId() As Integer
            Get
                Return Me.pFdorOrderIdField
            End Get
            Set
                Me.pFdorOrderIdField = value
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

        ''' <summary>
        ''' Nil-able in XML, so an element with xsi:nil="true" and a missing element both end up as
        ''' Nothing on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pFdorDeliveryMomentId() As System.Nullable(Of Integer)
            Get
                Return Me.pFdorDeliveryMomentIdField
            End Get
            Set
                Me.pFdorDeliveryMomentIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pFdorDeliveryMomentFirstId() As System.Nullable(Of Integer)
            Get
                Return Me.pFdorDeliveryMomentFirstIdField
            End Get
            Set
                Me.pFdorDeliveryMomentFirstIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pFdorDeliveryMomentLastId() As System.Nullable(Of Integer)
            Get
                Return Me.pFdorDeliveryMomentLastIdField
            End Get
            Set
                Me.pFdorDeliveryMomentLastIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the General_Identifier object as stored. It stays Nothing when the element is
        ''' absent from the response.
        ''' </summary>
        Public Property pBaseDeliveryMomentFirstId() As General_Identifier
            Get
                Return Me.pBaseDeliveryMomentFirstIdField
            End Get
            Set
                Me.pBaseDeliveryMomentFirstIdField = value
            End Set
        End Property

        Public Property pBaseDeliveryMomentLastId() As General_Identifier
            Get
                Return Me.pBaseDeliveryMomentLastIdField
            End Get
            Set
                Me.pBaseDeliveryMomentLastIdField = value
            End Set
        End Property

        ''' <summary>
        ''' An unset value reads as Date.MinValue. Callers that need to detect a missing start date
        ''' must compare against that value.
        ''' </summary>
        Public Property pDeliveryDateFrom() As Date
            Get
                Return Me.pDeliveryDateFromField
            End Get
            Set
                Me.pDeliveryDateFromField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pDeliveryDateUntil() As System.Nullable(Of Date)
            Get
                Return Me.pDeliveryDateUntilField
            End Get
            Set
                Me.pDeliveryDateUntilField = value
            End Set
        End Property

        Public Property pRemark() As String
            Get
                Return Me.pRemarkField
            End Get
            Set
                Me.pRemarkField = value
            End Set
        End Property

        Public Property pFdorOrderLines() As GetBaseOrder_Response_FdorOrderLine()
            Get
                Return Me.pFdorOrderLinesField
            End Get
            Set
                Me.pFdorOrderLinesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Root of the order hierarchy. Traversal goes from a base order to its FdorOrder entries, then
    ''' to their FdorOrderLine entries, and then down through pFdorOrderLineAdditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseOrder_Response_BaseOrder

        ''' <summary>
        ''' Key of the base order. It is separate from pOrderNumber, and the two values are not tied
        ''' together here.
        ''' </summary>
        Private pBaseOrderIdField As Integer

        ''' <summary>
        ''' Relation id at base-order level. The sub-orders in pFdorOrders each carry their own
        ''' copy, which may differ.
        ''' </summary>
        Private pBaseRelationIdField As Integer

        ''' <summary>
        ''' A value type, so it is written as 0 when never assigned and reads as 0 when missing.
        ''' </summary>
        Private pOrderNumberField As Integer

        ''' <summary>
        ''' A non-nullable Date. An order read without a completion element shows Date.MinValue
        ''' rather than Nothing.
        ''' </summary>
        Private pCompletionDateTimeField As Date

        ''' <summary>
        ''' Nothing when the response has no sub-order wrapper, and a zero-length array when the
        ''' wrapper is empty.
        ''' </summary>
        Private pFdorOrdersField() As GetBaseOrder_Response_FdorOrder

        Public Property pBaseOrderId() As Integer
            Get
                Return Me.pBaseOrderIdField
            End Get
            Set
                Me.pBaseOrderIdField = value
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

        Public Property pOrderNumber() As Integer
            Get
                Return Me.pOrderNumberField
            End Get
            Set
                Me.pOrderNumberField = value
            End Set
        End Property

        Public Property pCompletionDateTime() As Date
            Get
                Return Me.pCompletionDateTimeField
            End Get
            Set
                Me.pCompletionDateTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored array reference. Changes to its items are seen by every holder of
        ''' this order object.
        ''' </summary>
        Public Property pFdorOrders() As GetBaseOrder_Response_FdorOrder()
            Get
                Return Me.pFdorOrdersField
            End Get
            Set
                Me.pFdorOrdersField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Lookup for mail address types with an id, a code and a description. Its id element is
    ''' pMailAddressTypeId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseMailAddressType_Response_MailAddressType

        ''' <summary>
        ''' 0 when the id element is missing. An id of 0 cannot be told apart from an absent one.
        ''' </summary>
        Private pMailAddressTypeIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pMailAddressTypeId() As Integer
            Get
                Return Me.pMailAddressTypeIdField
            End Get
            Set
                Me.pMailAddressTypeIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Language lookup keyed by pBaseLanguageId, with a description and a pIso2 string. Unlike most
    ''' lookups here, it has no pCode member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseLanguage_Response_Language

        Private pBaseLanguageIdField As Integer

        Private pDescriptionField As String

        ''' <summary>
        ''' The length of pIso2 is not checked here, so any string the response carries is stored as
        ''' is, including Nothing or an empty string.
        ''' </summary>
        Private pIso2Field As String

        Public Property pBaseLanguageId() As Integer
            Get
                Return Me.pBaseLanguageIdField
            End Get
            Set
                Me.pBaseLanguageIdField = value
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

        Public Property pIso2() As String
            Get
                Return Me.pIso2Field
            End Get
            Set
                Me.pIso2Field = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Country lookup with the same layout as the language lookup. Its key is named pCountryId,
    ''' without the Base prefix that the language id uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseCountry_Response_Country

        Private pCountryIdField As Integer

        Private pDescriptionField As String

        ''' <summary>
        ''' Stored unchanged. Nothing here checks the letter case or the length of the code.
        ''' </summary>
        Private pIso2Field As String

        Public Property pCountryId() As Integer
            Get
                Return Me.pCountryIdField
            End Get
            Set
                Me.pCountryIdField = value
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

        Public Property pIso2() As String
            Get
                Return Me.pIso2Field
            End Get
            Set
                Me.pIso2Field = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Lookup for article groups with an id, a code and a description. Nothing here links it to the
    ''' article lookup or to order lines.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseArticleGroup_Response_ArticleGroup

        ''' <summary>
        ''' Comes through as 0 when the element is absent.
        ''' </summary>
        Private pArticleGroupIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pArticleGroupId() As Integer
            Get
                Return Me.pArticleGroupIdField
            End Get
            Set
                Me.pArticleGroupIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Lookup for article content types. It has the same id, code and description layout, with the
    ''' id element named pArticleContentTypeId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseArticleContentType_Response_ArticleContentType

        Private pArticleContentTypeIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pArticleContentTypeId() As Integer
            Get
                Return Me.pArticleContentTypeIdField
            End Get
            Set
                Me.pArticleContentTypeIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Article lookup. The pArticleId here and the pBaseArticleId on order lines are both Integers,
    ''' but nothing in these classes ties one to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseArticle_Response_Article

        ''' <summary>
        ''' Element name pArticleId. Its value defaults to 0 when the element is missing.
        ''' </summary>
        Private pArticleIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pArticleId() As Integer
            Get
                Return Me.pArticleIdField
            End Get
            Set
                Me.pArticleIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Lookup for animal slaughter types with an id, a code and a description. Each of its members
    ''' reads and writes independently of the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalSlaughterType_Response_AnimalSlaughterType

        ''' <summary>
        ''' A value type, so it is always written, as 0 when unset.
        ''' </summary>
        Private pAnimalSlaughterTypeIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pAnimalSlaughterTypeId() As Integer
            Get
                Return Me.pAnimalSlaughterTypeIdField
            End Get
            Set
                Me.pAnimalSlaughterTypeIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Lookup keyed by pAnimalSlaughterSeuropId with a code and a description. Its layout matches
    ''' the other slaughter lookups, but its element names differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalSlaughterSeurop_Response_AnimalSlaughterSeurop

        ''' <summary>
        ''' 0 when absent from the response.
        ''' </summary>
        Private pAnimalSlaughterSeuropIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pAnimalSlaughterSeuropId() As Integer
            Get
                Return Me.pAnimalSlaughterSeuropIdField
            End Get
            Set
                Me.pAnimalSlaughterSeuropIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Lookup for animal slaughter fat entries with an id, a code and a description. No ordering or
    ''' range is enforced on the id.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalSlaughterFat_Response_AnimalSlaughterFat

        ''' <summary>
        ''' Comes through as 0 when the id element is missing.
        ''' </summary>
        Private pAnimalSlaughterFatIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pAnimalSlaughterFatId() As Integer
            Get
                Return Me.pAnimalSlaughterFatIdField
            End Get
            Set
                Me.pAnimalSlaughterFatIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Lookup for animal slaughter color groups. It has the same three-member layout, with the id
    ''' element named pAnimalSlaughterColorGroupId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalSlaughterColorGroup_Response_AnimalSlaughterColorGroup

        ''' <summary>
        ''' Defaults to 0 if the element is absent.
        ''' </summary>
        Private pAnimalSlaughterColorGroupIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pAnimalSlaughterColorGroupId() As Integer
            Get
                Return Me.pAnimalSlaughterColorGroupIdField
            End Get
            Set
                Me.pAnimalSlaughterColorGroupIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Despite the class name, this holds a coded entry with an id, a code and a description, not a
    ''' single free-text remark.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalRemark_Response_AnimalRemark

        ''' <summary>
        ''' 0 when the element is missing, like every other integer key in this namespace.
        ''' </summary>
        Private pAnimalRemarkIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pAnimalRemarkId() As Integer
            Get
                Return Me.pAnimalRemarkIdField
            End Get
            Set
                Me.pAnimalRemarkIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Lookup for animal production targets. The id property carries a Base prefix that the class
    ''' name does not repeat after its underscore.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalProductionTarget_Response_ProductionTarget

        ''' <summary>
        ''' The element name is pBaseAnimalProductionTargetId, and renaming the property changes it.
        ''' </summary>
        Private pBaseAnimalProductionTargetIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pBaseAnimalProductionTargetId() As Integer
            Get
                Return Me.pBaseAnimalProductionTargetIdField
            End Get
            Set
                Me.pBaseAnimalProductionTargetIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Lookup for animal movement types with an id, a code and a description. Code and description
    ''' may each be Nothing after a read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalMovementType_Response_AnimalMovementType

        ''' <summary>
        ''' 0 when absent.
        ''' </summary>
        Private pAnimalMovementTypeIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pAnimalMovementTypeId() As Integer
            Get
                Return Me.pAnimalMovementTypeIdField
            End Get
            Set
                Me.pAnimalMovementTypeIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Lookup for animal health states. Its key is pBaseAnimalHealthStateId, with the Base prefix,
    ''' while the related health-problem key below has none.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalHealthState_Response_AnimalHealthState

        ''' <summary>
        ''' Written on every serialization, as 0 when never set.
        ''' </summary>
        Private pBaseAnimalHealthStateIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pBaseAnimalHealthStateId() As Integer
            Get
                Return Me.pBaseAnimalHealthStateIdField
            End Get
            Set
                Me.pBaseAnimalHealthStateIdField = value
            End Set
        End Property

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
    End Class

    ''' <summary>
    ''' Lookup for animal health problems with an id, a code and a description. Nothing in this
    ''' class connects it to the health-state lookup above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseAnimalHealthProblem_Response_AnimalHealthProblem

        ''' <summary>
        ''' Comes through as 0 when the id element is missing from the response.
        ''' </summary>
        Private pAnimalHealthProblemIdField As Integer

        Private pCodeField As String

        Private pDescriptionField As String

        Public Property pAnimalHealthProblemId() As Integer
            Get
                Return Me.pAnimalHealthProblemIdField
            End Get
            Set
                Me.pAnimalHealthProblemIdField = value
            End Set
        End Property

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
    End Class

End Namespace
