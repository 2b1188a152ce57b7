' Provides the serializable base for RegistrerenKalfRequest. It carries extension data across a
' read-modify-write round trip and exposes the PropertyChanged event that every setter of the
' derived request goes through. KnownType registers RegistrerenKalfRequest, so the
' DataContractSerializer can read or write it where this base is declared. The base itself adds no
' data member.
Imports System.Runtime.Serialization
Imports System.ComponentModel

Namespace ref.nl.skv.kvs.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfRegistrerenKalfResponseg9eJZYVl", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.General"),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(RegistrerenKalfRequest))>  _
Partial Public Class BaseRequestOfRegistrerenKalfResponseg9eJZYVl
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Marked NonSerialized so that the Serializable formatters skip it; the DataContractSerializer
    ''' alone populates it through the ExtensionData property.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    <System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    'Event, that is called when properties are changed
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    'Raise the PropertyChanged event
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' When no handler is attached, RaiseEvent is a no-op, so a setter firing before binding
        ' does not throw.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
