' Defines the form record sent to the infoschaap service: signer details, answers to nine aspects,
' an Exportwaardigheid value, a contact block and the animals covered. Callers fill an instance
' and pass an array of them to infoschaapWebservice.AddVKIFormulieren, which serializes every
' public property into the request body. The private fields at the bottom are only storage and
' never reach the XML directly. Compared with the inforund form, this one stops at aspect 9, adds
' a remark for aspect 5, and has Exportwaardigheid in place of an aspect 10.
Namespace ref.nl.skv.infoschaap
    ''' <summary>
    ''' The XmlType namespace differs from the inforund form's, so the two VKIFormulier classes
    ''' produce different XML and cannot be swapped for each other in a request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infoschaap.nl")>
    Public Class VKIFormulier
        Inherits ResponseClass

#Region "PUBLIC PROPERTIES"
        ''' <summary>
        ''' Date? is shorthand for Nullable(Of Date). With IsNullable on the element, an unset date
        ''' is written as a nil element instead of being left out.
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
        ''' String properties carry no IsNullable attribute, so a Nothing value simply leaves that
        ''' element out of the request.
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

        Public Property PlaatsOndertekening() As String
            Get
                Return Me.plaatsOndertekeningField
            End Get
            Set(ByVal value As String)
                Me.plaatsOndertekeningField = value
            End Set
        End Property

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
        ''' Sent as a plain string; no format or length rule is applied here.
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
        ''' Three-state: True, False, or Nothing sent as nil, so an unanswered flag stays
        ''' distinguishable from False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property NaarWaarheidIngevuld() As Boolean?
            Get
                Return Me.naarWaarheidIngevuldField
            End Get
            Set(ByVal value As Boolean?)
                Me.naarWaarheidIngevuldField = value
            End Set
        End Property

        ''' <summary>
        ''' Each aspect answer follows the same three-state rule; the properties only store and
        ''' return the value.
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
        ''' Aspect 5 has a remark in this type, unlike the inforund form, where remarks start at
        ''' aspect 6. No check ties a remark to its answer.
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

        Public Property Aspect_9_Opmerking() As String
            Get
                Return Me.aspect_9_OpmerkingField
            End Get
            Set(ByVal value As String)
                Me.aspect_9_OpmerkingField = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable form of ExportwaardigheidType: Nothing becomes a nil element. The VKI response
        ''' type uses the non-nullable ExportwaardigheidType under the same name, so there it is
        ''' always present.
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
        ''' The contact block is a set of independent strings; each one left Nothing is dropped from
        ''' the XML.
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
        ''' Two e-mail and two fax slots, each optional and unrelated to the others.
        ''' </summary>
        Public Property Emailadres1() As String
            Get
                Return Me.emailadres1Field
            End Get
            Set(ByVal value As String)
                Me.emailadres1Field = value
            End Set
        End Property

        Public Property Emailadres2() As String
            Get
                Return Me.emailadres2Field
            End Get
            Set(ByVal value As String)
                Me.emailadres2Field = value
            End Set
        End Property

        Public Property Faxnummer1() As String
            Get
                Return Me.faxnummer1Field
            End Get
            Set(ByVal value As String)
                Me.faxnummer1Field = value
            End Set
        End Property

        Public Property Faxnummer2() As String
            Get
                Return Me.faxnummer2Field
            End Get
            Set(ByVal value As String)
                Me.faxnummer2Field = value
            End Set
        End Property

        Public Property Categorie() As String
            Get
                Return Me.categorieField
            End Get
            Set(ByVal value As String)
                Me.categorieField = value
            End Set
        End Property

        ''' <summary>
        ''' Dier here is the infoschaap Dier, which ResponseClass lists in its XmlInclude set. The
        ''' array is stored and returned by reference.
        ''' </summary>
        Public Property Dieren() As Dier()
            Get
                Return Me.dierenField
            End Get
            Set(ByVal value As Dier())
                Me.dierenField = value
            End Set
        End Property

#End Region

#Region "Private Variables"
        ''' <summary>
        ''' Backing storage only: the serializer reads the public properties above, so moving or
        ''' renaming these private fields does not change the XML.
        ''' </summary>
        Private afleverdatumField As Date?
        Private voorlettersField As String
        Private tussenvoegselField As String
        Private achternaamField As String
        Private plaatsOndertekeningField As String
        Private datumOndertekeningField As Date?
        Private houderUBNField As String
        Private naarWaarheidIngevuldField As Boolean?
        Private aspect_1Field As Boolean?
        Private aspect_2Field As Boolean?
        Private aspect_3Field As Boolean?
        Private aspect_4Field As Boolean?
        Private aspect_5Field As Boolean?
        ''' <summary>
        ''' Storage for the aspect 5 remark, which has no counterpart in the inforund form.
        ''' </summary>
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
        ''' Starts as Nothing, so a form that never sets it sends a nil export element.
        ''' </summary>
        Private exportwaardigheidField As ExportwaardigheidType?
        Private dierenartsNaamField As String
        Private dierenartsStraatField As String
        Private dierenartsHuisnummerField As String
        Private dierenartsHuisnummerToevoegingField As String
        Private dierenartsPostcodeField As String
        Private dierenartsPlaatsField As String
        Private dierenartsTelefoonField As String
        Private emailadres1Field As String
        Private emailadres2Field As String
        Private faxnummer1Field As String
        Private faxnummer2Field As String
        Private categorieField As String
        ''' <summary>
        ''' Starts as Nothing until a caller assigns an array; nothing here creates an empty one.
        ''' </summary>
        Private dierenField() As Dier
#End Region

    End Class
End Namespace
