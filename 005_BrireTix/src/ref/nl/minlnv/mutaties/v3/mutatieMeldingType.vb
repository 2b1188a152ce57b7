' Describes the message behind one change record: its number, message type, status code, a
' herstelIndicator value and the number of the message it originates from, all kept as strings.
' dierDataMutatieType holds one of these as its mutatieMelding. Setters store the value and then
' notify listeners by property name. The Order values 0 to 4 fix the element order that
' XmlSerializer writes and expects.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.mutaties.v3

    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), SerializableAttribute(), DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>
    Public Class mutatieMeldingType
        Inherits Object
        Implements INotifyPropertyChanged

        ''' <summary>
        ''' meldingnummer and meldingnummerOorsprong are independent strings. The class does not
        ''' check that the second refers to an existing message or a different one.
        ''' </summary>
        Private meldingnummerField As String

        Private berichttypeField As String

        Private meldingStatusCodeField As String

        ''' <summary>
        ''' Held as a string rather than a Boolean, so whatever indicator text the XML carries
        ''' passes through unchanged, including an empty one.
        ''' </summary>
        Private herstelIndicatorField As String

        Private meldingnummerOorsprongField As String

        <XmlElementAttribute(Order:=0)>
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
                Me.RaisePropertyChanged("meldingnummer")
            End Set
        End Property

        <XmlElementAttribute(Order:=1)>
        Public Property berichttype() As String
            Get
                Return Me.berichttypeField
            End Get
            Set
                Me.berichttypeField = value
                Me.RaisePropertyChanged("berichttype")
            End Set
        End Property

        <XmlElementAttribute(Order:=2)>
        Public Property meldingStatusCode() As String
            Get
                Return Me.meldingStatusCodeField
            End Get
            Set
                Me.meldingStatusCodeField = value
                Me.RaisePropertyChanged("meldingStatusCode")
            End Set
        End Property

        <XmlElementAttribute(Order:=3)>
        Public Property herstelIndicator() As String
            Get
                Return Me.herstelIndicatorField
            End Get
            Set
                Me.herstelIndicatorField = value
                Me.RaisePropertyChanged("herstelIndicator")
            End Set
        End Property

        <XmlElementAttribute(Order:=4)>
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
        ''' Shared by all five properties, with one notification per assignment, so setting every
        ''' field raises five events.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

End Namespace
