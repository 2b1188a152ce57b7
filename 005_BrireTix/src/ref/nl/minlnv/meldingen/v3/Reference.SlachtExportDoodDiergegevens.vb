' Defines XML-serializable data classes for requests and responses about a single animal
' (slaughter, emergency slaughter, export, death), plus a block of transport details for export,
' all typed in the meldingen_v3_0 XML namespace. Each class keeps its values in private fields
' behind properties. Each setter stores the value and then raises PropertyChanged, so a bound view
' sees every assignment. Response classes inherit from request classes, so one response instance
' carries the request's selection fields followed by its own result fields. XmlSerializer reads
' the attributes to decide element names, their sequence and whether each element is written.
Option Strict On
Option Explicit On


Namespace ref.nl.minlnv.meldingen.v3
    
    ''' <summary>
    ''' Slaughter request that adds a slaughter date and a destructor reporting unit after the
    ''' elements inherited from diergegevensRequestType. It declares no event of its own, so its
    ''' setters notify through the RaisePropertyChanged inherited from that base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class diergegevensSlachtRequestType
        Inherits diergegevensRequestType
        
        ''' <summary>
        ''' Held as text rather than a date: nothing here parses or checks the format, so whatever
        ''' string is assigned is written to the XML unchanged, and Nothing leaves the element out.
        ''' </summary>
        Private slachtdatumField As String
        
        Private meldingeenheidDestructorField As String
        
        ''' <summary>
        ''' Order values are counted per class and start again at 0 here. XmlSerializer writes the
        ''' inherited base-class elements first, then slachtdatum and meldingeenheidDestructor. Once
        ''' any member of a class uses Order, every serialized member of that class must have one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property slachtdatum() As String
            Get
                Return Me.slachtdatumField
            End Get
            Set
                ' The field is stored before the event is raised, so a PropertyChanged handler
                ' that reads slachtdatum already sees the new value.
                Me.slachtdatumField = value
                ' There is no equality check, so assigning the same value again still raises the
                ' event.
                Me.RaisePropertyChanged("slachtdatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property meldingeenheidDestructor() As String
            Get
                Return Me.meldingeenheidDestructorField
            End Get
            Set
                ' The notification name matches both the property and the XML element name here,
                ' which is not true for every property in this file.
                Me.meldingeenheidDestructorField = value
                Me.RaisePropertyChanged("meldingeenheidDestructor")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response to an animal data request. It inherits diergegevensRequestType directly, not the
    ''' slaughter subclass, so it repeats the request's selection elements and then adds the
    ''' processing result, report number and returned animal attributes as Order 0 to 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class diergegevensResponseType
        Inherits diergegevensRequestType
        
        ''' <summary>
        ''' Nested verwerkingsresultaatType element. A Nothing value leaves the element out when the
        ''' object is serialized.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        ''' <summary>
        ''' Report number kept as text, so leading zeros or non-digit characters pass through
        ''' unchanged.
        ''' </summary>
        Private meldingnummerField As String
        
        Private dierGeslachtField As String
        
        Private dierHaarkleurField As String
        
        ''' <summary>
        ''' Backing field for the property exposed as dierWerknummer1, which is serialized under the
        ''' element name dierWerknummer.
        ''' </summary>
        Private dierWerknummer1Field As String
        
        Private geboorteDatumField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                ' The setter calls the base class's Protected RaisePropertyChanged, so subscribers
                ' to the inherited event receive this notification.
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
        
        ''' <summary>
        ''' Gender and coat colour are free text. This class applies no code list or validation to
        ''' them.
        ''' </summary>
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
        ''' The explicit element name makes the XML tag dierWerknummer while the CLR property keeps
        ''' the suffix 1. Renaming the property leaves the XML unchanged, but editing this string
        ''' changes the tag that is written and expected on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dierWerknummer", Order:=4)>  _
        Public Property dierWerknummer1() As String
            Get
                Return Me.dierWerknummer1Field
            End Get
            Set
                Me.dierWerknummer1Field = value
                ' The notification carries the CLR name dierWerknummer1, not the element name, so
                ' a binding must listen for the property name.
                Me.RaisePropertyChanged("dierWerknummer1")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element of the response, and like the other dates it is held as unparsed text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
                Me.RaisePropertyChanged("geboorteDatum")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Emergency slaughter request with its own change-notification plumbing. XmlInclude registers
    ''' diergegevensNoodslachtResponseType, so the serializer accepts that subclass wherever this
    ''' type is declared and writes it with an xsi:type attribute naming the subclass.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensNoodslachtResponseType))>  _
    Public Class diergegevensNoodslachtRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The three sel- fields carry the country code, life number and work number that pick out
        ''' the animal. All are strings with no validation, and any that are Nothing are omitted.
        ''' </summary>
        Private selDierLandcodeField As String
        
        Private selDierLevensnummerField As String
        
        Private selDierWerknummerField As String
        
        ''' <summary>
        ''' dierSoort is a plain Integer with no Specified companion, so it is always written, as 0
        ''' when it was never assigned.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' Omitted from the XML when Nothing, like every string member in these classes.
        ''' </summary>
        Private meldingnummerOorsprongField As String
        
        Private slachtdatumField As String
        
        Private meldingeenheidNoodslachtField As String
        
        ''' <summary>
        ''' Order 0 to 6 fixes the element sequence: the three selection elements, dierSoort,
        ''' meldingnummerOorsprong, slachtdatum and meldingeenheidNoodslacht.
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
                ' The Integer value is boxed into nothing here: only the name travels in the event
                ' args, so handlers must read the property to get the new value.
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property meldingeenheidNoodslacht() As String
            Get
                Return Me.meldingeenheidNoodslachtField
            End Get
            Set
                Me.meldingeenheidNoodslachtField = value
                Me.RaisePropertyChanged("meldingeenheidNoodslacht")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared in this class so that diergegevensNoodslachtResponseType notifies through the
        ''' same event. RaisePropertyChanged is Protected so that subclass can reach it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent in VB does nothing when no handler is attached, so setters need no null
        ''' check. The name is not checked against real properties, so a misspelled name in a setter
        ''' raises a notification that no binding matches.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Extends the emergency slaughter request with the resolved identity, the result and the
    ''' animal's attributes. Because base elements come first, a serialized response holds the seven
    ''' request elements and then these eight, whose Order runs 0 to 7 again.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class diergegevensNoodslachtResponseType
        Inherits diergegevensNoodslachtRequestType
        
        ''' <summary>
        ''' Unlike the inherited selDierLandcode, which is the selection value, this is the
        ''' response's own country code. Both exist side by side on one instance.
        ''' </summary>
        Private dierLandcodeField As String
        
        ''' <summary>
        ''' Kept apart from selDierLevensnummer, so the selection used and the number returned can
        ''' differ without either overwriting the other.
        ''' </summary>
        Private dierLevensnummerField As String
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldingnummerField As String
        
        Private geboorteDatumField As String
        
        Private dierHaarkleurField As String
        
        Private dierGeslachtField As String
        
        Private dierWerknummerField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
                ' Raises through the inherited Protected method, so one subscription on the base
                ' event covers request and response properties alike.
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
        
        ''' <summary>
        ''' Result element placed third among the response's own elements, after the identity, which
        ''' differs from diergegevensResponseType where it comes first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                ' Report number as text. This class does not relate it to the inherited
                ' meldingnummerOorsprong.
                Me.meldingnummerField = value
                Me.RaisePropertyChanged("meldingnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
                Me.RaisePropertyChanged("geboorteDatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
                Me.RaisePropertyChanged("dierHaarkleur")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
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
        ''' Here the property and the element share the name dierWerknummer, unlike the renamed
        ''' dierWerknummer1 in diergegevensResponseType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
                Me.RaisePropertyChanged("dierWerknummer")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Export request with the same five selection elements as the emergency slaughter request but
    ''' no date or reporting unit. XmlInclude registers diergegevensExportResponseType, so that
    ''' subclass can be written or read where this type is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensExportResponseType))>  _
    Public Class diergegevensExportRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private selDierLandcodeField As String
        
        Private selDierLevensnummerField As String
        
        Private selDierWerknummerField As String
        
        ''' <summary>
        ''' Always serialized because it is a value type without a Specified flag, so an unset
        ''' instance sends dierSoort as 0.
        ''' </summary>
        Private dierSoortField As Integer
        
        Private meldingnummerOorsprongField As String
        
        ''' <summary>
        ''' Order 0 to 4 covers all five elements of this request. The response subclass numbers its
        ''' own elements from 0 again.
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
        ''' Declared here so that the export response subclass shares this event through the
        ''' Protected raiser below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as the other classes: no handler means no effect, and the name string is
        ''' passed through unchecked.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Export response holding the same eight result elements as the emergency slaughter response,
    ''' written after the five inherited request elements, thirteen elements in all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class diergegevensExportResponseType
        Inherits diergegevensExportRequestType
        
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        ''' <summary>
        ''' Processing result for the export. Nothing omits the element.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldingnummerField As String
        
        Private geboorteDatumField As String
        
        Private dierHaarkleurField As String
        
        Private dierGeslachtField As String
        
        Private dierWerknummerField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
                ' The setter stores and then notifies through the inherited raiser, so handlers
                ' see the stored value.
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
        ''' Element sequence for this response: landcode, levensnummer, verwerkingsresultaat,
        ''' meldingnummer, then the animal attributes at Order 4 to 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
                Me.RaisePropertyChanged("meldingnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
                Me.RaisePropertyChanged("geboorteDatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
                Me.RaisePropertyChanged("dierHaarkleur")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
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
        ''' The last response element, written under the same name as the property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
                Me.RaisePropertyChanged("dierWerknummer")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Transport and export details with thirteen ordered elements and no base class or subclass in
    ''' this file. Four value-type members are paired with XmlIgnore'd Specified flags that decide
    ''' whether they appear in the XML at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class transportExportGegevensType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Departure date held as unparsed text.
        ''' </summary>
        Private afvoerdatumField As String
        
        Private transKentekenField As String
        
        Private transRelatienummerVervoerderField As String
        
        Private transNaamVervoerderField As String
        
        ''' <summary>
        ''' Departure time also held as text, so its format is whatever the caller supplies.
        ''' </summary>
        Private transTijdstipVertrekField As String
        
        ''' <summary>
        ''' Expected duration and, below, its presence flag. XmlSerializer writes the duration only
        ''' when the flag is True, and sets the flag to True when it reads the element.
        ''' </summary>
        Private transVerwachteTransportduurField As Integer
        
        Private transVerwachteTransportduurFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as a string but typed as xs:integer in the XML, see the attribute on the
        ''' property.
        ''' </summary>
        Private dierCategorieField As String
        
        ''' <summary>
        ''' Animal count and its flag. Being a value type, the count cannot be Nothing, so the flag
        ''' alone marks it absent.
        ''' </summary>
        Private aantalDierenField As Integer
        
        Private aantalDierenFieldSpecified As Boolean
        
        Private aantalDierenOpBedrijfField As Integer
        
        Private aantalDierenOpBedrijfFieldSpecified As Boolean
        
        ''' <summary>
        ''' Decimal rather than Integer, paired with transportnummerFieldSpecified.
        ''' </summary>
        Private transportnummerField As Decimal
        
        Private transportnummerFieldSpecified As Boolean
        
        Private groepsgegevensField As String
        
        Private dierBestemmingLandcodeField As String
        
        Private nummerGezondheidscertificaatField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property afvoerdatum() As String
            Get
                Return Me.afvoerdatumField
            End Get
            Set
                Me.afvoerdatumField = value
                Me.RaisePropertyChanged("afvoerdatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property transKenteken() As String
            Get
                Return Me.transKentekenField
            End Get
            Set
                Me.transKentekenField = value
                Me.RaisePropertyChanged("transKenteken")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property transRelatienummerVervoerder() As String
            Get
                Return Me.transRelatienummerVervoerderField
            End Get
            Set
                Me.transRelatienummerVervoerderField = value
                Me.RaisePropertyChanged("transRelatienummerVervoerder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property transNaamVervoerder() As String
            Get
                Return Me.transNaamVervoerderField
            End Get
            Set
                Me.transNaamVervoerderField = value
                Me.RaisePropertyChanged("transNaamVervoerder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property transTijdstipVertrek() As String
            Get
                Return Me.transTijdstipVertrekField
            End Get
            Set
                Me.transTijdstipVertrekField = value
                Me.RaisePropertyChanged("transTijdstipVertrek")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 sits between the departure time and dierCategorie. The flag below has no Order
        ''' because it is never serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property transVerwachteTransportduur() As Integer
            Get
                Return Me.transVerwachteTransportduurField
            End Get
            Set
                Me.transVerwachteTransportduurField = value
                ' Only this property's notification is raised. The Specified flag stays as it was,
                ' so callers must set both: with a duration of 90 and the flag False, no element
                ' is written.
                Me.RaisePropertyChanged("transVerwachteTransportduur")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. The serializer pairs it with
        ''' transVerwachteTransportduur purely by the Specified name suffix, so renaming either
        ''' property breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property transVerwachteTransportduurSpecified() As Boolean
            Get
                Return Me.transVerwachteTransportduurFieldSpecified
            End Get
            Set
                Me.transVerwachteTransportduurFieldSpecified = value
                Me.RaisePropertyChanged("transVerwachteTransportduurSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType integer maps this string to the unbounded xs:integer schema type, so digit
        ''' strings beyond Integer's range fit. In memory the value is still text, and this class
        ''' does not parse it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=6)>  _
        Public Property dierCategorie() As String
            Get
                Return Me.dierCategorieField
            End Get
            Set
                Me.dierCategorieField = value
                Me.RaisePropertyChanged("dierCategorie")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: with aantalDieren = 12 and aantalDierenSpecified False, no aantalDieren element
        ''' is written. With the flag True and the count never set, the element is written as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property aantalDieren() As Integer
            Get
                Return Me.aantalDierenField
            End Get
            Set
                Me.aantalDierenField = value
                Me.RaisePropertyChanged("aantalDieren")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired by name with aantalDieren. After deserialization it is True only when the element
        ''' was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalDierenSpecified() As Boolean
            Get
                Return Me.aantalDierenFieldSpecified
            End Get
            Set
                Me.aantalDierenFieldSpecified = value
                Me.RaisePropertyChanged("aantalDierenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Second count with its own flag, independent of aantalDieren, so either can be sent
        ''' without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property aantalDierenOpBedrijf() As Integer
            Get
                Return Me.aantalDierenOpBedrijfField
            End Get
            Set
                Me.aantalDierenOpBedrijfField = value
                Me.RaisePropertyChanged("aantalDierenOpBedrijf")
            End Set
        End Property
        
        ''' <summary>
        ''' Same name-suffix pairing rule as the other Specified properties. It is not serialized
        ''' itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalDierenOpBedrijfSpecified() As Boolean
            Get
                Return Me.aantalDierenOpBedrijfFieldSpecified
            End Get
            Set
                Me.aantalDierenOpBedrijfFieldSpecified = value
                Me.RaisePropertyChanged("aantalDierenOpBedrijfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as xs:decimal, so a value with fractional digits is written with them. It
        ''' appears only when transportnummerSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property transportnummer() As Decimal
            Get
                Return Me.transportnummerField
            End Get
            Set
                Me.transportnummerField = value
                Me.RaisePropertyChanged("transportnummer")
            End Set
        End Property
        
        ''' <summary>
        ''' When this is False the transport number is dropped on write, whatever transportnummer
        ''' holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property transportnummerSpecified() As Boolean
            Get
                Return Me.transportnummerFieldSpecified
            End Get
            Set
                Me.transportnummerFieldSpecified = value
                Me.RaisePropertyChanged("transportnummerSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text element at Order 10. It is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property groepsgegevens() As String
            Get
                Return Me.groepsgegevensField
            End Get
            Set
                Me.groepsgegevensField = value
                Me.RaisePropertyChanged("groepsgegevens")
            End Set
        End Property
        
        ''' <summary>
        ''' Destination country code as text, separate from the animal's own country code in the
        ''' response classes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property dierBestemmingLandcode() As String
            Get
                Return Me.dierBestemmingLandcodeField
            End Get
            Set
                Me.dierBestemmingLandcodeField = value
                Me.RaisePropertyChanged("dierBestemmingLandcode")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element, Order 12. It is a string, so Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property nummerGezondheidscertificaat() As String
            Get
                Return Me.nummerGezondheidscertificaatField
            End Get
            Set
                Me.nummerGezondheidscertificaatField = value
                Me.RaisePropertyChanged("nummerGezondheidscertificaat")
            End Set
        End Property
        
        ''' <summary>
        ''' Own event for this standalone class. Every property setter here, including the Specified
        ''' flags, raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Flag setters use this too, so toggling a Specified property notifies under its own name,
        ''' for example transportnummerSpecified.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Death report request: the five selection elements shared with the other request classes,
    ''' then the death date and destructor reporting unit at Order 5 and 6. XmlInclude registers
    ''' diergegevensDoodResponseType for use where this type is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensDoodResponseType))>  _
    Public Class diergegevensDoodRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private selDierLandcodeField As String
        
        Private selDierLevensnummerField As String
        
        Private selDierWerknummerField As String
        
        Private dierSoortField As Integer
        
        Private meldingnummerOorsprongField As String
        
        ''' <summary>
        ''' Death date kept as text. No date parsing or range check happens in this class.
        ''' </summary>
        Private doodDatumField As String
        
        ''' <summary>
        ''' Same element name and type as the destructor unit of diergegevensSlachtRequestType, but
        ''' declared separately because the two classes share no base here.
        ''' </summary>
        Private meldingeenheidDestructorField As String
        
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
        ''' Order 5 follows meldingnummerOorsprong, mirroring slachtdatum's position in the
        ''' emergency slaughter request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property doodDatum() As String
            Get
                Return Me.doodDatumField
            End Get
            Set
                Me.doodDatumField = value
                Me.RaisePropertyChanged("doodDatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property meldingeenheidDestructor() As String
            Get
                Return Me.meldingeenheidDestructorField
            End Get
            Set
                Me.meldingeenheidDestructorField = value
                Me.RaisePropertyChanged("meldingeenheidDestructor")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared here so that diergegevensDoodResponseType can notify through the inherited
        ''' event and Protected raiser.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as the sender, so a handler shared across instances can tell which object
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
