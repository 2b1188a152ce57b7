' Defines XML data classes for reference lookups: flag kinds, destructors, domains and hair
' colours, each mapped by XmlSerializer to elements in one schema namespace. Flag kinds,
' destructors and domains each have a request class, holding a request identifier and optional
' selection fields, and a response class that inherits it and adds a repeated element of result
' records. A response therefore carries the request's fields ahead of its results. Every property
' setter stores the value and then raises PropertyChanged through a per-class helper. Integer
' fields that may be absent are paired with a Specified flag, which the serializer reads and
' writes to decide whether the element appears.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace ref.nl.minlnv.referentie.v3
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
    Partial Public Class vlagsoortGegevensType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Species code for this flag kind. As an Integer it defaults to 0, so without the
        ''' companion flag below a missing element and an explicit 0 could not be told apart.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' Backing store for dierSoortSpecified. XmlSerializer sets it to True when a dierSoort
        ''' element is read, and only writes dierSoort when it is True. A new instance starts False,
        ''' so the species stays out of the output until a caller sets the flag.
        ''' </summary>
        Private dierSoortFieldSpecified As Boolean
        
        Private vlagsoortCodeRedenField As String
        
        Private vlagsoortField As String
        
        ''' <summary>
        ''' The ind fields hold the raw element text. Nothing in this class converts them to Boolean
        ''' or checks their allowed values, so callers must compare the strings themselves.
        ''' </summary>
        Private indDierMEField As String
        
        Private indOvererfbaarField As String
        
        Private indMeldbaarField As String
        
        Private indMeervoudigField As String
        
        Private indBeeindigbaarField As String
        
        Private indKennisgevingRegistratieField As String
        
        Private indRaadpleegbaarVoorHouderField As String
        
        Private omschrijvingField As String
        
        ''' <summary>
        ''' Start and end dates are kept as strings exactly as they appear in the XML, with no
        ''' parsing or format check here. A Nothing value makes the serializer leave the element
        ''' out.
        ''' </summary>
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        ''' <summary>
        ''' Nested records of this flag kind; the array is replaced as a whole by the setter, never
        ''' appended to.
        ''' </summary>
        Private vlagsoortMaatregelsField() As vlagsoortMaatregelType
        
        ''' <summary>
        ''' Order values 0 to 13 fix the sequence of child elements on write and the sequence
        ''' expected on read. Adding a property means giving it a number that keeps the schema's
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                ' The event fires on every assignment, even when the new value equals the old one.
                ' This includes assignments the serializer makes while reading a document.
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. Example: dierSoort = 5 with the flag
        ''' False writes no dierSoort element; setting the flag True writes
        ''' &lt;dierSoort&gt;5&lt;/dierSoort&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dierSoortSpecified() As Boolean
            Get
                Return Me.dierSoortFieldSpecified
            End Get
            Set
                Me.dierSoortFieldSpecified = value
                Me.RaisePropertyChanged("dierSoortSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text fields like this one are written only when not Nothing; a Nothing value produces no
        ''' element rather than an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property vlagsoortCodeReden() As String
            Get
                Return Me.vlagsoortCodeRedenField
            End Get
            Set
                Me.vlagsoortCodeRedenField = value
                Me.RaisePropertyChanged("vlagsoortCodeReden")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property vlagsoort() As String
            Get
                Return Me.vlagsoortField
            End Get
            Set
                Me.vlagsoortField = value
                Me.RaisePropertyChanged("vlagsoort")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property indDierME() As String
            Get
                Return Me.indDierMEField
            End Get
            Set
                Me.indDierMEField = value
                Me.RaisePropertyChanged("indDierME")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property indOvererfbaar() As String
            Get
                Return Me.indOvererfbaarField
            End Get
            Set
                Me.indOvererfbaarField = value
                Me.RaisePropertyChanged("indOvererfbaar")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property indMeldbaar() As String
            Get
                Return Me.indMeldbaarField
            End Get
            Set
                Me.indMeldbaarField = value
                Me.RaisePropertyChanged("indMeldbaar")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property indMeervoudig() As String
            Get
                Return Me.indMeervoudigField
            End Get
            Set
                Me.indMeervoudigField = value
                Me.RaisePropertyChanged("indMeervoudig")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property indBeeindigbaar() As String
            Get
                Return Me.indBeeindigbaarField
            End Get
            Set
                Me.indBeeindigbaarField = value
                Me.RaisePropertyChanged("indBeeindigbaar")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property indKennisgevingRegistratie() As String
            Get
                Return Me.indKennisgevingRegistratieField
            End Get
            Set
                Me.indKennisgevingRegistratieField = value
                Me.RaisePropertyChanged("indKennisgevingRegistratie")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property indRaadpleegbaarVoorHouder() As String
            Get
                Return Me.indRaadpleegbaarVoorHouderField
            End Get
            Set
                Me.indRaadpleegbaarVoorHouderField = value
                Me.RaisePropertyChanged("indRaadpleegbaarVoorHouder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property omschrijving() As String
            Get
                Return Me.omschrijvingField
            End Get
            Set
                Me.omschrijvingField = value
                Me.RaisePropertyChanged("omschrijving")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
                Me.RaisePropertyChanged("datumIngang")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
                Me.RaisePropertyChanged("datumEinde")
            End Set
        End Property
        
        ''' <summary>
        ''' Naming the element on an array property makes the serializer write one
        ''' vlagsoortMaatregels element per item directly inside this record, with no wrapper. Three
        ''' items yield three sibling elements, and a Nothing array yields none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("vlagsoortMaatregels", Order:=13)>  _
        Public Property vlagsoortMaatregels() As vlagsoortMaatregelType()
            Get
                Return Me.vlagsoortMaatregelsField
            End Get
            Set
                Me.vlagsoortMaatregelsField = value
                Me.RaisePropertyChanged("vlagsoortMaatregels")
            End Set
        End Property
        
        ''' <summary>
        ''' Each base class declares its own event, because these classes share no common base but
        ''' Object. The response classes reuse the one from their request base.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so the inheriting response classes can raise the event from their own setters.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden delegate field Visual Basic creates for the
            ' event. Copying it to a local first means a handler removed on another thread,
            ' between the check and the call, cannot leave a Nothing delegate to invoke.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the setter just stores the value.
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Input waarden voor het selecteren van een vlagsoort
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vlagsoortenResponseType))>  _
    Partial Public Class vlagsoortenRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Because of the XmlInclude on this class, a serializer built for the request type also
        ''' knows vlagsoortenResponseType. A response held in a request-typed reference is then
        ''' written with an xsi:type marker and read back as the response type. The identifier
        ''' itself is plain text with no format check.
        ''' </summary>
        Private requestIDField As String
        
        ''' <summary>
        ''' Sole element of the request, so a request carries no selection criteria beyond this
        ''' identifier.
        ''' </summary>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy pattern as in the flag-kind record; the response subclass raises its
            ' own property names through this method.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
    Partial Public Class vlagsoortenResponseType
        Inherits vlagsoortenRequestType
        
        ''' <summary>
        ''' The response inherits requestID, the PropertyChanged event and RaisePropertyChanged from
        ''' the request class. On write the serializer emits the inherited requestID element first
        ''' and then these records, so Order 0 here does not clash with Order 0 in the base.
        ''' </summary>
        Private vlagsoortGegevensField() As vlagsoortGegevensType
        
        ''' <summary>
        ''' One vlagsoortGegevens element per array item, unwrapped, each holding the fourteen
        ''' ordered child elements of vlagsoortGegevensType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("vlagsoortGegevens", Order:=0)>  _
        Public Property vlagsoortGegevens() As vlagsoortGegevensType()
            Get
                Return Me.vlagsoortGegevensField
            End Get
            Set
                Me.vlagsoortGegevensField = value
                Me.RaisePropertyChanged("vlagsoortGegevens")
            End Set
        End Property
    End Class
    
    '''<summary>
    '''geeft meldingeeenheid waar verplaatsing heen plaats vind
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
    Partial Public Class destructorsType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Identifying text of the destructor; like the other string fields it is passed through
        ''' unchanged.
        ''' </summary>
        Private meldingeenheidDestructorField As String
        
        Private naamField As String
        
        ''' <summary>
        ''' Date range of the record as raw strings; no check is made that the end follows the
        ''' start.
        ''' </summary>
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        ''' <summary>
        ''' Order 0 to 3 puts the identifier first, then the name, then the two dates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property meldingeenheidDestructor() As String
            Get
                Return Me.meldingeenheidDestructorField
            End Get
            Set
                Me.meldingeenheidDestructorField = value
                Me.RaisePropertyChanged("meldingeenheidDestructor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
                Me.RaisePropertyChanged("naam")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
                Me.RaisePropertyChanged("datumIngang")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
                Me.RaisePropertyChanged("datumEinde")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copy of the handler taken before testing it, for the same reason as in the other
            ' classes.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''de selectie input voor het selecteren van een of meer destructors
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(destructorsResponseType))>  _
    Partial Public Class destructorsRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Echoed in the inheriting response, since that class serializes this field before its
        ''' destructor list.
        ''' </summary>
        Private requestIDField As String
        
        ''' <summary>
        ''' Optional species filter, defaulting to 0 when not set.
        ''' </summary>
        Private selDierSoortField As Integer
        
        ''' <summary>
        ''' The serializer writes selDierSoort only when this flag is True. A request with the flag
        ''' left False carries no species selection at all, even if selDierSoort holds a nonzero
        ''' value.
        ''' </summary>
        Private selDierSoortFieldSpecified As Boolean
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property selDierSoort() As Integer
            Get
                Return Me.selDierSoortField
            End Get
            Set
                Me.selDierSoortField = value
                Me.RaisePropertyChanged("selDierSoort")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept out of the XML by XmlIgnore. On read it becomes True only if a selDierSoort element
        ''' was present, which lets a receiver tell a missing filter from a filter of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property selDierSoortSpecified() As Boolean
            Get
                Return Me.selDierSoortFieldSpecified
            End Get
            Set
                Me.selDierSoortFieldSpecified = value
                Me.RaisePropertyChanged("selDierSoortSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised for both the filter value and its flag, so a listener tracking the filter
            ' must watch both names.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''De output van destructors
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
    Partial Public Class destructorsResponseType
        Inherits destructorsRequestType
        
        ''' <summary>
        ''' Results of the destructor lookup, appended after the inherited requestID and
        ''' selDierSoort elements.
        ''' </summary>
        Private destructorField() As destructorsType
        
        ''' <summary>
        ''' Each array item becomes its own destructor element inside the response, with no
        ''' enclosing list element; a Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("destructor", Order:=0)>  _
        Public Property destructor() As destructorsType()
            Get
                Return Me.destructorField
            End Get
            Set
                Me.destructorField = value
                Me.RaisePropertyChanged("destructor")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
    Partial Public Class domeinType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Domain code text; matching on it is left to the caller.
        ''' </summary>
        Private codeField As String
        
        Private omschrijvingField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        ''' <summary>
        ''' Here the species element comes last (Order 4), after the dates, unlike the flag-kind
        ''' record where it comes first. The serializer follows these numbers, so each class's order
        ''' must match its own schema type.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' Same Specified pairing as the other species fields: leaving it False drops dierSoort
        ''' from the written XML.
        ''' </summary>
        Private dierSoortFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property omschrijving() As String
            Get
                Return Me.omschrijvingField
            End Get
            Set
                Me.omschrijvingField = value
                Me.RaisePropertyChanged("omschrijving")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
                Me.RaisePropertyChanged("datumIngang")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
                Me.RaisePropertyChanged("datumEinde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property
        
        ''' <summary>
        ''' Ignored by the serializer as an element, but still consulted by it as the presence
        ''' switch for dierSoort.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dierSoortSpecified() As Boolean
            Get
                Return Me.dierSoortFieldSpecified
            End Get
            Set
                Me.dierSoortFieldSpecified = value
                Me.RaisePropertyChanged("dierSoortSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Local copy of the delegate guards the invocation against a concurrent unsubscribe.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Input waarden voor het selecteren van domeinen
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(domeinenResponseType))>  _
    Partial Public Class domeinenRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Serialized before selDomeincode because of its lower Order value.
        ''' </summary>
        Private requestIDField As String
        
        ''' <summary>
        ''' The domain code selection is a String, so unlike the integer filters it needs no
        ''' Specified flag. A Nothing value alone makes the serializer omit the element.
        ''' </summary>
        Private selDomeincodeField As String
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property selDomeincode() As String
            Get
                Return Me.selDomeincodeField
            End Get
            Set
                Me.selDomeincodeField = value
                Me.RaisePropertyChanged("selDomeincode")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Helper shared with domeinenResponseType through inheritance, which is why it is
            ' Protected rather than Private.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Output waarden voor het selecteren van domeinen
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
    Partial Public Class domeinenResponseType
        Inherits domeinenRequestType
        
        ''' <summary>
        ''' Result list of the domain lookup, following the inherited requestID and selDomeincode
        ''' elements on the wire.
        ''' </summary>
        Private domeinField() As domeinType
        
        ''' <summary>
        ''' Each domeinType in the array is written as a separate domein element, each with its own
        ''' code, description, dates and optional species.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("domein", Order:=0)>  _
        Public Property domein() As domeinType()
            Get
                Return Me.domeinField
            End Get
            Set
                Me.domeinField = value
                Me.RaisePropertyChanged("domein")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
    Partial Public Class haarkleurenType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Hair-colour code text, written first (Order 0).
        ''' </summary>
        Private codeField As String
        
        Private omschrijvingField As String
        
        ''' <summary>
        ''' Species sits at Order 2, between the description and the dates, and is written only when
        ''' dierSoortSpecified is True.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' Starts False, so a freshly built instance leaves out dierSoort even after dierSoort is
        ''' assigned, until this flag is also set.
        ''' </summary>
        Private dierSoortFieldSpecified As Boolean
        
        ''' <summary>
        ''' Start date string at Order 3 and end date at Order 4, both passed through without
        ''' parsing.
        ''' </summary>
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property omschrijving() As String
            Get
                Return Me.omschrijvingField
            End Get
            Set
                Me.omschrijvingField = value
                Me.RaisePropertyChanged("omschrijving")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML; setting it raises its own change notification,
        ''' separate from the one for dierSoort.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dierSoortSpecified() As Boolean
            Get
                Return Me.dierSoortFieldSpecified
            End Get
            Set
                Me.dierSoortFieldSpecified = value
                Me.RaisePropertyChanged("dierSoortSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
                Me.RaisePropertyChanged("datumIngang")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
                Me.RaisePropertyChanged("datumEinde")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy pattern as the other classes; each class keeps its own copy of this
            ' helper, since none inherits from another outside the request and response pairs.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
