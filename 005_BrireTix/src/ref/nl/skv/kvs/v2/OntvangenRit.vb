' Defines the wire contracts for a request that carries a set of received calves for one trip. The
' XML wire format is produced by DataContractSerializer. OntvangenRitRequest holds a trip Guid and
' an array of OntvangenRitRequestKalf items, and each item describes one calf. Both the base class
' and the calf class keep unknown incoming XML in ExtensionData so that it can be written back
' out. Every property setter stores the new value and raises PropertyChanged only when the value
' differs from the stored one. The derived class raises the event through the base class's
' protected RaisePropertyChanged.
Namespace ref.nl.skv.kvs.v2
''' <summary>
''' KnownType lets the serializer accept an OntvangenRitRequest wherever this base type is declared.
''' The base contract sits in the V2.General namespace, while the request itself sits in V2.Request,
''' so renaming either namespace changes the XML on the wire.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(), System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfOntvangenRitResponse_PrsUAVrr", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General"), System.Runtime.Serialization.KnownTypeAttribute(GetType(OntvangenRitRequest))>
Public Class BaseRequestOfOntvangenRitResponse_PrsUAVrr
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' NonSerialized keeps the extension data out of [Serializable]-style formatters.
    ''' DataContractSerializer still fills and writes it through the ExtensionData property.
    ''' </summary>
    <System.NonSerializedAttribute()>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The serializer sets this property with elements it did not recognise and writes them back
    ''' out on serialization. Setting it raises no PropertyChanged event.
    ''' </summary>
    Public Property ExtensionData As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property

    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached. Handlers run synchronously on the
    ''' thread that called the setter.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<summary>
'''Ingeleverde rit ontvangen
'''</summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(), System.Runtime.Serialization.DataContractAttribute(Name:="OntvangenRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Request")>
Public Class OntvangenRitRequest
    Inherits BrireTix.ref.nl.skv.kvs.v2.BaseRequestOfOntvangenRitResponse_PrsUAVrr

    ''' <summary>
    ''' OptionalField only affects [Serializable] formatters: a stream that lacks this field
    ''' deserializes without error and leaves the field at its default.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private KalverenField() As OntvangenRitRequestKalf

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private RitIdField As System.Guid

    ''' <summary>
    ''' The array is emitted under the element name "Kalveren". EmitDefaultValue is not turned off,
    ''' so a Nothing array is still written.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Kalveren() As OntvangenRitRequestKalf()
        Get
            Return Me.KalverenField
        End Get
        Set
            ' The comparison uses the array reference, so changing elements inside the same array
            ' raises no event. Assigning a new array with identical contents does raise one.
            If (Object.ReferenceEquals(Me.KalverenField, value) <> True) Then
                Me.KalverenField = value
                Me.RaisePropertyChanged("Kalveren")
            End If
        End Set
    End Property

    ''' <summary>
    ''' An unset trip id stays Guid.Empty and is still serialized, because default values are
    ''' emitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property RitId As System.Guid
        Get
            Return Me.RitIdField
        End Get
        Set
            ' Guid.Equals compares by value, so assigning a Guid with the same value raises no
            ' event.
            If (Me.RitIdField.Equals(value) <> True) Then
                Me.RitIdField = value
                Me.RaisePropertyChanged("RitId")
            End If
        End Set
    End Property
End Class
End Namespace

Namespace ref.nl.skv.kvs.v2
''' <summary>
''' The wire name "OntvangenRitRequest.Kalf" differs from the CLR name. The namespace also lacks the
''' V2 segment that the request uses, and both must match the remote contract exactly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(), System.Runtime.Serialization.DataContractAttribute(Name:="OntvangenRitRequest.Kalf", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Request")>
Public Class OntvangenRitRequestKalf
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    <System.NonSerializedAttribute()>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private AfkeurGewichtklasseCodeField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private AfkeurGezondheidCodeField As String

    ''' <summary>
    ''' The three Boolean flags default to False. An unset flag is therefore serialized as false and
    ''' cannot be told apart from an explicit false.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private GeslachtOkField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private GezondField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private HaarkleurOkField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private LandcodeField As String

    ''' <summary>
    ''' An unset Levensdagen is 0 and is sent as 0.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private LevensdagenField As Integer

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private LevensnummerField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private MeerDan36KgField As Boolean

    ''' <summary>
    ''' A nullable Date allows the receipt time to be absent. When it is Nothing, it is written as a
    ''' nil element rather than being left out.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private OntvangstDatumTijdField? As Date

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Property ExtensionData As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property AfkeurGewichtklasseCode As String
        Get
            Return Me.AfkeurGewichtklasseCodeField
        End Get
        Set
            ' ReferenceEquals compares string instances, not their text. For example, if "NL" is
            ' stored and then a separately built string "NL" is assigned, the check sees different
            ' instances and raises an event even though the text is the same.
            If (Object.ReferenceEquals(Me.AfkeurGewichtklasseCodeField, value) <> True) Then
                Me.AfkeurGewichtklasseCodeField = value
                Me.RaisePropertyChanged("AfkeurGewichtklasseCode")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property AfkeurGezondheidCode As String
        Get
            Return Me.AfkeurGezondheidCodeField
        End Get
        Set
            If (Object.ReferenceEquals(Me.AfkeurGezondheidCodeField, value) <> True) Then
                Me.AfkeurGezondheidCodeField = value
                Me.RaisePropertyChanged("AfkeurGezondheidCode")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property GeslachtOk As Boolean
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
    Public Property Gezond As Boolean
        Get
            Return Me.GezondField
        End Get
        Set
            If (Me.GezondField.Equals(value) <> True) Then
                Me.GezondField = value
                Me.RaisePropertyChanged("Gezond")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property HaarkleurOk As Boolean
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
    Public Property Landcode As String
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
    Public Property Levensdagen As Integer
        Get
            Return Me.LevensdagenField
        End Get
        Set
            If (Me.LevensdagenField.Equals(value) <> True) Then
                Me.LevensdagenField = value
                Me.RaisePropertyChanged("Levensdagen")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Levensnummer As String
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
    Public Property MeerDan36Kg As Boolean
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
    Public Property OntvangstDatumTijd As Date?
        Get
            Return Me.OntvangstDatumTijdField
        End Get
        Set
            ' Nullable Equals treats two Nothing values as equal, so clearing an already empty
            ' time raises no event. Comparing a value with Nothing gives False, so the event is
            ' raised.
            If (Me.OntvangstDatumTijdField.Equals(value) <> True) Then
                Me.OntvangstDatumTijdField = value
                Me.RaisePropertyChanged("OntvangstDatumTijd")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This class does not inherit from the request base, so it keeps its own copy of the event
    ''' helper.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
