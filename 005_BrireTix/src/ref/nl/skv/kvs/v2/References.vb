' Declares six request base classes. Each is tied by KnownTypeAttribute to one derived request
' type, so the data contract serializer accepts that subtype wherever the base is declared. Every
' base carries the same parts: an ExtensionData slot that keeps elements the serializer did not
' recognise, so they survive a read-then-write round trip, and a PropertyChanged event that
' derived setters fire through the protected RaisePropertyChanged. None of the bases declares data
' members of its own. The derived request classes add the fields and call RaisePropertyChanged
' after each effective change.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.skv.kvs.v2
''' <summary>
''' Base for VerwijderenRitRequest. The contract name and namespace come from the DataContract
''' attribute, so renaming the VB class alone does not change the serialized name.
''' </summary>
<Serializable>
<Diagnostics.DebuggerStepThrough>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfVerwijderenRitResponse_PrsUAVrr", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General")>
<System.Runtime.Serialization.KnownTypeAttribute(GetType(VerwijderenRitRequest))>
Public Class BaseRequestOfVerwijderenRitResponse_PrsUAVrr
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' This field is excluded from formatter-based serialization of the Serializable type. Unknown
    ''' contract elements are therefore kept only through data contract serialization, not through
    ''' binary copies.
    ''' </summary>
    <System.NonSerializedAttribute()>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    ''' <summary>
    ''' Raised by RaisePropertyChanged with this instance as sender. Handlers run synchronously on
    ''' the thread that ran the setter.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The serializer fills this while reading and writes its contents back when writing. Unlike
    ''' the derived data members, its setter raises no PropertyChanged.
    ''' </summary>
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = Value
        End Set
    End Property

    ''' <summary>
    ''' Protected, so only derived request classes can raise the event. RaiseEvent with no
    ''' subscribers does nothing, so callers need no null check. The name passed must match the
    ''' property name exactly for bindings to react.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same shape as the base above, but tied to OphalenRitKlaarRequest. Its ExtensionData and event
''' belong to each instance and are not shared across request types.
''' </summary>
<Serializable>
<Diagnostics.DebuggerStepThrough>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfOphalenRitKlaarResponse_PrsUAVrr", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General")>
<System.Runtime.Serialization.KnownTypeAttribute(GetType(OphalenRitKlaarRequest))>
Public Class BaseRequestOfOphalenRitKlaarResponse_PrsUAVrr
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Like every extensionDataField in this file, this is skipped by formatter-based
    ''' serialization.
    ''' </summary>
    <System.NonSerializedAttribute()>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = Value
        End Set
    End Property

    ''' <summary>
    ''' OphalenRitKlaarRequest setters call this only after storing the changed value, so handlers
    ''' read the new value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Base tied to RegistrerenKalfRequest, whose setters route all fourteen of its change
''' notifications through RaisePropertyChanged below.
''' </summary>
<Serializable>
<Diagnostics.DebuggerStepThrough>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfRegistrerenKalfResponse_PrsUAVrr", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General")>
<System.Runtime.Serialization.KnownTypeAttribute(GetType(RegistrerenKalfRequest))>
Public Class BaseRequestOfRegistrerenKalfResponse_PrsUAVrr
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = Value
        End Set
    End Property

    ''' <summary>
    ''' A new PropertyChangedEventArgs is created on each call, even when no handler is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Base tied to VerwijderenKalfRequest. Only the contract name and the known type differ from the
''' other bases.
''' </summary>
<Serializable>
<Diagnostics.DebuggerStepThrough>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfVerwijderenKalfResponse_PrsUAVrr", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General")>
<System.Runtime.Serialization.KnownTypeAttribute(GetType(VerwijderenKalfRequest))>
Public Class BaseRequestOfVerwijderenKalfResponse_PrsUAVrr
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = Value
        End Set
    End Property

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Base tied to LossenRittenMetLoscodeRequest, the only request here with an array member.
''' </summary>
<Serializable>
<Diagnostics.DebuggerStepThrough>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfLossenRittenMetLoscodeResponse_PrsUAVrr", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General")>
<System.Runtime.Serialization.KnownTypeAttribute(GetType(LossenRittenMetLoscodeRequest))>
Public Class BaseRequestOfLossenRittenMetLoscodeResponse_PrsUAVrr
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = Value
        End Set
    End Property

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Base tied to OpvragenTeLossenRittenRequest through KnownTypeAttribute. It uses the same contract
''' namespace as the other bases.
''' </summary>
<Serializable>
<Diagnostics.DebuggerStepThrough>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
<System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfOpvragenTeLossenRittenResponse_PrsUAVrr", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General")>
<System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenTeLossenRittenRequest))>
Public Class BaseRequestOfOpvragenTeLossenRittenResponse_PrsUAVrr
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = Value
        End Set
    End Property

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
