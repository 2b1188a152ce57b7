' Describes the XML shapes of the web service's reply messages, one class per operation, for
' XmlSerializer to read and write. Every class but SaveSlinChain_Request_SlinChain derives from
' Response. Each class only holds data: private backing fields sit behind get/set properties that
' check nothing. The serializer matches XML elements to properties by property name, so renaming a
' property changes the element it expects. Nullable integer ids are marked IsNullable, so an
' absent value travels as an explicit nil element, while plain Integer members are always written
' and default to 0. ExecuteMultiple_Response nests other responses, so one message can return
' several operation results.
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal
    ''' <summary>
    ''' Carries a list of breed items. Serializable allows runtime serialization of instances.
    ''' DebuggerStepThrough makes the debugger skip over these accessors. XmlType places the type in
    ''' the service's XML namespace, so schema type names resolve there rather than in the default
    ''' namespace.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class GetBaseAnimalBreed_Response
        Inherits Response

        ''' <summary>
        ''' Stays Nothing until it is set or deserialized. When it is Nothing the serializer omits
        ''' the element, while an empty array gives an empty wrapper element, so callers must handle
        ''' Nothing and zero length separately.
        ''' </summary>
        Private pAnimalBreedsField() As GetBaseAnimalBreed_Response_AnimalBreed

        ''' <summary>
        ''' With no XmlArray attributes, the serializer writes a wrapper element named pAnimalBreeds
        ''' whose children are named after the item type, GetBaseAnimalBreed_Response_AnimalBreed.
        ''' </summary>
        Public Property pAnimalBreeds() As GetBaseAnimalBreed_Response_AnimalBreed()
            Get
                ' Hands back the stored array reference itself, so a caller that replaces an
                ' element through it changes what this response holds.
                Return Me.pAnimalBreedsField
            End Get
            Set
                Me.pAnimalBreedsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same list shape as the breed response, but for address type items. The same
    ''' Nothing-versus-empty rule applies to pAddressTypes.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class GetBaseAddressType_Response
        Inherits Response

        Private pAddressTypesField() As GetBaseAddressType_Response_AddressType

        ''' <summary>
        ''' The wrapper element is pAddressTypes, with children named
        ''' GetBaseAddressType_Response_AddressType. Renaming either the property or the item class
        ''' changes the XML that is expected.
        ''' </summary>
        Public Property pAddressTypes() As GetBaseAddressType_Response_AddressType()
            Get
                Return Me.pAddressTypesField
            End Get
            Set
                Me.pAddressTypesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries a single optional integer id beyond what Response contributes.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteStadRelationArticle_Response
        Inherits Response

        ''' <summary>
        ''' Nullable(Of Integer) lets the id be absent. Check HasValue before reading Value, because
        ''' Value throws when the id is empty.
        ''' </summary>
        Private pStadRelationArticleIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' IsNullable:=True makes the serializer write the element with xsi:nil="true" when the id
        ''' is Nothing, instead of leaving it out. Such an element reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pStadRelationArticleId() As System.Nullable(Of Integer)
            Get
                Return Me.pStadRelationArticleIdField
            End Get
            Set
                Me.pStadRelationArticleIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same single nullable id shape. The property name pSlinPaymethodId matches the one on
    ''' SaveSlinPayMethod_Response, where it is a plain Integer instead.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteSlinPaymethod_Response
        Inherits Response

        ''' <summary>
        ''' Nothing here means no id was supplied, which is distinct from an id of 0.
        ''' </summary>
        Private pSlinPaymethodIdField As System.Nullable(Of Integer)

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pSlinPaymethodId() As System.Nullable(Of Integer)
            Get
                Return Me.pSlinPaymethodIdField
            End Get
            Set
                Me.pSlinPaymethodIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single nullable id, sharing its name with the non-nullable pSlinInvoiceId of
    ''' SaveSlinInvoice_Response.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteSlinInvoice_Response
        Inherits Response

        Private pSlinInvoiceIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' A nil element and a wholly omitted element both deserialize to Nothing, because the
        ''' backing field keeps its default when no element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pSlinInvoiceId() As System.Nullable(Of Integer)
            Get
                Return Me.pSlinInvoiceIdField
            End Get
            Set
                Me.pSlinInvoiceIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single nullable chain id. SaveSlinChain_Request_SlinChain uses the same property name, type
    ''' and nil handling for pSlinChainId.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteSlinChain_Response
        Inherits Response

        Private pSlinChainIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' In Visual Basic, comparing two Nullable(Of Integer) values with = yields Nothing when
        ''' either side is Nothing, and an If treats that as False. Use HasValue checks or Equals
        ''' when matching this id.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pSlinChainId() As System.Nullable(Of Integer)
            Get
                Return Me.pSlinChainIdField
            End Get
            Set
                Me.pSlinChainIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single nullable relation-article id, the same shape as DeleteStadRelationArticle_Response.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteFdorRelationArticle_Response
        Inherits Response

        ''' <summary>
        ''' Defaults to Nothing, so a new instance serializes as a nil element until an id is
        ''' assigned.
        ''' </summary>
        Private pFdorRelationArticleIdField As System.Nullable(Of Integer)

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pFdorRelationArticleId() As System.Nullable(Of Integer)
            Get
                Return Me.pFdorRelationArticleIdField
            End Get
            Set
                Me.pFdorRelationArticleIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Its only property is named pBaseDeliveryMomentId, exactly as in
    ''' DeleteBaseDeliveryMoment_Response. The two therefore produce identical child elements and
    ''' differ only in their XML type name.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteFdorDeliveryMoment_Response
        Inherits Response

        ''' <summary>
        ''' Kept with the Base-style name as it stands. Changing it to match the class name would
        ''' change the element read from and written to XML.
        ''' </summary>
        Private pBaseDeliveryMomentIdField As System.Nullable(Of Integer)

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pBaseDeliveryMomentId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseDeliveryMomentIdField
            End Get
            Set
                Me.pBaseDeliveryMomentIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single nullable production-type id.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteFdorArticleProductionType_Response
        Inherits Response

        Private pFdorArticleProductionTypeIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' The element name comes from the property name, pFdorArticleProductionTypeId, because no
        ''' ElementName is given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pFdorArticleProductionTypeId() As System.Nullable(Of Integer)
            Get
                Return Me.pFdorArticleProductionTypeIdField
            End Get
            Set
                Me.pFdorArticleProductionTypeIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Declares no members of its own, so its XML holds only what Response contributes. Only its
    ''' distinct type name separates it from other member-less responses.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteExchTreatment_Response
        Inherits Response
    End Class

    ''' <summary>
    ''' Single nullable herd-link id.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteBaseRelationHerd_Response
        Inherits Response

        ''' <summary>
        ''' Unset means Nothing rather than 0, so a consumer cannot mistake an absent id for a real
        ''' one.
        ''' </summary>
        Private pBaseRelationHerdIdField As System.Nullable(Of Integer)

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pBaseRelationHerdId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseRelationHerdIdField
            End Get
            Set
                Me.pBaseRelationHerdIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single nullable animal-link id, the same pattern as the herd variant above.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteBaseRelationAnimal_Response
        Inherits Response

        Private pBaseRelationAnimalIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' An incoming nil element sets this to Nothing; reading Value afterwards throws
        ''' InvalidOperationException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pBaseRelationAnimalId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseRelationAnimalIdField
            End Get
            Set
                Me.pBaseRelationAnimalIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single nullable relation id.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteBaseRelation_Response
        Inherits Response

        Private pBaseRelationIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' GetValueOrDefault turns Nothing into 0. Only use it where 0 cannot be a real id.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pBaseRelationId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseRelationIdField
            End Get
            Set
                Me.pBaseRelationIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single nullable packaging id.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteBasePackaging_Response
        Inherits Response

        Private pBasePackagingIdField As System.Nullable(Of Integer)

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pBasePackagingId() As System.Nullable(Of Integer)
            Get
                Return Me.pBasePackagingIdField
            End Get
            Set
                Me.pBasePackagingIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single nullable delivery-moment id. Its element name is shared with
    ''' DeleteFdorDeliveryMoment_Response.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteBaseDeliveryMoment_Response
        Inherits Response

        Private pBaseDeliveryMomentIdField As System.Nullable(Of Integer)

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pBaseDeliveryMomentId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseDeliveryMomentIdField
            End Get
            Set
                Me.pBaseDeliveryMomentIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single nullable article id.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteBaseArticle_Response
        Inherits Response

        Private pBaseArticleIdField As System.Nullable(Of Integer)

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pBaseArticleId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseArticleIdField
            End Get
            Set
                Me.pBaseArticleIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single nullable id for a movement group item.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteBaseAnimalMovementGroupItem_Response
        Inherits Response

        Private pBaseAnimalMovementGroupItemIdField As System.Nullable(Of Integer)

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pBaseAnimalMovementGroupItemId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseAnimalMovementGroupItemIdField
            End Get
            Set
                Me.pBaseAnimalMovementGroupItemIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single nullable id for a movement group, the parent-level counterpart of the item response
    ''' above.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteBaseAnimalMovementGroup_Response
        Inherits Response

        Private pBaseAnimalMovementGroupIdField As System.Nullable(Of Integer)

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pBaseAnimalMovementGroupId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseAnimalMovementGroupIdField
            End Get
            Set
                Me.pBaseAnimalMovementGroupIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single nullable animal id.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class DeleteBaseAnimal_Response
        Inherits Response

        Private pBaseAnimalIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Widening from Integer to this property is implicit, so assigning a plain id works
        ''' without conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pBaseAnimalId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseAnimalIdField
            End Get
            Set
                Me.pBaseAnimalIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Returns an optional import id plus three plain Integer counts. Only the id can be nil; the
    ''' counts are always written, and they read as 0 when the sender omits them.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class AddExchImportData_Response
        Inherits Response

        Private pExchImportDataIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' The setters accept any Integer, negatives included, and nothing ties the three counts
        ''' together. For example, total 10, failed 3 and processed 12 is stored exactly as given.
        ''' </summary>
        Private pCountTotalField As Integer

        Private pCountFailedField As Integer

        Private pCountProcessedField As Integer

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pExchImportDataId() As System.Nullable(Of Integer)
            Get
                Return Me.pExchImportDataIdField
            End Get
            Set
                Me.pExchImportDataIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Because no XmlElement attribute is present, the element name equals the property name,
        ''' pCountTotal. The same holds for the two counts below.
        ''' </summary>
        Public Property pCountTotal() As Integer
            Get
                Return Me.pCountTotalField
            End Get
            Set
                Me.pCountTotalField = value
            End Set
        End Property

        ''' <summary>
        ''' A sender that leaves this element out is indistinguishable from one that reports 0
        ''' failures.
        ''' </summary>
        Public Property pCountFailed() As Integer
            Get
                Return Me.pCountFailedField
            End Get
            Set
                Me.pCountFailedField = value
            End Set
        End Property

        Public Property pCountProcessed() As Integer
            Get
                Return Me.pCountProcessedField
            End Get
            Set
                Me.pCountProcessedField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Declares no members, like DeleteExchTreatment_Response. Its XML content is only what
    ''' Response provides.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class AddExchHbMeasurement_Response
        Inherits Response
    End Class

    ''' <summary>
    ''' Combines an optional message id with an array of receiver items, so one reply carries both a
    ''' scalar and a list.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class AddExchAnimalInfo_Response
        Inherits Response

        Private pExchAnimalInfoMessageIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' The field name is lower-case, but XML names come from the property. The element is
        ''' therefore Receivers, with a capital R and no p prefix.
        ''' </summary>
        Private receiversField() As AddExchAnimalInfo_Response_Receiver

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pExchAnimalInfoMessageId() As System.Nullable(Of Integer)
            Get
                Return Me.pExchAnimalInfoMessageIdField
            End Get
            Set
                Me.pExchAnimalInfoMessageIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Renaming this property to follow the p-prefix pattern would change the wrapper element
        ''' name and stop existing messages from mapping onto it.
        ''' </summary>
        Public Property Receivers() As AddExchAnimalInfo_Response_Receiver()
            Get
                Return Me.receiversField
            End Get
            Set
                Me.receiversField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Here the message id is a plain Integer, unlike in AddExchAnimalInfo_Response, so it is
    ''' always written and reads as 0 when absent.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class AddExchMessage_Response
        Inherits Response

        Private pExchMessageIdField As Integer

        ''' <summary>
        ''' Nothing and empty are serialized differently, as for the other arrays in this namespace.
        ''' </summary>
        Private pExchMessageReceiversField() As AddExchMessage_Response_ExchMessageReceiver

        Public Property pExchMessageId() As Integer
            Get
                Return Me.pExchMessageIdField
            End Get
            Set
                Me.pExchMessageIdField = value
            End Set
        End Property

        ''' <summary>
        ''' The wrapper element is pExchMessageReceivers, with children named
        ''' AddExchMessage_Response_ExchMessageReceiver.
        ''' </summary>
        Public Property pExchMessageReceivers() As AddExchMessage_Response_ExchMessageReceiver()
            Get
                Return Me.pExchMessageReceiversField
            End Get
            Set
                Me.pExchMessageReceiversField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Mixes a nullable link id with a non-nullable relation id. Only the link id can express
    ''' absence.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class AddBaseUserRelation_Response
        Inherits Response

        Private pBaseRelationLinkIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Always present in XML; an instance that never had it set sends 0.
        ''' </summary>
        Private pBaseUserRelationIdField As Integer

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pBaseRelationLinkId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseRelationLinkIdField
            End Get
            Set
                Me.pBaseRelationLinkIdField = value
            End Set
        End Property

        Public Property pBaseUserRelationId() As Integer
            Get
                Return Me.pBaseUserRelationIdField
            End Get
            Set
                Me.pBaseUserRelationIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single plain Integer user id. Because it is never nil, 0 serves both as the unset value and
    ''' as any id that is really 0.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class AddBaseUser_Response
        Inherits Response

        Private pBaseUserIdField As Integer

        Public Property pBaseUserId() As Integer
            Get
                Return Me.pBaseUserIdField
            End Get
            Set
                Me.pBaseUserIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds the nullable session key, two integers and two strings. The strings carry no
    ''' IsNullable, so when they are Nothing the serializer leaves their elements out, and reading a
    ''' message without them leaves them Nothing.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class SessionRecovery_Response
        Inherits Response

        Private pBaseWebserviceSessionIdField As System.Nullable(Of Integer)

        Private pSessionIdField As Integer

        Private pSessionSerialnoField As Integer

        ''' <summary>
        ''' The serializer escapes string content when writing. Markup inside the message text
        ''' therefore survives as text rather than becoming nested XML.
        ''' </summary>
        Private pRequestMessageField As String

        Private pResponseMessageField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pBaseWebserviceSessionId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseWebserviceSessionIdField
            End Get
            Set
                Me.pBaseWebserviceSessionIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Both integers below are written even when unset, so 0 is what a receiver sees for either
        ''' if the sender never assigned it.
        ''' </summary>
        Public Property pSessionId() As Integer
            Get
                Return Me.pSessionIdField
            End Get
            Set
                Me.pSessionIdField = value
            End Set
        End Property

        Public Property pSessionSerialno() As Integer
            Get
                Return Me.pSessionSerialnoField
            End Get
            Set
                Me.pSessionSerialnoField = value
            End Set
        End Property

        Public Property pRequestMessage() As String
            Get
                Return Me.pRequestMessageField
            End Get
            Set
                Me.pRequestMessageField = value
            End Set
        End Property

        Public Property pResponseMessage() As String
            Get
                Return Me.pResponseMessageField
            End Get
            Set
                Me.pResponseMessageField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Only the nullable session key, the same declaration as the first member of
    ''' SessionOpen_Response and SessionRecovery_Response.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class SessionClose_Response
        Inherits Response

        Private pBaseWebserviceSessionIdField As System.Nullable(Of Integer)

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pBaseWebserviceSessionId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseWebserviceSessionIdField
            End Get
            Set
                Me.pBaseWebserviceSessionIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Three ids with different nullability. pBaseWebserviceSessionId may be nil, while the client
    ''' and session ids are always written.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class SessionOpen_Response
        Inherits Response

        Private pBaseWebserviceSessionIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' A plain Integer, so code that must detect whether the service supplied it has no way to
        ''' do so from this value alone.
        ''' </summary>
        Private pWebserviceClientIdField As Integer

        Private pWebserviceSessionIdField As Integer

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pBaseWebserviceSessionId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseWebserviceSessionIdField
            End Get
            Set
                Me.pBaseWebserviceSessionIdField = value
            End Set
        End Property

        Public Property pWebserviceClientId() As Integer
            Get
                Return Me.pWebserviceClientIdField
            End Get
            Set
                Me.pWebserviceClientIdField = value
            End Set
        End Property

        Public Property pWebserviceSessionId() As Integer
            Get
                Return Me.pWebserviceSessionIdField
            End Get
            Set
                Me.pWebserviceSessionIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Each element of pResponses is typed as the base Response, so one message can return results
    ''' of different operations in array order.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class ExecuteMultiple_Response
        Inherits Response

        ''' <summary>
        ''' When Nothing, no pResponses element is written at all. When empty, the wrapper element
        ''' appears with no children.
        ''' </summary>
        Private pResponsesField() As Response

        ''' <summary>
        ''' The serializer can only write or read a derived item if that type is known to it, for
        ''' example through XmlInclude on Response or extra types passed to the XmlSerializer
        ''' constructor. Since this class also derives from Response, items may themselves be
        ''' ExecuteMultiple_Response, nesting to any depth.
        ''' </summary>
        Public Property pResponses() As Response()
            Get
                Return Me.pResponsesField
            End Get
            Set
                Me.pResponsesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single nullable order id.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class UpdateFdorOrderState_Response
        Inherits Response

        Private pFdorOrderIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Same nil behaviour as the delete responses: Nothing becomes xsi:nil rather than a
        ''' missing element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pFdorOrderId() As System.Nullable(Of Integer)
            Get
                Return Me.pFdorOrderIdField
            End Get
            Set
                Me.pFdorOrderIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a nullable feed schedule id with a plain schedule id.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class SaveStadSchedule_Response
        Inherits Response

        Private pStadFeedScheduleIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Defaults to 0 and is always serialized, unlike pStadFeedScheduleId, which can be nil.
        ''' </summary>
        Private pStadScheduleIdField As Integer

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pStadFeedScheduleId() As System.Nullable(Of Integer)
            Get
                Return Me.pStadFeedScheduleIdField
            End Get
            Set
                Me.pStadFeedScheduleIdField = value
            End Set
        End Property

        Public Property pStadScheduleId() As Integer
            Get
                Return Me.pStadScheduleIdField
            End Get
            Set
                Me.pStadScheduleIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Unlike DeleteStadRelationArticle_Response, the id here is a plain Integer. Code handling
    ''' both must convert: widening to Nullable is implicit, while narrowing back needs Value, which
    ''' throws when empty, or GetValueOrDefault, which yields 0.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class SaveStadRelationArticle_Response
        Inherits Response

        Private pStadRelationArticleIdField As Integer

        Public Property pStadRelationArticleId() As Integer
            Get
                Return Me.pStadRelationArticleIdField
            End Get
            Set
                Me.pStadRelationArticleIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single plain Integer product id.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class SaveSlhsProduct_Response
        Inherits Response

        Private pSlhsProductIdField As Integer

        ''' <summary>
        ''' Element name pSlhsProductId; an unset value serializes as 0.
        ''' </summary>
        Public Property pSlhsProductId() As Integer
            Get
                Return Me.pSlhsProductIdField
            End Get
            Set
                Me.pSlhsProductIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single plain Integer pay-method id. Note the capital M in the class name versus the
    ''' lower-case m in DeleteSlinPaymethod_Response. Both classes still share the property name
    ''' pSlinPaymethodId.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class SaveSlinPayMethod_Response
        Inherits Response

        Private pSlinPaymethodIdField As Integer

        Public Property pSlinPaymethodId() As Integer
            Get
                Return Me.pSlinPaymethodIdField
            End Get
            Set
                Me.pSlinPaymethodIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single plain Integer invoice id, the non-nullable partner of DeleteSlinInvoice_Response.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class SaveSlinInvoice_Response
        Inherits Response

        Private pSlinInvoiceIdField As Integer

        Public Property pSlinInvoiceId() As Integer
            Get
                Return Me.pSlinInvoiceIdField
            End Get
            Set
                Me.pSlinInvoiceIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' It has no Inherits clause, so it is a plain item type rather than a response and cannot be
    ''' placed in ExecuteMultiple_Response.pResponses. It still carries the same XmlType namespace
    ''' as the responses.
    ''' </summary>
    <Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")> _
    Public Class SaveSlinChain_Request_SlinChain

        ''' <summary>
        ''' Nullable, so a chain item can be sent without an id as a nil element. The pCode and
        ''' pDescription strings alongside it are omitted when Nothing.
        ''' </summary>
        Private pSlinChainIdField As System.Nullable(Of Integer)

        Private pCodeField As String

        Private pDescriptionField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pSlinChainId() As System.Nullable(Of Integer)
            Get
                Return Me.pSlinChainIdField
            End Get
            Set
                Me.pSlinChainIdField = value
            End Set
        End Property

        ''' <summary>
        ''' No length or format check is made on the code. Any string, including an empty one, is
        ''' stored and serialized as given.
        ''' </summary>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set
                Me.pCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' An empty string is written as an empty element, while Nothing leaves the element out.
        ''' Readers therefore see "" and Nothing as different values.
        ''' </summary>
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
