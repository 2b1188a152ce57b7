' Provides a SoapHttpClientProtocol client with five operations, plus the XML-serialized types
' their messages carry. Two operations post arrays of VKIFormulier or SlachtkeurgegevensDetail
' records. Three fetch VKI, VKIDier or SlachtkeurgegevensDetail arrays for an array of
' Levensnummer keys. Each operation sends its one array argument as a document-literal wrapped
' request with the AuthHeader held in AuthHeaderValue, then casts the first returned object to the
' declared type. So a caller sets AuthHeaderValue, and Url if needed, before calling. Every
' payload type derives from ResponseClass, so each record, not only the top-level result, carries
' its own HasErrors flag and ErrorItems list.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.skv.infogeit

	''' <summary>
	''' The binding name and namespace tie this proxy to one binding of the service. The same
	''' namespace prefixes every SOAPAction and is the wrapper namespace of every request and
	''' response below.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Web.Services.WebServiceBindingAttribute(Name:="infogeitWebserviceSoap", [Namespace]:="service.infogeit.nl")>  _
	Public Class infogeitWebservice
		Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
		
		''' <summary>
		''' The SoapHeaderAttribute on each operation names the AuthHeaderValue property, so the
		''' header sent with a call is read from this field through that property. Renaming the
		''' property breaks the link. The class never creates a header itself, so the field stays
		''' Nothing until a caller assigns one.
		''' </summary>
		Private authHeaderValueField As AuthHeader
		
		'''<remarks/>
		Public Sub New()
			MyBase.New
			' Default endpoint set on each new instance. Url is a public property, so a caller can
			' point an instance elsewhere after construction and before the first call.
			Me.Url = "https://infogeit.co-more.nl/service/algemeen/V1/Service.asmx"
		End Sub
		
		'''<remarks/>
		Public Property AuthHeaderValue() As AuthHeader
			Get
				Return Me.authHeaderValueField
			End Get
			Set
				Me.authHeaderValueField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Web.Services.Protocols.SoapHeaderAttribute("AuthHeaderValue"),  _
		 System.Web.Services.Protocols.SoapDocumentMethodAttribute("service.infogeit.nl/AddVKIFormulieren", RequestNamespace:="service.infogeit.nl", ResponseNamespace:="service.infogeit.nl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function AddVKIFormulieren(  _
					ByVal VKIformulieren() As VKIFormulier) As ResponseClass
			' Invoke finds the operation's SOAP metadata by this name string, so it must match the
			' method name exactly. The argument goes in a one-element Object array because the
			' wrapped style writes each parameter as one child of the AddVKIFormulieren element.
			Dim results() As Object = Me.Invoke("AddVKIFormulieren", New Object() {VKIformulieren})
			' The reply carries one return value at index 0. A SOAP fault is raised as an
			' exception from Invoke, so this line only sees answered calls; problems with
			' individual forms are reported in the returned ResponseClass.
			Return CType(results(0),ResponseClass)
		End Function
		
		'''<remarks/>
		Public Function BeginAddVKIFormulieren( _
					ByVal VKIformulieren() As VKIFormulier,  _
					ByVal callback As System.AsyncCallback,  _
					ByVal asyncState As Object) As System.IAsyncResult
			' Starts the same operation without blocking the caller. The callback runs when the
			' reply arrives, and asyncState comes back through the IAsyncResult.
			Return Me.BeginInvoke("AddVKIFormulieren", New Object() {VKIformulieren}, callback, asyncState)
		End Function
		
		'''<remarks/>
		Public Function EndAddVKIFormulieren(ByVal asyncResult As System.IAsyncResult) As ResponseClass
			' Must be given the IAsyncResult that BeginAddVKIFormulieren returned on this
			' instance. EndInvoke waits for the reply if it is not in yet and rethrows any fault
			' or transport error here.
			Dim results() As Object = Me.EndInvoke(asyncResult)
			Return CType(results(0),ResponseClass)
		End Function
		
		'''<remarks/>
		<System.Web.Services.Protocols.SoapHeaderAttribute("AuthHeaderValue"),  _
		 System.Web.Services.Protocols.SoapDocumentMethodAttribute("service.infogeit.nl/GetVKIDieren", RequestNamespace:="service.infogeit.nl", ResponseNamespace:="service.infogeit.nl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function GetVKIDieren(  _
					<System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
					ByVal Levensnummers() As Levensnummer) As VKIDier()
			' Because of IsNullable false on the parameter, Levensnummers entries that are Nothing
			' are left out of the request instead of being sent as nil elements.
			Dim results() As Object = Me.Invoke("GetVKIDieren", New Object() {Levensnummers})
			' Direct cast of the deserialized result. A reply without the result element gives
			' Nothing, and an empty one gives a zero-length array, so callers should handle both.
			Return CType(results(0),VKIDier())
		End Function
		
		'''<remarks/>
		Public Function BeginGetVKIDieren( _
					ByVal Levensnummers() As Levensnummer,  _
					ByVal callback As System.AsyncCallback,  _
					ByVal asyncState As Object) As System.IAsyncResult
			' Uses the same operation name string as GetVKIDieren, so the asynchronous call sends
			' the same request and header.
			Return Me.BeginInvoke("GetVKIDieren", New Object() {Levensnummers}, callback, asyncState)
		End Function
		
		'''<remarks/>
		Public Function EndGetVKIDieren(ByVal asyncResult As System.IAsyncResult) As VKIDier()
			' Pairs with BeginGetVKIDieren and returns the same array type as the synchronous
			' call.
			Dim results() As Object = Me.EndInvoke(asyncResult)
			Return CType(results(0),VKIDier())
		End Function
		
		'''<remarks/>
		<System.Web.Services.Protocols.SoapHeaderAttribute("AuthHeaderValue"),  _
		 System.Web.Services.Protocols.SoapDocumentMethodAttribute("service.infogeit.nl/AddSlachtkeurGegevens", RequestNamespace:="service.infogeit.nl", ResponseNamespace:="service.infogeit.nl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function AddSlachtkeurGegevens(  _
					ByVal Slachtkeurgegevensdetails() As SlachtkeurgegevensDetail) As ResponseClass
			' Uploads records of the same type that GetSlachtkeurgegevens returns, so a record
			' read from the service has the shape this operation sends. Each record also carries
			' the inherited ResponseClass fields.
			Dim results() As Object = Me.Invoke("AddSlachtkeurGegevens", New Object() {Slachtkeurgegevensdetails})
			' The single result is a ResponseClass; its HasErrors and ErrorItems report what the
			' service rejected.
			Return CType(results(0),ResponseClass)
		End Function
		
		'''<remarks/>
		Public Function BeginAddSlachtkeurGegevens( _
					ByVal Slachtkeurgegevensdetails() As SlachtkeurgegevensDetail,  _
					ByVal callback As System.AsyncCallback,  _
					ByVal asyncState As Object) As System.IAsyncResult
			' Asynchronous start of AddSlachtkeurGegevens; the operation name string must match
			' the synchronous method's name.
			Return Me.BeginInvoke("AddSlachtkeurGegevens", New Object() {Slachtkeurgegevensdetails}, callback, asyncState)
		End Function
		
		'''<remarks/>
		Public Function EndAddSlachtkeurGegevens(ByVal asyncResult As System.IAsyncResult) As ResponseClass
			' Completes the call begun by BeginAddSlachtkeurGegevens, waiting if needed and
			' rethrowing any fault.
			Dim results() As Object = Me.EndInvoke(asyncResult)
			Return CType(results(0),ResponseClass)
		End Function
		
		'''<remarks/>
		<System.Web.Services.Protocols.SoapHeaderAttribute("AuthHeaderValue"),  _
		 System.Web.Services.Protocols.SoapDocumentMethodAttribute("service.infogeit.nl/GetSlachtkeurgegevens", RequestNamespace:="service.infogeit.nl", ResponseNamespace:="service.infogeit.nl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function GetSlachtkeurgegevens(  _
					<System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
					ByVal Levensnummers() As Levensnummer) As SlachtkeurgegevensDetail()
			' Each returned record inherits HasErrors and ErrorItems, so a caller checks every
			' element, not only whether the call threw.
			Dim results() As Object = Me.Invoke("GetSlachtkeurgegevens", New Object() {Levensnummers})
			Return CType(results(0),SlachtkeurgegevensDetail())
		End Function
		
		'''<remarks/>
		Public Function BeginGetSlachtkeurgegevens( _
					ByVal Levensnummers() As Levensnummer,  _
					ByVal callback As System.AsyncCallback,  _
					ByVal asyncState As Object) As System.IAsyncResult
			' Same request as GetSlachtkeurgegevens, sent without blocking.
			Return Me.BeginInvoke("GetSlachtkeurgegevens", New Object() {Levensnummers}, callback, asyncState)
		End Function
		
		'''<remarks/>
		Public Function EndGetSlachtkeurgegevens(ByVal asyncResult As System.IAsyncResult) As SlachtkeurgegevensDetail()
			' Waits for and unpacks the reply started by BeginGetSlachtkeurgegevens.
			Dim results() As Object = Me.EndInvoke(asyncResult)
			Return CType(results(0),SlachtkeurgegevensDetail())
		End Function
		
		'''<remarks/>
		<System.Web.Services.Protocols.SoapHeaderAttribute("AuthHeaderValue"),  _
		 System.Web.Services.Protocols.SoapDocumentMethodAttribute("service.infogeit.nl/GetVKI", RequestNamespace:="service.infogeit.nl", ResponseNamespace:="service.infogeit.nl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function GetVKI(  _
					<System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
					ByVal Levensnummers() As Levensnummer) As VKI()
			' Same request shape as GetVKIDieren and GetSlachtkeurgegevens; only the operation
			' name and the result element type differ.
			Dim results() As Object = Me.Invoke("GetVKI", New Object() {Levensnummers})
			Return CType(results(0),VKI())
		End Function
		
		'''<remarks/>
		Public Function BeginGetVKI( _
					ByVal Levensnummers() As Levensnummer,  _
					ByVal callback As System.AsyncCallback,  _
					ByVal asyncState As Object) As System.IAsyncResult
			' Asynchronous start of GetVKI with the same header and request as the synchronous
			' call.
			Return Me.BeginInvoke("GetVKI", New Object() {Levensnummers}, callback, asyncState)
		End Function
		
		'''<remarks/>
		Public Function EndGetVKI(ByVal asyncResult As System.IAsyncResult) As VKI()
			' Rebuilds the VKI array from the reply started by BeginGetVKI, rethrowing any fault
			' it carried.
			Dim results() As Object = Me.EndInvoke(asyncResult)
			Return CType(results(0),VKI())
		End Function
	End Class
	
	'''<remarks/>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infogeit.nl"),  _
	 System.Xml.Serialization.XmlRootAttribute([Namespace]:="service.infogeit.nl", IsNullable:=false)>  _
	Public Class AuthHeader
		Inherits System.Web.Services.Protocols.SoapHeader
		
		''' <summary>
		''' AuthHeader is the SOAP header attached to all five operations. Username and Password are
		''' serialized as ordinary text child elements in the service namespace, with no processing
		''' in this class.
		''' </summary>
		Private usernameField As String
		
		Private passwordField As String
		
		''' <summary>
		''' With XmlAnyAttribute, attributes on the header element that no property maps are kept
		''' here on reading and written back on serialization. The array may be Nothing.
		''' </summary>
		Private anyAttrField() As System.Xml.XmlAttribute
		
		'''<remarks/>
		Public Property Username() As String
			Get
				Return Me.usernameField
			End Get
			Set
				Me.usernameField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Password() As String
			Get
				Return Me.passwordField
			End Get
			Set
				Me.passwordField = value
			End Set
		End Property
		
		'''<remarks/>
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
	
	'''<remarks/>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infogeit.nl")>  _
	Public Class Levensnummer
		
		''' <summary>
		''' Both parts are unvalidated strings. The three Get operations send arrays of these as
		''' lookup keys. VKI, SlachtkeurgegevensDetail and Dier each hold a Levensnummer, which lets
		''' a caller pair results with the keys it sent.
		''' </summary>
		Private dierlandcodeField As String
		
		Private dierlevensnummerField As String
		
		'''<remarks/>
		Public Property Dierlandcode() As String
			Get
				Return Me.dierlandcodeField
			End Get
			Set
				Me.dierlandcodeField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Dierlevensnummer() As String
			Get
				Return Me.dierlevensnummerField
			End Get
			Set
				Me.dierlevensnummerField = value
			End Set
		End Property
	End Class
	
	'''<remarks/>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infogeit.nl")>  _
	Public Class ErrorItem
		
		''' <summary>
		''' One error entry: an Errorcode paired with Itemdata, a free-text string. ResponseClass
		''' holds an array of these.
		''' </summary>
		Private errorcodeField As ErrorCode
		
		Private itemdataField As String
		
		'''<remarks/>
		Public Property Errorcode() As ErrorCode
			Get
				Return Me.errorcodeField
			End Get
			Set
				Me.errorcodeField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Itemdata() As String
			Get
				Return Me.itemdataField
			End Get
			Set
				Me.itemdataField = value
			End Set
		End Property
	End Class
	
	'''<remarks/>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infogeit.nl"),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(VKI)),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(SlachtkeurgegevensDetail)),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(VKIDier)),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(Geneesmiddel)),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(Dier)),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(VKIFormulier))>  _
	Public Class ResponseClass
		
		''' <summary>
		''' XmlInclude lists every derived type so that XmlSerializer can write and read xsi:type
		''' for them. A new subclass used where ResponseClass is expected must be added there, or
		''' the serializer rejects it as an unexpected type. ErrorItems entries that are Nothing are
		''' skipped on output because of IsNullable false.
		''' </summary>
		Private errorItemsField() As ErrorItem
		
		''' <summary>
		''' HasErrors is a separate field. Nothing in this class keeps it equal to whether
		''' ErrorItems is non-empty, so callers may need to check both.
		''' </summary>
		Private hasErrorsField As Boolean
		
		'''<remarks/>
		<System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
		Public Property ErrorItems() As ErrorItem()
			Get
				Return Me.errorItemsField
			End Get
			Set
				Me.errorItemsField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property HasErrors() As Boolean
			Get
				Return Me.hasErrorsField
			End Get
			Set
				Me.hasErrorsField = value
			End Set
		End Property
	End Class
	
	'''<remarks/>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infogeit.nl")>  _
	Public Class VKI
		Inherits ResponseClass
		
		''' <summary>
		''' Value and StringValue are separate fields, and so are Wachttijd and WachttijdString. No
		''' code here keeps each Boolean in step with its string.
		''' </summary>
		Private valueField As Boolean
		
		Private stringValueField As String
		
		''' <summary>
		''' A plain Boolean defaults to False when its element is missing, so a missing value cannot
		''' be told apart from an explicit False.
		''' </summary>
		Private wachttijdField As Boolean
		
		Private wachttijdStringField As String
		
		''' <summary>
		''' Non-nullable here but nullable on VKIDier. A missing element leaves the enum's zero
		''' value instead of Nothing.
		''' </summary>
		Private exportwaardigheidField As ExportwaardigheidType
		
		''' <summary>
		''' The animal this VKI result belongs to, so results can be matched to the requested keys.
		''' </summary>
		Private levensnummerField As Levensnummer
		
		''' <summary>
		''' Declared IsNullable true on its property, so Nothing is written as an xsi:nil element
		''' instead of being left out.
		''' </summary>
		Private datumOndertekeningField As System.Nullable(Of Date)
		
		'''<remarks/>
		Public Property Value() As Boolean
			Get
				Return Me.valueField
			End Get
			Set
				Me.valueField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property StringValue() As String
			Get
				Return Me.stringValueField
			End Get
			Set
				Me.stringValueField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Wachttijd() As Boolean
			Get
				Return Me.wachttijdField
			End Get
			Set
				Me.wachttijdField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property WachttijdString() As String
			Get
				Return Me.wachttijdStringField
			End Get
			Set
				Me.wachttijdStringField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Exportwaardigheid() As ExportwaardigheidType
			Get
				Return Me.exportwaardigheidField
			End Get
			Set
				Me.exportwaardigheidField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Levensnummer() As Levensnummer
			Get
				Return Me.levensnummerField
			End Get
			Set
				Me.levensnummerField = value
			End Set
		End Property
		
		'''<remarks/>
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
	
	'''<remarks/>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infogeit.nl")>  _
	Public Class SlachtkeurgegevensDetail
		Inherits ResponseClass
		
		''' <summary>
		''' Records of this type are both returned by GetSlachtkeurgegevens and uploaded by
		''' AddSlachtkeurGegevens.
		''' </summary>
		Private levensnummerField As Levensnummer
		
		''' <summary>
		''' Nullable date written as xsi:nil when Nothing, so a record can say the date is unknown.
		''' </summary>
		Private slachtdatumField As System.Nullable(Of Date)
		
		''' <summary>
		''' Slachtkeurgegeven01 is a string while 02 to 09 are nullable Booleans, so 01 is not read
		''' as true or false.
		''' </summary>
		Private slachtkeurgegeven01Field As String
		
		''' <summary>
		''' Slachtkeurgegeven02 to 09 are each written as an xsi:nil element when Nothing. An unset
		''' value therefore stays distinct from False in both directions.
		''' </summary>
		Private slachtkeurgegeven02Field As System.Nullable(Of Boolean)
		
		Private slachtkeurgegeven03Field As System.Nullable(Of Boolean)
		
		Private slachtkeurgegeven04Field As System.Nullable(Of Boolean)
		
		Private slachtkeurgegeven05Field As System.Nullable(Of Boolean)
		
		Private slachtkeurgegeven06Field As System.Nullable(Of Boolean)
		
		Private slachtkeurgegeven07Field As System.Nullable(Of Boolean)
		
		Private slachtkeurgegeven08Field As System.Nullable(Of Boolean)
		
		Private slachtkeurgegeven09Field As System.Nullable(Of Boolean)
		
		'''<remarks/>
		Public Property Levensnummer() As Levensnummer
			Get
				Return Me.levensnummerField
			End Get
			Set
				Me.levensnummerField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Slachtdatum() As System.Nullable(Of Date)
			Get
				Return Me.slachtdatumField
			End Get
			Set
				Me.slachtdatumField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Slachtkeurgegeven01() As String
			Get
				Return Me.slachtkeurgegeven01Field
			End Get
			Set
				Me.slachtkeurgegeven01Field = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Slachtkeurgegeven02() As System.Nullable(Of Boolean)
			Get
				Return Me.slachtkeurgegeven02Field
			End Get
			Set
				Me.slachtkeurgegeven02Field = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Slachtkeurgegeven03() As System.Nullable(Of Boolean)
			Get
				Return Me.slachtkeurgegeven03Field
			End Get
			Set
				Me.slachtkeurgegeven03Field = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Slachtkeurgegeven04() As System.Nullable(Of Boolean)
			Get
				Return Me.slachtkeurgegeven04Field
			End Get
			Set
				Me.slachtkeurgegeven04Field = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Slachtkeurgegeven05() As System.Nullable(Of Boolean)
			Get
				Return Me.slachtkeurgegeven05Field
			End Get
			Set
				Me.slachtkeurgegeven05Field = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Slachtkeurgegeven06() As System.Nullable(Of Boolean)
			Get
				Return Me.slachtkeurgegeven06Field
			End Get
			Set
				Me.slachtkeurgegeven06Field = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Slachtkeurgegeven07() As System.Nullable(Of Boolean)
			Get
				Return Me.slachtkeurgegeven07Field
			End Get
			Set
				Me.slachtkeurgegeven07Field = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Slachtkeurgegeven08() As System.Nullable(Of Boolean)
			Get
				Return Me.slachtkeurgegeven08Field
			End Get
			Set
				Me.slachtkeurgegeven08Field = value
			End Set
		End Property
		
		'''<remarks/>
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
	
	'''<remarks/>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infogeit.nl")>  _
	Public Class VKIDier
		Inherits ResponseClass
		
		''' <summary>
		''' Afleverdatum and DatumOndertekening are nullable dates written as xsi:nil when Nothing.
		''' The name, Bedrijfs... and Dierenarts... fields that follow are all plain strings with no
		''' format checks.
		''' </summary>
		Private afleverdatumField As System.Nullable(Of Date)
		
		Private voorlettersField As String
		
		Private tussenvoegselField As String
		
		Private achternaamField As String
		
		Private plaatsOndertekeningField As String
		
		Private datumOndertekeningField As System.Nullable(Of Date)
		
		''' <summary>
		''' A string, so leading zeros and any characters the service sends are kept as they are.
		''' </summary>
		Private houderUBNField As String
		
		Private bedrijfsnaamField As String
		
		Private bedrijfsStraatField As String
		
		Private bedrijfsHuisnummerField As String
		
		Private bedrijfsHuisnummerToevoegingField As String
		
		Private bedrijfsPostcodeField As String
		
		Private bedrijfsPlaatsField As String
		
		Private bedrijfsTelefoonnummerField As String
		
		''' <summary>
		''' Aspect_1 to Aspect_9 are nullable Booleans written as nil when Nothing. Aspects 5 to 9
		''' each have an _Opmerking string beside them; aspects 1 to 4 do not.
		''' </summary>
		Private aspect_1Field As System.Nullable(Of Boolean)
		
		Private aspect_2Field As System.Nullable(Of Boolean)
		
		Private aspect_3Field As System.Nullable(Of Boolean)
		
		Private aspect_4Field As System.Nullable(Of Boolean)
		
		Private aspect_5Field As System.Nullable(Of Boolean)
		
		''' <summary>
		''' The _Opmerking strings are independent of their Boolean: nothing here requires or clears
		''' one based on the other.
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
		''' Nullable here, unlike VKI.Exportwaardigheid, so an absent value stays Nothing instead of
		''' becoming the enum's zero value.
		''' </summary>
		Private exportwaardigheidField As System.Nullable(Of ExportwaardigheidType)
		
		Private dierenartsNaamField As String
		
		Private dierenartsStraatField As String
		
		Private dierenartsHuisnummerField As String
		
		Private dierenartsHuisnummerToevoegingField As String
		
		Private dierenartsPostcodeField As String
		
		Private dierenartsPlaatsField As String
		
		Private dierenartsTelefoonField As String
		
		''' <summary>
		''' A free string, not the enum type used for Exportwaardigheid.
		''' </summary>
		Private categorieField As String
		
		''' <summary>
		''' Dier is itself a ResponseClass, so error information can appear at both the VKIDier and
		''' the nested Dier level.
		''' </summary>
		Private dierField As Dier
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Afleverdatum() As System.Nullable(Of Date)
			Get
				Return Me.afleverdatumField
			End Get
			Set
				Me.afleverdatumField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Voorletters() As String
			Get
				Return Me.voorlettersField
			End Get
			Set
				Me.voorlettersField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Tussenvoegsel() As String
			Get
				Return Me.tussenvoegselField
			End Get
			Set
				Me.tussenvoegselField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Achternaam() As String
			Get
				Return Me.achternaamField
			End Get
			Set
				Me.achternaamField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property PlaatsOndertekening() As String
			Get
				Return Me.plaatsOndertekeningField
			End Get
			Set
				Me.plaatsOndertekeningField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property DatumOndertekening() As System.Nullable(Of Date)
			Get
				Return Me.datumOndertekeningField
			End Get
			Set
				Me.datumOndertekeningField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property HouderUBN() As String
			Get
				Return Me.houderUBNField
			End Get
			Set
				Me.houderUBNField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Bedrijfsnaam() As String
			Get
				Return Me.bedrijfsnaamField
			End Get
			Set
				Me.bedrijfsnaamField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property BedrijfsStraat() As String
			Get
				Return Me.bedrijfsStraatField
			End Get
			Set
				Me.bedrijfsStraatField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property BedrijfsHuisnummer() As String
			Get
				Return Me.bedrijfsHuisnummerField
			End Get
			Set
				Me.bedrijfsHuisnummerField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property BedrijfsHuisnummerToevoeging() As String
			Get
				Return Me.bedrijfsHuisnummerToevoegingField
			End Get
			Set
				Me.bedrijfsHuisnummerToevoegingField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property BedrijfsPostcode() As String
			Get
				Return Me.bedrijfsPostcodeField
			End Get
			Set
				Me.bedrijfsPostcodeField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property BedrijfsPlaats() As String
			Get
				Return Me.bedrijfsPlaatsField
			End Get
			Set
				Me.bedrijfsPlaatsField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property BedrijfsTelefoonnummer() As String
			Get
				Return Me.bedrijfsTelefoonnummerField
			End Get
			Set
				Me.bedrijfsTelefoonnummerField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Aspect_1() As System.Nullable(Of Boolean)
			Get
				Return Me.aspect_1Field
			End Get
			Set
				Me.aspect_1Field = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Aspect_2() As System.Nullable(Of Boolean)
			Get
				Return Me.aspect_2Field
			End Get
			Set
				Me.aspect_2Field = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Aspect_3() As System.Nullable(Of Boolean)
			Get
				Return Me.aspect_3Field
			End Get
			Set
				Me.aspect_3Field = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Aspect_4() As System.Nullable(Of Boolean)
			Get
				Return Me.aspect_4Field
			End Get
			Set
				Me.aspect_4Field = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Aspect_5() As System.Nullable(Of Boolean)
			Get
				Return Me.aspect_5Field
			End Get
			Set
				Me.aspect_5Field = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Aspect_5_Opmerking() As String
			Get
				Return Me.aspect_5_OpmerkingField
			End Get
			Set
				Me.aspect_5_OpmerkingField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Aspect_6() As System.Nullable(Of Boolean)
			Get
				Return Me.aspect_6Field
			End Get
			Set
				Me.aspect_6Field = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Aspect_6_Opmerking() As String
			Get
				Return Me.aspect_6_OpmerkingField
			End Get
			Set
				Me.aspect_6_OpmerkingField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Aspect_7() As System.Nullable(Of Boolean)
			Get
				Return Me.aspect_7Field
			End Get
			Set
				Me.aspect_7Field = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Aspect_7_Opmerking() As String
			Get
				Return Me.aspect_7_OpmerkingField
			End Get
			Set
				Me.aspect_7_OpmerkingField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Aspect_8() As System.Nullable(Of Boolean)
			Get
				Return Me.aspect_8Field
			End Get
			Set
				Me.aspect_8Field = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Aspect_8_Opmerking() As String
			Get
				Return Me.aspect_8_OpmerkingField
			End Get
			Set
				Me.aspect_8_OpmerkingField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Aspect_9() As System.Nullable(Of Boolean)
			Get
				Return Me.aspect_9Field
			End Get
			Set
				Me.aspect_9Field = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Aspect_9_Opmerking() As String
			Get
				Return Me.aspect_9_OpmerkingField
			End Get
			Set
				Me.aspect_9_OpmerkingField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Exportwaardigheid() As System.Nullable(Of ExportwaardigheidType)
			Get
				Return Me.exportwaardigheidField
			End Get
			Set
				Me.exportwaardigheidField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property DierenartsNaam() As String
			Get
				Return Me.dierenartsNaamField
			End Get
			Set
				Me.dierenartsNaamField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property DierenartsStraat() As String
			Get
				Return Me.dierenartsStraatField
			End Get
			Set
				Me.dierenartsStraatField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property DierenartsHuisnummer() As String
			Get
				Return Me.dierenartsHuisnummerField
			End Get
			Set
				Me.dierenartsHuisnummerField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property DierenartsHuisnummerToevoeging() As String
			Get
				Return Me.dierenartsHuisnummerToevoegingField
			End Get
			Set
				Me.dierenartsHuisnummerToevoegingField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property DierenartsPostcode() As String
			Get
				Return Me.dierenartsPostcodeField
			End Get
			Set
				Me.dierenartsPostcodeField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property DierenartsPlaats() As String
			Get
				Return Me.dierenartsPlaatsField
			End Get
			Set
				Me.dierenartsPlaatsField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property DierenartsTelefoon() As String
			Get
				Return Me.dierenartsTelefoonField
			End Get
			Set
				Me.dierenartsTelefoonField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Categorie() As String
			Get
				Return Me.categorieField
			End Get
			Set
				Me.categorieField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Dier() As Dier
			Get
				Return Me.dierField
			End Get
			Set
				Me.dierField = value
			End Set
		End Property
	End Class
	
	'''<remarks/>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infogeit.nl")>  _
	Public Class Dier
		Inherits ResponseClass
		
		''' <summary>
		''' Identifies the animal; the same Levensnummer type is used as the key in the Get
		''' operations.
		''' </summary>
		Private levensnummerField As Levensnummer
		
		Private werknummerField As String
		
		''' <summary>
		''' Each Geneesmiddel is also a ResponseClass, so errors can be attached per medicine entry.
		''' </summary>
		Private geneesmiddelenField() As Geneesmiddel
		
		''' <summary>
		''' DiagnoseBehandelingen and Informatie have no array item attribute, so XmlSerializer
		''' names their items string by default.
		''' </summary>
		Private diagnoseBehandelingenField() As String
		
		Private informatieField() As String
		
		'''<remarks/>
		Public Property Levensnummer() As Levensnummer
			Get
				Return Me.levensnummerField
			End Get
			Set
				Me.levensnummerField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Werknummer() As String
			Get
				Return Me.werknummerField
			End Get
			Set
				Me.werknummerField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Geneesmiddelen() As Geneesmiddel()
			Get
				Return Me.geneesmiddelenField
			End Get
			Set
				Me.geneesmiddelenField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property DiagnoseBehandelingen() As String()
			Get
				Return Me.diagnoseBehandelingenField
			End Get
			Set
				Me.diagnoseBehandelingenField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Informatie() As String()
			Get
				Return Me.informatieField
			End Get
			Set
				Me.informatieField = value
			End Set
		End Property
	End Class
	
	'''<remarks/>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infogeit.nl")>  _
	Public Class Geneesmiddel
		Inherits ResponseClass
		
		''' <summary>
		''' A plain Integer that defaults to 0 when its element is missing.
		''' </summary>
		Private aspectField As Integer
		
		''' <summary>
		''' A string code kept exactly as received, with no parsing in this class.
		''' </summary>
		Private regNLMiddelField As String
		
		Private naamField As String
		
		''' <summary>
		''' Both dates are written as xsi:nil elements when Nothing, so an unknown date is sent
		''' explicitly instead of being dropped.
		''' </summary>
		Private datumLaatstebehandelingField As System.Nullable(Of Date)
		
		Private datumEindeWachttermijnField As System.Nullable(Of Date)
		
		'''<remarks/>
		Public Property Aspect() As Integer
			Get
				Return Me.aspectField
			End Get
			Set
				Me.aspectField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property RegNLMiddel() As String
			Get
				Return Me.regNLMiddelField
			End Get
			Set
				Me.regNLMiddelField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Naam() As String
			Get
				Return Me.naamField
			End Get
			Set
				Me.naamField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property DatumLaatstebehandeling() As System.Nullable(Of Date)
			Get
				Return Me.datumLaatstebehandelingField
			End Get
			Set
				Me.datumLaatstebehandelingField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property DatumEindeWachttermijn() As System.Nullable(Of Date)
			Get
				' Returns Nothing when the reply carried a nil element, so callers test HasValue
				' before reading Value.
				Return Me.datumEindeWachttermijnField
			End Get
			Set
				Me.datumEindeWachttermijnField = value
			End Set
		End Property
	End Class
	
End Namespace
