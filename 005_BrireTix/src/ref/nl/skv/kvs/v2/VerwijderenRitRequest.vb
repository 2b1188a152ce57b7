' Carries a single RitId as the only data member of the VerwijderenRit request. Its base supplies
' ExtensionData and the change event.
Namespace ref.nl.skv.kvs.v2
<Serializable>
<Diagnostics.DebuggerStepThrough>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="VerwijderenRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Request")>
Public Class VerwijderenRitRequest
    Inherits BrireTix.ref.nl.skv.kvs.v2.BaseRequestOfVerwijderenRitResponse_PrsUAVrr

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private RitIdField As System.Guid

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property RitId() As System.Guid
        Get
            Return Me.RitIdField
        End Get
        Set
            ' Guid value comparison: assigning the current value raises nothing, while a different
            ' value is stored first and then PropertyChanged fires with "RitId".
            If (Me.RitIdField.Equals(value) <> True) Then
                Me.RitIdField = value
                Me.RaisePropertyChanged("RitId")
            End If
        End Set
    End Property
End Class
End Namespace
