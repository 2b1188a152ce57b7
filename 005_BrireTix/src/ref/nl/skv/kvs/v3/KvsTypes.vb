Option Strict Off
Option Explicit On

' KVS v3 types the generated files use and lack (the v2 folder holds the same shapes for v2).
Namespace ref.nl.skv.kvs.v3

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="KalfGeslacht", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>  _
    Public Enum KalfGeslacht
        ''' <summary>
        ''' This is a separate CLR type from the v2 KalfGeslacht, although it has the same contract
        ''' name, namespace and members. Moving a value between the two needs a conversion, which
        ''' goes by number; 0, 1 and 2 name the same members in both.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Onbekend = 0
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        M = 1
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        V = 2
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StatusOk", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>  _
    Public Enum StatusOk
        ''' <summary>
        ''' Mirrors the v2 StatusOk. Only the member names travel in XML, so a received name other
        ''' than Onbekend, Ok or NietOk makes DataContractSerializer throw.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Onbekend = 0
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Ok = 1
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NietOk = 2
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AfkeurGewicht", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>  _
    Partial Public Class AfkeurGewicht
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Through IExtensibleDataObject, elements in a reply that this class does not declare are
        ''' kept here on deserialization. They are written back if the same object is serialized
        ''' again, so data from a newer contract passes through without loss.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData

        ''' <summary>
        ''' The only code here that raises this event is RaisePropertyChanged, which a setter or
        ''' another part of this partial class must call with the property's name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Passes Me as the sender. By the INotifyPropertyChanged convention, listeners read an
        ''' empty or Nothing name as meaning all properties changed. With no handlers attached,
        ''' RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

        ''' <summary>
        ''' With no Name or Order given, each DataMember is written under its property name and in
        ''' ordinal alphabetical order within the class. Renaming a property therefore changes both
        ''' its XML element and its position.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AfkeurGewichtCode() As String

        ''' <summary>
        ''' This member is not IsRequired, so a reply without the element leaves it Nothing instead
        ''' of failing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AfkeurGewichtOmschrijving() As String

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AfkeurGezondheid", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>  _
    Partial Public Class AfkeurGezondheid
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

        ''' <summary>
        ''' Under ordinal order, AfkeurGezondheidCode sorts before AfkeurGezondheidOmschrijving, so
        ''' the code element comes first in the XML.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AfkeurGezondheidCode() As String

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AfkeurGezondheidOmschrijving() As String

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenRitResponse.Kalf", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>  _
    Partial Public Class OpvragenRitResponseKalf
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

        ''' <summary>
        ''' DataContractSerializer uses the contract name OpvragenRitResponse.Kalf, not the class
        ''' name, wherever the type's own name appears in XML, such as the item elements of a
        ''' collection of it. A Boolean like Extra stays False when its element is absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Extra() As Boolean

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Gescand() As Boolean

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Geschikt() As Boolean

        ''' <summary>
        ''' Written as one of the KalfGeslacht names. An absent element leaves Onbekend (0), and a
        ''' name the enum lacks makes deserialization fail.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Geslacht() As KalfGeslacht

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Gezond() As Boolean

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Haarkleur() As String

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Landcode() As String

        ''' <summary>
        ''' Reads as 0 when the element is absent, which cannot be told apart from a 0 that was
        ''' sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Levensdagen() As Integer

        ''' <summary>
        ''' Levensnummer and Landcode are separate strings, and nothing in this class combines or
        ''' checks them.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Levensnummer() As String

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MeerDan36Kg() As Boolean

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpmerkingenKalf() As String

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenBeschikbareRittenResponse.Rit", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>  _
    Partial Public Class OpvragenBeschikbareRittenResponseRit
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

        ''' <summary>
        ''' A plain Date, so a missing element gives Date.MinValue. The same-named field in
        ''' OpvragenTeLossenRittenResponseRit is a nullable DateTimeOffset instead.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AanmeldDatum() As Date

        ''' <summary>
        ''' AantalGescand and AantalTeScannen are independent counts; nothing here keeps the first
        ''' at or below the second.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AantalGescand() As Integer

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AantalTeScannen() As Integer

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Kenteken() As String

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpmerkingenRit() As String

        ''' <summary>
        ''' RitId is a Guid here but a String in OpvragenTeLossenRittenResponseRit, so comparing the
        ''' two needs Guid.Parse or ToString, whose default format is 32 hex digits with hyphens.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RitId() As System.Guid

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RitNummer() As Long

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenTeLossenRittenResponse.Rit", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>  _
    Partial Public Class OpvragenTeLossenRittenResponseRit
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This type's contract namespace ends in V3.Response, unlike the other types here. Its
        ''' member elements are matched only in that namespace, so moving it to the shared namespace
        ''' would leave replies' values unread.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

        ''' <summary>
        ''' DataContractSerializer writes a DateTimeOffset as a DateTime plus an OffsetMinutes
        ''' value, and a nil or absent element gives Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AanmeldDatum() As System.Nullable(Of System.DateTimeOffset)

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AantalKalveren() As Integer

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HandelaarNaam() As String

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Kenteken() As String

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LoslocatieUbn() As String

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpmerkingenRit() As String

        ''' <summary>
        ''' Kept as text, so no Guid format is checked when it is read.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RitId() As String

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RitNummer() As Long

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AanmakenRitRequest)),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseRequestOfAanmakenRitResponseg9eJZYVl", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.General")>  _
    Partial Public Class BaseRequestOfAanmakenRitResponseg9eJZYVl
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' KnownType lets DataContractSerializer accept an AanmakenRitRequest wherever this type is
        ''' declared, marked in the XML by an xsi:type that names the derived contract; without it,
        ''' such a value fails to serialize. The contract name is the type's XML name and must stay
        ''' as written.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Being Protected, it can be called from derived classes and from other parts of this
        ''' partial class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

End Namespace
