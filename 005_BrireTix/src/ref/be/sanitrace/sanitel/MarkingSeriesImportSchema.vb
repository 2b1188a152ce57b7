' Data classes that XmlSerializer maps to and from a MarkingSeriesImport XML message. The message
' has one root object that carries the caller's identity as attributes and a repeated list of
' marking-series entries. The root holds an array of MarkingSeriesImportMarkingSeries, and each
' entry is a flat record of text codes plus one date and one count. Neither type has any logic, so
' all behaviour comes from the serialization attributes: attribute versus element, element names,
' the shared target namespace, and the Specified flags that decide whether the date and the count
' are written at all.
Namespace ref.be.sanitrace.sanitel

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MarkingSeriesImportSchema")>  _
    Public Class MarkingSeriesImport
        
        ''' <summary>
        ''' Backing array for the repeated MarkingSeries elements, which are written directly under
        ''' the root with no wrapper element. Two items give two sibling MarkingSeries elements, and
        ''' both Nothing and an empty array give none.
        ''' </summary>
        Private markingSeriesField() As MarkingSeriesImportMarkingSeries
        
        ''' <summary>
        ''' User, SecurityToken, OnBehalfRole, OnBehalfEntity and UserLanguage are written as XML
        ''' attributes on the root element, not as child elements. A property left as Nothing is
        ''' omitted from the output, and an attribute missing from incoming XML leaves its field
        ''' Nothing.
        ''' </summary>
        Private userField As String
        
        ''' <summary>
        ''' The token travels as an ordinary string attribute next to the user name, and this class
        ''' neither checks nor transforms it, so whatever is assigned is exactly what gets written.
        ''' </summary>
        Private securityTokenField As String
        
        Private onBehalfRoleField As String
        
        Private onBehalfEntityField As String
        
        Private userLanguageField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MarkingSeries")>  _
        Public Property MarkingSeries() As MarkingSeriesImportMarkingSeries()
            Get
                ' Returns the array reference itself, so changes a caller makes to its elements
                ' show up the next time this object is serialized.
                Return Me.markingSeriesField
            End Get
            Set
                Me.markingSeriesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property UserLanguage() As String
            Get
                Return Me.userLanguageField
            End Get
            Set
                Me.userLanguageField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MarkingSeriesImportSchema")>  _
    Public Class MarkingSeriesImportMarkingSeries
        
        ''' <summary>
        ''' Every property in this type that has no serialization attribute becomes a child element
        ''' named exactly after the property, in the type's namespace. Renaming a property therefore
        ''' changes the element name the other side receives.
        ''' </summary>
        Private mACT_CDEField As String
        
        Private aNTP_CDEField As String
        
        ''' <summary>
        ''' ALC_DTE is a value type and cannot be Nothing, so whether it is emitted depends only on
        ''' aLC_DTEFieldSpecified. With that flag False the element is left out even if a date was
        ''' assigned.
        ''' </summary>
        Private aLC_DTEField As Date
        
        ''' <summary>
        ''' Set this to True after assigning ALC_DTE when building a message. On deserialization the
        ''' serializer sets it True only when an ALC_DTE element was present, so False means the
        ''' date field holds the default value, not received data.
        ''' </summary>
        Private aLC_DTEFieldSpecified As Boolean
        
        ''' <summary>
        ''' SEQ_BEG and SEQ_END are kept as text, so leading zeros survive: a value of 000123 is
        ''' written back as 000123, not 123, and no numeric comparison between the two happens here.
        ''' </summary>
        Private sEQ_BEGField As String
        
        Private sEQ_ENDField As String
        
        ''' <summary>
        ''' CNT follows the same Specified rule as ALC_DTE. A count of 0 with cNTFieldSpecified
        ''' False writes no CNT element, while 0 with the flag True writes a CNT element holding 0.
        ''' </summary>
        Private cNTField As Integer
        
        Private cNTFieldSpecified As Boolean
        
        Private oRIM_CDEField As String
        
        Private mSAL_CDEField As String
        
        Private fCLT_CDEField As String
        
        Private sNUN_CDEField As String
        
        Private cMNField As String
        
        Private rEF_NBRField As String
        
        '''<remarks/>
        Public Property MACT_CDE() As String
            Get
                Return Me.mACT_CDEField
            End Get
            Set
                Me.mACT_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set
                Me.aNTP_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ALC_DTE() As Date
            Get
                Return Me.aLC_DTEField
            End Get
            Set
                Me.aLC_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ALC_DTESpecified() As Boolean
            Get
                Return Me.aLC_DTEFieldSpecified
            End Get
            Set
                Me.aLC_DTEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SEQ_BEG() As String
            Get
                Return Me.sEQ_BEGField
            End Get
            Set
                Me.sEQ_BEGField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SEQ_END() As String
            Get
                Return Me.sEQ_ENDField
            End Get
            Set
                Me.sEQ_ENDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CNT() As Integer
            Get
                Return Me.cNTField
            End Get
            Set
                Me.cNTField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CNTSpecified() As Boolean
            Get
                Return Me.cNTFieldSpecified
            End Get
            Set
                Me.cNTFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ORIM_CDE() As String
            Get
                Return Me.oRIM_CDEField
            End Get
            Set
                Me.oRIM_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MSAL_CDE() As String
            Get
                Return Me.mSAL_CDEField
            End Get
            Set
                Me.mSAL_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FCLT_CDE() As String
            Get
                Return Me.fCLT_CDEField
            End Get
            Set
                Me.fCLT_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SNUN_CDE() As String
            Get
                Return Me.sNUN_CDEField
            End Get
            Set
                Me.sNUN_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CMN() As String
            Get
                Return Me.cMNField
            End Get
            Set
                Me.cMNField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property
    End Class
    
End Namespace
