' Packs fourteen values of one request message for the DataContractSerializer: five strings, three
' Booleans, two Integers, one nullable date-time, one KalfGeslacht value and two StatusOk values.
' Each is a DataMember property over a private OptionalField backing field. Each setter writes
' only when the new value differs, then calls the base class's RaisePropertyChanged with the
' property's name. Value-typed members compare with Equals and strings with ReferenceEquals, so
' when a notification fires differs between the two groups. This class checks no range and ties no
' field to another.
Imports System.Runtime.Serialization

Namespace ref.nl.skv.kvs.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="RegistrerenKalfRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Requ"& _ 
    "est")>  _
Partial Public Class RegistrerenKalfRequest
    Inherits BaseRequestOfRegistrerenKalfResponseg9eJZYVl
    
    ''' <summary>
    ''' Value-typed fields start at their defaults: False, 0, or the enum's zero value. DataMember
    ''' leaves EmitDefaultValue on, so these defaults are serialized even when no caller set them.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private GegevensRvOField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private GeslachtField As KalfGeslacht
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private GeslachtOkField As StatusOk
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private GezondField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private HaarkleurField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private HaarkleurOkField As StatusOk
    
    ''' <summary>
    ''' This is the only nullable member. Left unset it stays Nothing, unlike the Boolean and
    ''' Integer fields, which cannot express absence.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private LaadDatumTijdField? As Date
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private LaadlocatieUBNField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private LandcodeField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private LevensdagenField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private LevensnummerField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MeerDan36KgField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MutatieDagenRvOField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private OpmerkingenKalfField As String
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property GegevensRvO() As Boolean
        Get
            Return Me.GegevensRvOField
        End Get
        Set
            ' Boolean Equals compares values, so setting True twice raises PropertyChanged only
            ' the first time.
            If (Me.GegevensRvOField.Equals(value) <> true) Then
                Me.GegevensRvOField = value
                Me.RaisePropertyChanged("GegevensRvO")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Geslacht() As KalfGeslacht
        Get
            Return Me.GeslachtField
        End Get
        Set
            ' Enum Equals compares the underlying value, so reassigning the current KalfGeslacht
            ' member is skipped.
            If (Me.GeslachtField.Equals(value) <> true) Then
                Me.GeslachtField = value
                Me.RaisePropertyChanged("Geslacht")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property GeslachtOk() As StatusOk
        Get
            Return Me.GeslachtOkField
        End Get
        Set
            If (Me.GeslachtOkField.Equals(value) <> true) Then
                ' GeslachtOk and HaarkleurOk share the StatusOk type but are stored and notified
                ' separately; changing one never touches the other.
                Me.GeslachtOkField = value
                Me.RaisePropertyChanged("GeslachtOk")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Gezond() As Boolean
        Get
            Return Me.GezondField
        End Get
        Set
            If (Me.GezondField.Equals(value) <> true) Then
                Me.GezondField = value
                Me.RaisePropertyChanged("Gezond")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Haarkleur() As String
        Get
            Return Me.HaarkleurField
        End Get
        Set
            ' ReferenceEquals skips only the identical instance or Nothing over Nothing; an equal
            ' string built separately still overwrites the field and notifies.
            If (Object.ReferenceEquals(Me.HaarkleurField, value) <> true) Then
                Me.HaarkleurField = value
                Me.RaisePropertyChanged("Haarkleur")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HaarkleurOk() As StatusOk
        Get
            Return Me.HaarkleurOkField
        End Get
        Set
            If (Me.HaarkleurOkField.Equals(value) <> true) Then
                Me.HaarkleurOkField = value
                Me.RaisePropertyChanged("HaarkleurOk")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property LaadDatumTijd() As Date?
        Get
            Return Me.LaadDatumTijdField
        End Get
        Set
            ' Nothing compared with Nothing counts as equal, so clearing an already empty
            ' LaadDatumTijd raises nothing, while the first Nothing after a set date does raise an
            ' event.
            If (Me.LaadDatumTijdField.Equals(value) <> true) Then
                Me.LaadDatumTijdField = value
                Me.RaisePropertyChanged("LaadDatumTijd")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property LaadlocatieUBN() As String
        Get
            Return Me.LaadlocatieUBNField
        End Get
        Set
            If (Object.ReferenceEquals(Me.LaadlocatieUBNField, value) <> true) Then
                Me.LaadlocatieUBNField = value
                Me.RaisePropertyChanged("LaadlocatieUBN")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Landcode() As String
        Get
            Return Me.LandcodeField
        End Get
        Set
            If (Object.ReferenceEquals(Me.LandcodeField, value) <> true) Then
                Me.LandcodeField = value
                Me.RaisePropertyChanged("Landcode")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Levensdagen() As Integer
        Get
            Return Me.LevensdagenField
        End Get
        Set
            ' No range is enforced here; a negative count or any other Integer is stored and sent
            ' exactly as given.
            If (Me.LevensdagenField.Equals(value) <> true) Then
                Me.LevensdagenField = value
                Me.RaisePropertyChanged("Levensdagen")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Levensnummer() As String
        Get
            Return Me.LevensnummerField
        End Get
        Set
            ' Landcode and Levensnummer are set independently, with no check that they belong
            ' together; each change notifies under its own name.
            If (Object.ReferenceEquals(Me.LevensnummerField, value) <> true) Then
                Me.LevensnummerField = value
                Me.RaisePropertyChanged("Levensnummer")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MeerDan36Kg() As Boolean
        Get
            Return Me.MeerDan36KgField
        End Get
        Set
            ' MeerDan36Kg is a plain flag that the caller sets directly; this class derives it
            ' from no other field.
            If (Me.MeerDan36KgField.Equals(value) <> true) Then
                Me.MeerDan36KgField = value
                Me.RaisePropertyChanged("MeerDan36Kg")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MutatieDagenRvO() As Integer
        Get
            Return Me.MutatieDagenRvOField
        End Get
        Set
            ' Integer Equals compares values: moving from 0 to 5 fires one event, and setting 5
            ' again fires none.
            If (Me.MutatieDagenRvOField.Equals(value) <> true) Then
                Me.MutatieDagenRvOField = value
                Me.RaisePropertyChanged("MutatieDagenRvO")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OpmerkingenKalf() As String
        Get
            Return Me.OpmerkingenKalfField
        End Get
        Set
            ' Free text is passed through untouched; no trimming or length check is applied before
            ' serialization.
            If (Object.ReferenceEquals(Me.OpmerkingenKalfField, value) <> true) Then
                Me.OpmerkingenKalfField = value
                Me.RaisePropertyChanged("OpmerkingenKalf")
            End If
        End Set
    End Property
End Class
End Namespace
