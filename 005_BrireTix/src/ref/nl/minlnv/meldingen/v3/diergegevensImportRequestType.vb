Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
''' <summary>
'''Request tijdens vastleggen van import meldingen
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class diergegevensImportRequestType
    Inherits diergroepsgegevensRequestType
    
    ''' <summary>
    ''' Order runs 0 to 11 without gaps, and the serializer writes these elements after those of
    ''' diergroepsgegevensRequestType. diergegevensImportResponseType uses the same names and Order
    ''' for these twelve, so keep both types in step.
    ''' </summary>
    Private dierGeboortedatumField As String
    
    ''' <summary>
    ''' Each of these twelve private fields backs exactly one public property below. XmlSerializer
    ''' reads and writes only the public properties, so these field names never appear in the XML.
    ''' </summary>
    Private dierKalfdatumField As String
    
    Private dierGeslachtField As String
    
    Private dierHaarkleurField As String
    
    Private dierHerkomstLandcodeField As String
    
    Private dierOorsprongLandcodeField As String
    
    Private dierOorspronkelijkeIdField As String
    
    Private dierPremiestatusField As String
    
    ''' <summary>
    ''' moederLandcode and moederLevensnummer are kept as two separate strings and come out as
    ''' adjacent elements at Order 8 and 9.
    ''' </summary>
    Private moederLandcodeField As String
    
    Private moederLevensnummerField As String
    
    Private dierAliasLandcodeField As String
    
    Private dierAliasLevensnummerField As String
    
    ''' <summary>
    ''' All values are strings, including dates and country codes, and nothing here validates them.
    ''' A Nothing value leaves the element out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property dierGeboortedatum() As String
        Get
            ' Returns the stored string unchanged. It stays Nothing until a caller or the
            ' deserializer sets it, and nothing fills in a default.
            Return Me.dierGeboortedatumField
        End Get
        Set
            ' The field is written before the notification, so any PropertyChanged handler that
            ' reads the property back already sees the new value.
            Me.dierGeboortedatumField = value
            ' Raised through the inherited notifier on every set, with no check for an unchanged
            ' value.
            Me.RaisePropertyChanged("dierGeboortedatum")
        End Set
    End Property
    
    ''' <summary>
    ''' Because members of this type use Order, XmlSerializer requires every element member declared
    ''' here to carry an Order too. A new property without one makes building the serializer fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property dierKalfdatum() As String
        Get
            ' The class carries DebuggerStepThrough, so stepping into these accessors in the
            ' debugger goes straight past them.
            Return Me.dierKalfdatumField
        End Get
        Set
            ' When XmlSerializer reads a document it assigns through this setter, so the
            ' notification also fires during deserialization, once for each element present.
            ' Absent elements leave the field Nothing and raise nothing.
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
            ' dierHerkomstLandcode and dierOorsprongLandcode are independent strings, and nothing
            ' here ties either one to the other or to moederLandcode.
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
    
    ''' <summary>
    ''' An empty string is still written, as an empty element, whereas Nothing leaves the element
    ''' out entirely.
    ''' </summary>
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
    
    ''' <summary>
    ''' dierAliasLevensnummer has Order 11, the highest in this type, so a property added here needs
    ''' Order 12 or above to be written after it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property dierAliasLevensnummer() As String
        Get
            Return Me.dierAliasLevensnummerField
        End Get
        Set
            ' Because the class is marked Serializable, formatters that copy fields instead of
            ' properties bypass these setters, so no change notification is raised on that path.
            Me.dierAliasLevensnummerField = value
            Me.RaisePropertyChanged("dierAliasLevensnummer")
        End Set
    End Property
End Class

End Namespace
