' Describes the XML messages a SOAP client exchanges with the portal web service: an invoice line,
' an invoice that owns an array of such lines, a Request base carrying only a request identifier,
' and a chain-save request derived from it. No member runs logic. Each property reads or writes
' its own backing field, and XmlSerializer walks the object graph using property names as element
' names. The XmlInclude list on Request lets the serializer write or read any listed subtype where
' a Request is declared, marking it with xsi:type. Callers fill an invoice, attach its lines
' array, then hand the graph over for serialization.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal
    
    ''' <summary>
    ''' One invoice line, as written inside an invoice's line array. Serializable lets runtime
    ''' formatters handle it besides XmlSerializer, DebuggerStepThrough makes the debugger skip its
    ''' accessors, and DesignerCategory code keeps Visual Studio from opening it in a designer.
    ''' XmlType places the type in the service's schema namespace, so every element written for it
    ''' carries that namespace. Nothing here checks that weights, prices and amounts agree; each
    ''' value goes out exactly as the caller set it.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveSlinInvoice_Request_InvoiceLine
        
        ''' <summary>
        ''' Plain String with no XmlElement attribute. When it is Nothing, the element is left out
        ''' of the XML entirely, while an empty string is written as an empty element, so the two
        ''' reach the receiver differently. On reading, a missing element leaves the field Nothing.
        ''' </summary>
        Private pSectionField As String
        
        ''' <summary>
        ''' Same String rules as pSection. Leading zeros or spaces are kept, because no conversion
        ''' or trimming happens anywhere in this class.
        ''' </summary>
        Private pAnimalNumberField As String
        
        Private pAnimalTransponderNumberField As String
        
        ''' <summary>
        ''' Nullable decimals here pair with IsNullable:=true on their property, so Nothing is
        ''' written as an element marked xsi:nil="true" rather than dropped. For example, Nothing
        ''' gives &lt;pWeightGross xsi:nil="true" /&gt; and 123.5 gives
        ''' &lt;pWeightGross&gt;123.5&lt;/pWeightGross&gt;. Decimals are written with the invariant
        ''' culture, so the separator is a dot whatever the machine's locale.
        ''' </summary>
        Private pWeightGrossField As System.Nullable(Of Decimal)
        
        Private pWeightTareField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Rejection, stay-over and correction weights are separate inputs; none is added to or
        ''' subtracted from another anywhere in this class.
        ''' </summary>
        Private pWeightRejectionField As System.Nullable(Of Decimal)
        
        Private pWeightStayOverField As System.Nullable(Of Decimal)
        
        Private pWeightCorrectionField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Net weight is stored as given, not derived from the gross, tare or other weights, so
        ''' changing one of those leaves this value as it was.
        ''' </summary>
        Private pWeightNetField As System.Nullable(Of Decimal)
        
        Private pWeightPaymentField As System.Nullable(Of Decimal)
        
        Private pWeightPriceField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Percentages are plain decimals with no scale fixed here, so both 56.3 and 0.563 are
        ''' accepted and sent exactly as written.
        ''' </summary>
        Private pMeatPercentageField As System.Nullable(Of Decimal)
        
        Private pMeatPercentagePriceField As System.Nullable(Of Decimal)
        
        Private pFatThicknessField As System.Nullable(Of Decimal)
        
        Private pFatThicknessPriceField As System.Nullable(Of Decimal)
        
        Private pMuscleThicknessField As System.Nullable(Of Decimal)
        
        Private pMuscleThicknessPriceField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' The three index values are independent nullable decimals; pIndexPrice is not computed
        ''' from pIndexPerKG or pIndexPoints.
        ''' </summary>
        Private pIndexPerKGField As System.Nullable(Of Decimal)
        
        Private pIndexPointsField As System.Nullable(Of Decimal)
        
        Private pIndexPriceField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Nullable Integer ids follow the same nil rule as the decimals: Nothing is sent as a nil
        ''' element, which is distinct from sending 0.
        ''' </summary>
        Private pBaseAnimalSlaughterSeuropIdField As System.Nullable(Of Integer)
        
        Private pBaseAnimalSlaughterTypeIdField As System.Nullable(Of Integer)
        
        Private pBaseAnimalSlaughterTypePriceField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Integer array without XmlArray attributes. XmlSerializer writes a wrapper element named
        ''' after the property with one int child per value, so {3, 7} becomes
        ''' &lt;pSlinChainsIds&gt;&lt;int&gt;3&lt;/int&gt;&lt;int&gt;7&lt;/int&gt;&lt;/pSlinChainsIds&gt;.
        ''' An empty array yields an empty wrapper, and Nothing omits the wrapper altogether.
        ''' Duplicates are written as given.
        ''' </summary>
        Private pSlinChainsIdsField() As Integer
        
        Private pSlinChainsPriceField As System.Nullable(Of Decimal)
        
        Private pBaseAnimalHealthStateIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Same array shape as pSlinChainsIds. Values travel in array order, and the price in the
        ''' next field is carried separately rather than computed from this list.
        ''' </summary>
        Private pBaseAnimalHealthProblemsIdsField() As Integer
        
        Private pBaseAnimalHealthProblemsPriceField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Nullable Boolean gives three states on the wire: true, false, and nil when Nothing, so
        ''' an unset flag does not mean False.
        ''' </summary>
        Private pGenderMaleYNField As System.Nullable(Of Boolean)
        
        Private pGenderMalePriceField As System.Nullable(Of Decimal)
        
        Private pGenderOtherPriceField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Nullable Integer sequence number. Duplicates across lines are not detected, since a line
        ''' holds no reference to its sibling lines.
        ''' </summary>
        Private pWeighingSequenceField As System.Nullable(Of Integer)
        
        Private pRenumberdYNField As System.Nullable(Of Boolean)
        
        Private pStayOverYNField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Nullable Byte, written as an unsignedByte, holds 0 to 255. With Option Strict Off,
        ''' assigning a larger Integer converts implicitly and throws OverflowException at the
        ''' assignment, before any XML is produced.
        ''' </summary>
        Private pPSEField As System.Nullable(Of Byte)
        
        ''' <summary>
        ''' Nullable Short accepts -32768 to 32767. An Integer assigned here is converted implicitly
        ''' and throws OverflowException when it falls outside that range.
        ''' </summary>
        Private pBowelFillingPackageField As System.Nullable(Of Short)
        
        Private pWeightBackField As System.Nullable(Of Decimal)
        
        Private pWeightHamField As System.Nullable(Of Decimal)
        
        Private pWeightShoulderField As System.Nullable(Of Decimal)
        
        Private pWeightBellyField As System.Nullable(Of Decimal)
        
        Private pMeatPercentageBellyField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Another three-state flag. It is not consulted when the index values above are set, so
        ''' the flag and those values can disagree.
        ''' </summary>
        Private pIndexYNField As System.Nullable(Of Boolean)
        
        Private pSlaughterLaneNumberField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Price paired with the remark text below; setting one neither requires nor clears the
        ''' other.
        ''' </summary>
        Private pRemarkPriceField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Free-text remark following the String rules given at pSection; no length limit is
        ''' applied here.
        ''' </summary>
        Private pRemarkField As String
        
        Private pPriceAvgUnitIdField As System.Nullable(Of Integer)
        
        Private pPriceAvgGrossField As System.Nullable(Of Decimal)
        
        Private pPriceAvgCorrectionField As System.Nullable(Of Decimal)
        
        Private pPriceAvgNetField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Total prices sit beside the average prices, and nothing here multiplies an average by a
        ''' weight to fill a total.
        ''' </summary>
        Private pPriceTotalGrossField As System.Nullable(Of Decimal)
        
        Private pPriceTotalCorrectionField As System.Nullable(Of Decimal)
        
        Private pPriceTotalNetField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' The amounts below are independent stored values. Nothing adds pAmountVATRegular to
        ''' pAmountExclVAT or checks the sum against pAmountInclVATRegular, so keeping them
        ''' consistent is up to whoever fills the line.
        ''' </summary>
        Private pAmountExclVATField As System.Nullable(Of Decimal)
        
        Private pAmountVATRegularField As System.Nullable(Of Decimal)
        
        Private pAmountInclVATRegularField As System.Nullable(Of Decimal)
        
        Private pAmountVATAgricultureField As System.Nullable(Of Decimal)
        
        Private pAmountInclVATAgricultureField As System.Nullable(Of Decimal)
        
        Private pSmellDeviationYNField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' The private fields carry no serialization attributes; XmlSerializer reads and writes
        ''' only the public properties that wrap them.
        ''' </summary>
        Private pFullStomageYNField As System.Nullable(Of Boolean)
        
        '''<remarks/>
        Public Property pSection() As String
            Get
                ' Getters and setters throughout this class only pass the value through. There is
                ' no trimming, rounding, range check or change notification, so what a caller
                ' reads back is exactly what was last assigned.
                Return Me.pSectionField
            End Get
            Set
                Me.pSectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pAnimalNumber() As String
            Get
                Return Me.pAnimalNumberField
            End Get
            Set
                Me.pAnimalNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pAnimalTransponderNumber() As String
            Get
                Return Me.pAnimalTransponderNumberField
            End Get
            Set
                Me.pAnimalTransponderNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWeightGross() As System.Nullable(Of Decimal)
            Get
                ' Returns the Nullable as stored. Reading .Value when it holds Nothing throws
                ' InvalidOperationException, so test HasValue first.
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
        Public Property pWeightRejection() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightRejectionField
            End Get
            Set
                Me.pWeightRejectionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWeightStayOver() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightStayOverField
            End Get
            Set
                Me.pWeightStayOverField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWeightCorrection() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightCorrectionField
            End Get
            Set
                Me.pWeightCorrectionField = value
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWeightPayment() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightPaymentField
            End Get
            Set
                Me.pWeightPaymentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWeightPrice() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightPriceField
            End Get
            Set
                Me.pWeightPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pMeatPercentage() As System.Nullable(Of Decimal)
            Get
                ' Returns the percentage as stored, and Decimal keeps its scale, so an assigned
                ' 56.30 reads back as 56.30 rather than 56.3.
                Return Me.pMeatPercentageField
            End Get
            Set
                Me.pMeatPercentageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pMeatPercentagePrice() As System.Nullable(Of Decimal)
            Get
                Return Me.pMeatPercentagePriceField
            End Get
            Set
                Me.pMeatPercentagePriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pFatThickness() As System.Nullable(Of Decimal)
            Get
                Return Me.pFatThicknessField
            End Get
            Set
                Me.pFatThicknessField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pFatThicknessPrice() As System.Nullable(Of Decimal)
            Get
                Return Me.pFatThicknessPriceField
            End Get
            Set
                Me.pFatThicknessPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pMuscleThickness() As System.Nullable(Of Decimal)
            Get
                Return Me.pMuscleThicknessField
            End Get
            Set
                Me.pMuscleThicknessField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pMuscleThicknessPrice() As System.Nullable(Of Decimal)
            Get
                Return Me.pMuscleThicknessPriceField
            End Get
            Set
                Me.pMuscleThicknessPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pIndexPerKG() As System.Nullable(Of Decimal)
            Get
                Return Me.pIndexPerKGField
            End Get
            Set
                Me.pIndexPerKGField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pIndexPoints() As System.Nullable(Of Decimal)
            Get
                Return Me.pIndexPointsField
            End Get
            Set
                Me.pIndexPointsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pIndexPrice() As System.Nullable(Of Decimal)
            Get
                Return Me.pIndexPriceField
            End Get
            Set
                Me.pIndexPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseAnimalSlaughterSeuropId() As System.Nullable(Of Integer)
            Get
                ' Nullable id returned as stored. Under Option Strict Off, assigning it to a plain
                ' Integer converts implicitly and throws InvalidOperationException when it is
                ' Nothing.
                Return Me.pBaseAnimalSlaughterSeuropIdField
            End Get
            Set
                Me.pBaseAnimalSlaughterSeuropIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseAnimalSlaughterTypeId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseAnimalSlaughterTypeIdField
            End Get
            Set
                Me.pBaseAnimalSlaughterTypeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseAnimalSlaughterTypePrice() As System.Nullable(Of Decimal)
            Get
                Return Me.pBaseAnimalSlaughterTypePriceField
            End Get
            Set
                Me.pBaseAnimalSlaughterTypePriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlinChainsIds() As Integer()
            Get
                ' Returns the stored array itself, not a copy, so changing an element through the
                ' returned reference changes what this object will serialize.
                Return Me.pSlinChainsIdsField
            End Get
            Set
                ' Stores the caller's array reference. Later edits the caller makes to that array
                ' show up in this object too.
                Me.pSlinChainsIdsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlinChainsPrice() As System.Nullable(Of Decimal)
            Get
                Return Me.pSlinChainsPriceField
            End Get
            Set
                Me.pSlinChainsPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseAnimalHealthStateId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseAnimalHealthStateIdField
            End Get
            Set
                Me.pBaseAnimalHealthStateIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pBaseAnimalHealthProblemsIds() As Integer()
            Get
                ' Like pSlinChainsIds, the array comes back by reference. It is Nothing when never
                ' assigned, or when the wrapper element was missing on read.
                Return Me.pBaseAnimalHealthProblemsIdsField
            End Get
            Set
                Me.pBaseAnimalHealthProblemsIdsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseAnimalHealthProblemsPrice() As System.Nullable(Of Decimal)
            Get
                Return Me.pBaseAnimalHealthProblemsPriceField
            End Get
            Set
                Me.pBaseAnimalHealthProblemsPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pGenderMaleYN() As System.Nullable(Of Boolean)
            Get
                ' Nothing here means the flag was never set or arrived as nil. GetValueOrDefault
                ' turns that case into False explicitly, where a caller needs a plain Boolean.
                Return Me.pGenderMaleYNField
            End Get
            Set
                Me.pGenderMaleYNField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pGenderMalePrice() As System.Nullable(Of Decimal)
            Get
                Return Me.pGenderMalePriceField
            End Get
            Set
                Me.pGenderMalePriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pGenderOtherPrice() As System.Nullable(Of Decimal)
            Get
                Return Me.pGenderOtherPriceField
            End Get
            Set
                Me.pGenderOtherPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWeighingSequence() As System.Nullable(Of Integer)
            Get
                ' Sequence value returned as stored. Lines stay in the order they occupy in the
                ' invoice's array, not sorted by this number.
                Return Me.pWeighingSequenceField
            End Get
            Set
                Me.pWeighingSequenceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRenumberdYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pRenumberdYNField
            End Get
            Set
                Me.pRenumberdYNField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pStayOverYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pStayOverYNField
            End Get
            Set
                Me.pStayOverYNField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pPSE() As System.Nullable(Of Byte)
            Get
                ' Returns the Byte as stored. An incoming element whose text lies outside 0 to 255
                ' cannot be represented, and it makes deserialization of the whole message fail.
                Return Me.pPSEField
            End Get
            Set
                Me.pPSEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBowelFillingPackage() As System.Nullable(Of Short)
            Get
                Return Me.pBowelFillingPackageField
            End Get
            Set
                Me.pBowelFillingPackageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWeightBack() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightBackField
            End Get
            Set
                Me.pWeightBackField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWeightHam() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightHamField
            End Get
            Set
                Me.pWeightHamField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWeightShoulder() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightShoulderField
            End Get
            Set
                Me.pWeightShoulderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWeightBelly() As System.Nullable(Of Decimal)
            Get
                Return Me.pWeightBellyField
            End Get
            Set
                Me.pWeightBellyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pMeatPercentageBelly() As System.Nullable(Of Decimal)
            Get
                Return Me.pMeatPercentageBellyField
            End Get
            Set
                Me.pMeatPercentageBellyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pIndexYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pIndexYNField
            End Get
            Set
                Me.pIndexYNField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlaughterLaneNumber() As System.Nullable(Of Integer)
            Get
                Return Me.pSlaughterLaneNumberField
            End Get
            Set
                Me.pSlaughterLaneNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pRemarkPrice() As System.Nullable(Of Decimal)
            Get
                Return Me.pRemarkPriceField
            End Get
            Set
                Me.pRemarkPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pRemark() As String
            Get
                Return Me.pRemarkField
            End Get
            Set
                Me.pRemarkField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pPriceAvgUnitId() As System.Nullable(Of Integer)
            Get
                Return Me.pPriceAvgUnitIdField
            End Get
            Set
                Me.pPriceAvgUnitIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pPriceAvgGross() As System.Nullable(Of Decimal)
            Get
                Return Me.pPriceAvgGrossField
            End Get
            Set
                Me.pPriceAvgGrossField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pPriceAvgCorrection() As System.Nullable(Of Decimal)
            Get
                Return Me.pPriceAvgCorrectionField
            End Get
            Set
                Me.pPriceAvgCorrectionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pPriceAvgNet() As System.Nullable(Of Decimal)
            Get
                Return Me.pPriceAvgNetField
            End Get
            Set
                Me.pPriceAvgNetField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pPriceTotalGross() As System.Nullable(Of Decimal)
            Get
                Return Me.pPriceTotalGrossField
            End Get
            Set
                Me.pPriceTotalGrossField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pPriceTotalCorrection() As System.Nullable(Of Decimal)
            Get
                Return Me.pPriceTotalCorrectionField
            End Get
            Set
                Me.pPriceTotalCorrectionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pPriceTotalNet() As System.Nullable(Of Decimal)
            Get
                Return Me.pPriceTotalNetField
            End Get
            Set
                Me.pPriceTotalNetField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pAmountExclVAT() As System.Nullable(Of Decimal)
            Get
                Return Me.pAmountExclVATField
            End Get
            Set
                Me.pAmountExclVATField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pAmountVATRegular() As System.Nullable(Of Decimal)
            Get
                Return Me.pAmountVATRegularField
            End Get
            Set
                Me.pAmountVATRegularField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pAmountInclVATRegular() As System.Nullable(Of Decimal)
            Get
                Return Me.pAmountInclVATRegularField
            End Get
            Set
                Me.pAmountInclVATRegularField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pAmountVATAgriculture() As System.Nullable(Of Decimal)
            Get
                Return Me.pAmountVATAgricultureField
            End Get
            Set
                Me.pAmountVATAgricultureField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pAmountInclVATAgriculture() As System.Nullable(Of Decimal)
            Get
                Return Me.pAmountInclVATAgricultureField
            End Get
            Set
                Me.pAmountInclVATAgricultureField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSmellDeviationYN() As System.Nullable(Of Boolean)
            Get
                Return Me.pSmellDeviationYNField
            End Get
            Set
                Me.pSmellDeviationYNField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pFullStomageYN() As System.Nullable(Of Boolean)
            Get
                ' This is the last member of the line, so it is written last. XmlSerializer emits
                ' elements in member declaration order, and moving a property changes the order of
                ' elements in the message.
                Return Me.pFullStomageYNField
            End Get
            Set
                Me.pFullStomageYNField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveSlinInvoice_Request_Invoice
        
        ''' <summary>
        ''' Invoice header that owns the line array, with the same attributes and namespace as the
        ''' line type. Nullable pSlinInvoiceId is sent as nil when Nothing, which keeps an unset id
        ''' distinct from an id of 0.
        ''' </summary>
        Private pSlinInvoiceIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Plain Integer, not Nullable, so it is always written. An unset value goes out as 0
        ''' rather than being left out.
        ''' </summary>
        Private pBaseRelationIdField As Integer
        
        Private pBaseRelationCreditorIdField As System.Nullable(Of Integer)
        
        Private pInvoiceNumberField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Non-nullable Date fields are always written as xs:dateTime, and an unset one goes out as
        ''' Date.MinValue, 0001-01-01T00:00:00. The DateTime Kind shapes the text: Unspecified adds
        ''' no offset, Utc adds Z, and Local adds the machine's offset.
        ''' </summary>
        Private pInvoiceDateField As Date
        
        Private pSlaughterDateField As Date
        
        Private pDeliveryDateField As Date
        
        ''' <summary>
        ''' String element, omitted when Nothing, as with the line's pSection.
        ''' </summary>
        Private pSlaughterHouseField As String
        
        ''' <summary>
        ''' Plain Integer, so 0 is sent when unset; nothing here ties it to any list of states.
        ''' </summary>
        Private pSlinInvoiceStateIdField As Integer
        
        Private pSlinPaymethodIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Lines travel inside a pSlinInvoiceLines wrapper, with one
        ''' SaveSlinInvoice_Request_InvoiceLine child element per array entry, in array order.
        ''' Nothing omits the wrapper, and an empty array sends an empty wrapper.
        ''' </summary>
        Private pSlinInvoiceLinesField() As SaveSlinInvoice_Request_InvoiceLine
        
        Private pSlaughterCountryIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Plain Decimal, always written and 0 when unset. This class does not copy it into any
        ''' line's prices.
        ''' </summary>
        Private pDefaultPriceField As Decimal
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlinInvoiceId() As System.Nullable(Of Integer)
            Get
                Return Me.pSlinInvoiceIdField
            End Get
            Set
                Me.pSlinInvoiceIdField = value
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pBaseRelationCreditorId() As System.Nullable(Of Integer)
            Get
                Return Me.pBaseRelationCreditorIdField
            End Get
            Set
                Me.pBaseRelationCreditorIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pInvoiceNumber() As System.Nullable(Of Integer)
            Get
                Return Me.pInvoiceNumberField
            End Get
            Set
                Me.pInvoiceNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pInvoiceDate() As Date
            Get
                ' Returns the Date as stored, including its Kind, which the serializer uses when
                ' formatting the value.
                Return Me.pInvoiceDateField
            End Get
            Set
                Me.pInvoiceDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlaughterDate() As Date
            Get
                Return Me.pSlaughterDateField
            End Get
            Set
                Me.pSlaughterDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDeliveryDate() As Date
            Get
                Return Me.pDeliveryDateField
            End Get
            Set
                Me.pDeliveryDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlaughterHouse() As String
            Get
                Return Me.pSlaughterHouseField
            End Get
            Set
                Me.pSlaughterHouseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pSlinInvoiceStateId() As Integer
            Get
                Return Me.pSlinInvoiceStateIdField
            End Get
            Set
                Me.pSlinInvoiceStateIdField = value
            End Set
        End Property
        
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
        Public Property pSlinInvoiceLines() As SaveSlinInvoice_Request_InvoiceLine()
            Get
                ' Returns the line array by reference. Adding a line means assigning a new, longer
                ' array, since VB arrays do not grow in place, and ReDim Preserve also allocates a
                ' new one.
                Return Me.pSlinInvoiceLinesField
            End Get
            Set
                ' Replaces the whole line set in one step. The previous array is no longer
                ' reachable from this invoice.
                Me.pSlinInvoiceLinesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pSlaughterCountryId() As System.Nullable(Of Integer)
            Get
                Return Me.pSlaughterCountryIdField
            End Get
            Set
                Me.pSlaughterCountryIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pDefaultPrice() As Decimal
            Get
                Return Me.pDefaultPriceField
            End Get
            Set
                ' Stores the default price without rounding; the Decimal keeps the scale it was
                ' given.
                Me.pDefaultPriceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveSlinInvoice_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveSlinPaymethod_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveSlhsProduct_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveStadRelationArticle_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveStadSchedule_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateFdorOrderState_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExecuteMultiple_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SessionOpen_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SessionClose_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SessionRecovery_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddBaseUser_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddBaseUserRelation_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddExchMessage_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddExchAnimalInfo_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddExchHbMeasurement_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddExchImportData_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBaseAnimal_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBaseAnimalMovementGroup_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBaseAnimalMovementGroupItem_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBaseArticle_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBaseDeliveryMoment_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBasePackaging_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBaseRelation_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBaseRelationAnimal_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteBaseRelationHerd_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteExchTreatment_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteFdorArticleProductionType_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteFdorDeliveryMoment_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteFdorRelationArticle_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteSlinChain_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteSlinInvoice_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteSlinPaymethod_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteStadRelationArticle_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAddressType_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalBreed_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalClassification_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalGender_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalGroup_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalHaircolor_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalHealthProblem_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalHealthState_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalMovementType_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalProductionTarget_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalRemark_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalSlaughterColorGroup_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalSlaughterFat_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalSlaughterSeurop_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseAnimalSlaughterType_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseArticle_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseArticleContentType_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseArticleGroup_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseCountry_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseLanguage_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseMailAddressType_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseOrder_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseOrderState_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBasePackagingGroup_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBasePhoneType_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseRelationHerdType_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseRelationNumberType_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseUnit_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseUser_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBaseRelation_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchAnimalInfo_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchAnimalInfoOverview_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchCodelist_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchHbMeasurement_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchImportData_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchExportData_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchMessage_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchMessageType_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchRelationStamp_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchRelationTemplate_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExchTreatment_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSlhsOrder_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSlinInvoiceState_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetStadRelationWeeksheetPartAnimalLoss_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(IsAvailable_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBaseAnimal_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBaseAnimalMovementGroup_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBaseAnimalMovementGroupItem_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBaseArticle_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBaseDeliveryMoment_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBasePackaging_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBaseRelation_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBaseRelationAnimal_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveBaseRelationHerd_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveExchTreatment_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveFdorArticleProductionType_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveFdorDeliveryMoment_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveFdorRelationArticle_Request)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SaveSlinChain_Request))>  _
    Public Class Request
        
        ''' <summary>
        ''' Base of every request type in the list above. It contributes only RequestId, which each
        ''' subtype inherits and writes ahead of its own elements. A subtype missing from the
        ''' XmlInclude list cannot be serialized through a member typed as Request, because
        ''' XmlSerializer throws InvalidOperationException for a type it did not expect. A new
        ''' request type therefore needs its own XmlInclude entry.
        ''' </summary>
        Private requestIdField As String
        
        '''<remarks/>
        Public Property RequestId() As String
            Get
                ' Returns the identifier as stored. Nothing here generates or checks it, so two
                ' requests can carry the same value.
                Return Me.requestIdField
            End Get
            Set
                ' String with no IsNullable attribute, so assigning Nothing omits the RequestId
                ' element entirely.
                Me.requestIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveSlinChain_Request
        Inherits Request
        
        ''' <summary>
        ''' Request that carries one chain object. Inheriting Request gives it RequestId, which is
        ''' written before pSlinChain in the XML. The field is Nothing until assigned, and while it
        ''' is Nothing its element is left out of the message.
        ''' </summary>
        Private pSlinChainField As SaveSlinChain_Request_SlinChain
        
        '''<remarks/>
        Public Property pSlinChain() As SaveSlinChain_Request_SlinChain
            Get
                ' Returns the chain object by reference, so edits through the returned value
                ' change this request.
                Return Me.pSlinChainField
            End Get
            Set
                ' Replacing the chain object swaps the reference; the previous object is neither
                ' copied nor altered.
                Me.pSlinChainField = value
            End Set
        End Property
    End Class
    
End Namespace
