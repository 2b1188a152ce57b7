Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.merkenws

    ''' <summary>
    ''' XmlInclude lets XmlSerializer accept a merkenResponseType instance wherever this type is
    ''' declared, writing it with an xsi:type attribute. Without it, serializing the derived object
    ''' through this type fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(merkenResponseType))>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v2_0")>  _
    Public Class merkenRequestType
        
        ''' <summary>
        ''' No String member here sets IsNullable, so a value left Nothing is simply left out of the
        ''' XML rather than sent as a nil element.
        ''' </summary>
        Private requestIDField As String
        
        Private selRelatienummerHouderField As String
        
        ''' <summary>
        ''' Plain Integer with no Specified flag: it is always written, as 0 if never set, and a
        ''' missing element on read also yields 0. Absent and 0 can't be told apart.
        ''' </summary>
        Private selDierSoortField As Integer
        
        Private selIndVrijBesteldField As String
        
        ''' <summary>
        ''' selDierLevensnummer and its Hoog counterpart below are independent strings; nothing here
        ''' checks that both are set or how they compare.
        ''' </summary>
        Private selDierLevensnummerField As String
        
        Private selDierLevensnummerHoogField As String
        
        Private selDierWerknummerField As String
        
        Private selDierWerknummerHoogField As String
        
        Private selDierLandcodeField As String
        
        Private selCodeMerktypeField As String
        
        Private selCodeSoortMerkField As String
        
        ''' <summary>
        ''' Backing value for aantal; it only reaches the XML when aantalFieldSpecified is True.
        ''' </summary>
        Private aantalField As Integer
        
        ''' <summary>
        ''' Paired with aantal by XmlSerializer's name-plus-Specified convention: the serializer
        ''' sets it True when it reads the element, and a caller must set it True before sending.
        ''' </summary>
        Private aantalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each property maps one-to-one onto its backing field. XmlElement with no name keeps the
        ''' element name equal to the property name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selRelatienummerHouder() As String
            Get
                Return Me.selRelatienummerHouderField
            End Get
            Set
                Me.selRelatienummerHouderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierSoort() As Integer
            Get
                Return Me.selDierSoortField
            End Get
            Set
                Me.selDierSoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selIndVrijBesteld() As String
            Get
                Return Me.selIndVrijBesteldField
            End Get
            Set
                Me.selIndVrijBesteldField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierLevensnummerHoog() As String
            Get
                Return Me.selDierLevensnummerHoogField
            End Get
            Set
                Me.selDierLevensnummerHoogField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierWerknummerHoog() As String
            Get
                Return Me.selDierWerknummerHoogField
            End Get
            Set
                Me.selDierWerknummerHoogField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selCodeMerktype() As String
            Get
                Return Me.selCodeMerktypeField
            End Get
            Set
                Me.selCodeMerktypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property selCodeSoortMerk() As String
            Get
                Return Me.selCodeSoortMerkField
            End Get
            Set
                Me.selCodeSoortMerkField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: aantal = 10 with aantalSpecified False sends no aantal element at all; set both
        ''' to send 10.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property aantal() As Integer
            Get
                Return Me.aantalField
            End Get
            Set
                Me.aantalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer still consults it through
        ''' its name suffix.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalSpecified() As Boolean
            Get
                Return Me.aantalFieldSpecified
            End Get
            Set
                Me.aantalFieldSpecified = value
            End Set
        End Property
        
        
    End Class

    ''' <summary>
    ''' Data holder for one tag type. All members are read and written by XmlSerializer through
    ''' plain properties with no logic of their own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
    <System.SerializableAttribute()>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v2_0")>  _
    Public Class merkentypeType
        
        ''' <summary>
        ''' aantalLos and aantalPerCollo are xs:integer on the wire but kept as String here, so the
        ''' value isn't limited to Int32 range and this class does no parsing. A caller that needs a
        ''' number must convert it and handle a failed conversion.
        ''' </summary>
        Private aantalLosField As String
        
        Private aantalPerColloField As String
        
        Private codeField As String
        
        ''' <summary>
        ''' Unlike selDierSoort in the request type, dierSoort has a Specified flag. An absent
        ''' element here leaves dierSoortSpecified False while dierSoort reads 0.
        ''' </summary>
        Private dierSoortField As Integer
        
        Private dierSoortFieldSpecified As Boolean
        
        Private codeFabrikantField As String
        
        ''' <summary>
        ''' codeLeverancier and naamLeverancier are separate strings; nothing here ties the name to
        ''' the code.
        ''' </summary>
        Private codeLeverancierField As String
        
        Private naamLeverancierField As String
        
        Private codeSoortMerkField As String
        
        Private codeVormOormerkField As String
        
        Private omschrijvingMerktypeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property aantalLos() As String
            Get
                Return Me.aantalLosField
            End Get
            Set
                Me.aantalLosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String-for-xs:integer mapping as aantalLos.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property aantalPerCollo() As String
            Get
                Return Me.aantalPerColloField
            End Get
            Set
                Me.aantalPerColloField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Before sending, set dierSoortSpecified True, otherwise dierSoort is dropped even when it
        ''' is non-zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dierSoortSpecified() As Boolean
            Get
                Return Me.dierSoortFieldSpecified
            End Get
            Set
                Me.dierSoortFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property codeFabrikant() As String
            Get
                Return Me.codeFabrikantField
            End Get
            Set
                Me.codeFabrikantField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property codeLeverancier() As String
            Get
                Return Me.codeLeverancierField
            End Get
            Set
                Me.codeLeverancierField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property naamLeverancier() As String
            Get
                Return Me.naamLeverancierField
            End Get
            Set
                Me.naamLeverancierField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property codeSoortMerk() As String
            Get
                Return Me.codeSoortMerkField
            End Get
            Set
                Me.codeSoortMerkField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property codeVormOormerk() As String
            Get
                Return Me.codeVormOormerkField
            End Get
            Set
                Me.codeVormOormerkField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Left Nothing when the element is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property omschrijvingMerktype() As String
            Get
                Return Me.omschrijvingMerktypeField
            End Get
            Set
                Me.omschrijvingMerktypeField = value
            End Set
        End Property
        
        
    End Class

End Namespace
