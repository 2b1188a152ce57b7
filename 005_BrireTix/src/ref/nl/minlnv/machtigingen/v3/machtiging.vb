' Defines data classes that XmlSerializer maps to and from elements in a fixed XML namespace.
' machtigingVastleggenType carries one record of string fields, written in a set element order,
' and vastleggenMachtigingenRequestType carries an array of such records. Each property setter
' stores its value and then raises PropertyChanged with the property's name, so listeners see
' every assignment, including those the serializer makes while reading XML.
Option Strict Off
Option Explicit On


Namespace ref.nl.minlnv.machtigingen.v3
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(machtigingVastleggenResponseType)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")>  _
    Public Class machtigingVastleggenType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All backing fields hold raw text, and nothing here parses or checks any value, including
        ''' the dates and the house number, so format rules rest with whoever fills them.
        ''' </summary>
        Private relatienummerHouderField As String
        
        Private houderIdAlternatiefField As String
        
        Private houderIdAlternatiefTypeField As String
        
        Private relatienummerGemachtigdeField As String
        
        Private postcodeField As String
        
        Private huisnummerField As String
        
        ''' <summary>
        ''' Stored as a string, so the serialized text is exactly what was assigned; comparing or
        ''' ordering these dates requires parsing them first.
        ''' </summary>
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        Private typeMachtigingField As String
        
        Private codeOvereenkomstField As String
        
        Private verklaringIndicatorField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property relatienummerHouder() As String
            Get
                ' Order 0 makes this the first element. XmlSerializer writes and expects the
                ' elements in their Order numbers 0 through 10, and once one member has an Order,
                ' every serialized member needs one.
                Return Me.relatienummerHouderField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads
                ' relatienummerHouder already sees the new value; the event fires even when the
                ' value is unchanged.
                Me.relatienummerHouderField = value
                Me.RaisePropertyChanged("relatienummerHouder")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property houderIdAlternatief() As String
            Get
                Return Me.houderIdAlternatiefField
            End Get
            Set
                Me.houderIdAlternatiefField = value
                Me.RaisePropertyChanged("houderIdAlternatief")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property houderIdAlternatiefType() As String
            Get
                Return Me.houderIdAlternatiefTypeField
            End Get
            Set
                Me.houderIdAlternatiefTypeField = value
                Me.RaisePropertyChanged("houderIdAlternatiefType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property relatienummerGemachtigde() As String
            Get
                Return Me.relatienummerGemachtigdeField
            End Get
            Set
                Me.relatienummerGemachtigdeField = value
                Me.RaisePropertyChanged("relatienummerGemachtigde")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set
                Me.postcodeField = value
                Me.RaisePropertyChanged("postcode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property huisnummer() As String
            Get
                Return Me.huisnummerField
            End Get
            Set
                Me.huisnummerField = value
                Me.RaisePropertyChanged("huisnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
                Me.RaisePropertyChanged("datumIngang")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
                Me.RaisePropertyChanged("datumEinde")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property typeMachtiging() As String
            Get
                Return Me.typeMachtigingField
            End Get
            Set
                Me.typeMachtigingField = value
                Me.RaisePropertyChanged("typeMachtiging")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property codeOvereenkomst() As String
            Get
                Return Me.codeOvereenkomstField
            End Get
            Set
                Me.codeOvereenkomstField = value
                Me.RaisePropertyChanged("codeOvereenkomst")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property verklaringIndicator() As String
            Get
                Return Me.verklaringIndicatorField
            End Get
            Set
                Me.verklaringIndicatorField = value
                Me.RaisePropertyChanged("verklaringIndicator")
            End Set
        End Property
        
        ''' <summary>
        ''' No subscriber is required, because RaiseEvent does nothing while the event has no
        ''' handlers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived types can raise the event for their own properties. The name is
        ''' passed as a plain string, so a renamed property needs its string updated, or listeners
        ''' receive the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")>  _
    Public Class vastleggenMachtigingenRequestType
        Inherits vastleggenMachtigingenType
        
        ''' <summary>
        ''' Nothing until set; an unset or Nothing array produces no machtiging elements when
        ''' serialized.
        ''' </summary>
        Private machtigingField() As machtigingVastleggenType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("machtiging", Order:=0)>  _
        Public Property machtiging() As machtigingVastleggenType()
            Get
                ' Because the attribute is XmlElement rather than XmlArray, each item becomes its
                ' own repeated machtiging element with no enclosing wrapper element, written after
                ' the base type's elements.
                Return Me.machtigingField
            End Get
            Set
                ' Only replacing the whole array raises the event; changing an item inside the
                ' array, or one of that item's properties, does not notify listeners of this
                ' object.
                Me.machtigingField = value
                Me.RaisePropertyChanged("machtiging")
            End Set
        End Property
    End Class
    
End Namespace
