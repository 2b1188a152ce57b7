Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3

    ''' <summary>
    ''' Response item for a blocking. The request fields plus verwerkingsresultaat and meldingnummer
    ''' are written in Order 0 to 6, and redenBlokkade sits between dierSoort and
    ''' verwerkingsresultaat.
    ''' </summary>
    <Serializable()> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")> _
    Public Class diergegevensMerkblokkadeResponseType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Fields store setter input unchanged. A string field left as Nothing omits its element
        ''' from the XML, while a string set to empty writes an empty element.
        ''' </summary>
        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private dierWerknummerField As String

        ''' <summary>
        ''' Always serialized, since Integer has no Specified companion. An unset value is written
        ''' as 0, and a missing element reads back as 0.
        ''' </summary>
        Private dierSoortField As Integer

        Private redenBlokkadeField As String

        Private verwerkingsresultaatField As verwerkingsresultaatType

        ''' <summary>
        ''' meldingnummer is held as a string, so any leading zeros or formatting in a received
        ''' value are kept when it is read and written back.
        ''' </summary>
        Private meldingnummerField As String

        ''' <summary>
        ''' The request type uses the same Order numbers 0 to 3 for these four animal elements.
        ''' Changing one side alone breaks the matching layout of request and response.
        ''' </summary>
        <XmlElement(Order:=0)> _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set(value As String)
                Me.dierLandcodeField = value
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
                ' As in the other setters, the event fires even when the new number equals the old
                ' one.
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property

        ''' <summary>
        ''' Order 4 places this element after dierSoort. Renumbering it changes the XML element
        ''' sequence.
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
        ''' Order 5 places the processing result between redenBlokkade and meldingnummer in the
        ''' written XML. Every serialized member here carries an Order, so any new member needs one
        ''' as well.
        ''' </summary>
        <XmlElement(Order:=5)> _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set(value As verwerkingsresultaatType)
                Me.verwerkingsresultaatField = value
                ' Fires only when the verwerkingsresultaat value itself is assigned through this
                ' property.
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property

        ''' <summary>
        ''' meldingnummer is last at Order 6, so an element added at the end of this type would take
        ''' Order 7.
        ''' </summary>
        <XmlElement(Order:=6)> _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set(value As String)
                Me.meldingnummerField = value
                Me.RaisePropertyChanged("meldingnummer")
            End Set
        End Property

        ''' <summary>
        ''' Handlers receive this instance as sender and the property name in the event args. That
        ''' lets one handler serve all seven properties and tell them apart.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(propertyName As String)
            ' The event is raised synchronously on the caller's thread, so every handler runs
            ' before the setter that called this returns.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
