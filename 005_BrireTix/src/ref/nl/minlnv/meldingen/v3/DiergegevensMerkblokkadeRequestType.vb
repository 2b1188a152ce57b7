Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3

    ''' <summary>
    ''' Request item for a blocking. It holds the same four animal elements as
    ''' diergegevensMerkRequestType plus redenBlokkade at Order 4.
    ''' </summary>
    <Serializable()> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")> _
    Public Class diergegevensMerkblokkadeRequestType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields store exactly what the setters assign. Nothing is trimmed or validated,
        ''' so an empty or malformed code goes into the XML as given.
        ''' </summary>
        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private dierWerknummerField As String

        ''' <summary>
        ''' Always serialized, and written as 0 when never set, because Integer has no Specified
        ''' companion.
        ''' </summary>
        Private dierSoortField As Integer

        Private redenBlokkadeField As String

        ''' <summary>
        ''' Order values 0 to 4 fix the element sequence that XmlSerializer writes. Once any
        ''' serialized member carries an Order, every serialized member must carry one, so a new
        ''' property needs its own Order number, and the next free one is 5.
        ''' </summary>
        <XmlElement(Order:=0)> _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set(value As String)
                Me.dierLandcodeField = value
                ' The event fires on every assignment, even one that repeats the current value,
                ' because the setter does no equality check first.
                Me.RaisePropertyChanged("dierLandcode")
            End Set
        End Property

        <XmlElement(Order:=1)> _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set(value As String)
                Me.dierLevensnummerField = value
                Me.RaisePropertyChanged("dierLevensnummer")
            End Set
        End Property

        <XmlElement(Order:=2)> _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set(value As String)
                Me.dierWerknummerField = value
                ' This name string must match the property name exactly for listeners that look
                ' properties up by name. The compiler does not check it, so renaming the property
                ' means editing this literal too.
                Me.RaisePropertyChanged("dierWerknummer")
            End Set
        End Property

        <XmlElement(Order:=3)> _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set(value As Integer)
                Me.dierSoortField = value
                ' Assigning 0 raises the event like any other value, and it serializes as 0, the
                ' same as a field that was never set.
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property

        ''' <summary>
        ''' Nothing omits this element. An empty string writes an empty element.
        ''' </summary>
        <XmlElement(Order:=4)> _
        Public Property redenBlokkade() As String
            Get
                Return Me.redenBlokkadeField
            End Get
            Set(value As String)
                Me.redenBlokkadeField = value
                Me.RaisePropertyChanged("redenBlokkade")
            End Set
        End Property

        ''' <summary>
        ''' Each setter stores the field before raising this event, so a handler that reads the
        ''' property sees the new value.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Because this is Protected, a derived class can raise notifications for its own
        ''' properties. Each call passes a new args object carrying only the property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            ' RaiseEvent is a no-op when nothing is subscribed.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
