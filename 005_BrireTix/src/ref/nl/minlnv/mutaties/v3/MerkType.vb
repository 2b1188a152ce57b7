' Holds the three string parts that identify an animal, landcode, levensnummer and werknummer,
' written as child elements in that order. dierMutatiesDierType uses it as the merk of each animal
' record. Each part is stored as given, without format or length checks, and each assignment
' raises PropertyChanged with the matching property name.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.mutaties.v3

    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), SerializableAttribute(), DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>
    Public Class merkType
        Inherits Object
        Implements INotifyPropertyChanged

        Private landcodeField As String

        Private levensnummerField As String

        Private werknummerField As String

        ''' <summary>
        ''' No part is required by the class: a part left Nothing is simply omitted from the XML,
        ''' and a missing element on reading leaves it Nothing.
        ''' </summary>
        <XmlElementAttribute(Order:=0)>
        Public Property landcode() As String
            Get
                Return Me.landcodeField
            End Get
            Set
                Me.landcodeField = value
                Me.RaisePropertyChanged("landcode")
            End Set
        End Property

        <XmlElementAttribute(Order:=1)>
        Public Property levensnummer() As String
            Get
                Return Me.levensnummerField
            End Get
            Set
                Me.levensnummerField = value
                Me.RaisePropertyChanged("levensnummer")
            End Set
        End Property

        <XmlElementAttribute(Order:=2)>
        Public Property werknummer() As String
            Get
                Return Me.werknummerField
            End Get
            Set
                Me.werknummerField = value
                Me.RaisePropertyChanged("werknummer")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can raise notifications through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

End Namespace
