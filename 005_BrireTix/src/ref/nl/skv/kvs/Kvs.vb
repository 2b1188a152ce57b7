' Holds the request and response message classes that the data contract serializer writes to and
' reads from the service, under the contract names and namespaces given in each DataContract
' attribute. The request classes cover registering and removing a Kalf, creating, querying,
' receiving and finishing a Rit, and fetching rejection lists. They inherit from BaseRequest, and
' every response is read as a BaseResponse subtype. Every DataMember setter works the same way: it
' compares the new value with the backing field, stores it only if it differs, and then raises
' PropertyChanged with the property name. The nested Kalf class and BaseResponse implement
' INotifyPropertyChanged and IExtensibleDataObject themselves. Nothing here checks ranges, formats
' or required values; whatever a caller assigns is what gets serialized.
Namespace ref.nl.skv.kvs

    ''' <summary>
    ''' The contract name and namespace in this attribute are what go on the wire, so renaming the
    ''' VB class leaves messages unchanged, but editing either string changes the contract.
    ''' DebuggerStepThrough makes the debugger step over these accessors, so set a breakpoint inside
    ''' one if a setter has to be traced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RegistrerenKalfRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Request")>  _
    Public Class RegistrerenKalfRequest
        Inherits Global.BrireTix.ref.nl.skv.kvs.BaseRequest

        ''' <summary>
        ''' OptionalField only matters to the runtime formatters enabled by Serializable: a stream
        ''' without this field deserializes without error and leaves the field at its type default.
        ''' The data contract serializer ignores this attribute and works only through the
        ''' DataMember properties below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GeslachtField As Global.BrireTix.ref.nl.skv.kvs.KalfGeslacht

        ''' <summary>
        ''' Typed as StatusOk here, whereas the nested Kalf under OntvangenRitRequest declares
        ''' GeslachtOk as Boolean, so values cannot be copied between the two classes without an
        ''' explicit conversion.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GeslachtOkField As Global.BrireTix.ref.nl.skv.kvs.StatusOk

        ''' <summary>
        ''' As a Boolean it always has a value. The DataMember keeps the default EmitDefaultValue,
        ''' so an object that was never set still sends False, and the receiver cannot tell "not
        ''' set" from False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GezondField As Boolean

        ''' <summary>
        ''' Strings may be Nothing. The data contract serializer writes Nothing as a nil element
        ''' rather than omitting it, and an empty string is sent as an empty element, which is a
        ''' different value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HaarkleurField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HaarkleurOkField As Global.BrireTix.ref.nl.skv.kvs.StatusOk

        ''' <summary>
        ''' When never assigned, this holds Date.MinValue, and that value is serialized as-is,
        ''' because no check here rejects an unset load time.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LaadDatumTijdField As Date

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LaadlocatieUBNField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LandcodeField As String

        ''' <summary>
        ''' No range check: zero, negative or very large day counts are stored and sent exactly as
        ''' assigned.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LevensdagenField As Integer

        ''' <summary>
        ''' A plain flag stored next to Levensdagen; nothing in this class ties the two together or
        ''' changes one when the other is set.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LevensdagenRvOField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LevensnummerField As String

        ''' <summary>
        ''' A yes/no flag, not a weight: any weight figure has to be turned into True or False
        ''' before it is assigned here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MeerDan36KgField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpmerkingenKalfField As String

        ''' <summary>
        ''' Identifies the Rit this registration belongs to. When unset, the Guid default is sent,
        ''' because the property has no required or omit-default setting.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid

        '''<summary>
        '''Geslacht van het kalf
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Geslacht() As Global.BrireTix.ref.nl.skv.kvs.KalfGeslacht
            Get
                Return Me.GeslachtField
            End Get
            Set(value As Global.BrireTix.ref.nl.skv.kvs.KalfGeslacht)
                ' For value types, Equals compares values. Setting Geslacht to the value it
                ' already holds does nothing, so two identical assignments in a row raise
                ' PropertyChanged only once.
                If (Me.GeslachtField.Equals(value) <> True) Then
                    Me.GeslachtField = value
                    ' The event is raised after the field is written, so a handler that reads
                    ' Geslacht sees the new value. Swapping these two lines would hand listeners
                    ' the stale value.
                    Me.RaisePropertyChanged("Geslacht")
                End If
            End Set
        End Property

        '''<summary>
        '''Geslacht van het kalf is OK/afgekeurd
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property GeslachtOk() As Global.BrireTix.ref.nl.skv.kvs.StatusOk
            Get
                Return Me.GeslachtOkField
            End Get
            Set(value As Global.BrireTix.ref.nl.skv.kvs.StatusOk)
                ' Same value comparison as Geslacht: re-assigning the current StatusOk is a silent
                ' no-op.
                If (Me.GeslachtOkField.Equals(value) <> True) Then
                    Me.GeslachtOkField = value
                    Me.RaisePropertyChanged("GeslachtOk")
                End If
            End Set
        End Property

        '''<summary>
        '''Gezondheid van het kalf
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Gezond() As Boolean
            Get
                Return Me.GezondField
            End Get
            Set(value As Boolean)
                ' Changing False to True stores the value and raises "Gezond"; assigning True
                ' again afterwards raises nothing.
                If (Me.GezondField.Equals(value) <> True) Then
                    Me.GezondField = value
                    Me.RaisePropertyChanged("Gezond")
                End If
            End Set
        End Property

        '''<summary>
        '''Haarkleur van het kalf
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Haarkleur() As String
            Get
                Return Me.HaarkleurField
            End Get
            Set(value As String)
                ' ReferenceEquals compares string instances, not text. Suppose the field holds a
                ' string and the caller assigns a new String built from the same characters: the
                ' instances differ, so the field is replaced and "Haarkleur" is raised even though
                ' the text is the same. Assigning the very same instance, or Nothing when the
                ' field is already Nothing, is skipped.
                If (Object.ReferenceEquals(Me.HaarkleurField, value) <> True) Then
                    Me.HaarkleurField = value
                    Me.RaisePropertyChanged("Haarkleur")
                End If
            End Set
        End Property

        '''<summary>
        '''Haarkleur van het kalf is OK/afgekeurd
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property HaarkleurOk() As Global.BrireTix.ref.nl.skv.kvs.StatusOk
            Get
                Return Me.HaarkleurOkField
            End Get
            Set(value As Global.BrireTix.ref.nl.skv.kvs.StatusOk)
                ' A value comparison on StatusOk, so only a real change of status raises
                ' "HaarkleurOk".
                If (Me.HaarkleurOkField.Equals(value) <> True) Then
                    Me.HaarkleurOkField = value
                    Me.RaisePropertyChanged("HaarkleurOk")
                End If
            End Set
        End Property

        '''<summary>
        '''Datum en tijd van laden
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property LaadDatumTijd() As Date
            Get
                Return Me.LaadDatumTijdField
            End Get
            Set(value As Date)
                ' Date.Equals compares ticks and ignores Kind. Assigning the same clock time with
                ' Kind Utc over a stored Local value counts as no change: the field keeps its old
                ' Kind and no event fires.
                If (Me.LaadDatumTijdField.Equals(value) <> True) Then
                    Me.LaadDatumTijdField = value
                    Me.RaisePropertyChanged("LaadDatumTijd")
                End If
            End Set
        End Property

        '''<summary>
        '''Laadlocatie UBN
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property LaadlocatieUBN() As String
            Get
                Return Me.LaadlocatieUBNField
            End Get
            Set(value As String)
                ' The same instance check as Haarkleur. A UBN string that is re-read or trimmed
                ' into a new instance raises the event even when its text is unchanged.
                If (Object.ReferenceEquals(Me.LaadlocatieUBNField, value) <> True) Then
                    Me.LaadlocatieUBNField = value
                    Me.RaisePropertyChanged("LaadlocatieUBN")
                End If
            End Set
        End Property

        '''<summary>
        '''ISO landcode
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Landcode() As String
            Get
                Return Me.LandcodeField
            End Get
            Set(value As String)
                ' The landcode is not checked against any list, and neither its length nor its
                ' case is normalized; what is stored is sent.
                If (Object.ReferenceEquals(Me.LandcodeField, value) <> True) Then
                    Me.LandcodeField = value
                    Me.RaisePropertyChanged("Landcode")
                End If
            End Set
        End Property

        '''<summary>
        '''Levensdagen van het kalf
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Levensdagen() As Integer
            Get
                Return Me.LevensdagenField
            End Get
            Set(value As Integer)
                ' A value comparison on Integer: going from 10 to 10 raises nothing, while going
                ' from 10 to 11 stores 11 and raises "Levensdagen".
                If (Me.LevensdagenField.Equals(value) <> True) Then
                    Me.LevensdagenField = value
                    Me.RaisePropertyChanged("Levensdagen")
                End If
            End Set
        End Property

        '''<summary>
        '''Levensdagen is geraadpleegd bij verstrekende organisatie
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property LevensdagenRvO() As Boolean
            Get
                Return Me.LevensdagenRvOField
            End Get
            Set(value As Boolean)
                ' As with the other Boolean flags, only a flip between True and False raises the
                ' event.
                If (Me.LevensdagenRvOField.Equals(value) <> True) Then
                    Me.LevensdagenRvOField = value
                    Me.RaisePropertyChanged("LevensdagenRvO")
                End If
            End Set
        End Property

        '''<summary>
        '''Levensnummer van het kalf
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Levensnummer() As String
            Get
                Return Me.LevensnummerField
            End Get
            Set(value As String)
                ' An instance comparison, so a Levensnummer rebuilt from the same digits still
                ' counts as a change. The format of the number is not validated here.
                If (Object.ReferenceEquals(Me.LevensnummerField, value) <> True) Then
                    Me.LevensnummerField = value
                    Me.RaisePropertyChanged("Levensnummer")
                End If
            End Set
        End Property

        '''<summary>
        '''Gewicht van het kalf
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property MeerDan36Kg() As Boolean
            Get
                Return Me.MeerDan36KgField
            End Get
            Set(value As Boolean)
                ' Raises "MeerDan36Kg" only when the flag actually flips.
                If (Me.MeerDan36KgField.Equals(value) <> True) Then
                    Me.MeerDan36KgField = value
                    Me.RaisePropertyChanged("MeerDan36Kg")
                End If
            End Set
        End Property

        '''<summary>
        '''Opmerkingen bij het kalf
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property OpmerkingenKalf() As String
            Get
                Return Me.OpmerkingenKalfField
            End Get
            Set(value As String)
                ' Free text, with no length limit applied in this class; Nothing and an empty
                ' string are both accepted and serialize differently.
                If (Object.ReferenceEquals(Me.OpmerkingenKalfField, value) <> True) Then
                    Me.OpmerkingenKalfField = value
                    Me.RaisePropertyChanged("OpmerkingenKalf")
                End If
            End Set
        End Property

        '''<summary>
        '''Rit ID.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property RitId() As System.Guid
            Get
                Return Me.RitIdField
            End Get
            Set(value As System.Guid)
                ' Guid.Equals compares all sixteen bytes, so only an assignment that changes the
                ' identifier raises "RitId".
                If (Me.RitIdField.Equals(value) <> True) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Identifies the Kalf only by the pair Landcode and Levensnummer. Both are plain strings sent
    ''' as-is, so they must match exactly the values used when the calf was registered.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="VerwijderenKalfRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Request")>  _
    Public Class VerwijderenKalfRequest
        Inherits Global.BrireTix.ref.nl.skv.kvs.BaseRequest

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LandcodeField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LevensnummerField As String

        '''<summary>
        '''ISO landcode
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Landcode() As String
            Get
                Return Me.LandcodeField
            End Get
            Set(value As String)
                ' An instance comparison like the other string setters; the event can fire for
                ' equal text carried in a new string.
                If (Object.ReferenceEquals(Me.LandcodeField, value) <> True) Then
                    Me.LandcodeField = value
                    Me.RaisePropertyChanged("Landcode")
                End If
            End Set
        End Property

        '''<summary>
        '''Levensnummer van het kalf
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Levensnummer() As String
            Get
                Return Me.LevensnummerField
            End Get
            Set(value As String)
                ' Raises "Levensnummer" after the field update so listeners see the new number.
                If (Object.ReferenceEquals(Me.LevensnummerField, value) <> True) Then
                    Me.LevensnummerField = value
                    Me.RaisePropertyChanged("Levensnummer")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Declares no members of its own and carries only what BaseRequest provides. Its distinct
    ''' contract name is what separates it on the wire from the other member-less requests below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenBeschikbareRittenRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Request")>  _
    Public Class OpvragenBeschikbareRittenRequest
        Inherits Global.BrireTix.ref.nl.skv.kvs.BaseRequest

    End Class

    '''<summary>
    '''Haalt de gegevens op van een ingepland rit
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Request")>  _
    Public Class OpvragenRitRequest
        Inherits Global.BrireTix.ref.nl.skv.kvs.BaseRequest

        ''' <summary>
        ''' The only payload of OpvragenRitRequest: the Rit to look up. An unset value is still
        ''' sent, as the Guid default.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid

        '''<summary>
        '''Rit ID
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property RitId() As System.Guid
            Get
                Return Me.RitIdField
            End Get
            Set(value As System.Guid)
                ' Raises "RitId" only when the Guid actually changes.
                If (Me.RitIdField.Equals(value) <> True) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property
    End Class

    '''<summary>
    '''Vastleggen ontvangen rit op uw adres
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OntvangenRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Request")>  _
    Public Class OntvangenRitRequest
        Inherits Global.BrireTix.ref.nl.skv.kvs.BaseRequest

        ''' <summary>
        ''' An array of the nested Kalf class, not of RegistrerenKalfRequest. The two classes have
        ''' different member sets and types, for example GeslachtOk, so values must be copied member
        ''' by member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KalverenField() As Kalf

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid

        '''<summary>
        '''Lijst met kalvmeldingen.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Kalveren() As Kalf()
            Get
                Return Me.KalverenField
            End Get
            Set(value As Kalf())
                ' The array itself is compared by reference and stored without copying, so the
                ' request shares the caller's array. Writing Kalveren(0) = otherKalf changes the
                ' request without any event, while assigning a new array raises "Kalveren".
                ' Nothing and a zero-length array are different values and serialize differently.
                If (Object.ReferenceEquals(Me.KalverenField, value) <> True) Then
                    Me.KalverenField = value
                    Me.RaisePropertyChanged("Kalveren")
                End If
            End Set
        End Property

        '''<summary>
        '''Rit ID
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property RitId() As System.Guid
            Get
                Return Me.RitIdField
            End Get
            Set(value As System.Guid)
                ' Raises "RitId" only on a real change of the Guid.
                If (Me.RitIdField.Equals(value) <> True) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Serialized under the nested contract name "OntvangenRitRequest.Kalf". It inherits from
        ''' Object rather than BaseRequest, so it declares its own ExtensionData, event and
        ''' RaisePropertyChanged. Changes to a Kalf inside Kalveren raise only this Kalf's event;
        ''' nothing is forwarded to the enclosing OntvangenRitRequest.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
         System.SerializableAttribute(),
         System.Diagnostics.DebuggerStepThroughAttribute(),
         System.Runtime.Serialization.DataContractAttribute(Name:="OntvangenRitRequest.Kalf", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Request")>
        Public Class Kalf
            Inherits Object
            Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

            ''' <summary>
            ''' NonSerialized keeps the runtime formatters from writing this field, so a binary copy
            ''' of a Kalf drops any unknown elements. Only the data contract serializer fills and
            ''' re-emits it, through ExtensionData.
            ''' </summary>
            <System.NonSerializedAttribute()>
            Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

            ''' <summary>
            ''' A code string that is not checked against any list in this class; Nothing is sent as
            ''' nil.
            ''' </summary>
            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private AfkeurGewichtklasseCodeField As String

            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private AfkeurGezondheidCodeField As String

            ''' <summary>
            ''' A Boolean here, unlike the StatusOk-typed GeslachtOk on RegistrerenKalfRequest;
            ''' unset reads as False.
            ''' </summary>
            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private GeslachtOkField As Boolean

            ''' <summary>
            ''' Unset and False are the same value, so a Kalf that was never marked is serialized as
            ''' not Gezond.
            ''' </summary>
            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private GezondField As Boolean

            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private HaarkleurOkField As Boolean

            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private LandcodeField As String

            ''' <summary>
            ''' An Integer with no range check; negative values pass through unchanged.
            ''' </summary>
            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private LevensdagenField As Integer

            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private LevensnummerField As String

            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private MeerDan36KgField As Boolean

            ''' <summary>
            ''' Unset means Date.MinValue, which is serialized like any other date.
            ''' </summary>
            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private OntvangstDatumTijdField As Date

            ''' <summary>
            ''' Holds the elements the data contract serializer read but could not map to a
            ''' DataMember, and writes them back when the object is serialized again, so unknown
            ''' data survives a read-modify-send round trip.
            ''' </summary>
            Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
                Get
                    Return Me.extensionDataField
                End Get
                Set(value As System.Runtime.Serialization.ExtensionDataObject)
                    ' Unlike the DataMember setters, this one has no equality check and raises no
                    ' PropertyChanged, so listeners are never told when extension data is
                    ' replaced.
                    Me.extensionDataField = value
                End Set
            End Property

            <System.Runtime.Serialization.DataMemberAttribute()>
            Public Property AfkeurGewichtklasseCode() As String
                Get
                    Return Me.AfkeurGewichtklasseCodeField
                End Get
                Set(value As String)
                    ' An instance comparison on the string: equal text in a new instance still
                    ' raises "AfkeurGewichtklasseCode".
                    If (Object.ReferenceEquals(Me.AfkeurGewichtklasseCodeField, value) <> True) Then
                        Me.AfkeurGewichtklasseCodeField = value
                        Me.RaisePropertyChanged("AfkeurGewichtklasseCode")
                    End If
                End Set
            End Property

            '''<summary>
            '''Code van de ingevoerde gezondheidsafkeur indien deze kalf is afgekeurd op gezondheid
            '''</summary>
            <System.Runtime.Serialization.DataMemberAttribute()>
            Public Property AfkeurGezondheidCode() As String
                Get
                    Return Me.AfkeurGezondheidCodeField
                End Get
                Set(value As String)
                    ' The same instance check as AfkeurGewichtklasseCode; no link between this
                    ' code and Gezond is enforced, so both can be set in any combination.
                    If (Object.ReferenceEquals(Me.AfkeurGezondheidCodeField, value) <> True) Then
                        Me.AfkeurGezondheidCodeField = value
                        Me.RaisePropertyChanged("AfkeurGezondheidCode")
                    End If
                End Set
            End Property

            '''<summary>
            '''Is het geslacht van het kalf dat door de CC is waargenomen OK Ja/Nee
            '''</summary>
            <System.Runtime.Serialization.DataMemberAttribute()>
            Public Property GeslachtOk() As Boolean
                Get
                    Return Me.GeslachtOkField
                End Get
                Set(value As Boolean)
                    ' Only a flip between True and False raises "GeslachtOk".
                    If (Me.GeslachtOkField.Equals(value) <> True) Then
                        Me.GeslachtOkField = value
                        Me.RaisePropertyChanged("GeslachtOk")
                    End If
                End Set
            End Property

            '''<summary>
            '''Is de gezondheid van het kalf Gezond (True) of Afgekeurd (False)
            '''</summary>
            <System.Runtime.Serialization.DataMemberAttribute()>
            Public Property Gezond() As Boolean
                Get
                    Return Me.GezondField
                End Get
                Set(value As Boolean)
                    ' Assigning the current value is a no-op; only a change raises "Gezond".
                    If (Me.GezondField.Equals(value) <> True) Then
                        Me.GezondField = value
                        Me.RaisePropertyChanged("Gezond")
                    End If
                End Set
            End Property

            '''<summary>
            '''Is de haarkleur van het kalf dat door de CC is waargenomen OK Ja/Nee
            '''</summary>
            <System.Runtime.Serialization.DataMemberAttribute()>
            Public Property HaarkleurOk() As Boolean
                Get
                    Return Me.HaarkleurOkField
                End Get
                Set(value As Boolean)
                    ' Raises "HaarkleurOk" only on a real change.
                    If (Me.HaarkleurOkField.Equals(value) <> True) Then
                        Me.HaarkleurOkField = value
                        Me.RaisePropertyChanged("HaarkleurOk")
                    End If
                End Set
            End Property

            '''<summary>
            '''ISO landcode
            '''</summary>
            <System.Runtime.Serialization.DataMemberAttribute()>
            Public Property Landcode() As String
                Get
                    Return Me.LandcodeField
                End Get
                Set(value As String)
                    ' An instance comparison; the string is stored unvalidated.
                    If (Object.ReferenceEquals(Me.LandcodeField, value) <> True) Then
                        Me.LandcodeField = value
                        Me.RaisePropertyChanged("Landcode")
                    End If
                End Set
            End Property

            '''<summary>
            '''Levensdagen van het kalf
            '''</summary>
            <System.Runtime.Serialization.DataMemberAttribute()>
            Public Property Levensdagen() As Integer
                Get
                    Return Me.LevensdagenField
                End Get
                Set(value As Integer)
                    ' Going from 5 to 5 does nothing, and going from 5 to 6 raises "Levensdagen".
                    If (Me.LevensdagenField.Equals(value) <> True) Then
                        Me.LevensdagenField = value
                        Me.RaisePropertyChanged("Levensdagen")
                    End If
                End Set
            End Property

            '''<summary>
            '''Levensnummer van het kalf
            '''</summary>
            <System.Runtime.Serialization.DataMemberAttribute()>
            Public Property Levensnummer() As String
                Get
                    Return Me.LevensnummerField
                End Get
                Set(value As String)
                    ' Equal digits in a new string instance still count as a change.
                    If (Object.ReferenceEquals(Me.LevensnummerField, value) <> True) Then
                        Me.LevensnummerField = value
                        Me.RaisePropertyChanged("Levensnummer")
                    End If
                End Set
            End Property

            '''<summary>
            '''Weegt het kalf meer dan 36 kg
            '''</summary>
            <System.Runtime.Serialization.DataMemberAttribute()>
            Public Property MeerDan36Kg() As Boolean
                Get
                    Return Me.MeerDan36KgField
                End Get
                Set(value As Boolean)
                    ' Raises "MeerDan36Kg" only when the flag flips.
                    If (Me.MeerDan36KgField.Equals(value) <> True) Then
                        Me.MeerDan36KgField = value
                        Me.RaisePropertyChanged("MeerDan36Kg")
                    End If
                End Set
            End Property

            <System.Runtime.Serialization.DataMemberAttribute()>
            Public Property OntvangstDatumTijd() As Date
                Get
                    Return Me.OntvangstDatumTijdField
                End Get
                Set(value As Date)
                    ' As with LaadDatumTijd, Equals ignores Kind, so re-assigning the same ticks
                    ' with a different Kind is dropped and the old Kind stays.
                    If (Me.OntvangstDatumTijdField.Equals(value) <> True) Then
                        Me.OntvangstDatumTijdField = value
                        Me.RaisePropertyChanged("OntvangstDatumTijd")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Declared separately from the enclosing request's notification, so subscribers must
            ''' attach to each Kalf instance individually.
            ''' </summary>
            Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

            ''' <summary>
            ''' Protected, so a derived class can raise notifications too. Every setter calls it
            ''' only after the backing field has been updated.
            ''' </summary>
            Protected Sub RaisePropertyChanged(ByVal propertyName As String)
                ' VB's RaiseEvent does nothing when no handler is attached, so setters never fail
                ' for lack of subscribers. Handlers run synchronously before the setter returns,
                ' and an exception thrown in a handler propagates out of the setter after the
                ' field has already changed.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End Sub
        End Class
    End Class

    ''' <summary>
    ''' Carries only the RitId, which the request passes to the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OntvangenRitKlaarRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Request")>  _
    Public Class OntvangenRitKlaarRequest
        Inherits Global.BrireTix.ref.nl.skv.kvs.BaseRequest

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid

        '''<summary>
        '''Rit ID
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property RitId() As System.Guid
            Get
                Return Me.RitIdField
            End Get
            Set(value As System.Guid)
                ' Raises "RitId" only when the Guid changes.
                If (Me.RitIdField.Equals(value) <> True) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property
    End Class

    '''<summary>
    '''Geeft een lijst met Kalf afkeur op gewichtsklasse
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenAfkeurGewichtsklasseRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Request")>  _
    Public Class OpvragenAfkeurGewichtsklasseRequest
        Inherits Global.BrireTix.ref.nl.skv.kvs.BaseRequest

    End Class

    '''<summary>
    '''Geeft een lijst met Kalf afkeur op gezondheidsafkeur
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenAfkeurGezondheidRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Request")>  _
    Public Class OpvragenAfkeurGezondheidRequest
        Inherits Global.BrireTix.ref.nl.skv.kvs.BaseRequest

    End Class

    ''' <summary>
    ''' All four members are strings, including VerwachteEindtijdRit, so no date or time format is
    ''' enforced here; the caller must produce whatever text form the service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AanmakenRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Request")>  _
    Public Class AanmakenRitRequest
        Inherits Global.BrireTix.ref.nl.skv.kvs.BaseRequest

        ''' <summary>
        ''' A plain string, not checked for length or digits.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BestemmingsUBNField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KentekenField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpmerkingenRitField As String

        ''' <summary>
        ''' Kept as text rather than Date, so an unparseable value is only caught, if at all, on the
        ''' receiving side.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VerwachteEindtijdRitField As String

        '''<summary>
        '''UBN ID
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property BestemmingsUBN() As String
            Get
                Return Me.BestemmingsUBNField
            End Get
            Set(value As String)
                ' The usual instance comparison: equal text in a new string raises
                ' "BestemmingsUBN" again.
                If (Object.ReferenceEquals(Me.BestemmingsUBNField, value) <> True) Then
                    Me.BestemmingsUBNField = value
                    Me.RaisePropertyChanged("BestemmingsUBN")
                End If
            End Set
        End Property

        '''<summary>
        '''Kenteken
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Kenteken() As String
            Get
                Return Me.KentekenField
            End Get
            Set(value As String)
                ' Stored exactly as given, without trimming or case normalization.
                If (Object.ReferenceEquals(Me.KentekenField, value) <> True) Then
                    Me.KentekenField = value
                    Me.RaisePropertyChanged("Kenteken")
                End If
            End Set
        End Property

        '''<summary>
        '''Opmerkingen rit
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property OpmerkingenRit() As String
            Get
                Return Me.OpmerkingenRitField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.OpmerkingenRitField, value) <> True) Then
                    Me.OpmerkingenRitField = value
                    Me.RaisePropertyChanged("OpmerkingenRit")
                End If
            End Set
        End Property

        '''<summary>
        '''Verwachteeindtijd rit.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property VerwachteEindtijdRit() As String
            Get
                Return Me.VerwachteEindtijdRitField
            End Get
            Set(value As String)
                ' Raises "VerwachteEindtijdRit" when the string instance changes, even if the text
                ' is the same.
                If (Object.ReferenceEquals(Me.VerwachteEindtijdRitField, value) <> True) Then
                    Me.VerwachteEindtijdRitField = value
                    Me.RaisePropertyChanged("VerwachteEindtijdRit")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The KnownType list tells the data contract serializer which derived types may appear where a
    ''' BaseResponse is declared. A response subclass missing from this list fails to deserialize
    ''' through a BaseResponse-typed member, so any new subclass must be added here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Global.BrireTix.ref.nl.skv.kvs.OpvragenActiveRitResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Global.BrireTix.ref.nl.skv.kvs.VerwijderenRitResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Global.BrireTix.ref.nl.skv.kvs.OphalenRitKlaarResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Global.BrireTix.ref.nl.skv.kvs.RegistrerenKalfResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Global.BrireTix.ref.nl.skv.kvs.VerwijderenKalfResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Global.BrireTix.ref.nl.skv.kvs.OpvragenBeschikbareRittenResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Global.BrireTix.ref.nl.skv.kvs.OpvragenRitResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Global.BrireTix.ref.nl.skv.kvs.OntvangenRitResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Global.BrireTix.ref.nl.skv.kvs.OntvangenRitKlaarResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Global.BrireTix.ref.nl.skv.kvs.OpvragenAfkeurGewichtsklasseResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Global.BrireTix.ref.nl.skv.kvs.OpvragenAfkeurGezondheidResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Global.BrireTix.ref.nl.skv.kvs.AanmakenRitResponse))>  _
    Public Class BaseResponse
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' NonSerialized excludes unknown elements from runtime formatter output; only the data
        ''' contract serializer populates it through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Nothing in this class ties FoutCode to SuccesIndicator, so any combination can arrive;
        ''' code that reads the response has to check both.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FoutCodeField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FoutMeldingField As String

        ''' <summary>
        ''' Because DataMember members are not required, a response without this element leaves the
        ''' field at the enum default, SuccesType.G, which has the value 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuccesIndicatorField As SuccesType

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                ' Stores the value without comparing it and without notifying, unlike the
                ' DataMember setters.
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property FoutCode() As String
            Get
                Return Me.FoutCodeField
            End Get
            Set(value As String)
                ' Compared by reference, so a deserialized response assigned the same code text in
                ' a new instance still raises "FoutCode".
                If (Object.ReferenceEquals(Me.FoutCodeField, value) <> True) Then
                    Me.FoutCodeField = value
                    Me.RaisePropertyChanged("FoutCode")
                End If
            End Set
        End Property

        '''<summary>
        '''De foutmelding
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property FoutMelding() As String
            Get
                Return Me.FoutMeldingField
            End Get
            Set(value As String)
                ' Raises "FoutMelding" after the field update; Nothing is accepted.
                If (Object.ReferenceEquals(Me.FoutMeldingField, value) <> True) Then
                    Me.FoutMeldingField = value
                    Me.RaisePropertyChanged("FoutMelding")
                End If
            End Set
        End Property

        '''<summary>
        '''This will indicate a succes, warning or failure
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property SuccesIndicator() As SuccesType
            Get
                Return Me.SuccesIndicatorField
            End Get
            Set(value As SuccesType)
                ' A value comparison on the enum, so re-assigning the current indicator raises
                ' nothing.
                If (Me.SuccesIndicatorField.Equals(value) <> True) Then
                    Me.SuccesIndicatorField = value
                    Me.RaisePropertyChanged("SuccesIndicator")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Every response subclass, including OpvragenActiveRitResponse, reports its changes
        ''' through this one event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so the response subclasses' setters can call it; they depend on this method
        ''' because they declare no event of their own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent skips the call when no handler is attached, so responses built and read
            ' without any listeners never fail here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

        ''' <summary>
        ''' Serialized under the nested contract name "BaseResponse.SuccesType". Because the
        ''' EnumMember attributes set no Value, the member names are written on the wire, not the
        ''' numbers, so renaming a member changes the serialized text. A value such as CType(3,
        ''' SuccesType) matches no member and cannot be serialized.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
         System.Runtime.Serialization.DataContractAttribute(Name:="BaseResponse.SuccesType", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>
        Public Enum SuccesType

            ''' <summary>
            ''' Value 0, and therefore what an unset or missing indicator reads as.
            ''' </summary>
            <System.Runtime.Serialization.EnumMemberAttribute()>
            G = 0

            ''' <summary>
            ''' Value 1; it travels on the wire by its name, not by this number.
            ''' </summary>
            <System.Runtime.Serialization.EnumMemberAttribute()>
            W = 1

            ''' <summary>
            ''' Value 2; like the others, it is matched by its member name when a response is read.
            ''' </summary>
            <System.Runtime.Serialization.EnumMemberAttribute()>
            F = 2
        End Enum
    End Class
End Namespace

Namespace ref.nl.skv.kvs
    ''' <summary>
    ''' Response for the Active Transport
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenActiveRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>  _
    Public Class OpvragenActiveRitResponse
        Inherits Global.BrireTix.ref.nl.skv.kvs.BaseResponse

        ''' <summary>
        ''' The Rit identifier returned alongside the inherited FoutCode, FoutMelding and
        ''' SuccesIndicator; nothing here clears it when the indicator is not G, so it can hold the
        ''' Guid default.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid

        ''' <summary>
        ''' A Long number kept separately from RitId; this class does not derive one from the other
        ''' or check that they belong together.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitNummerField As Long

        ''' <summary>
        ''' Rit ID
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property RitId() As System.Guid
            Get
                Return Me.RitIdField
            End Get
            Set(value As System.Guid)
                ' Raises "RitId" through the inherited BaseResponse event, and only when the Guid
                ' changes.
                If (Me.RitIdField.Equals(value) <> True) Then
                    Me.RitIdField = value
                    Me.RaisePropertyChanged("RitId")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Rit Nummer
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property RitNummer() As Long
            Get
                Return Me.RitNummerField
            End Get
            Set(value As Long)
                ' A value comparison on Long, so going from 42 to 42 raises nothing, while going
                ' from 42 to 43 stores 43 and raises "RitNummer".
                If (Me.RitNummerField.Equals(value) <> True) Then
                    Me.RitNummerField = value
                    Me.RaisePropertyChanged("RitNummer")
                End If
            End Set
        End Property
    End Class

End Namespace
