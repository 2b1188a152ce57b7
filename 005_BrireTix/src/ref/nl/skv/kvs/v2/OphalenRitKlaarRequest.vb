' Holds the three data members of an OphalenRitKlaar request. Its base is registered as a known
' type, so this class is accepted where the base is declared. Each setter compares the new value
' with the stored one and calls the base's RaisePropertyChanged only on a real change, so
' listeners get one event per effective update.
Namespace ref.nl.skv.kvs.v2
<Serializable>
<Diagnostics.DebuggerStepThrough>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="OphalenRitKlaarRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Request")>
Public Class OphalenRitKlaarRequest
    Inherits BrireTix.ref.nl.skv.kvs.v2.BaseRequestOfOphalenRitKlaarResponse_PrsUAVrr

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private AanmeldDatumTijdField As System.Nullable(Of Date)

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private BestemmingsUBNField As String

    ''' <summary>
    ''' Guid is a value type, so RitId can never be Nothing and always holds some value.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private RitIdField As System.Guid

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property AanmeldDatumTijd() As System.Nullable(Of Date)
        Get
            Return Me.AanmeldDatumTijdField
        End Get
        Set
            ' Under Nullable equality two unset values count as equal, so assigning Nothing to an
            ' already empty date raises no event.
            If (Me.AanmeldDatumTijdField.Equals(value) <> True) Then
                Me.AanmeldDatumTijdField = value
                Me.RaisePropertyChanged("AanmeldDatumTijd")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property BestemmingsUBN() As String
        Get
            Return Me.BestemmingsUBNField
        End Get
        Set
            ' Strings are compared by reference, not by content, so assigning an equal but
            ' separate string instance still raises PropertyChanged.
            If (Object.ReferenceEquals(Me.BestemmingsUBNField, value) <> True) Then
                Me.BestemmingsUBNField = value
                Me.RaisePropertyChanged("BestemmingsUBN")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property RitId() As System.Guid
        Get
            Return Me.RitIdField
        End Get
        Set
            If (Me.RitIdField.Equals(value) <> True) Then
                Me.RitIdField = value
                Me.RaisePropertyChanged("RitId")
            End If
        End Set
    End Property
End Class
End Namespace
