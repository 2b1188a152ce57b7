' Models request and response messages of a reporting web service as classes that XmlSerializer
' reads and writes. A header base class carries requestID, relatienummerHouder, meldingeenheid and
' actie, and its subclasses add one repeated per-animal record element or a transport element
' followed by records. The per-animal record classes form two small hierarchies plus one
' standalone class. Element sequence comes from the Order values, with base-class members written
' before subclass members. Every setter stores its value and then raises PropertyChanged through
' the protected helper of its hierarchy, so observers see each edit.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3

    ''' <summary>
    ''' Per-animal record with two identifier groups: a sel-prefixed land code, levensnummer and
    ''' werknummer, then dierSoort, then a dierTijdelijk-prefixed land code, levensnummer and
    ''' werknummer. XmlTypeAttribute places the type in the schema namespace shared by every class
    ''' here. DebuggerStepThroughAttribute makes the debugger step over these accessors, so stopping
    ''' inside one needs an explicit breakpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class diergegevensTijdelijkMerkRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing until assigned. XmlSerializer omits an element for a Nothing string
        ''' instead of writing an empty one, while an empty string still produces an empty element.
        ''' </summary>
        Private selDierLandcodeField As String

        Private selDierLevensnummerField As String

        Private selDierWerknummerField As String

        ''' <summary>
        ''' As an Integer it defaults to 0 and has no matching Specified flag, so the element is
        ''' always written. A record whose dierSoort was never set goes out as 0.
        ''' </summary>
        Private dierSoortField As Integer

        Private dierTijdelijkLandcodeField As String

        Private dierTijdelijkLevensnummerField As String

        Private dierTijdelijkWerknummerField As String

        ''' <summary>
        ''' Once any member of a class uses Order, XmlSerializer requires it on every serialized
        ''' public member of that class. A new property without Order makes serializer construction
        ''' fail with InvalidOperationException. Here the sequence runs 0 to 6 in declaration order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set(ByVal value As String)
                ' No validation happens on assignment, so empty, padded or malformed codes pass
                ' straight through to the XML.
                Me.selDierLandcodeField = value
                ' The event is raised after the field is stored, so a handler that reads the
                ' property sees the new value. It fires on every assignment, even when the value
                ' is unchanged.
                Me.RaisePropertyChanged("selDierLandcode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.selDierLevensnummerField = value
                Me.RaisePropertyChanged("selDierLevensnummer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set(ByVal value As String)
                Me.selDierWerknummerField = value
                Me.RaisePropertyChanged("selDierWerknummer")
            End Set
        End Property

        ''' <summary>
        ''' Order 3 puts dierSoort between the two identifier groups. Moving it changes the element
        ''' sequence the receiver parses.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set(ByVal value As Integer)
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property

        ''' <summary>
        ''' Starts the second identifier group. It mirrors the sel-prefixed trio at Orders 4 to 6
        ''' instead of 0 to 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>
        Public Property dierTijdelijkLandcode() As String
            Get
                Return Me.dierTijdelijkLandcodeField
            End Get
            Set(ByVal value As String)
                Me.dierTijdelijkLandcodeField = value
                Me.RaisePropertyChanged("dierTijdelijkLandcode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>
        Public Property dierTijdelijkLevensnummer() As String
            Get
                Return Me.dierTijdelijkLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.dierTijdelijkLevensnummerField = value
                Me.RaisePropertyChanged("dierTijdelijkLevensnummer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>
        Public Property dierTijdelijkWerknummer() As String
            Get
                Return Me.dierTijdelijkWerknummerField
            End Get
            Set(ByVal value As String)
                Me.dierTijdelijkWerknummerField = value
                Me.RaisePropertyChanged("dierTijdelijkWerknummer")
            End Set
        End Property

        ''' <summary>
        ''' This class has no base besides Object, so it declares its own event to satisfy
        ''' INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each setter passes its own property name as a literal string. Renaming a property
        ''' without changing that string makes listeners react to a name that no longer exists.
        ''' RaiseEvent does nothing when there are no subscribers. When there are subscribers,
        ''' handlers run synchronously, so an exception in a handler escapes the setter after the
        ''' field has already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Base per-animal record with dierLandcode, dierLevensnummer and dierSoort at Orders 0 to 2.
    ''' The two XmlIncludeAttribute entries register the Combi subclasses with XmlSerializer.
    ''' Wherever this base type is declared, a subclass instance is then written with an xsi:type
    ''' attribute. Without those entries, serializing such an instance throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensCombiImportExportRequestType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensCombiImportSlachtRequestType))>  _
    Public Class diergegevensRequestZonderHerstelType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        ''' <summary>
        ''' Always serialized and defaulting to 0, as in the other record classes, because Integer
        ''' cannot be Nothing.
        ''' </summary>
        Private dierSoortField As Integer

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set(ByVal value As String)
                Me.dierLandcodeField = value
                Me.RaisePropertyChanged("dierLandcode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.dierLevensnummerField = value
                Me.RaisePropertyChanged("dierLevensnummer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set(ByVal value As Integer)
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property

        ''' <summary>
        ''' Both Combi subclasses inherit this event and the helper below instead of declaring their
        ''' own. Subscribing on a subclass instance therefore means subscribing here.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so subclass setters can raise the shared event with their own property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Adds an export date and origin and destination land codes to the base record. Order restarts
    ''' at 0 in each class, and XmlSerializer writes inherited members first. A full instance
    ''' therefore serializes as dierLandcode, dierLevensnummer, dierSoort, exportdatum,
    ''' dierHerkomstLandcode, dierBestemmingLandcode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class diergegevensCombiImportExportRequestType
        Inherits diergegevensRequestZonderHerstelType

        ''' <summary>
        ''' The date is kept as text, so nothing here parses it or checks its format. Whatever
        ''' string is assigned is written verbatim into the element.
        ''' </summary>
        Private exportdatumField As String

        Private dierHerkomstLandcodeField As String

        Private dierBestemmingLandcodeField As String

        ''' <summary>
        ''' Order 0 in this class still follows the three inherited elements, because inherited
        ''' members always come first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property exportdatum() As String
            Get
                Return Me.exportdatumField
            End Get
            Set(ByVal value As String)
                Me.exportdatumField = value
                ' Uses the base class's protected helper, so subscribers to the inherited event
                ' receive subclass property names as well.
                Me.RaisePropertyChanged("exportdatum")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property dierHerkomstLandcode() As String
            Get
                Return Me.dierHerkomstLandcodeField
            End Get
            Set(ByVal value As String)
                Me.dierHerkomstLandcodeField = value
                Me.RaisePropertyChanged("dierHerkomstLandcode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property dierBestemmingLandcode() As String
            Get
                Return Me.dierBestemmingLandcodeField
            End Get
            Set(ByVal value As String)
                Me.dierBestemmingLandcodeField = value
                Me.RaisePropertyChanged("dierBestemmingLandcode")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Sibling of the import/export record. It adds a slaughter date and an origin land code,
    ''' serialized after the base members as dierLandcode, dierLevensnummer, dierSoort, slachtdatum,
    ''' dierHerkomstLandcode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class diergegevensCombiImportSlachtRequestType
        Inherits diergegevensRequestZonderHerstelType

        ''' <summary>
        ''' Held as a string like the other dates, so no date conversion or range check applies.
        ''' </summary>
        Private slachtdatumField As String

        ''' <summary>
        ''' Separate from the identically named field in the import/export subclass. The classes are
        ''' siblings with no shared member for it, so code handling both must read each one's
        ''' property.
        ''' </summary>
        Private dierHerkomstLandcodeField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property slachtdatum() As String
            Get
                Return Me.slachtdatumField
            End Get
            Set(ByVal value As String)
                Me.slachtdatumField = value
                Me.RaisePropertyChanged("slachtdatum")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property dierHerkomstLandcode() As String
            Get
                Return Me.dierHerkomstLandcodeField
            End Get
            Set(ByVal value As String)
                Me.dierHerkomstLandcodeField = value
                Me.RaisePropertyChanged("dierHerkomstLandcode")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Record for a stillborn animal: the sel-prefixed identifiers, a death date,
    ''' meldingeenheidDestructor and dierSoort. Its XmlIncludeAttribute registers the response
    ''' subclass that inherits from it, so a response instance can be serialized where this request
    ''' type is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(diergegevensDoodGeborenDierResponseType))>  _
    Public Class diergegevensDoodGeborenDierRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private selDierLandcodeField As String

        Private selDierLevensnummerField As String

        Private selDierWerknummerField As String

        ''' <summary>
        ''' Text, not a DateTime, so the serializer emits it exactly as assigned.
        ''' </summary>
        Private doodDatumField As String

        Private meldingeenheidDestructorField As String

        ''' <summary>
        ''' dierSoort sits at Order 5 here, last in the class, unlike its Order 3 position in the
        ''' temporary-mark record. Positions are fixed per class, not shared across classes.
        ''' </summary>
        Private dierSoortField As Integer

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set(ByVal value As String)
                Me.selDierLandcodeField = value
                Me.RaisePropertyChanged("selDierLandcode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.selDierLevensnummerField = value
                Me.RaisePropertyChanged("selDierLevensnummer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set(ByVal value As String)
                Me.selDierWerknummerField = value
                Me.RaisePropertyChanged("selDierWerknummer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
        Public Property doodDatum() As String
            Get
                Return Me.doodDatumField
            End Get
            Set(ByVal value As String)
                Me.doodDatumField = value
                Me.RaisePropertyChanged("doodDatum")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>
        Public Property meldingeenheidDestructor() As String
            Get
                Return Me.meldingeenheidDestructorField
            End Get
            Set(ByVal value As String)
                Me.meldingeenheidDestructorField = value
                Me.RaisePropertyChanged("meldingeenheidDestructor")
            End Set
        End Property

        ''' <summary>
        ''' The last element written for a bare request instance. For a response instance, the
        ''' response's own elements follow it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set(ByVal value As Integer)
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Inherits the request record, so a serialized response first repeats the six request elements
    ''' and then adds its own eight. With every string set, that makes fourteen child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class diergegevensDoodGeborenDierResponseType
        Inherits diergegevensDoodGeborenDierRequestType

        ''' <summary>
        ''' Distinct from the inherited selDierLandcode. Both can hold values at once and are
        ''' written as separate elements.
        ''' </summary>
        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        ''' <summary>
        ''' Its element content is whatever XmlSerializer produces for verwerkingsresultaatType.
        ''' This class only stores and reports the reference.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType

        Private meldingnummerField As String

        Private geboorteDatumField As String

        Private dierHaarkleurField As String

        Private dierGeslachtField As String

        Private dierWerknummerField As String

        ''' <summary>
        ''' Order 0 here comes after the inherited dierSoort at Order 5 of the base class, because
        ''' base members serialize first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set(ByVal value As String)
                Me.dierLandcodeField = value
                Me.RaisePropertyChanged("dierLandcode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.dierLevensnummerField = value
                Me.RaisePropertyChanged("dierLevensnummer")
            End Set
        End Property

        ''' <summary>
        ''' Sits third among the response's own elements, between the animal identifiers and
        ''' meldingnummer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set(ByVal value As verwerkingsresultaatType)
                Me.verwerkingsresultaatField = value
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set(ByVal value As String)
                Me.meldingnummerField = value
                Me.RaisePropertyChanged("meldingnummer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set(ByVal value As String)
                Me.geboorteDatumField = value
                Me.RaisePropertyChanged("geboorteDatum")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set(ByVal value As String)
                Me.dierHaarkleurField = value
                Me.RaisePropertyChanged("dierHaarkleur")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set(ByVal value As String)
                Me.dierGeslachtField = value
                Me.RaisePropertyChanged("dierGeslacht")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set(ByVal value As String)
                Me.dierWerknummerField = value
                Me.RaisePropertyChanged("dierWerknummer")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Header shared by the message classes: requestID, relatienummerHouder, meldingeenheid and
    ''' actie at Orders 0 to 3. The ten XmlIncludeAttribute entries let XmlSerializer accept each
    ''' listed subclass wherever this header type is declared, tagging it with xsi:type. A new
    ''' subclass must be added to this list to serialize through a base-typed reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenVermissingsMeldingResponseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenVermissingsMeldingRequestType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenGevondenMeldingResponseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenGevondenMeldingRequestType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenTijdelijkMerkResponseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenTijdelijkMerkRequestType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenCombiImportExportMeldingRequestType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenCombiImportSlachtMeldingRequestType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenDoodGeborenDierMeldingResponseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenDoodGeborenDierMeldingRequestType))>  _
    Public Class vastleggenMeldingZonderHerstelType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Assigned by the caller. Nothing here generates it or checks it for uniqueness.
        ''' </summary>
        Private requestIDField As String

        Private relatienummerHouderField As String

        Private meldingeenheidField As String

        ''' <summary>
        ''' A free string with no enumeration or validation, so any text assigned is sent as the
        ''' action value.
        ''' </summary>
        Private actieField As String

        ''' <summary>
        ''' These four header elements precede every subclass element in each derived message,
        ''' because base members serialize first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set(ByVal value As String)
                Me.requestIDField = value
                Me.RaisePropertyChanged("requestID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set(ByVal value As String)
                Me.relatienummerHouderField = value
                Me.RaisePropertyChanged("relatienummerHouder")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set(ByVal value As String)
                Me.meldingeenheidField = value
                Me.RaisePropertyChanged("meldingeenheid")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
        Public Property actie() As String
            Get
                Return Me.actieField
            End Get
            Set(ByVal value As String)
                Me.actieField = value
                Me.RaisePropertyChanged("actie")
            End Set
        End Property

        ''' <summary>
        ''' Every message subclass inherits this event, so one subscription on a message instance
        ''' observes both header and body changes.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Subclass array setters call this helper too. Only replacing an array raises the event,
        ''' not changing one of its items.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response message with one repeated record element. A named XmlElementAttribute on an array
    ''' writes each entry as its own sibling element with no wrapper. Three entries therefore yield
    ''' the four header elements followed by three diergegevensVermissingsMeldingResponse elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class vastleggenVermissingsMeldingResponseType
        Inherits vastleggenMeldingZonderHerstelType

        ''' <summary>
        ''' The setter stores the array reference without copying it. Edits to the array's items
        ''' after assignment raise no PropertyChanged and still appear in later serialization.
        ''' </summary>
        Private diergegevensVermissingsMeldingResponseField() As diergegevensVermissingsMeldingResponseType

        ''' <summary>
        ''' A Nothing or zero-length array writes no record elements at all, leaving only the
        ''' header.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensVermissingsMeldingResponse", Order:=0)>
        Public Property diergegevensVermissingsMeldingResponse() As diergegevensVermissingsMeldingResponseType()
            Get
                Return Me.diergegevensVermissingsMeldingResponseField
            End Get
            Set(ByVal value As diergegevensVermissingsMeldingResponseType())
                Me.diergegevensVermissingsMeldingResponseField = value
                Me.RaisePropertyChanged("diergegevensVermissingsMeldingResponse")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request counterpart of the preceding response. After the header, each array entry becomes a
    ''' diergegevensVermissingsMeldingRequest element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class vastleggenVermissingsMeldingRequestType
        Inherits vastleggenMeldingZonderHerstelType

        ''' <summary>
        ''' Kept by reference like the other record arrays, so mutating the array after assignment
        ''' bypasses change notification.
        ''' </summary>
        Private diergegevensVermissingsMeldingRequestField() As diergegevensVermissingsMeldingRequestType

        <System.Xml.Serialization.XmlElementAttribute("diergegevensVermissingsMeldingRequest", Order:=0)>
        Public Property diergegevensVermissingsMeldingRequest() As diergegevensVermissingsMeldingRequestType()
            Get
                Return Me.diergegevensVermissingsMeldingRequestField
            End Get
            Set(ByVal value As diergegevensVermissingsMeldingRequestType())
                Me.diergegevensVermissingsMeldingRequestField = value
                Me.RaisePropertyChanged("diergegevensVermissingsMeldingRequest")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Response message whose repeated records are diergegevensGevondenMeldingResponse elements
    ''' placed after the header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class vastleggenGevondenMeldingResponseType
        Inherits vastleggenMeldingZonderHerstelType

        ''' <summary>
        ''' Element count on the wire equals the array length, and an unassigned array contributes
        ''' nothing.
        ''' </summary>
        Private diergegevensGevondenMeldingResponseField() As diergegevensGevondenMeldingResponseType

        <System.Xml.Serialization.XmlElementAttribute("diergegevensGevondenMeldingResponse", Order:=0)>
        Public Property diergegevensGevondenMeldingResponse() As diergegevensGevondenMeldingResponseType()
            Get
                Return Me.diergegevensGevondenMeldingResponseField
            End Get
            Set(ByVal value As diergegevensGevondenMeldingResponseType())
                Me.diergegevensGevondenMeldingResponseField = value
                Me.RaisePropertyChanged("diergegevensGevondenMeldingResponse")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request message pairing the header with repeated diergegevensGevondenMeldingRequest
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class vastleggenGevondenMeldingRequestType
        Inherits vastleggenMeldingZonderHerstelType

        Private diergegevensGevondenMeldingRequestField() As diergegevensGevondenMeldingRequestType

        <System.Xml.Serialization.XmlElementAttribute("diergegevensGevondenMeldingRequest", Order:=0)>
        Public Property diergegevensGevondenMeldingRequest() As diergegevensGevondenMeldingRequestType()
            Get
                Return Me.diergegevensGevondenMeldingRequestField
            End Get
            Set(ByVal value As diergegevensGevondenMeldingRequestType())
                Me.diergegevensGevondenMeldingRequestField = value
                Me.RaisePropertyChanged("diergegevensGevondenMeldingRequest")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Response message for temporary marks, with the header followed by one
    ''' diergegevensTijdelijkMerkResponse element per array entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class vastleggenTijdelijkMerkResponseType
        Inherits vastleggenMeldingZonderHerstelType

        Private diergegevensTijdelijkMerkResponseField() As diergegevensTijdelijkMerkResponseType

        <System.Xml.Serialization.XmlElementAttribute("diergegevensTijdelijkMerkResponse", Order:=0)>
        Public Property diergegevensTijdelijkMerkResponse() As diergegevensTijdelijkMerkResponseType()
            Get
                Return Me.diergegevensTijdelijkMerkResponseField
            End Get
            Set(ByVal value As diergegevensTijdelijkMerkResponseType())
                Me.diergegevensTijdelijkMerkResponseField = value
                Me.RaisePropertyChanged("diergegevensTijdelijkMerkResponse")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request message whose records are diergegevensTijdelijkMerkRequestType instances. Each entry
    ''' is written as the seven-element record described at the top of this namespace, in order,
    ''' inside its own diergegevensTijdelijkMerkRequest element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class vastleggenTijdelijkMerkRequestType
        Inherits vastleggenMeldingZonderHerstelType

        ''' <summary>
        ''' The array's length and order become the count and order of record elements in the
        ''' request.
        ''' </summary>
        Private diergegevensTijdelijkMerkRequestField() As diergegevensTijdelijkMerkRequestType

        <System.Xml.Serialization.XmlElementAttribute("diergegevensTijdelijkMerkRequest", Order:=0)>
        Public Property diergegevensTijdelijkMerkRequest() As diergegevensTijdelijkMerkRequestType()
            Get
                Return Me.diergegevensTijdelijkMerkRequestField
            End Get
            Set(ByVal value As diergegevensTijdelijkMerkRequestType())
                Me.diergegevensTijdelijkMerkRequestField = value
                Me.RaisePropertyChanged("diergegevensTijdelijkMerkRequest")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request message with a single transport element followed by repeated import/export records.
    ''' Two records serialize as requestID, relatienummerHouder, meldingeenheid, actie,
    ''' transportCombiImportExportGegevens, then two diergegevensCombiImportExportRequest elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class vastleggenCombiImportExportMeldingRequestType
        Inherits vastleggenMeldingZonderHerstelType

        ''' <summary>
        ''' A single reference, not an array, so at most one transport element is written. It is
        ''' omitted when the reference is Nothing.
        ''' </summary>
        Private transportCombiImportExportGegevensField As transportCombiImportExportGegevensType

        Private diergegevensCombiImportExportRequestField() As diergegevensCombiImportExportRequestType

        ''' <summary>
        ''' Order 0 places the transport element directly after the inherited header and before any
        ''' record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property transportCombiImportExportGegevens() As transportCombiImportExportGegevensType
            Get
                Return Me.transportCombiImportExportGegevensField
            End Get
            Set(ByVal value As transportCombiImportExportGegevensType)
                Me.transportCombiImportExportGegevensField = value
                Me.RaisePropertyChanged("transportCombiImportExportGegevens")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 keeps every record element after the transport element. Swapping the two Order
        ''' values would reverse that sequence in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diergegevensCombiImportExportRequest", Order:=1)>
        Public Property diergegevensCombiImportExportRequest() As diergegevensCombiImportExportRequestType()
            Get
                Return Me.diergegevensCombiImportExportRequestField
            End Get
            Set(ByVal value As diergegevensCombiImportExportRequestType())
                ' The array type is the concrete subclass, so each entry is written as that type.
                ' Its inherited base members come before its export-specific ones.
                Me.diergegevensCombiImportExportRequestField = value
                Me.RaisePropertyChanged("diergegevensCombiImportExportRequest")
            End Set
        End Property
    End Class

End Namespace
