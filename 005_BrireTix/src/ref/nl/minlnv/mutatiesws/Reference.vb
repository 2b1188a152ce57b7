' Wraps a SOAP service that reports mutations, as a client class plus the XML-serializable types
' carried in its requests and replies. Each operation has a blocking method that calls Invoke and
' casts the first result. Each also has a Begin/End pair that sends the same operation name and
' one-element argument array without blocking. The caller fills a request object, XmlSerializer
' writes it according to the attributes on each property, and the reply is read back into the
' matching response type. The data classes hold no logic: every property reads or writes one
' private backing field, so all rules about the XML shape live in the attributes.
Namespace ref.nl.minlnv.mutatiesws

    ''' <summary>
    ''' Client for the binding named in the attribute. Inheriting SoapHttpClientProtocol supplies
    ''' Invoke, BeginInvoke, EndInvoke, Url, Timeout and credential handling, so this class only
    ''' maps each operation onto those calls. DebuggerStepThrough makes the debugger step over these
    ''' members. The designer category makes Visual Studio open the class as code rather than in the
    ''' component designer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="MutatiesWSSoapBinding", [Namespace]:="http://www.ienr.org/schemas/services/mutatiesWS_v2_0")>  _
    Public Class MutatiesServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Public Sub New()
            MyBase.New
            ' Every call goes to this address unless Url is reassigned after construction. The
            ' address is read for each request, so changing Url between calls redirects only the
            ' later calls.
            Me.Url = "http://HOST/bms_v2_0/services/MutatiesWS"
        End Sub

        ''' <summary>
        ''' RPC style with literal use: the request part is wrapped in an element named after the
        ''' operation. The empty action string means the SOAPAction header carries no action name.
        ''' The empty request and response namespaces leave the wrapper elements unqualified. The
        ''' return attribute fixes the name of the reply element the serializer looks for, so
        ''' renaming it stops replies from being read.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function raadplegenMutatieOrders(ByVal request As raadplegenMutatieOrdersRequestType) As <System.Xml.Serialization.XmlElementAttribute("raadplegenMutatieOrdersResponse")> raadplegenMutatieOrdersResponseType
            ' Invoke serializes the request under the operation name and posts it synchronously. A
            ' SOAP fault raises SoapException and a transport failure raises WebException, so
            ' neither comes back as a normal result. The reply parts arrive as an object array.
            Dim results() As Object = Me.Invoke("raadplegenMutatieOrders", New Object() {request})
            ' The one return part sits at index 0. CType leaves Nothing as Nothing, so a reply
            ' without that element yields Nothing rather than an exception, and callers must test
            ' for it.
            Return CType(results(0),raadplegenMutatieOrdersResponseType)
        End Function

        ''' <summary>
        ''' Starts the same call without blocking the thread. The callback runs when the reply
        ''' arrives, and asyncState is handed back through IAsyncResult.AsyncState so the callback
        ''' can find its context. Exceptions from the call are not raised here.
        ''' </summary>
        Public Function BeginraadplegenMutatieOrders(ByVal request As raadplegenMutatieOrdersRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("raadplegenMutatieOrders", New Object() {request}, callback, asyncState)
        End Function

        Public Function EndraadplegenMutatieOrders(ByVal asyncResult As System.IAsyncResult) As raadplegenMutatieOrdersResponseType
            ' EndInvoke waits if the call is still running, then returns the reply parts or
            ' rethrows the fault or transport error from the call. The IAsyncResult must be the
            ' one returned by BeginraadplegenMutatieOrders, because the cast below assumes this
            ' operation's response type.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),raadplegenMutatieOrdersResponseType)
        End Function

        ''' <summary>
        ''' Same RPC/literal shape as the first operation. The operation name passed to Invoke, the
        ''' request type and the reply element name must stay consistent, because the serializer
        ''' uses all three to build and match the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function verstrekkenMeldingStatusMutaties(ByVal request As verstrekkenMeldingStatusMutatiesRequestType) As <System.Xml.Serialization.XmlElementAttribute("verstrekkenMeldingStatusMutatiesResponse")> verstrekkenMeldingStatusMutatiesResponseType
            Dim results() As Object = Me.Invoke("verstrekkenMeldingStatusMutaties", New Object() {request})
            ' A reply without the return element gives Nothing here, as in the other operations.
            Return CType(results(0),verstrekkenMeldingStatusMutatiesResponseType)
        End Function

        Public Function BeginverstrekkenMeldingStatusMutaties(ByVal request As verstrekkenMeldingStatusMutatiesRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult returned here belongs to this operation and may only be passed to
            ' EndverstrekkenMeldingStatusMutaties.
            Return Me.BeginInvoke("verstrekkenMeldingStatusMutaties", New Object() {request}, callback, asyncState)
        End Function

        Public Function EndverstrekkenMeldingStatusMutaties(ByVal asyncResult As System.IAsyncResult) As verstrekkenMeldingStatusMutatiesResponseType
            ' Blocks until the call started by BeginverstrekkenMeldingStatusMutaties finishes, and
            ' rethrows any error raised during that call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),verstrekkenMeldingStatusMutatiesResponseType)
        End Function

        ''' <summary>
        ''' Uses the same binding settings as the other operations. Only the operation string and
        ''' the response element name tell this operation apart on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function verstrekkenDierMutaties(ByVal request As verstrekkenDierMutatiesRequestType) As <System.Xml.Serialization.XmlElementAttribute("verstrekkenDierMutatiesResponse")> verstrekkenDierMutatiesResponseType
            ' Synchronous call. The current thread waits until the reply is read or the Timeout
            ' inherited from the base class expires, which raises WebException.
            Dim results() As Object = Me.Invoke("verstrekkenDierMutaties", New Object() {request})
            Return CType(results(0),verstrekkenDierMutatiesResponseType)
        End Function

        Public Function BeginverstrekkenDierMutaties(ByVal request As verstrekkenDierMutatiesRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of verstrekkenDierMutaties. The request object is serialized when
            ' the call is sent, so a caller should not change it until the call has started.
            Return Me.BeginInvoke("verstrekkenDierMutaties", New Object() {request}, callback, asyncState)
        End Function

        Public Function EndverstrekkenDierMutaties(ByVal asyncResult As System.IAsyncResult) As verstrekkenDierMutatiesResponseType
            ' EndInvoke must receive the IAsyncResult from BeginverstrekkenDierMutaties, and it
            ' surfaces any failure of that call here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),verstrekkenDierMutatiesResponseType)
        End Function

        ''' <summary>
        ''' Follows the same pattern as the preceding operations and sends a
        ''' verstrekkenNawMutatiesRequestType object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function verstrekkenNawMutaties(ByVal request As verstrekkenNawMutatiesRequestType) As <System.Xml.Serialization.XmlElementAttribute("verstrekkenNawMutatiesResponse")> verstrekkenNawMutatiesResponseType
            ' The string passed to Invoke names the method whose attributes drive serialization,
            ' so it has to match this method's name exactly.
            Dim results() As Object = Me.Invoke("verstrekkenNawMutaties", New Object() {request})
            Return CType(results(0),verstrekkenNawMutatiesResponseType)
        End Function

        Public Function BeginverstrekkenNawMutaties(ByVal request As verstrekkenNawMutatiesRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin/End pair for verstrekkenNawMutaties. The callback may run on a worker thread,
            ' so work done inside it must not assume the caller's thread.
            Return Me.BeginInvoke("verstrekkenNawMutaties", New Object() {request}, callback, asyncState)
        End Function

        Public Function EndverstrekkenNawMutaties(ByVal asyncResult As System.IAsyncResult) As verstrekkenNawMutatiesResponseType
            ' Collects the reply of the matching Begin call. Calling this before completion simply
            ' blocks until the reply arrives.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),verstrekkenNawMutatiesResponseType)
        End Function

        ''' <summary>
        ''' Same RPC/literal binding. The long operation name must match in the Invoke string, the
        ''' BeginInvoke string and the response element name below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function verstrekkenPeriodeVanVerantwoordelijkheidMutaties(ByVal request As verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequestType) As <System.Xml.Serialization.XmlElementAttribute("verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponse")> verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponseType
            ' Sends the request and blocks. Faults surface as SoapException rather than as a
            ' filled response object.
            Dim results() As Object = Me.Invoke("verstrekkenPeriodeVanVerantwoordelijkheidMutaties", New Object() {request})
            Return CType(results(0),verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponseType)
        End Function

        Public Function BeginverstrekkenPeriodeVanVerantwoordelijkheidMutaties(ByVal request As verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the call asynchronously. The returned IAsyncResult is what
            ' EndverstrekkenPeriodeVanVerantwoordelijkheidMutaties needs to fetch the reply.
            Return Me.BeginInvoke("verstrekkenPeriodeVanVerantwoordelijkheidMutaties", New Object() {request}, callback, asyncState)
        End Function

        Public Function EndverstrekkenPeriodeVanVerantwoordelijkheidMutaties(ByVal asyncResult As System.IAsyncResult) As verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponseType
            ' Rethrows here any exception that occurred while the asynchronous call ran.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponseType)
        End Function

        ''' <summary>
        ''' The one operation in this file whose request and response types are both declared here.
        ''' Its reply type inherits the request type, so one serializer mapping covers both.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="", ResponseNamespace:="", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function verstrekkenMerkBestellingen(ByVal request As verstrekkenMerkBestellingenRequestType) As <System.Xml.Serialization.XmlElementAttribute("verstrekkenMerkBestellingenResponse")> verstrekkenMerkBestellingenResponseType
            ' The verstrekkenMerkBestellingenRequestType is written using the attributes on its
            ' properties. Nothing-valued nillable properties appear as nil elements, and
            ' non-nillable ones are left out.
            Dim results() As Object = Me.Invoke("verstrekkenMerkBestellingen", New Object() {request})
            ' The cast yields a verstrekkenMerkBestellingenResponseType. Its aantallen,
            ' bestellijst and verwerkingsresultaat properties hold the reply content, and its
            ' inherited selection properties hold whatever the service echoed back.
            Return CType(results(0),verstrekkenMerkBestellingenResponseType)
        End Function

        Public Function BeginverstrekkenMerkBestellingen(ByVal request As verstrekkenMerkBestellingenRequestType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of verstrekkenMerkBestellingen. Pass the returned IAsyncResult to
            ' EndverstrekkenMerkBestellingen to get the reply.
            Return Me.BeginInvoke("verstrekkenMerkBestellingen", New Object() {request}, callback, asyncState)
        End Function

        Public Function EndverstrekkenMerkBestellingen(ByVal asyncResult As System.IAsyncResult) As verstrekkenMerkBestellingenResponseType
            ' Waits for completion, rethrows any call failure, and otherwise returns the reply
            ' cast from index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),verstrekkenMerkBestellingenResponseType)
        End Function
    End Class

    ''' <summary>
    ''' Selection criteria for raadplegenMutatieOrders. XmlInclude registers
    ''' raadplegenMutatieOrdersResponseType with the serializer whenever this type is processed, so
    ''' objects of that type can be written or read where this type is declared, marked with
    ''' xsi:type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raadplegenMutatieOrdersResponseType))>  _
    Public Class raadplegenMutatieOrdersRequestType

        ''' <summary>
        ''' Backing fields start as Nothing. An instance created with New and sent unchanged
        ''' therefore produces nil elements for the nillable selectors and no elements for the
        ''' others.
        ''' </summary>
        Private requestIdField As String

        Private selInfoProdCodeField As String

        Private selAanvraagnummerField As String

        Private selOrderVolgnummerField As String

        Private selAanmaakPeriodeField As periodeType

        ''' <summary>
        ''' Has no IsNullable flag, unlike the sel properties, so leaving it Nothing drops the
        ''' element from the request instead of writing a nil element.
        ''' </summary>
        Public Property requestId() As String
            Get
                Return Me.requestIdField
            End Get
            Set
                Me.requestIdField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable true: a Nothing value is written as an element marked xsi:nil rather than
        ''' left out, so this selector is present in every serialized request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selInfoProdCode() As String
            Get
                Return Me.selInfoProdCodeField
            End Get
            Set
                Me.selInfoProdCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selAanvraagnummer() As String
            Get
                Return Me.selAanvraagnummerField
            End Get
            Set
                Me.selAanvraagnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selOrderVolgnummer() As String
            Get
                Return Me.selOrderVolgnummerField
            End Get
            Set
                Me.selOrderVolgnummerField = value
            End Set
        End Property

        ''' <summary>
        ''' Not nillable, so a Nothing period writes no element at all. When set, its two children
        ''' follow the rules on periodeType.
        ''' </summary>
        Public Property selAanmaakPeriode() As periodeType
            Get
                Return Me.selAanmaakPeriodeField
            End Get
            Set
                Me.selAanmaakPeriodeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A time span held as two strings. No parsing or checking happens here, so the date/time text
    ''' reaches the service exactly as the caller formatted it, and reply text is kept unparsed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class periodeType

        Private datumTijdBeginField As String

        Private datumTijdEindeField As String

        ''' <summary>
        ''' The begin value is not nillable while the end value is. A period with only the begin set
        ''' serializes a begin element and a nil end element. A period with only the end set
        ''' serializes the end element and no begin element.
        ''' </summary>
        Public Property datumTijdBegin() As String
            Get
                Return Me.datumTijdBeginField
            End Get
            Set
                Me.datumTijdBeginField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumTijdEinde() As String
            Get
                Return Me.datumTijdEindeField
            End Get
            Set
                Me.datumTijdEindeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One mark inside an order. Every property is nillable, so a field missing from a reply stays
    ''' Nothing, and any Nothing set on the way out is written as a nil element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class bestellingMerkType

        Private idCodeField As String

        Private barcodeField As String

        Private werknrField As String

        Private controlegetalField As String

        ''' <summary>
        ''' Nullable(Of Integer) lets a nil element map to "no value" rather than to 0. Reading
        ''' .Value when HasValue is False throws InvalidOperationException, so check HasValue first.
        ''' </summary>
        Private merkVersienummerField As System.Nullable(Of Integer)

        Private regel1OormerkField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property idCode() As String
            Get
                Return Me.idCodeField
            End Get
            Set
                Me.idCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property barcode() As String
            Get
                Return Me.barcodeField
            End Get
            Set
                Me.barcodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as a string, so leading zeros or non-digit characters survive the round trip
        ''' unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property werknr() As String
            Get
                Return Me.werknrField
            End Get
            Set
                Me.werknrField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property controlegetal() As String
            Get
                Return Me.controlegetalField
            End Get
            Set
                Me.controlegetalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property merkVersienummer() As System.Nullable(Of Integer)
            Get
                Return Me.merkVersienummerField
            End Get
            Set
                Me.merkVersienummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property regel1Oormerk() As String
            Get
                Return Me.regel1OormerkField
            End Get
            Set
                Me.regel1OormerkField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A name split into separate parts plus an address. Nothing here combines the parts, so
    ''' display code has to assemble them itself and skip any that are Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class nawGegevensType

        Private naamField As String

        Private naamVoorlettersField As String

        Private naamVoorvoegselsField As String

        Private naamToevoegingField As String

        ''' <summary>
        ''' Holds a nested adresType. Because the property is nillable, a Nothing address is still
        ''' written, as a nil adres element.
        ''' </summary>
        Private adresField As adresType

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naamVoorletters() As String
            Get
                Return Me.naamVoorlettersField
            End Get
            Set
                Me.naamVoorlettersField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naamVoorvoegsels() As String
            Get
                Return Me.naamVoorvoegselsField
            End Get
            Set
                Me.naamVoorvoegselsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naamToevoeging() As String
            Get
                Return Me.naamToevoegingField
            End Get
            Set
                Me.naamToevoegingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property adres() As adresType
            Get
                Return Me.adresField
            End Get
            Set
                Me.adresField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' An address whose postcode exists in two forms: postcodeBuitenlands as free text and postcode
    ''' as a structured postcodeType. Nothing in this class requires exactly one to be set, so a
    ''' reader of a reply has to look at both.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class adresType

        Private straatnaamField As String

        Private postcodeBuitenlandsField As String

        ''' <summary>
        ''' House number and its addition are separate strings, so letters or suffixes need not be
        ''' packed into the number.
        ''' </summary>
        Private huisnummerField As String

        Private huisnummerToevoegingField As String

        Private plaatsnaamField As String

        Private landcodeField As String

        ''' <summary>
        ''' A nested object rather than a string. A nil postcode element reads back as Nothing, not
        ''' as an instance with empty parts.
        ''' </summary>
        Private postcodeField As postcodeType

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property straatnaam() As String
            Get
                Return Me.straatnaamField
            End Get
            Set
                Me.straatnaamField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property postcodeBuitenlands() As String
            Get
                Return Me.postcodeBuitenlandsField
            End Get
            Set
                Me.postcodeBuitenlandsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property huisnummer() As String
            Get
                Return Me.huisnummerField
            End Get
            Set
                Me.huisnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property huisnummerToevoeging() As String
            Get
                Return Me.huisnummerToevoegingField
            End Get
            Set
                Me.huisnummerToevoegingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property plaatsnaam() As String
            Get
                Return Me.plaatsnaamField
            End Get
            Set
                Me.plaatsnaamField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property landcode() As String
            Get
                Return Me.landcodeField
            End Get
            Set
                Me.landcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property postcode() As postcodeType
            Get
                Return Me.postcodeField
            End Get
            Set
                Me.postcodeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A postcode held as two separate string parts. No combined form or format check is provided
    ''' here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class postcodeType

        Private plaatsCodeField As String

        Private lettercodeField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property plaatsCode() As String
            Get
                Return Me.plaatsCodeField
            End Get
            Set
                Me.plaatsCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property lettercode() As String
            Get
                Return Me.lettercodeField
            End Get
            Set
                Me.lettercodeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a relation number with its name and address data. bestellingType uses this class for
    ''' both parties of an order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class relatieType

        Private relatienummerField As String

        Private nawGegevensField As nawGegevensType

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property relatienummer() As String
            Get
                Return Me.relatienummerField
            End Get
            Set
                Me.relatienummerField = value
            End Set
        End Property

        ''' <summary>
        ''' Not nillable, so a Nothing value omits the nawGegevens element entirely, whereas a
        ''' Nothing relatienummer produces a nil element.
        ''' </summary>
        Public Property nawGegevens() As nawGegevensType
            Get
                Return Me.nawGegevensField
            End Get
            Set
                Me.nawGegevensField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One order with its identifying numbers, mark details, the two related parties and the list
    ''' of ordered marks. The nillable scalars always appear in serialized output, while ontvanger,
    ''' besteller and an unset mark list are left out when Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class bestellingType

        Private aanvraagnummerField As String

        Private orderVolgnummerField As String

        Private infoProdCodeField As String

        Private bestelnrField As System.Nullable(Of Integer)

        Private bestelvormField As String

        Private codeFabrikantField As String

        Private bestellingDatumTijdField As String

        ''' <summary>
        ''' aantalMerken is carried separately from the bestellingMerk array. Nothing here keeps the
        ''' two counts equal, so code that needs the number of marks must decide which one to trust.
        ''' </summary>
        Private aantalMerkenField As System.Nullable(Of Integer)

        Private relatienummerLeverancierField As String

        Private dierSoortField As System.Nullable(Of Integer)

        Private codeSoortMerkField As String

        Private codeMerktypeField As String

        ''' <summary>
        ''' ontvanger and besteller have the same type but separate fields, so setting one never
        ''' affects the other.
        ''' </summary>
        Private ontvangerField As relatieType

        Private bestellerField As relatieType

        Private bestellingMerkField() As bestellingMerkType

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aanvraagnummer() As String
            Get
                Return Me.aanvraagnummerField
            End Get
            Set
                Me.aanvraagnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property orderVolgnummer() As String
            Get
                Return Me.orderVolgnummerField
            End Get
            Set
                Me.orderVolgnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property infoProdCode() As String
            Get
                Return Me.infoProdCodeField
            End Get
            Set
                Me.infoProdCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property bestelnr() As System.Nullable(Of Integer)
            Get
                Return Me.bestelnrField
            End Get
            Set
                Me.bestelnrField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property bestelvorm() As String
            Get
                Return Me.bestelvormField
            End Get
            Set
                Me.bestelvormField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codeFabrikant() As String
            Get
                Return Me.codeFabrikantField
            End Get
            Set
                Me.codeFabrikantField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property bestellingDatumTijd() As String
            Get
                Return Me.bestellingDatumTijdField
            End Get
            Set
                Me.bestellingDatumTijdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aantalMerken() As System.Nullable(Of Integer)
            Get
                Return Me.aantalMerkenField
            End Get
            Set
                Me.aantalMerkenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property relatienummerLeverancier() As String
            Get
                Return Me.relatienummerLeverancierField
            End Get
            Set
                Me.relatienummerLeverancierField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dierSoort() As System.Nullable(Of Integer)
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codeSoortMerk() As String
            Get
                Return Me.codeSoortMerkField
            End Get
            Set
                Me.codeSoortMerkField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codeMerktype() As String
            Get
                Return Me.codeMerktypeField
            End Get
            Set
                Me.codeMerktypeField = value
            End Set
        End Property

        Public Property ontvanger() As relatieType
            Get
                Return Me.ontvangerField
            End Get
            Set
                Me.ontvangerField = value
            End Set
        End Property

        Public Property besteller() As relatieType
            Get
                Return Me.bestellerField
            End Get
            Set
                Me.bestellerField = value
            End Set
        End Property

        ''' <summary>
        ''' The array becomes repeated bestellingMerk elements directly inside the order, with no
        ''' wrapper element: three marks give three sibling elements. The field starts as Nothing
        ''' and a Nothing array writes no elements, so code looping over it must handle Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("bestellingMerk")>  _
        Public Property bestellingMerk() As bestellingMerkType()
            Get
                Return Me.bestellingMerkField
            End Get
            Set
                Me.bestellingMerkField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A list of orders together with the product code, creation time and mutation period it was
    ''' built for. In this file it reaches callers through
    ''' verstrekkenMerkBestellingenResponseType.bestellijst.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class bestellijstType

        Private infoProdCodeField As String

        Private aanmaakDatumTijdField As String

        ''' <summary>
        ''' Reuses periodeType, so the same begin/end nil rules apply inside this list.
        ''' </summary>
        Private mutatiePeriodeField As periodeType

        Private bestellingField() As bestellingType

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property infoProdCode() As String
            Get
                Return Me.infoProdCodeField
            End Get
            Set
                Me.infoProdCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aanmaakDatumTijd() As String
            Get
                Return Me.aanmaakDatumTijdField
            End Get
            Set
                Me.aanmaakDatumTijdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property mutatiePeriode() As periodeType
            Get
                Return Me.mutatiePeriodeField
            End Get
            Set
                Me.mutatiePeriodeField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable here applies to each array item. A Nothing entry is written as a nil
        ''' bestelling element, so the number of elements equals the array length even when some
        ''' entries are Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("bestelling", IsNullable:=true)>  _
        Public Property bestelling() As bestellingType()
            Get
                Return Me.bestellingField
            End Get
            Set
                Me.bestellingField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Counts returned alongside a mark-order reply. All are Nullable(Of Integer), so a count the
    ''' service did not send stays distinct from a count of zero.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class aantallenType

        Private totaalAantalBestellingenField As System.Nullable(Of Integer)

        Private totaalAantalMerkenField As System.Nullable(Of Integer)

        Private totaalAantalPortiesField As System.Nullable(Of Integer)

        Private aantalMerkenPerPortieField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Both portienr and aantalMerkenPerPortie also exist on
        ''' verstrekkenMerkBestellingenRequestType. A response object therefore carries the
        ''' inherited request copies as well as these counts, and the two sets can differ.
        ''' </summary>
        Private portienrField As System.Nullable(Of Integer)

        Private aantalResterendePortiesField As System.Nullable(Of Integer)

        Private laatsteBestelnrField As System.Nullable(Of Integer)

        Private systeemMaxAantalBestellingenField As System.Nullable(Of Integer)

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property totaalAantalBestellingen() As System.Nullable(Of Integer)
            Get
                Return Me.totaalAantalBestellingenField
            End Get
            Set
                Me.totaalAantalBestellingenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property totaalAantalMerken() As System.Nullable(Of Integer)
            Get
                Return Me.totaalAantalMerkenField
            End Get
            Set
                Me.totaalAantalMerkenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property totaalAantalPorties() As System.Nullable(Of Integer)
            Get
                Return Me.totaalAantalPortiesField
            End Get
            Set
                Me.totaalAantalPortiesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aantalMerkenPerPortie() As System.Nullable(Of Integer)
            Get
                Return Me.aantalMerkenPerPortieField
            End Get
            Set
                Me.aantalMerkenPerPortieField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property portienr() As System.Nullable(Of Integer)
            Get
                Return Me.portienrField
            End Get
            Set
                Me.portienrField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aantalResterendePorties() As System.Nullable(Of Integer)
            Get
                Return Me.aantalResterendePortiesField
            End Get
            Set
                Me.aantalResterendePortiesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property laatsteBestelnr() As System.Nullable(Of Integer)
            Get
                Return Me.laatsteBestelnrField
            End Get
            Set
                Me.laatsteBestelnrField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property systeemMaxAantalBestellingen() As System.Nullable(Of Integer)
            Get
                Return Me.systeemMaxAantalBestellingenField
            End Get
            Set
                Me.systeemMaxAantalBestellingenField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Selection criteria for verstrekkenMerkBestellingen. verstrekkenMerkBestellingenResponseType
    ''' inherits this class, and the XmlInclude lets XmlSerializer write and read that subclass
    ''' where this type is declared, tagged with xsi:type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(verstrekkenMerkBestellingenResponseType))>  _
    Public Class verstrekkenMerkBestellingenRequestType

        Private requestIdField As String

        Private selAanvraagnummerField As String

        Private selOrderVolgnummerField As String

        ''' <summary>
        ''' The low and high order-number selectors are independent nullable values. Nothing checks
        ''' their order, so a low of 10 with a high of 5 is sent as given.
        ''' </summary>
        Private selBestelnrLaagField As System.Nullable(Of Integer)

        Private selBestelnrHoogField As System.Nullable(Of Integer)

        ''' <summary>
        ''' An array here, whereas raadplegenMutatieOrdersRequestType holds a single selInfoProdCode
        ''' string, so the two requests cannot share code that sets this selector.
        ''' </summary>
        Private selInfoProdCodeField() As String

        Private selDierSoortField() As System.Nullable(Of Integer)

        Private selCodeMerktypeField As String

        Private selCodeSoortMerkField As String

        Private selRelatienummerHouderField As String

        Private aantalMerkenPerPortieField As System.Nullable(Of Integer)

        Private portienrField As System.Nullable(Of Integer)

        ''' <summary>
        ''' The only property in this class without IsNullable, so a Nothing requestId writes no
        ''' element.
        ''' </summary>
        Public Property requestId() As String
            Get
                Return Me.requestIdField
            End Get
            Set
                Me.requestIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selAanvraagnummer() As String
            Get
                Return Me.selAanvraagnummerField
            End Get
            Set
                Me.selAanvraagnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selOrderVolgnummer() As String
            Get
                Return Me.selOrderVolgnummerField
            End Get
            Set
                Me.selOrderVolgnummerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selBestelnrLaag() As System.Nullable(Of Integer)
            Get
                Return Me.selBestelnrLaagField
            End Get
            Set
                Me.selBestelnrLaagField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selBestelnrHoog() As System.Nullable(Of Integer)
            Get
                Return Me.selBestelnrHoogField
            End Get
            Set
                Me.selBestelnrHoogField = value
            End Set
        End Property

        ''' <summary>
        ''' Each array entry becomes its own selInfoProdCode element with no wrapper. A Nothing
        ''' entry becomes a nil element, and a Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("selInfoProdCode", IsNullable:=true)>  _
        Public Property selInfoProdCode() As String()
            Get
                Return Me.selInfoProdCodeField
            End Get
            Set
                Me.selInfoProdCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' An array of nullable integers written as repeated elements. For example, an array
        ''' holding one number and then Nothing produces two selDierSoort elements, the second
        ''' marked nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("selDierSoort", IsNullable:=true)>  _
        Public Property selDierSoort() As System.Nullable(Of Integer)()
            Get
                Return Me.selDierSoortField
            End Get
            Set
                Me.selDierSoortField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selCodeMerktype() As String
            Get
                Return Me.selCodeMerktypeField
            End Get
            Set
                Me.selCodeMerktypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selCodeSoortMerk() As String
            Get
                Return Me.selCodeSoortMerkField
            End Get
            Set
                Me.selCodeSoortMerkField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property selRelatienummerHouder() As String
            Get
                Return Me.selRelatienummerHouderField
            End Get
            Set
                Me.selRelatienummerHouderField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aantalMerkenPerPortie() As System.Nullable(Of Integer)
            Get
                Return Me.aantalMerkenPerPortieField
            End Get
            Set
                Me.aantalMerkenPerPortieField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property portienr() As System.Nullable(Of Integer)
            Get
                Return Me.portienrField
            End Get
            Set
                Me.portienrField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Extends the request type, so a reply object also exposes every selection property. After
    ''' deserialization those hold whatever the service returned for them and are Nothing for any it
    ''' did not return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class verstrekkenMerkBestellingenResponseType
        Inherits verstrekkenMerkBestellingenRequestType

        ''' <summary>
        ''' Counts for the reply, described by aantallenType. Nillable, so a nil element reads back
        ''' as Nothing.
        ''' </summary>
        Private aantallenField As aantallenType

        ''' <summary>
        ''' The returned list of orders. It is Nothing when the reply had a nil or missing
        ''' bestellijst element, so check it before reading its orders.
        ''' </summary>
        Private bestellijstField As bestellijstType

        Private verwerkingsresultaatField As verwerkingsresultaatType

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aantallen() As aantallenType
            Get
                Return Me.aantallenField
            End Get
            Set
                Me.aantallenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property bestellijst() As bestellijstType
            Get
                Return Me.bestellijstField
            End Get
            Set
                Me.bestellijstField = value
            End Set
        End Property

        ''' <summary>
        ''' Not nillable, so a response built in code with this Nothing writes no
        ''' verwerkingsresultaat element.
        ''' </summary>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Processing outcome of a call. It is declared in a different schema namespace from the other
    ''' types here, so its elements are qualified differently, and changing that namespace would
    ''' stop the reply elements from matching.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/algemeen_v2_0")>  _
    Public Class verwerkingsresultaatType

        Private foutcodeField As String

        Private foutmeldingField As String

        Private soortFoutIndicatorField As String

        ''' <summary>
        ''' Both indicators are plain strings, not Boolean, so callers compare their text and must
        ''' allow for Nothing when the element is nil.
        ''' </summary>
        Private succesIndicatorField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property foutcode() As String
            Get
                Return Me.foutcodeField
            End Get
            Set
                Me.foutcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property foutmelding() As String
            Get
                Return Me.foutmeldingField
            End Get
            Set
                Me.foutmeldingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property soortFoutIndicator() As String
            Get
                Return Me.soortFoutIndicatorField
            End Get
            Set
                Me.soortFoutIndicatorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property succesIndicator() As String
            Get
                Return Me.succesIndicatorField
            End Get
            Set
                Me.succesIndicatorField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One responsibility period of a holder. Like periodeType, it keeps its dates as unparsed
    ''' strings, and every element is nillable, so each missing or nil value reads back as Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v2_0")>  _
    Public Class periodeVanVerantwoordelijkheidDataType

        Private relatienummerHouderField As String

        Private ubnField As String

        Private datumIngangField As String

        Private datumEindeField As String

        ''' <summary>
        ''' Holds a redenWijzigingType object. Because the property is nillable, a Nothing value is
        ''' written as a nil redenWijziging element rather than omitted.
        ''' </summary>
        Private redenWijzigingField As redenWijzigingType

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ubn() As String
            Get
                Return Me.ubnField
            End Get
            Set
                Me.ubnField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property redenWijziging() As redenWijzigingType
            Get
                Return Me.redenWijzigingField
            End Get
            Set
                Me.redenWijzigingField = value
            End Set
        End Property
    End Class

End Namespace
