' Defines the request data contracts that the DataContractSerializer writes to the service, each
' as a base class paired with a derived request class. Each base class holds an extension-data
' slot, which keeps members that the contract does not recognize across a round trip, and the
' PropertyChanged event. A VB event can only be raised inside the class that declares it, so
' derived setters call the base's protected RaisePropertyChanged. KnownType on each base lets the
' serializer accept the derived request where the base type is declared.
Imports System.Runtime.Serialization

Namespace ref.nl.skv.kvs.v2

    ''' <summary>
    ''' Carries no data members of its own. Its contract name and namespace are fixed by the
    ''' attribute, so renaming the VB class leaves the wire format unchanged, but editing Name
    ''' breaks compatibility.
    ''' </summary>
    <DataContract(Name:="BaseRequestOfAanmakenRitResponse_PrsUAVrr", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General")>
    <KnownType(GetType(AanmakenRitRequest))>
    <Serializable>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    Public Class BaseRequestOfAanmakenRitResponse_PrsUAVrr
        Inherits Object
        Implements IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' NonSerialized keeps the extension data out of [Serializable] formatter output. The
        ''' DataContractSerializer still fills and writes it through the ExtensionData property.
        ''' </summary>
        <NonSerialized>
        Private extensionDataField As ExtensionDataObject

        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Always raises the event; with no handler attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

    <DataContract(Name:="AanmakenRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Request")>
    <Serializable>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    Public Class AanmakenRitRequest
        Inherits BaseRequestOfAanmakenRitResponse_PrsUAVrr

        ''' <summary>
        ''' OptionalField lets [Serializable] formatters read older streams that lack this field,
        ''' leaving it Nothing.
        ''' </summary>
        <OptionalField>
        Private BestemmingsUBNField As String

        <OptionalField>
        Private KentekenField As String

        <OptionalField>
        Private OpmerkingenRitField As String

        <OptionalField>
        Private VerwachteEindtijdRitField As String

        ''' <summary>
        ''' DataMember sits on the property, so the serializer reads and writes through the getter
        ''' and setter. With no Order given, members are emitted alphabetically, which matches the
        ''' declaration order here.
        ''' </summary>
        <DataMember()>
        Public Property BestemmingsUBN() As String
            Get
                Return Me.BestemmingsUBNField
            End Get
            Set
                ' Compares references, not text. Replacing a value with a different string
                ' instance holding the same characters still stores it and raises the event, while
                ' setting Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.BestemmingsUBNField, value) <> True) Then
                    Me.BestemmingsUBNField = value
                    Me.RaisePropertyChanged("BestemmingsUBN")
                End If
            End Set
        End Property

        <DataMember()>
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

        <DataMember()>
        Public Property VerwachteEindtijdRit() As String
            Get
                Return Me.VerwachteEindtijdRitField
            End Get
            Set
                If (Object.ReferenceEquals(Me.VerwachteEindtijdRitField, value) <> True) Then
                    Me.VerwachteEindtijdRitField = value
                    Me.RaisePropertyChanged("VerwachteEindtijdRit")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Mirrors the other base class, but its KnownType points at OpvragenActiveRitRequest.
    ''' </summary>
    <DataContract(Name:="BaseRequestOfOpvragenActiveRitResponse_PrsUAVrr", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General")>
    <KnownType(GetType(OpvragenActiveRitRequest))>
    <Serializable>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    Public Class BaseRequestOfOpvragenActiveRitResponse_PrsUAVrr
        Inherits Object
        Implements IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <NonSerialized>
        Private extensionDataField As ExtensionDataObject

        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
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

    ''' <summary>
    ''' Declares no members, so its serialized body holds only the inherited extension data; the
    ''' request is identified by its contract name alone.
    ''' </summary>
    <DataContract(Name:="OpvragenActiveRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Request")>
    <Serializable>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>
    Public Class OpvragenActiveRitRequest
        Inherits BaseRequestOfOpvragenActiveRitResponse_PrsUAVrr

    End Class

End Namespace
