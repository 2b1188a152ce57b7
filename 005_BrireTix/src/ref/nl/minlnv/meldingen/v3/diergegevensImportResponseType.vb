Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
''' <summary>
'''Response tijdens vastleggen van import meldingen
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class diergegevensImportResponseType
    Inherits diergroepsgegevensRequestType
    
    ''' <summary>
    ''' Names and Order 0 to 11 match diergegevensImportRequestType one to one, so request values
    ''' map straight across. Elements 12 to 19 exist only in this reply. All of them are written
    ''' after the elements of diergroepsgegevensRequestType.
    ''' </summary>
    Private dierGeboortedatumField As String
    
    ''' <summary>
    ''' Each field backs the public property with the same stem. The serializer sees only the
    ''' properties, so renaming a field changes no XML, but renaming a property renames its element.
    ''' </summary>
    Private dierKalfdatumField As String
    
    Private dierGeslachtField As String
    
    Private dierHaarkleurField As String
    
    Private dierHerkomstLandcodeField As String
    
    Private dierOorsprongLandcodeField As String
    
    Private dierOorspronkelijkeIdField As String
    
    Private dierPremiestatusField As String
    
    Private moederLandcodeField As String
    
    Private moederLevensnummerField As String
    
    Private dierAliasLandcodeField As String
    
    Private dierAliasLevensnummerField As String
    
    ''' <summary>
    ''' dierAliasWerknummerField and dierWerknummerField have no counterpart in the request type, so
    ''' copying values across from a request leaves them Nothing.
    ''' </summary>
    Private dierAliasWerknummerField As String
    
    Private dierWerknummerField As String
    
    ''' <summary>
    ''' This is the one field not of type String. It stays Nothing until a value is assigned or
    ''' deserialized.
    ''' </summary>
    Private verwerkingsresultaatField As verwerkingsresultaatType
    
    ''' <summary>
    ''' meldingnummer is a String like the rest, so the text received is kept exactly as read,
    ''' leading zeros included.
    ''' </summary>
    Private meldingnummerField As String
    
    ''' <summary>
    ''' moederGeboortedatumField through moederWerknummerField back the elements at Order 16 to 19,
    ''' the last four this type writes.
    ''' </summary>
    Private moederGeboortedatumField As String
    
    Private moederGeslachtField As String
    
    Private moederHaarkleurField As String
    
    Private moederWerknummerField As String
    
    ''' <summary>
    ''' Dates are plain strings here, so nothing parses or checks their format and the text is
    ''' written exactly as set. A Nothing value leaves the element out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property dierGeboortedatum() As String
        Get
            ' After deserialization this holds the element text as read, or Nothing if the element
            ' was absent.
            Return Me.dierGeboortedatumField
        End Get
        Set
            ' Storing first and notifying second means handlers that read dierGeboortedatum back
            ' get the new value.
            Me.dierGeboortedatumField = value
            ' Uses the notifier inherited from diergroepsgegevensRequestType. It fires on every
            ' set, even when the new value equals the old one.
            Me.RaisePropertyChanged("dierGeboortedatum")
        End Set
    End Property
    
    ''' <summary>
    ''' Once any member of this type has an Order, XmlSerializer demands one on every element member
    ''' declared here. A new property must get a free number, 20 or above, to be accepted and
    ''' written last.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property dierKalfdatum() As String
        Get
            Return Me.dierKalfdatumField
        End Get
        Set
            ' XmlSerializer fills this object through these setters when reading a reply, so each
            ' element present raises one PropertyChanged during deserialization. Elements missing
            ' from the reply raise none.
            Me.dierKalfdatumField = value
            Me.RaisePropertyChanged("dierKalfdatum")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property dierGeslacht() As String
        Get
            Return Me.dierGeslachtField
        End Get
        Set
            Me.dierGeslachtField = value
            Me.RaisePropertyChanged("dierGeslacht")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property dierHaarkleur() As String
        Get
            Return Me.dierHaarkleurField
        End Get
        Set
            Me.dierHaarkleurField = value
            Me.RaisePropertyChanged("dierHaarkleur")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property dierHerkomstLandcode() As String
        Get
            Return Me.dierHerkomstLandcodeField
        End Get
        Set
            Me.dierHerkomstLandcodeField = value
            Me.RaisePropertyChanged("dierHerkomstLandcode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property dierOorsprongLandcode() As String
        Get
            Return Me.dierOorsprongLandcodeField
        End Get
        Set
            Me.dierOorsprongLandcodeField = value
            Me.RaisePropertyChanged("dierOorsprongLandcode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property dierOorspronkelijkeId() As String
        Get
            Return Me.dierOorspronkelijkeIdField
        End Get
        Set
            Me.dierOorspronkelijkeIdField = value
            Me.RaisePropertyChanged("dierOorspronkelijkeId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property dierPremiestatus() As String
        Get
            Return Me.dierPremiestatusField
        End Get
        Set
            Me.dierPremiestatusField = value
            Me.RaisePropertyChanged("dierPremiestatus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property moederLandcode() As String
        Get
            Return Me.moederLandcodeField
        End Get
        Set
            Me.moederLandcodeField = value
            Me.RaisePropertyChanged("moederLandcode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property moederLevensnummer() As String
        Get
            Return Me.moederLevensnummerField
        End Get
        Set
            Me.moederLevensnummerField = value
            Me.RaisePropertyChanged("moederLevensnummer")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property dierAliasLandcode() As String
        Get
            Return Me.dierAliasLandcodeField
        End Get
        Set
            Me.dierAliasLandcodeField = value
            Me.RaisePropertyChanged("dierAliasLandcode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property dierAliasLevensnummer() As String
        Get
            Return Me.dierAliasLevensnummerField
        End Get
        Set
            Me.dierAliasLevensnummerField = value
            Me.RaisePropertyChanged("dierAliasLevensnummer")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 12 starts the reply-only run. Because it follows dierAliasLevensnummer at 11, the
    ''' alias elements come out as one contiguous group: landcode, levensnummer, werknummer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property dierAliasWerknummer() As String
        Get
            Return Me.dierAliasWerknummerField
        End Get
        Set
            Me.dierAliasWerknummerField = value
            Me.RaisePropertyChanged("dierAliasWerknummer")
        End Set
    End Property
    
    ''' <summary>
    ''' dierWerknummer is written after the alias group rather than next to the other dier elements,
    ''' because Order alone decides its place in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property dierWerknummer() As String
        Get
            Return Me.dierWerknummerField
        End Get
        Set
            Me.dierWerknummerField = value
            ' The class carries DebuggerStepThrough, so stepping into these accessors in the
            ' debugger goes straight past them.
            Me.RaisePropertyChanged("dierWerknummer")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the only complex-typed element in this type. Nothing leaves it out of the XML, so
    ''' check it before reading its members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property verwerkingsresultaat() As verwerkingsresultaatType
        Get
            ' Returns Nothing when the reply carried no verwerkingsresultaat element, since
            ' nothing here creates a default value.
            Return Me.verwerkingsresultaatField
        End Get
        Set
            ' The notification names only verwerkingsresultaat, so a listener must read the new
            ' value itself to learn what it contains.
            Me.verwerkingsresultaatField = value
            Me.RaisePropertyChanged("verwerkingsresultaat")
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer writes elements in Order sequence, so renumbering meldingnummer or any
    ''' neighbour changes the XML produced.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property meldingnummer() As String
        Get
            Return Me.meldingnummerField
        End Get
        Set
            ' An empty string is written as an empty meldingnummer element, while Nothing omits
            ' the element, so a receiver sees the two differently.
            Me.meldingnummerField = value
            Me.RaisePropertyChanged("meldingnummer")
        End Set
    End Property
    
    ''' <summary>
    ''' The moeder fields are split: moederLandcode and moederLevensnummer sit at Order 8 and 9, the
    ''' rest at 16 to 19. Keep each at its own Order so the element sequence stays as it is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property moederGeboortedatum() As String
        Get
            ' With Order 16, moederGeboortedatum is written after meldingnummer and
            ' verwerkingsresultaat, so the moeder data appears in two separate places in the XML.
            Return Me.moederGeboortedatumField
        End Get
        Set
            Me.moederGeboortedatumField = value
            Me.RaisePropertyChanged("moederGeboortedatum")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property moederGeslacht() As String
        Get
            ' moederGeslacht and dierGeslacht are separate strings, and neither is limited to a
            ' fixed set of values here.
            Return Me.moederGeslachtField
        End Get
        Set
            Me.moederGeslachtField = value
            Me.RaisePropertyChanged("moederGeslacht")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property moederHaarkleur() As String
        Get
            Return Me.moederHaarkleurField
        End Get
        Set
            Me.moederHaarkleurField = value
            Me.RaisePropertyChanged("moederHaarkleur")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property moederWerknummer() As String
        Get
            ' Order 19 is the highest in this type, so moederWerknummer is the last element a
            ' serialized response of this type contains.
            Return Me.moederWerknummerField
        End Get
        Set
            ' Because the class is marked Serializable, field-based formatters restore these
            ' private fields directly and skip the setters, so that path raises no change
            ' notifications.
            Me.moederWerknummerField = value
            Me.RaisePropertyChanged("moederWerknummer")
        End Set
    End Property
End Class

End Namespace
