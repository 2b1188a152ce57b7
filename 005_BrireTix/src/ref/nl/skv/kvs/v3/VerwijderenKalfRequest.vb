' Carries two strings of one request message, Landcode and Levensnummer, as DataMember properties
' over OptionalField backing fields. Each setter overwrites its field only when the new reference
' differs from the stored one. It then raises PropertyChanged through the base class with the
' property name, so a listener sees one event per effective assignment.
Imports System.Runtime.Serialization

Namespace ref.nl.skv.kvs.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="VerwijderenKalfRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Requ"& _ 
    "est")>  _
Partial Public Class VerwijderenKalfRequest
    Inherits BaseRequestOfVerwijderenKalfResponseg9eJZYVl
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private LandcodeField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private LevensnummerField As String
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Landcode() As String
        Get
            Return Me.LandcodeField
        End Get
        Set
            ' Because the comparison is by reference, a separately built string equal to the
            ' stored text still notifies; only the same instance, or Nothing over Nothing, is
            ' skipped.
            If (Object.ReferenceEquals(Me.LandcodeField, value) <> true) Then
                Me.LandcodeField = value
                Me.RaisePropertyChanged("Landcode")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Levensnummer() As String
        Get
            Return Me.LevensnummerField
        End Get
        Set
            If (Object.ReferenceEquals(Me.LevensnummerField, value) <> true) Then
                Me.LevensnummerField = value
                Me.RaisePropertyChanged("Levensnummer")
            End If
        End Set
    End Property
End Class
End Namespace
