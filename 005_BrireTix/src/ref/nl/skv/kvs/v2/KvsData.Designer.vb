Option Strict On
Option Explicit On


Namespace ref.nl.skv.kvs.v2
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="VerwijderenKalfResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Respo"& _ 
        "nse")>  _
    Public Class VerwijderenKalfResponse
        Inherits BaseResponse
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LandcodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LevensnummerField As String
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Landcode() As String
            Get
                Return Me.LandcodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LandcodeField, value) <> true) Then
                    Me.LandcodeField = value
                    Me.RaisePropertyChanged("Landcode")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Levensnummer() As String
            Get
                Return Me.LevensnummerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LevensnummerField, value) <> true) Then
                    Me.LevensnummerField = value
                    Me.RaisePropertyChanged("Levensnummer")
                End If
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LossenRittenMetLoscodeResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Respo"& _ 
        "nse")>  _
    Public Class LossenRittenMetLoscodeResponse
        Inherits BaseResponse
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LoslocatieUBNField As String
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LoslocatieUBN() As String
            Get
                Return Me.LoslocatieUBNField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LoslocatieUBNField, value) <> true) Then
                    Me.LoslocatieUBNField = value
                    Me.RaisePropertyChanged("LoslocatieUBN")
                End If
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenTeLossenRittenResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Respo"& _ 
        "nse")>  _
    Public Class OpvragenTeLossenRittenResponse
        Inherits BaseResponse
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AantalRittenField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TeLossenRittenField() As OpvragenTeLossenRittenResponse.Rit
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AantalRitten() As Integer
            Get
                Return Me.AantalRittenField
            End Get
            Set
                If (Me.AantalRittenField.Equals(value) <> true) Then
                    Me.AantalRittenField = value
                    Me.RaisePropertyChanged("AantalRitten")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TeLossenRitten() As OpvragenTeLossenRittenResponse.Rit()
            Get
                Return Me.TeLossenRittenField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TeLossenRittenField, value) <> true) Then
                    Me.TeLossenRittenField = value
                    Me.RaisePropertyChanged("TeLossenRitten")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
         System.SerializableAttribute(),  _
         System.Diagnostics.DebuggerStepThroughAttribute(),  _
         System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenTeLossenRittenResponse.Rit", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts."& _ 
            "V2.Response")>  _
        Public Class Rit
            Inherits Object
            Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
            
            <System.NonSerializedAttribute()>  _
            Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
            
            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private AanmeldDatumField As System.Nullable(Of System.DateTimeOffset)
            
            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private AantalKalverenField As Integer
            
            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private HandelaarNaamField As String
            
            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private KentekenField As String
            
            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private LoslocatieUbnField As String
            
            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private OpmerkingenRitField As String
            
            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private RitIdField As String
            
            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private RitNummerField As Long
            
            Public Property ExtensionData() As Global.System.Runtime.Serialization.ExtensionDataObject Implements Global.System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
                Get
                    Return Me.extensionDataField
                End Get
                Set
                    Me.extensionDataField = value
                End Set
            End Property
            
            '''<remarks/>
            <System.Runtime.Serialization.DataMemberAttribute()>  _
            Public Property AanmeldDatum() As System.Nullable(Of System.DateTimeOffset)
                Get
                    Return Me.AanmeldDatumField
                End Get
                Set
                    If (Me.AanmeldDatumField.Equals(value) <> true) Then
                        Me.AanmeldDatumField = value
                        Me.RaisePropertyChanged("AanmeldDatum")
                    End If
                End Set
            End Property
            
            '''<remarks/>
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
            
            '''<remarks/>
            <System.Runtime.Serialization.DataMemberAttribute()>  _
            Public Property HandelaarNaam() As String
                Get
                    Return Me.HandelaarNaamField
                End Get
                Set
                    If (Object.ReferenceEquals(Me.HandelaarNaamField, value) <> true) Then
                        Me.HandelaarNaamField = value
                        Me.RaisePropertyChanged("HandelaarNaam")
                    End If
                End Set
            End Property
            
            '''<remarks/>
            <System.Runtime.Serialization.DataMemberAttribute()>  _
            Public Property Kenteken() As String
                Get
                    Return Me.KentekenField
                End Get
                Set
                    If (Object.ReferenceEquals(Me.KentekenField, value) <> true) Then
                        Me.KentekenField = value
                        Me.RaisePropertyChanged("Kenteken")
                    End If
                End Set
            End Property
            
            '''<remarks/>
            <System.Runtime.Serialization.DataMemberAttribute()>  _
            Public Property LoslocatieUbn() As String
                Get
                    Return Me.LoslocatieUbnField
                End Get
                Set
                    If (Object.ReferenceEquals(Me.LoslocatieUbnField, value) <> true) Then
                        Me.LoslocatieUbnField = value
                        Me.RaisePropertyChanged("LoslocatieUbn")
                    End If
                End Set
            End Property
            
            '''<remarks/>
            <System.Runtime.Serialization.DataMemberAttribute()>  _
            Public Property OpmerkingenRit() As String
                Get
                    Return Me.OpmerkingenRitField
                End Get
                Set
                    If (Object.ReferenceEquals(Me.OpmerkingenRitField, value) <> true) Then
                        Me.OpmerkingenRitField = value
                        Me.RaisePropertyChanged("OpmerkingenRit")
                    End If
                End Set
            End Property
            
            '''<remarks/>
            <System.Runtime.Serialization.DataMemberAttribute()>  _
            Public Property RitId() As String
                Get
                    Return Me.RitIdField
                End Get
                Set
                    If (Object.ReferenceEquals(Me.RitIdField, value) <> true) Then
                        Me.RitIdField = value
                        Me.RaisePropertyChanged("RitId")
                    End If
                End Set
            End Property
            
            '''<remarks/>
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
            
            Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
            
            Protected Sub RaisePropertyChanged(ByVal propertyName As String)
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End Sub
        End Class
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenBeschikbareRittenResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Respo"& _ 
        "nse")>  _
    Public Class OpvragenBeschikbareRittenResponse
        Inherits BaseResponse
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AantalRittenField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RittenField() As OpvragenBeschikbareRittenResponseRit
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AantalRitten() As Integer
            Get
                Return Me.AantalRittenField
            End Get
            Set
                If (Me.AantalRittenField.Equals(value) <> true) Then
                    Me.AantalRittenField = value
                    Me.RaisePropertyChanged("AantalRitten")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ritten() As OpvragenBeschikbareRittenResponseRit()
            Get
                Return Me.RittenField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RittenField, value) <> true) Then
                    Me.RittenField = value
                    Me.RaisePropertyChanged("Ritten")
                End If
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Respo"& _ 
        "nse")>  _
    Public Class OpvragenRitResponse
        Inherits BaseResponse
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AanmeldDatumField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KalverenField() As OpvragenRitResponseKalf
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KentekenField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpmerkingenRitField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitNummerField As Long
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AanmeldDatum() As Date
            Get
                Return Me.AanmeldDatumField
            End Get
            Set
                If (Me.AanmeldDatumField.Equals(value) <> true) Then
                    Me.AanmeldDatumField = value
                    Me.RaisePropertyChanged("AanmeldDatum")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Kalveren() As OpvragenRitResponseKalf()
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
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Kenteken() As String
            Get
                Return Me.KentekenField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KentekenField, value) <> true) Then
                    Me.KentekenField = value
                    Me.RaisePropertyChanged("Kenteken")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpmerkingenRit() As String
            Get
                Return Me.OpmerkingenRitField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OpmerkingenRitField, value) <> true) Then
                    Me.OpmerkingenRitField = value
                    Me.RaisePropertyChanged("OpmerkingenRit")
                End If
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OntvangenRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Respo"& _ 
        "nse")>  _
    Public Class OntvangenRitResponse
        Inherits BaseResponse
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OntvangenRitKlaarResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Respo"& _ 
        "nse")>  _
    Public Class OntvangenRitKlaarResponse
        Inherits BaseResponse
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AantalKalverenField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid
        
        '''<remarks/>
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
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenAfkeurGewichtsklasseResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V"& _ 
        "2.Response")>  _
    Public Class OpvragenAfkeurGewichtsklasseResponse
        Inherits BaseResponse
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AantalCodesField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AfkeurGewichtListField() As AfkeurGewicht
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AantalCodes() As Integer
            Get
                Return Me.AantalCodesField
            End Get
            Set
                If (Me.AantalCodesField.Equals(value) <> true) Then
                    Me.AantalCodesField = value
                    Me.RaisePropertyChanged("AantalCodes")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AfkeurGewichtList() As AfkeurGewicht()
            Get
                Return Me.AfkeurGewichtListField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AfkeurGewichtListField, value) <> true) Then
                    Me.AfkeurGewichtListField = value
                    Me.RaisePropertyChanged("AfkeurGewichtList")
                End If
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenAfkeurGezondheidResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2."& _ 
        "Response")>  _
    Public Class OpvragenAfkeurGezondheidResponse
        Inherits BaseResponse
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AantalCodesField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AfkeurGezondheidListField() As AfkeurGezondheid
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AantalCodes() As Integer
            Get
                Return Me.AantalCodesField
            End Get
            Set
                If (Me.AantalCodesField.Equals(value) <> true) Then
                    Me.AantalCodesField = value
                    Me.RaisePropertyChanged("AantalCodes")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AfkeurGezondheidList() As AfkeurGezondheid()
            Get
                Return Me.AfkeurGezondheidListField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AfkeurGezondheidListField, value) <> true) Then
                    Me.AfkeurGezondheidListField = value
                    Me.RaisePropertyChanged("AfkeurGezondheidList")
                End If
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AanmakenDummyRitResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Respons"& _ 
        "e")>  _
    Public Class AanmakenDummyRitResponse
        Inherits BaseResponse
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitIdField As System.Guid
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RitNummerField As Long
        
        '''<remarks/>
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
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AuthenticatieResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.Respons"& _ 
        "e")>  _
    Public Class AuthenticatieResponse
        Inherits BaseResponse
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TokenField As String
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Token() As String
            Get
                Return Me.TokenField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TokenField, value) <> true) Then
                    Me.TokenField = value
                    Me.RaisePropertyChanged("Token")
                End If
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Melding", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V2.General")>  _
    Public Class Melding
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private FoutCodek__BackingFieldField As String
        
        Private FoutMeldingk__BackingFieldField As String
        
        Private Referentiek__BackingFieldField As String
        
        Public Property ExtensionData() As Global.System.Runtime.Serialization.ExtensionDataObject Implements Global.System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Name:="<FoutCode>k__BackingField", IsRequired:=true)>  _
        Public Property FoutCodek__BackingField() As String
            Get
                Return Me.FoutCodek__BackingFieldField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FoutCodek__BackingFieldField, value) <> true) Then
                    Me.FoutCodek__BackingFieldField = value
                    Me.RaisePropertyChanged("FoutCodek__BackingField")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Name:="<FoutMelding>k__BackingField", IsRequired:=true)>  _
        Public Property FoutMeldingk__BackingField() As String
            Get
                Return Me.FoutMeldingk__BackingFieldField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FoutMeldingk__BackingFieldField, value) <> true) Then
                    Me.FoutMeldingk__BackingFieldField = value
                    Me.RaisePropertyChanged("FoutMeldingk__BackingField")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Name:="<Referentie>k__BackingField", IsRequired:=true)>  _
        Public Property Referentiek__BackingField() As String
            Get
                Return Me.Referentiek__BackingFieldField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Referentiek__BackingFieldField, value) <> true) Then
                    Me.Referentiek__BackingFieldField = value
                    Me.RaisePropertyChanged("Referentiek__BackingField")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="VerwijderenRitResponse.Kalf", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>  _
    Public Class VerwijderenRitResponseKalf
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LandcodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LevensnummerField As String
        
        Public Property ExtensionData() As Global.System.Runtime.Serialization.ExtensionDataObject Implements Global.System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Landcode() As String
            Get
                Return Me.LandcodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LandcodeField, value) <> true) Then
                    Me.LandcodeField = value
                    Me.RaisePropertyChanged("Landcode")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Levensnummer() As String
            Get
                Return Me.LevensnummerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LevensnummerField, value) <> true) Then
                    Me.LevensnummerField = value
                    Me.RaisePropertyChanged("Levensnummer")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
