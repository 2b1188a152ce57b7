Imports System.Runtime.Serialization

Namespace ref.nl.skv.kvs.v2
    
    ''' <summary>
    ''' The Name string must match the type name the service's schema declares, character for
    ''' character. This class has no data members of its own and only carries unknown elements
    ''' through ExtensionData.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfAuthenticatieResponse_PrsUAVrr", [Namespace]:="http://schemas.datacontract.or"& _
        "g/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AuthenticatieRequest))>  _
    Public Class BaseRequestOfAuthenticatieResponse_PrsUAVrr
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The attribute keeps this field out of serialization driven by the class's Serializable
        ''' attribute; data contract serialization fills it through IExtensibleDataObject with
        ''' elements the contract does not declare, and writes them back out on a round trip.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Hidden from property grids and designers. Unlike the derived class's data members,
        ''' setting this property raises no PropertyChanged.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only through RaisePropertyChanged, which the setters of derived classes call
        ''' after they store a new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the backing delegate Visual Basic generates for the event.
            ' Copying it to a local means a handler removed on another thread between the check
            ' and the call cannot leave the invocation holding Nothing.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, a property change is silently not reported.
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Serializes under a different namespace from its base, ending in Request instead of General.
    ''' The base lists this class as a known type, so a value typed as the base can still be written
    ''' and read as this class. It inherits the extension data and the change event.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AuthenticatieRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kv"& _
        "s.Webservice.DataContracts.V2.Request")>  _
    Public Class AuthenticatieRequest
        Inherits BaseRequestOfAuthenticatieResponse_PrsUAVrr
        
        ''' <summary>
        ''' These four values go out as plain strings inside the message body.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ManagementPakketUsernameField As String
        
        ''' <summary>
        ''' OptionalField lets a stream written without this field still be read through the
        ''' Serializable path, leaving the field Nothing. The same applies to the other three
        ''' fields.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ManagementPakketPasswordField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GebruikerUsernameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GebruikerPasswordField As String
        
        ''' <summary>
        ''' Without an Order this member sorts before every ordered member, so it is written first.
        ''' The resulting sequence is ManagementPakketUsername, ManagementPakketPassword,
        ''' GebruikerUsername, GebruikerPassword. Plain alphabetical order would put the Gebruiker
        ''' members first instead.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ManagementPakketUsername() As String
            Get
                Return Me.ManagementPakketUsernameField
            End Get
            Set
                ' ReferenceEquals compares identity, not text. If the field holds "a" and a
                ' different string instance that also reads "a" is assigned, the event still
                ' fires. Assigning the same instance, or Nothing over Nothing, stores nothing and
                ' raises nothing.
                If (Object.ReferenceEquals(Me.ManagementPakketUsernameField, value) <> true) Then
                    Me.ManagementPakketUsernameField = value
                    ' The value is stored before the event is raised, so handlers that read the
                    ' property see the new value. The name passed must match the property name
                    ' exactly for bindings to pick up the change.
                    Me.RaisePropertyChanged("ManagementPakketUsername")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The Order values fix the element sequence independent of property names. Changing or
        ''' removing them reorders the message the service reads.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property ManagementPakketPassword() As String
            Get
                Return Me.ManagementPakketPasswordField
            End Get
            Set
                ' The same identity-based change check applies here as in
                ' ManagementPakketUsername.
                If (Object.ReferenceEquals(Me.ManagementPakketPasswordField, value) <> true) Then
                    Me.ManagementPakketPasswordField = value
                    Me.RaisePropertyChanged("ManagementPakketPassword")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property GebruikerUsername() As String
            Get
                Return Me.GebruikerUsernameField
            End Get
            Set
                ' Same identity-based change test, so an equal but separate string still raises an
                ' event.
                If (Object.ReferenceEquals(Me.GebruikerUsernameField, value) <> true) Then
                    Me.GebruikerUsernameField = value
                    ' Data binding matches on this literal, so renaming the property without
                    ' changing the string silently breaks change notification.
                    Me.RaisePropertyChanged("GebruikerUsername")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property GebruikerPassword() As String
            Get
                Return Me.GebruikerPasswordField
            End Get
            Set
                ' Same identity check as the other three setters.
                If (Object.ReferenceEquals(Me.GebruikerPasswordField, value) <> true) Then
                    Me.GebruikerPasswordField = value
                    ' This is the last member in the serialized order, Order 3.
                    Me.RaisePropertyChanged("GebruikerPassword")
                End If
            End Set
        End Property
    End Class
    
End Namespace
