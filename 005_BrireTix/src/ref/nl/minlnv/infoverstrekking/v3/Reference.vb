' XML-serializable data classes carry queries and results for orders, order parameters and
' requests for information products, all in one shared XML namespace. Each query class holds
' identifying strings and selection criteria. Its response class inherits from it, so a response
' repeats every request field and adds a result array and a verwerkingsresultaat element. Every
' property setter stores its value and then raises PropertyChanged through a protected helper on
' the root class. XmlElement Order values fix the element sequence the serializer reads and
' writes.
Option Strict On
Option Explicit On


Namespace ref.nl.minlnv.infoverstrekking.v3
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raadpOrderParsResponseType))>  _
    Partial Public Class raadpOrderParsRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Root of the order-parameter query; the XmlInclude on this class lets XmlSerializer
        ''' accept a raadpOrderParsResponseType wherever this base type is declared, writing it with
        ''' an xsi:type attribute.
        ''' </summary>
        Private requestIDField As String
        
        Private relatienummerHouderField As String
        
        Private aanvraagnummerField As String
        
        Private orderVolgnummerField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestID() As String
            Get
                ' An unset property returns Nothing, and XmlSerializer then omits the element
                ' entirely rather than writing an empty one.
                Return Me.requestIDField
            End Get
            Set
                ' The field is assigned before the notification so any handler that reads the
                ' property back sees the new value.
                Me.requestIDField = value
                ' Notification fires on every assignment, even when the new value equals the old
                ' one, because no comparison is made first.
                Me.RaisePropertyChanged("requestID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                ' The value is stored verbatim; no trimming, format check or length limit is
                ' applied here, so any checks must happen before sending.
                Me.relatienummerHouderField = value
                Me.RaisePropertyChanged("relatienummerHouder")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property aanvraagnummer() As String
            Get
                Return Me.aanvraagnummerField
            End Get
            Set
                ' This property is the same one declared on raadpOrdersRequestType; the two
                ' classes are unrelated types, so values must be copied field by field between
                ' them.
                Me.aanvraagnummerField = value
                Me.RaisePropertyChanged("aanvraagnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property orderVolgnummer() As String
            Get
                Return Me.orderVolgnummerField
            End Get
            Set
                ' Order 3 is the last element of the request; in the derived response the
                ' inherited elements are written first, so the sequence becomes requestID,
                ' relatienummerHouder, aanvraagnummer, orderVolgnummer, then the response
                ' elements.
                Me.orderVolgnummerField = value
                Me.RaisePropertyChanged("orderVolgnummer")
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates a hidden backing field named PropertyChangedEvent for this event, which
        ''' RaisePropertyChanged reads directly to reach the current handler list.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
        ''' <summary>
        ''' Protected so the derived response class can raise notifications on this same event;
        ''' propertyName must match the property name exactly or data-binding listeners will not
        ''' refresh it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the check and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' The field is Nothing while no handler is attached, which is the normal state during
            ' XML deserialization.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread; if one throws, the exception
                ' leaves the setter after the field has already changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
    Partial Public Class raadpOrderParsResponseType
        Inherits raadpOrderParsRequestType
        
        ''' <summary>
        ''' Order numbering restarts at 0 here, yet XmlSerializer still writes all base-class
        ''' elements before these, so the response repeats the request identifiers ahead of its
        ''' results.
        ''' </summary>
        Private raadpOrderParsField() As raadpOrderParsType
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("raadpOrderPars", Order:=0)>  _
        Public Property raadpOrderPars() As raadpOrderParsType()
            Get
                ' The stored array instance itself is returned, so changing its elements in place
                ' raises no PropertyChanged on this object.
                Return Me.raadpOrderParsField
            End Get
            Set
                ' Only replacing the whole array triggers a notification; replacing a single
                ' element, for example raadpOrderPars(0), does not.
                Me.raadpOrderParsField = value
                ' Uses the inherited helper, so listeners subscribe to the one PropertyChanged
                ' event declared on raadpOrderParsRequestType.
                Me.RaisePropertyChanged("raadpOrderPars")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
    Partial Public Class raadpOrdersType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One order record in a raadpOrdersResponseType result array; it is a standalone root
        ''' class with its own event and helper, not derived from a request.
        ''' </summary>
        Private orderVolgnummerField As String
        
        ''' <summary>
        ''' Dates are kept as plain strings, so whatever text arrives is passed through unparsed and
        ''' any date arithmetic needs an explicit parse by the caller.
        ''' </summary>
        Private orderAanvraagDatumField As String
        
        Private orderLeveringsDatumField As String
        
        ''' <summary>
        ''' As a Double this cannot be Nothing; an order with no price and an order priced at 0 both
        ''' read 0 unless orderPrijsSpecified is checked.
        ''' </summary>
        Private orderPrijsField As Double
        
        ''' <summary>
        ''' Flag paired with orderPrijs under XmlSerializer's Specified naming pattern, deciding
        ''' whether the price element exists in the XML at all.
        ''' </summary>
        Private orderPrijsFieldSpecified As Boolean
        
        Private orderStatusField As String
        
        Private orderStatusToelichtingField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property orderVolgnummer() As String
            Get
                Return Me.orderVolgnummerField
            End Get
            Set
                Me.orderVolgnummerField = value
                Me.RaisePropertyChanged("orderVolgnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property orderAanvraagDatum() As String
            Get
                Return Me.orderAanvraagDatumField
            End Get
            Set
                Me.orderAanvraagDatumField = value
                Me.RaisePropertyChanged("orderAanvraagDatum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property orderLeveringsDatum() As String
            Get
                Return Me.orderLeveringsDatumField
            End Get
            Set
                Me.orderLeveringsDatumField = value
                Me.RaisePropertyChanged("orderLeveringsDatum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property orderPrijs() As Double
            Get
                ' Check orderPrijsSpecified before trusting this value, since 0 is also what an
                ' absent element leaves behind.
                Return Me.orderPrijsField
            End Get
            Set
                ' Setting a price does not set orderPrijsSpecified; with orderPrijs = 12.5 and the
                ' flag left False, no orderPrijs element is written, so callers must set both.
                Me.orderPrijsField = value
                Me.RaisePropertyChanged("orderPrijs")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderPrijsSpecified() As Boolean
            Get
                ' On reading, XmlSerializer sets this to True only when an orderPrijs element was
                ' present in the input.
                Return Me.orderPrijsFieldSpecified
            End Get
            Set
                ' XmlIgnore keeps the flag itself out of the XML; it only steers whether
                ' orderPrijs is emitted.
                Me.orderPrijsFieldSpecified = value
                ' Raises its own notification, separate from the one for orderPrijs, so listeners
                ' watching the price alone miss changes to this flag.
                Me.RaisePropertyChanged("orderPrijsSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property orderStatus() As String
            Get
                ' Status text arrives as a free string with no enumeration, so any comparison
                ' against known status values must be done by the caller.
                Return Me.orderStatusField
            End Get
            Set
                Me.orderStatusField = value
                Me.RaisePropertyChanged("orderStatus")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property orderStatusToelichting() As String
            Get
                Return Me.orderStatusToelichtingField
            End Get
            Set
                Me.orderStatusToelichtingField = value
                Me.RaisePropertyChanged("orderStatusToelichting")
            End Set
        End Property
        
        ''' <summary>
        ''' Each order instance has its own event; a change to an item inside a response array is
        ''' not forwarded to the response's listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raadpOrdersResponseType))>  _
    Partial Public Class raadpOrdersRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Root of the order-list query: the same identifiers as the order-parameter query without
        ''' orderVolgnummer, and XmlInclude again admits the derived response.
        ''' </summary>
        Private requestIDField As String
        
        Private relatienummerHouderField As String
        
        Private aanvraagnummerField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
                Me.RaisePropertyChanged("requestID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
                Me.RaisePropertyChanged("relatienummerHouder")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property aanvraagnummer() As String
            Get
                Return Me.aanvraagnummerField
            End Get
            Set
                Me.aanvraagnummerField = value
                Me.RaisePropertyChanged("aanvraagnummer")
            End Set
        End Property
        
        ''' <summary>
        ''' This event and the helper below also serve raadpOrdersResponseType, which declares
        ''' neither of its own.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
    Partial Public Class raadpOrdersResponseType
        Inherits raadpOrdersRequestType
        
        ''' <summary>
        ''' Because XmlElement carries an element name on an array property, items are written as
        ''' repeated sibling elements with no wrapper; three orders become three consecutive
        ''' raadpOrders elements.
        ''' </summary>
        Private raadpOrdersField() As raadpOrdersType
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("raadpOrders", Order:=0)>  _
        Public Property raadpOrders() As raadpOrdersType()
            Get
                ' A Nothing array writes no raadpOrders elements, so code reading a response has
                ' to allow for Nothing as well as an empty array before iterating.
                Return Me.raadpOrdersField
            End Get
            Set
                Me.raadpOrdersField = value
                Me.RaisePropertyChanged("raadpOrders")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
    Partial Public Class raadpAanvInfoProdType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One information-product request record with sixteen string elements numbered Order 0 to
        ''' 15; a new property needs the next Order value, since XmlSerializer rejects a class where
        ''' only some elements carry Order.
        ''' </summary>
        Private aanvraagnummerField As String
        
        Private informatieproductCodeField As String
        
        ''' <summary>
        ''' Application date plus start and end dates are all strings; nothing here checks that the
        ''' start precedes the end or that they parse at all.
        ''' </summary>
        Private datumAanvraagField As String
        
        Private datumIngangAanvInfoProdField As String
        
        Private datumEindeAanvInfoProdField As String
        
        Private adresField As String
        
        ''' <summary>
        ''' Postal code and place name are stored exactly as given; no normalization of spacing or
        ''' case happens in this class.
        ''' </summary>
        Private postCodeField As String
        
        Private plaatsnaamField As String
        
        ''' <summary>
        ''' Up to three addresses are carried as three separate elements rather than a list; each
        ''' one left Nothing is omitted from the XML.
        ''' </summary>
        Private emailAdresField As String
        
        Private emailAdres2Field As String
        
        Private emailAdres3Field As String
        
        Private productOmschrijvingField As String
        
        ''' <summary>
        ''' Medium, dispatch method, frequency and status are opaque code strings whose allowed
        ''' values are not constrained by this class.
        ''' </summary>
        Private codeMediumField As String
        
        Private codeWijzeVerzendingField As String
        
        Private codeFrequentieField As String
        
        ''' <summary>
        ''' Status is the last element in the sequence; reordering properties without renumbering
        ''' Order would change the XML the receiver expects.
        ''' </summary>
        Private codeStatusField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aanvraagnummer() As String
            Get
                Return Me.aanvraagnummerField
            End Get
            Set
                Me.aanvraagnummerField = value
                Me.RaisePropertyChanged("aanvraagnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property informatieproductCode() As String
            Get
                Return Me.informatieproductCodeField
            End Get
            Set
                Me.informatieproductCodeField = value
                Me.RaisePropertyChanged("informatieproductCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property datumAanvraag() As String
            Get
                Return Me.datumAanvraagField
            End Get
            Set
                Me.datumAanvraagField = value
                Me.RaisePropertyChanged("datumAanvraag")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property datumIngangAanvInfoProd() As String
            Get
                Return Me.datumIngangAanvInfoProdField
            End Get
            Set
                Me.datumIngangAanvInfoProdField = value
                Me.RaisePropertyChanged("datumIngangAanvInfoProd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property datumEindeAanvInfoProd() As String
            Get
                Return Me.datumEindeAanvInfoProdField
            End Get
            Set
                Me.datumEindeAanvInfoProdField = value
                Me.RaisePropertyChanged("datumEindeAanvInfoProd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property adres() As String
            Get
                Return Me.adresField
            End Get
            Set
                Me.adresField = value
                Me.RaisePropertyChanged("adres")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property postCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set
                Me.postCodeField = value
                Me.RaisePropertyChanged("postCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property plaatsnaam() As String
            Get
                Return Me.plaatsnaamField
            End Get
            Set
                Me.plaatsnaamField = value
                Me.RaisePropertyChanged("plaatsnaam")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property emailAdres() As String
            Get
                Return Me.emailAdresField
            End Get
            Set
                Me.emailAdresField = value
                Me.RaisePropertyChanged("emailAdres")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property emailAdres2() As String
            Get
                Return Me.emailAdres2Field
            End Get
            Set
                Me.emailAdres2Field = value
                Me.RaisePropertyChanged("emailAdres2")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property emailAdres3() As String
            Get
                Return Me.emailAdres3Field
            End Get
            Set
                Me.emailAdres3Field = value
                Me.RaisePropertyChanged("emailAdres3")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property productOmschrijving() As String
            Get
                Return Me.productOmschrijvingField
            End Get
            Set
                Me.productOmschrijvingField = value
                Me.RaisePropertyChanged("productOmschrijving")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property codeMedium() As String
            Get
                Return Me.codeMediumField
            End Get
            Set
                Me.codeMediumField = value
                Me.RaisePropertyChanged("codeMedium")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property codeWijzeVerzending() As String
            Get
                Return Me.codeWijzeVerzendingField
            End Get
            Set
                Me.codeWijzeVerzendingField = value
                Me.RaisePropertyChanged("codeWijzeVerzending")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property codeFrequentie() As String
            Get
                Return Me.codeFrequentieField
            End Get
            Set
                Me.codeFrequentieField = value
                Me.RaisePropertyChanged("codeFrequentie")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property codeStatus() As String
            Get
                Return Me.codeStatusField
            End Get
            Set
                Me.codeStatusField = value
                Me.RaisePropertyChanged("codeStatus")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
    Partial Public Class raadplegenAanvInfoProdParsType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A code/value pair used as an extra selection parameter in raadpAanvInfoProdRequestType;
        ''' both parts are free strings.
        ''' </summary>
        Private selParameterCodeField As String
        
        Private selParameterWaardeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property selParameterCode() As String
            Get
                ' Code and value travel as a pair; filling one and leaving the other Nothing
                ' writes only the filled element.
                Return Me.selParameterCodeField
            End Get
            Set
                Me.selParameterCodeField = value
                Me.RaisePropertyChanged("selParameterCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property selParameterWaarde() As String
            Get
                ' The value is not checked against the code, so any type or range meaning it has
                ' is decided elsewhere.
                Return Me.selParameterWaardeField
            End Get
            Set
                Me.selParameterWaardeField = value
                Me.RaisePropertyChanged("selParameterWaarde")
            End Set
        End Property
        
        ''' <summary>
        ''' Standalone event per pair, so notifications from a single parameter do not reach the
        ''' owning request's listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raadpAanvInfoProdResponseType))>  _
    Partial Public Class raadpAanvInfoProdRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Root of the information-product query; besides the identifiers it carries optional
        ''' sel-prefixed criteria and a parameter list, and XmlInclude admits the derived response.
        ''' </summary>
        Private requestIDField As String
        
        Private relatienummerHouderField As String
        
        ''' <summary>
        ''' Each sel criterion left Nothing is omitted from the XML, so an unset criterion is simply
        ''' absent instead of being sent empty.
        ''' </summary>
        Private selAanvraagnummerField As String
        
        ''' <summary>
        ''' Date range criteria are strings, so both the format and whether start precedes end rest
        ''' with the caller.
        ''' </summary>
        Private selDatumIngangAanvInfoProdField As String
        
        Private selDatumEindeAanvInfoProdField As String
        
        Private selInformatieproductCodeField As String
        
        Private selCodeFrequentieField As String
        
        ''' <summary>
        ''' Extra code/value criteria at Order 7, written as repeated raadplegenAanvInfoProdPars
        ''' elements after all the single criteria.
        ''' </summary>
        Private raadplegenAanvInfoProdParsField() As raadplegenAanvInfoProdParsType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
                Me.RaisePropertyChanged("requestID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
                Me.RaisePropertyChanged("relatienummerHouder")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property selAanvraagnummer() As String
            Get
                Return Me.selAanvraagnummerField
            End Get
            Set
                Me.selAanvraagnummerField = value
                Me.RaisePropertyChanged("selAanvraagnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property selDatumIngangAanvInfoProd() As String
            Get
                Return Me.selDatumIngangAanvInfoProdField
            End Get
            Set
                Me.selDatumIngangAanvInfoProdField = value
                Me.RaisePropertyChanged("selDatumIngangAanvInfoProd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property selDatumEindeAanvInfoProd() As String
            Get
                Return Me.selDatumEindeAanvInfoProdField
            End Get
            Set
                Me.selDatumEindeAanvInfoProdField = value
                Me.RaisePropertyChanged("selDatumEindeAanvInfoProd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property selInformatieproductCode() As String
            Get
                Return Me.selInformatieproductCodeField
            End Get
            Set
                Me.selInformatieproductCodeField = value
                Me.RaisePropertyChanged("selInformatieproductCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property selCodeFrequentie() As String
            Get
                Return Me.selCodeFrequentieField
            End Get
            Set
                Me.selCodeFrequentieField = value
                Me.RaisePropertyChanged("selCodeFrequentie")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("raadplegenAanvInfoProdPars", Order:=7)>  _
        Public Property raadplegenAanvInfoProdPars() As raadplegenAanvInfoProdParsType()
            Get
                ' Returns the stored array; adding or changing pairs inside it raises no
                ' notification.
                Return Me.raadplegenAanvInfoProdParsField
            End Get
            Set
                ' Assigning Nothing removes every parameter element from the next serialized
                ' request and raises a notification like any other assignment.
                Me.raadplegenAanvInfoProdParsField = value
                Me.RaisePropertyChanged("raadplegenAanvInfoProdPars")
            End Set
        End Property
        
        ''' <summary>
        ''' Shared by raadpAanvInfoProdResponseType through inheritance, so one subscription covers
        ''' both the request fields and the response fields.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
    Partial Public Class raadpAanvInfoProdResponseType
        Inherits raadpAanvInfoProdRequestType
        
        ''' <summary>
        ''' Result records follow all eight inherited request elements, including the repeated
        ''' parameter pairs, when the response is serialized.
        ''' </summary>
        Private raadpAanvInfoProdField() As raadpAanvInfoProdType
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("raadpAanvInfoProd", Order:=0)>  _
        Public Property raadpAanvInfoProd() As raadpAanvInfoProdType()
            Get
                ' Returns the same array instance the serializer filled; callers editing it in
                ' place change the response without any notification.
                Return Me.raadpAanvInfoProdField
            End Get
            Set
                Me.raadpAanvInfoProdField = value
                Me.RaisePropertyChanged("raadpAanvInfoProd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                ' verwerkingsresultaat comes after the result records because of Order 1, so in
                ' the XML it is the final element of every response shown.
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
    End Class
    
End Namespace
