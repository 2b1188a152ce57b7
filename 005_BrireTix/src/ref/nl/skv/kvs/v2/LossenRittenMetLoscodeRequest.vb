' Holds the data for a LossenRittenMetLoscode request: one Loscode string and an array of RitId
' strings. The inherited base supplies RaisePropertyChanged, the PropertyChanged event and the
' ExtensionData slot. Each setter stores a new value and raises the event with the property's name
' only when the reference has changed.
Namespace ref.nl.skv.kvs.v2
<Serializable>
<Diagnostics.DebuggerStepThrough>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="LossenRittenMetLoscodeRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Request")>
Public Class LossenRittenMetLoscodeRequest
    Inherits BrireTix.ref.nl.skv.kvs.v2.BaseRequestOfLossenRittenMetLoscodeResponse_PrsUAVrr

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private LoscodeField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private RitIdField() As String

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Loscode() As String
        Get
            Return Me.LoscodeField
        End Get
        Set
            If (Object.ReferenceEquals(Me.LoscodeField, value) <> True) Then
                Me.LoscodeField = value
                Me.RaisePropertyChanged("Loscode")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property RitId() As String()
        Get
            Return Me.RitIdField
        End Get
        Set
            ' The array is compared by reference. Changing elements inside the current array
            ' raises no event; only assigning a different array does, and Nothing is accepted.
            If (Object.ReferenceEquals(Me.RitIdField, value) <> True) Then
                Me.RitIdField = value
                Me.RaisePropertyChanged("RitId")
            End If
        End Set
    End Property
End Class
End Namespace
