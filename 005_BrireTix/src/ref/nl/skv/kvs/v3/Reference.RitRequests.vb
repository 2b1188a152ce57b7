' Defines the data contracts for a set of web service request messages. Each message is split into
' a small base class and a concrete request class that inherits from it. Each base class holds
' only the extension-data slot and the change-notification members, and names its derived request
' through KnownType so that the DataContractSerializer accepts the derived instance wherever the
' base contract is declared. The concrete classes add the message fields as DataMember properties,
' and their setters raise PropertyChanged through the base's protected RaisePropertyChanged only
' when the stored value changes. OntvangenRitRequest also carries an array of
' OntvangenRitRequestKalf items, which are standalone contracts with their own extension data and
' events.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace ref.nl.skv.kvs.v3
    
    ''' <summary>
    ''' The KnownType entry lets the serializer read or write a LossenRittenMetLoscodeRequest
    ''' wherever this base contract is the declared type. The base contract sits in the General
    ''' namespace and the derived one in the V3 Request namespace, so both Name and Namespace values
    ''' must match the service's contracts exactly for messages to bind.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfLossenRittenMetLoscodeResponseg9eJZYVl", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.General"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(LossenRittenMetLoscodeRequest))>  _
    Public Class BaseRequestOfLossenRittenMetLoscodeResponseg9eJZYVl
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps extension data out of runtime (Serializable) serialization. The data
        ''' contract serializer handles it instead, through the ExtensionData property below.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds any received XML elements that match no member, so that they are written back out
        ''' when this object is serialized again. Browsable(false) hides the property from property
        ''' grids, and its setter stores the value without raising PropertyChanged.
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
        ''' Raised by the property setters of derived requests after a value actually changes. When
        ''' there are no subscribers, RaiseEvent does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Visual Basic allows RaiseEvent only inside the class that declares the event, so derived
        ''' requests such as LossenRittenMetLoscodeRequest call this protected helper to notify
        ''' listeners. The name passed must match the property name exactly, because listeners
        ''' compare it as a string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is this instance, and a new PropertyChangedEventArgs is created on every
            ' call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<summary>
    '''Request for LossenRittenMetLoscode
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LossenRittenMetLoscodeRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Requ"& _ 
        "est"),  _
     System.SerializableAttribute()>  _
    Public Class LossenRittenMetLoscodeRequest
        Inherits BaseRequestOfLossenRittenMetLoscodeResponseg9eJZYVl
        
        ''' <summary>
        ''' OptionalField lets runtime deserialization of an older stream that lacks this field
        ''' succeed, leaving the field as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LoscodeField As String
        
        ''' <summary>
        ''' These RitId values are strings held in an array. OpvragenRitRequest and
        ''' OntvangenRitRequest instead use a single Guid.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As String()
        
        ''' <summary>
        ''' DataMember sets no explicit Name, so the element is serialized as Loscode. Renaming the
        ''' property therefore changes the wire name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Loscode() As String
            Get
                Return Me.LoscodeField
            End Get
            Set
                ' This is a reference comparison. Assigning a different String instance with the
                ' same text still counts as a change and raises the event, while assigning the
                ' same instance, or Nothing over Nothing, does not.
                If (Object.ReferenceEquals(Me.LoscodeField, value) <> true) Then
                    Me.LoscodeField = value
                    Me.RaisePropertyChanged("Loscode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RitId() As String()
            Get
                Return Me.RitIdField
            End Get
            Set
                ' Only replacing the array reference raises PropertyChanged. Changing elements of
                ' the current array in place goes unnoticed, so callers that rely on notification
                ' must assign a new array.
                If (Object.ReferenceEquals(Me.RitIdField, value) <> true) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This base has the same shape as the others and is paired through KnownType with
    ''' OpvragenTeLossenRittenRequest. That request declares no members of its own, so on the wire
    ''' it carries only what ExtensionData holds.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfOpvragenTeLossenRittenResponseg9eJZYVl", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.General"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenTeLossenRittenRequest))>  _
    Public Class BaseRequestOfOpvragenTeLossenRittenResponseg9eJZYVl
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<summary>
    '''Request for OpvragenTeLossenRitten
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenTeLossenRittenRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Requ"& _ 
        "est"),  _
     System.SerializableAttribute()>  _
    Public Class OpvragenTeLossenRittenRequest
        Inherits BaseRequestOfOpvragenTeLossenRittenResponseg9eJZYVl
    End Class
    
    ''' <summary>
    ''' This base is paired with OpvragenBeschikbareRittenRequest, which also declares no fields. An
    ''' instance with no extension data therefore serializes with no child elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfOpvragenBeschikbareRittenResponseg9eJZYVl", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.General"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenBeschikbareRittenRequest))>  _
    Public Class BaseRequestOfOpvragenBeschikbareRittenResponseg9eJZYVl
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<summary>
    '''Request for OpvragenBeschikbareRitten
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenBeschikbareRittenRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Requ"& _ 
        "est"),  _
     System.SerializableAttribute()>  _
    Public Class OpvragenBeschikbareRittenRequest
        Inherits BaseRequestOfOpvragenBeschikbareRittenResponseg9eJZYVl
    End Class
    
    ''' <summary>
    ''' This base is paired with OpvragenRitRequest. The KnownType link is what allows that derived
    ''' type to appear where this base contract is expected.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfOpvragenRitResponseg9eJZYVl", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.General"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OpvragenRitRequest))>  _
    Public Class BaseRequestOfOpvragenRitResponseg9eJZYVl
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<summary>
    '''Request for OpvragenRit
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Requ"& _ 
        "est"),  _
     System.SerializableAttribute()>  _
    Public Class OpvragenRitRequest
        Inherits BaseRequestOfOpvragenRitResponseg9eJZYVl
        
        ''' <summary>
        ''' Guid is a value type, so an unset RitId is sent with its default value rather than
        ''' omitted. DataMember emits default values unless configured otherwise.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RitId() As System.Guid
            Get
                Return Me.RitIdField
            End Get
            Set
                ' Guid.Equals compares by value, so assigning an equal Guid obtained from
                ' elsewhere raises no event.
                If (Me.RitIdField.Equals(value) <> true) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This base is paired through KnownType with OntvangenRitRequest, the only request in this set
    ''' that nests a collection of item contracts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfOntvangenRitResponseg9eJZYVl", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.General"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OntvangenRitRequest))>  _
    Public Class BaseRequestOfOntvangenRitResponseg9eJZYVl
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<summary>
    '''Request for OntvangenRit
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OntvangenRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Requ"& _ 
        "est"),  _
     System.SerializableAttribute()>  _
    Public Class OntvangenRitRequest
        Inherits BaseRequestOfOntvangenRitResponseg9eJZYVl
        
        ''' <summary>
        ''' Each array element is a complete OntvangenRitRequestKalf contract, serialized with its
        ''' own ExtensionData.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KalverenField() As OntvangenRitRequestKalf
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid
        
        ''' <summary>
        ''' With no Order set, the serializer writes members alphabetically by name, so Kalveren
        ''' precedes RitId in the serialized request.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Kalveren() As OntvangenRitRequestKalf()
            Get
                Return Me.KalverenField
            End Get
            Set
                ' As with the other array properties, only assigning a different array raises
                ' PropertyChanged. Editing or replacing items inside the current array does not.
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
                ' Here the Guid is compared by value, unlike the reference check on Kalveren
                ' above. The two properties therefore react differently when given an equal but
                ' distinct value.
                If (Me.RitIdField.Equals(value) <> true) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire name is OntvangenRitRequest.Kalf in the unversioned Request namespace, not the V3
    ''' namespace used by the request classes. The class name can differ because serialization reads
    ''' only the attribute values. This class has no base class or KnownType pairing and declares
    ''' its own extension-data and notification members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OntvangenRitRequest.Kalf", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Request"& _ 
        ""),  _
     System.SerializableAttribute()>  _
    Public Class OntvangenRitRequestKalf
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept out of runtime serialization in the same way as in the base request classes. The
        ''' data contract serializer handles it instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' This class treats both Afkeur code strings as opaque text and performs no validation or
        ''' format check on them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AfkeurGewichtklasseCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AfkeurGezondheidCodeField As String
        
        ''' <summary>
        ''' Boolean fields default to False, and their DataMember attributes leave EmitDefaultValue
        ''' on. As a result, an unset flag is sent as false, and the receiver cannot tell it apart
        ''' from an explicit false.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GeslachtOkField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GezondField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HaarkleurOkField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LandcodeField As String
        
        ''' <summary>
        ''' The Integer default of 0 is also always serialized. No range check applies, so negative
        ''' values pass through unchanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LevensdagenField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LevensnummerField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MeerDan36KgField As Boolean
        
        ''' <summary>
        ''' Nullable so that the moment can be absent. Nothing is serialized as a nil element,
        ''' unlike the Boolean and Integer fields, which always carry a value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OntvangstDatumTijdField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Lets unknown elements inside each item survive a read-then-write cycle, independently of
        ''' the enclosing request's own ExtensionData.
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
        Public Property AfkeurGewichtklasseCode() As String
            Get
                Return Me.AfkeurGewichtklasseCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AfkeurGewichtklasseCodeField, value) <> true) Then
                    Me.AfkeurGewichtklasseCodeField = value
                    Me.RaisePropertyChanged("AfkeurGewichtklasseCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AfkeurGezondheidCode() As String
            Get
                Return Me.AfkeurGezondheidCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AfkeurGezondheidCodeField, value) <> true) Then
                    Me.AfkeurGezondheidCodeField = value
                    Me.RaisePropertyChanged("AfkeurGezondheidCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GeslachtOk() As Boolean
            Get
                Return Me.GeslachtOkField
            End Get
            Set
                ' Boolean.Equals compares by value, so assigning the current value again raises no
                ' event. Gezond, HaarkleurOk and MeerDan36Kg follow the same pattern.
                If (Me.GeslachtOkField.Equals(value) <> true) Then
                    Me.GeslachtOkField = value
                    Me.RaisePropertyChanged("GeslachtOk")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Gezond() As Boolean
            Get
                Return Me.GezondField
            End Get
            Set
                If (Me.GezondField.Equals(value) <> true) Then
                    Me.GezondField = value
                    Me.RaisePropertyChanged("Gezond")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HaarkleurOk() As Boolean
            Get
                Return Me.HaarkleurOkField
            End Get
            Set
                If (Me.HaarkleurOkField.Equals(value) <> true) Then
                    Me.HaarkleurOkField = value
                    Me.RaisePropertyChanged("HaarkleurOk")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Landcode() As String
            Get
                Return Me.LandcodeField
            End Get
            Set
                ' Landcode, Levensnummer and the two Afkeur codes use the reference check. An
                ' equal string built separately therefore still triggers PropertyChanged.
                If (Object.ReferenceEquals(Me.LandcodeField, value) <> true) Then
                    Me.LandcodeField = value
                    Me.RaisePropertyChanged("Landcode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Levensdagen() As Integer
            Get
                Return Me.LevensdagenField
            End Get
            Set
                ' Example: with Levensdagen at 0, setting 0 raises nothing, while setting 14
                ' stores 14 and raises PropertyChanged with the name Levensdagen.
                If (Me.LevensdagenField.Equals(value) <> true) Then
                    Me.LevensdagenField = value
                    Me.RaisePropertyChanged("Levensdagen")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Levensnummer() As String
            Get
                Return Me.LevensnummerField
            End Get
            Set
                ' The value is stored as given. Leading zeros or spacing are not normalized, and
                ' an empty string is kept as distinct from Nothing.
                If (Object.ReferenceEquals(Me.LevensnummerField, value) <> true) Then
                    Me.LevensnummerField = value
                    Me.RaisePropertyChanged("Levensnummer")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MeerDan36Kg() As Boolean
            Get
                Return Me.MeerDan36KgField
            End Get
            Set
                If (Me.MeerDan36KgField.Equals(value) <> true) Then
                    Me.MeerDan36KgField = value
                    Me.RaisePropertyChanged("MeerDan36Kg")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OntvangstDatumTijd() As System.Nullable(Of Date)
            Get
                Return Me.OntvangstDatumTijdField
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal and otherwise compares the
                ' dates by ticks only. Clearing an empty value raises nothing, and neither does
                ' setting a date whose ticks match but whose Kind differs. Changing Nothing to a
                ' date does raise the event.
                If (Me.OntvangstDatumTijdField.Equals(value) <> true) Then
                    Me.OntvangstDatumTijdField = value
                    Me.RaisePropertyChanged("OntvangstDatumTijd")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This event is separate from the enclosing request's event. Subscribers on an
        ''' OntvangenRitRequest are not told when an item inside Kalveren changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Unlike the base request classes, this helper belongs to a class with no derived types,
        ''' so only the setters above call it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This base is paired through KnownType with OntvangenRitKlaarRequest. It has the same
    ''' extension-data and notification members as the other base classes and no message fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfOntvangenRitKlaarResponseg9eJZYVl", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.General"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(OntvangenRitKlaarRequest))>  _
    Public Class BaseRequestOfOntvangenRitKlaarResponseg9eJZYVl
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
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
        ''' Any property setter in a derived request must go through this helper to raise
        ''' PropertyChanged, for the same Visual Basic reason as in the other base classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
