' Defines the wire contract for a request that asks for one trip by its Guid. OpvragenRitRequest
' adds the RitId member to a base class that holds unknown XML in ExtensionData and raises
' PropertyChanged through a protected helper. The RitId setter calls that helper only when the
' value actually changes.
Namespace ref.nl.skv.kvs.v2
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(), System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfOpvragenRitResponse_PrsUAVrr", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General"), System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenRitRequest))>
Public Class BaseRequestOfOpvragenRitResponse_PrsUAVrr
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' This field is excluded from [Serializable] formatters. DataContractSerializer reaches it
    ''' only through the ExtensionData property.
    ''' </summary>
    <System.NonSerializedAttribute()>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Property ExtensionData As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<summary>
'''Request voor het ophalen van één specifieke Rit die in een bestand is ingeleverd
'''</summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(), System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Request")>
Public Class OpvragenRitRequest
    Inherits BrireTix.ref.nl.skv.kvs.v2.BaseRequestOfOpvragenRitResponse_PrsUAVrr

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private RitIdField As System.Guid

    ''' <summary>
    ''' If the caller never sets this property, Guid.Empty is sent, because default values are
    ''' emitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property RitId As System.Guid
        Get
            Return Me.RitIdField
        End Get
        Set
            ' Guid equality is by value. For example, assigning Guid.Empty to a new request leaves
            ' the field unchanged and raises no event.
            If (Me.RitIdField.Equals(value) <> True) Then
                Me.RitIdField = value
                Me.RaisePropertyChanged("RitId")
            End If
        End Set
    End Property
End Class
End Namespace
