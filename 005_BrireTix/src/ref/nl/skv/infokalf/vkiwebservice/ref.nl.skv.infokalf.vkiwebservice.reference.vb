' Holds the XmlSerializer data classes for one web service exchange: a request type with the two
' string members DierLandcode and DierLevensnummer, a response type with an error flag, error
' items and an array of forms, and the form type VKIFormulier with dates, name and address strings
' and three nested arrays. Every property is a plain pass-through to its private field, so no
' logic runs on get or set; all behaviour on the wire comes from the serialization attributes.
' Value-typed members are paired with an ignored Specified flag that decides whether their element
' is written at all. Reference-typed members are marked nullable, so Nothing is sent as an
' explicit nil element instead of being dropped.
Namespace ref.nl.skv.infokalf.vkiwebservice
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") keeps the designer from opening the class as a component; XmlType
    ''' places its child elements in the data-contract namespace given here rather than in the
    ''' response's namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/")>  _
    Public Class VKIFormulier
        
        Private aanleverdatumField As Date
        
        ''' <summary>
        ''' A Date can never be Nothing and defaults to 1/1/0001, so presence is recorded in this
        ''' flag instead; it starts False, so a new form leaves the date out unless the caller also
        ''' sets AanleverdatumSpecified.
        ''' </summary>
        Private aanleverdatumFieldSpecified As Boolean
        
        Private achternaamField As String
        
        Private datumOndertekeningField As Date
        
        Private datumOndertekeningFieldSpecified As Boolean
        
        Private naarWaarheidIngevuldField As Boolean
        
        Private naarWaarheidIngevuldFieldSpecified As Boolean
        
        Private plaatsField As String
        
        Private tussenvoegselField As String
        
        ''' <summary>
        ''' Nothing and an empty array differ on the wire: the nullable array attribute writes
        ''' Nothing as a nil wrapper element and an empty array as an empty wrapper with no
        ''' children.
        ''' </summary>
        Private vKIAspectenField() As VKIFormulierVKIAspectModel
        
        Private vKICodeField As String
        
        Private vKIDierenField() As VKIFormulierVKIDierModel
        
        Private vKIDierenartsHuisnummerField As String
        
        Private vKIDierenartsHuisnummerToevoegingField As String
        
        Private vKIDierenartsNaamField As String
        
        Private vKIDierenartsPlaatsField As String
        
        Private vKIDierenartsPostcodeField As String
        
        Private vKIDierenartsStraatField As String
        
        Private vKIDierenartsTelefoonField As String
        
        Private vKIHouderBezoekHuisnummerField As String
        
        Private vKIHouderBezoekHuisnummerToevoegingField As String
        
        Private vKIHouderBezoekPlaatsField As String
        
        Private vKIHouderBezoekPostcodeField As String
        
        Private vKIHouderBezoekStraatField As String
        
        Private vKIHouderEmailField As String
        
        Private vKIHouderFaxnummerField As String
        
        Private vKIHouderNaamVolledigField As String
        
        Private vKIHouderPostHuisnummerField As String
        
        Private vKIHouderPostHuisnummerToevoegingField As String
        
        Private vKIHouderPostPlaatsField As String
        
        Private vKIHouderPostPostcodeField As String
        
        Private vKIHouderPostStraatField As String
        
        Private vKIHouderTelefoonnummerField As String
        
        Private vKIHouderUBNField As String
        
        Private vKIVersieField As Integer
        
        ''' <summary>
        ''' Until this flag is True, VKIVersie is left out of the XML even when it holds a non-zero
        ''' number, because XmlSerializer checks the Specified member before writing the value.
        ''' </summary>
        Private vKIVersieFieldSpecified As Boolean
        
        Private vKIZendenField() As VKIFormulierVKIZendModel
        
        Private voorlettersField As String
        
        ''' <summary>
        ''' The date is written only when AanleverdatumSpecified is True; on reading, the serializer
        ''' sets that flag itself when the element is present, so a value of 1/1/0001 with the flag
        ''' False means the element was absent.
        ''' </summary>
        Public Property Aanleverdatum() As Date
            Get
                Return Me.aanleverdatumField
            End Get
            Set
                Me.aanleverdatumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, while XmlSerializer still matches the
        ''' name pattern of property name plus Specified and uses it to gate the Aanleverdatum
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AanleverdatumSpecified() As Boolean
            Get
                Return Me.aanleverdatumFieldSpecified
            End Get
            Set
                Me.aanleverdatumFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable a Nothing surname is written as an element marked xsi:nil rather than
        ''' omitted, so the receiver can tell an explicit null from a missing element; the nullable
        ''' string properties below follow the same rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Achternaam() As String
            Get
                Return Me.achternaamField
            End Get
            Set
                Me.achternaamField = value
            End Set
        End Property
        
        Public Property DatumOndertekening() As Date
            Get
                Return Me.datumOndertekeningField
            End Get
            Set
                Me.datumOndertekeningField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DatumOndertekeningSpecified() As Boolean
            Get
                Return Me.datumOndertekeningFieldSpecified
            End Get
            Set
                Me.datumOndertekeningFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean defaults to False, so without NaarWaarheidIngevuldSpecified the receiver
        ''' cannot tell False from not sent; setting only this property to True still sends nothing.
        ''' </summary>
        Public Property NaarWaarheidIngevuld() As Boolean
            Get
                Return Me.naarWaarheidIngevuldField
            End Get
            Set
                Me.naarWaarheidIngevuldField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NaarWaarheidIngevuldSpecified() As Boolean
            Get
                Return Me.naarWaarheidIngevuldFieldSpecified
            End Get
            Set
                Me.naarWaarheidIngevuldFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Plaats() As String
            Get
                Return Me.plaatsField
            End Get
            Set
                Me.plaatsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Tussenvoegsel() As String
            Get
                Return Me.tussenvoegselField
            End Get
            Set
                Me.tussenvoegselField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as one wrapper element holding one child per array entry; the setter stores the
        ''' caller's array reference as is, so changes the caller later makes to its elements appear
        ''' in the next serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property VKIAspecten() As VKIFormulierVKIAspectModel()
            Get
                Return Me.vKIAspectenField
            End Get
            Set
                Me.vKIAspectenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKICode() As String
            Get
                Return Me.vKICodeField
            End Get
            Set
                Me.vKICodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper-and-items layout as VKIAspecten; a nil wrapper on reading leaves this
        ''' property Nothing, so callers iterate only after a null check.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property VKIDieren() As VKIFormulierVKIDierModel()
            Get
                Return Me.vKIDierenField
            End Get
            Set
                Me.vKIDierenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIDierenartsHuisnummer() As String
            Get
                Return Me.vKIDierenartsHuisnummerField
            End Get
            Set
                Me.vKIDierenartsHuisnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIDierenartsHuisnummerToevoeging() As String
            Get
                Return Me.vKIDierenartsHuisnummerToevoegingField
            End Get
            Set
                Me.vKIDierenartsHuisnummerToevoegingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIDierenartsNaam() As String
            Get
                Return Me.vKIDierenartsNaamField
            End Get
            Set
                Me.vKIDierenartsNaamField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIDierenartsPlaats() As String
            Get
                Return Me.vKIDierenartsPlaatsField
            End Get
            Set
                Me.vKIDierenartsPlaatsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIDierenartsPostcode() As String
            Get
                Return Me.vKIDierenartsPostcodeField
            End Get
            Set
                Me.vKIDierenartsPostcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIDierenartsStraat() As String
            Get
                Return Me.vKIDierenartsStraatField
            End Get
            Set
                Me.vKIDierenartsStraatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIDierenartsTelefoon() As String
            Get
                Return Me.vKIDierenartsTelefoonField
            End Get
            Set
                Me.vKIDierenartsTelefoonField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIHouderBezoekHuisnummer() As String
            Get
                Return Me.vKIHouderBezoekHuisnummerField
            End Get
            Set
                Me.vKIHouderBezoekHuisnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIHouderBezoekHuisnummerToevoeging() As String
            Get
                Return Me.vKIHouderBezoekHuisnummerToevoegingField
            End Get
            Set
                Me.vKIHouderBezoekHuisnummerToevoegingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIHouderBezoekPlaats() As String
            Get
                Return Me.vKIHouderBezoekPlaatsField
            End Get
            Set
                Me.vKIHouderBezoekPlaatsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIHouderBezoekPostcode() As String
            Get
                Return Me.vKIHouderBezoekPostcodeField
            End Get
            Set
                Me.vKIHouderBezoekPostcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIHouderBezoekStraat() As String
            Get
                Return Me.vKIHouderBezoekStraatField
            End Get
            Set
                Me.vKIHouderBezoekStraatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIHouderEmail() As String
            Get
                Return Me.vKIHouderEmailField
            End Get
            Set
                Me.vKIHouderEmailField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIHouderFaxnummer() As String
            Get
                Return Me.vKIHouderFaxnummerField
            End Get
            Set
                Me.vKIHouderFaxnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIHouderNaamVolledig() As String
            Get
                Return Me.vKIHouderNaamVolledigField
            End Get
            Set
                Me.vKIHouderNaamVolledigField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIHouderPostHuisnummer() As String
            Get
                Return Me.vKIHouderPostHuisnummerField
            End Get
            Set
                Me.vKIHouderPostHuisnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIHouderPostHuisnummerToevoeging() As String
            Get
                Return Me.vKIHouderPostHuisnummerToevoegingField
            End Get
            Set
                Me.vKIHouderPostHuisnummerToevoegingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIHouderPostPlaats() As String
            Get
                Return Me.vKIHouderPostPlaatsField
            End Get
            Set
                Me.vKIHouderPostPlaatsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIHouderPostPostcode() As String
            Get
                Return Me.vKIHouderPostPostcodeField
            End Get
            Set
                Me.vKIHouderPostPostcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIHouderPostStraat() As String
            Get
                Return Me.vKIHouderPostStraatField
            End Get
            Set
                Me.vKIHouderPostStraatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIHouderTelefoonnummer() As String
            Get
                Return Me.vKIHouderTelefoonnummerField
            End Get
            Set
                Me.vKIHouderTelefoonnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VKIHouderUBN() As String
            Get
                Return Me.vKIHouderUBNField
            End Get
            Set
                Me.vKIHouderUBNField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds 0 both when the reply omits the element and when it sends 0; VKIVersieSpecified
        ''' tells the two apart.
        ''' </summary>
        Public Property VKIVersie() As Integer
            Get
                Return Me.vKIVersieField
            End Get
            Set
                Me.vKIVersieField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VKIVersieSpecified() As Boolean
            Get
                Return Me.vKIVersieFieldSpecified
            End Get
            Set
                Me.vKIVersieFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same nullable wrapper rule as the other two arrays of this class.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property VKIZenden() As VKIFormulierVKIZendModel()
            Get
                Return Me.vKIZendenField
            End Get
            Set
                Me.vKIZendenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Voorletters() As String
            Get
                Return Me.voorlettersField
            End Get
            Set
                Me.voorlettersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response wrapper in its own namespace; XmlSerializer fills it from the reply, and each array
    ''' may come back as Nothing when the reply carries a nil element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.infoKalf.Webservice.VKIget.V2")>  _
    Public Class ResponseVKIDier
        
        ''' <summary>
        ''' ErrorItems and HasErrors are filled independently from the reply, and nothing here keeps
        ''' them consistent, so code reading errors checks both.
        ''' </summary>
        Private errorItemsField() As ErrorItem
        
        Private hasErrorsField As Boolean
        
        ''' <summary>
        ''' HasErrors reads False both when the reply sends False and when it omits the element;
        ''' this flag is True only in the first case after deserialization.
        ''' </summary>
        Private hasErrorsFieldSpecified As Boolean
        
        Private vKIFormulierenField() As VKIFormulier
        
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property ErrorItems() As ErrorItem()
            Get
                Return Me.errorItemsField
            End Get
            Set
                Me.errorItemsField = value
            End Set
        End Property
        
        Public Property HasErrors() As Boolean
            Get
                Return Me.hasErrorsField
            End Get
            Set
                Me.hasErrorsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HasErrorsSpecified() As Boolean
            Get
                Return Me.hasErrorsFieldSpecified
            End Get
            Set
                Me.hasErrorsFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem puts each VKIFormulier item element in the same namespace that VKIFormulier
        ''' declares for its type, while the wrapper element stays in this response's namespace;
        ''' changing either string alone changes the XML that is read and written.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/")>  _
        Public Property VKIFormulieren() As VKIFormulier()
            Get
                Return Me.vKIFormulierenField
            End Get
            Set
                Me.vKIFormulierenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The XML type name contains a dot and differs from the class name, so renaming the class
    ''' leaves the wire format unchanged while editing TypeName changes it; the namespace is split
    ''' over two literals joined with &amp;, which form one constant string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="RequestVKIDier.Levensnummer", [Namespace]:="http://schemas.datacontract.org/2004/07/SKVPort"& _
        "aal.infoKalf.Webservice.VKIget.V2")>  _
    Public Class RequestVKIDierLevensnummer
        
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        ''' <summary>
        ''' Stored and sent as given with no format check; a Nothing value is written as a nil
        ''' element rather than left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like DierLandcode, a plain string; the two together form the request, and neither is
        ''' checked against the other here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
            End Set
        End Property
    End Class
    
End Namespace
