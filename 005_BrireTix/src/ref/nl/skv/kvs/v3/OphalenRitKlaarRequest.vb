' Holds three values of one request message: a nullable date-time, a string and a Guid. Each is a
' DataMember property over an OptionalField backing field. Every setter stores a changed value and
' then raises PropertyChanged through the base class with the property name. The test for a change
' depends on the type: value equality for the date-time and the Guid, and reference identity for
' the string.
Imports System.Runtime.Serialization

Namespace ref.nl.skv.kvs.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="OphalenRitKlaarRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Requ"& _ 
    "est")>  _
Partial Public Class OphalenRitKlaarRequest
    Inherits BaseRequestOfOphalenRitKlaarResponseg9eJZYVl
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AanmeldDatumTijdField? As Date
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private BestemmingsUBNField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RitIdField As System.Guid
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AanmeldDatumTijd() As Date?
        Get
            Return Me.AanmeldDatumTijdField
        End Get
        Set
            ' Nullable Equals treats two Nothing values as equal and Nothing against any date as
            ' different. Clearing a set date therefore notifies once, and clearing it again
            ' notifies nothing.
            If (Me.AanmeldDatumTijdField.Equals(value) <> true) Then
                Me.AanmeldDatumTijdField = value
                Me.RaisePropertyChanged("AanmeldDatumTijd")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BestemmingsUBN() As String
        Get
            Return Me.BestemmingsUBNField
        End Get
        Set
            ' ReferenceEquals skips only the same instance, or Nothing over Nothing; an equal
            ' string built separately still overwrites the field and notifies.
            If (Object.ReferenceEquals(Me.BestemmingsUBNField, value) <> true) Then
                Me.BestemmingsUBNField = value
                Me.RaisePropertyChanged("BestemmingsUBN")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RitId() As System.Guid
        Get
            Return Me.RitIdField
        End Get
        Set
            ' Guid Equals compares the value, so assigning an equal Guid parsed from other text
            ' raises no event.
            If (Me.RitIdField.Equals(value) <> true) Then
                Me.RitIdField = value
                Me.RaisePropertyChanged("RitId")
            End If
        End Set
    End Property
End Class
End Namespace
