' Declares data contracts for an authentication request and for a shared response shape.
' AuthenticatieRequest adds four credential strings to a base class that supplies ExtensionData
' round-tripping and change notification. BaseResponse supplies a message count, a Melding array
' and a SuccesType status, and AanmakenRitResponse and OpvragenActiveRitResponse each add a Guid
' and a Long on top. Every setter raises PropertyChanged only when the stored value changes:
' strings and arrays are compared by reference, value types by Equals. BaseResponse lists its
' subclasses as known types, so the serializer can return any of them where a BaseResponse is
' declared.
Option Strict On
Option Explicit On

Namespace ref.nl.skv.kvs.v3
    
    ''' <summary>
    ''' Base of AuthenticatieRequest. Its namespace ends in .General with no version, unlike the
    ''' derived type's .V3.Request. The literal split with &amp; _ joins into a single string, which
    ''' must match the service exactly.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfAuthenticatieResponseg9eJZYVl", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Genera"& _ 
        "l"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AuthenticatieRequest))>  _
    Public Class BaseRequestOfAuthenticatieResponseg9eJZYVl
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept out of formatter serialization because the class is also Serializable; the data
        ''' contract serializer uses ExtensionData instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected hook that the four credential setters call after storing a new value; it does
        ''' nothing when no one is listening.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The credentials are held as plain strings and written in member order.
    ''' ManagementPakketUsername has no Order, so it comes first, followed by Order 1, 2 and 3.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AuthenticatieRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Reques"& _ 
        "t")>  _
    Public Class AuthenticatieRequest
        Inherits BaseRequestOfAuthenticatieResponseg9eJZYVl
        
        ''' <summary>
        ''' OptionalField lets the Serializable formatter read an older stream that lacks this
        ''' field, leaving it Nothing instead of throwing; the same holds for the three fields
        ''' below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ManagementPakketUsernameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ManagementPakketPasswordField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GebruikerUsernameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GebruikerPasswordField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ManagementPakketUsername() As String
            Get
                Return Me.ManagementPakketUsernameField
            End Get
            Set
                ' ReferenceEquals treats an equal string held in another instance as a change. For
                ' example, assigning String.Copy("x") after "x" raises PropertyChanged a second
                ' time.
                If (Object.ReferenceEquals(Me.ManagementPakketUsernameField, value) <> true) Then
                    Me.ManagementPakketUsernameField = value
                    Me.RaisePropertyChanged("ManagementPakketUsername")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places this element after the unordered member. Changing any Order value moves
        ''' the element within the serialized XML.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property ManagementPakketPassword() As String
            Get
                Return Me.ManagementPakketPasswordField
            End Get
            Set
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
                If (Object.ReferenceEquals(Me.GebruikerUsernameField, value) <> true) Then
                    Me.GebruikerUsernameField = value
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
                ' Setting Nothing when the field is already Nothing raises no event, because
                ' ReferenceEquals(Nothing, Nothing) is True.
                If (Object.ReferenceEquals(Me.GebruikerPasswordField, value) <> true) Then
                    Me.GebruikerPasswordField = value
                    Me.RaisePropertyChanged("GebruikerPassword")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Common base for the listed responses. Each KnownType entry lets the serializer accept that
    ''' subclass where BaseResponse is the declared type, so a new response type must be added to
    ''' this list too.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.General"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AanmakenRitResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenActiveRitResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(VerwijderenRitResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OphalenRitKlaarResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(RegistrerenKalfResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(VerwijderenKalfResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(LossenRittenMetLoscodeResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenTeLossenRittenResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenBeschikbareRittenResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenRitResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OntvangenRitResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OntvangenRitKlaarResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenAfkeurGewichtsklasseResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenAfkeurGezondheidResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AanmakenDummyRitResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AuthenticatieResponse))>  _
    Public Class BaseResponse
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Stays 0 when the response omits the element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AantalMeldingenField As Integer
        
        ''' <summary>
        ''' Held independently of AantalMeldingen. Nothing in this class sets one from the other, so
        ''' callers cannot assume the count equals Meldingen.Length. The array may also be Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MeldingenField() As Melding
        
        ''' <summary>
        ''' Starts as G, the enum's zero value, until a value is read or set.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuccesIndicatorField As SuccesType
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No member of this class has an Order, so the serializer writes them alphabetically:
        ''' AantalMeldingen, Meldingen, SuccesIndicator. A subclass's members follow after these
        ''' three.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AantalMeldingen() As Integer
            Get
                Return Me.AantalMeldingenField
            End Get
            Set
                If (Me.AantalMeldingenField.Equals(value) <> true) Then
                    Me.AantalMeldingenField = value
                    Me.RaisePropertyChanged("AantalMeldingen")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Meldingen() As Melding()
            Get
                Return Me.MeldingenField
            End Get
            Set
                ' Only replacing the array raises PropertyChanged. Changing an element inside the
                ' current array raises nothing.
                If (Object.ReferenceEquals(Me.MeldingenField, value) <> true) Then
                    Me.MeldingenField = value
                    Me.RaisePropertyChanged("Meldingen")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SuccesIndicator() As SuccesType
            Get
                Return Me.SuccesIndicatorField
            End Get
            Set
                ' Equals on the enum compares the underlying Integer, so setting W when the field
                ' already holds W raises no event.
                If (Me.SuccesIndicatorField.Equals(value) <> true) Then
                    Me.SuccesIndicatorField = value
                    Me.RaisePropertyChanged("SuccesIndicator")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
        
        ''' <summary>
        ''' The contract name BaseResponse.SuccesType must match the service's. EnumMember without a
        ''' Value writes each member's own name, so the value 1 travels as W rather than 1.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
         System.Runtime.Serialization.DataContractAttribute(Name:="BaseResponse.SuccesType", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Gen"& _ 
            "eral")>  _
        Public Enum SuccesType As Integer
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            G = 0
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            W = 1
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            F = 2
        End Enum
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AanmakenRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>  _
    Public Class AanmakenRitResponse
        Inherits BaseResponse
        
        ''' <summary>
        ''' Holds Guid.Empty when the response leaves it out, and RitNummerField holds 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitNummerField As Long
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RitId() As System.Guid
            Get
                Return Me.RitIdField
            End Get
            Set
                If (Me.RitIdField.Equals(value) <> true) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RitNummer() As Long
            Get
                Return Me.RitNummerField
            End Get
            Set
                If (Me.RitNummerField.Equals(value) <> true) Then
                    Me.RitNummerField = value
                    Me.RaisePropertyChanged("RitNummer")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same members as AanmakenRitResponse but under a different contract name, so XML for one type
    ''' cannot be read as the other.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenActiveRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Respo"& _ 
        "nse")>  _
    Public Class OpvragenActiveRitResponse
        Inherits BaseResponse
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitNummerField As Long
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RitId() As System.Guid
            Get
                Return Me.RitIdField
            End Get
            Set
                If (Me.RitIdField.Equals(value) <> true) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RitNummer() As Long
            Get
                Return Me.RitNummerField
            End Get
            Set
                ' Value-type change test as in the other classes; writing the current number
                ' again, for example 42 over 42, raises nothing.
                If (Me.RitNummerField.Equals(value) <> true) Then
                    Me.RitNummerField = value
                    Me.RaisePropertyChanged("RitNummer")
                End If
            End Set
        End Property
    End Class
    
End Namespace
