' Holds one animal's identifying fields for a request as an object that XmlSerializer maps to
' elements in the meldingen_v3_0 types namespace. Every setter stores the new value and then
' raises PropertyChanged with the property's name, so bound views or listeners see each change.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3

    ''' <summary>
    ''' XmlType places the serialized type in the meldingen_v3_0 namespace, so the elements only
    ''' match a schema or peer that uses that exact namespace string.
    ''' </summary>
    <Serializable()> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")> _
    Public Class diergegevensMerkRequestType
        Implements System.ComponentModel.INotifyPropertyChanged

        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private dierWerknummerField As String

        ''' <summary>
        ''' Integer is a value type, so dierSoort starts at 0 and XmlSerializer writes it even when
        ''' never set, because no Specified flag exists to suppress it.
        ''' </summary>
        Private dierSoortField As Integer

        ''' <summary>
        ''' Order sets the element sequence dierLandcode, dierLevensnummer, dierWerknummer,
        ''' dierSoort. Once one member uses Order, XmlSerializer expects it on every serialized
        ''' member of the type.
        ''' </summary>
        <XmlElement(Order:=0)> _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set(value As String)
                Me.dierLandcodeField = value
                ' The event fires on every assignment, even when the value is unchanged. The
                ' string must match the property name exactly for listeners that filter by name.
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
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so derived types can raise the event for their own properties. With no handler
        ''' attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
