' Carries a single Guid, RitId, for one request message as a DataMember property over an
' OptionalField backing field. The setter raises PropertyChanged through the base class only when
' the value actually changes.
Imports System.Runtime.Serialization

Namespace ref.nl.skv.kvs.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="VerwijderenRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Requ"& _ 
    "est")>  _
Partial Public Class VerwijderenRitRequest
    Inherits BaseRequestOfVerwijderenRitResponseg9eJZYVl
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RitIdField As System.Guid
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RitId() As System.Guid
        Get
            Return Me.RitIdField
        End Get
        Set
            ' Guid Equals compares the full 128-bit value, so reassigning an equal Guid raises
            ' nothing.
            If (Me.RitIdField.Equals(value) <> true) Then
                Me.RitIdField = value
                Me.RaisePropertyChanged("RitId")
            End If
        End Set
    End Property
End Class
End Namespace
