' Defines data contracts for three parameterless queries, each split into a base class and a
' request class. The base class carries extension data and PropertyChanged support. The request
' class adds no data members, so on the wire it consists only of its contract name and whatever is
' kept in ExtensionData. The Imports allow the shorter interface and type names used below.
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace ref.nl.skv.kvs.v2

''' <summary>
''' KnownType ties this base to OpvragenBeschikbareRittenRequest, so the serializer can resolve the
''' derived type when the base type is declared.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(), System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfOpvragenBeschikbareRittenResponse_PrsUAVrr", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General"), System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenBeschikbareRittenRequest))>
Public Class BaseRequestOfOpvragenBeschikbareRittenResponse_PrsUAVrr
    Implements IExtensibleDataObject, INotifyPropertyChanged
    ''' <summary>
    ''' Unknown elements received in a response-side round trip end up here. These elements are
    ''' excluded from [Serializable] formatting but kept by DataContractSerializer.
    ''' </summary>
    <System.NonSerializedAttribute()>
    Private extensionDataField As ExtensionDataObject

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Property ExtensionData As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property

    ''' <summary>
    ''' None of the request classes in this file has properties, so nothing here calls this helper.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This request has no members, so it is serialized as an empty element named by its contract in
''' the V2.Request namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(), System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenBeschikbareRittenRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Request")>
Public Class OpvragenBeschikbareRittenRequest
    Inherits BrireTix.ref.nl.skv.kvs.v2.BaseRequestOfOpvragenBeschikbareRittenResponse_PrsUAVrr
End Class

''' <summary>
''' VB resolves types regardless of declaration order, so this class can inherit from a base that is
''' declared further down the file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(), System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenAfkeurGewichtsklasseRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Request")>
Public Class OpvragenAfkeurGewichtsklasseRequest
    Inherits BrireTix.ref.nl.skv.kvs.v2.BaseRequestOfOpvragenAfkeurGewichtsklasseResponse_PrsUAVrr
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(), System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfOpvragenAfkeurGewichtsklasseResponse_PrsUAVrr", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General"), System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenAfkeurGewichtsklasseRequest))>
Public Class BaseRequestOfOpvragenAfkeurGewichtsklasseResponse_PrsUAVrr
    Implements IExtensibleDataObject, INotifyPropertyChanged
    <System.NonSerializedAttribute()>
    Private extensionDataField As ExtensionDataObject

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Property ExtensionData As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Like the other requests here, this one carries no data members, and only its contract name and
''' namespace identify it on the wire.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(), System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenTeLossenRittenRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Request")>
Public Class OpvragenTeLossenRittenRequest
    Inherits BrireTix.ref.nl.skv.kvs.v2.BaseRequestOfOpvragenTeLossenRittenResponse_PrsUAVrr
End Class

End Namespace
