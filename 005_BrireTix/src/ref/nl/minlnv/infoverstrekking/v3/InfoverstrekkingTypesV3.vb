' Defines XML-serializable data classes for an information-product order exchange, all placed in
' one shared XML namespace. vastlAanvInfoProdType holds the common order fields. Its request
' subclass adds a list of parameter code/value pairs, and its response subclass adds per-parameter
' results, order identifiers, a processing result and remarks. Parameter items follow the same
' pattern: the response item extends the request item with error and success fields. A separate
' status-change request carries its fields in a fixed element order. XmlInclude attributes on the
' base classes let XmlSerializer read and write the subclasses, marked with xsi:type, wherever the
' base type is declared.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.infoverstrekking.v3

    ''' <summary>
    ''' Request form of the product order. XmlSerializer writes the inherited base-class elements
    ''' first, then one infoProdParametersRequest element per array item, with no wrapping list
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
    Public Class vastlAanvInfoProdRequestType
        Inherits vastlAanvInfoProdType
        
        Private infoProdParametersRequestField() As infoProdParametersRequestType
        
        ''' <summary>
        ''' Because the items are repeated elements with no wrapper, a Nothing array and an empty
        ''' array both produce no parameter elements in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("infoProdParametersRequest")>  _
        Public Property infoProdParametersRequest() As infoProdParametersRequestType()
            Get
                Return Me.infoProdParametersRequestField
            End Get
            Set
                Me.infoProdParametersRequestField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request to change the status of an earlier request. The XmlInclude lets XmlSerializer accept
    ''' wijzigenStatusAanvraagInfoprodResponseType instances where this type is expected, writing
    ''' them with an xsi:type marker.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(wijzigenStatusAanvraagInfoprodResponseType))>  _
    Public Class wijzigenStatusAanvraagInfoprodRequestType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private requestIDField As String
        
        Private relatienummerHouderField As String
        
        Private actieField As String
        
        Private selAanvraagnummerField As String
        
        Private selInformatieproductCodeField As String
        
        Private codeStatusField As String
        
        ''' <summary>
        ''' Order values 0 to 5 fix the element sequence on output and the sequence expected on
        ''' input. XmlSerializer rejects a class where only some elements carry Order, so any new
        ''' property here also needs an Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property actie() As String
            Get
                Return Me.actieField
            End Get
            Set
                Me.actieField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property selAanvraagnummer() As String
            Get
                Return Me.selAanvraagnummerField
            End Get
            Set
                Me.selAanvraagnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property selInformatieproductCode() As String
            Get
                Return Me.selInformatieproductCodeField
            End Get
            Set
                Me.selInformatieproductCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property codeStatus() As String
            Get
                Return Me.codeStatusField
            End Get
            Set
                Me.codeStatusField = value
            End Set
        End Property
        ''' <summary>
        ''' Listeners are notified only when RaisePropertyChanged is called. The setters above store
        ''' their values directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Passes this instance as the sender. If no handlers are attached, RaiseEvent does
        ''' nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response form of the order. After the inherited base fields it writes the parameter results,
    ''' then the request number, order sequence number, processing result and remarks, in
    ''' declaration order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>
    Public Class vastlAanvInfoProdResponseType
        Inherits vastlAanvInfoProdType

        <System.Xml.Serialization.XmlElementAttribute("infoProdParametersResponse")>
        Public Property infoProdParametersResponse() As infoProdParametersResponseType()
        ''' <summary>
        ''' With IsNullable, a Nothing value is written as an empty element marked xsi:nil="true"
        ''' instead of being left out. This keeps aanvraagnummer and orderVolgnummer present in
        ''' every serialized response.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property aanvraagnummer() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property orderVolgnummer() As String
        ''' <summary>
        ''' This property has no IsNullable, so a Nothing result is omitted from the XML entirely.
        ''' </summary>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
        <System.Xml.Serialization.XmlElementAttribute("opmerkingen")>
        Public Property opmerkingen() As opmerkingenType()

    End Class

    ''' <summary>
    ''' Fields shared by order requests and responses. Properties without IsNullable are omitted
    ''' when Nothing, while the nullable ones are written as xsi:nil elements. The dates are plain
    ''' strings, so no date parsing or format check happens in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(vastlAanvInfoProdResponseType)),
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastlAanvInfoProdRequestType)),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>
    Public Class vastlAanvInfoProdType

        Public Property requestID() As String
        Public Property relatienummerHouder() As String
        Public Property actie() As String
        Public Property codeProduct() As String
        Public Property datumIngang() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property datumEinde() As String
        Public Property codeFrequentie() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property typeAdres() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property relatienrGeadresseerde() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property emailAdres() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property emailAdres2() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property emailAdres3() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property selAanvraagnummer() As String

    End Class

    ''' <summary>
    ''' A parameter code/value pair sent with an order. The XmlInclude lets a response item appear
    ''' where a request item is declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(infoProdParametersResponseType))>  _
    Public Class infoProdParametersRequestType
        
        Private parameterCodeField As String
        
        Private parameterWaardeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property parameterCode() As String
            Get
                Return Me.parameterCodeField
            End Get
            Set
                Me.parameterCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property parameterWaarde() As String
            Get
                Return Me.parameterWaardeField
            End Get
            Set
                Me.parameterWaardeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Adds per-parameter outcome fields, written after the inherited code and value. Each field is
    ''' written as an xsi:nil element when it is Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>
    Public Class infoProdParametersResponseType
        Inherits infoProdParametersRequestType

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property parmFoutcode() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property parmFoutmelding() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property parmSoortFoutIndicator() As String
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property parmSuccesIndicator() As String

    End Class

End Namespace
