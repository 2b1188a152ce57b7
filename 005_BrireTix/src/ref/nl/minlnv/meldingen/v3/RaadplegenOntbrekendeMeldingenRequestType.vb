' Carries the query for a missing-reports lookup. The first part identifies the request, holder
' and reporting unit. Optional selection filters follow for signal type, message type, species,
' second party, transport number, a date period and a count. XmlSerializer writes the elements in
' Order 0 to 11, and each setter stores its value and raises PropertyChanged. The response type
' derives from this class, so every response repeats these query fields.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
''' <summary>
''' XmlInclude lets the serializer accept a raadplegenOntbrekendeMeldingenResponseType instance
''' wherever this base type is declared, marking it with xsi:type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
System.Serializable(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlIncludeAttribute(GetType(raadplegenOntbrekendeMeldingenResponseType)), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")> _
Public Class raadplegenOntbrekendeMeldingenRequestType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Stored and sent as given; this class neither generates nor checks the identifier.
    ''' </summary>
    Private requestIDField As String

    Private relatienummerHouderField As String

    Private meldingeenheidField As String

    Private selSignaleringTypeAanleidingField As String

    Private selBerichttypeField As String

    Private indOntbrekendeGeboortemeldingField As String

    ''' <summary>
    ''' Species filter as an Integer, sent only when selDiersoortFieldSpecified is True; otherwise
    ''' the request carries no species element, even when this holds 0.
    ''' </summary>
    Private selDiersoortField As Integer

    Private selDiersoortFieldSpecified As Boolean

    Private selMeldingeenheidTweedePartijField As String

    ''' <summary>
    ''' A String here, while the matching value in ontbrTransportGegevensType is a Decimal, so
    ''' comparing the two needs an explicit conversion.
    ''' </summary>
    Private selTransportnummerField As String

    ''' <summary>
    ''' The period bounds are plain strings; this class does no date parsing and does not check that
    ''' the begin date is not after the end date.
    ''' </summary>
    Private periodeBegindatumField As String

    Private periodeEinddatumField As String

    ''' <summary>
    ''' A requested count, sent only when aantalFieldSpecified is True; a value assigned without
    ''' setting that flag is silently left out.
    ''' </summary>
    Private aantalField As Integer

    Private aantalFieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property requestID() As String
        Get
            Return Me.requestIDField
        End Get
        Set(ByVal value As String)
            Me.requestIDField = value
            Me.RaisePropertyChanged("requestID")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property relatienummerHouder() As String
        Get
            Return Me.relatienummerHouderField
        End Get
        Set(ByVal value As String)
            Me.relatienummerHouderField = value
            Me.RaisePropertyChanged("relatienummerHouder")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property meldingeenheid() As String
        Get
            Return Me.meldingeenheidField
        End Get
        Set(ByVal value As String)
            Me.meldingeenheidField = value
            Me.RaisePropertyChanged("meldingeenheid")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property selSignaleringTypeAanleiding() As String
        Get
            Return Me.selSignaleringTypeAanleidingField
        End Get
        Set(ByVal value As String)
            Me.selSignaleringTypeAanleidingField = value
            Me.RaisePropertyChanged("selSignaleringTypeAanleiding")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
    Public Property selBerichttype() As String
        Get
            Return Me.selBerichttypeField
        End Get
        Set(ByVal value As String)
            Me.selBerichttypeField = value
            Me.RaisePropertyChanged("selBerichttype")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property indOntbrekendeGeboortemelding() As String
        Get
            Return Me.indOntbrekendeGeboortemeldingField
        End Get
        Set(ByVal value As String)
            Me.indOntbrekendeGeboortemeldingField = value
            Me.RaisePropertyChanged("indOntbrekendeGeboortemelding")
        End Set
    End Property

    ''' <summary>
    ''' Assigning selDiersoort does not set selDiersoortSpecified; both must be set for the filter
    ''' to reach the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
    Public Property selDiersoort() As Integer
        Get
            Return Me.selDiersoortField
        End Get
        Set(ByVal value As Integer)
            Me.selDiersoortField = value
            Me.RaisePropertyChanged("selDiersoort")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property selDiersoortSpecified() As Boolean
        Get
            Return Me.selDiersoortFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.selDiersoortFieldSpecified = value
            Me.RaisePropertyChanged("selDiersoortSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
    Public Property selMeldingeenheidTweedePartij() As String
        Get
            Return Me.selMeldingeenheidTweedePartijField
        End Get
        Set(ByVal value As String)
            Me.selMeldingeenheidTweedePartijField = value
            Me.RaisePropertyChanged("selMeldingeenheidTweedePartij")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
    Public Property selTransportnummer() As String
        Get
            Return Me.selTransportnummerField
        End Get
        Set(ByVal value As String)
            Me.selTransportnummerField = value
            Me.RaisePropertyChanged("selTransportnummer")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=9)> _
    Public Property periodeBegindatum() As String
        Get
            Return Me.periodeBegindatumField
        End Get
        Set(ByVal value As String)
            Me.periodeBegindatumField = value
            Me.RaisePropertyChanged("periodeBegindatum")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=10)> _
    Public Property periodeEinddatum() As String
        Get
            Return Me.periodeEinddatumField
        End Get
        Set(ByVal value As String)
            Me.periodeEinddatumField = value
            Me.RaisePropertyChanged("periodeEinddatum")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=11)> _
    Public Property aantal() As Integer
        Get
            Return Me.aantalField
        End Get
        Set(ByVal value As Integer)
            Me.aantalField = value
            Me.RaisePropertyChanged("aantal")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. On reading, XmlSerializer sets it to True when an
    ''' aantal element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property aantalSpecified() As Boolean
        Get
            Return Me.aantalFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.aantalFieldSpecified = value
            Me.RaisePropertyChanged("aantalSpecified")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected so that raadplegenOntbrekendeMeldingenResponseType can raise change events for its
    ''' own properties through this same method and event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
