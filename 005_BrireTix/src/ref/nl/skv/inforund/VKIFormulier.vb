' Declares the XML-serializable records that hold form data for the inforund SOAP namespace.
' VKIFormulier holds one form covering many animals through its Dieren array. VKIDier holds the
' same kind of form data for a single animal plus a company address block. Data nests outward to
' inward: a form holds Dier entries, each Dier holds an identifier, Geneesmiddel entries and two
' lists of text. Every type derives from ResponseClass. None of them has behaviour beyond storing
' values, so the XML shape comes only from the serialization attributes, the property types and
' the property order.
Namespace ref.nl.skv.inforund
''' <summary>
''' DebuggerStepThrough makes the debugger skip over these accessors. The XmlType namespace is
''' written on every element of this type, so it must match what the service expects, or the fields
''' will not bind when read or written. This type stores the form for one animal: it carries a
''' single Dier and company address fields that VKIFormulier lacks.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.inforund.nl")>  _
Public Class VKIDier
    Inherits ResponseClass
    
    ''' <summary>
    ''' Nullable so that an unset date can be told apart from a real one; the property's IsNullable
    ''' attribute makes the serializer write an element marked xsi:nil instead of dropping it.
    ''' </summary>
    Private afleverdatumField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Name parts are kept as three separate strings and are never joined or checked here; a
    ''' Nothing string is left out of the XML entirely, unlike the nullable dates and booleans,
    ''' which still produce a nil element.
    ''' </summary>
    Private voorlettersField As String
    
    Private tussenvoegselField As String
    
    Private achternaamField As String
    
    Private plaatsOndertekeningField As String
    
    Private datumOndertekeningField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Held as a String, so any leading zeros or formatting in the value travel unchanged; nothing
    ''' in this class checks its content.
    ''' </summary>
    Private houderUBNField As String
    
    Private bedrijfsnaamField As String
    
    ''' <summary>
    ''' The company address is split into street, number, number suffix, postcode and place, each
    ''' sent as its own element; no part is validated or combined with another.
    ''' </summary>
    Private bedrijfsStraatField As String
    
    Private bedrijfsHuisnummerField As String
    
    Private bedrijfsHuisnummerToevoegingField As String
    
    Private bedrijfsPostcodeField As String
    
    Private bedrijfsPlaatsField As String
    
    Private bedrijfsTelefoonnummerField As String
    
    ''' <summary>
    ''' Each aspect answer has three states: True, False, or Nothing for unanswered. Nothing is sent
    ''' as a nil element, so the receiver sees the question was left open rather than answered
    ''' False.
    ''' </summary>
    Private aspect_1Field As System.Nullable(Of Boolean)
    
    Private aspect_2Field As System.Nullable(Of Boolean)
    
    Private aspect_3Field As System.Nullable(Of Boolean)
    
    Private aspect_4Field As System.Nullable(Of Boolean)
    
    Private aspect_5Field As System.Nullable(Of Boolean)
    
    Private aspect_6Field As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' In this type only aspects 6 to 10 have a remark string; aspects 1 to 5 have none.
    ''' </summary>
    Private aspect_6_OpmerkingField As String
    
    Private aspect_7Field As System.Nullable(Of Boolean)
    
    Private aspect_7_OpmerkingField As String
    
    Private aspect_8Field As System.Nullable(Of Boolean)
    
    Private aspect_8_OpmerkingField As String
    
    Private aspect_9Field As System.Nullable(Of Boolean)
    
    Private aspect_9_OpmerkingField As String
    
    Private aspect_10Field As System.Nullable(Of Boolean)
    
    Private aspect_10_OpmerkingField As String
    
    Private dierenartsNaamField As String
    
    Private dierenartsStraatField As String
    
    Private dierenartsHuisnummerField As String
    
    Private dierenartsHuisnummerToevoegingField As String
    
    Private dierenartsPostcodeField As String
    
    Private dierenartsPlaatsField As String
    
    Private dierenartsTelefoonField As String
    
    ''' <summary>
    ''' Free text with no set of allowed values enforced here.
    ''' </summary>
    Private categorieField As String
    
    ''' <summary>
    ''' One animal, not an array as on VKIFormulier; when it is Nothing, no animal element is
    ''' written.
    ''' </summary>
    Private dierField As Dier
    
    ''' <summary>
    ''' The setter stores the Date as given, including any time-of-day part, with no range check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Afleverdatum() As System.Nullable(Of Date)
        Get
            Return Me.afleverdatumField
        End Get
        Set
            Me.afleverdatumField = value
        End Set
    End Property
    
    Public Property Voorletters() As String
        Get
            Return Me.voorlettersField
        End Get
        Set
            Me.voorlettersField = value
        End Set
    End Property
    
    Public Property Tussenvoegsel() As String
        Get
            Return Me.tussenvoegselField
        End Get
        Set
            Me.tussenvoegselField = value
        End Set
    End Property
    
    Public Property Achternaam() As String
        Get
            Return Me.achternaamField
        End Get
        Set
            Me.achternaamField = value
        End Set
    End Property
    
    Public Property PlaatsOndertekening() As String
        Get
            Return Me.plaatsOndertekeningField
        End Get
        Set
            Me.plaatsOndertekeningField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here keeps the element present but marked nil, so the receiver can tell an explicit
    ''' empty value from an element that was never sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DatumOndertekening() As System.Nullable(Of Date)
        Get
            Return Me.datumOndertekeningField
        End Get
        Set
            Me.datumOndertekeningField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain pass-through accessors; validation of the value, if any, must happen in the calling
    ''' code before the form is sent.
    ''' </summary>
    Public Property HouderUBN() As String
        Get
            Return Me.houderUBNField
        End Get
        Set
            Me.houderUBNField = value
        End Set
    End Property
    
    Public Property Bedrijfsnaam() As String
        Get
            Return Me.bedrijfsnaamField
        End Get
        Set
            Me.bedrijfsnaamField = value
        End Set
    End Property
    
    Public Property BedrijfsStraat() As String
        Get
            Return Me.bedrijfsStraatField
        End Get
        Set
            Me.bedrijfsStraatField = value
        End Set
    End Property
    
    Public Property BedrijfsHuisnummer() As String
        Get
            Return Me.bedrijfsHuisnummerField
        End Get
        Set
            Me.bedrijfsHuisnummerField = value
        End Set
    End Property
    
    Public Property BedrijfsHuisnummerToevoeging() As String
        Get
            Return Me.bedrijfsHuisnummerToevoegingField
        End Get
        Set
            Me.bedrijfsHuisnummerToevoegingField = value
        End Set
    End Property
    
    Public Property BedrijfsPostcode() As String
        Get
            Return Me.bedrijfsPostcodeField
        End Get
        Set
            Me.bedrijfsPostcodeField = value
        End Set
    End Property
    
    Public Property BedrijfsPlaats() As String
        Get
            Return Me.bedrijfsPlaatsField
        End Get
        Set
            Me.bedrijfsPlaatsField = value
        End Set
    End Property
    
    Public Property BedrijfsTelefoonnummer() As String
        Get
            Return Me.bedrijfsTelefoonnummerField
        End Get
        Set
            Me.bedrijfsTelefoonnummerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as the text true or false, or as a nil element when Nothing; the IsNullable
    ''' attribute is what keeps the element present in that last case.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_1() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_1Field
        End Get
        Set
            Me.aspect_1Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_2() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_2Field
        End Get
        Set
            Me.aspect_2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_3() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_3Field
        End Get
        Set
            Me.aspect_3Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_4() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_4Field
        End Get
        Set
            Me.aspect_4Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_5() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_5Field
        End Get
        Set
            Me.aspect_5Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_6() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_6Field
        End Get
        Set
            Me.aspect_6Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing links the remark to Aspect_6. A remark can be set while the answer is Nothing, True
    ''' or False, and the XML carries both values independently.
    ''' </summary>
    Public Property Aspect_6_Opmerking() As String
        Get
            Return Me.aspect_6_OpmerkingField
        End Get
        Set
            Me.aspect_6_OpmerkingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_7() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_7Field
        End Get
        Set
            Me.aspect_7Field = value
        End Set
    End Property
    
    Public Property Aspect_7_Opmerking() As String
        Get
            Return Me.aspect_7_OpmerkingField
        End Get
        Set
            Me.aspect_7_OpmerkingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_8() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_8Field
        End Get
        Set
            Me.aspect_8Field = value
        End Set
    End Property
    
    Public Property Aspect_8_Opmerking() As String
        Get
            Return Me.aspect_8_OpmerkingField
        End Get
        Set
            Me.aspect_8_OpmerkingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_9() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_9Field
        End Get
        Set
            Me.aspect_9Field = value
        End Set
    End Property
    
    Public Property Aspect_9_Opmerking() As String
        Get
            Return Me.aspect_9_OpmerkingField
        End Get
        Set
            Me.aspect_9_OpmerkingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_10() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_10Field
        End Get
        Set
            Me.aspect_10Field = value
        End Set
    End Property
    
    Public Property Aspect_10_Opmerking() As String
        Get
            Return Me.aspect_10_OpmerkingField
        End Get
        Set
            Me.aspect_10_OpmerkingField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The contact block mirrors the company block field for field, with its own telephone field;
    ''' each is an independent string.
    ''' </summary>
    Public Property DierenartsNaam() As String
        Get
            Return Me.dierenartsNaamField
        End Get
        Set
            Me.dierenartsNaamField = value
        End Set
    End Property
    
    Public Property DierenartsStraat() As String
        Get
            Return Me.dierenartsStraatField
        End Get
        Set
            Me.dierenartsStraatField = value
        End Set
    End Property
    
    Public Property DierenartsHuisnummer() As String
        Get
            Return Me.dierenartsHuisnummerField
        End Get
        Set
            Me.dierenartsHuisnummerField = value
        End Set
    End Property
    
    Public Property DierenartsHuisnummerToevoeging() As String
        Get
            Return Me.dierenartsHuisnummerToevoegingField
        End Get
        Set
            Me.dierenartsHuisnummerToevoegingField = value
        End Set
    End Property
    
    Public Property DierenartsPostcode() As String
        Get
            Return Me.dierenartsPostcodeField
        End Get
        Set
            Me.dierenartsPostcodeField = value
        End Set
    End Property
    
    Public Property DierenartsPlaats() As String
        Get
            Return Me.dierenartsPlaatsField
        End Get
        Set
            Me.dierenartsPlaatsField = value
        End Set
    End Property
    
    Public Property DierenartsTelefoon() As String
        Get
            Return Me.dierenartsTelefoonField
        End Get
        Set
            Me.dierenartsTelefoonField = value
        End Set
    End Property
    
    Public Property Categorie() As String
        Get
            Return Me.categorieField
        End Get
        Set
            Me.categorieField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the same Dier instance that was assigned, so changes made through the returned
    ''' object show up on this form when it is serialized.
    ''' </summary>
    Public Property Dier() As Dier
        Get
            Return Me.dierField
        End Get
        Set
            Me.dierField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups one animal identifier with its medicines and two free-text lists. VKIDier uses a single
''' instance and VKIFormulier uses an array of them.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.inforund.nl")>  _
Public Class Dier
    Inherits ResponseClass
    
    ''' <summary>
    ''' The animal identifier as a Levensnummer object; Nothing means no identifier element is sent.
    ''' </summary>
    Private levensnummerField As Levensnummer
    
    ''' <summary>
    ''' An array is serialized as a wrapper element with one child per entry. A Nothing array omits
    ''' the wrapper; an empty array produces an empty wrapper element.
    ''' </summary>
    Private geneesmiddelenField() As Geneesmiddel
    
    ''' <summary>
    ''' String arrays become a wrapper holding one string child per entry, in the order given.
    ''' </summary>
    Private diagnoseBehandelingenField() As String
    
    Private informatieField() As String
    
    Public Property Levensnummer() As Levensnummer
        Get
            Return Me.levensnummerField
        End Get
        Set
            Me.levensnummerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Hands out the stored array itself, not a copy, so replacing an entry through the returned
    ''' array changes this Dier's data.
    ''' </summary>
    Public Property Geneesmiddelen() As Geneesmiddel()
        Get
            Return Me.geneesmiddelenField
        End Get
        Set
            Me.geneesmiddelenField = value
        End Set
    End Property
    
    ''' <summary>
    ''' To add entries, build a larger array and assign it, because the serializer reads whatever
    ''' array is held when the message is written.
    ''' </summary>
    Public Property DiagnoseBehandelingen() As String()
        Get
            Return Me.diagnoseBehandelingenField
        End Get
        Set
            Me.diagnoseBehandelingenField = value
        End Set
    End Property
    
    Public Property Informatie() As String()
        Get
            Return Me.informatieField
        End Get
        Set
            Me.informatieField = value
        End Set
    End Property
