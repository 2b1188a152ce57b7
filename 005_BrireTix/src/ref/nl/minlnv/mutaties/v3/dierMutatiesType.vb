' Top of the change-report tree: a header of four strings, a mutatiePeriode block, and one
' dierMutatiesDierType per animal, each carrying that animal's merk and change records.
' XmlSerializer writes the header first, then the period, then the repeated dierMutatiesDier
' elements, following Order 0 to 5. The class only stores values and reports assignments. It does
' not count, sort or cross-check the animals it holds.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.mutaties.v3

    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), SerializableAttribute(), DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>
    Public Class dierMutatiesType
        Inherits Object
        Implements INotifyPropertyChanged

        ''' <summary>
        ''' The four header values are kept as strings, so values such as aanvraagnummer or
        ''' orderVolgnummer keep any leading zeros exactly as read.
        ''' </summary>
        Private infoProdCodeField As String

        Private aanvraagnummerField As String

        Private orderVolgnummerField As String

        Private aanmaakDatumTijdField As String

        Private mutatiePeriodeField As periodeType

        Private dierMutatiesDierField() As dierMutatiesDierType

        <XmlElementAttribute(Order:=0)>
        Public Property infoProdCode() As String
            Get
                Return Me.infoProdCodeField
            End Get
            Set
                Me.infoProdCodeField = value
                Me.RaisePropertyChanged("infoProdCode")
            End Set
        End Property

        <XmlElementAttribute(Order:=1)>
        Public Property aanvraagnummer() As String
            Get
                Return Me.aanvraagnummerField
            End Get
            Set
                Me.aanvraagnummerField = value
                Me.RaisePropertyChanged("aanvraagnummer")
            End Set
        End Property

        <XmlElementAttribute(Order:=2)>
        Public Property orderVolgnummer() As String
            Get
                Return Me.orderVolgnummerField
            End Get
            Set
                Me.orderVolgnummerField = value
                Me.RaisePropertyChanged("orderVolgnummer")
            End Set
        End Property

        ''' <summary>
        ''' aanmaakDatumTijd is also text, stored without parsing or time-zone handling.
        ''' </summary>
        <XmlElementAttribute(Order:=3)>
        Public Property aanmaakDatumTijd() As String
            Get
                Return Me.aanmaakDatumTijdField
            End Get
            Set
                Me.aanmaakDatumTijdField = value
                Me.RaisePropertyChanged("aanmaakDatumTijd")
            End Set
        End Property

        ''' <summary>
        ''' Left out of the XML when Nothing, like every reference-typed property in this class.
        ''' </summary>
        <XmlElementAttribute(Order:=4)>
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
        ''' Each array item becomes its own dierMutatiesDier element at this level, with no wrapper,
        ''' so a Nothing or empty array writes no animals at all. Changing an item inside the
        ''' existing array raises no PropertyChanged; only assigning a new array does.
        ''' </summary>
        <XmlElementAttribute("dierMutatiesDier", Order:=5)>
        Public Property dierMutatiesDier() As dierMutatiesDierType()
            Get
                Return Me.dierMutatiesDierField
            End Get
            Set
                Me.dierMutatiesDierField = value
                Me.RaisePropertyChanged("dierMutatiesDier")
            End Set
        End Property

        ''' <summary>
        ''' Fires for header changes and array replacements alike, each time carrying the name of
        ''' the property just set.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

End Namespace
