' Holds a single relatienummerAcceptant element in the meldingen_v3_0 namespace for XmlSerializer.
' Its setter stores the value and then raises PropertyChanged with that property's name.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3

    <Serializable()> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")> _
    Public Class transportOverdrachtGegevensType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Left Nothing, this field produces no element on output, because XmlSerializer omits null
        ''' strings that are not marked nullable.
        ''' </summary>
        Private relatienummerAcceptantField As String

        <XmlElement(Order:=0)> _
        Public Property relatienummerAcceptant() As String
            Get
                Return Me.relatienummerAcceptantField
            End Get
            Set(value As String)
                Me.relatienummerAcceptantField = value
                Me.RaisePropertyChanged("relatienummerAcceptant")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Builds a new PropertyChangedEventArgs for each call. If no handler is attached, nothing
        ''' is raised.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
