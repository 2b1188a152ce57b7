' Holds one record for XmlSerializer in the XML namespace set on the type. It has two nullable
' dates, name and address strings for the Bedrijfs and Dierenarts groups, and nine nullable Aspect
' flags, of which 5 to 9 carry a remark string. It also has an Exportwaardigheid value, a
' Categorie and a nested Dier. The nested Dier holds its own Geneesmiddel array, so serializing
' one VKIDier writes the tree VKIDier, Dier, Geneesmiddelen in one document. Each member is a
' plain get/set pair over a Private field with no checks, so values pass through exactly as set or
' as read from XML.
Namespace ref.nl.skv.infoschaap
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over every accessor here, so set breakpoints in
    ''' callers instead. DesignerCategory code opens the file in the code view rather than a
    ''' designer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infoschaap.nl")>
    Public Class VKIDier
        Inherits ResponseClass
#Region "PUBLIC PROPERTIES"
        ''' <summary>
        ''' Nullable with IsNullable: an unset date is still written, as an element with xsi:nil
        ''' set, and that reads back as Nothing. A set value is written as xs:dateTime text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Afleverdatum() As Date?
            Get
                Return Me.afleverdatumField
            End Get
            Set(ByVal value As Date?)
                Me.afleverdatumField = value
            End Set
        End Property

        ''' <summary>
        ''' Voorletters, Tussenvoegsel and Achternaam are stored as separate strings, and nothing
        ''' here joins them, so any combined form is built by callers. A Nothing string leaves its
        ''' element out of the XML.
        ''' </summary>
        Public Property Voorletters() As String
            Get
                Return Me.voorlettersField
            End Get
            Set(ByVal value As String)
                Me.voorlettersField = value
            End Set
        End Property

        Public Property Tussenvoegsel() As String
            Get
                Return Me.tussenvoegselField
            End Get
            Set(ByVal value As String)
                Me.tussenvoegselField = value
            End Set
        End Property

        Public Property Achternaam() As String
            Get
                Return Me.achternaamField
            End Get
            Set(ByVal value As String)
                Me.achternaamField = value
            End Set
        End Property

        ''' <summary>
        ''' Paired by name with DatumOndertekening below, but the two are set and stored
        ''' independently.
        ''' </summary>
        Public Property PlaatsOndertekening() As String
            Get
                Return Me.plaatsOndertekeningField
            End Get
            Set(ByVal value As String)
                Me.plaatsOndertekeningField = value
            End Set
        End Property

        ''' <summary>
        ''' Same IsNullable handling as Afleverdatum: no value gives an xsi:nil element, not a
        ''' missing one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property DatumOndertekening() As Date?
            Get
                Return Me.datumOndertekeningField
            End Get
            Set(ByVal value As Date?)
                Me.datumOndertekeningField = value
            End Set
        End Property

        ''' <summary>
        ''' Held as String, so any leading zeros or formatting pass through unchanged rather than
        ''' being parsed as a number.
        ''' </summary>
        Public Property HouderUBN() As String
            Get
                Return Me.houderUBNField
            End Get
            Set(ByVal value As String)
                Me.houderUBNField = value
            End Set
        End Property

        ''' <summary>
        ''' Bedrijfsnaam and the address fields below are independent strings with no validation,
        ''' and each is omitted from the XML when Nothing.
        ''' </summary>
        Public Property Bedrijfsnaam() As String
            Get
                Return Me.bedrijfsnaamField
            End Get
            Set(ByVal value As String)
                Me.bedrijfsnaamField = value
            End Set
        End Property

        Public Property BedrijfsStraat() As String
            Get
                Return Me.bedrijfsStraatField
            End Get
            Set(ByVal value As String)
                Me.bedrijfsStraatField = value
            End Set
        End Property

        ''' <summary>
        ''' House number and its Toevoeging are separate strings, so non-digit text or leading zeros
        ''' are kept as received. The Dierenarts address below uses the same split.
        ''' </summary>
        Public Property BedrijfsHuisnummer() As String
            Get
                Return Me.bedrijfsHuisnummerField
            End Get
            Set(ByVal value As String)
                Me.bedrijfsHuisnummerField = value
            End Set
        End Property

        Public Property BedrijfsHuisnummerToevoeging() As String
            Get
                Return Me.bedrijfsHuisnummerToevoegingField
            End Get
            Set(ByVal value As String)
                Me.bedrijfsHuisnummerToevoegingField = value
            End Set
        End Property

        Public Property BedrijfsPostcode() As String
            Get
                Return Me.bedrijfsPostcodeField
            End Get
            Set(ByVal value As String)
                Me.bedrijfsPostcodeField = value
            End Set
        End Property

        Public Property BedrijfsPlaats() As String
            Get
                Return Me.bedrijfsPlaatsField
            End Get
            Set(ByVal value As String)
                Me.bedrijfsPlaatsField = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as a String with no format check; whatever text is set is written as is.
        ''' </summary>
        Public Property BedrijfsTelefoonnummer() As String
            Get
                Return Me.bedrijfsTelefoonnummerField
            End Get
            Set(ByVal value As String)
                Me.bedrijfsTelefoonnummerField = value
            End Set
        End Property

        ''' <summary>
        ''' Each Aspect flag has three states: True, False, or Nothing written as an xsi:nil
        ''' element. Nothing therefore reads back as Nothing, not False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Aspect_1() As Boolean?
            Get
                Return Me.aspect_1Field
            End Get
            Set(ByVal value As Boolean?)
                Me.aspect_1Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Aspect_2() As Boolean?
            Get
                Return Me.aspect_2Field
            End Get
            Set(ByVal value As Boolean?)
                Me.aspect_2Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Aspect_3() As Boolean?
            Get
                Return Me.aspect_3Field
            End Get
            Set(ByVal value As Boolean?)
                Me.aspect_3Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Aspect_4() As Boolean?
            Get
                Return Me.aspect_4Field
            End Get
            Set(ByVal value As Boolean?)
                Me.aspect_4Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Aspect_5() As Boolean?
            Get
                Return Me.aspect_5Field
            End Get
            Set(ByVal value As Boolean?)
                Me.aspect_5Field = value
            End Set
        End Property

        ''' <summary>
        ''' Remarks exist only for aspects 5 to 9, and nothing ties a remark to its flag. Example:
        ''' Aspect_5 = Nothing with Aspect_5_Opmerking = Nothing writes a nil Aspect_5 element but
        ''' no Aspect_5_Opmerking element at all, since only the flags carry IsNullable.
        ''' </summary>
        Public Property Aspect_5_Opmerking() As String
            Get
                Return Me.aspect_5_OpmerkingField
            End Get
            Set(ByVal value As String)
                Me.aspect_5_OpmerkingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Aspect_6() As Boolean?
            Get
                Return Me.aspect_6Field
            End Get
            Set(ByVal value As Boolean?)
                Me.aspect_6Field = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as Aspect_5_Opmerking: omitted from the XML when Nothing, and independent
        ''' of Aspect_6.
        ''' </summary>
        Public Property Aspect_6_Opmerking() As String
            Get
                Return Me.aspect_6_OpmerkingField
            End Get
            Set(ByVal value As String)
                Me.aspect_6_OpmerkingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Aspect_7() As Boolean?
            Get
                Return Me.aspect_7Field
            End Get
            Set(ByVal value As Boolean?)
                Me.aspect_7Field = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as Aspect_5_Opmerking: omitted when Nothing, with no link to Aspect_7's
        ''' value.
        ''' </summary>
        Public Property Aspect_7_Opmerking() As String
            Get
                Return Me.aspect_7_OpmerkingField
            End Get
            Set(ByVal value As String)
                Me.aspect_7_OpmerkingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Aspect_8() As Boolean?
            Get
                Return Me.aspect_8Field
            End Get
            Set(ByVal value As Boolean?)
                Me.aspect_8Field = value
            End Set
        End Property

        Public Property Aspect_8_Opmerking() As String
            Get
                Return Me.aspect_8_OpmerkingField
            End Get
            Set(ByVal value As String)
                Me.aspect_8_OpmerkingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Aspect_9() As Boolean?
            Get
                Return Me.aspect_9Field
            End Get
            Set(ByVal value As Boolean?)
                Me.aspect_9Field = value
            End Set
        End Property

        ''' <summary>
        ''' Last remark string. Like the others, it can be set even when Aspect_9 is Nothing.
        ''' </summary>
        Public Property Aspect_9_Opmerking() As String
            Get
                Return Me.aspect_9_OpmerkingField
            End Get
            Set(ByVal value As String)
                Me.aspect_9_OpmerkingField = value
            End Set
        End Property

        ''' <summary>
        ''' ExportwaardigheidType is used as Nullable, so it is a value type. With IsNullable, an
        ''' unset value is written as an xsi:nil element and reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Exportwaardigheid() As ExportwaardigheidType?
            Get
                Return Me.exportwaardigheidField
            End Get
            Set(ByVal value As ExportwaardigheidType?)
                Me.exportwaardigheidField = value
            End Set
        End Property

        ''' <summary>
        ''' The Dierenarts fields mirror the Bedrijfs fields, except the phone property is named
        ''' DierenartsTelefoon, so its XML element name differs from BedrijfsTelefoonnummer.
        ''' </summary>
        Public Property DierenartsNaam() As String
            Get
                Return Me.dierenartsNaamField
            End Get
            Set(ByVal value As String)
                Me.dierenartsNaamField = value
            End Set
        End Property

        Public Property DierenartsStraat() As String
            Get
                Return Me.dierenartsStraatField
            End Get
            Set(ByVal value As String)
                Me.dierenartsStraatField = value
            End Set
        End Property

        Public Property DierenartsHuisnummer() As String
            Get
                Return Me.dierenartsHuisnummerField
            End Get
            Set(ByVal value As String)
                Me.dierenartsHuisnummerField = value
            End Set
        End Property

        Public Property DierenartsHuisnummerToevoeging() As String
            Get
                Return Me.dierenartsHuisnummerToevoegingField
            End Get
            Set(ByVal value As String)
                Me.dierenartsHuisnummerToevoegingField = value
            End Set
        End Property

        Public Property DierenartsPostcode() As String
            Get
                Return Me.dierenartsPostcodeField
            End Get
            Set(ByVal value As String)
                Me.dierenartsPostcodeField = value
            End Set
        End Property

        Public Property DierenartsPlaats() As String
            Get
                Return Me.dierenartsPlaatsField
            End Get
            Set(ByVal value As String)
                Me.dierenartsPlaatsField = value
            End Set
        End Property

        Public Property DierenartsTelefoon() As String
            Get
                Return Me.dierenartsTelefoonField
            End Get
            Set(ByVal value As String)
                Me.dierenartsTelefoonField = value
            End Set
        End Property

        ''' <summary>
        ''' Plain String; no fixed set of values is enforced here.
        ''' </summary>
        Public Property Categorie() As String
            Get
                Return Me.categorieField
            End Get
            Set(ByVal value As String)
                Me.categorieField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as a nested Dier element containing Levensnummer, Werknummer, Geneesmiddelen
        ''' and the other Dier members, and left out when Nothing. The setter stores the reference,
        ''' so later changes to that Dier object show in this record.
        ''' </summary>
        Public Property Dier() As Dier
            Get
                Return Me.dierField
            End Get
            Set(ByVal value As Dier)
                Me.dierField = value
            End Set
        End Property

