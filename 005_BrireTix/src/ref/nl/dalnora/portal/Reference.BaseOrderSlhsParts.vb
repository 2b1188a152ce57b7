' Declares the shapes that the XML serializer reads and writes for an order response. An order
' holds an array of order lines, each line holds an array of products, and each product can hold
' an array of further products, so the data forms a tree. Each class is a set of private fields
' behind get/set properties that do no checks, so whatever the serializer or a caller assigns is
' stored as given. Nullable numbers are marked so that a missing value travels as an explicit nil
' element. Two flags enums give a product's type and its processing level.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal
    
    ''' <summary>
    ''' One product in the response. The XmlType namespace puts its elements in the service's XML
    ''' namespace, so changing that namespace stops the serializer from matching the service's
    ''' elements. DebuggerStepThrough makes the debugger skip over these plain accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseOrder_Response_SlhsProduct
        
        ''' <summary>
        ''' This is a plain Integer, so when the element is absent from incoming XML it keeps its
        ''' default of 0, and a real 0 cannot be told apart from a missing id.
        ''' </summary>
        Private pSlhsProductIdField As Integer
        
        Private pBarcodeField As String
        
        Private pBatchNumberField As String
        
        Private pNumberOfField As Integer
        
        ''' <summary>
        ''' Gross, tare and net weight are each stored separately. Nothing here derives one from the
        ''' others, so with a gross of 12.5 and a tare of 0.5, net stays at whatever was received
        ''' rather than becoming 12.0.
        ''' </summary>
        Private pWeightGrossField As System.Nullable(Of Decimal)
        
        Private pWeightTareField As System.Nullable(Of Decimal)
        
        Private pWeightNetField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' If the element is absent this stays False, the same as an explicit false.
        ''' </summary>
        Private pReturnedField As Boolean
        
        ''' <summary>
        ''' This Date is not nullable, so a missing element leaves Date's default value rather than
        ''' Nothing, and callers cannot detect an omitted date through this field.
        ''' </summary>
        Private pSlaughterDateField As Date
        
        ''' <summary>
        ''' The identifier fields hold nested objects, and the serializer leaves a Nothing reference
        ''' out of the output.
        ''' </summary>
        Private pBaseAnimalIdField As General_Identifier
        
        Private pBaseArticleIdField As General_Identifier
        
        Private pBasePackagingIdField As General_Identifier
        
        ''' <summary>
        ''' Enum fields start at 0, which matches no named member of the flags enums below, so an
        ''' unset type or level names nothing.
        ''' </summary>
        Private pSlhsProductTypeField As GetBaseOrder_Response_EProductType
        
        Private pSlhsProductLevelField As GetBaseOrder_Response_EProductLevel
        
        ''' <summary>
        ''' Cut type is carried both as a nullable id and as a code string. Their setters are
        ''' independent, so any agreement between the two depends on whoever fills the object.
        ''' </summary>
        Private pSlhsCutTypeIdField As System.Nullable(Of Integer)
        
        Private pSlhsCutTypeCodeField As String
        
        ''' <summary>
        ''' These child products are of this same class, so a product can contain products to any
        ''' depth. The serializer walks them recursively, which means the objects must form a tree,
        ''' because XmlSerializer rejects circular references.
        ''' </summary>
        Private pSlhsProductsCutField() As GetBaseOrder_Response_SlhsProduct
        
        Public Property pSlhsProductId() As Integer
            Get
                Return Me.pSlhsProductIdField
            End Get
            Set
                Me.pSlhsProductIdField = value
            End Set
        End Property
        
        Public Property pBarcode() As String
            Get
                Return Me.pBarcodeField
            End Get
            Set
                Me.pBarcodeField = value
            End Set
        End Property
        
        Public Property pBatchNumber() As String
            Get
                Return Me.pBatchNumberField
            End Get
            Set
                Me.pBatchNumberField = value
            End Set
        End Property
        
        Public Property pNumberOf() As Integer
            Get
                Return Me.pNumberOfField
            End Get
            Set
                Me.pNumberOfField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true writes a Nothing value as an element marked xsi:nil instead of leaving
        ''' it out, and reading a nil element gives Nothing back. The other nullable properties
        ''' behave the same way.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWeightGross() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightGrossField
            End Get
            Set
                Me.pWeightGrossField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWeightTare() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightTareField
            End Get
            Set
                Me.pWeightTareField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWeightNet() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightNetField
            End Get
            Set
                Me.pWeightNetField = value
            End Set
        End Property
        
        Public Property pReturned() As Boolean
            Get
                Return Me.pReturnedField
            End Get
            Set
                Me.pReturnedField = value
            End Set
        End Property
        
        Public Property pSlaughterDate() As Date
            Get
                Return Me.pSlaughterDateField
            End Get
            Set
                Me.pSlaughterDateField = value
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
        
        Public Property pBaseArticleId() As General_Identifier
            Get
                Return Me.pBaseArticleIdField
            End Get
            Set
                Me.pBaseArticleIdField = value
            End Set
        End Property
        
        Public Property pBasePackagingId() As General_Identifier
            Get
                Return Me.pBasePackagingIdField
            End Get
            Set
                Me.pBasePackagingIdField = value
            End Set
        End Property
        
        Public Property pSlhsProductType() As GetBaseOrder_Response_EProductType
            Get
                Return Me.pSlhsProductTypeField
            End Get
            Set
                Me.pSlhsProductTypeField = value
            End Set
        End Property
        
        Public Property pSlhsProductLevel() As GetBaseOrder_Response_EProductLevel
            Get
                Return Me.pSlhsProductLevelField
            End Get
            Set
                Me.pSlhsProductLevelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlhsCutTypeId() As System.Nullable(Of Integer)
            Get
                Return Me.pSlhsCutTypeIdField
            End Get
            Set
                Me.pSlhsCutTypeIdField = value
            End Set
        End Property
        
        Public Property pSlhsCutTypeCode() As String
            Get
                Return Me.pSlhsCutTypeCodeField
            End Get
            Set
                Me.pSlhsCutTypeCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This returns the stored array reference itself, so changing its elements through this
        ''' property changes this product. It stays Nothing when the element is absent.
        ''' </summary>
        Public Property pSlhsProductsCut() As GetBaseOrder_Response_SlhsProduct()
            Get
                Return Me.pSlhsProductsCutField
            End Get
            Set
                Me.pSlhsProductsCutField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One line of an order, carrying quantity, price, remarks and identifiers, plus the products
    ''' assigned to the line.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseOrder_Response_SlhsOrderLine
        
        ''' <summary>
        ''' As with the product id, an absent element leaves 0 here.
        ''' </summary>
        Private pSlhsOrderLineIdField As Integer
        
        Private pBarcodeField As String
        
        Private pOrderLineNumberField As Integer
        
        ''' <summary>
        ''' Quantity is split into a nullable value and a unit, and the unit is given both as a
        ''' nullable id and as a code. The class stores the three parts without relating them, so a
        ''' value with no unit, or a unit id that disagrees with the code, passes through unchanged.
        ''' </summary>
        Private pQuantityValueField As System.Nullable(Of Decimal)
        
        Private pQuantityUnitIdField As System.Nullable(Of Integer)
        
        Private pQuantityUnitCodeField As String
        
        ''' <summary>
        ''' Price uses the same value, unit id and unit code split as quantity, and each part can be
        ''' missing on its own.
        ''' </summary>
        Private pPriceValueField As System.Nullable(Of Decimal)
        
        Private pPriceUnitIdField As System.Nullable(Of Integer)
        
        Private pPriceUnitCodeField As String
        
        ''' <summary>
        ''' Internal and external remarks are separate strings. They are not marked nullable, so a
        ''' Nothing remark is omitted from the XML rather than sent as nil.
        ''' </summary>
        Private pRemarkInternField As String
        
        Private pRemarkExternField As String
        
        Private pBaseArticleIdField As General_Identifier
        
        Private pBasePackagingIdField As General_Identifier
        
        ''' <summary>
        ''' This is another id and code pair stored like the cut type: a nullable id and a string,
        ''' each set independently.
        ''' </summary>
        Private pBaseAnimalSlaughterSeuropIdField As System.Nullable(Of Integer)
        
        Private pBaseAnimalSlaughterSeuropCodeField As String
        
        Private pSlhsCutTypeIdField As System.Nullable(Of Integer)
        
        Private pSlhsCutTypeCodeField As String
        
        ''' <summary>
        ''' These are the products belonging to this line. Each entry can hold its own cut products,
        ''' so every line is the root of a product tree.
        ''' </summary>
        Private pSlhsProductsField() As GetBaseOrder_Response_SlhsProduct
        
        Public Property pSlhsOrderLineId() As Integer
            Get
                Return Me.pSlhsOrderLineIdField
            End Get
            Set
                Me.pSlhsOrderLineIdField = value
            End Set
        End Property
        
        Public Property pBarcode() As String
            Get
                Return Me.pBarcodeField
            End Get
            Set
                Me.pBarcodeField = value
            End Set
        End Property
        
        Public Property pOrderLineNumber() As Integer
            Get
                Return Me.pOrderLineNumberField
            End Get
            Set
                Me.pOrderLineNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pQuantityValue() As System.Nullable(Of Decimal)
            Get
                Return Me.pQuantityValueField
            End Get
            Set
                Me.pQuantityValueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pQuantityUnitId() As System.Nullable(Of Integer)
            Get
                Return Me.pQuantityUnitIdField
            End Get
            Set
                Me.pQuantityUnitIdField = value
            End Set
        End Property
        
        Public Property pQuantityUnitCode() As String
            Get
                Return Me.pQuantityUnitCodeField
            End Get
            Set
                Me.pQuantityUnitCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pPriceValue() As System.Nullable(Of Decimal)
            Get
                Return Me.pPriceValueField
            End Get
            Set
                Me.pPriceValueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pPriceUnitId() As System.Nullable(Of Integer)
            Get
                Return Me.pPriceUnitIdField
            End Get
            Set
                Me.pPriceUnitIdField = value
            End Set
        End Property
        
        Public Property pPriceUnitCode() As String
            Get
                Return Me.pPriceUnitCodeField
            End Get
            Set
                Me.pPriceUnitCodeField = value
            End Set
        End Property
        
        Public Property pRemarkIntern() As String
            Get
                Return Me.pRemarkInternField
            End Get
            Set
                Me.pRemarkInternField = value
            End Set
        End Property
        
        Public Property pRemarkExtern() As String
            Get
                Return Me.pRemarkExternField
            End Get
            Set
                Me.pRemarkExternField = value
            End Set
        End Property
        
        Public Property pBaseArticleId() As General_Identifier
            Get
                Return Me.pBaseArticleIdField
            End Get
            Set
                Me.pBaseArticleIdField = value
            End Set
        End Property
        
        Public Property pBasePackagingId() As General_Identifier
            Get
                Return Me.pBasePackagingIdField
            End Get
            Set
                Me.pBasePackagingIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseAnimalSlaughterSeuropId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseAnimalSlaughterSeuropIdField
            End Get
            Set
                Me.pBaseAnimalSlaughterSeuropIdField = value
            End Set
        End Property
        
        Public Property pBaseAnimalSlaughterSeuropCode() As String
            Get
                Return Me.pBaseAnimalSlaughterSeuropCodeField
            End Get
            Set
                Me.pBaseAnimalSlaughterSeuropCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlhsCutTypeId() As System.Nullable(Of Integer)
            Get
                Return Me.pSlhsCutTypeIdField
            End Get
            Set
                Me.pSlhsCutTypeIdField = value
            End Set
        End Property
        
        Public Property pSlhsCutTypeCode() As String
            Get
                Return Me.pSlhsCutTypeCodeField
            End Get
            Set
                Me.pSlhsCutTypeCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the product's child array, this returns the stored reference and is Nothing when no
        ''' products element arrived.
        ''' </summary>
        Public Property pSlhsProducts() As GetBaseOrder_Response_SlhsProduct()
            Get
                Return Me.pSlhsProductsField
            End Get
            Set
                Me.pSlhsProductsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The order header holds identifiers for relation, order state and delivery moment, a delivery
    ''' date, a remark, and the order lines at the top of the order, line and product hierarchy.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class GetBaseOrder_Response_SlhsOrder
        
        Private pSlhsOrderIdField As Integer
        
        Private pBaseRelationIdField As General_Identifier
        
        ''' <summary>
        ''' Order state is kept as a nullable id next to a code string, and either can be present
        ''' without the other.
        ''' </summary>
        Private pBaseOrderStateIdField As System.Nullable(Of Integer)
        
        Private pBaseOrderStateCodeField As String
        
        Private pBaseDeliveryMomentIdField As General_Identifier
        
        ''' <summary>
        ''' This Date is not nullable, so an order received without a delivery date shows Date's
        ''' default value rather than Nothing.
        ''' </summary>
        Private pDeliveryDateField As Date
        
        Private pRemarkField As String
        
        ''' <summary>
        ''' A missing lines element leaves Nothing here, so code that loops over the lines needs to
        ''' handle Nothing as well as an empty array.
        ''' </summary>
        Private pSlhsOrderLinesField() As GetBaseOrder_Response_SlhsOrderLine
        
        Public Property pSlhsOrderId() As Integer
            Get
                Return Me.pSlhsOrderIdField
            End Get
            Set
                Me.pSlhsOrderIdField = value
            End Set
        End Property
        
        Public Property pBaseRelationId() As General_Identifier
            Get
                Return Me.pBaseRelationIdField
            End Get
            Set
                Me.pBaseRelationIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseOrderStateId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseOrderStateIdField
            End Get
            Set
                Me.pBaseOrderStateIdField = value
            End Set
        End Property
        
        Public Property pBaseOrderStateCode() As String
            Get
                Return Me.pBaseOrderStateCodeField
            End Get
            Set
                Me.pBaseOrderStateCodeField = value
            End Set
        End Property
        
        Public Property pBaseDeliveryMomentId() As General_Identifier
            Get
                Return Me.pBaseDeliveryMomentIdField
            End Get
            Set
                Me.pBaseDeliveryMomentIdField = value
            End Set
        End Property
        
        Public Property pDeliveryDate() As Date
            Get
                Return Me.pDeliveryDateField
            End Get
            Set
                Me.pDeliveryDateField = value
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
        
        Public Property pSlhsOrderLines() As GetBaseOrder_Response_SlhsOrderLine()
            Get
                Return Me.pSlhsOrderLinesField
            End Get
            Set
                Me.pSlhsOrderLinesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This is a flags enum. The serializer writes a combined value as member names separated by
    ''' spaces, so INDIVIDUAL Or GROUP, which is 3, is written as "INDIVIDUAL GROUP".
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice"),  _
     System.FlagsAttribute()>  _
    Public Enum GetBaseOrder_Response_EProductType
        
        INDIVIDUAL = 1
        
        GROUP = 2
    End Enum
    
    ''' <summary>
    ''' The processing levels take the values 1, 2, 4 and 8, each a separate bit, so every
    ''' combination is a unique number. For example, SLAUGHTER Or GROSSSLICING is 5 and ASSIGNMENT
    ''' Or FINESLICING is 10, and each number decodes back to exactly its members.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice"),  _
     System.FlagsAttribute()>  _
    Public Enum GetBaseOrder_Response_EProductLevel
        
        SLAUGHTER = 1
        
        ASSIGNMENT = 2
        
        GROSSSLICING = 4
        
        FINESLICING = 8
    End Enum
End Namespace
