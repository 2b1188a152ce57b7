' Carries four string values of one request message for the DataContractSerializer. Each value is
' a DataMember property over a private backing field marked OptionalField, so formatter-based
' deserialization of a payload that lacks the field does not fail. Setting a property stores the
' value and then calls the inherited RaisePropertyChanged with the property's own name, so bound
' listeners see the edit. Every backing field is a String, so each setter compares by reference:
' assigning the same instance, or Nothing over Nothing, changes nothing.
Imports System.Runtime.Serialization

Namespace ref.nl.skv.kvs.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="AanmakenRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Requ"& _ 
    "est")>  _
Partial Public Class AanmakenRitRequest
    Inherits BaseRequestOfAanmakenRitResponseg9eJZYVl
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private BestemmingsUBNField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private KentekenField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private OpmerkingenRitField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private VerwachteEindtijdRitField As String
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BestemmingsUBN() As String
        Get
            Return Me.BestemmingsUBNField
        End Get
        Set
            ' A separately built string with the same characters as the stored one fails
            ' ReferenceEquals, so it still overwrites the field and fires a notification; only the
            ' identical instance is skipped.
            If (Object.ReferenceEquals(Me.BestemmingsUBNField, value) <> true) Then
                Me.BestemmingsUBNField = value
                Me.RaisePropertyChanged("BestemmingsUBN")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Kenteken() As String
        Get
            Return Me.KentekenField
        End Get
        Set
            If (Object.ReferenceEquals(Me.KentekenField, value) <> true) Then
                Me.KentekenField = value
                Me.RaisePropertyChanged("Kenteken")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OpmerkingenRit() As String
        Get
            Return Me.OpmerkingenRitField
        End Get
        Set
            If (Object.ReferenceEquals(Me.OpmerkingenRitField, value) <> true) Then
                Me.OpmerkingenRitField = value
                Me.RaisePropertyChanged("OpmerkingenRit")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VerwachteEindtijdRit() As String
        Get
            Return Me.VerwachteEindtijdRitField
        End Get
        Set
            ' VerwachteEindtijdRit is held as text, not as a Date, so no format check or parsing
            ' happens here; whatever string the caller sets is serialized unchanged.
            If (Object.ReferenceEquals(Me.VerwachteEindtijdRitField, value) <> true) Then
                Me.VerwachteEindtijdRitField = value
                Me.RaisePropertyChanged("VerwachteEindtijdRit")
            End If
        End Set
    End Property
End Class
End Namespace
