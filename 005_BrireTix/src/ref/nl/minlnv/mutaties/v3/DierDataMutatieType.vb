' Holds one change record as an object that XmlSerializer can read and write: a timestamp and a
' kind kept as raw strings, a mutatieMeldingType block, and three payload objects, none of which
' this class requires to be set. Each property setter stores the value and then raises
' PropertyChanged with the property's own name. Listeners therefore see every assignment,
' including the ones made while XmlSerializer fills the object. The Order values 0 to 5 fix the
' element sequence that is written and the sequence expected on reading.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.mutaties.v3

    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), SerializableAttribute(), DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>
    Public Class dierDataMutatieType
        Inherits Object
        Implements INotifyPropertyChanged

        Private mutatieDatumTijdField As String

        Private mutatieSoortField As String

        Private mutatieMeldingField As mutatieMeldingType

        Private dierMutatieField As dierMutatieType

        Private periodeVanVerblijfMutatieField As periodeVanVerblijfMutatieType

        Private doodGeborenDierMutatieField As doodGeborenDierMutatieDataType

        ''' <summary>
        ''' Kept as a string, so the text read from the XML is stored and written back unchanged,
        ''' with no date parsing or validation.
        ''' </summary>
        <XmlElementAttribute(Order:=0)>
        Public Property mutatieDatumTijd() As String
            Get
                Return Me.mutatieDatumTijdField
            End Get
            Set
                Me.mutatieDatumTijdField = value
                Me.RaisePropertyChanged("mutatieDatumTijd")
            End Set
        End Property

        <XmlElementAttribute(Order:=1)>
        Public Property mutatieSoort() As String
            Get
                Return Me.mutatieSoortField
            End Get
            Set
                Me.mutatieSoortField = value
                Me.RaisePropertyChanged("mutatieSoort")
            End Set
        End Property

        ''' <summary>
        ''' A Nothing reference here is left out of the XML entirely. The same holds for the three
        ''' payload properties below, and nothing links them, so any mix of them may be set.
        ''' </summary>
        <XmlElementAttribute(Order:=2)>
        Public Property mutatieMelding() As mutatieMeldingType
            Get
                Return Me.mutatieMeldingField
            End Get
            Set
                Me.mutatieMeldingField = value
                Me.RaisePropertyChanged("mutatieMelding")
            End Set
        End Property

        <XmlElementAttribute(Order:=3)>
        Public Property dierMutatie() As dierMutatieType
            Get
                Return Me.dierMutatieField
            End Get
            Set
                Me.dierMutatieField = value
                Me.RaisePropertyChanged("dierMutatie")
            End Set
        End Property

        <XmlElementAttribute(Order:=4)>
        Public Property periodeVanVerblijfMutatie() As periodeVanVerblijfMutatieType
            Get
                Return Me.periodeVanVerblijfMutatieField
            End Get
            Set
                Me.periodeVanVerblijfMutatieField = value
                Me.RaisePropertyChanged("periodeVanVerblijfMutatie")
            End Set
        End Property

        <XmlElementAttribute(Order:=5)>
        Public Property doodGeborenDierMutatie() As doodGeborenDierMutatieDataType
            Get
                Return Me.doodGeborenDierMutatieField
            End Get
            Set
                Me.doodGeborenDierMutatieField = value
                Me.RaisePropertyChanged("doodGeborenDierMutatie")
            End Set
        End Property

        ''' <summary>
        ''' Raised after the field is updated, even when the new value equals the old one. With no
        ''' handlers attached, RaiseEvent does nothing.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The name passed must match the property's name exactly, because listeners match on it.
        ''' Renaming a property without also changing this string leaves its notifications under the
        ''' old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

End Namespace
