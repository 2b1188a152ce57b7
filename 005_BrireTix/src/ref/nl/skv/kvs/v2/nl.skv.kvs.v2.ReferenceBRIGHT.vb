' Defines DataContractSerializer response types for a web service: a shared base with a message
' count, a message array and an outcome enum, plus derived responses that add members such as
' RitId, RitNummer, Kalveren, Landcode and Levensnummer. The base lists each derived response as a
' known type, so a reply declared as the base can be materialised as the concrete subclass. Each
' data-member setter compares the new value with the stored one and, only on a change, raises
' PropertyChanged through the base's RaisePropertyChanged, so bound views refresh. Members the
' contract does not know are kept in ExtensionData, so they survive a read-and-write round trip.
Imports System.Runtime.Serialization

Namespace ref.nl.skv.kvs.v2
    
    ''' <summary>
    ''' Each KnownType entry names a subclass that may arrive where BaseResponse is declared; a
    ''' subclass left off this list makes the data contract serializer fail on that reply.
    ''' Serializable together with OptionalField on the fields also allows binary-style
    ''' serialization of the same objects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webser"& _
        "vice.DataContracts.V2.General"),  _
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
        
        ''' <summary>
        ''' NonSerialized excludes the extension data from Serializable-style serialization; only
        ''' the data contract serializer keeps it, through IExtensibleDataObject.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets Serializable-style deserialization accept a stream without this
        ''' field, leaving it at 0; the data contract serializer uses the DataMember on the property
        ''' instead.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AantalMeldingenField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MeldingenField() As Melding
        
        ''' <summary>
        ''' Holds G, the enum's zero member, whenever a reply does not set it, so G is also what an
        ''' absent indicator reads as.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuccesIndicatorField As BaseResponse.SuccesType
        
        ''' <summary>
        ''' The serializer fills this on read and writes it back on write; unlike the data members,
        ''' its setter raises no change notification.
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AantalMeldingen() As Integer
            Get
                Return Me.AantalMeldingenField
            End Get
            Set
                ' Integer Equals compares values: setting 3 on a fresh instance raises one event
                ' (0 to 3), and setting 3 again raises none.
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
                ' Arrays are compared by reference: passing back the same array after changing its
                ' elements raises nothing, while a new array with identical contents does raise
                ' the event.
                If (Object.ReferenceEquals(Me.MeldingenField, value) <> true) Then
                    Me.MeldingenField = value
                    Me.RaisePropertyChanged("Meldingen")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SuccesIndicator() As BaseResponse.SuccesType
            Get
                Return Me.SuccesIndicatorField
            End Get
            Set
                If (Me.SuccesIndicatorField.Equals(value) <> true) Then
                    Me.SuccesIndicatorField = value
                    Me.RaisePropertyChanged("SuccesIndicator")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so the derived responses raise the one shared event; PropertyChangedEvent is
        ''' the hidden backing delegate VB generates for the PropertyChanged event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the check and the call cannot leave Nothing to invoke.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the notification is simply skipped.
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
        
        ''' <summary>
        ''' Serialized by member name; each member carries EnumMember, so a number other than 0, 1
        ''' or 2 cast into this type cannot be written by the data contract serializer.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
         System.Runtime.Serialization.DataContractAttribute(Name:="BaseResponse.SuccesType", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kv"& _
            "s.Webservice.DataContracts.V2.General")>  _
        Public Enum SuccesType
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            G = 0
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            W = 1
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            F = 2
        End Enum
    End Class
    
    ''' <summary>
    ''' Inherits the message members and change notification from BaseResponse and adds two of its
    ''' own; its contract sits in the Response namespace, while the base uses the General one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AanmakenRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Web"& _
        "service.DataContracts.V2.Response")>  _
    Public Class AanmakenRitResponse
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
                ' Guid Equals compares values, so assigning Guid.Empty to a fresh instance, whose
                ' field already holds Guid.Empty, raises no event.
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
    ''' Carries the same two members as AanmakenRitResponse but under its own contract name, so the
    ''' serializer keeps the two replies apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenActiveRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Sk"& _
        "v.Kvs.Webservice.DataContracts.V2.Response")>  _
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
                If (Me.RitNummerField.Equals(value) <> true) Then
                    Me.RitNummerField = value
                    Me.RaisePropertyChanged("RitNummer")
                End If
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="VerwijderenRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kv"& _
        "s.Webservice.DataContracts.V2.Response")>  _
    Public Class VerwijderenRitResponse
        Inherits BaseResponse
        
        ''' <summary>
        ''' Compared by reference in the setter, like Meldingen, so an equal but new array still
        ''' counts as a change.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KalverenField() As VerwijderenRitResponseKalf
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Kalveren() As VerwijderenRitResponseKalf()
            Get
                Return Me.KalverenField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KalverenField, value) <> true) Then
                    Me.KalverenField = value
                    Me.RaisePropertyChanged("Kalveren")
                End If
            End Set
        End Property
        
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
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OphalenRitKlaarResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kv"& _
        "s.Webservice.DataContracts.V2.Response")>  _
    Public Class OphalenRitKlaarResponse
        Inherits BaseResponse
        
        ''' <summary>
        ''' Reads 0 both when the reply sends 0 and when it omits the member, since no Specified
        ''' flag exists here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AantalKalverenField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AantalKalveren() As Integer
            Get
                Return Me.AantalKalverenField
            End Get
            Set
                If (Me.AantalKalverenField.Equals(value) <> true) Then
                    Me.AantalKalverenField = value
                    Me.RaisePropertyChanged("AantalKalveren")
                End If
            End Set
        End Property
        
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
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RegistrerenKalfResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kv"& _
        "s.Webservice.DataContracts.V2.Response")>  _
    Public Class RegistrerenKalfResponse
        Inherits BaseResponse
        
        ''' <summary>
        ''' A Boolean defaults to False, so an omitted Geschikt reads the same as an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GeschiktField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LandcodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LevensnummerField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Geschikt() As Boolean
            Get
                Return Me.GeschiktField
            End Get
            Set
                If (Me.GeschiktField.Equals(value) <> true) Then
                    Me.GeschiktField = value
                    Me.RaisePropertyChanged("Geschikt")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Landcode() As String
            Get
                Return Me.LandcodeField
            End Get
            Set
                ' Strings are compared by reference, not content: a different String instance with
                ' the same characters still raises PropertyChanged, while assigning Nothing over
                ' Nothing does not.
                If (Object.ReferenceEquals(Me.LandcodeField, value) <> true) Then
                    Me.LandcodeField = value
                    Me.RaisePropertyChanged("Landcode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Levensnummer() As String
            Get
                Return Me.LevensnummerField
            End Get
            Set
                ' Follows the same reference comparison as Landcode, so a value rebuilt from the
                ' same text counts as a change.
                If (Object.ReferenceEquals(Me.LevensnummerField, value) <> true) Then
                    Me.LevensnummerField = value
                    Me.RaisePropertyChanged("Levensnummer")
                End If
            End Set
        End Property
    End Class
    
End Namespace
