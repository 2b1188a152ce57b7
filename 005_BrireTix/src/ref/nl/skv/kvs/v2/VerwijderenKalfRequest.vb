' Identifies one calf to remove by two string members, Landcode and Levensnummer. The inherited
' base supplies change notification and extension data.
Namespace ref.nl.skv.kvs.v2
<Serializable>
<Diagnostics.DebuggerStepThrough>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="VerwijderenKalfRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Request")>
Public Class VerwijderenKalfRequest
    Inherits BrireTix.ref.nl.skv.kvs.v2.BaseRequestOfVerwijderenKalfResponse_PrsUAVrr

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private LandcodeField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private LevensnummerField As String

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Landcode() As String
        Get
            Return Me.LandcodeField
        End Get
        Set
            ' Compared by reference, so any assignment of a different string object, even an equal
            ' copy, raises PropertyChanged. Both members may be Nothing, and no format or length
            ' check happens here.
            If (Object.ReferenceEquals(Me.LandcodeField, value) <> True) Then
                Me.LandcodeField = value
                Me.RaisePropertyChanged("Landcode")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Levensnummer() As String
        Get
            Return Me.LevensnummerField
        End Get
        Set
            If (Object.ReferenceEquals(Me.LevensnummerField, value) <> True) Then
                Me.LevensnummerField = value
                Me.RaisePropertyChanged("Levensnummer")
            End If
        End Set
    End Property
End Class
End Namespace
