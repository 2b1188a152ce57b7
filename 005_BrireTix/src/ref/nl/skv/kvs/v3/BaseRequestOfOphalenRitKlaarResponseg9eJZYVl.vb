' Forms the serializable base of the OphalenRitKlaarRequest type. It keeps any message data the
' DataContractSerializer could not map to a member, and it supplies the change notification that
' the derived request's setters call. The KnownType attribute lets the serializer accept an
' OphalenRitKlaarRequest wherever this base type is declared. Each derived setter stores a new
' value first and only then calls RaisePropertyChanged.
Imports System.Runtime.Serialization
Imports System.ComponentModel

Namespace ref.nl.skv.kvs.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfOphalenRitKlaarResponseg9eJZYVl", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.General"),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(OphalenRitKlaarRequest))>  _
Partial Public Class BaseRequestOfOphalenRitKlaarResponseg9eJZYVl
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' NonSerialized keeps this field out of Serializable-formatter output; the
    ''' DataContractSerializer reads and fills it through ExtensionData instead.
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
        ' RaiseEvent does nothing when no handler is attached, so setters can call this before
        ' anyone subscribes.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
