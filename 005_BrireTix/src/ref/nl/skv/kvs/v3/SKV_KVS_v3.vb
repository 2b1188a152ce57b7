' Defines the reply messages of version 3 of a web service as data contracts, which the
' DataContractSerializer fills from incoming XML by matching each contract's Name and Namespace.
' Most classes derive from BaseResponse and add typed properties over private backing fields. Each
' setter stores the new value and calls RaisePropertyChanged only when the value differs:
' reference types are compared by identity and value types by Equals. Melding and
' VerwijderenRitResponseKalf derive directly from Object, so each supplies its own PropertyChanged
' event and keeps unknown XML elements through IExtensibleDataObject.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace ref.nl.skv.kvs.v3

    ''' <summary>
    ''' Reply holding a RitId and the Kalveren items. The contract Name and Namespace must match the
    ''' service's XML exactly, or members are left at their defaults instead of being filled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     DataContractAttribute(Name:="VerwijderenRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>
    Public Class VerwijderenRitResponse
        Inherits BrireTix.ref.nl.skv.kvs.v3.BaseResponse

        ''' <summary>
        ''' OptionalField lets a stream written without this field still deserialize through the
        ''' SerializableAttribute formatter path, leaving the field Nothing rather than failing.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private KalverenField() As VerwijderenRitResponseKalf

        <OptionalFieldAttribute()>
        Private RitIdField As System.Guid

        ''' <summary>
        ''' DataMember sits on the property, not the field, so the serializer reads through the
        ''' getter and writes through the setter. Each value read from the XML therefore passes the
        ''' change check and can raise a notification.
        ''' </summary>
        <DataMemberAttribute()>
        Public Property Kalveren() As VerwijderenRitResponseKalf()
            Get
                ' Returns the stored array itself, so changing its elements in place raises no
                ' notification; only assigning another array does.
                Return Me.KalverenField
            End Get
            Set
                ' Comparison is by reference. Assigning the same array object again stays silent,
                ' Nothing over Nothing stays silent, and a different array with identical contents
                ' still raises Kalveren.
                If (Object.ReferenceEquals(Me.KalverenField, value) <> True) Then
                    Me.KalverenField = value
                    Me.RaisePropertyChanged("Kalveren")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property RitId() As System.Guid
            Get
                Return Me.RitIdField
            End Get
            Set
                ' Guid equality compares values. Setting the same Guid twice raises RitId only on
                ' the first assignment, when it differs from the field's default.
                If (Me.RitIdField.Equals(value) <> True) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply with a count of Kalveren and a RitId. Unlike VerwijderenRitResponse, it carries the
    ''' count as a number and holds no items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     DataContractAttribute(Name:="OphalenRitKlaarResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>
    Public Class OphalenRitKlaarResponse
        Inherits BrireTix.ref.nl.skv.kvs.v3.BaseResponse

        ''' <summary>
        ''' Integer defaults to 0 when the reply omits it. The value is stored exactly as received,
        ''' and no code here checks it against any list.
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
                ' Value comparison: on a fresh instance, setting 0 raises nothing because the
                ' field is already 0. Setting 5 raises AantalKalveren, and setting 5 again raises
                ' nothing.
                If (Me.AantalKalverenField.Equals(value) <> True) Then
                    Me.AantalKalverenField = value
                    Me.RaisePropertyChanged("AantalKalveren")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property RitId() As System.Guid
            Get
                Return Me.RitIdField
            End Get
            Set
                ' Same value-based Guid check as in the other responses; only a different Guid
                ' raises RitId.
                If (Me.RitIdField.Equals(value) <> True) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply holding a Boolean Geschikt flag together with the Landcode and Levensnummer pair, each
    ''' stored as its own string with no combined format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     DataContractAttribute(Name:="RegistrerenKalfResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>
    Public Class RegistrerenKalfResponse
        Inherits BrireTix.ref.nl.skv.kvs.v3.BaseResponse

        ''' <summary>
        ''' Defaults to False when absent, so a reply that omits Geschikt reads the same as an
        ''' explicit False.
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
                ' Value comparison on Boolean: assigning False to a new instance raises nothing,
                ' while the first assignment of True raises Geschikt.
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
                ' Identity check on strings. A newly built string with the same text as the
                ' current one still raises Landcode, while reusing an interned literal raises
                ' nothing.
                If (Object.ReferenceEquals(Me.LandcodeField, value) <> True) Then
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
                ' Same identity rule as Landcode. Code that listens for changes may receive events
                ' where the text itself has not changed.
                If (Object.ReferenceEquals(Me.LevensnummerField, value) <> True) Then
                    Me.LevensnummerField = value
                    Me.RaisePropertyChanged("Levensnummer")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply holding the same Landcode and Levensnummer pair as RegistrerenKalfResponse but without
    ''' the Geschikt flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     DataContractAttribute(Name:="VerwijderenKalfResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>
    Public Class VerwijderenKalfResponse
        Inherits BrireTix.ref.nl.skv.kvs.v3.BaseResponse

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
                ' Nothing-to-Nothing assignments stay silent because ReferenceEquals treats two
                ' Nothing references as equal.
                If (Object.ReferenceEquals(Me.LandcodeField, value) <> True) Then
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
                If (Object.ReferenceEquals(Me.LevensnummerField, value) <> True) Then
                    Me.LevensnummerField = value
                    Me.RaisePropertyChanged("Levensnummer")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply carrying a single string, LoslocatieUBN, which is stored as received without any
    ''' format check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     DataContractAttribute(Name:="LossenRittenMetLoscodeResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>
    Public Class LossenRittenMetLoscodeResponse
        Inherits BrireTix.ref.nl.skv.kvs.v3.BaseResponse

        ''' <summary>
        ''' Left Nothing when the reply lacks the element, so callers must handle Nothing as well as
        ''' empty text.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private LoslocatieUBNField As String

        <DataMemberAttribute()>
        Public Property LoslocatieUBN() As String
            Get
                Return Me.LoslocatieUBNField
            End Get
            Set
                ' Raises LoslocatieUBN only when a different string instance, or Nothing, replaces
                ' the current one.
                If (Object.ReferenceEquals(Me.LoslocatieUBNField, value) <> True) Then
                    Me.LoslocatieUBNField = value
                    Me.RaisePropertyChanged("LoslocatieUBN")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply listing OpvragenTeLossenRittenResponseRit items together with a separate AantalRitten
    ''' count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
    DataContractAttribute(Name:="OpvragenTeLossenRittenResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>
    Public Class OpvragenTeLossenRittenResponse
        Inherits BrireTix.ref.nl.skv.kvs.v3.BaseResponse

        ''' <summary>
        ''' Stored apart from TeLossenRitten. Nothing here makes it equal TeLossenRitten.Length; for
        ''' example, a reply may state 3 with a Nothing array, and both values are kept as they are.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private AantalRittenField As Integer

        ''' <summary>
        ''' Nothing when the reply has no such element; an empty XML list yields an array of length
        ''' 0 instead.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private TeLossenRittenField() As OpvragenTeLossenRittenResponseRit

        <DataMemberAttribute()>
        Public Property AantalRitten() As Integer
            Get
                Return Me.AantalRittenField
            End Get
            Set
                ' Going from 2 to 3 raises AantalRitten once; setting 3 again raises nothing.
                If (Me.AantalRittenField.Equals(value) <> True) Then
                    Me.AantalRittenField = value
                    Me.RaisePropertyChanged("AantalRitten")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property TeLossenRitten() As OpvragenTeLossenRittenResponseRit()
            Get
                Return Me.TeLossenRittenField
            End Get
            Set
                ' Assigning a new array raises TeLossenRitten even when its items match the old
                ' ones, because the check compares references only.
                If (Object.ReferenceEquals(Me.TeLossenRittenField, value) <> True) Then
                    Me.TeLossenRittenField = value
                    Me.RaisePropertyChanged("TeLossenRitten")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply listing the nested Rit items together with a separate AantalRitten count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     DataContractAttribute(Name:="OpvragenBeschikbareRittenResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>
    Public Class OpvragenBeschikbareRittenResponse
        Inherits BrireTix.ref.nl.skv.kvs.v3.BaseResponse

        ''' <summary>
        ''' Count kept independently of Ritten, as in OpvragenTeLossenRittenResponse; read
        ''' Ritten.Length when the number of items actually received matters.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private AantalRittenField As Integer

        ''' <summary>
        ''' The element type is the nested Rit subtype, so items are created as Rit objects that add
        ''' HandelaarNaam to the members inherited from OpvragenBeschikbareRittenResponseRit.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private RittenField() As OpvragenBeschikbareRittenResponse.Rit

        <DataMemberAttribute()>
        Public Property AantalRitten() As Integer
            Get
                Return Me.AantalRittenField
            End Get
            Set
                If (Me.AantalRittenField.Equals(value) <> True) Then
                    Me.AantalRittenField = value
                    Me.RaisePropertyChanged("AantalRitten")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property Ritten() As OpvragenBeschikbareRittenResponse.Rit()
            Get
                ' Returns the live array; replacing one of its elements bypasses the setter and
                ' raises no notification.
                Return Me.RittenField
            End Get
            Set
                ' Identity check: only a different array reference, or a change to or from
                ' Nothing, raises Ritten.
                If (Object.ReferenceEquals(Me.RittenField, value) <> True) Then
                    Me.RittenField = value
                    Me.RaisePropertyChanged("Ritten")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The contract Name joins the outer class name and Rit with a dot, and the XML items must
        ''' carry exactly that name to bind to this type. Its RaisePropertyChanged comes from the
        ''' base OpvragenBeschikbareRittenResponseRit.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
        <System.SerializableAttribute(),
         System.Diagnostics.DebuggerStepThroughAttribute(),
         DataContractAttribute(Name:="OpvragenBeschikbareRittenResponse.Rit", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>
        Public Class Rit
            Inherits BrireTix.ref.nl.skv.kvs.v3.OpvragenBeschikbareRittenResponseRit

            ''' <summary>
            ''' OptionalField keeps older streams that lack HandelaarNaam readable, leaving the
            ''' field Nothing.
            ''' </summary>
            <OptionalFieldAttribute()>
            Private HandelaarNaamField As String

            <DataMemberAttribute()>
            Public Property HandelaarNaam() As String
                Get
                    Return Me.HandelaarNaamField
                End Get
                Set
                    ' Raises HandelaarNaam through the inherited RaisePropertyChanged when a
                    ' different string reference arrives.
                    If (Object.ReferenceEquals(Me.HandelaarNaamField, value) <> True) Then
                        Me.HandelaarNaamField = value
                        Me.RaisePropertyChanged("HandelaarNaam")
                    End If
                End Set
            End Property
        End Class
    End Class

    ''' <summary>
    ''' The most detailed reply in this set: a date, a name, a Kalveren array, Kenteken,
    ''' OpmerkingenRit, the RitId Guid and a 64-bit RitNummer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     DataContractAttribute(Name:="OpvragenRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>
    Public Class OpvragenRitResponse
        Inherits BrireTix.ref.nl.skv.kvs.v3.BaseResponse

        ''' <summary>
        ''' Date is a value type, so a missing element leaves DateTime.MinValue rather than Nothing;
        ''' callers cannot tell "absent" from that value.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private AanmeldDatumField As Date

        <OptionalFieldAttribute()>
        Private HandelaarNaamField As String

        ''' <summary>
        ''' Element type OpvragenRitResponseKalf differs from the VerwijderenRitResponseKalf used by
        ''' VerwijderenRitResponse, so the two arrays are not interchangeable.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private KalverenField() As OpvragenRitResponseKalf

        <OptionalFieldAttribute()>
        Private KentekenField As String

        <OptionalFieldAttribute()>
        Private OpmerkingenRitField As String

        <OptionalFieldAttribute()>
        Private RitIdField As System.Guid

        ''' <summary>
        ''' Long holds the full 64-bit range, so values above Integer.MaxValue can be read without
        ''' overflow.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private RitNummerField As Long

        <DataMemberAttribute()>
        Public Property AanmeldDatum() As Date
            Get
                Return Me.AanmeldDatumField
            End Get
            Set
                ' DateTime.Equals compares ticks only. Two dates with equal ticks but a different
                ' Kind count as equal, and the assignment raises no AanmeldDatum event.
                If (Me.AanmeldDatumField.Equals(value) <> True) Then
                    Me.AanmeldDatumField = value
                    Me.RaisePropertyChanged("AanmeldDatum")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property HandelaarNaam() As String
            Get
                Return Me.HandelaarNaamField
            End Get
            Set
                ' Identity check: a new string with the same text still raises HandelaarNaam.
                If (Object.ReferenceEquals(Me.HandelaarNaamField, value) <> True) Then
                    Me.HandelaarNaamField = value
                    Me.RaisePropertyChanged("HandelaarNaam")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property Kalveren() As OpvragenRitResponseKalf()
            Get
                Return Me.KalverenField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KalverenField, value) <> True) Then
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
                If (Object.ReferenceEquals(Me.KentekenField, value) <> True) Then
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
                If (Object.ReferenceEquals(Me.OpmerkingenRitField, value) <> True) Then
                    Me.OpmerkingenRitField = value
                    Me.RaisePropertyChanged("OpmerkingenRit")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property RitId() As System.Guid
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

        <DataMemberAttribute()>
        Public Property RitNummer() As Long
            Get
                Return Me.RitNummerField
            End Get
            Set
                ' Value comparison on Long: assigning 42 when 42 is already stored raises nothing.
                If (Me.RitNummerField.Equals(value) <> True) Then
                    Me.RitNummerField = value
                    Me.RaisePropertyChanged("RitNummer")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply carrying only a RitId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     DataContractAttribute(Name:="OntvangenRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>
    Public Class OntvangenRitResponse
        Inherits BrireTix.ref.nl.skv.kvs.v3.BaseResponse

        <OptionalFieldAttribute()>
        Private RitIdField As System.Guid

        <DataMemberAttribute()>
        Public Property RitId() As System.Guid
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
    ''' Same members as OphalenRitKlaarResponse, an integer count and a RitId, but with its own
    ''' contract Name, so the two cannot stand in for each other when deserializing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     SerializableAttribute(),
     DebuggerStepThroughAttribute(),
     DataContractAttribute(Name:="OntvangenRitKlaarResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>
    Public Class OntvangenRitKlaarResponse
        Inherits BrireTix.ref.nl.skv.kvs.v3.BaseResponse

        ''' <summary>
        ''' Defaults to 0 when absent, the same as an explicit zero count.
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
                ' A change from 0 to 12 raises AantalKalveren once; a later 12 raises nothing.
                If (Me.AantalKalverenField.Equals(value) <> True) Then
                    Me.AantalKalverenField = value
                    Me.RaisePropertyChanged("AantalKalveren")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property RitId() As System.Guid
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
    ''' Reply listing AfkeurGewicht items with a separate AantalCodes count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     DataContractAttribute(Name:="OpvragenAfkeurGewichtsklasseResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>
    Public Class OpvragenAfkeurGewichtsklasseResponse
        Inherits BrireTix.ref.nl.skv.kvs.v3.BaseResponse

        ''' <summary>
        ''' Integer count carried independently of AfkeurGewichtList; no code here compares the two.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private AantalCodesField As Integer

        ''' <summary>
        ''' Nothing when the reply omits the list, so check for Nothing before reading Length or
        ''' looping.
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
                ' Raises AfkeurGewichtList only when a different array reference replaces the
                ' current one.
                If (Object.ReferenceEquals(Me.AfkeurGewichtListField, value) <> True) Then
                    Me.AfkeurGewichtListField = value
                    Me.RaisePropertyChanged("AfkeurGewichtList")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply with the same shape as OpvragenAfkeurGewichtsklasseResponse, but with AfkeurGezondheid
    ''' items in place of AfkeurGewicht.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     DataContractAttribute(Name:="OpvragenAfkeurGezondheidResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>
    Public Class OpvragenAfkeurGezondheidResponse
        Inherits BrireTix.ref.nl.skv.kvs.v3.BaseResponse

        <OptionalFieldAttribute()>
        Private AantalCodesField As Integer

        ''' <summary>
        ''' Left Nothing if the reply has no list; an empty XML list gives a zero-length array.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private AfkeurGezondheidListField() As AfkeurGezondheid

        <DataMemberAttribute()>
        Public Property AantalCodes() As Integer
            Get
                Return Me.AantalCodesField
            End Get
            Set
                ' Value comparison: setting the stored count again raises no AantalCodes event.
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
                If (Object.ReferenceEquals(Me.AfkeurGezondheidListField, value) <> True) Then
                    Me.AfkeurGezondheidListField = value
                    Me.RaisePropertyChanged("AfkeurGezondheidList")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply carrying the RitId Guid and RitNummer for an AanmakenDummyRit call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     DataContractAttribute(Name:="AanmakenDummyRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>
    Public Class AanmakenDummyRitResponse
        Inherits BrireTix.ref.nl.skv.kvs.v3.BaseResponse

        <OptionalFieldAttribute()>
        Private RitIdField As System.Guid

        ''' <summary>
        ''' Defaults to 0 when absent, so a reply without RitNummer cannot be told apart from one
        ''' that sends 0.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private RitNummerField As Long

        <DataMemberAttribute()>
        Public Property RitId() As System.Guid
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
    End Class

    ''' <summary>
    ''' Reply carrying the Token string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     DataContractAttribute(Name:="AuthenticatieResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Response")>
    Public Class AuthenticatieResponse
        Inherits BrireTix.ref.nl.skv.kvs.v3.BaseResponse

        ''' <summary>
        ''' Kept exactly as received; nothing here trims, validates or expires it.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private TokenField As String

        <DataMemberAttribute()>
        Public Property Token() As String
            Get
                Return Me.TokenField
            End Get
            Set
                ' Identity check: replacing the token with a new string of the same text still
                ' raises Token.
                If (Object.ReferenceEquals(Me.TokenField, value) <> True) Then
                    Me.TokenField = value
                    Me.RaisePropertyChanged("Token")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Contract in the General namespace with FoutCode, FoutMelding and Referentie strings. It
    ''' derives from Object rather than BaseResponse, so it declares its own PropertyChanged event
    ''' and RaisePropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     DataContractAttribute(Name:="Melding", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.General")>
    Public Class Melding
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged, System.Runtime.Serialization.IExtensibleDataObject

        ''' <summary>
        ''' NonSerialized keeps this bag out of the SerializableAttribute formatter path. The
        ''' DataContractSerializer fills it through IExtensibleDataObject with XML elements it
        ''' cannot map, then writes them back when the object is serialized again.
        ''' </summary>
        <System.NonSerialized()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Left Nothing when the reply has no FoutCode, so code that tests for a code must handle
        ''' Nothing.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private FoutCodeField As String

        <OptionalFieldAttribute()>
        Private FoutMeldingField As String

        <OptionalFieldAttribute()>
        Private ReferentieField As String

        ''' <summary>
        ''' Unlike the data-member properties, this setter assigns with no comparison and raises no
        ''' notification.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property FoutCode() As String
            Get
                Return Me.FoutCodeField
            End Get
            Set
                ' Identity check as in the response classes; Nothing over Nothing raises no
                ' FoutCode event.
                If (Object.ReferenceEquals(Me.FoutCodeField, value) <> True) Then
                    Me.FoutCodeField = value
                    Me.RaisePropertyChanged("FoutCode")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property FoutMelding() As String
            Get
                Return Me.FoutMeldingField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FoutMeldingField, value) <> True) Then
                    Me.FoutMeldingField = value
                    Me.RaisePropertyChanged("FoutMelding")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property Referentie() As String
            Get
                Return Me.ReferentieField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReferentieField, value) <> True) Then
                    Me.ReferentieField = value
                    Me.RaisePropertyChanged("Referentie")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Declared here because Melding does not inherit the notification machinery that the
        ''' response classes get from BaseResponse.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so only this class and its subclasses can raise the event; every data-member
        ''' setter in this class routes its notification through here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' VB's RaiseEvent does nothing when no handler is attached, so setters may call this
            ' during deserialization before anyone subscribes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Item type of VerwijderenRitResponse.Kalveren. Its contract Name is
    ''' VerwijderenRitResponse.Kalf, in a namespace without the V3 segment the response classes use,
    ''' and incoming items must carry exactly that name and namespace to bind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     SerializableAttribute(),
     DebuggerStepThroughAttribute(),
     DataContractAttribute(Name:="VerwijderenRitResponse.Kalf", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
    Public Class VerwijderenRitResponseKalf
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged, System.Runtime.Serialization.IExtensibleDataObject

        ''' <summary>
        ''' Excluded from the SerializableAttribute formatter path; the DataContractSerializer
        ''' stores unmapped XML here and writes it back out on reserialization.
        ''' </summary>
        <NonSerialized()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        <OptionalFieldAttribute()>
        Private LandcodeField As String

        <OptionalFieldAttribute()>
        Private LevensnummerField As String

        ''' <summary>
        ''' Plain get and set with no change check or event, matching the ExtensionData property in
        ''' Melding.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property Landcode() As String
            Get
                Return Me.LandcodeField
            End Get
            Set
                ' Identity check: a new string equal in text still raises Landcode, while Nothing
                ' over Nothing does not.
                If (Object.ReferenceEquals(Me.LandcodeField, value) <> True) Then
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
                If (Object.ReferenceEquals(Me.LevensnummerField, value) <> True) Then
                    Me.LevensnummerField = value
                    Me.RaisePropertyChanged("Levensnummer")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Own event, because this class derives from Object and not from BaseResponse.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent is a no-op without handlers, so calls made while the serializer sets Landcode
        ''' and Levensnummer cost nothing when nobody listens.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
