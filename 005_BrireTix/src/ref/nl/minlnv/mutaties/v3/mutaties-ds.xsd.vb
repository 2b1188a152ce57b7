' Defines data classes that XmlSerializer maps to and from elements in the one XML namespace named
' in each XmlType attribute. They cover a request that selects name-and-address mutations, a
' response that extends that request, and the nested mutation records. Because the response
' inherits the request, a response carries the three request identifiers ahead of its own payload,
' and its setters reuse the base class's protected RaisePropertyChanged. Every setter stores the
' value and then raises PropertyChanged with that property's name. XML element order follows the
' Order arguments, and repeated children are plain arrays written as sibling elements.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.mutaties.v3

    ''' <summary>
    ''' XmlInclude lets XmlSerializer accept or emit a verstrekkenNawMutatiesResponseType wherever
    ''' this request type is declared; an instance of the derived type is then marked with an
    ''' xsi:type attribute so reading it back yields the derived class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(verstrekkenNawMutatiesResponseType)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class verstrekkenNawMutatiesRequestType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds only the raw text; nothing in this class checks format, length or emptiness, and a
        ''' Nothing value makes XmlSerializer leave the element out.
        ''' </summary>
        Private requestIdField As String

        Private selAanvraagnummerField As String

        Private selOrderVolgnummerField As String

        ''' <summary>
        ''' Order values 0 to 2 fix the element sequence. Once any member of a type uses Order,
        ''' XmlSerializer requires every serialized member of that type to have one, so a new
        ''' property here needs its own Order or serialization fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestId() As String
            Get
                Return Me.requestIdField
            End Get
            Set
                ' The field is assigned before the event so handlers that read the property see
                ' the new value.
                Me.requestIdField = value
                ' Raised on every assignment, with no comparison to the old value: setting
                ' requestId to "A" twice raises two events.
                Me.RaisePropertyChanged("requestId")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property selAanvraagnummer() As String
            Get
                Return Me.selAanvraagnummerField
            End Get
            Set
                Me.selAanvraagnummerField = value
                Me.RaisePropertyChanged("selAanvraagnummer")
            End Set
        End Property

        ''' <summary>
        ''' Like the other request fields this is a string, so any numeric meaning is left to
        ''' callers; leading zeros in the text pass through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property selOrderVolgnummer() As String
            Get
                Return Me.selOrderVolgnummerField
            End Get
            Set
                Me.selOrderVolgnummerField = value
                Me.RaisePropertyChanged("selOrderVolgnummer")
            End Set
        End Property

        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so the derived response class can notify through the same event instead of
        ''' declaring a second one.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate first means a handler removed on another thread between the
            ' check and the call cannot turn the call into a null invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the method does nothing, so setters stay cheap when nothing is
            ' bound.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Order restarts at 0 here, but XmlSerializer writes base-class members first, so a response
    ''' reads requestId, selAanvraagnummer, selOrderVolgnummer, nawMutaties, verwerkingsresultaat in
    ''' that sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class verstrekkenNawMutatiesResponseType
        Inherits verstrekkenNawMutatiesRequestType

        ''' <summary>
        ''' Nothing leaves the nawMutaties element out of the XML; there is no default instance.
        ''' </summary>
        Private nawMutatiesField As nawMutatiesType

        Private verwerkingsresultaatField As verwerkingsresultaatType

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property nawMutaties() As nawMutatiesType
            Get
                Return Me.nawMutatiesField
            End Get
            Set
                Me.nawMutatiesField = value
                ' Notifies through the base class's event, so listeners attached to a response
                ' object receive changes to both inherited and own properties.
                Me.RaisePropertyChanged("nawMutaties")
            End Set
        End Property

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

    ''' <summary>
    ''' Header fields for one mutation delivery followed by a list of per-holder mutations; each
    ''' field is settable independently with no cross-field checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class nawMutatiesType
        Implements System.ComponentModel.INotifyPropertyChanged

        Private infoProdCodeField As String

        Private aanvraagnummerField As String

        Private orderVolgnummerField As String

        ''' <summary>
        ''' Kept as text rather than a date type, so no parsing or time-zone handling happens here
        ''' and whatever string arrives is written back unchanged.
        ''' </summary>
        Private aanmaakDatumTijdField As String

        Private mutatiePeriodeField As periodeType

        ''' <summary>
        ''' Array field; the class never allocates it, so it stays Nothing until a setter or the
        ''' deserializer assigns one.
        ''' </summary>
        Private houderMutatieField() As houderMutatieType

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property infoProdCode() As String
            Get
                Return Me.infoProdCodeField
            End Get
            Set
                Me.infoProdCodeField = value
                Me.RaisePropertyChanged("infoProdCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property aanvraagnummer() As String
            Get
                Return Me.aanvraagnummerField
            End Get
            Set
                Me.aanvraagnummerField = value
                Me.RaisePropertyChanged("aanvraagnummer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property orderVolgnummer() As String
            Get
                Return Me.orderVolgnummerField
            End Get
            Set
                Me.orderVolgnummerField = value
                Me.RaisePropertyChanged("orderVolgnummer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property aanmaakDatumTijd() As String
            Get
                Return Me.aanmaakDatumTijdField
            End Get
            Set
                Me.aanmaakDatumTijdField = value
                Me.RaisePropertyChanged("aanmaakDatumTijd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property mutatiePeriode() As periodeType
            Get
                Return Me.mutatiePeriodeField
            End Get
            Set
                Me.mutatiePeriodeField = value
                Me.RaisePropertyChanged("mutatiePeriode")
            End Set
        End Property

        ''' <summary>
        ''' Naming the element on an array property makes each item its own houderMutatie element
        ''' directly inside nawMutaties, with no wrapper: an array of three items yields three
        ''' sibling elements, and Nothing yields none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("houderMutatie", Order:=5)>  _
        Public Property houderMutatie() As houderMutatieType()
            Get
                Return Me.houderMutatieField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged; writing houderMutatie(0)
                ' = x changes the shared array in place and raises nothing.
                Me.houderMutatieField = value
                Me.RaisePropertyChanged("houderMutatie")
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

    ''' <summary>
    ''' One holder, identified by relatienummerHouder, with two independent repeated lists of
    ''' mutations; either list may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class houderMutatieType
        Implements System.ComponentModel.INotifyPropertyChanged

        Private relatienummerHouderField As String

        ''' <summary>
        ''' Both arrays start as Nothing and are serialized as unwrapped repeated elements, like
        ''' houderMutatie above.
        ''' </summary>
        Private houderDataMutatieField() As houderDataMutatieType

        Private meldingeenheidMutatieField() As meldingeenheidMutatieType

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
                Me.RaisePropertyChanged("relatienummerHouder")
            End Set
        End Property

        ''' <summary>
        ''' Items appear as repeated houderDataMutatie siblings, all before any
        ''' meldingeenheidMutatie element because of the Order values 1 and 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("houderDataMutatie", Order:=1)>  _
        Public Property houderDataMutatie() As houderDataMutatieType()
            Get
                Return Me.houderDataMutatieField
            End Get
            Set
                Me.houderDataMutatieField = value
                Me.RaisePropertyChanged("houderDataMutatie")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("meldingeenheidMutatie", Order:=2)>  _
        Public Property meldingeenheidMutatie() As meldingeenheidMutatieType()
            Get
                Return Me.meldingeenheidMutatieField
            End Get
            Set
                ' As with the other arrays, in-place edits to elements bypass this setter and
                ' raise no notification.
                Me.meldingeenheidMutatieField = value
                Me.RaisePropertyChanged("meldingeenheidMutatie")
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

    ''' <summary>
    ''' Carries a single date string; the class does no parsing, so an empty or malformed value is
    ''' serialized exactly as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class doodGeborenDierMutatieDataType
        Implements System.ComponentModel.INotifyPropertyChanged

        Private doodDatumField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property doodDatum() As String
            Get
                Return Me.doodDatumField
            End Get
            Set
                Me.doodDatumField = value
                Me.RaisePropertyChanged("doodDatum")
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

    ''' <summary>
    ''' Describes one period of stay: an optional sequence number, a unit identifier, start and end
    ''' dates as text, and the messages that opened and closed the period.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class periodeVanVerblijfDataType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' An Integer cannot be Nothing, so whether it is written depends on
        ''' volgordenummerSpecified rather than on its value; it defaults to 0.
        ''' </summary>
        Private volgordenummerField As Integer

        ''' <summary>
        ''' Presence flag for volgordenummer; defaults to False.
        ''' </summary>
        Private volgordenummerFieldSpecified As Boolean

        Private meldingeenheidField As String

        Private datumIngangField As String

        Private datumEindeField As String

        Private meldingIngangField As meldingType

        Private meldingEindeField As meldingType

        ''' <summary>
        ''' Assigning this does not touch volgordenummerSpecified: setting volgordenummer = 3 alone
        ''' still writes no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property volgordenummer() As Integer
            Get
                Return Me.volgordenummerField
            End Get
            Set
                Me.volgordenummerField = value
                Me.RaisePropertyChanged("volgordenummer")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, while XmlSerializer treats a property
        ''' named volgordenummerSpecified as the switch for volgordenummer. With volgordenummer = 3
        ''' and the flag False nothing is written; with the flag True the element holds 3. When
        ''' reading, the serializer sets the flag True only if the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property volgordenummerSpecified() As Boolean
            Get
                Return Me.volgordenummerFieldSpecified
            End Get
            Set
                Me.volgordenummerFieldSpecified = value
                Me.RaisePropertyChanged("volgordenummerSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set
                Me.meldingeenheidField = value
                Me.RaisePropertyChanged("meldingeenheid")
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

        ''' <summary>
        ''' Stored as text like datumIngang; nothing here checks that the end comes after the start,
        ''' and Nothing omits the element.
        ''' </summary>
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

        ''' <summary>
        ''' The start and end messages share meldingType but are separate references; Nothing for
        ''' either drops that element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property meldingIngang() As meldingType
            Get
                Return Me.meldingIngangField
            End Get
            Set
                Me.meldingIngangField = value
                Me.RaisePropertyChanged("meldingIngang")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property meldingEinde() As meldingType
            Get
                Return Me.meldingEindeField
            End Get
            Set
                Me.meldingEindeField = value
                Me.RaisePropertyChanged("meldingEinde")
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

    ''' <summary>
    ''' Wraps exactly one periodeVanVerblijfDataType under an element named periodeVanVerblijfData;
    ''' a Nothing value produces an empty wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class periodeVanVerblijfMutatieType
        Implements System.ComponentModel.INotifyPropertyChanged

        Private periodeVanVerblijfDataField As periodeVanVerblijfDataType

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property periodeVanVerblijfData() As periodeVanVerblijfDataType
            Get
                Return Me.periodeVanVerblijfDataField
            End Get
            Set
                Me.periodeVanVerblijfDataField = value
                ' Replacing the inner object notifies here, but changes made on the inner object
                ' raise events only on that object, not on this wrapper.
                Me.RaisePropertyChanged("periodeVanVerblijfData")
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

    ''' <summary>
    ''' Identifies one message by number, message type and a correction indicator, all held as
    ''' uninterpreted strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class meldingType
        Implements System.ComponentModel.INotifyPropertyChanged

        Private meldingnummerField As String

        Private berichttypeField As String

        Private herstelIndicatorField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
                Me.RaisePropertyChanged("meldingnummer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property berichttype() As String
            Get
                Return Me.berichttypeField
            End Get
            Set
                Me.berichttypeField = value
                Me.RaisePropertyChanged("berichttype")
            End Set
        End Property

        ''' <summary>
        ''' Kept as a string, so any allowed values are not enforced by this class; whatever text is
        ''' set is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property herstelIndicator() As String
            Get
                Return Me.herstelIndicatorField
            End Get
            Set
                Me.herstelIndicatorField = value
                Me.RaisePropertyChanged("herstelIndicator")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes Me as sender so handlers shared between several instances can tell which
                ' object changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
