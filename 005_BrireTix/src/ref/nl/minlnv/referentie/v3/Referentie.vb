' Defines the data classes for reference-data lookups sent as XML: request types that carry a
' requestID (and, for EU countries, an optional selDierSoort selector), response types that extend
' those requests with repeated haarkleur, land, euLand or diersoorten lists, and the item types in
' those lists. Each data class keeps its values in private fields, and every setter raises
' PropertyChanged through a protected helper, so listeners see each assignment. XmlSerializer
' builds the wire shape from the Order, element-name, XmlInclude and Specified members, writing
' inherited elements before derived ones, so a response repeats the requestID before its list. The
' raadplegen classes are message contracts that wrap one request or response object as the single
' body part of a service call.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics

Namespace ref.nl.minlnv.referentie.v3
    
    ''' <summary>
    ''' The XmlInclude lets XmlSerializer accept or emit a haarkleurenResponseType wherever this
    ''' request type is declared, marking it with xsi:type, so one declared member can hold either
    ''' shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(haarkleurenResponseType))>  _
    Public Class haarkleurenRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing checks or generates this value, so it stays Nothing until a caller or the
        ''' deserializer sets it, and a Nothing string is left out of the XML rather than written as
        ''' an empty element.
        ''' </summary>
        Private requestIDField As String
        
        ''' <summary>
        ''' Once one element of a class carries Order, XmlSerializer requires Order on every element
        ''' of that class; Order:=0 puts requestID first, and subclass elements are written after
        ''' it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
                ' Raised on every assignment, even when the new value equals the old one, so a
                ' listener cannot treat the event on its own as proof of a real change.
                Me.RaisePropertyChanged("requestID")
            End Set
        End Property
        
        ''' <summary>
        ''' Subclass setters cannot raise a base-class event directly in VB, so they reach this
        ''' event through the protected RaisePropertyChanged below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden delegate field VB creates for the event; copying
            ' it to a local before the test means a handler removed on another thread between the
            ' check and the call cannot leave a null delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the setter finishes without any
            ' notification.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
    Public Class haarkleurenResponseType
        Inherits haarkleurenRequestType
        
        ''' <summary>
        ''' The setter stores the caller's array reference, so later edits to items inside the array
        ''' raise no event on this object.
        ''' </summary>
        Private haarkleurField() As haarkleurenType
        
        ''' <summary>
        ''' Naming the element without XmlArray writes each item as its own repeated haarkleur
        ''' element directly under the response, with no wrapping container, and a Nothing or empty
        ''' array writes none. Order starts again at 0 because ordering is per class, and these
        ''' elements follow the inherited requestID.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("haarkleur", Order:=0)>  _
        Public Property haarkleur() As haarkleurenType()
            Get
                Return Me.haarkleurField
            End Get
            Set
                Me.haarkleurField = value
                ' This calls the protected helper inherited from haarkleurenRequestType, so the
                ' notification comes through the base class's PropertyChanged event.
                Me.RaisePropertyChanged("haarkleur")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One euLand list entry. All five values, including the two dates, are plain strings, so no
    ''' date format or range is checked here, and any comparison on them is textual.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
    Public Class EUlandenType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codeField As String
        
        Private naamField As String
        
        Private isoNummerCodeField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        ''' <summary>
        ''' XmlSerializer writes the five elements in Order 0 to 4, so code always comes first
        ''' inside each euLand element.
        ''' </summary>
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
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
                Me.RaisePropertyChanged("naam")
            End Set
        End Property
        
        ''' <summary>
        ''' A string rather than a number, so leading zeros survive a round trip: a value of 056
        ''' comes back as 056, not 56.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property isoNummerCode() As String
            Get
                Return Me.isoNummerCodeField
            End Get
            Set
                Me.isoNummerCodeField = value
                Me.RaisePropertyChanged("isoNummerCode")
            End Set
        End Property
        
        ''' <summary>
        ''' An unset date stays Nothing and is left out of the XML, so a missing start date and an
        ''' empty one look different on the wire.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same handling as datumIngang; this class does nothing to keep the end date after the
        ''' start date.
        ''' </summary>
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
        
        ''' <summary>
        ''' Each class in this file has its own copy of this helper, so the response type that
        ''' extends EUlandenRequestType uses that class's copy, not this one.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' The XmlInclude ties EUlandenResponseType to this request type, so a serializer built for the
    ''' request can also read and write the response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EUlandenResponseType))>  _
    Public Class EUlandenRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private requestIDField As String
        
        ''' <summary>
        ''' An Integer defaults to 0, so without the Specified flag below an unset selector could
        ''' not be told apart from a real 0.
        ''' </summary>
        Private selDierSoortField As Integer
        
        ''' <summary>
        ''' Backing field for selDierSoortSpecified; it starts False, so a new request sends no
        ''' selDierSoort until the flag is set.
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
        
        ''' <summary>
        ''' XmlSerializer writes selDierSoort only when selDierSoortSpecified is True. For example,
        ''' setting selDierSoort to 5 while the flag stays False sends no selDierSoort element at
        ''' all, because this setter never changes the flag.
        ''' </summary>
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
        ''' XmlIgnore keeps the flag out of the XML. On reading, the serializer sets it to True only
        ''' when a selDierSoort element is present, so check it before trusting selDierSoort.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property selDierSoortSpecified() As Boolean
            Get
                Return Me.selDierSoortFieldSpecified
            End Get
            Set
                Me.selDierSoortFieldSpecified = value
                ' This raises its own notification, separate from selDierSoort's, so a caller who
                ' sets both value and flag sees two events.
                Me.RaisePropertyChanged("selDierSoortSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The same local copy of the delegate as in the other helpers guards against a handler
            ' being removed between the test and the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
    Public Class EUlandenResponseType
        Inherits EUlandenRequestType
        
        ''' <summary>
        ''' Holds the response list by reference; Nothing and an empty array both produce no euLand
        ''' elements.
        ''' </summary>
        Private euLandField() As EUlandenType
        
        ''' <summary>
        ''' Each array item becomes a separate euLand element written after the inherited requestID
        ''' and selDierSoort, with no container element around the list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("euLand", Order:=0)>  _
        Public Property euLand() As EUlandenType()
            Get
                Return Me.euLandField
            End Get
            Set
                Me.euLandField = value
                Me.RaisePropertyChanged("euLand")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as EUlandenType but without isoNummerCode, so its date elements take Orders 2
    ''' and 3 instead of 3 and 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
    Public Class landenType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codeField As String
        
        Private naamField As String
        
        ''' <summary>
        ''' Start of validity kept as unparsed text, like the other dates in this file.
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
            ' If no handler is attached, the local copy is Nothing and the call below is skipped.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' The request carries only requestID. The XmlInclude lets the same declared type hold a
    ''' landenResponseType when the reply is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(landenResponseType))>  _
    Public Class landenRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Free-form identifier; nothing here requires it to be unique or non-empty.
        ''' </summary>
        Private requestIDField As String
        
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
    Public Class landenResponseType
        Inherits landenRequestType
        
        ''' <summary>
        ''' The setter replaces the whole array, so it fires one event for the list rather than one
        ''' per land entry.
        ''' </summary>
        Private landField() As landenType
        
        ''' <summary>
        ''' Each land item is written as a repeated element after requestID, and reading the XML
        ''' rebuilds the array from the elements in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("land", Order:=0)>  _
        Public Property land() As landenType()
            Get
                Return Me.landField
            End Get
            Set
                Me.landField = value
                Me.RaisePropertyChanged("land")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Nested entry inside diersoortenType. It pairs a productiedoel with a typeBedrijfsVestiging
    ''' over a validity period, all as strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
    Public Class diersoortProductiedoelType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stored as the raw string from the XML; no list of allowed values is enforced here.
        ''' </summary>
        Private productiedoelField As String
        
        Private typeBedrijfsVestigingField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property productiedoel() As String
            Get
                Return Me.productiedoelField
            End Get
            Set
                Me.productiedoelField = value
                Me.RaisePropertyChanged("productiedoel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property typeBedrijfsVestiging() As String
            Get
                Return Me.typeBedrijfsVestigingField
            End Get
            Set
                Me.typeBedrijfsVestigingField = value
                Me.RaisePropertyChanged("typeBedrijfsVestiging")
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
            ' A separate copy of the helper, so each class raises its own PropertyChanged event
            ' independently.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' One diersoorten list entry. Its integer code uses the Specified pattern, while every other
    ''' value, including the ind fields and dates, stays a string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
    Public Class diersoortenType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Default 0 until set; it is only meaningful on the wire when codeSpecified is True.
        ''' </summary>
        Private codeField As Integer
        
        Private codeFieldSpecified As Boolean
        
        Private naamField As String
        
        Private codeMerknummersysteemField As String
        
        Private indMeldingField As String
        
        Private indProductiedoelMeervoudigField As String
        
        Private indGegevensleveringField As String
        
        Private indBeheerderField As String
        
        Private indStalField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        Private diersoortProductiedoelField() As diersoortProductiedoelType
        
        ''' <summary>
        ''' With codeSpecified False, XmlSerializer leaves this element out, so the entry starts
        ''' with naam instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property code() As Integer
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer sets this True on reading when a code element is present. A caller
        ''' building an entry must set it True as well, or the code is dropped when the entry is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codeSpecified() As Boolean
            Get
                Return Me.codeFieldSpecified
            End Get
            Set
                Me.codeFieldSpecified = value
                Me.RaisePropertyChanged("codeSpecified")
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
        Public Property codeMerknummersysteem() As String
            Get
                Return Me.codeMerknummersysteemField
            End Get
            Set
                Me.codeMerknummersysteemField = value
                Me.RaisePropertyChanged("codeMerknummersysteem")
            End Set
        End Property
        
        ''' <summary>
        ''' The ind fields are strings, so whatever indicator values are received pass through
        ''' without any check or conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property indMelding() As String
            Get
                Return Me.indMeldingField
            End Get
            Set
                Me.indMeldingField = value
                Me.RaisePropertyChanged("indMelding")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property indProductiedoelMeervoudig() As String
            Get
                Return Me.indProductiedoelMeervoudigField
            End Get
            Set
                Me.indProductiedoelMeervoudigField = value
                Me.RaisePropertyChanged("indProductiedoelMeervoudig")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property indGegevenslevering() As String
            Get
                Return Me.indGegevensleveringField
            End Get
            Set
                Me.indGegevensleveringField = value
                Me.RaisePropertyChanged("indGegevenslevering")
            End Set
        End Property
        
        ''' <summary>
        ''' Written at Order 6, between indGegevenslevering and indStal; reordering the attributes
        ''' here changes the element sequence the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property indBeheerder() As String
            Get
                Return Me.indBeheerderField
            End Get
            Set
                Me.indBeheerderField = value
                Me.RaisePropertyChanged("indBeheerder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property indStal() As String
            Get
                Return Me.indStalField
            End Get
            Set
                Me.indStalField = value
                Me.RaisePropertyChanged("indStal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
                Me.RaisePropertyChanged("datumIngang")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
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
        ''' Order:=10 places the nested diersoortProductiedoel entries last in each diersoorten
        ''' element, after both dates, as repeated elements with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diersoortProductiedoel", Order:=10)>  _
        Public Property diersoortProductiedoel() As diersoortProductiedoelType()
            Get
                Return Me.diersoortProductiedoelField
            End Get
            Set
                Me.diersoortProductiedoelField = value
                Me.RaisePropertyChanged("diersoortProductiedoel")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the hidden delegate once so that the test and the call use the same snapshot
            ' of subscribers.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Extends diersoortenRequestType, so its XML carries the inherited request elements before the
    ''' repeated diersoorten elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
    Public Class diersoortenResponseType
        Inherits diersoortenRequestType
        
        ''' <summary>
        ''' Replaced as a whole through the setter; nothing here copies the array or its entries.
        ''' </summary>
        Private diersoortenField() As diersoortenType
        
        ''' <summary>
        ''' The element name diersoorten is used for each item, so a response holding three species
        ''' contains three diersoorten elements in a row.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diersoorten", Order:=0)>  _
        Public Property diersoorten() As diersoortenType()
            Get
                Return Me.diersoortenField
            End Get
            Set
                Me.diersoortenField = value
                Me.RaisePropertyChanged("diersoorten")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' IsWrapped with WrapperName wraps the body in a raadplegenDiersoorten element whose namespace
    ''' is empty, while the diersoortenRequest element inside it is qualified with the referentie
    ''' namespace given on the field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenDiersoorten", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class raadplegenDiersoortenRequest
        
        ''' <summary>
        ''' A public field, not a property, so assigning it raises no change notification. Order:=0
        ''' makes it the only body part, and both attributes name the same namespace so the message
        ''' layer and XmlSerializer agree on how the element is qualified.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
        Public diersoortenRequest As diersoortenRequestType
        
        ''' <summary>
        ''' The parameterless constructor lets the message formatter create an empty instance and
        ''' then fill the field while reading a message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given request by reference; Nothing is accepted without a check.
        ''' </summary>
        Public Sub New(ByVal diersoortenRequest As diersoortenRequestType)
            MyBase.New
            Me.diersoortenRequest = diersoortenRequest
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the reply. Its wrapper element raadplegenDiersoortenResponse has an empty
    ''' namespace, and the diersoortenResponse part inside it is qualified.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenDiersoortenResponse", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class raadplegenDiersoortenResponse
        
        ''' <summary>
        ''' The field's type is diersoortenResponseType, so a reader gets both the inherited request
        ''' elements and the diersoorten list from this single part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
        Public diersoortenResponse As diersoortenResponseType
        
        ''' <summary>
        ''' Needed so the formatter can build an instance before assigning diersoortenResponse from
        ''' the incoming XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Used when building a reply in code; the object is kept by reference, not copied.
        ''' </summary>
        Public Sub New(ByVal diersoortenResponse As diersoortenResponseType)
            MyBase.New
            Me.diersoortenResponse = diersoortenResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Same wrapping scheme as raadplegenDiersoortenRequest: a raadplegenLanden element with an
    ''' empty namespace around one qualified landenRequest part.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="raadplegenLanden", WrapperNamespace:="", IsWrapped:=true)>  _
    Public Class raadplegenLandenRequest
        
        ''' <summary>
        ''' Declared as landenRequestType, so, through the XmlInclude on that class, a
        ''' landenResponseType placed here is written with an xsi:type marker.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ienr.org/schemas/types/referentie_v3_0")>  _
        Public landenRequest As landenRequestType
        
        ''' <summary>
        ''' Leaves landenRequest as Nothing until the formatter or a caller assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor for the sending side; it performs no validation of the request
        ''' it is given.
        ''' </summary>
        Public Sub New(ByVal landenRequest As landenRequestType)
            MyBase.New
            Me.landenRequest = landenRequest
        End Sub
    End Class
    
End Namespace
