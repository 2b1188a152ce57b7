' Defines the wire contract for the request that marks one trip as finished, serialized by
' DataContractSerializer. The base class holds the extension data and the PropertyChanged
' plumbing. The derived OntvangenRitKlaarRequest adds only the trip Guid and raises the change
' event through the base's protected helper.
Namespace ref.nl.skv.kvs.v2
''' <summary>
''' Without this KnownType, a derived OntvangenRitKlaarRequest sent where the base type is declared
''' would be rejected during deserialization.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(), System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfOntvangenRitKlaarResponse_PrsUAVrr", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General"), System.Runtime.Serialization.KnownTypeAttribute(GetType(OntvangenRitKlaarRequest))>
Public Class BaseRequestOfOntvangenRitKlaarResponse_PrsUAVrr
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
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

    ''' <summary>
    ''' This is the only way derived request classes can raise PropertyChanged, because a VB event
    ''' can be raised only by the class that declares it.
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
    System.Diagnostics.DebuggerStepThroughAttribute(), System.Runtime.Serialization.DataContractAttribute(Name:="OntvangenRitKlaarRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Request")>
Public Class OntvangenRitKlaarRequest
    Inherits BrireTix.ref.nl.skv.kvs.v2.BaseRequestOfOntvangenRitKlaarResponse_PrsUAVrr

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private RitIdField As System.Guid

    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property RitId As System.Guid
        Get
            Return Me.RitIdField
        End Get
        Set
            ' A value comparison is used, so re-assigning the same Guid is silent. An unset id is
            ' Guid.Empty and is still serialized.
            If (Me.RitIdField.Equals(value) <> True) Then
                Me.RitIdField = value
                Me.RaisePropertyChanged("RitId")
            End If
        End Set
    End Property
End Class
End Namespace
