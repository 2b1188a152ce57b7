' Describes the XML messages and the SOAP client used to exchange form, Levensnummer and
' Slachtkeur records with two web services, mapping each class onto an XML type through
' XmlSerializer attributes. InforundWebservice is the entry point: a caller creates it, assigns an
' AuthHeader to AuthHeaderValue, then calls an operation either synchronously or through its
' Begin/End pair. Each call serializes its array or string argument into a wrapped literal SOAP
' body and casts the first returned object back to the declared type. Every reply type in the
' inforund namespace derives from ResponseClass, so callers can read HasErrors and ErrorItems on
' any reply next to its own fields. Levensnummer is the shared key type sent to the lookup calls
' and carried back inside VKI and SlachtkeurgegevensDetail.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.skv.infogeit
    
    ''' <summary>
    ''' Form record serialized as an XML type in the infogeit namespace. It inherits that
    ''' namespace's ResponseClass, so members of that base are written alongside these. No setter
    ''' checks, trims or converts its input, so any validation has to happen before a form is sent.
    ''' No property gives an ElementName, so each XML element takes the property's own name, and
    ''' renaming a public property renames the element the receiver sees.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infogeit.nl")>  _
    Public Class VKIFormulier
        Inherits BrireTix.ref.nl.skv.infogeit.ResponseClass
        
        ''' <summary>
        ''' The nullable dates and Booleans keep three states apart, such as Nothing, False and
        ''' True. Because their properties carry IsNullable:=true, a Nothing value is still written
        ''' as an element marked xsi:nil="true" and is not dropped.
        ''' </summary>
        Private afleverdatumField As System.Nullable(Of Date)
        
        Private voorlettersField As String
        
        Private tussenvoegselField As String
        
        Private achternaamField As String
        
        Private plaatsOndertekeningField As String
        
        Private datumOndertekeningField As System.Nullable(Of Date)
        
        Private houderUBNField As String
        
        ''' <summary>
        ''' NaarWaarheidIngevuld has three distinct wire forms: Nothing gives an xsi:nil element,
        ''' False gives the text false, and True gives the text true.
        ''' </summary>
        Private naarWaarheidIngevuldField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Aspect_1 to Aspect_4 are bare tri-state flags. Aspect_5 to Aspect_9 each pair with an
        ''' _Opmerking string. The code does not tie a flag to its string, so text set while the
        ''' flag is Nothing is still sent, and the reverse also holds.
        ''' </summary>
        Private aspect_1Field As System.Nullable(Of Boolean)
        
        Private aspect_2Field As System.Nullable(Of Boolean)
        
        Private aspect_3Field As System.Nullable(Of Boolean)
        
        Private aspect_4Field As System.Nullable(Of Boolean)
        
        Private aspect_5Field As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' The _Opmerking strings and the other String fields have no IsNullable attribute. A
        ''' Nothing string therefore leaves its element out of the XML entirely, while a Nothing
        ''' nullable field sends an xsi:nil element.
        ''' </summary>
        Private aspect_5_OpmerkingField As String
        
        Private aspect_6Field As System.Nullable(Of Boolean)
        
        Private aspect_6_OpmerkingField As String
        
        Private aspect_7Field As System.Nullable(Of Boolean)
        
        Private aspect_7_OpmerkingField As String
        
        Private aspect_8Field As System.Nullable(Of Boolean)
        
        Private aspect_8_OpmerkingField As String
        
        Private aspect_9Field As System.Nullable(Of Boolean)
        
        Private aspect_9_OpmerkingField As String
        
        ''' <summary>
        ''' Nullable(Of T) only accepts a value type, so ExportwaardigheidType is a structure or
        ''' enum. Leaving this field at Nothing sends an xsi:nil element, as with the other nullable
        ''' members.
        ''' </summary>
        Private exportwaardigheidField As System.Nullable(Of ExportwaardigheidType)
        
        ''' <summary>
        ''' The Dierenarts address parts are kept as separate strings. The house number is a String
        ''' too, so no numeric parsing happens here and whatever text the caller supplies is sent
        ''' unchanged.
        ''' </summary>
        Private dierenartsNaamField As String
        
        Private dierenartsStraatField As String
        
        Private dierenartsHuisnummerField As String
        
        Private dierenartsHuisnummerToevoegingField As String
        
        Private dierenartsPostcodeField As String
        
        Private dierenartsPlaatsField As String
        
        Private dierenartsTelefoonField As String
        
        ''' <summary>
        ''' There are exactly two slots each for e-mail and fax. Supporting a third value would need
        ''' new members, and that would change the message layout.
        ''' </summary>
        Private emailadres1Field As String
        
        Private emailadres2Field As String
        
        Private faxnummer1Field As String
        
        Private faxnummer2Field As String
        
        Private categorieField As String
        
        ''' <summary>
        ''' With no array attribute, Dieren is written as a wrapper element holding one child per
        ''' Dier. A Nothing array leaves the wrapper out, while an empty array writes an empty
        ''' wrapper.
        ''' </summary>
        Private dierenField() As Dier
        
        ''' <summary>
        ''' A Date with a value is written in xs:dateTime form, including its time part. Nothing
        ''' becomes an Afleverdatum element carrying xsi:nil="true".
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
        
        Public Property Aspect_5_Opmerking() As String
            Get
                Return Me.aspect_5_OpmerkingField
            End Get
            Set
                Me.aspect_5_OpmerkingField = value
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
        Public Property Exportwaardigheid() As System.Nullable(Of ExportwaardigheidType)
            Get
                Return Me.exportwaardigheidField
            End Get
            Set
                Me.exportwaardigheidField = value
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
        ''' The getter hands out the field's own array reference without copying it. Changing an
        ''' element through the returned array therefore changes this form's content as well.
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

Namespace ref.nl.skv.inforund
    
    ''' <summary>
    ''' Client proxy whose operations become HTTP POSTs carrying SOAP documents, tied by the binding
    ''' attribute to InforundWebserviceSoap. One instance holds one Url and one AuthHeaderValue, and
    ''' every call made through it uses both. Changing either between calls affects all later calls
    ''' on that instance.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="InforundWebserviceSoap", [Namespace]:="service.inforund.nl")>  _
    Public Class InforundWebservice
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP layer reads this through the AuthHeaderValue property at each call, because the
        ''' operations below name "AuthHeaderValue" in SoapHeaderAttribute. That string must match
        ''' the property name exactly for the header to be found.
        ''' </summary>
        Private authHeaderValueField As AuthHeader
        
        ''' <summary>
        ''' Runs the base constructor first so the protocol state exists, then sets the default
        ''' endpoint. A caller may overwrite Url afterwards to reach another host without touching
        ''' any operation.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = "https://inforund.co-more.nl/service/algemeen/V2/Service.asmx"
        End Sub
        
        ''' <summary>
        ''' Nothing is built here automatically. The proxy only serializes whatever AuthHeader is
        ''' stored at call time, so credentials must be assigned before the first call they should
        ''' accompany.
        ''' </summary>
        Public Property AuthHeaderValue() As AuthHeader
            Get
                Return Me.authHeaderValueField
            End Get
            Set
                Me.authHeaderValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SoapHeaderAttribute pulls the credentials into the header. SoapDocumentMethod sets the
        ''' SOAPAction value and places both request and response elements in the inforund
        ''' namespace. Wrapped style nests the argument inside an element named after the operation,
        ''' and Literal means the body follows the schema types without SOAP encoding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("service.inforund.nl/AddVKIFormulieren", RequestNamespace:="service.inforund.nl", ResponseNamespace:="service.inforund.nl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddVKIFormulieren(ByVal VKIformulieren() As VKIFormulier) As ResponseClass
            ' Invoke takes the operation name and the arguments in declaration order. The whole
            ' array counts as one argument, so it is wrapped in a one-element Object array;
            ' passing the array itself would spread its items out as separate parameters. Invoke
            ' blocks until the reply arrives and throws SoapException when the server returns a
            ' fault.
            Dim results() As Object = Me.Invoke("AddVKIFormulieren", New Object() {VKIformulieren})
            ' Slot 0 holds the return value; later slots would carry ByRef parameters, and there
            ' are none here. CType throws InvalidCastException if the reply deserialized to an
            ' unrelated type.
            Return CType(results(0),ResponseClass)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The callback runs once the reply or an error
        ''' arrives, and asyncState comes back unchanged through IAsyncResult.AsyncState so the
        ''' caller can match replies to requests.
        ''' </summary>
        Public Function BeginAddVKIFormulieren(ByVal VKIformulieren() As VKIFormulier, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddVKIFormulieren", New Object() {VKIformulieren}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects the IAsyncResult returned by BeginAddVKIFormulieren on this same instance. It
        ''' waits if the call is still running, rethrows any fault raised during it, and then
        ''' unpacks slot 0 just as the synchronous call does.
        ''' </summary>
        Public Function EndAddVKIFormulieren(ByVal asyncResult As System.IAsyncResult) As ResponseClass
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ResponseClass)
        End Function
        
        ''' <summary>
        ''' XmlArrayItem(IsNullable:=false) means a Nothing entry in Levensnummers gets no xsi:nil
        ''' element. If the array holds such entries, the server sees fewer items than the array's
        ''' length.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("service.inforund.nl/GetVKIDieren", RequestNamespace:="service.inforund.nl", ResponseNamespace:="service.inforund.nl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVKIDieren(<System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByVal Levensnummers() As Levensnummer) As VKIDier()
            ' With two Levensnummer values, the body holds one GetVKIDieren element containing a
            ' Levensnummers element with two Levensnummer children. results(0) is then a VKIDier
            ' array as long as the server's reply list.
            Dim results() As Object = Me.Invoke("GetVKIDieren", New Object() {Levensnummers})
            Return CType(results(0),VKIDier())
        End Function
        
        ''' <summary>
        ''' Same non-blocking pattern as BeginAddVKIFormulieren; the array is again wrapped as a
        ''' single argument.
        ''' </summary>
        Public Function BeginGetVKIDieren(ByVal Levensnummers() As Levensnummer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetVKIDieren", New Object() {Levensnummers}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginGetVKIDieren. Any fault raised during the call
        ''' is rethrown here, not in the callback.
        ''' </summary>
        Public Function EndGetVKIDieren(ByVal asyncResult As System.IAsyncResult) As VKIDier()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),VKIDier())
        End Function
        
        ''' <summary>
        ''' Same sending pattern as AddVKIFormulieren: one array argument in, and a ResponseClass
        ''' back whose HasErrors and ErrorItems the caller reads.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("service.inforund.nl/AddSlachtkeurGegevens", RequestNamespace:="service.inforund.nl", ResponseNamespace:="service.inforund.nl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddSlachtkeurGegevens(ByVal Slachtkeurgegevensdetails() As SlachtkeurgegevensDetail) As ResponseClass
            ' The string passed to Invoke must equal this method's VB name, because the proxy
            ' looks up the SOAP attributes by that name. Renaming the method therefore means
            ' changing this string as well.
            Dim results() As Object = Me.Invoke("AddSlachtkeurGegevens", New Object() {Slachtkeurgegevensdetails})
            Return CType(results(0),ResponseClass)
        End Function
        
        Public Function BeginAddSlachtkeurGegevens(ByVal Slachtkeurgegevensdetails() As SlachtkeurgegevensDetail, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddSlachtkeurGegevens", New Object() {Slachtkeurgegevensdetails}, callback, asyncState)
        End Function
        
        Public Function EndAddSlachtkeurGegevens(ByVal asyncResult As System.IAsyncResult) As ResponseClass
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ResponseClass)
        End Function
        
        ''' <summary>
        ''' The operation name spells "gegevens" in lower case, while AddSlachtkeurGegevens uses
        ''' upper-case "Gegevens". The SOAPAction value and the Invoke string below follow this
        ''' exact spelling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("service.inforund.nl/GetSlachtkeurgegevens", RequestNamespace:="service.inforund.nl", ResponseNamespace:="service.inforund.nl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSlachtkeurgegevens(<System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByVal Levensnummers() As Levensnummer) As SlachtkeurgegevensDetail()
            ' As in every operation here, the Invoke name string must match the VB method name
            ' exactly, so the casing of "GetSlachtkeurgegevens" matters.
            Dim results() As Object = Me.Invoke("GetSlachtkeurgegevens", New Object() {Levensnummers})
            Return CType(results(0),SlachtkeurgegevensDetail())
        End Function
        
        Public Function BeginGetSlachtkeurgegevens(ByVal Levensnummers() As Levensnummer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSlachtkeurgegevens", New Object() {Levensnummers}, callback, asyncState)
        End Function
        
        Public Function EndGetSlachtkeurgegevens(ByVal asyncResult As System.IAsyncResult) As SlachtkeurgegevensDetail()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SlachtkeurgegevensDetail())
        End Function
        
        ''' <summary>
        ''' Each returned VKI carries its own Levensnummer, so a caller can match reply entries to
        ''' the keys it sent by comparing the two strings instead of relying on list position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("service.inforund.nl/GetVKI", RequestNamespace:="service.inforund.nl", ResponseNamespace:="service.inforund.nl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVKI(<System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByVal Levensnummers() As Levensnummer) As VKI()
            Dim results() As Object = Me.Invoke("GetVKI", New Object() {Levensnummers})
            Return CType(results(0),VKI())
        End Function
        
        Public Function BeginGetVKI(ByVal Levensnummers() As Levensnummer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetVKI", New Object() {Levensnummers}, callback, asyncState)
        End Function
        
        Public Function EndGetVKI(ByVal asyncResult As System.IAsyncResult) As VKI()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),VKI())
        End Function
        
        ''' <summary>
        ''' This is the only operation with a scalar argument. The ubn string is written as a single
        ''' child of the wrapper element, and no format check happens on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("service.inforund.nl/DeelnameKwaliteitssysteem", RequestNamespace:="service.inforund.nl", ResponseNamespace:="service.inforund.nl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeelnameKwaliteitssysteem(ByVal ubn As String) As DeelnameKwaliteitssysteemStatus
            ' Here too the lone argument is wrapped in a one-element Object array, and slot 0 of
            ' the reply is cast to DeelnameKwaliteitssysteemStatus.
            Dim results() As Object = Me.Invoke("DeelnameKwaliteitssysteem", New Object() {ubn})
            Return CType(results(0),DeelnameKwaliteitssysteemStatus)
        End Function
        
        Public Function BeginDeelnameKwaliteitssysteem(ByVal ubn As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeelnameKwaliteitssysteem", New Object() {ubn}, callback, asyncState)
        End Function
        
        Public Function EndDeelnameKwaliteitssysteem(ByVal asyncResult As System.IAsyncResult) As DeelnameKwaliteitssysteemStatus
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DeelnameKwaliteitssysteemStatus)
        End Function
    End Class
    
    ''' <summary>
    ''' Header element placed in the SOAP Header of every operation marked with SoapHeaderAttribute.
    ''' XmlRoot fixes its element name and namespace. Username and Password are plain strings
    ''' written into the XML exactly as set.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.inforund.nl"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="service.inforund.nl", IsNullable:=false)>  _
    Public Class AuthHeader
        Inherits System.Web.Services.Protocols.SoapHeader
        
        Private usernameField As String
        
        Private passwordField As String
        
        ''' <summary>
        ''' Holds attributes that belong to the header element itself, not child elements, so it
        ''' stays separate from Username and Password.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        Public Property Username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When reading, any attribute on the header element that no other member claims is
        ''' collected here. When writing, every attribute in the array is emitted, so extra
        ''' attributes can travel without new members.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                Return Me.anyAttrField
            End Get
            Set
                Me.anyAttrField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Key made of two strings, Dierlandcode and Dierlevensnummer, sent in this shape to every
    ''' lookup and found again inside replies. The class does not override Equals, so two instances
    ''' holding the same strings compare unequal; match on the strings instead.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.inforund.nl")>  _
    Public Class Levensnummer
        
        Private dierlandcodeField As String
        
        Private dierlevensnummerField As String
        
        Public Property Dierlandcode() As String
            Get
                Return Me.dierlandcodeField
            End Get
            Set
                Me.dierlandcodeField = value
            End Set
        End Property
        
        Public Property Dierlevensnummer() As String
            Get
                Return Me.dierlevensnummerField
            End Get
            Set
                Me.dierlevensnummerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One reported problem, made of an ErrorCode value and two strings. Nothing in the shown code
    ''' links Itemdata to a particular entry of the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.inforund.nl")>  _
    Public Class ErrorItem
        
        ''' <summary>
        ''' The ErrorCode type is not nullable here, so no xsi:nil marker applies to it.
        ''' </summary>
        Private errorcodeField As ErrorCode
        
        Private itemdataField As String
        
        Private errorTextField As String
        
        Public Property Errorcode() As ErrorCode
            Get
                Return Me.errorcodeField
            End Get
            Set
                Me.errorcodeField = value
            End Set
        End Property
        
        Public Property Itemdata() As String
            Get
                Return Me.itemdataField
            End Get
            Set
                Me.itemdataField = value
            End Set
        End Property
        
        Public Property ErrorText() As String
            Get
                Return Me.errorTextField
            End Get
            Set
                Me.errorTextField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' XmlInclude registers each listed subtype with XmlSerializer, so a value declared as
    ''' ResponseClass can be sent or received as one of them, marked with xsi:type. Any new subclass
    ''' used that way must be added to this list, or serialization throws because the type was not
    ''' expected.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.inforund.nl"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VKIFormulier)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SlachtkeurgegevensDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Dier)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VKIDier)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VKI)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Geneesmiddel)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeelnameKwaliteitssysteemStatus))>  _
    Public Class ResponseClass
        
        ''' <summary>
        ''' Stays Nothing when the ErrorItems element is absent from a reply. With IsNullable:=false
        ''' on the items, Nothing entries are not written when sending.
        ''' </summary>
        Private errorItemsField() As ErrorItem
        
        ''' <summary>
        ''' HasErrors is a plain Boolean, so a reply that leaves the element out reads as False.
        ''' That False looks the same as an explicit "no errors", so also checking ErrorItems for
        ''' Nothing covers both cases.
        ''' </summary>
        Private hasErrorsField As Boolean
        
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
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
    End Class
    
    ''' <summary>
    ''' Reply type of DeelnameKwaliteitssysteem. It adds the strings UBN, Code and Text to the error
    ''' members it inherits. Code is text and not a number, so it must be compared as a string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.inforund.nl")>  _
    Public Class DeelnameKwaliteitssysteemStatus
        Inherits BrireTix.ref.nl.skv.inforund.ResponseClass
        
        Private uBNField As String
        
        Private codeField As String
        
        Private textField As String
        
        Public Property UBN() As String
            Get
                Return Me.uBNField
            End Get
            Set
                Me.uBNField = value
            End Set
        End Property
        
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        Public Property Text() As String
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.inforund.nl")>  _
    Public Class VKI
        Inherits BrireTix.ref.nl.skv.inforund.ResponseClass
        
        ''' <summary>
        ''' Stays Nothing if the reply omits the Levensnummer element, so check it before reading
        ''' Dierlandcode or Dierlevensnummer.
        ''' </summary>
        Private levensnummerField As Levensnummer
        
        ''' <summary>
        ''' IsBekend and Wachttijd are plain Booleans, so a missing element reads as False.
        ''' DatumOndertekening below is nullable and reports Nothing instead.
        ''' </summary>
        Private isBekendField As Boolean
        
        Private wachttijdField As Boolean
        
        Private datumOndertekeningField As System.Nullable(Of Date)
        
        Public Property Levensnummer() As Levensnummer
            Get
                Return Me.levensnummerField
            End Get
            Set
                Me.levensnummerField = value
            End Set
        End Property
        
        Public Property IsBekend() As Boolean
            Get
                Return Me.isBekendField
            End Get
            Set
                Me.isBekendField = value
            End Set
        End Property
        
        Public Property Wachttijd() As Boolean
            Get
                Return Me.wachttijdField
            End Get
            Set
                Me.wachttijdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable:=true, an xsi:nil element and a missing element both give Nothing on
        ''' read. When sending, Nothing always becomes an xsi:nil element.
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
    End Class
    
    ''' <summary>
    ''' Used in both directions: AddSlachtkeurGegevens sends arrays of this type and
    ''' GetSlachtkeurgegevens returns them. Because it inherits ResponseClass, each entry also
    ''' carries its own HasErrors and ErrorItems.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.inforund.nl")>  _
    Public Class SlachtkeurgegevensDetail
        Inherits BrireTix.ref.nl.skv.inforund.ResponseClass
        
        Private levensnummerField As Levensnummer
        
        ''' <summary>
        ''' Nullable, so a record without a Slachtdatum keeps Nothing rather than Date.MinValue.
        ''' </summary>
        Private slachtdatumField As System.Nullable(Of Date)
        
        Private slachtkeurgegeven01Field As System.Nullable(Of Boolean)
        
        Private slachtkeurgegeven02Field As System.Nullable(Of Boolean)
        
        Private slachtkeurgegeven03Field As System.Nullable(Of Boolean)
        
        Private slachtkeurgegeven04Field As System.Nullable(Of Boolean)
        
        Private slachtkeurgegeven05Field As System.Nullable(Of Boolean)
        
        Private slachtkeurgegeven06Field As System.Nullable(Of Boolean)
        
        Private slachtkeurgegeven07Field As System.Nullable(Of Boolean)
        
        Private slachtkeurgegeven08Field As System.Nullable(Of Boolean)
        
        Private slachtkeurgegeven09Field As System.Nullable(Of Boolean)
        
        Public Property Levensnummer() As Levensnummer
            Get
                Return Me.levensnummerField
            End Get
            Set
                Me.levensnummerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Slachtdatum() As System.Nullable(Of Date)
            Get
                Return Me.slachtdatumField
            End Get
            Set
                Me.slachtdatumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each of the nine Slachtkeurgegeven flags has three wire forms. For example, True gives a
        ''' Slachtkeurgegeven01 element with the text true, and Nothing gives the same element with
        ''' xsi:nil="true".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Slachtkeurgegeven01() As System.Nullable(Of Boolean)
            Get
                Return Me.slachtkeurgegeven01Field
            End Get
            Set
                Me.slachtkeurgegeven01Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Slachtkeurgegeven02() As System.Nullable(Of Boolean)
            Get
                Return Me.slachtkeurgegeven02Field
            End Get
            Set
                Me.slachtkeurgegeven02Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Slachtkeurgegeven03() As System.Nullable(Of Boolean)
            Get
                Return Me.slachtkeurgegeven03Field
            End Get
            Set
                Me.slachtkeurgegeven03Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Slachtkeurgegeven04() As System.Nullable(Of Boolean)
            Get
                Return Me.slachtkeurgegeven04Field
            End Get
            Set
                Me.slachtkeurgegeven04Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Slachtkeurgegeven05() As System.Nullable(Of Boolean)
            Get
                Return Me.slachtkeurgegeven05Field
            End Get
            Set
                Me.slachtkeurgegeven05Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Slachtkeurgegeven06() As System.Nullable(Of Boolean)
            Get
                Return Me.slachtkeurgegeven06Field
            End Get
            Set
                Me.slachtkeurgegeven06Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Slachtkeurgegeven07() As System.Nullable(Of Boolean)
            Get
                Return Me.slachtkeurgegeven07Field
            End Get
            Set
                Me.slachtkeurgegeven07Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Slachtkeurgegeven08() As System.Nullable(Of Boolean)
            Get
                Return Me.slachtkeurgegeven08Field
            End Get
            Set
                Me.slachtkeurgegeven08Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Slachtkeurgegeven09() As System.Nullable(Of Boolean)
            Get
                Return Me.slachtkeurgegeven09Field
            End Get
            Set
                Me.slachtkeurgegeven09Field = value
            End Set
        End Property
    End Class
    
End Namespace
