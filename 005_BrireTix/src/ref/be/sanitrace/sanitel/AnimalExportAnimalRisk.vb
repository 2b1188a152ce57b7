' Holds one risk record as a plain XML-serializable data class. Each property reads or writes its
' own private field with no checks, and System.Xml.Serialization maps the properties to child
' elements. The two Date values are paired with Boolean Specified flags, and those flags decide
' whether the dates appear in the XML.
Option Strict On
Option Explicit On


Namespace ref.be.sanitrace.sanitel
    
    ''' <summary>
    ''' AnonymousType means the schema type has no name of its own. The Namespace argument fixes the
    ''' XML namespace these elements must carry to bind on reading. DebuggerStepThrough makes the
    ''' debugger skip over these accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalExportSchema")>  _
    Public Class AnimalExportAnimalRisk
        
        Private dESField As String
        
        Private rSST_CDEField As String
        
        Private rIST_CDEField As String
        
        Private dTE_FRMField As Date
        
        Private dTE_FRMFieldSpecified As Boolean
        
        Private dTE_TOField As Date
        
        Private dTE_TOFieldSpecified As Boolean
        
        Private rIOG_CDEField As String
        
        Public Property DES() As String
            Get
                Return Me.dESField
            End Get
            Set
                Me.dESField = value
            End Set
        End Property
        
        Public Property RSST_CDE() As String
            Get
                Return Me.rSST_CDEField
            End Get
            Set
                Me.rSST_CDEField = value
            End Set
        End Property
        
        Public Property RIST_CDE() As String
            Get
                Return Me.rIST_CDEField
            End Get
            Set
                Me.rIST_CDEField = value
            End Set
        End Property
        
        Public Property DTE_FRM() As Date
            Get
                Return Me.dTE_FRMField
            End Get
            Set
                Me.dTE_FRMField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. The serializer finds it by the name
        ''' DTE_FRM plus Specified, so renaming either side breaks the pairing. Assigning DTE_FRM
        ''' without setting this to True drops the date on writing. After reading, it is True only
        ''' if a DTE_FRM element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DTE_FRMSpecified() As Boolean
            Get
                Return Me.dTE_FRMFieldSpecified
            End Get
            Set
                Me.dTE_FRMFieldSpecified = value
            End Set
        End Property
        
        Public Property DTE_TO() As Date
            Get
                Return Me.dTE_TOField
            End Get
            Set
                Me.dTE_TOField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DTE_TO uses the same pairing: while this flag is False, the date is omitted even if it
        ''' was assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DTE_TOSpecified() As Boolean
            Get
                Return Me.dTE_TOFieldSpecified
            End Get
            Set
                Me.dTE_TOFieldSpecified = value
            End Set
        End Property
        
        Public Property RIOG_CDE() As String
            Get
                Return Me.rIOG_CDEField
            End Get
            Set
                Me.rIOG_CDEField = value
            End Set
        End Property
    End Class
End Namespace