#End Region

#Region "Private Variables"
        ''' <summary>
        ''' Private backing fields are not serialized. XmlSerializer goes only through the public
        ''' properties and writes elements in their declaration order, so moving a property changes
        ''' the element order in the output.
        ''' </summary>
        Private afleverdatumField As Date?
        Private voorlettersField As String
        Private tussenvoegselField As String
        Private achternaamField As String
        Private plaatsOndertekeningField As String
        Private datumOndertekeningField As Date?
        Private houderUBNField As String
        Private bedrijfsnaamField As String
        Private bedrijfsStraatField As String
        Private bedrijfsHuisnummerField As String
        Private bedrijfsHuisnummerToevoegingField As String
        Private bedrijfsPostcodeField As String
        Private bedrijfsPlaatsField As String
        Private bedrijfsTelefoonnummerField As String
        Private aspect_1Field As Boolean?
        Private aspect_2Field As Boolean?
        Private aspect_3Field As Boolean?
        Private aspect_4Field As Boolean?
        Private aspect_5Field As Boolean?
        Private aspect_5_OpmerkingField As String
        Private aspect_6Field As Boolean?
        Private aspect_6_OpmerkingField As String
        Private aspect_7Field As Boolean?
        Private aspect_7_OpmerkingField As String
        Private aspect_8Field As Boolean?
        Private aspect_8_OpmerkingField As String
        Private aspect_9Field As Boolean?
        Private aspect_9_OpmerkingField As String
        ''' <summary>
        ''' The Nullable wrapper lets this field hold no value, which a bare value type could not.
        ''' </summary>
        Private exportwaardigheidField As ExportwaardigheidType?
        Private dierenartsNaamField As String
        Private dierenartsStraatField As String
        Private dierenartsHuisnummerField As String
        Private dierenartsHuisnummerToevoegingField As String
        Private dierenartsPostcodeField As String
        Private dierenartsPlaatsField As String
        Private dierenartsTelefoonField As String
        Private categorieField As String
        ''' <summary>
        ''' Holds a reference shared with whoever set it; no copy is made.
        ''' </summary>
        Private dierField As Dier
#End Region

    End Class
End Namespace
