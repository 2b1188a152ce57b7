' Holds the fields of one animal as a flat set of mostly string values, one XML element each, in
' the fixed sequence given by Order 0 to 19. Only diersoort is a number, and the constructor seeds
' it with 1. The dates, country codes and numbers pass through as text exactly as read or
' assigned. Every setter raises PropertyChanged with its property name, so code bound to this
' object sees each change. dierMutatieType wraps one instance of this class under a dierData
' element.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.mutaties.v3

    ''' <summary>
    ''' XmlType places the type in the schema namespace shared by the other types of this group, so
    ''' XmlSerializer reads and writes it under that namespace. Serializable also admits its fields
    ''' to runtime serialization.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), SerializableAttribute(), DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>
    Public Class dierDataType
        Inherits Object
        Implements INotifyPropertyChanged

        ''' <summary>
        ''' This is the only value-typed member of the class. Unlike the string fields it has no
        ''' Nothing state, so its element is never left out of the written XML.
        ''' </summary>
        Private diersoortField As Integer

        Private geboortedatumField As String

        Private datumAanmeldingField As String

        Private oorspronkelijkeIdField As String

        Private importdatumField As String

        Private einddatumField As String

        Private redenEindeField As String

        Private moederLandcodeField As String

        Private moederLevensnummerField As String

        Private dierGeslachtField As String

        Private dierHaarkleurField As String

        Private dierOorsprongLandcodeField As String

        Private dierHerkomstLandcodeField As String

        Private dierVervangenLandcodeField As String

        Private dierVervangenLevensnummerField As String

        Private dierVervangenWerknummerField As String

        Private dierTijdelijkLandcodeField As String

        Private dierTijdelijkLevensnummerField As String

        Private dierTijdelijkWerknummerField As String

        Private datumArchiveringField As String

        ''' <summary>
        ''' Seeds diersoort with 1 before any deserialization runs. An XML input that lacks the
        ''' diersoort element therefore still yields 1 after reading.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' Example: New dierDataType() with only geboortedatum set serializes as a diersoort
            ' element holding 1, followed by the geboortedatum element.
            Me.diersoortField = 1
        End Sub

        ''' <summary>
        ''' Every property in the class carries an explicit Order, and XmlSerializer rejects a mix
        ''' of ordered and unordered members. A new property therefore needs its own Order value.
        ''' </summary>
        <XmlElementAttribute(Order:=0)>
        Public Property diersoort() As Integer
            Get
                Return Me.diersoortField
            End Get
            Set
                ' No setter in this class checks for equality, so assigning the same number again
                ' still raises PropertyChanged.
                Me.diersoortField = value
                Me.RaisePropertyChanged("diersoort")
            End Set
        End Property

        ''' <summary>
        ''' All date fields here are plain strings, so no format is checked or converted. An empty
        ''' string is written as an empty element, while Nothing omits the element altogether.
        ''' </summary>
        <XmlElementAttribute(Order:=1)>
        Public Property geboortedatum() As String
            Get
                Return Me.geboortedatumField
            End Get
            Set
                Me.geboortedatumField = value
                Me.RaisePropertyChanged("geboortedatum")
            End Set
        End Property

        <XmlElementAttribute(Order:=2)>
        Public Property datumAanmelding() As String
            Get
                Return Me.datumAanmeldingField
            End Get
            Set
                Me.datumAanmeldingField = value
                Me.RaisePropertyChanged("datumAanmelding")
            End Set
        End Property

        <XmlElementAttribute(Order:=3)>
        Public Property oorspronkelijkeId() As String
            Get
                Return Me.oorspronkelijkeIdField
            End Get
            Set
                Me.oorspronkelijkeIdField = value
                Me.RaisePropertyChanged("oorspronkelijkeId")
            End Set
        End Property

        <XmlElementAttribute(Order:=4)>
        Public Property importdatum() As String
            Get
                Return Me.importdatumField
            End Get
            Set
                Me.importdatumField = value
                Me.RaisePropertyChanged("importdatum")
            End Set
        End Property

        ''' <summary>
        ''' Nothing ties einddatum to redenEinde: either can be set or left Nothing without the
        ''' other.
        ''' </summary>
        <XmlElementAttribute(Order:=5)>
        Public Property einddatum() As String
            Get
                Return Me.einddatumField
            End Get
            Set
                Me.einddatumField = value
                Me.RaisePropertyChanged("einddatum")
            End Set
        End Property

        <XmlElementAttribute(Order:=6)>
        Public Property redenEinde() As String
            Get
                Return Me.redenEindeField
            End Get
            Set
                Me.redenEindeField = value
                Me.RaisePropertyChanged("redenEinde")
            End Set
        End Property

        ''' <summary>
        ''' moederLandcode and moederLevensnummer are separate strings written as adjacent elements
        ''' 7 and 8. The class neither combines them nor checks them as a pair.
        ''' </summary>
        <XmlElementAttribute(Order:=7)>
        Public Property moederLandcode() As String
            Get
                Return Me.moederLandcodeField
            End Get
            Set
                Me.moederLandcodeField = value
                Me.RaisePropertyChanged("moederLandcode")
            End Set
        End Property

        <XmlElementAttribute(Order:=8)>
        Public Property moederLevensnummer() As String
            Get
                Return Me.moederLevensnummerField
            End Get
            Set
                Me.moederLevensnummerField = value
                Me.RaisePropertyChanged("moederLevensnummer")
            End Set
        End Property

        <XmlElementAttribute(Order:=9)>
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
                Me.RaisePropertyChanged("dierGeslacht")
            End Set
        End Property

        <XmlElementAttribute(Order:=10)>
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
                Me.RaisePropertyChanged("dierHaarkleur")
            End Set
        End Property

        <XmlElementAttribute(Order:=11)>
        Public Property dierOorsprongLandcode() As String
            Get
                Return Me.dierOorsprongLandcodeField
            End Get
            Set
                Me.dierOorsprongLandcodeField = value
                Me.RaisePropertyChanged("dierOorsprongLandcode")
            End Set
        End Property

        <XmlElementAttribute(Order:=12)>
        Public Property dierHerkomstLandcode() As String
            Get
                Return Me.dierHerkomstLandcodeField
            End Get
            Set
                Me.dierHerkomstLandcodeField = value
                Me.RaisePropertyChanged("dierHerkomstLandcode")
            End Set
        End Property

        ''' <summary>
        ''' The Vervangen group (Order 13 to 15) and the Tijdelijk group (16 to 18) each repeat a
        ''' landcode, levensnummer and werknummer triple as loose strings rather than as a merkType.
        ''' Each string is set, written and read on its own.
        ''' </summary>
        <XmlElementAttribute(Order:=13)>
        Public Property dierVervangenLandcode() As String
            Get
                Return Me.dierVervangenLandcodeField
            End Get
            Set
                Me.dierVervangenLandcodeField = value
                Me.RaisePropertyChanged("dierVervangenLandcode")
            End Set
        End Property

        <XmlElementAttribute(Order:=14)>
        Public Property dierVervangenLevensnummer() As String
            Get
                Return Me.dierVervangenLevensnummerField
            End Get
            Set
                Me.dierVervangenLevensnummerField = value
                Me.RaisePropertyChanged("dierVervangenLevensnummer")
            End Set
        End Property

        <XmlElementAttribute(Order:=15)>
        Public Property dierVervangenWerknummer() As String
            Get
                Return Me.dierVervangenWerknummerField
            End Get
            Set
                Me.dierVervangenWerknummerField = value
                Me.RaisePropertyChanged("dierVervangenWerknummer")
            End Set
        End Property

        <XmlElementAttribute(Order:=16)>
        Public Property dierTijdelijkLandcode() As String
            Get
                Return Me.dierTijdelijkLandcodeField
            End Get
            Set
                Me.dierTijdelijkLandcodeField = value
                Me.RaisePropertyChanged("dierTijdelijkLandcode")
            End Set
        End Property

        <XmlElementAttribute(Order:=17)>
        Public Property dierTijdelijkLevensnummer() As String
            Get
                Return Me.dierTijdelijkLevensnummerField
            End Get
            Set
                Me.dierTijdelijkLevensnummerField = value
                Me.RaisePropertyChanged("dierTijdelijkLevensnummer")
            End Set
        End Property

        <XmlElementAttribute(Order:=18)>
        Public Property dierTijdelijkWerknummer() As String
            Get
                Return Me.dierTijdelijkWerknummerField
            End Get
            Set
                Me.dierTijdelijkWerknummerField = value
                Me.RaisePropertyChanged("dierTijdelijkWerknummer")
            End Set
        End Property

        ''' <summary>
        ''' Order 19 makes datumArchivering the last element. A property appended after it would
        ''' take Order 20 to keep the sequence unbroken.
        ''' </summary>
        <XmlElementAttribute(Order:=19)>
        Public Property datumArchivering() As String
            Get
                Return Me.datumArchiveringField
            End Get
            Set
                Me.datumArchiveringField = value
                Me.RaisePropertyChanged("datumArchivering")
            End Set
        End Property

        ''' <summary>
        ''' Fires once per assignment to any of the twenty properties, always after the backing
        ''' field already holds the new value.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can raise notifications through the same event. The string
        ''' must equal the property name for listeners to recognise it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

End Namespace
