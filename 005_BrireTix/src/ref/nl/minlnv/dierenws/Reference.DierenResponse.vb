' Defines two XmlSerializer-mapped data classes with no logic of their own, so the XML shape comes
' entirely from their attributes. dierenType is one record: nillable strings, a nillable Integer?,
' two plain integers each gated by a Specified flag, a nested dierVerblijfplaatsType, and a
' repeated dierOpmerkingenExportwaardigheidType list. dierenResponseType extends dierenRequestType
' with a verwerkingsresultaatType and a repeated dierenType list. Every property is a plain
' get/set over a private field, and both classes share one XmlType schema namespace.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.dierenws
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors. The XmlType namespace must
    ''' match the one the XML uses, otherwise the serializer does not bind the elements and the
    ''' properties keep their defaults.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v2_0")>  _
    Public Class dierenType
        
        ''' <summary>
        ''' No property validates or converts its value. A string member such as geboorteDatum
        ''' reaches callers exactly as it appeared in the XML, with no parsing.
        ''' </summary>
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        Private dierWerknummerField As String
        
        Private moederLandcodeField As String
        
        Private moederLevensnummerField As String
        
        ''' <summary>
        ''' Declaring dierSoort as Integer? together with IsNullable lets an xsi:nil element
        ''' round-trip as Nothing instead of collapsing to 0.
        ''' </summary>
        Private dierSoortField As Integer?
        
        Private geboorteDatumField As String
        
        Private dierHaarkleurField As String
        
        Private dierGeslachtField As String
        
        Private naamField As String
        
        ''' <summary>
        ''' An Integer cannot be Nothing, so the paired Boolean below records whether the element is
        ''' present. With the flag False the serializer leaves the element out; on reading, the
        ''' serializer sets the flag True when the element appears.
        ''' </summary>
        Private aantalEnkelExportwaardigheidField As Integer
        
        Private aantalEnkelExportwaardigheidFieldSpecified As Boolean
        
        Private aantalDubbelExportwaardigheidField As Integer
        
        Private aantalDubbelExportwaardigheidFieldSpecified As Boolean
        
        Private dierLandcodeAliasField As String
        
        Private dierLevensnummerAliasField As String
        
        Private dierWerknummerAliasField As String
        
        Private dierVerblijfplaatsField As dierVerblijfplaatsType
        
        Private opmerkingenExportwaardigheidField() As dierOpmerkingenExportwaardigheidType
        
        ''' <summary>
        ''' With IsNullable:=true a Nothing value is written as an empty element carrying
        ''' xsi:nil="true" instead of being dropped. The same holds for every property marked this
        ''' way.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moederLandcode() As String
            Get
                Return Me.moederLandcodeField
            End Get
            Set
                Me.moederLandcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moederLevensnummer() As String
            Get
                Return Me.moederLevensnummerField
            End Get
            Set
                Me.moederLevensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierSoort() As Integer?
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property has no IsNullable. The element is written only when
        ''' aantalEnkelExportwaardigheidSpecified is True. For example, setting the value to 3 while
        ''' the flag stays False produces no element at all.
        ''' </summary>
        Public Property aantalEnkelExportwaardigheid() As Integer
            Get
                Return Me.aantalEnkelExportwaardigheidField
            End Get
            Set
                Me.aantalEnkelExportwaardigheidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML itself. XmlSerializer links the flag to its
        ''' value purely by the Specified suffix on the name, so renaming either property breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalEnkelExportwaardigheidSpecified() As Boolean
            Get
                Return Me.aantalEnkelExportwaardigheidFieldSpecified
            End Get
            Set
                Me.aantalEnkelExportwaardigheidFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' This uses the same Specified gating as the single count. If
        ''' aantalDubbelExportwaardigheidSpecified is left False, even a deliberate 0 is not sent.
        ''' </summary>
        Public Property aantalDubbelExportwaardigheid() As Integer
            Get
                Return Me.aantalDubbelExportwaardigheidField
            End Get
            Set
                Me.aantalDubbelExportwaardigheidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalDubbelExportwaardigheidSpecified() As Boolean
            Get
                Return Me.aantalDubbelExportwaardigheidFieldSpecified
            End Get
            Set
                Me.aantalDubbelExportwaardigheidFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierLandcodeAlias() As String
            Get
                Return Me.dierLandcodeAliasField
            End Get
            Set
                Me.dierLandcodeAliasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierLevensnummerAlias() As String
            Get
                Return Me.dierLevensnummerAliasField
            End Get
            Set
                Me.dierLevensnummerAliasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierWerknummerAlias() As String
            Get
                Return Me.dierWerknummerAliasField
            End Get
            Set
                Me.dierWerknummerAliasField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property has no XmlElement attribute, so when dierVerblijfplaats is Nothing the
        ''' element is simply omitted rather than sent as nil.
        ''' </summary>
        Public Property dierVerblijfplaats() As dierVerblijfplaatsType
            Get
                Return Me.dierVerblijfplaatsField
            End Get
            Set
                Me.dierVerblijfplaatsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An XmlElement attribute on an array writes each item as a sibling
        ''' opmerkingenExportwaardigheid element, with no wrapping element. A Nothing or empty array
        ''' writes no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("opmerkingenExportwaardigheid")>  _
        Public Property opmerkingenExportwaardigheid() As dierOpmerkingenExportwaardigheidType()
            Get
                Return Me.opmerkingenExportwaardigheidField
            End Get
            Set
                Me.opmerkingenExportwaardigheidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The class inherits dierenRequestType, so a response object also exposes every request
    ''' member. XmlSerializer handles those inherited elements before verwerkingsresultaat and
    ''' dieren.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v2_0")>  _
    Public Class dierenResponseType
        Inherits dierenRequestType
        
        ''' <summary>
        ''' This field has no IsNullable, so when it is Nothing the verwerkingsresultaat element is
        ''' left out of the XML.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private dierenField() As dierenType
        
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each dierenType becomes its own dieren element directly under the response, and the
        ''' array keeps the document order of those elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dieren")>  _
        Public Property dieren() As dierenType()
            Get
                Return Me.dierenField
            End Get
            Set
                Me.dierenField = value
            End Set
        End Property
    End Class
    
End Namespace
