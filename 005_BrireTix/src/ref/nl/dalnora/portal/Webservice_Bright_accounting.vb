' Holds data that XmlSerializer writes to and reads from XML elements in one shared namespace:
' relations with lists of addresses, mail addresses, numbers and phones, plus packagings, delivery
' moments, articles, animal movement groups and group items, and blood entries. Every class pairs
' private backing fields with public read-write properties that only store and return values. No
' class validates, defaults or links its members. General_Identifier and General_Translation
' appear as nested members in several classes. Empty Nullable members are written as nil elements,
' while null strings, objects and arrays are left out. Plain Integer, Decimal and Date members are
' written even when unset.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace ref.nl.dalnora.portal

    ''' <summary>
    ''' Every class here carries the same attributes. Serializable lets runtime serializers copy the
    ''' private fields by their field names. DebuggerStepThrough makes the debugger step over the
    ''' accessors. XmlType places the type in the shared namespace. Renaming a backing field
    ''' therefore affects runtime serialization, while renaming a public property changes the XML
    ''' element name that XmlSerializer writes and expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>
    Public Class SaveBaseRelation_Request_Relation
        Inherits Object

        ''' <summary>
        ''' Integer key kept apart from the General_Identifier in pBaseRelationIdField. Neither is
        ''' derived from the other, so a caller can fill one, both or neither, and nothing in this
        ''' class checks that they agree.
        ''' </summary>
        Private pRelationIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Stays Nothing until a caller assigns an instance. A Nothing reference is left out of the
        ''' written XML instead of being sent as nil, because this property has no IsNullable
        ''' setting.
        ''' </summary>
        Private pBaseRelationIdField As General_Identifier

        ''' <summary>
        ''' Strings are stored exactly as given, with no trimming or length check. Nothing means the
        ''' element is absent from the output, while any assigned text is written as the element's
        ''' content.
        ''' </summary>
        Private pCompanyNameField As String

        ''' <summary>
        ''' Stored independently of pCompanyNameField; no setter here fills one from the other.
        ''' </summary>
        Private pSearchCodeField As String

        ''' <summary>
        ''' Three-state flag: Nothing, True or False. With IsNullable:=True, Nothing is written as
        ''' an element marked xsi:nil="true", and True and False as the text true and false. Reading
        ''' the XML back maps them the same way, and a missing element also leaves Nothing.
        ''' </summary>
        Private pStadRelationYNField As System.Nullable(Of Boolean)

        ''' <summary>
        ''' The five flags in this class are separate fields with no shared rule. Several can be
        ''' True at once, and this class never rejects any combination.
        ''' </summary>
        Private pFdorRelationYNField As System.Nullable(Of Boolean)

        Private pSlinRelationYNField As System.Nullable(Of Boolean)

        Private pExchRelationYNField As System.Nullable(Of Boolean)

        Private pSlhsRelationYNField As System.Nullable(Of Boolean)

        ''' <summary>
        ''' pBaseLanguageId and pBaseLanguageCode are stored side by side without any
        ''' synchronization. Changing one through its setter leaves the other at its old value, so
        ''' callers that change one usually need to set or clear the other too.
        ''' </summary>
        Private pBaseLanguageIdField As System.Nullable(Of Integer)

        Private pBaseLanguageCodeField As String

        ''' <summary>
        ''' Arrays are stored by reference: the setter keeps the caller's array, not a copy, so
        ''' editing its elements after assignment changes what the next serialization writes.
        ''' Nothing omits the list entirely, while a zero-length array produces an empty wrapper
        ''' element.
        ''' </summary>
        Private pRelationAddressesField() As SaveBaseRelation_Request_RelationAddress

        ''' <summary>
        ''' Follows the same reference rules as pRelationAddressesField. The four lists are
        ''' independent and may differ in length; nothing pairs their entries by index.
        ''' </summary>
        Private pRelationMailAddressesField() As SaveBaseRelation_Request_RelationMailAddress

        Private pRelationNumbersField() As SaveBaseRelation_Request_RelationNumber

        Private pRelationPhonesField() As SaveBaseRelation_Request_RelationPhone

        ''' <summary>
        ''' The id and code here follow the same unsynchronized pattern as the language pair above.
        ''' </summary>
        Private pAnimalCategoryVeesaldoIdField As System.Nullable(Of Integer)

        Private pAnimalCategoryVeesaldoCodeField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pRelationId() As System.Nullable(Of Integer)
            Get
                ' Returns the stored value unchanged. On reading, both a nil element and a missing
                ' element leave this at Nothing, because the field starts as Nothing and the
                ' serializer only assigns it for elements it finds.
                Return Me.pRelationIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' No range check is made, so zero or negative values are accepted and sent as
                ' written; for example, -1 goes out as the text -1.
                Me.pRelationIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pBaseRelationId() As General_Identifier
            Get
                Return Me.pBaseRelationIdField
            End Get
            Set(ByVal value As General_Identifier)
                Me.pBaseRelationIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pCompanyName() As String
            Get
                Return Me.pCompanyNameField
            End Get
            Set(ByVal value As String)
                Me.pCompanyNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pSearchCode() As String
            Get
                Return Me.pSearchCodeField
            End Get
            Set(ByVal value As String)
                Me.pSearchCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pStadRelationYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pStadRelationYNField
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                Me.pStadRelationYNField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pFdorRelationYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pFdorRelationYNField
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                Me.pFdorRelationYNField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pSlinRelationYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pSlinRelationYNField
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                Me.pSlinRelationYNField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pExchRelationYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pExchRelationYNField
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                Me.pExchRelationYNField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pSlhsRelationYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pSlhsRelationYNField
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                Me.pSlhsRelationYNField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pBaseLanguageId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseLanguageIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pBaseLanguageIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pBaseLanguageCode() As String
            Get
                Return Me.pBaseLanguageCodeField
            End Get
            Set(ByVal value As String)
                Me.pBaseLanguageCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pRelationAddresses() As SaveBaseRelation_Request_RelationAddress()
            Get
                ' Returns the live array, not a copy. An element replaced through this reference
                ' is seen by every holder of this object and by the next serialization.
                Return Me.pRelationAddressesField
            End Get
            Set(ByVal value() As SaveBaseRelation_Request_RelationAddress)
                ' When reading XML, the serializer builds a new array from the wrapper's child
                ' elements and assigns it here. After a round trip, this field therefore holds a
                ' different array instance from the one originally sent.
                Me.pRelationAddressesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pRelationMailAddresses() As SaveBaseRelation_Request_RelationMailAddress()
            Get
                Return Me.pRelationMailAddressesField
            End Get
            Set(ByVal value() As SaveBaseRelation_Request_RelationMailAddress)
                Me.pRelationMailAddressesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pRelationNumbers() As SaveBaseRelation_Request_RelationNumber()
            Get
                Return Me.pRelationNumbersField
            End Get
            Set(ByVal value() As SaveBaseRelation_Request_RelationNumber)
                Me.pRelationNumbersField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pRelationPhones() As SaveBaseRelation_Request_RelationPhone()
            Get
                Return Me.pRelationPhonesField
            End Get
            Set(ByVal value() As SaveBaseRelation_Request_RelationPhone)
                Me.pRelationPhonesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pAnimalCategoryVeesaldoId() As System.Nullable(Of Integer)
            Get
                Return Me.pAnimalCategoryVeesaldoIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pAnimalCategoryVeesaldoIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pAnimalCategoryVeesaldoCode() As String
            Get
                Return Me.pAnimalCategoryVeesaldoCodeField
            End Get
            Set(ByVal value As String)
                Me.pAnimalCategoryVeesaldoCodeField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>
    Public Class SaveBasePackaging_Request_BasePackaging
        Inherits Object

        ''' <summary>
        ''' Integer key that exists alongside pBasePackagingIdV2Field. Each is written under its own
        ''' element, and the class keeps no link between them.
        ''' </summary>
        Private pBasePackagingIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Nothing leaves this element out of the output. An assigned General_Identifier is written
        ''' as a nested element containing that object's own members.
        ''' </summary>
        Private pBasePackagingIdV2Field As General_Identifier

        ''' <summary>
        ''' The group id and pBasePackagingGroupCodeField are a separate pair that is stored but
        ''' never cross-checked here.
        ''' </summary>
        Private pBasePackagingGroupIdField As System.Nullable(Of Integer)

        Private pBasePackagingGroupCodeField As String

        Private pCodeField As String

        Private pDescriptionField As String

        ''' <summary>
        ''' Optional nested General_Translation. Nothing omits it, so the output then carries no
        ''' translated texts beside the single pDescription string.
        ''' </summary>
        Private pDescriptionTranslationField As General_Translation

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pBasePackagingId() As System.Nullable(Of Integer)
            Get
                ' IsNullable:=True keeps this element present even without a value, so readers
                ' always find the element and see xsi:nil when it holds Nothing.
                Return Me.pBasePackagingIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pBasePackagingIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pBasePackagingIdV2() As General_Identifier
            Get
                Return Me.pBasePackagingIdV2Field
            End Get
            Set(ByVal value As General_Identifier)
                ' Assigns the reference as given. Later edits to the General_Identifier object
                ' remain visible through this property.
                Me.pBasePackagingIdV2Field = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pBasePackagingGroupId() As System.Nullable(Of Integer)
            Get
                Return Me.pBasePackagingGroupIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pBasePackagingGroupIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pBasePackagingGroupCode() As String
            Get
                Return Me.pBasePackagingGroupCodeField
            End Get
            Set(ByVal value As String)
                Me.pBasePackagingGroupCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set(ByVal value As String)
                Me.pCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set(ByVal value As String)
                Me.pDescriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pDescriptionTranslation() As General_Translation
            Get
                Return Me.pDescriptionTranslationField
            End Get
            Set(ByVal value As General_Translation)
                ' One General_Translation instance can be assigned to several objects. Because
                ' only the reference is stored, an edit to it appears in every one of them.
                Me.pDescriptionTranslationField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>
    Public Class General_Translation
        Inherits Object

        ''' <summary>
        ''' The five string members are independent, and the class applies no fallback between them.
        ''' A member left as Nothing is omitted from the output, so a reader sees only the members
        ''' that were set.
        ''' </summary>
        Private pNLField As String

        Private pDEField As String

        Private pENField As String

        Private pFRField As String

        Private pHUField As String

        '''<remarks/>
        Public Property pNL() As String
            Get
                ' Returns exactly what was stored. The getter never substitutes another member,
                ' such as pEN, when this one is Nothing.
                Return Me.pNLField
            End Get
            Set(ByVal value As String)
                Me.pNLField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pDE() As String
            Get
                Return Me.pDEField
            End Get
            Set(ByVal value As String)
                ' Stores the value as given. No check ties pDE to the other members or to any
                ' description string held by the containing object.
                Me.pDEField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pEN() As String
            Get
                Return Me.pENField
            End Get
            Set(ByVal value As String)
                Me.pENField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pFR() As String
            Get
                Return Me.pFRField
            End Get
            Set(ByVal value As String)
                Me.pFRField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pHU() As String
            Get
                Return Me.pHUField
            End Get
            Set(ByVal value As String)
                ' The setter accepts any text, including Nothing, which removes this member from
                ' the next serialized output.
                Me.pHUField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>
    Public Class SaveBaseDeliveryMoment_Request_BaseDeliveryMoment
        Inherits Object

        ''' <summary>
        ''' Identifier object for this entry. Nothing omits it from the written XML rather than
        ''' sending nil.
        ''' </summary>
        Private pBaseDeliveryMomentIdField As General_Identifier

        Private pCodeField As String

        Private pDescriptionField As String

        ''' <summary>
        ''' This is a plain Integer, not a Nullable one, so it is always written. An instance whose
        ''' pSerialno was never set still sends 0, and a reader cannot tell that apart from an
        ''' explicit 0.
        ''' </summary>
        Private pSerialnoField As Integer

        ''' <summary>
        ''' Three-state flag written as true, false or nil. No rule here stops several instances
        ''' from each having True.
        ''' </summary>
        Private pIsDefaultYNField As System.Nullable(Of Boolean)

        ''' <summary>
        ''' Nothing is written as nil. A value is written as an xs:dateTime string that includes its
        ''' time part, and the Date's Kind decides whether an offset or a Z suffix is added.
        ''' </summary>
        Private pDateUntilField As System.Nullable(Of Date)

        '''<remarks/>
        Public Property pBaseDeliveryMomentId() As General_Identifier
            Get
                Return Me.pBaseDeliveryMomentIdField
            End Get
            Set(ByVal value As General_Identifier)
                Me.pBaseDeliveryMomentIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set(ByVal value As String)
                Me.pCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set(ByVal value As String)
                Me.pDescriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pSerialno() As Integer
            Get
                Return Me.pSerialnoField
            End Get
            Set(ByVal value As Integer)
                ' Accepts any Integer, including negatives. Nothing checks that serial numbers are
                ' unique or in order across instances.
                Me.pSerialnoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pIsDefaultYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pIsDefaultYNField
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                Me.pIsDefaultYNField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pDateUntil() As System.Nullable(Of Date)
            Get
                Return Me.pDateUntilField
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                ' Stores the Date exactly as given, including its Kind. Converting to another Kind
                ' before assignment changes the offset that appears in the output.
                Me.pDateUntilField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>
    Public Class SaveBaseArticle_Request_Article
        Inherits Object

        ''' <summary>
        ''' Integer key kept alongside pBaseArticleIdV2Field. Each is serialized under its own
        ''' element, and nothing here keeps them consistent.
        ''' </summary>
        Private pBaseArticleIdField As System.Nullable(Of Integer)

        Private pBaseArticleIdV2Field As General_Identifier

        Private pCodeField As String

        Private pSearchCodeField As String

        Private pDescriptionField As String

        ''' <summary>
        ''' Optional translation object. Nothing leaves it out, so only pDescription carries text
        ''' for this article.
        ''' </summary>
        Private pDescriptionTranslationField As General_Translation

        ''' <summary>
        ''' The two flags and the three packaging values that follow are independent Nullable
        ''' members. Any subset can be set; for example, a quantity of 2.5 with both ids left
        ''' Nothing is written as 2.5 beside two nil elements.
        ''' </summary>
        Private pFdorArticleYNField As System.Nullable(Of Boolean)

        Private pFdorAdditionYNField As System.Nullable(Of Boolean)

        Private pFdorPackagingBasePackagingIdField As System.Nullable(Of Integer)

        Private pFdorPackagingBaseUnitIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Decimal values are written in invariant culture. For example, 2.5 goes out as 2.5 with a
        ''' period even when the thread culture uses a comma separator, and it is parsed the same
        ''' way on reading.
        ''' </summary>
        Private pFdorPackagingQuantityField As System.Nullable(Of Decimal)

        Private pSlhsArticleYNField As System.Nullable(Of Boolean)

        Private pSlhsArticleGroupIdField As System.Nullable(Of Integer)

        Private pSlhsArticleGroupCodeField As String

        ''' <summary>
        ''' This is a General_Identifier, while the neighbouring ids are Integer?. When empty, this
        ''' element is left out, whereas an empty Integer? id is still written as nil.
        ''' </summary>
        Private pSlhsPackagingIdField As General_Identifier

        Private pSlhsQuantityUnitIdField As System.Nullable(Of Integer)

        Private pSlhsQuantityUnitCodeField As String

        ''' <summary>
        ''' Decimal keeps its scale, so a price assigned as 12.50D is written as 12.50, not 12.5. No
        ''' rounding or range check is applied before output.
        ''' </summary>
        Private pSlhsPriceValueField As System.Nullable(Of Decimal)

        ''' <summary>
        ''' pSlhsPriceUnitIdField and pSlhsPriceUnitCodeField are stored independently, just like
        ''' the quantity unit pair above them.
        ''' </summary>
        Private pSlhsPriceUnitIdField As System.Nullable(Of Integer)

        Private pSlhsPriceUnitCodeField As String

        ''' <summary>
        ''' Plain string stored as given; Nothing omits it from the output.
        ''' </summary>
        Private pSlhsPluCodeField As String

        Private pStadArticleYNField As System.Nullable(Of Boolean)

        Private pStadArticleGroupIdField As System.Nullable(Of Integer)

        Private pStadEnterStockYNField As System.Nullable(Of Boolean)

        Private pStadEnterDrymatterYNField As System.Nullable(Of Boolean)

        ''' <summary>
        ''' The six Decimal? defaults that start here are each written independently. Nothing is
        ''' sent as nil rather than 0, so a reader can distinguish "no default" from a default of
        ''' zero.
        ''' </summary>
        Private pStadDefaultDrymatterField As System.Nullable(Of Decimal)

        Private pStadDefaultVEVIField As System.Nullable(Of Decimal)

        Private pStadDefaultIronField As System.Nullable(Of Decimal)

        Private pStadDefaultProteinField As System.Nullable(Of Decimal)

        Private pStadDefaultCorrectionIncreaseField As System.Nullable(Of Decimal)

        Private pStadDefaultCorrectionMilkField As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Nullable Integer with no range check. Any value, including 0, is written as given.
        ''' </summary>
        Private pStadArticleContentTypeIdField As System.Nullable(Of Integer)

        Private pStadMilkSubstituteYNField As System.Nullable(Of Boolean)

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pBaseArticleId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseArticleIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Stores the key without comparing it to pBaseArticleIdV2, so the two ids can
                ' disagree.
                Me.pBaseArticleIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pBaseArticleIdV2() As General_Identifier
            Get
                Return Me.pBaseArticleIdV2Field
            End Get
            Set(ByVal value As General_Identifier)
                Me.pBaseArticleIdV2Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set(ByVal value As String)
                Me.pCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pSearchCode() As String
            Get
                Return Me.pSearchCodeField
            End Get
            Set(ByVal value As String)
                Me.pSearchCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set(ByVal value As String)
                Me.pDescriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pDescriptionTranslation() As General_Translation
            Get
                Return Me.pDescriptionTranslationField
            End Get
            Set(ByVal value As General_Translation)
                Me.pDescriptionTranslationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pFdorArticleYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pFdorArticleYNField
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                ' Setting Nothing after a value was assigned turns the next output of this element
                ' back into nil.
                Me.pFdorArticleYNField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pFdorAdditionYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pFdorAdditionYNField
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                Me.pFdorAdditionYNField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pFdorPackagingBasePackagingId() As System.Nullable(Of Integer)
            Get
                Return Me.pFdorPackagingBasePackagingIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pFdorPackagingBasePackagingIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pFdorPackagingBaseUnitId() As System.Nullable(Of Integer)
            Get
                Return Me.pFdorPackagingBaseUnitIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pFdorPackagingBaseUnitIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pFdorPackagingQuantity() As System.Nullable(Of Decimal)
            Get
                Return Me.pFdorPackagingQuantityField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Accepts any Decimal, including zero and negative quantities, with no scale limit
                ' beyond what Decimal itself allows.
                Me.pFdorPackagingQuantityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pSlhsArticleYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pSlhsArticleYNField
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                Me.pSlhsArticleYNField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pSlhsArticleGroupId() As System.Nullable(Of Integer)
            Get
                Return Me.pSlhsArticleGroupIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pSlhsArticleGroupIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pSlhsArticleGroupCode() As String
            Get
                Return Me.pSlhsArticleGroupCodeField
            End Get
            Set(ByVal value As String)
                Me.pSlhsArticleGroupCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pSlhsPackagingId() As General_Identifier
            Get
                Return Me.pSlhsPackagingIdField
            End Get
            Set(ByVal value As General_Identifier)
                Me.pSlhsPackagingIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pSlhsQuantityUnitId() As System.Nullable(Of Integer)
            Get
                Return Me.pSlhsQuantityUnitIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pSlhsQuantityUnitIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pSlhsQuantityUnitCode() As String
            Get
                Return Me.pSlhsQuantityUnitCodeField
            End Get
            Set(ByVal value As String)
                Me.pSlhsQuantityUnitCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pSlhsPriceValue() As System.Nullable(Of Decimal)
            Get
                Return Me.pSlhsPriceValueField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Accepts any Decimal? value. The price unit members are not consulted, so a price
                ' can be sent without any unit.
                Me.pSlhsPriceValueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pSlhsPriceUnitId() As System.Nullable(Of Integer)
            Get
                Return Me.pSlhsPriceUnitIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pSlhsPriceUnitIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pSlhsPriceUnitCode() As String
            Get
                Return Me.pSlhsPriceUnitCodeField
            End Get
            Set(ByVal value As String)
                Me.pSlhsPriceUnitCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pSlhsPluCode() As String
            Get
                Return Me.pSlhsPluCodeField
            End Get
            Set(ByVal value As String)
                Me.pSlhsPluCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pStadArticleYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pStadArticleYNField
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                Me.pStadArticleYNField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pStadArticleGroupId() As System.Nullable(Of Integer)
            Get
                Return Me.pStadArticleGroupIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pStadArticleGroupIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pStadEnterStockYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pStadEnterStockYNField
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                Me.pStadEnterStockYNField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pStadEnterDrymatterYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pStadEnterDrymatterYNField
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                Me.pStadEnterDrymatterYNField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pStadDefaultDrymatter() As System.Nullable(Of Decimal)
            Get
                Return Me.pStadDefaultDrymatterField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Stores the value as given. No relation to pStadEnterDrymatterYN is enforced, so
                ' a default can be sent while that flag is False or Nothing.
                Me.pStadDefaultDrymatterField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pStadDefaultVEVI() As System.Nullable(Of Decimal)
            Get
                Return Me.pStadDefaultVEVIField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.pStadDefaultVEVIField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pStadDefaultIron() As System.Nullable(Of Decimal)
            Get
                Return Me.pStadDefaultIronField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.pStadDefaultIronField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pStadDefaultProtein() As System.Nullable(Of Decimal)
            Get
                Return Me.pStadDefaultProteinField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.pStadDefaultProteinField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pStadDefaultCorrectionIncrease() As System.Nullable(Of Decimal)
            Get
                Return Me.pStadDefaultCorrectionIncreaseField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.pStadDefaultCorrectionIncreaseField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pStadDefaultCorrectionMilk() As System.Nullable(Of Decimal)
            Get
                Return Me.pStadDefaultCorrectionMilkField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.pStadDefaultCorrectionMilkField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pStadArticleContentTypeId() As System.Nullable(Of Integer)
            Get
                Return Me.pStadArticleContentTypeIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pStadArticleContentTypeIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pStadMilkSubstituteYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pStadMilkSubstituteYNField
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                ' Last member of the article. Like every other flag here, Nothing is written as a
                ' nil element.
                Me.pStadMilkSubstituteYNField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>
    Public Class SaveBaseAnimalMovementGroupItem_Request_AnimalMovementGroupItem
        Inherits Object

        ''' <summary>
        ''' The four General_Identifier references that start here can each be Nothing, in which
        ''' case that element is left out. Nothing in this class enforces a match between
        ''' pBaseAnimalMovementGroupIdField and any group object.
        ''' </summary>
        Private pBaseAnimalMovementGroupItemIdField As General_Identifier

        Private pBaseAnimalMovementGroupIdField As General_Identifier

        Private pBaseAnimalIdField As General_Identifier

        Private pBaseRelationHerdIdField As General_Identifier

        ''' <summary>
        ''' The weight and amount fields are separate Decimal? values. No total or per-unit value is
        ''' derived from them here.
        ''' </summary>
        Private pWeightField As System.Nullable(Of Decimal)

        Private pAmountField As System.Nullable(Of Decimal)

        ''' <summary>
        ''' The production target, classification and remark members form three id-and-code pairs.
        ''' Each half is stored and written on its own without cross-checking.
        ''' </summary>
        Private pBaseAnimalProductionTargetIdField As System.Nullable(Of Integer)

        Private pBaseAnimalProductionTargetCodeField As String

        Private pBaseAnimalClassificationIdField As System.Nullable(Of Integer)

        Private pBaseAnimalClassificationCodeField As String

        Private pBaseAnimalRemarkIdField As System.Nullable(Of Integer)

        Private pBaseAnimalRemarkCodeField As String

        '''<remarks/>
        Public Property pBaseAnimalMovementGroupItemId() As General_Identifier
            Get
                ' Returns the stored reference, which stays Nothing for a new instance until a
                ' caller or the serializer assigns one.
                Return Me.pBaseAnimalMovementGroupItemIdField
            End Get
            Set(ByVal value As General_Identifier)
                Me.pBaseAnimalMovementGroupItemIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pBaseAnimalMovementGroupId() As General_Identifier
            Get
                Return Me.pBaseAnimalMovementGroupIdField
            End Get
            Set(ByVal value As General_Identifier)
                Me.pBaseAnimalMovementGroupIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pBaseAnimalId() As General_Identifier
            Get
                Return Me.pBaseAnimalIdField
            End Get
            Set(ByVal value As General_Identifier)
                Me.pBaseAnimalIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pBaseRelationHerdId() As General_Identifier
            Get
                Return Me.pBaseRelationHerdIdField
            End Get
            Set(ByVal value As General_Identifier)
                Me.pBaseRelationHerdIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pWeight() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Accepts any Decimal, including zero or negative values, and keeps its scale in
                ' the output.
                Me.pWeightField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pAmount() As System.Nullable(Of Decimal)
            Get
                Return Me.pAmountField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Setting Nothing writes a nil element; it does not drop the element.
                Me.pAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pBaseAnimalProductionTargetId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseAnimalProductionTargetIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pBaseAnimalProductionTargetIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pBaseAnimalProductionTargetCode() As String
            Get
                Return Me.pBaseAnimalProductionTargetCodeField
            End Get
            Set(ByVal value As String)
                Me.pBaseAnimalProductionTargetCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pBaseAnimalClassificationId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseAnimalClassificationIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pBaseAnimalClassificationIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pBaseAnimalClassificationCode() As String
            Get
                Return Me.pBaseAnimalClassificationCodeField
            End Get
            Set(ByVal value As String)
                Me.pBaseAnimalClassificationCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pBaseAnimalRemarkId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseAnimalRemarkIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pBaseAnimalRemarkIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pBaseAnimalRemarkCode() As String
            Get
                Return Me.pBaseAnimalRemarkCodeField
            End Get
            Set(ByVal value As String)
                ' Plain string setter; Nothing removes the element from the next output.
                Me.pBaseAnimalRemarkCodeField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>
    Public Class SaveBaseAnimalMovementGroup_Request_AnimalMovementGroup
        Inherits Object

        ''' <summary>
        ''' Integer? key kept beside the General_Identifier in pBaseAnimalMovementGroupIdField, with
        ''' no link between the two.
        ''' </summary>
        Private pAnimalMovementGroupIdField As System.Nullable(Of Integer)

        Private pCodeField As String

        Private pDescriptionField As String

        Private pBaseAnimalMovementGroupIdField As General_Identifier

        Private pBaseRelationIdField As General_Identifier

        Private pAnimalMovementTypeIdField As System.Nullable(Of Integer)

        Private pAnimalMovementTypeCodeField As String

        ''' <summary>
        ''' This Date is not Nullable, so it is always written. If never assigned, it holds
        ''' Date.MinValue, and that value is what gets sent.
        ''' </summary>
        Private pDateMovementField As Date

        ''' <summary>
        ''' Nullable and written as nil when empty. No check compares it to pDateMovementField, so
        ''' any order of the two dates is accepted.
        ''' </summary>
        Private pDateReportField As System.Nullable(Of Date)

        ''' <summary>
        ''' pOriginField text and pOriginIdField identifier are independent. Either, both or neither
        ''' can be set, and the same holds for the destination pair below.
        ''' </summary>
        Private pOriginField As String

        Private pOriginIdField As General_Identifier

        Private pDestinationField As String

        Private pDestinationIdField As General_Identifier

        ''' <summary>
        ''' Optional identifier. Nothing omits it from the output.
        ''' </summary>
        Private pTraderIdField As General_Identifier

        ''' <summary>
        ''' pAnimalCategoryVeesaldoIdField and pAnimalCategoryVeesaldoCodeField follow the same
        ''' unsynchronized id-and-code pattern as in the relation class above.
        ''' </summary>
        Private pAnimalCategoryVeesaldoIdField As System.Nullable(Of Integer)

        Private pAnimalCategoryVeesaldoCodeField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pAnimalMovementGroupId() As System.Nullable(Of Integer)
            Get
                Return Me.pAnimalMovementGroupIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pAnimalMovementGroupIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pCode() As String
            Get
                Return Me.pCodeField
            End Get
            Set(ByVal value As String)
                Me.pCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pDescription() As String
            Get
                Return Me.pDescriptionField
            End Get
            Set(ByVal value As String)
                Me.pDescriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pBaseAnimalMovementGroupId() As General_Identifier
            Get
                Return Me.pBaseAnimalMovementGroupIdField
            End Get
            Set(ByVal value As General_Identifier)
                Me.pBaseAnimalMovementGroupIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pBaseRelationId() As General_Identifier
            Get
                Return Me.pBaseRelationIdField
            End Get
            Set(ByVal value As General_Identifier)
                Me.pBaseRelationIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pAnimalMovementTypeId() As System.Nullable(Of Integer)
            Get
                Return Me.pAnimalMovementTypeIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pAnimalMovementTypeIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pAnimalMovementTypeCode() As String
            Get
                Return Me.pAnimalMovementTypeCodeField
            End Get
            Set(ByVal value As String)
                Me.pAnimalMovementTypeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pDateMovement() As Date
            Get
                Return Me.pDateMovementField
            End Get
            Set(ByVal value As Date)
                ' Stores the Date with its Kind. On output, that Kind decides whether an offset is
                ' appended to the xs:dateTime text.
                Me.pDateMovementField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pDateReport() As System.Nullable(Of Date)
            Get
                Return Me.pDateReportField
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                ' Stores the value as given, with no check against pDateMovement.
                Me.pDateReportField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pOrigin() As String
            Get
                Return Me.pOriginField
            End Get
            Set(ByVal value As String)
                Me.pOriginField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pOriginId() As General_Identifier
            Get
                Return Me.pOriginIdField
            End Get
            Set(ByVal value As General_Identifier)
                Me.pOriginIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pDestination() As String
            Get
                Return Me.pDestinationField
            End Get
            Set(ByVal value As String)
                Me.pDestinationField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pDestinationId() As General_Identifier
            Get
                Return Me.pDestinationIdField
            End Get
            Set(ByVal value As General_Identifier)
                Me.pDestinationIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pTraderId() As General_Identifier
            Get
                Return Me.pTraderIdField
            End Get
            Set(ByVal value As General_Identifier)
                Me.pTraderIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pAnimalCategoryVeesaldoId() As System.Nullable(Of Integer)
            Get
                Return Me.pAnimalCategoryVeesaldoIdField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.pAnimalCategoryVeesaldoIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pAnimalCategoryVeesaldoCode() As String
            Get
                Return Me.pAnimalCategoryVeesaldoCodeField
            End Get
            Set(ByVal value As String)
                ' Plain string setter; Nothing leaves the element out of the written XML.
                Me.pAnimalCategoryVeesaldoCodeField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>
    Public Class SaveBaseAnimal_Request_BaseAnimalBlood
        Inherits Object

        ''' <summary>
        ''' Plain Integer, always written. An unset instance sends 0, and nothing here checks for
        ''' uniqueness across the list this entry belongs to.
        ''' </summary>
        Private pSerialnoField As Integer

        ''' <summary>
        ''' This Date is not Nullable, so it is always written; an unassigned instance sends
        ''' Date.MinValue.
        ''' </summary>
        Private pDateField As Date

        ''' <summary>
        ''' Plain Decimal, always written. An unset value goes out as 0, indistinguishable from an
        ''' explicit 0.
        ''' </summary>
        Private pHBField As Decimal

        ''' <summary>
        ''' Only Nullable member in this class. Nothing is written as nil, unlike the three members
        ''' above it, which always carry a value.
        ''' </summary>
        Private pInjectionField As System.Nullable(Of Decimal)

        '''<remarks/>
        Public Property pSerialno() As Integer
            Get
                Return Me.pSerialnoField
            End Get
            Set(ByVal value As Integer)
                Me.pSerialnoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pDate() As Date
            Get
                Return Me.pDateField
            End Get
            Set(ByVal value As Date)
                Me.pDateField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pHB() As Decimal
            Get
                Return Me.pHBField
            End Get
            Set(ByVal value As Decimal)
                Me.pHBField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property pInjection() As System.Nullable(Of Decimal)
            Get
                Return Me.pInjectionField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Stores any Decimal? as given; setting Nothing makes the next output of this
                ' element nil.
                Me.pInjectionField = value
            End Set
        End Property

    End Class

End Namespace