End Class

''' <summary>
''' One medicine entry: an integer aspect value, a registration string, a name and two optional
''' dates.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.inforund.nl")>  _
Public Class Geneesmiddel
    Inherits ResponseClass
    
    ''' <summary>
    ''' A plain Integer, so the serializer always writes it, as 0 when never set; unlike the
    ''' nullable fields, it cannot express "unknown".
    ''' </summary>
    Private aspectField As Integer
    
    Private regNLMiddelField As String
    
    Private naamField As String
    
    ''' <summary>
    ''' The two dates are independent values; nothing here checks that one falls before the other.
    ''' </summary>
    Private datumLaatstebehandelingField As System.Nullable(Of Date)
    
    Private datumEindeWachttermijnField As System.Nullable(Of Date)
    
    Public Property Aspect() As Integer
        Get
            Return Me.aspectField
        End Get
        Set
            Me.aspectField = value
        End Set
    End Property
    
    Public Property RegNLMiddel() As String
        Get
            Return Me.regNLMiddelField
        End Get
        Set
            Me.regNLMiddelField = value
        End Set
    End Property
    
    Public Property Naam() As String
        Get
            Return Me.naamField
        End Get
        Set
            Me.naamField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing becomes a nil element, keeping the element present for the receiver even when no
    ''' date is known.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DatumLaatstebehandeling() As System.Nullable(Of Date)
        Get
            Return Me.datumLaatstebehandelingField
        End Get
        Set
            Me.datumLaatstebehandelingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DatumEindeWachttermijn() As System.Nullable(Of Date)
        Get
            Return Me.datumEindeWachttermijnField
        End Get
        Set
            Me.datumEindeWachttermijnField = value
        End Set
    End Property
End Class
End Namespace

Namespace ref.nl.skv.inforund
''' <summary>
''' Multi-animal form record. It has the same personal and aspect fields as VKIDier but no company
''' block. It adds the NaarWaarheidIngevuld flag, two e-mail and two fax slots, and an array of
''' Dier. Keep the property order below, since the order of elements in the XML follows it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.inforund.nl")>  _
Public Class VKIFormulier
    Inherits ResponseClass
    
    Private afleverdatumField As System.Nullable(Of Date)
    
    Private voorlettersField As String
    
    Private tussenvoegselField As String
    
    Private achternaamField As String
    
    Private plaatsOndertekeningField As String
    
    Private datumOndertekeningField As System.Nullable(Of Date)
    
    Private houderUBNField As String
    
    ''' <summary>
    ''' Three-state, like the aspects: an unset flag is sent as nil, not as False, so the receiver
    ''' can see it was never filled in.
    ''' </summary>
    Private naarWaarheidIngevuldField As System.Nullable(Of Boolean)
    
    Private aspect_1Field As System.Nullable(Of Boolean)
    
    Private aspect_2Field As System.Nullable(Of Boolean)
    
    Private aspect_3Field As System.Nullable(Of Boolean)
    
    Private aspect_4Field As System.Nullable(Of Boolean)
    
    Private aspect_5Field As System.Nullable(Of Boolean)
    
    Private aspect_6Field As System.Nullable(Of Boolean)
    
    Private aspect_6_OpmerkingField As String
    
    Private aspect_7Field As System.Nullable(Of Boolean)
    
    Private aspect_7_OpmerkingField As String
    
    Private aspect_8Field As System.Nullable(Of Boolean)
    
    Private aspect_8_OpmerkingField As String
    
    Private aspect_9Field As System.Nullable(Of Boolean)
    
    Private aspect_9_OpmerkingField As String
    
    Private aspect_10Field As System.Nullable(Of Boolean)
    
    Private aspect_10_OpmerkingField As String
    
    Private dierenartsNaamField As String
    
    Private dierenartsStraatField As String
    
    Private dierenartsHuisnummerField As String
    
    Private dierenartsHuisnummerToevoegingField As String
    
    Private dierenartsPostcodeField As String
    
    Private dierenartsPlaatsField As String
    
    Private dierenartsTelefoonField As String
    
    ''' <summary>
    ''' Two independent slots each for e-mail and fax; a Nothing value drops its element, and
    ''' nothing requires the first slot to be filled before the second.
    ''' </summary>
    Private emailadres1Field As String
    
    Private emailadres2Field As String
    
    Private faxnummer1Field As String
    
    Private faxnummer2Field As String
    
    Private categorieField As String
    
    ''' <summary>
    ''' Animals covered by this form; a Nothing array sends no animals element at all, while an
    ''' empty array sends an empty one.
    ''' </summary>
    Private dierenField() As Dier
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Afleverdatum() As System.Nullable(Of Date)
        Get
            Return Me.afleverdatumField
        End Get
        Set
            Me.afleverdatumField = value
        End Set
    End Property
    
    Public Property Voorletters() As String
        Get
            Return Me.voorlettersField
        End Get
        Set
            Me.voorlettersField = value
        End Set
    End Property
    
    Public Property Tussenvoegsel() As String
        Get
            Return Me.tussenvoegselField
        End Get
        Set
            Me.tussenvoegselField = value
        End Set
    End Property
    
    Public Property Achternaam() As String
        Get
            Return Me.achternaamField
        End Get
        Set
            Me.achternaamField = value
        End Set
    End Property
    
    Public Property PlaatsOndertekening() As String
        Get
            Return Me.plaatsOndertekeningField
        End Get
        Set
            Me.plaatsOndertekeningField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DatumOndertekening() As System.Nullable(Of Date)
        Get
            Return Me.datumOndertekeningField
        End Get
        Set
            Me.datumOndertekeningField = value
        End Set
    End Property
    
    Public Property HouderUBN() As String
        Get
            Return Me.houderUBNField
        End Get
        Set
            Me.houderUBNField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving this Nothing and setting it to False produce different XML: a nil element versus the
    ''' text false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NaarWaarheidIngevuld() As System.Nullable(Of Boolean)
        Get
            Return Me.naarWaarheidIngevuldField
        End Get
        Set
            Me.naarWaarheidIngevuldField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_1() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_1Field
        End Get
        Set
            Me.aspect_1Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_2() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_2Field
        End Get
        Set
            Me.aspect_2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_3() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_3Field
        End Get
        Set
            Me.aspect_3Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_4() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_4Field
        End Get
        Set
            Me.aspect_4Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_5() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_5Field
        End Get
        Set
            Me.aspect_5Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_6() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_6Field
        End Get
        Set
            Me.aspect_6Field = value
        End Set
    End Property
    
    Public Property Aspect_6_Opmerking() As String
        Get
            Return Me.aspect_6_OpmerkingField
        End Get
        Set
            Me.aspect_6_OpmerkingField = value
        End Set
    End Property
    
    ''' <summary>
    ''' As on VKIDier, remarks exist only for aspects 6 to 10, and each remark is stored apart from
    ''' its answer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_7() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_7Field
        End Get
        Set
            Me.aspect_7Field = value
        End Set
    End Property
    
    Public Property Aspect_7_Opmerking() As String
        Get
            Return Me.aspect_7_OpmerkingField
        End Get
        Set
            Me.aspect_7_OpmerkingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_8() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_8Field
        End Get
        Set
            Me.aspect_8Field = value
        End Set
    End Property
    
    Public Property Aspect_8_Opmerking() As String
        Get
            Return Me.aspect_8_OpmerkingField
        End Get
        Set
            Me.aspect_8_OpmerkingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_9() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_9Field
        End Get
        Set
            Me.aspect_9Field = value
        End Set
    End Property
    
    Public Property Aspect_9_Opmerking() As String
        Get
            Return Me.aspect_9_OpmerkingField
        End Get
        Set
            Me.aspect_9_OpmerkingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Aspect_10() As System.Nullable(Of Boolean)
        Get
            Return Me.aspect_10Field
        End Get
        Set
            Me.aspect_10Field = value
        End Set
    End Property
    
    Public Property Aspect_10_Opmerking() As String
        Get
            Return Me.aspect_10_OpmerkingField
        End Get
        Set
            Me.aspect_10_OpmerkingField = value
        End Set
    End Property
    
    Public Property DierenartsNaam() As String
        Get
            Return Me.dierenartsNaamField
        End Get
        Set
            Me.dierenartsNaamField = value
        End Set
    End Property
    
    Public Property DierenartsStraat() As String
        Get
            Return Me.dierenartsStraatField
        End Get
        Set
            Me.dierenartsStraatField = value
        End Set
    End Property
    
    Public Property DierenartsHuisnummer() As String
        Get
            Return Me.dierenartsHuisnummerField
        End Get
        Set
            Me.dierenartsHuisnummerField = value
        End Set
    End Property
    
    Public Property DierenartsHuisnummerToevoeging() As String
        Get
            Return Me.dierenartsHuisnummerToevoegingField
        End Get
        Set
            Me.dierenartsHuisnummerToevoegingField = value
        End Set
    End Property
    
    Public Property DierenartsPostcode() As String
        Get
            Return Me.dierenartsPostcodeField
        End Get
        Set
            Me.dierenartsPostcodeField = value
        End Set
    End Property
    
    Public Property DierenartsPlaats() As String
        Get
            Return Me.dierenartsPlaatsField
        End Get
        Set
            Me.dierenartsPlaatsField = value
        End Set
    End Property
    
    Public Property DierenartsTelefoon() As String
        Get
            Return Me.dierenartsTelefoonField
        End Get
        Set
            Me.dierenartsTelefoonField = value
        End Set
    End Property
    
    Public Property Emailadres1() As String
        Get
            Return Me.emailadres1Field
        End Get
        Set
            Me.emailadres1Field = value
        End Set
    End Property
    
    Public Property Emailadres2() As String
        Get
            Return Me.emailadres2Field
        End Get
        Set
            Me.emailadres2Field = value
        End Set
    End Property
    
    Public Property Faxnummer1() As String
        Get
            Return Me.faxnummer1Field
        End Get
        Set
            Me.faxnummer1Field = value
        End Set
    End Property
    
    Public Property Faxnummer2() As String
        Get
            Return Me.faxnummer2Field
        End Get
        Set
            Me.faxnummer2Field = value
        End Set
    End Property
    
    Public Property Categorie() As String
        Get
            Return Me.categorieField
        End Get
        Set
            Me.categorieField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the array reference itself. Assigning a new array replaces the whole animal list,
    ''' and the serializer reads whatever array is current when the form is sent.
    ''' </summary>
    Public Property Dieren() As Dier()
        Get
            Return Me.dierenField
        End Get
        Set
            Me.dierenField = value
        End Set
    End Property
End Class
End Namespace
