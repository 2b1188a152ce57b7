' Defines the response data contracts read back from the service:
' OpvragenBeschikbareRittenResponseRit, OpvragenRitResponseKalf, and the code/description pairs
' AfkeurGewicht and AfkeurGezondheid. Each class stands alone, with its own extension-data slot
' for unrecognized members and its own PropertyChanged event raised through a protected helper.
' Setters store a value and notify only when it differs; string members compare by reference and
' all other members compare with Equals. A member missing from an incoming message keeps its
' type's default, so 0, False, Nothing or an empty Guid cannot be told apart from a value that was
' actually sent.
Imports System.Runtime.Serialization

Namespace ref.nl.skv.kvs.v2

    ''' <summary>
    ''' The contract name contains a dot while the VB class name does not, so incoming data is
    ''' matched by the attribute's Name and Namespace, never by the class name.
    ''' </summary>
    <DataContract(Name:="OpvragenBeschikbareRittenResponse.Rit", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
    <Serializable>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    Public Class OpvragenBeschikbareRittenResponseRit
        Inherits Object
        Implements IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Excluded from [Serializable] formatting, but filled by the DataContractSerializer with
        ''' members this contract does not declare, so they survive being sent back.
        ''' </summary>
        <NonSerialized>
        Private extensionDataField As ExtensionDataObject

        ''' <summary>
        ''' OptionalField applies only to [Serializable] formatters; for the DataContractSerializer,
        ''' a missing element simply leaves the field at its default.
        ''' </summary>
        <OptionalField>
        Private AanmeldDatumField As Date

        <OptionalField>
        Private AantalGescandField As Integer

        <OptionalField>
        Private AantalTeScannenField As Integer

        <OptionalField>
        Private KentekenField As String

        <OptionalField>
        Private OpmerkingenRitField As String

        <OptionalField>
        Private RitIdField As Guid

        <OptionalField>
        Private RitNummerField As Long

        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <DataMember()>
        Public Property AanmeldDatum() As Date
            Get
                Return Me.AanmeldDatumField
            End Get
            Set
                ' Date.Equals compares tick counts, so two values that differ only in DateTimeKind
                ' count as equal and raise no event.
                If (Me.AanmeldDatumField.Equals(value) <> True) Then
                    Me.AanmeldDatumField = value
                    Me.RaisePropertyChanged("AanmeldDatum")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A missing AantalGescand element leaves 0, the same as a real count of zero.
        ''' </summary>
        <DataMember()>
        Public Property AantalGescand() As Integer
            Get
                Return Me.AantalGescandField
            End Get
            Set
                If (Me.AantalGescandField.Equals(value) <> True) Then
                    Me.AantalGescandField = value
                    Me.RaisePropertyChanged("AantalGescand")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nothing here ties this count to AantalGescand; no check keeps AantalGescand at or below
        ''' it.
        ''' </summary>
        <DataMember()>
        Public Property AantalTeScannen() As Integer
            Get
                Return Me.AantalTeScannenField
            End Get
            Set
                If (Me.AantalTeScannenField.Equals(value) <> True) Then
                    Me.AantalTeScannenField = value
                    Me.RaisePropertyChanged("AantalTeScannen")
                End If
            End Set
        End Property

        <DataMember()>
        Public Property Kenteken() As String
            Get
                Return Me.KentekenField
            End Get
            Set
                ' Reference comparison: assigning an equal but separate string instance still
                ' raises PropertyChanged("Kenteken").
                If (Object.ReferenceEquals(Me.KentekenField, value) <> True) Then
                    Me.KentekenField = value
                    Me.RaisePropertyChanged("Kenteken")
                End If
            End Set
        End Property

        <DataMember()>
        Public Property OpmerkingenRit() As String
            Get
                Return Me.OpmerkingenRitField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OpmerkingenRitField, value) <> True) Then
                    Me.OpmerkingenRitField = value
                    Me.RaisePropertyChanged("OpmerkingenRit")
                End If
            End Set
        End Property

        ''' <summary>
        ''' When the element is absent, RitId stays Guid.Empty, because no constructor or
        ''' initializer sets it.
        ''' </summary>
        <DataMember()>
        Public Property RitId() As Guid
            Get
                Return Me.RitIdField
            End Get
            Set
                ' Guid.Equals compares all 16 bytes, so only a genuinely different identifier
                ' triggers the event.
                If (Me.RitIdField.Equals(value) <> True) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A Long default of 0 is what callers see when RitNummer is not in the message.
        ''' </summary>
        <DataMember()>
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each class here declares its own copy of this helper, because none of them shares a base
        ''' class that could raise the event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

    ''' <summary>
    ''' Holds the per-animal fields of the response. Its Boolean members default to False when
    ''' absent, so a missing flag reads the same as an explicit False.
    ''' </summary>
    <DataContract(Name:="OpvragenRitResponse.Kalf", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
    <Serializable>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    Public Class OpvragenRitResponseKalf
        Inherits Object
        Implements IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <NonSerialized>
        Private extensionDataField As ExtensionDataObject

        <OptionalField>
        Private ExtraField As Boolean

        <OptionalField>
        Private GescandField As Boolean

        <OptionalField>
        Private GeschiktField As Boolean

        ''' <summary>
        ''' KalfGeslacht is not shown here; when the element is absent, the field holds that type's
        ''' default value.
        ''' </summary>
        <OptionalField>
        Private GeslachtField As KalfGeslacht

        <OptionalField>
        Private GezondField As Boolean

        <OptionalField>
        Private HaarkleurField As String

        <OptionalField>
        Private LandcodeField As String

        <OptionalField>
        Private LevensdagenField As Integer

        <OptionalField>
        Private LevensnummerField As String

        <OptionalField>
        Private MeerDan36KgField As Boolean

        <OptionalField>
        Private OpmerkingenKalfField As String

        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <DataMember()>
        Public Property Extra() As Boolean
            Get
                Return Me.ExtraField
            End Get
            Set
                ' Boolean.Equals compares values, so assigning the same flag twice raises the
                ' event only the first time.
                If (Me.ExtraField.Equals(value) <> True) Then
                    Me.ExtraField = value
                    Me.RaisePropertyChanged("Extra")
                End If
            End Set
        End Property

        <DataMember()>
        Public Property Gescand() As Boolean
            Get
                Return Me.GescandField
            End Get
            Set
                If (Me.GescandField.Equals(value) <> True) Then
                    Me.GescandField = value
                    Me.RaisePropertyChanged("Gescand")
                End If
            End Set
        End Property

        <DataMember()>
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

        <DataMember()>
        Public Property Geslacht() As KalfGeslacht
            Get
                Return Me.GeslachtField
            End Get
            Set
                ' Uses Equals on the current field, so for a value type an unchanged assignment
                ' raises no event.
                If (Me.GeslachtField.Equals(value) <> True) Then
                    Me.GeslachtField = value
                    Me.RaisePropertyChanged("Geslacht")
                End If
            End Set
        End Property

        <DataMember()>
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

        <DataMember()>
        Public Property Haarkleur() As String
            Get
                Return Me.HaarkleurField
            End Get
            Set
                If (Object.ReferenceEquals(Me.HaarkleurField, value) <> True) Then
                    Me.HaarkleurField = value
                    Me.RaisePropertyChanged("Haarkleur")
                End If
            End Set
        End Property

        <DataMember()>
        Public Property Landcode() As String
            Get
                Return Me.LandcodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LandcodeField, value) <> True) Then
                    Me.LandcodeField = value
                    Me.RaisePropertyChanged("Landcode")
                End If
            End Set
        End Property

        <DataMember()>
        Public Property Levensdagen() As Integer
            Get
                Return Me.LevensdagenField
            End Get
            Set
                ' Levensdagen defaults to 0 when not sent, with no range check; negative values
                ' from the message are stored as given.
                If (Me.LevensdagenField.Equals(value) <> True) Then
                    Me.LevensdagenField = value
                    Me.RaisePropertyChanged("Levensdagen")
                End If
            End Set
        End Property

        <DataMember()>
        Public Property Levensnummer() As String
            Get
                Return Me.LevensnummerField
            End Get
            Set
                ' Two separate strings with the same text still count as a change and raise
                ' PropertyChanged("Levensnummer").
                If (Object.ReferenceEquals(Me.LevensnummerField, value) <> True) Then
                    Me.LevensnummerField = value
                    Me.RaisePropertyChanged("Levensnummer")
                End If
            End Set
        End Property

        <DataMember()>
        Public Property MeerDan36Kg() As Boolean
            Get
                Return Me.MeerDan36KgField
            End Get
            Set
                If (Me.MeerDan36KgField.Equals(value) <> True) Then
                    Me.MeerDan36KgField = value
                    Me.RaisePropertyChanged("MeerDan36Kg")
                End If
            End Set
        End Property

        <DataMember()>
        Public Property OpmerkingenKalf() As String
            Get
                Return Me.OpmerkingenKalfField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OpmerkingenKalfField, value) <> True) Then
                    Me.OpmerkingenKalfField = value
                    Me.RaisePropertyChanged("OpmerkingenKalf")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

    ''' <summary>
    ''' A code/description pair. Both strings stay Nothing when the message omits them, and nothing
    ''' checks that the code and description belong together.
    ''' </summary>
    <DataContract(Name:="AfkeurGewicht", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
    <Serializable>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    Public Class AfkeurGewicht
        Inherits Object
        Implements IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <NonSerialized>
        Private extensionDataField As ExtensionDataObject

        <OptionalField>
        Private AfkeurGewichtCodeField As String

        <OptionalField>
        Private AfkeurGewichtOmschrijvingField As String

        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <DataMember()>
        Public Property AfkeurGewichtCode() As String
            Get
                Return Me.AfkeurGewichtCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AfkeurGewichtCodeField, value) <> True) Then
                    Me.AfkeurGewichtCodeField = value
                    Me.RaisePropertyChanged("AfkeurGewichtCode")
                End If
            End Set
        End Property

        <DataMember()>
        Public Property AfkeurGewichtOmschrijving() As String
            Get
                Return Me.AfkeurGewichtOmschrijvingField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AfkeurGewichtOmschrijvingField, value) <> True) Then
                    Me.AfkeurGewichtOmschrijvingField = value
                    Me.RaisePropertyChanged("AfkeurGewichtOmschrijving")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

    ''' <summary>
    ''' Same shape as AfkeurGewicht under a different contract name, so the two are not
    ''' interchangeable on the wire.
    ''' </summary>
    <DataContract(Name:="AfkeurGezondheid", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
    <Serializable>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    Public Class AfkeurGezondheid
        Inherits Object
        Implements IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <NonSerialized>
        Private extensionDataField As ExtensionDataObject

        <OptionalField>
        Private AfkeurGezondheidCodeField As String

        <OptionalField>
        Private AfkeurGezondheidOmschrijvingField As String

        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <DataMember()>
        Public Property AfkeurGezondheidCode() As String
            Get
                Return Me.AfkeurGezondheidCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AfkeurGezondheidCodeField, value) <> True) Then
                    Me.AfkeurGezondheidCodeField = value
                    Me.RaisePropertyChanged("AfkeurGezondheidCode")
                End If
            End Set
        End Property

        <DataMember()>
        Public Property AfkeurGezondheidOmschrijving() As String
            Get
                Return Me.AfkeurGezondheidOmschrijvingField
            End Get
            Set
                ' Reference comparison: Nothing over Nothing raises nothing, while any new string
                ' instance notifies.
                If (Object.ReferenceEquals(Me.AfkeurGezondheidOmschrijvingField, value) <> True) Then
                    Me.AfkeurGezondheidOmschrijvingField = value
                    Me.RaisePropertyChanged("AfkeurGezondheidOmschrijving")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raising the event with no subscriber is a no-op, so setters called during
        ''' deserialization, before any handler is attached, have no side effects.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

End Namespace
