' Carries the registration data for one calf, sent as a data contract, with the inherited base
' supplying extension data and change notification. Each of the fourteen properties wraps a
' private field. The setter compares the incoming value with the stored one, assigns it only when
' they differ, and then raises PropertyChanged with the property's name. Value-typed members are
' compared with Equals and string members by reference identity, so the two kinds react
' differently to equal-looking input. No DataMember sets an Order, so the serializer writes these
' members after the base's, in ordinal alphabetical order of their names, and renaming a property
' moves its element.
Namespace ref.nl.skv.kvs.v2
<Serializable>
<Diagnostics.DebuggerStepThrough>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="RegistrerenKalfRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Request")>
Public Class RegistrerenKalfRequest
    Inherits BrireTix.ref.nl.skv.kvs.v2.BaseRequestOfRegistrerenKalfResponse_PrsUAVrr

    ''' <summary>
    ''' OptionalField lets formatter-based deserialization succeed when an older stream lacks this
    ''' field; the field then keeps its default.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private GeslachtField As KalfGeslacht

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private GeslachtOkField As StatusOk

    ''' <summary>
    ''' A Boolean defaults to False, which serializes the same as an explicit False, so the receiver
    ''' cannot tell an unset value from False.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private GezondField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private HaarkleurField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private HaarkleurOkField As StatusOk

    ''' <summary>
    ''' Unlike the Boolean and Integer members, this is Nullable, so an unset load time stays
    ''' distinct from any real date.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private LaadDatumTijdField As System.Nullable(Of Date)

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private LaadlocatieUBNField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private LandcodeField As String

    ''' <summary>
    ''' There is no range check: zero or negative values are stored and sent exactly as given.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private LevensdagenField As Integer

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private LevensdagenRvOField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private LevensnummerField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private MeerDan36KgField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private OpmerkingenKalfField As String

    ''' <summary>
    ''' Guid is a value type, so unlike the string members this can never be Nothing.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private RitIdField As System.Guid

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Geslacht() As KalfGeslacht
        Get
            Return Me.GeslachtField
        End Get
        Set
            ' Compared with Equals, so repeating the current value raises nothing. A different
            ' value is stored before the event fires, so handlers read the new value.
            If (Me.GeslachtField.Equals(value) <> True) Then
                Me.GeslachtField = value
                Me.RaisePropertyChanged("Geslacht")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property GeslachtOk() As StatusOk
        Get
            Return Me.GeslachtOkField
        End Get
        Set
            If (Me.GeslachtOkField.Equals(value) <> True) Then
                Me.GeslachtOkField = value
                Me.RaisePropertyChanged("GeslachtOk")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Gezond() As Boolean
        Get
            Return Me.GezondField
        End Get
        Set
            ' Boolean comparison: setting True twice in a row raises one event, not two.
            If (Me.GezondField.Equals(value) <> True) Then
                Me.GezondField = value
                Me.RaisePropertyChanged("Gezond")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Haarkleur() As String
        Get
            Return Me.HaarkleurField
        End Get
        Set
            ' Reference comparison: going from Nothing to Nothing raises nothing, but an equal
            ' string from another source, such as a freshly read input, raises the event again.
            If (Object.ReferenceEquals(Me.HaarkleurField, value) <> True) Then
                Me.HaarkleurField = value
                Me.RaisePropertyChanged("Haarkleur")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property HaarkleurOk() As StatusOk
        Get
            Return Me.HaarkleurOkField
        End Get
        Set
            If (Me.HaarkleurOkField.Equals(value) <> True) Then
                Me.HaarkleurOkField = value
                Me.RaisePropertyChanged("HaarkleurOk")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property LaadDatumTijd() As System.Nullable(Of Date)
        Get
            Return Me.LaadDatumTijdField
        End Get
        Set
            ' Two empty Nullable values compare equal, so clearing an already empty load time
            ' raises no event.
            If (Me.LaadDatumTijdField.Equals(value) <> True) Then
                Me.LaadDatumTijdField = value
                Me.RaisePropertyChanged("LaadDatumTijd")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property LaadlocatieUBN() As String
        Get
            Return Me.LaadlocatieUBNField
        End Get
        Set
            If (Object.ReferenceEquals(Me.LaadlocatieUBNField, value) <> True) Then
                Me.LaadlocatieUBNField = value
                Me.RaisePropertyChanged("LaadlocatieUBN")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Landcode() As String
        Get
            Return Me.LandcodeField
        End Get
        Set
            If (Object.ReferenceEquals(Me.LandcodeField, value) <> True) Then
                Me.LandcodeField = value
                Me.RaisePropertyChanged("Landcode")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Levensdagen() As Integer
        Get
            Return Me.LevensdagenField
        End Get
        Set
            ' For example, with 0 stored, setting 0 raises nothing; setting 12 stores 12 and
            ' raises PropertyChanged with "Levensdagen".
            If (Me.LevensdagenField.Equals(value) <> True) Then
                Me.LevensdagenField = value
                Me.RaisePropertyChanged("Levensdagen")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property LevensdagenRvO() As Boolean
        Get
            Return Me.LevensdagenRvOField
        End Get
        Set
            If (Me.LevensdagenRvOField.Equals(value) <> True) Then
                Me.LevensdagenRvOField = value
                Me.RaisePropertyChanged("LevensdagenRvO")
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

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property MeerDan36Kg() As Boolean
        Get
            Return Me.MeerDan36KgField
        End Get
        Set
            If (Me.MeerDan36KgField.Equals(value) <> True) Then
                Me.MeerDan36KgField = value
                Me.RaisePropertyChanged("MeerDan36Kg")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property OpmerkingenKalf() As String
        Get
            Return Me.OpmerkingenKalfField
        End Get
        Set
            If (Object.ReferenceEquals(Me.OpmerkingenKalfField, value) <> True) Then
                Me.OpmerkingenKalfField = value
                Me.RaisePropertyChanged("OpmerkingenKalf")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property RitId() As System.Guid
        Get
            Return Me.RitIdField
        End Get
        Set
            ' Guid Equals compares the full value, so a Guid parsed from the same text counts as
            ' unchanged and raises nothing.
            If (Me.RitIdField.Equals(value) <> True) Then
                Me.RitIdField = value
                Me.RaisePropertyChanged("RitId")
            End If
        End Set
    End Property
End Class
End Namespace
