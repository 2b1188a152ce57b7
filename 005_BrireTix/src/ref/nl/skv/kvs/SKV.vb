' Defines the reply objects a web service returns for its Rit and Kalf operations, each top-level
' class extending BaseResponse and adding its own optional members. The DataContract attributes
' fix every type's contract name and namespace, so the serializer matches XML by those names, not
' by the class names; nested Kalf and Rit types get dotted contract names so two classes both
' called Kalf do not clash. Every data member setter compares the new value with its field, and
' only on a difference stores it and raises a change notification by name. Nothing here validates
' values: whatever the serializer reads, including absent elements left at defaults, lands in the
' fields unchanged.
Imports System.Runtime.Serialization
Imports System.ComponentModel
Imports System.CodeDom.Compiler

Namespace ref.nl.skv.kvs

    ''' <summary>
    ''' Reply holding one RitId and an array of its own nested Kalf records; both setters call the
    ''' RaisePropertyChanged it inherits from BaseResponse, and DebuggerStepThrough makes the
    ''' debugger step over these members rather than into them.
    ''' </summary>
    <Serializable()>
    <DebuggerStepThroughAttribute()>
    <GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    DataContractAttribute(Name:="VerwijderenRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
    Public Class VerwijderenRitResponse
        Inherits BaseResponse

        ''' <summary>
        ''' OptionalField lets binary deserialization of a stream that lacks this field succeed and
        ''' leave it at its default, here Nothing; every OptionalField member below behaves the same
        ''' with its own type's default.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private KalverenField() As Kalf

        <OptionalFieldAttribute()>
        Private RitIdField As System.Guid

        ''' <summary>
        ''' Returns the stored array itself, so a caller that changes elements in place alters this
        ''' response without any PropertyChanged being raised.
        ''' </summary>
        <DataMemberAttribute()>
        Public Property Kalveren() As Kalf()
            Get
                Return Me.KalverenField
            End Get
            Set
                ' Reference comparison: assigning the same array instance again is ignored, while
                ' a new array with identical contents still counts as a change and raises
                ' Kalveren.
                If Object.ReferenceEquals(Me.KalverenField, value) <> True Then
                    Me.KalverenField = value
                    Me.RaisePropertyChanged("Kalveren")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property RitId() As Guid
            Get
                Return Me.RitIdField
            End Get
            Set
                ' Guid.Equals compares by value, so a separately parsed Guid equal to the stored
                ' one is treated as no change and raises nothing.
                If (Me.RitIdField.Equals(value) <> True) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Its own contract name keeps this type apart from OpvragenRitResponse.Kalf even though
        ''' both are called Kalf in code; it does not derive from BaseResponse, so it declares its
        ''' own extension data, event and raise method below.
        ''' </summary>
        <Serializable()>
        <DebuggerStepThroughAttribute()>
        <GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
        DataContractAttribute(Name:="VerwijderenRitResponse.Kalf", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
        Public Class Kalf
            Implements IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

            ''' <summary>
            ''' NonSerialized keeps the unknown-member store out of binary serialization; the data
            ''' contract serializer fills it through IExtensibleDataObject instead.
            ''' </summary>
            <NonSerializedAttribute()>
            Private extensionDataField As ExtensionDataObject

            <OptionalFieldAttribute()>
            Private LandcodeField As String

            <OptionalFieldAttribute()>
            Private LevensnummerField As String

            ''' <summary>
            ''' On read the data contract serializer puts members it does not recognise here, and
            ''' writes them back on write, so a reply round-tripped through this type keeps them;
            ''' unlike the data members this setter has no change check and raises no event.
            ''' </summary>
            Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
                Get
                    Return Me.extensionDataField
                End Get
                Set
                    Me.extensionDataField = value
                End Set
            End Property

            ''' <summary>
            ''' With no Order given, the data contract serializer writes members alphabetically, so
            ''' renaming a property changes both its element name and its position in the XML.
            ''' </summary>
            <DataMemberAttribute()>
            Public Property Landcode() As String
                Get
                    Return Me.LandcodeField
                End Get
                Set
                    ' For strings the test is by reference: a new string with the same characters
                    ' as the stored one still raises Landcode, while setting Nothing over Nothing
                    ' raises nothing.
                    If Object.ReferenceEquals(Me.LandcodeField, value) <> True Then
                        Me.LandcodeField = value
                        Me.RaisePropertyChanged("Landcode")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property Levensnummer() As String
                Get
                    Return Me.LevensnummerField
                End Get
                Set
                    ' Same reference rule as Landcode, so code that rebuilds an identical
                    ' Levensnummer string each time will raise the event on every assignment.
                    If Object.ReferenceEquals(Me.LevensnummerField, value) <> True Then
                        Me.LevensnummerField = value
                        Me.RaisePropertyChanged("Levensnummer")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Raised only through RaisePropertyChanged with the property's name as text; listeners
            ''' attach through INotifyPropertyChanged.
            ''' </summary>
            Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

            ''' <summary>
            ''' RaiseEvent does nothing when no handler is attached, so setters may call this on a
            ''' freshly deserialized object without any check; the name passed is a plain string, so
            ''' a renamed property must have its literal changed too.
            ''' </summary>
            Protected Sub RaisePropertyChanged(ByVal propertyName As String)
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End Sub
        End Class

    End Class

    ''' <summary>
    ''' Reply carrying only a count and a RitId, without any per-Kalf array.
    ''' </summary>
    <Serializable()>
    <DebuggerStepThroughAttribute()>
    <GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    DataContractAttribute(Name:="OphalenRitKlaarResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
    Public Class OphalenRitKlaarResponse
        Inherits BaseResponse

        ''' <summary>
        ''' Stays 0 when the element is absent, so a reader cannot tell a missing count from a real
        ''' zero.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private AantalKalverenField As Integer

        <OptionalFieldAttribute()>
        Private RitIdField As System.Guid

        <DataMemberAttribute()>
        Public Property AantalKalveren() As Integer
            Get
                Return Me.AantalKalverenField
            End Get
            Set
                ' Value comparison on Integer: setting 3 over 0 stores and raises AantalKalveren
                ' once, a second 3 over 3 is skipped.
                If (Me.AantalKalverenField.Equals(value) <> True) Then
                    Me.AantalKalverenField = value
                    Me.RaisePropertyChanged("AantalKalveren")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property RitId() As Guid
            Get
                Return Me.RitIdField
            End Get
            Set
                If (Me.RitIdField.Equals(value) <> True) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply for a single Kalf, carrying Landcode and Levensnummer strings and a Boolean Geschikt.
    ''' </summary>
    <Serializable()>
    <DebuggerStepThroughAttribute()>
    <GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    DataContractAttribute(Name:="RegistrerenKalfResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
    Public Class RegistrerenKalfResponse
        Inherits BaseResponse

        ''' <summary>
        ''' An absent Geschikt element reads as False, indistinguishable from an explicit False.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private GeschiktField As Boolean

        <OptionalFieldAttribute()>
        Private LandcodeField As String

        <OptionalFieldAttribute()>
        Private LevensnummerField As String

        <DataMemberAttribute()>
        Public Property Geschikt() As Boolean
            Get
                Return Me.GeschiktField
            End Get
            Set
                ' Boolean.Equals means only a flip between True and False stores the value and
                ' raises Geschikt.
                If (Me.GeschiktField.Equals(value) <> True) Then
                    Me.GeschiktField = value
                    Me.RaisePropertyChanged("Geschikt")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property Landcode() As String
            Get
                Return Me.LandcodeField
            End Get
            Set
                ' Reference test again: assigning String.Empty over a stored Nothing counts as a
                ' change, because the two references differ.
                If Object.ReferenceEquals(Me.LandcodeField, value) <> True Then
                    Me.LandcodeField = value
                    Me.RaisePropertyChanged("Landcode")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property Levensnummer() As String
            Get
                Return Me.LevensnummerField
            End Get
            Set
                If Object.ReferenceEquals(Me.LevensnummerField, value) <> True Then
                    Me.LevensnummerField = value
                    Me.RaisePropertyChanged("Levensnummer")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same two string members as RegistrerenKalfResponse but without Geschikt; the classes share
    ''' no code, so changing one contract leaves the other as it is.
    ''' </summary>
    <Serializable()>
    <DebuggerStepThroughAttribute()>
    <GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    DataContractAttribute(Name:="VerwijderenKalfResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
    Public Class VerwijderenKalfResponse
        Inherits BaseResponse

        <OptionalFieldAttribute()>
        Private LandcodeField As String

        <OptionalFieldAttribute()>
        Private LevensnummerField As String

        <DataMemberAttribute()>
        Public Property Landcode() As String
            Get
                Return Me.LandcodeField
            End Get
            Set
                ' Returns to the caller without raising anything when the same string instance is
                ' assigned twice.
                If Object.ReferenceEquals(Me.LandcodeField, value) <> True Then
                    Me.LandcodeField = value
                    Me.RaisePropertyChanged("Landcode")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property Levensnummer() As String
            Get
                Return Me.LevensnummerField
            End Get
            Set
                If Object.ReferenceEquals(Me.LevensnummerField, value) <> True Then
                    Me.LevensnummerField = value
                    Me.RaisePropertyChanged("Levensnummer")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply with an AantalRitten count and a Ritten array of the nested Rit type; the two are
    ''' stored independently, and nothing here keeps AantalRitten equal to Ritten.Length.
    ''' </summary>
    <Serializable()>
    <DebuggerStepThroughAttribute()>
    <GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    DataContractAttribute(Name:="OpvragenBeschikbareRittenResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
    Public Class OpvragenBeschikbareRittenResponse
        Inherits BaseResponse

        <OptionalFieldAttribute()>
        Private AantalRittenField As Integer

        ''' <summary>
        ''' Nothing when the element is absent, so code reading Ritten.Length has to handle Nothing
        ''' as well as an empty array.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private RittenField() As Rit

        <DataMemberAttribute()>
        Public Property AantalRitten() As Integer
            Get
                Return Me.AantalRittenField
            End Get
            Set
                ' A count of 0 set on a new object raises nothing, since the field already holds 0
                ' by default.
                If (Me.AantalRittenField.Equals(value) <> True) Then
                    Me.AantalRittenField = value
                    Me.RaisePropertyChanged("AantalRitten")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property Ritten() As Rit()
            Get
                Return Me.RittenField
            End Get
            Set
                ' Replacing the array raises Ritten but leaves AantalRitten untouched; keeping
                ' them in step is the caller's job.
                If Object.ReferenceEquals(Me.RittenField, value) <> True Then
                    Me.RittenField = value
                    Me.RaisePropertyChanged("Ritten")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Per-entry record for the Ritten array; standalone rather than inheriting BaseResponse,
        ''' so it carries its own ExtensionData, event and raise method.
        ''' </summary>
        <Serializable()>
        <DebuggerStepThroughAttribute()>
        <GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
        DataContractAttribute(Name:="OpvragenBeschikbareRittenResponse.Rit", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
        Public Class Rit
            Implements IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

            <NonSerializedAttribute()>
            Private extensionDataField As ExtensionDataObject

            ''' <summary>
            ''' Date field defaults to Date.MinValue when the element is absent.
            ''' </summary>
            <OptionalFieldAttribute()>
            Private AanmeldDatumField As Date

            ''' <summary>
            ''' AantalGescand and AantalTeScannen are independent integers; no code here compares or
            ''' limits one against the other.
            ''' </summary>
            <OptionalFieldAttribute()>
            Private AantalGescandField As Integer

            <OptionalFieldAttribute()>
            Private AantalTeScannenField As Integer

            <OptionalFieldAttribute()>
            Private KentekenField As String

            <OptionalFieldAttribute()>
            Private OpmerkingenRitField As String

            <OptionalFieldAttribute()>
            Private RitIdField As System.Guid

            ''' <summary>
            ''' A Long held next to the Guid RitId; nothing in this type links the two values.
            ''' </summary>
            <OptionalFieldAttribute()>
            Private RitNummerField As Long

            ''' <summary>
            ''' Holds members the serializer did not recognise so they survive a read and write of
            ''' the same Rit.
            ''' </summary>
            Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
                Get
                    Return Me.extensionDataField
                End Get
                Set
                    Me.extensionDataField = value
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property AanmeldDatum() As Date
                Get
                    Return Me.AanmeldDatumField
                End Get
                Set
                    ' Date.Equals compares ticks and ignores Kind, so the same clock value sent
                    ' once as local and once as UTC counts as equal and raises nothing.
                    If (Me.AanmeldDatumField.Equals(value) <> True) Then
                        Me.AanmeldDatumField = value
                        Me.RaisePropertyChanged("AanmeldDatum")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property AantalGescand() As Integer
                Get
                    Return Me.AantalGescandField
                End Get
                Set
                    ' Setting 5 over a stored 4 stores it and raises AantalGescand; setting 5
                    ' again is skipped.
                    If (Me.AantalGescandField.Equals(value) <> True) Then
                        Me.AantalGescandField = value
                        Me.RaisePropertyChanged("AantalGescand")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property AantalTeScannen() As Integer
                Get
                    Return Me.AantalTeScannenField
                End Get
                Set
                    ' Same value rule as AantalGescand; negative numbers are stored as given since
                    ' no range is enforced.
                    If (Me.AantalTeScannenField.Equals(value) <> True) Then
                        Me.AantalTeScannenField = value
                        Me.RaisePropertyChanged("AantalTeScannen")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property Kenteken() As String
                Get
                    Return Me.KentekenField
                End Get
                Set
                    ' Reference test on the string, so a trimmed or re-read copy of the same
                    ' Kenteken text still raises the event.
                    If Object.ReferenceEquals(Me.KentekenField, value) <> True Then
                        Me.KentekenField = value
                        Me.RaisePropertyChanged("Kenteken")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property OpmerkingenRit() As String
                Get
                    Return Me.OpmerkingenRitField
                End Get
                Set
                    ' Accepts any length or Nothing; no checks are applied before storing.
                    If Object.ReferenceEquals(Me.OpmerkingenRitField, value) <> True Then
                        Me.OpmerkingenRitField = value
                        Me.RaisePropertyChanged("OpmerkingenRit")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property RitId() As Guid
                Get
                    Return Me.RitIdField
                End Get
                Set
                    ' Value test on Guid, so identical RitId values from different sources are
                    ' seen as unchanged.
                    If (Me.RitIdField.Equals(value) <> True) Then
                        Me.RitIdField = value
                        Me.RaisePropertyChanged("RitId")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property RitNummer() As Long
                Get
                    Return Me.RitNummerField
                End Get
                Set
                    ' Long.Equals compares by value: 42 over 42 is skipped, 42 over 0 raises
                    ' RitNummer.
                    If (Me.RitNummerField.Equals(value) <> True) Then
                        Me.RitNummerField = value
                        Me.RaisePropertyChanged("RitNummer")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Separate from the outer class's notification, so a listener on
            ''' OpvragenBeschikbareRittenResponse hears nothing when a Rit inside it changes.
            ''' </summary>
            Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

            ''' <summary>
            ''' Event name passed as a literal, so it must match the property name for bound
            ''' listeners to react.
            ''' </summary>
            Protected Sub RaisePropertyChanged(ByVal propertyName As String)
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End Sub
        End Class

    End Class

    ''' <summary>
    ''' Reply for one Rit with the same fields as OpvragenBeschikbareRittenResponse.Rit except the
    ''' two scan counts, plus an array of the detailed OpvragenRitResponse.Kalf.
    ''' </summary>
    <Serializable()>
    <DebuggerStepThroughAttribute()>
    <GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    DataContractAttribute(Name:="OpvragenRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
    Public Class OpvragenRitResponse
        Inherits BaseResponse

        <OptionalFieldAttribute()>
        Private AanmeldDatumField As Date

        ''' <summary>
        ''' Kalf here resolves to the nested OpvragenRitResponse.Kalf, because a type nested in the
        ''' current class is found before any other of that name.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private KalverenField() As Kalf

        <OptionalFieldAttribute()>
        Private KentekenField As String

        <OptionalFieldAttribute()>
        Private OpmerkingenRitField As String

        <OptionalFieldAttribute()>
        Private RitIdField As System.Guid

        <OptionalFieldAttribute()>
        Private RitNummerField As Long

        <DataMemberAttribute()>
        Public Property AanmeldDatum() As Date
            Get
                Return Me.AanmeldDatumField
            End Get
            Set
                ' Date comparison by ticks only; the Kind of the incoming value plays no part in
                ' whether AanmeldDatum is raised.
                If (Me.AanmeldDatumField.Equals(value) <> True) Then
                    Me.AanmeldDatumField = value
                    Me.RaisePropertyChanged("AanmeldDatum")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property Kalveren() As Kalf()
            Get
                Return Me.KalverenField
            End Get
            Set
                ' Reference test on the array, so refilling the existing array raises nothing
                ' while assigning a new one does.
                If Object.ReferenceEquals(Me.KalverenField, value) <> True Then
                    Me.KalverenField = value
                    Me.RaisePropertyChanged("Kalveren")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property Kenteken() As String
            Get
                Return Me.KentekenField
            End Get
            Set
                If Object.ReferenceEquals(Me.KentekenField, value) <> True Then
                    Me.KentekenField = value
                    Me.RaisePropertyChanged("Kenteken")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property OpmerkingenRit() As String
            Get
                Return Me.OpmerkingenRitField
            End Get
            Set
                ' Stores Nothing as well as text; absent in the payload means Nothing here.
                If Object.ReferenceEquals(Me.OpmerkingenRitField, value) <> True Then
                    Me.OpmerkingenRitField = value
                    Me.RaisePropertyChanged("OpmerkingenRit")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property RitId() As Guid
            Get
                Return Me.RitIdField
            End Get
            Set
                ' Only a Guid with a different value stores and raises RitId.
                If (Me.RitIdField.Equals(value) <> True) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property RitNummer() As Long
            Get
                Return Me.RitNummerField
            End Get
            Set
                If (Me.RitNummerField.Equals(value) <> True) Then
                    Me.RitNummerField = value
                    Me.RaisePropertyChanged("RitNummer")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Detailed Kalf record under its own dotted contract name; it has more members than
        ''' VerwijderenRitResponse.Kalf, and the two types are not interchangeable.
        ''' </summary>
        <Serializable()>
        <DebuggerStepThroughAttribute()>
        <GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
        DataContractAttribute(Name:="OpvragenRitResponse.Kalf", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
        Public Class Kalf
            Implements IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

            ''' <summary>
            ''' Kept out of binary serialization; filled only by the data contract serializer.
            ''' </summary>
            <NonSerializedAttribute()>
            Private extensionDataField As ExtensionDataObject

            ''' <summary>
            ''' The Boolean members Extra, Gescand, Geschikt, Gezond and MeerDan36Kg all read as
            ''' False when their element is absent.
            ''' </summary>
            <OptionalFieldAttribute()>
            Private ExtraField As Boolean

            <OptionalFieldAttribute()>
            Private GescandField As Boolean

            <OptionalFieldAttribute()>
            Private GeschiktField As Boolean

            ''' <summary>
            ''' Enum field: an absent element leaves it at underlying value 0.
            ''' </summary>
            <OptionalFieldAttribute()>
            Private GeslachtField As KalfGeslacht

            <OptionalFieldAttribute()>
            Private GezondField As Boolean

            <OptionalFieldAttribute()>
            Private HaarkleurField As String

            <OptionalFieldAttribute()>
            Private LandcodeField As String

            ''' <summary>
            ''' Integer that stays 0 when absent; no lower or upper bound is applied on set.
            ''' </summary>
            <OptionalFieldAttribute()>
            Private LevensdagenField As Integer

            <OptionalFieldAttribute()>
            Private LevensnummerField As String

            <OptionalFieldAttribute()>
            Private MeerDan36KgField As Boolean

            <OptionalFieldAttribute()>
            Private OpmerkingenKalfField As String

            ''' <summary>
            ''' Round-trips unrecognised members of this Kalf; its setter raises no change event.
            ''' </summary>
            Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
                Get
                    Return Me.extensionDataField
                End Get
                Set
                    Me.extensionDataField = value
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property Extra() As Boolean
                Get
                    Return Me.ExtraField
                End Get
                Set
                    If (Me.ExtraField.Equals(value) <> True) Then
                        Me.ExtraField = value
                        Me.RaisePropertyChanged("Extra")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property Gescand() As Boolean
                Get
                    Return Me.GescandField
                End Get
                Set
                    ' Only a real change in Gescand raises the event, so bound displays update
                    ' once per flip.
                    If (Me.GescandField.Equals(value) <> True) Then
                        Me.GescandField = value
                        Me.RaisePropertyChanged("Gescand")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property Geschikt() As Boolean
                Get
                    Return Me.GeschiktField
                End Get
                Set
                    If (Me.GeschiktField.Equals(value) <> True) Then
                        Me.GeschiktField = value
                        Me.RaisePropertyChanged("Geschikt")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property Geslacht() As KalfGeslacht
                Get
                    Return Me.GeslachtField
                End Get
                Set
                    ' Enum Equals compares type and underlying value, so only a different
                    ' KalfGeslacht value stores it and raises Geslacht.
                    If (Me.GeslachtField.Equals(value) <> True) Then
                        Me.GeslachtField = value
                        Me.RaisePropertyChanged("Geslacht")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property Gezond() As Boolean
                Get
                    Return Me.GezondField
                End Get
                Set
                    If (Me.GezondField.Equals(value) <> True) Then
                        Me.GezondField = value
                        Me.RaisePropertyChanged("Gezond")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property Haarkleur() As String
                Get
                    Return Me.HaarkleurField
                End Get
                Set
                    ' Reference test on the string: a new string equal to the old Haarkleur still
                    ' raises the event.
                    If Object.ReferenceEquals(Me.HaarkleurField, value) <> True Then
                        Me.HaarkleurField = value
                        Me.RaisePropertyChanged("Haarkleur")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property Landcode() As String
                Get
                    Return Me.LandcodeField
                End Get
                Set
                    If Object.ReferenceEquals(Me.LandcodeField, value) <> True Then
                        Me.LandcodeField = value
                        Me.RaisePropertyChanged("Landcode")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property Levensdagen() As Integer
                Get
                    Return Me.LevensdagenField
                End Get
                Set
                    ' Setting 10 over 0 stores and raises Levensdagen once; setting 10 again is
                    ' skipped.
                    If (Me.LevensdagenField.Equals(value) <> True) Then
                        Me.LevensdagenField = value
                        Me.RaisePropertyChanged("Levensdagen")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property Levensnummer() As String
                Get
                    Return Me.LevensnummerField
                End Get
                Set
                    If Object.ReferenceEquals(Me.LevensnummerField, value) <> True Then
                        Me.LevensnummerField = value
                        Me.RaisePropertyChanged("Levensnummer")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property MeerDan36Kg() As Boolean
                Get
                    Return Me.MeerDan36KgField
                End Get
                Set
                    ' Boolean flip rule: False to True or True to False raises MeerDan36Kg,
                    ' repeats do nothing.
                    If (Me.MeerDan36KgField.Equals(value) <> True) Then
                        Me.MeerDan36KgField = value
                        Me.RaisePropertyChanged("MeerDan36Kg")
                    End If
                End Set
            End Property

            <DataMemberAttribute()>
            Public Property OpmerkingenKalf() As String
                Get
                    Return Me.OpmerkingenKalfField
                End Get
                Set
                    ' Any text or Nothing is stored as given.
                    If Object.ReferenceEquals(Me.OpmerkingenKalfField, value) <> True Then
                        Me.OpmerkingenKalfField = value
                        Me.RaisePropertyChanged("OpmerkingenKalf")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Each nested record declares its own event, since none of them inherits BaseResponse.
            ''' </summary>
            Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

            ''' <summary>
            ''' Called by every data member setter above with the property name as text; no handler
            ''' attached means nothing happens.
            ''' </summary>
            Protected Sub RaisePropertyChanged(ByVal propertyName As String)
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End Sub
        End Class

    End Class

    ''' <summary>
    ''' Smallest reply here: BaseResponse plus a single RitId.
    ''' </summary>
    <Serializable()>
    <DebuggerStepThroughAttribute()>
    <GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    DataContractAttribute(Name:="OntvangenRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
    Public Class OntvangenRitResponse
        Inherits BaseResponse

        <OptionalFieldAttribute()>
        Private RitIdField As System.Guid

        <DataMemberAttribute()>
        Public Property RitId() As Guid
            Get
                Return Me.RitIdField
            End Get
            Set
                ' Value test on Guid, so re-assigning the same RitId never raises the event twice.
                If (Me.RitIdField.Equals(value) <> True) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same two members as OphalenRitKlaarResponse but under its own contract name, so the
    ''' serializer treats the two as unrelated types.
    ''' </summary>
    <Serializable()>
    <DebuggerStepThroughAttribute()>
    <GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    DataContractAttribute(Name:="OntvangenRitKlaarResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
    Public Class OntvangenRitKlaarResponse
        Inherits BaseResponse

        <OptionalFieldAttribute()>
        Private AantalKalverenField As Integer

        <OptionalFieldAttribute()>
        Private RitIdField As System.Guid

        <DataMemberAttribute()>
        Public Property AantalKalveren() As Integer
            Get
                Return Me.AantalKalverenField
            End Get
            Set
                ' Integer value test: only a different AantalKalveren stores and raises.
                If (Me.AantalKalverenField.Equals(value) <> True) Then
                    Me.AantalKalverenField = value
                    Me.RaisePropertyChanged("AantalKalveren")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property RitId() As Guid
            Get
                Return Me.RitIdField
            End Get
            Set
                If (Me.RitIdField.Equals(value) <> True) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply with an AantalCodes count and an AfkeurGewicht array, stored independently with no
    ''' check that the count matches the array length.
    ''' </summary>
    <Serializable()>
    <DebuggerStepThroughAttribute()>
    <GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    DataContractAttribute(Name:="OpvragenAfkeurGewichtsklasseResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
    Public Class OpvragenAfkeurGewichtsklasseResponse
        Inherits BaseResponse

        <OptionalFieldAttribute()>
        Private AantalCodesField As Integer

        ''' <summary>
        ''' Nothing when the element is absent, as with the other arrays here.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private AfkeurGewichtListField() As AfkeurGewicht

        <DataMemberAttribute()>
        Public Property AantalCodes() As Integer
            Get
                Return Me.AantalCodesField
            End Get
            Set
                If (Me.AantalCodesField.Equals(value) <> True) Then
                    Me.AantalCodesField = value
                    Me.RaisePropertyChanged("AantalCodes")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property AfkeurGewichtList() As AfkeurGewicht()
            Get
                Return Me.AfkeurGewichtListField
            End Get
            Set
                ' Reference test: a new array raises AfkeurGewichtList even if its contents match
                ' the old one, while in-place edits raise nothing.
                If Object.ReferenceEquals(Me.AfkeurGewichtListField, value) <> True Then
                    Me.AfkeurGewichtListField = value
                    Me.RaisePropertyChanged("AfkeurGewichtList")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same count-plus-array shape as the Gewichtsklasse reply but with an AfkeurGezondheid array;
    ''' the two share no code.
    ''' </summary>
    <Serializable()>
    <DebuggerStepThroughAttribute()>
    <GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
    DataContractAttribute(Name:="OpvragenAfkeurGezondheidResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
    Public Class OpvragenAfkeurGezondheidResponse
        Inherits BaseResponse

        <OptionalFieldAttribute()>
        Private AantalCodesField As Integer

        <OptionalFieldAttribute()>
        Private AfkeurGezondheidListField() As AfkeurGezondheid

        <DataMemberAttribute()>
        Public Property AantalCodes() As Integer
            Get
                Return Me.AantalCodesField
            End Get
            Set
                ' Value test on Integer, so AantalCodes raises only when the number changes.
                If (Me.AantalCodesField.Equals(value) <> True) Then
                    Me.AantalCodesField = value
                    Me.RaisePropertyChanged("AantalCodes")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property AfkeurGezondheidList() As AfkeurGezondheid()
            Get
                Return Me.AfkeurGezondheidListField
            End Get
            Set
                ' Reference test on the array; AantalCodes is not updated when the list is
                ' replaced.
                If Object.ReferenceEquals(Me.AfkeurGezondheidListField, value) <> True Then
                    Me.AfkeurGezondheidListField = value
                    Me.RaisePropertyChanged("AfkeurGezondheidList")
                End If
            End Set
        End Property
    End Class
End Namespace
