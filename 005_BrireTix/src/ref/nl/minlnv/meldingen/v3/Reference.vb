' Holds XmlSerializer data classes for messages in one XML namespace. The base class
' vastleggenMerkenMeldingType carries requestID, relatienummerHouder, meldingeenheid and actie,
' and six subclasses add request or response element arrays to it. There are also two
' request/response pairs in which the response inherits the request, and a standalone
' diergegevensTijdelijkMerkResponseType. Every property setter stores the value and then calls its
' class's RaisePropertyChanged, so INotifyPropertyChanged listeners see each assignment.
' XmlIncludeAttribute on the base classes registers their subclasses, so a member typed as the
' base can carry a derived instance, written with an xsi:type attribute. Order values fix the
' element sequence inside each class.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenOvernameMerkenResponseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenOvernameMerkenRequestType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenOverdrachtMerkenResponseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenOverdrachtMerkenRequestType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenMerkblokkadeMeldingResponseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenMerkblokkadeMeldingRequestType))>  _
    Partial Public Class vastleggenMerkenMeldingType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The four base fields start as Nothing, and XmlSerializer omits an element whose string
        ''' value is Nothing. A message built without setting, for example, meldingeenheid therefore
        ''' has no meldingeenheid element at all, rather than an empty one.
        ''' </summary>
        Private requestIDField As String
        
        Private relatienummerHouderField As String
        
        Private meldingeenheidField As String
        
        Private actieField As String
        
        ''' <summary>
        ''' Once any member of a class carries an Order, XmlSerializer requires an Order on every
        ''' serialized member of that class. A new property added here without one makes building
        ''' the serializer fail. The base elements requestID through actie are written before any
        ''' element that a subclass declares.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                ' Nothing checks whether the new value differs from the old one, so assigning the
                ' same string again still raises PropertyChanged. Listeners must tolerate repeated
                ' notifications.
                Me.requestIDField = value
                Me.RaisePropertyChanged("requestID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                ' Relatienummer is stored as text, not as a number, so leading zeros or other
                ' characters pass through unchanged into the XML.
                Me.relatienummerHouderField = value
                Me.RaisePropertyChanged("relatienummerHouder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set
                ' The value is stored exactly as given. No trimming, length limit or format check
                ' happens here, so any rule about valid meldingeenheid values has to be enforced
                ' by whoever sets it.
                Me.meldingeenheidField = value
                Me.RaisePropertyChanged("meldingeenheid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property actie() As String
            Get
                Return Me.actieField
            End Get
            Set
                ' The actie string is stored and serialized as is. No value list is enforced on
                ' this side, so an unknown action is only noticed by the receiver of the message.
                Me.actieField = value
                Me.RaisePropertyChanged("actie")
            End Set
        End Property
        
        ''' <summary>
        ''' The base class declares this event once. Subclasses have no event of their own, so a
        ''' handler attached to any subclass instance receives changes to both the base and the
        ''' subclass properties.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This method is Protected so the derived request and response types can call it from
        ''' their own setters. The name passed in must match the property name exactly, or listeners
        ''' that filter by name will miss the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so objects
            ' created and filled by XmlSerializer during deserialization raise no visible
            ' notifications. Only handlers attached afterwards see later assignments.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Partial Public Class vastleggenOvernameMerkenResponseType
        Inherits vastleggenMerkenMeldingType
        
        ''' <summary>
        ''' This is the single transport element for an overname response. Left as Nothing, the
        ''' transportOvernameGegevens element is omitted from the XML.
        ''' </summary>
        Private transportOvernameGegevensField As transportOvernameGegevensType
        
        ''' <summary>
        ''' This holds the per-item result records. It is an array, so its length is fixed once
        ''' assigned, and adding an entry means building and assigning a new array.
        ''' </summary>
        Private diergegevensMerkResponseField() As diergegevensMerkResponseType
        
        ''' <summary>
        ''' Order here starts again at 0 because it ranks only the members declared in this class.
        ''' The XML sequence for this type is therefore the four base elements, then
        ''' transportOvernameGegevens, then the diergegevensMerkResponse entries.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property transportOvernameGegevens() As transportOvernameGegevensType
            Get
                Return Me.transportOvernameGegevensField
            End Get
            Set
                Me.transportOvernameGegevensField = value
                Me.RaisePropertyChanged("transportOvernameGegevens")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElementAttribute on an array writes each entry as a repeated diergegevensMerkResponse
        ''' sibling element with no wrapper element. An array holding three items yields three
        ''' consecutive elements directly under the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensMerkResponse", Order:=1)>  _
        Public Property diergegevensMerkResponse() As diergegevensMerkResponseType()
            Get
                Return Me.diergegevensMerkResponseField
            End Get
            Set
                ' The setter keeps the array reference it is given. Replacing the whole array
                ' raises PropertyChanged, but changing an entry in place does not.
                Me.diergegevensMerkResponseField = value
                Me.RaisePropertyChanged("diergegevensMerkResponse")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Partial Public Class vastleggenOvernameMerkenRequestType
        Inherits vastleggenMerkenMeldingType
        
        ''' <summary>
        ''' The overname request has the same layout as the overname response. Only the array
        ''' element type differs: request records here, response records there.
        ''' </summary>
        Private transportOvernameGegevensField As transportOvernameGegevensType
        
        ''' <summary>
        ''' This array carries the items the request reports on. Nothing on this side limits its
        ''' length, and an empty array produces no diergegevensMerkRequest elements.
        ''' </summary>
        Private diergegevensMerkRequestField() As diergegevensMerkRequestType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property transportOvernameGegevens() As transportOvernameGegevensType
            Get
                Return Me.transportOvernameGegevensField
            End Get
            Set
                Me.transportOvernameGegevensField = value
                Me.RaisePropertyChanged("transportOvernameGegevens")
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit element name keeps each array entry written as diergegevensMerkRequest,
        ''' even if the property is renamed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensMerkRequest", Order:=1)>  _
        Public Property diergegevensMerkRequest() As diergegevensMerkRequestType()
            Get
                Return Me.diergegevensMerkRequestField
            End Get
            Set
                Me.diergegevensMerkRequestField = value
                Me.RaisePropertyChanged("diergegevensMerkRequest")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Partial Public Class vastleggenOverdrachtMerkenResponseType
        Inherits vastleggenMerkenMeldingType
        
        ''' <summary>
        ''' The overdracht types mirror the overname types. Only the transport element changes, to
        ''' transportOverdrachtGegevensType, and it keeps Order 0 directly after the inherited base
        ''' elements.
        ''' </summary>
        Private transportOverdrachtGegevensField As transportOverdrachtGegevensType
        
        Private diergegevensMerkResponseField() As diergegevensMerkResponseType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property transportOverdrachtGegevens() As transportOverdrachtGegevensType
            Get
                Return Me.transportOverdrachtGegevensField
            End Get
            Set
                Me.transportOverdrachtGegevensField = value
                Me.RaisePropertyChanged("transportOverdrachtGegevens")
            End Set
        End Property
        
        ''' <summary>
        ''' As in the overname response, each result record becomes its own repeated
        ''' diergegevensMerkResponse element with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensMerkResponse", Order:=1)>  _
        Public Property diergegevensMerkResponse() As diergegevensMerkResponseType()
            Get
                Return Me.diergegevensMerkResponseField
            End Get
            Set
                Me.diergegevensMerkResponseField = value
                Me.RaisePropertyChanged("diergegevensMerkResponse")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Partial Public Class vastleggenOverdrachtMerkenRequestType
        Inherits vastleggenMerkenMeldingType
        
        ''' <summary>
        ''' This field has the same role as transportOvernameGegevensField in the overname request,
        ''' but uses the overdracht transport type and element name.
        ''' </summary>
        Private transportOverdrachtGegevensField As transportOverdrachtGegevensType
        
        Private diergegevensMerkRequestField() As diergegevensMerkRequestType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property transportOverdrachtGegevens() As transportOverdrachtGegevensType
            Get
                Return Me.transportOverdrachtGegevensField
            End Get
            Set
                Me.transportOverdrachtGegevensField = value
                Me.RaisePropertyChanged("transportOverdrachtGegevens")
            End Set
        End Property
        
        ''' <summary>
        ''' The entries are written as repeated diergegevensMerkRequest elements after the
        ''' transportOverdrachtGegevens element, following the Order values 0 and 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensMerkRequest", Order:=1)>  _
        Public Property diergegevensMerkRequest() As diergegevensMerkRequestType()
            Get
                Return Me.diergegevensMerkRequestField
            End Get
            Set
                ' Assigning Nothing removes all diergegevensMerkRequest elements from the
                ' serialized message, and the change still raises PropertyChanged.
                Me.diergegevensMerkRequestField = value
                Me.RaisePropertyChanged("diergegevensMerkRequest")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Partial Public Class vastleggenMerkblokkadeMeldingResponseType
        Inherits vastleggenMerkenMeldingType
        
        ''' <summary>
        ''' The merkblokkade response adds no transport element, only this result array. Its entries
        ''' follow directly after the four base elements.
        ''' </summary>
        Private diergegevensMerkblokkadeResponseField() As diergegevensMerkblokkadeResponseType
        
        ''' <summary>
        ''' Order is 0 because this is the only member the subclass declares. The entries are still
        ''' written after the inherited base elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensMerkblokkadeResponse", Order:=0)>  _
        Public Property diergegevensMerkblokkadeResponse() As diergegevensMerkblokkadeResponseType()
            Get
                Return Me.diergegevensMerkblokkadeResponseField
            End Get
            Set
                Me.diergegevensMerkblokkadeResponseField = value
                Me.RaisePropertyChanged("diergegevensMerkblokkadeResponse")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Partial Public Class vastleggenMerkblokkadeMeldingRequestType
        Inherits vastleggenMerkenMeldingType
        
        ''' <summary>
        ''' This field is the request counterpart of diergegevensMerkblokkadeResponseField. Each
        ''' entry becomes one diergegevensMerkblokkadeRequest element.
        ''' </summary>
        Private diergegevensMerkblokkadeRequestField() As diergegevensMerkblokkadeRequestType
        
        <System.Xml.Serialization.XmlElementAttribute("diergegevensMerkblokkadeRequest", Order:=0)>  _
        Public Property diergegevensMerkblokkadeRequest() As diergegevensMerkblokkadeRequestType()
            Get
                Return Me.diergegevensMerkblokkadeRequestField
            End Get
            Set
                ' Only the array reference is stored. The caller keeps the same array, so later
                ' edits to its entries show up in the next serialization without any
                ' PropertyChanged being raised.
                Me.diergegevensMerkblokkadeRequestField = value
                Me.RaisePropertyChanged("diergegevensMerkblokkadeRequest")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensVermissingsMeldingResponseType))>  _
    Partial Public Class diergegevensVermissingsMeldingRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The sel* fields form the first three elements of a vermissings request. The response
        ''' subclass adds separate dier* fields, so both sets can appear in one response message.
        ''' </summary>
        Private selDierLandcodeField As String
        
        Private selDierLevensnummerField As String
        
        Private selDierWerknummerField As String
        
        ''' <summary>
        ''' dierSoort is an Integer with no matching Specified member, so XmlSerializer always
        ''' writes it. An instance whose dierSoort was never set sends the value 0.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' The date is kept as a string. No parsing or format check happens in this class, so the
        ''' text is written exactly as assigned.
        ''' </summary>
        Private vermissingsdatumField As String
        
        ''' <summary>
        ''' Elements are written in Order 0 to 4: selDierLandcode, selDierLevensnummer,
        ''' selDierWerknummer, dierSoort, vermissingsdatum. Reordering these values changes the XML
        ''' sequence the receiver gets.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
                Me.RaisePropertyChanged("selDierLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
                Me.RaisePropertyChanged("selDierLevensnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
                Me.RaisePropertyChanged("selDierWerknummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                ' The Integer setter raises PropertyChanged like the string setters, including
                ' when 0 is assigned over 0.
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property vermissingsdatum() As String
            Get
                Return Me.vermissingsdatumField
            End Get
            Set
                Me.vermissingsdatumField = value
                Me.RaisePropertyChanged("vermissingsdatum")
            End Set
        End Property
        
        ''' <summary>
        ''' The vermissings request declares its own PropertyChanged and RaisePropertyChanged
        ''' because it derives from Object, not from vastleggenMerkenMeldingType. Its response
        ''' subclass reuses both.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The response subclass calls this method for its eight added properties, so a single
        ''' handler on a response instance sees changes to all thirteen properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Partial Public Class diergegevensVermissingsMeldingResponseType
        Inherits diergegevensVermissingsMeldingRequestType
        
        ''' <summary>
        ''' The response inherits every request field. A serialized response therefore repeats the
        ''' five request elements first, then the eight elements declared here, starting with
        ''' verwerkingsresultaat.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldingnummerField As String
        
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        Private dierWerknummerField As String
        
        Private dierGeslachtField As String
        
        Private dierHaarkleurField As String
        
        Private dierGeboortedatumField As String
        
        ''' <summary>
        ''' Order restarts at 0 for the subclass's own members. verwerkingsresultaat is placed
        ''' directly after the inherited vermissingsdatum element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
        
        ''' <summary>
        ''' meldingnummer is a string. A value returned by the receiver is kept exactly as sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
                Me.RaisePropertyChanged("meldingnummer")
            End Set
        End Property
        
        ''' <summary>
        ''' dierLandcode is a separate field from the inherited selDierLandcode. Both are written,
        ''' the sel* one from the request part and this one from the response part, and the two
        ''' values may differ.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
                Me.RaisePropertyChanged("dierLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
                Me.RaisePropertyChanged("dierLevensnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
                Me.RaisePropertyChanged("dierWerknummer")
            End Set
        End Property
        
        ''' <summary>
        ''' dierGeslacht, dierHaarkleur and dierGeboortedatum are plain strings with no value
        ''' mapping here. Any interpretation of their contents happens outside these classes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
                Me.RaisePropertyChanged("dierGeslacht")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
                Me.RaisePropertyChanged("dierHaarkleur")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property dierGeboortedatum() As String
            Get
                Return Me.dierGeboortedatumField
            End Get
            Set
                Me.dierGeboortedatumField = value
                Me.RaisePropertyChanged("dierGeboortedatum")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensGevondenMeldingResponseType))>  _
    Partial Public Class diergegevensGevondenMeldingRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike the vermissings request, the gevonden request uses dierLandcode and
        ''' dierLevensnummer directly as its first elements and has no sel* fields.
        ''' </summary>
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        ''' <summary>
        ''' As in the vermissings request, this Integer is always serialized and defaults to 0 when
        ''' never assigned.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' gevondendatum is text that is passed through untouched, so the caller must supply
        ''' whatever format the receiver expects.
        ''' </summary>
        Private gevondendatumField As String
        
        ''' <summary>
        ''' The XML sequence is dierLandcode, dierLevensnummer, dierSoort, gevondendatum, following
        ''' Order 0 to 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
                Me.RaisePropertyChanged("dierLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
                Me.RaisePropertyChanged("dierLevensnummer")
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property gevondendatum() As String
            Get
                Return Me.gevondendatumField
            End Get
            Set
                Me.gevondendatumField = value
                Me.RaisePropertyChanged("gevondendatum")
            End Set
        End Property
        
        ''' <summary>
        ''' This class implements INotifyPropertyChanged itself because it derives from Object.
        ''' diergegevensGevondenMeldingResponseType inherits this event rather than declaring its
        ''' own.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Partial Public Class diergegevensGevondenMeldingResponseType
        Inherits diergegevensGevondenMeldingRequestType
        
        ''' <summary>
        ''' The gevonden response adds six elements after the four inherited request elements. It
        ''' declares no dierLandcode or dierLevensnummer of its own, because those are already
        ''' inherited.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldingnummerField As String
        
        Private dierGeslachtField As String
        
        Private dierHaarkleurField As String
        
        Private dierWerknummerField As String
        
        Private dierGeboortedatumField As String
        
        ''' <summary>
        ''' Order 0 puts verwerkingsresultaat right after the inherited gevondendatum element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
                Me.RaisePropertyChanged("meldingnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
                Me.RaisePropertyChanged("dierGeslacht")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
                Me.RaisePropertyChanged("dierHaarkleur")
            End Set
        End Property
        
        ''' <summary>
        ''' In this response dierWerknummer comes at Order 4, after dierHaarkleur. That differs from
        ''' the vermissings response, where it follows dierLevensnummer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
                Me.RaisePropertyChanged("dierWerknummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property dierGeboortedatum() As String
            Get
                Return Me.dierGeboortedatumField
            End Get
            Set
                Me.dierGeboortedatumField = value
                Me.RaisePropertyChanged("dierGeboortedatum")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Partial Public Class diergegevensTijdelijkMerkResponseType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' diergegevensTijdelijkMerkResponseType stands alone, deriving from Object. It carries
        ''' request-side sel* fields, temporary dierTijdelijk* fields, final dier* fields and result
        ''' fields in one flat sequence of fourteen elements.
        ''' </summary>
        Private selDierLandcodeField As String
        
        Private selDierLevensnummerField As String
        
        Private selDierWerknummerField As String
        
        ''' <summary>
        ''' Like the other dierSoort members, this Integer has no Specified companion, so it is
        ''' always emitted and reads 0 when never set.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' The three dierTijdelijk* fields are distinct from the sel* and dier* fields. All three
        ''' groups are serialized independently, and any one of them is omitted when its value is
        ''' Nothing.
        ''' </summary>
        Private dierTijdelijkLandcodeField As String
        
        Private dierTijdelijkLevensnummerField As String
        
        Private dierTijdelijkWerknummerField As String
        
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        ''' <summary>
        ''' verwerkingsresultaat sits at Order 9 in this class, after the identifier fields. In the
        ''' inheriting response classes it comes first among the added elements.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldingnummerField As String
        
        Private dierWerknummerField As String
        
        Private geboorteDatumField As String
        
        Private dierGeslachtField As String
        
        ''' <summary>
        ''' Orders 0 to 13 run without gaps across this class's fourteen properties. Inserting a
        ''' property means shifting the later values, and that changes the XML element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
                Me.RaisePropertyChanged("selDierLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
                Me.RaisePropertyChanged("selDierLevensnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
                Me.RaisePropertyChanged("selDierWerknummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property dierTijdelijkLandcode() As String
            Get
                Return Me.dierTijdelijkLandcodeField
            End Get
            Set
                Me.dierTijdelijkLandcodeField = value
                Me.RaisePropertyChanged("dierTijdelijkLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property dierTijdelijkLevensnummer() As String
            Get
                Return Me.dierTijdelijkLevensnummerField
            End Get
            Set
                Me.dierTijdelijkLevensnummerField = value
                Me.RaisePropertyChanged("dierTijdelijkLevensnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property dierTijdelijkWerknummer() As String
            Get
                Return Me.dierTijdelijkWerknummerField
            End Get
            Set
                Me.dierTijdelijkWerknummerField = value
                Me.RaisePropertyChanged("dierTijdelijkWerknummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
                Me.RaisePropertyChanged("dierLandcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
                Me.RaisePropertyChanged("dierLevensnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
                Me.RaisePropertyChanged("meldingnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
                Me.RaisePropertyChanged("dierWerknummer")
            End Set
        End Property
        
        ''' <summary>
        ''' This property is named geboorteDatum, with a capital D. The other responses use
        ''' dierGeboortedatum, so code that copies between these types must map the names by hand.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
                Me.RaisePropertyChanged("geboorteDatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
                Me.RaisePropertyChanged("dierGeslacht")
            End Set
        End Property
        
        ''' <summary>
        ''' This class raises its own PropertyChanged because it shares no base class with the other
        ''' message types. A handler has to be attached to each instance separately.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each call builds new PropertyChangedEventArgs with the given name and passes Me as the
        ''' sender. Listeners can tell which instance changed when one handler serves several
        ''' objects.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
