' Maps the elements of one XML message schema onto classes that XmlSerializer reads and writes.
' There are request and response wrappers holding arrays of per-animal records, a transport block,
' and record classes whose values sit in private fields behind properties. Every setter stores the
' value and then raises PropertyChanged with the property's own name, so listeners hear about each
' change, including changes the serializer makes while filling an object. The Order value on each
' element attribute fixes the element sequence in the XML. Values stay as plain strings or
' integers, and nothing here parses dates, checks codes or validates a record.
Option Strict On
Option Explicit On


Namespace ref.nl.minlnv.meldingen.v3
    
    ''' <summary>
    ''' Holds the importdatum and nummerGezondheidscertificaat strings as two ordered child
    ''' elements. The attributes mark the class serializable, let the debugger step over its
    ''' accessors, and bind it to the schema namespace under which XmlSerializer writes and matches
    ''' it. It has the same shape as transportCombiImportSlachtGegevensType below, but they are
    ''' separate types, so one cannot be assigned where the other is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class transportCombiImportExportGegevensType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing, and while it stays Nothing the serializer leaves the importdatum
        ''' element out of the output instead of writing an empty element.
        ''' </summary>
        Private importdatumField As String
        
        ''' <summary>
        ''' Kept as raw text, so leading zeros or any other formatting in the value survive a read
        ''' and a write unchanged.
        ''' </summary>
        Private nummerGezondheidscertificaatField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property importdatum() As String
            Get
                Return Me.importdatumField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads
                ' importdatum inside PropertyChanged already sees the new value.
                Me.importdatumField = value
                ' Raised on every assignment, even when the new value equals the old one, so the
                ' event alone does not prove that the data actually changed.
                Me.RaisePropertyChanged("importdatum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property nummerGezondheidscertificaat() As String
            Get
                Return Me.nummerGezondheidscertificaatField
            End Get
            Set
                ' No check is made on the value: Nothing, an empty string or any length is stored
                ' as given.
                Me.nummerGezondheidscertificaatField = value
                Me.RaisePropertyChanged("nummerGezondheidscertificaat")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared here because the class implements INotifyPropertyChanged itself and has only
        ''' Object as its base.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected rather than Private because a VB subclass cannot use RaiseEvent on an event
        ''' declared in its base class and has to notify through this method. Each setter passes its
        ''' name as a string literal, so renaming a property without changing that literal leaves
        ''' listeners watching the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached, so setting properties on
            ' a new or freshly deserialized object with no listeners does not throw.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class vastleggenCombiImportSlachtMeldingRequestType
        Inherits vastleggenMeldingZonderHerstelType
        
        ''' <summary>
        ''' Adds a transport block and a list of animal records to the members inherited from
        ''' vastleggenMeldingZonderHerstelType. The serializer writes the base type's elements
        ''' first, then these two at Order 0 and 1. This class declares no event or raise method of
        ''' its own, so the RaisePropertyChanged calls in its setters resolve to the one its base
        ''' type supplies.
        ''' </summary>
        Private transportCombiImportSlachtGegevensField As transportCombiImportSlachtGegevensType
        
        ''' <summary>
        ''' Because this is an array field, the serializer emits one
        ''' diergegevensCombiImportSlachtRequest element per entry, with no wrapper element around
        ''' them, and writes none while the field is Nothing.
        ''' </summary>
        Private diergegevensCombiImportSlachtRequestField() As diergegevensCombiImportSlachtRequestType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property transportCombiImportSlachtGegevens() As transportCombiImportSlachtGegevensType
            Get
                Return Me.transportCombiImportSlachtGegevensField
            End Get
            Set
                ' Only replacing the whole transport object raises a change here. Later edits to
                ' that object's own properties raise PropertyChanged on that object, not on this
                ' request.
                Me.transportCombiImportSlachtGegevensField = value
                Me.RaisePropertyChanged("transportCombiImportSlachtGegevens")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensCombiImportSlachtRequest", Order:=1)>  _
        Public Property diergegevensCombiImportSlachtRequest() As diergegevensCombiImportSlachtRequestType()
            Get
                ' Returns the stored array itself, so a caller can change its entries in place
                ' without this setter running.
                Return Me.diergegevensCombiImportSlachtRequestField
            End Get
            Set
                ' Only assigning a new array raises the change. Writing into an existing slot, for
                ' example arr(0) = x, alters the data with no notification, because arrays have no
                ' change event.
                Me.diergegevensCombiImportSlachtRequestField = value
                Me.RaisePropertyChanged("diergegevensCombiImportSlachtRequest")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class transportCombiImportSlachtGegevensType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has the same two elements in the same order as transportCombiImportExportGegevensType,
        ''' under its own XML type name. An edit to one of these classes is not carried over to the
        ''' other.
        ''' </summary>
        Private importdatumField As String
        
        Private nummerGezondheidscertificaatField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property importdatum() As String
            Get
                Return Me.importdatumField
            End Get
            Set
                ' The string is stored as given. Any date format is left to whoever fills or reads
                ' it.
                Me.importdatumField = value
                Me.RaisePropertyChanged("importdatum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property nummerGezondheidscertificaat() As String
            Get
                Return Me.nummerGezondheidscertificaatField
            End Get
            Set
                Me.nummerGezondheidscertificaatField = value
                ' Raised after the store, as in every setter in this file, so handlers always read
                ' the current value.
                Me.RaisePropertyChanged("nummerGezondheidscertificaat")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class vastleggenDoodGeborenDierMeldingResponseType
        Inherits vastleggenMeldingZonderHerstelType
        
        ''' <summary>
        ''' A response wrapper whose only own content is the repeated
        ''' diergegevensDoodGeborenDierResponse element. Order 0 places that element right after
        ''' whatever the base type writes.
        ''' </summary>
        Private diergegevensDoodGeborenDierResponseField() As diergegevensDoodGeborenDierResponseType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensDoodGeborenDierResponse", Order:=0)>  _
        Public Property diergegevensDoodGeborenDierResponse() As diergegevensDoodGeborenDierResponseType()
            Get
                ' Gives back the same array reference the setter stored, not a copy.
                Return Me.diergegevensDoodGeborenDierResponseField
            End Get
            Set
                ' Replacing the array raises the change once, whatever the number of entries. An
                ' empty array and Nothing both raise it as well.
                Me.diergegevensDoodGeborenDierResponseField = value
                Me.RaisePropertyChanged("diergegevensDoodGeborenDierResponse")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class vastleggenDoodGeborenDierMeldingRequestType
        Inherits vastleggenMeldingZonderHerstelType
        
        ''' <summary>
        ''' Mirrors the response wrapper above but holds diergegevensDoodGeborenDierRequest entries.
        ''' The element name in the attribute, not the field name, decides which tag is read and
        ''' written.
        ''' </summary>
        Private diergegevensDoodGeborenDierRequestField() As diergegevensDoodGeborenDierRequestType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensDoodGeborenDierRequest", Order:=0)>  _
        Public Property diergegevensDoodGeborenDierRequest() As diergegevensDoodGeborenDierRequestType()
            Get
                Return Me.diergegevensDoodGeborenDierRequestField
            End Get
            Set
                ' Assigning the same array instance again still raises the event.
                Me.diergegevensDoodGeborenDierRequestField = value
                Me.RaisePropertyChanged("diergegevensDoodGeborenDierRequest")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class diergegevensCombiImportExportResponseType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A per-animal result record with twelve elements at Order 0 through 11: identification,
        ''' dates, country codes, a verwerkingsresultaat object, meldingnummer and descriptive
        ''' strings. Each element is written in that sequence.
        ''' </summary>
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        ''' <summary>
        ''' A value type with no matching Specified flag, so the element is always written. An unset
        ''' record sends 0, and a missing element on read leaves 0, so an absent value and a real
        ''' zero look the same.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' Held as text with no date parsing, so the format is whatever the sender supplied, and an
        ''' invalid date passes through unchanged.
        ''' </summary>
        Private exportdatumField As String
        
        Private dierHerkomstLandcodeField As String
        
        Private dierBestemmingLandcodeField As String
        
        ''' <summary>
        ''' A reference to a nested object, written as a child element with its own members. While
        ''' it is Nothing, the element is omitted.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldingnummerField As String
        
        Private geboorteDatumField As String
        
        Private dierHaarkleurField As String
        
        Private dierGeslachtField As String
        
        ''' <summary>
        ''' Comes last here at Order 11. diergegevensSlachtResponseType and diergegevensRequestType
        ''' place dierWerknummer at Order 2, so these records do not share one element sequence.
        ''' </summary>
        Private dierWerknummerField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                ' Assigning the same integer again still raises PropertyChanged. An assignment
                ' never skips the event when the value is unchanged.
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property exportdatum() As String
            Get
                Return Me.exportdatumField
            End Get
            Set
                Me.exportdatumField = value
                Me.RaisePropertyChanged("exportdatum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property dierHerkomstLandcode() As String
            Get
                Return Me.dierHerkomstLandcodeField
            End Get
            Set
                Me.dierHerkomstLandcodeField = value
                Me.RaisePropertyChanged("dierHerkomstLandcode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property dierBestemmingLandcode() As String
            Get
                Return Me.dierBestemmingLandcodeField
            End Get
            Set
                Me.dierBestemmingLandcodeField = value
                Me.RaisePropertyChanged("dierBestemmingLandcode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                ' Swapping in another result object raises the change. Edits inside the existing
                ' object do not reach listeners of this record.
                Me.verwerkingsresultaatField = value
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                ' Stored verbatim. Nothing ties this number to the other fields of the record.
                Me.meldingnummerField = value
                Me.RaisePropertyChanged("meldingnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
                Me.RaisePropertyChanged("geboorteDatum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
                Me.RaisePropertyChanged("dierHaarkleur")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
                Me.RaisePropertyChanged("dierGeslacht")
            End Set
        End Property
        
        '''<remarks/>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class diergegevensCombiImportSlachtResponseType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has eleven elements at Order 0 to 10. Compared with
        ''' diergegevensCombiImportExportResponseType, it has slachtdatum in place of exportdatum
        ''' and no dierBestemmingLandcode, so every later Order is one lower: verwerkingsresultaat,
        ''' for example, is 5 here and 6 there.
        ''' </summary>
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        ''' <summary>
        ''' As in the other records, this integer is always serialized, and 0 stands in whenever
        ''' nothing was set or read.
        ''' </summary>
        Private dierSoortField As Integer
        
        Private slachtdatumField As String
        
        Private dierHerkomstLandcodeField As String
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldingnummerField As String
        
        Private geboorteDatumField As String
        
        Private dierHaarkleurField As String
        
        Private dierGeslachtField As String
        
        Private dierWerknummerField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property slachtdatum() As String
            Get
                Return Me.slachtdatumField
            End Get
            Set
                ' Stored as plain text, with no check that it is a date or that it comes after
                ' geboorteDatum.
                Me.slachtdatumField = value
                Me.RaisePropertyChanged("slachtdatum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property dierHerkomstLandcode() As String
            Get
                Return Me.dierHerkomstLandcodeField
            End Get
            Set
                Me.dierHerkomstLandcodeField = value
                Me.RaisePropertyChanged("dierHerkomstLandcode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                ' Order 5 here, one lower than in diergegevensCombiImportExportResponseType,
                ' because dierBestemmingLandcode is absent in this record.
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
                Me.RaisePropertyChanged("meldingnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
                Me.RaisePropertyChanged("geboorteDatum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
                Me.RaisePropertyChanged("dierHaarkleur")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
                Me.RaisePropertyChanged("dierGeslacht")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
                Me.RaisePropertyChanged("dierWerknummer")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class diergegevensSlachtResponseType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has twelve elements. The first five, dierLandcode, dierLevensnummer, dierWerknummer,
        ''' dierSoort and meldingnummerOorsprong at Order 0 to 4, match diergegevensRequestType by
        ''' name and order. This class inherits straight from Object, though, so it is not one of
        ''' the subtypes named in that type's XmlInclude attributes.
        ''' </summary>
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        Private dierWerknummerField As String
        
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' A separate element from meldingnummer further down, and setting one leaves the other
        ''' untouched.
        ''' </summary>
        Private meldingnummerOorsprongField As String
        
        Private slachtdatumField As String
        
        Private meldingeenheidDestructorField As String
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldingnummerField As String
        
        Private geboorteDatumField As String
        
        Private dierHaarkleurField As String
        
        Private dierGeslachtField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
                Me.RaisePropertyChanged("dierWerknummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                ' dierSoort sits at Order 3 here, against Order 2 in the two Combi response
                ' records, because dierWerknummer comes before it.
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
                Me.RaisePropertyChanged("meldingnummerOorsprong")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property slachtdatum() As String
            Get
                Return Me.slachtdatumField
            End Get
            Set
                Me.slachtdatumField = value
                Me.RaisePropertyChanged("slachtdatum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property meldingeenheidDestructor() As String
            Get
                Return Me.meldingeenheidDestructorField
            End Get
            Set
                ' Stored as given, with no format rule applied, and omitted from the output while
                ' it is Nothing.
                Me.meldingeenheidDestructorField = value
                Me.RaisePropertyChanged("meldingeenheidDestructor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                ' Same nested result object as in the other response records, here at Order 7,
                ' after the slaughter-specific elements.
                Me.verwerkingsresultaatField = value
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
                Me.RaisePropertyChanged("meldingnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
                Me.RaisePropertyChanged("geboorteDatum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
                Me.RaisePropertyChanged("dierHaarkleur")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
                Me.RaisePropertyChanged("dierGeslacht")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensSlachtRequestType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensResponseType))>  _
    Public Class diergegevensRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Acts as the base of the per-animal request records. The XmlInclude attributes above name
        ''' diergegevensSlachtRequestType and diergegevensResponseType, so the serializer can write
        ''' and read them through a member declared as this class, marking such an element with an
        ''' xsi:type attribute. Elements those subtypes add come after these five in the output.
        ''' </summary>
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        Private dierWerknummerField As String
        
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' Sits at Order 4, the last of this base type's elements. Any subtype elements follow it.
        ''' </summary>
        Private meldingnummerOorsprongField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
                Me.RaisePropertyChanged("dierWerknummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                ' Same integer rule as elsewhere: it is always written, and 0 when unset.
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
                Me.RaisePropertyChanged("meldingnummerOorsprong")
            End Set
        End Property
        
        ''' <summary>
        ''' Subtypes share this single event, so a handler attached here also receives any names
        ''' they raise through RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so the subtypes named in XmlInclude, which cannot RaiseEvent this inherited
        ''' event themselves, can notify through it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no handlers attached, this line does nothing and does not throw.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
