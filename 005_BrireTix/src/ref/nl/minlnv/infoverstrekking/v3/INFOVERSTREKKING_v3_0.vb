' Defines XML contracts for a few service calls. The request classes carry requestID and
' relatienummerHouder plus one key, and each response class inherits those fields and adds an
' array of records and a verwerkingsresultaatType. XmlSerializer maps each public property to an
' element in the sequence set by its Order value, and writes inherited base members before a
' subclass's own. Every setter stores the value first and then calls RaisePropertyChanged, so
' INotifyPropertyChanged subscribers read the new value. No property validates, parses or trims
' its string; text passes through exactly as received.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.infoverstrekking.v3

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/infoverstrekking_v3_0")>  _
    Partial Public Class wijzigenStatusAanvraagInfoprodResponseType
        Inherits wijzigenStatusAanvraagInfoprodRequestType

        ''' <summary>
        ''' The only member this class adds. Order restarts at 0 in a subclass, so XmlSerializer
        ''' writes this element after every element inherited from
        ''' wijzigenStatusAanvraagInfoprodRequestType.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                ' Returns the stored reference, so edits to the returned object's own properties
                ' raise that object's PropertyChanged, not this one's.
                Return Me.verwerkingsresultaatField
            End Get
            Set(value As verwerkingsresultaatType)
                ' The value is stored before notifying, so a handler that reads
                ' verwerkingsresultaat inside its callback already sees the new object. Assigning
                ' Nothing is allowed and makes XmlSerializer omit the element.
                Me.verwerkingsresultaatField = value
                ' This class declares no RaisePropertyChanged, so the call resolves to an
                ' accessible member inherited from wijzigenStatusAanvraagInfoprodRequestType,
                ' which must keep offering it for this line to compile.
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/algemeen_v3_0")>  _
    Partial Public Class verwerkingsresultaatType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The four fields are plain strings serialized in the order foutcode, foutmelding,
        ''' soortFoutIndicator, succesIndicator. Because the XmlType namespace of this class differs
        ''' from the other classes', its child elements are qualified with that namespace. A field
        ''' left as Nothing produces no element, while an empty string produces an empty one.
        ''' </summary>
        Private foutcodeField As String

        Private foutmeldingField As String

        Private soortFoutIndicatorField As String

        Private succesIndicatorField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property foutcode() As String
            Get
                Return Me.foutcodeField
            End Get
            Set
                ' The Set block declares no parameter, so Visual Basic supplies the implicit value
                ' parameter of the property's type.
                Me.foutcodeField = value
                ' Raised on every assignment, even when the new string equals the old one, because
                ' the setter compares nothing; a handler doing costly work should check for a real
                ' change itself.
                Me.RaisePropertyChanged("foutcode")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property foutmelding() As String
            Get
                Return Me.foutmeldingField
            End Get
            Set
                Me.foutmeldingField = value
                Me.RaisePropertyChanged("foutmelding")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property soortFoutIndicator() As String
            Get
                Return Me.soortFoutIndicatorField
            End Get
            Set
                Me.soortFoutIndicatorField = value
                Me.RaisePropertyChanged("soortFoutIndicator")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property succesIndicator() As String
            Get
                Return Me.succesIndicatorField
            End Get
            Set
                Me.succesIndicatorField = value
                Me.RaisePropertyChanged("succesIndicator")
            End Set
        End Property

        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Notification helper shared by the four properties. Being Protected, a subclass can call
        ''' it too. The event argument carries only the property name, so handlers must read the
        ''' property again to get the value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            ' PropertyChangedEvent is the hidden delegate field Visual Basic creates for the
            ' PropertyChanged event. Copying it to a local first means a handler removed on
            ' another thread between the test and the call cannot turn the local into Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the change is stored silently. This is
            ' the case while XmlSerializer fills a fresh instance during deserialization.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes each handler in the delegate's list in turn, with Me as sender. An
                ' exception thrown by a handler reaches the code that assigned the property after
                ' the field has already changed, and later handlers in the list are skipped.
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
    Partial Public Class raadpInfoProdParsType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Ten string fields for one parameter record, serialized at Order 0 through 9 with
        ''' infoproductCode as element 0. A getter returns Nothing for any element absent from the
        ''' XML, since no default is supplied.
        ''' </summary>
        Private infoproductCodeField As String

        Private parameterCodeField As String

        Private parameterOmschrijvingField As String

        Private parameterTypeGegevenField As String

        Private parameterDomeincodeField As String

        ''' <summary>
        ''' The indicator fields are strings, not Boolean, so whatever text the XML carries is kept
        ''' as is, and no true/false mapping happens here.
        ''' </summary>
        Private parameterVerplichtIndicatorField As String

        Private parameterMuteerbaarIndicatorField As String

        Private parameterDefaultWaardeField As String

        ''' <summary>
        ''' parameterVolgordenummer and parameterVolgordenrIndex are kept as text. Nothing here
        ''' checks that they hold digits, and comparing two of them as strings puts "10" before "9",
        ''' so convert them before treating them as numbers.
        ''' </summary>
        Private parameterVolgordenummerField As String

        Private parameterVolgordenrIndexField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property infoproductCode() As String
            Get
                Return Me.infoproductCodeField
            End Get
            Set
                Me.infoproductCodeField = value
                Me.RaisePropertyChanged("infoproductCode")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property parameterCode() As String
            Get
                ' XmlSerializer follows the Order values, not declaration order. Moving these
                ' property blocks around leaves the XML unchanged, but editing an Order value
                ' reorders the elements.
                Return Me.parameterCodeField
            End Get
            Set
                Me.parameterCodeField = value
                Me.RaisePropertyChanged("parameterCode")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property parameterOmschrijving() As String
            Get
                Return Me.parameterOmschrijvingField
            End Get
            Set
                Me.parameterOmschrijvingField = value
                Me.RaisePropertyChanged("parameterOmschrijving")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property parameterTypeGegeven() As String
            Get
                Return Me.parameterTypeGegevenField
            End Get
            Set
                Me.parameterTypeGegevenField = value
                Me.RaisePropertyChanged("parameterTypeGegeven")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property parameterDomeincode() As String
            Get
                Return Me.parameterDomeincodeField
            End Get
            Set
                Me.parameterDomeincodeField = value
                Me.RaisePropertyChanged("parameterDomeincode")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property parameterVerplichtIndicator() As String
            Get
                Return Me.parameterVerplichtIndicatorField
            End Get
            Set
                Me.parameterVerplichtIndicatorField = value
                Me.RaisePropertyChanged("parameterVerplichtIndicator")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property parameterMuteerbaarIndicator() As String
            Get
                Return Me.parameterMuteerbaarIndicatorField
            End Get
            Set
                Me.parameterMuteerbaarIndicatorField = value
                Me.RaisePropertyChanged("parameterMuteerbaarIndicator")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property parameterDefaultWaarde() As String
            Get
                Return Me.parameterDefaultWaardeField
            End Get
            Set
                Me.parameterDefaultWaardeField = value
                Me.RaisePropertyChanged("parameterDefaultWaarde")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property parameterVolgordenummer() As String
            Get
                Return Me.parameterVolgordenummerField
            End Get
            Set
                Me.parameterVolgordenummerField = value
                Me.RaisePropertyChanged("parameterVolgordenummer")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property parameterVolgordenrIndex() As String
            Get
                Return Me.parameterVolgordenrIndexField
            End Get
            Set
                Me.parameterVolgordenrIndexField = value
                Me.RaisePropertyChanged("parameterVolgordenrIndex")
            End Set
        End Property

        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same helper as in verwerkingsresultaatType. Each of these unrelated classes keeps its
        ''' own copy because they share no base class that could supply it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the store happens without notification; a binding only hears
            ' about later changes once it has attached.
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
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raadpInfoProdParsResponseType))>  _
    Partial Public Class raadpInfoProdParsRequestType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' These three fields are the common head of the request and, through inheritance, of
        ''' raadpInfoProdParsResponseType. XmlIncludeAttribute on the class lets XmlSerializer write
        ''' or read a response object wherever this request type is declared, marking it with an
        ''' xsi:type attribute.
        ''' </summary>
        Private requestIDField As String

        Private relatienummerHouderField As String

        Private informatieproductCodeField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                ' requestID is stored as given; nothing here generates it, checks it or makes it
                ' unique.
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
        Public Property informatieproductCode() As String
            Get
                Return Me.informatieproductCodeField
            End Get
            Set
                ' informatieproductCode is element 2. For a response object the full sequence is
                ' requestID, relatienummerHouder, informatieproductCode, then each
                ' raadpInfoProdPars record, then verwerkingsresultaat.
                Me.informatieproductCodeField = value
                Me.RaisePropertyChanged("informatieproductCode")
            End Set
        End Property

        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so raadpInfoProdParsResponseType reuses this helper and the PropertyChanged
        ''' event without redeclaring them. One subscription on a response object therefore covers
        ''' both inherited and added properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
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
    Partial Public Class raadpInfoProdParsResponseType
        Inherits raadpInfoProdParsRequestType

        ''' <summary>
        ''' Array of parameter records. The XmlElementAttribute name makes each item a repeated
        ''' raadpInfoProdPars element placed directly in the response with no wrapping element, so
        ''' two items give two sibling elements, and an empty or Nothing array writes none.
        ''' </summary>
        Private raadpInfoProdParsField() As raadpInfoProdParsType

        Private verwerkingsresultaatField As verwerkingsresultaatType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("raadpInfoProdPars", Order:=0)>  _
        Public Property raadpInfoProdPars() As raadpInfoProdParsType()
            Get
                ' Returns the array itself, not a copy. Replacing an element inside it changes the
                ' response without calling the setter, so no PropertyChanged is raised for that;
                ' assign a new array to notify.
                Return Me.raadpInfoProdParsField
            End Get
            Set
                Me.raadpInfoProdParsField = value
                ' RaisePropertyChanged resolves to the Protected helper inherited from
                ' raadpInfoProdParsRequestType.
                Me.RaisePropertyChanged("raadpInfoProdPars")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                ' Order 1 places verwerkingsresultaat after the last raadpInfoProdPars element.
                ' Numbering restarts at 0 here because the inherited members already come first.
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
    Partial Public Class raadpAanvInfoProdParsType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Ten order-parameter fields at Order 0 through 9. This class has no product code and adds
        ''' orderParameterWaarde at position 2, so Code and Omschrijving sit one place earlier than
        ''' in raadpInfoProdParsType, while TypeGegeven through VolgordenrIndex keep positions 3 to
        ''' 9.
        ''' </summary>
        Private orderParameterCodeField As String

        Private orderParameterOmschrijvingField As String

        Private orderParameterWaardeField As String

        Private orderParameterTypeGegevenField As String

        Private orderParameterDomeincodeField As String

        Private orderParameterVerplichtIndicatorField As String

        Private orderParameterMuteerbaarIndicatorField As String

        Private orderParameterDefaultWaardeField As String

        ''' <summary>
        ''' orderParameterVolgordenr has a different element name from parameterVolgordenummer in
        ''' raadpInfoProdParsType. Code that copies between the two classes must map the names
        ''' explicitly.
        ''' </summary>
        Private orderParameterVolgordenrField As String

        Private orderParameterVolgordenrIndexField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property orderParameterCode() As String
            Get
                Return Me.orderParameterCodeField
            End Get
            Set
                Me.orderParameterCodeField = value
                Me.RaisePropertyChanged("orderParameterCode")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property orderParameterOmschrijving() As String
            Get
                Return Me.orderParameterOmschrijvingField
            End Get
            Set
                Me.orderParameterOmschrijvingField = value
                Me.RaisePropertyChanged("orderParameterOmschrijving")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property orderParameterWaarde() As String
            Get
                Return Me.orderParameterWaardeField
            End Get
            Set
                ' orderParameterWaarde and orderParameterDefaultWaarde are separate fields;
                ' nothing here falls back from one to the other when the value is Nothing.
                Me.orderParameterWaardeField = value
                Me.RaisePropertyChanged("orderParameterWaarde")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property orderParameterTypeGegeven() As String
            Get
                Return Me.orderParameterTypeGegevenField
            End Get
            Set
                Me.orderParameterTypeGegevenField = value
                Me.RaisePropertyChanged("orderParameterTypeGegeven")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property orderParameterDomeincode() As String
            Get
                Return Me.orderParameterDomeincodeField
            End Get
            Set
                Me.orderParameterDomeincodeField = value
                Me.RaisePropertyChanged("orderParameterDomeincode")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property orderParameterVerplichtIndicator() As String
            Get
                Return Me.orderParameterVerplichtIndicatorField
            End Get
            Set
                Me.orderParameterVerplichtIndicatorField = value
                Me.RaisePropertyChanged("orderParameterVerplichtIndicator")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property orderParameterMuteerbaarIndicator() As String
            Get
                Return Me.orderParameterMuteerbaarIndicatorField
            End Get
            Set
                Me.orderParameterMuteerbaarIndicatorField = value
                Me.RaisePropertyChanged("orderParameterMuteerbaarIndicator")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property orderParameterDefaultWaarde() As String
            Get
                Return Me.orderParameterDefaultWaardeField
            End Get
            Set
                Me.orderParameterDefaultWaardeField = value
                Me.RaisePropertyChanged("orderParameterDefaultWaarde")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property orderParameterVolgordenr() As String
            Get
                Return Me.orderParameterVolgordenrField
            End Get
            Set
                Me.orderParameterVolgordenrField = value
                Me.RaisePropertyChanged("orderParameterVolgordenr")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property orderParameterVolgordenrIndex() As String
            Get
                Return Me.orderParameterVolgordenrIndexField
            End Get
            Set
                Me.orderParameterVolgordenrIndexField = value
                Me.RaisePropertyChanged("orderParameterVolgordenrIndex")
            End Set
        End Property

        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Helper for the ten properties above; a call with no subscribers only leaves the stored
        ''' value changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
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
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raadpAanvInfoProdParsResponseType))>  _
    Partial Public Class raadpAanvInfoProdParsRequestType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same head as raadpInfoProdParsRequestType, except that aanvraagnummer takes position 2
        ''' in place of informatieproductCode. XmlIncludeAttribute again admits
        ''' raadpAanvInfoProdParsResponseType wherever this type is declared.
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
                ' aanvraagnummer is text, so leading zeros survive serialization unchanged.
                Me.aanvraagnummerField = value
                Me.RaisePropertyChanged("aanvraagnummer")
            End Set
        End Property

        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so raadpAanvInfoProdParsResponseType calls this same helper. The local copy
        ''' and the null test make a call with no subscribers do nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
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
    Partial Public Class raadpAanvInfoProdParsResponseType
        Inherits raadpAanvInfoProdParsRequestType

        ''' <summary>
        ''' Records of raadpAanvInfoProdParsType are written as repeated raadpAanvInfoProdPars
        ''' elements after requestID, relatienummerHouder and aanvraagnummer, and before
        ''' verwerkingsresultaat.
        ''' </summary>
        Private raadpAanvInfoProdParsField() As raadpAanvInfoProdParsType

        Private verwerkingsresultaatField As verwerkingsresultaatType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("raadpAanvInfoProdPars", Order:=0)>  _
        Public Property raadpAanvInfoProdPars() As raadpAanvInfoProdParsType()
            Get
                ' As with raadpInfoProdPars, edits to array items bypass the setter and raise no
                ' event.
                Return Me.raadpAanvInfoProdParsField
            End Get
            Set
                Me.raadpAanvInfoProdParsField = value
                Me.RaisePropertyChanged("raadpAanvInfoProdPars")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                ' Replaces the whole verwerkingsresultaatType reference. Handlers attached to the
                ' previous object's own PropertyChanged stay on that old object.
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
    Partial Public Class raadpOrderParsType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A reduced record. orderParameterCode, orderParameterOmschrijving and
        ''' orderParameterWaarde have the same element names and positions 0 to 2 as in
        ''' raadpAanvInfoProdParsType, so those three elements serialize alike. The two classes are
        ''' still unrelated types and cannot be cast to each other.
        ''' </summary>
        Private orderParameterCodeField As String

        Private orderParameterOmschrijvingField As String

        Private orderParameterWaardeField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property orderParameterCode() As String
            Get
                Return Me.orderParameterCodeField
            End Get
            Set
                Me.orderParameterCodeField = value
                Me.RaisePropertyChanged("orderParameterCode")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property orderParameterOmschrijving() As String
            Get
                Return Me.orderParameterOmschrijvingField
            End Get
            Set
                Me.orderParameterOmschrijvingField = value
                Me.RaisePropertyChanged("orderParameterOmschrijving")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property orderParameterWaarde() As String
            Get
                Return Me.orderParameterWaardeField
            End Get
            Set
                Me.orderParameterWaardeField = value
                Me.RaisePropertyChanged("orderParameterWaarde")
            End Set
        End Property

        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' No base class supplies this helper, so the class carries its own copy for its three
        ''' properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
