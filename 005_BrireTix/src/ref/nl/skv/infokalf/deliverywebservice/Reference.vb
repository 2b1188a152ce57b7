' Calls a SOAP delivery service over HTTP through SoapHttpClientProtocol and defines the records
' it sends and the error entries it uses. DeliveryWebservice offers Info and AddDeliveries, each
' as a blocking call and as a Begin/End pair. Every route hands a method name and an argument
' array to the base class, which builds a wrapped literal SOAP body from the attributes on the
' synchronous method, posts it to Url and returns the reply as results(0). A caller builds
' Delivery objects holding DeliveryLine items and passes them with a username and password to
' AddDeliveries. Value members reach the wire only when their ...Specified flags are True.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.skv.infokalf.deliverywebservice
    
    ''' <summary>
    ''' Holds no state of its own. Endpoint, timeout, credentials and proxy all live in properties
    ''' inherited from SoapHttpClientProtocol, so they can be set on an instance before calling.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="BasicHttpBinding_IDeliveryWebservice", [Namespace]:="http://tempuri.org/")>  _
    Public Class DeliveryWebservice
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Only Url is set here, so every other connection setting keeps the base-class default.
        ''' Callers may overwrite Url after construction to reach another endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = "https://infokalf.skv.info/service/DeliveryService/V2/DeliveryWebservice.svc"
        End Sub
        
        ''' <summary>
        ''' The first argument is the SOAPAction header value. Wrapped style puts one request
        ''' element, named after the operation, around the parameters, and the response is unwrapped
        ''' the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IDeliveryWebservice/Info", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Info() As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> String
            ' New Object(-1) {} is a zero-length array, since Info takes no parameters. The base
            ' class finds this method's SOAP metadata by the string "Info", so it must match the
            ' method name. Service faults surface as SoapException and connection failures as
            ' WebException.
            Dim results() As Object = Me.Invoke("Info", New Object(-1) {})
            ' results(0) is the unwrapped return value. If the service sends a nil element, CStr
            ' yields Nothing rather than throwing.
            Return CStr(results(0))
        End Function
        
        ''' <summary>
        ''' Returns at once without waiting for the reply. The callback runs when the call finishes,
        ''' with asyncState reachable through the IAsyncResult. The same IAsyncResult must later be
        ''' passed to EndInfo.
        ''' </summary>
        Public Function BeginInfo(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Info", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke blocks until the call completes if it has not yet done so, and rethrows any
        ''' fault or transport error raised during the call. The result is then read exactly as in
        ''' Info.
        ''' </summary>
        Public Function EndInfo(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CStr(results(0))
        End Function
        
        ''' <summary>
        ''' Each parameter is marked IsNullable, so a Nothing username, password or deliveries array
        ''' is sent as a nil element rather than omitted. The Delivery items go out in the models
        ''' namespace, while the wrapper and parameter elements stay in the request namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IDeliveryWebservice/AddDeliveries", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDeliveries(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal username As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal password As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.infoKalf.Webservice.DeliveryService.Models")> ByVal deliveries() As Delivery) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> Response
            ' The base class pairs this array with the method's parameters by position. Keep the
            ' order username, password, deliveries in step with the signature, or values land in
            ' the wrong elements.
            Dim results() As Object = Me.Invoke("AddDeliveries", New Object() {username, password, deliveries})
            ' A nil reply element becomes Nothing after CType, so callers must check for Nothing
            ' before reading the Response.
            Return CType(results(0),Response)
        End Function
        
        ''' <summary>
        ''' This method has no XML attributes of its own. BeginInvoke looks up "AddDeliveries" by
        ''' name, so the attributes on the synchronous method shape the async message too. Renaming
        ''' AddDeliveries without updating these strings breaks both paths.
        ''' </summary>
        Public Function BeginAddDeliveries(ByVal username As String, ByVal password As String, ByVal deliveries() As Delivery, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddDeliveries", New Object() {username, password, deliveries}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginAddDeliveries. It blocks until the reply
        ''' arrives and rethrows any failure from the call.
        ''' </summary>
        Public Function EndAddDeliveries(ByVal asyncResult As System.IAsyncResult) As Response
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Response)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.infoKalf.Webservice.DeliveryService.Models")>  _
    Public Class Delivery
        
        ''' <summary>
        ''' Date is a value type, so an unassigned DeliveryDate holds Date.MinValue. With
        ''' DeliveryDateSpecified True and no date set, 0001-01-01T00:00:00 is sent; with it False,
        ''' nothing is sent even when a date is set.
        ''' </summary>
        Private deliveryDateField As Date
        
        Private deliveryDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Lines travel as an array wrapper. Nothing goes out as a nil wrapper and an empty array
        ''' as a wrapper with no DeliveryLine items.
        ''' </summary>
        Private deliveryLinesField() As DeliveryLine
        
        ''' <summary>
        ''' Nullable and IsNullable together with the flag give three outcomes.
        ''' PrescriptionDateSpecified False omits the element, True with Nothing writes a nil
        ''' element, and True with a date writes that date.
        ''' </summary>
        Private prescriptionDateField As System.Nullable(Of Date)
        
        Private prescriptionDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three relation numbers are independent strings. Nothing in this class requires any
        ''' one of them or checks RelationNumberType against the one filled in.
        ''' </summary>
        Private relationNumberExternField As String
        
        Private relationNumberKeeperField As String
        
        Private relationNumberSKVField As String
        
        ''' <summary>
        ''' The enum is wrapped in Nullable so it can be sent as nil. It is still sent only while
        ''' RelationNumberTypeSpecified is True.
        ''' </summary>
        Private relationNumberTypeField As System.Nullable(Of RelationNumberType)
        
        Private relationNumberTypeFieldSpecified As Boolean
        
        Public Property DeliveryDate() As Date
            Get
                Return Me.deliveryDateField
            End Get
            Set
                Me.deliveryDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryDateSpecified() As Boolean
            Get
                Return Me.deliveryDateFieldSpecified
            End Get
            Set
                Me.deliveryDateFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property DeliveryLines() As DeliveryLine()
            Get
                Return Me.deliveryLinesField
            End Get
            Set
                Me.deliveryLinesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PrescriptionDate() As System.Nullable(Of Date)
            Get
                Return Me.prescriptionDateField
            End Get
            Set
                Me.prescriptionDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PrescriptionDateSpecified() As Boolean
            Get
                Return Me.prescriptionDateFieldSpecified
            End Get
            Set
                Me.prescriptionDateFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RelationNumberExtern() As String
            Get
                Return Me.relationNumberExternField
            End Get
            Set
                Me.relationNumberExternField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RelationNumberKeeper() As String
            Get
                Return Me.relationNumberKeeperField
            End Get
            Set
                Me.relationNumberKeeperField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RelationNumberSKV() As String
            Get
                Return Me.relationNumberSKVField
            End Get
            Set
                Me.relationNumberSKVField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RelationNumberType() As System.Nullable(Of RelationNumberType)
            Get
                Return Me.relationNumberTypeField
            End Get
            Set
                Me.relationNumberTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RelationNumberTypeSpecified() As Boolean
            Get
                Return Me.relationNumberTypeFieldSpecified
            End Get
            Set
                Me.relationNumberTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.infoKalf.Webservice.DeliveryService.Models")>  _
    Public Class DeliveryLine
        
        Private animalGroupNumberField As String
        
        Private animalNumberField As String
        
        ''' <summary>
        ''' A plain enum, so when unset it holds its zero-valued member. It is sent only while
        ''' AnimalSubTargetCodeSpecified is True.
        ''' </summary>
        Private animalSubTargetCodeField As AnimalSubTargetCode
        
        Private animalSubTargetCodeFieldSpecified As Boolean
        
        Private diagnosisCodeField As System.Nullable(Of Integer)
        
        Private diagnosisCodeFieldSpecified As Boolean
        
        Private diagnosisTypeField As System.Nullable(Of Integer)
        
        Private diagnosisTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Dose and DoseFrequency are Decimal values, so fractions such as 2.5 go out exactly as
        ''' set. Each needs its own flag set to True to be sent.
        ''' </summary>
        Private doseField As System.Nullable(Of Decimal)
        
        Private doseFieldSpecified As Boolean
        
        Private doseFrequencyField As System.Nullable(Of Decimal)
        
        Private doseFrequencyFieldSpecified As Boolean
        
        Private doseTimeUnitField As System.Nullable(Of DoseTimeUnit)
        
        Private doseTimeUnitFieldSpecified As Boolean
        
        ''' <summary>
        ''' DoseUnitOfMeasure and MedicineUnit share the Unit enum but are flagged separately.
        ''' Setting one flag does not send the other unit.
        ''' </summary>
        Private doseUnitOfMeasureField As System.Nullable(Of Unit)
        
        Private doseUnitOfMeasureFieldSpecified As Boolean
        
        Private expireDateField As System.Nullable(Of Date)
        
        Private expireDateFieldSpecified As Boolean
        
        Private medicineEANCodeField As String
        
        Private medicineNameField As String
        
        Private medicineNumberField As String
        
        ''' <summary>
        ''' A Nullable Boolean with a flag has four outcomes: omitted when MedicineOffLabelSpecified
        ''' is False, otherwise a nil element, true or false.
        ''' </summary>
        Private medicineOffLabelField As System.Nullable(Of Boolean)
        
        Private medicineOffLabelFieldSpecified As Boolean
        
        Private medicineUnitField As System.Nullable(Of Unit)
        
        Private medicineUnitFieldSpecified As Boolean
        
        Private medicineUnitNumberField As System.Nullable(Of Decimal)
        
        Private medicineUnitNumberFieldSpecified As Boolean
        
        Private numberOfAnimalsField As System.Nullable(Of Integer)
        
        Private numberOfAnimalsFieldSpecified As Boolean
        
        Private numberOfAnimalsAtLocationField As System.Nullable(Of Integer)
        
        Private numberOfAnimalsAtLocationFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike the other counts, this is a plain Decimal with no IsNullable, so it can never be
        ''' nil. NumberOfMedicineSpecified True with no assignment sends 0.
        ''' </summary>
        Private numberOfMedicineField As Decimal
        
        Private numberOfMedicineFieldSpecified As Boolean
        
        Private productionCycleField As System.Nullable(Of Integer)
        
        Private productionCycleFieldSpecified As Boolean
        
        Private treatmentPeriodField As System.Nullable(Of Integer)
        
        Private treatmentPeriodFieldSpecified As Boolean
        
        Private waitingPeriodMeatField As System.Nullable(Of Integer)
        
        Private waitingPeriodMeatFieldSpecified As Boolean
        
        Private batchNumberField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AnimalGroupNumber() As String
            Get
                Return Me.animalGroupNumberField
            End Get
            Set
                Me.animalGroupNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AnimalNumber() As String
            Get
                Return Me.animalNumberField
            End Get
            Set
                Me.animalNumberField = value
            End Set
        End Property
        
        Public Property AnimalSubTargetCode() As AnimalSubTargetCode
            Get
                Return Me.animalSubTargetCodeField
            End Get
            Set
                Me.animalSubTargetCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AnimalSubTargetCodeSpecified() As Boolean
            Get
                Return Me.animalSubTargetCodeFieldSpecified
            End Get
            Set
                Me.animalSubTargetCodeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DiagnosisCode() As System.Nullable(Of Integer)
            Get
                Return Me.diagnosisCodeField
            End Get
            Set
                Me.diagnosisCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DiagnosisCodeSpecified() As Boolean
            Get
                Return Me.diagnosisCodeFieldSpecified
            End Get
            Set
                Me.diagnosisCodeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DiagnosisType() As System.Nullable(Of Integer)
            Get
                Return Me.diagnosisTypeField
            End Get
            Set
                Me.diagnosisTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DiagnosisTypeSpecified() As Boolean
            Get
                Return Me.diagnosisTypeFieldSpecified
            End Get
            Set
                Me.diagnosisTypeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Dose() As System.Nullable(Of Decimal)
            Get
                Return Me.doseField
            End Get
            Set
                Me.doseField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DoseSpecified() As Boolean
            Get
                Return Me.doseFieldSpecified
            End Get
            Set
                Me.doseFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DoseFrequency() As System.Nullable(Of Decimal)
            Get
                Return Me.doseFrequencyField
            End Get
            Set
                Me.doseFrequencyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DoseFrequencySpecified() As Boolean
            Get
                Return Me.doseFrequencyFieldSpecified
            End Get
            Set
                Me.doseFrequencyFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DoseTimeUnit() As System.Nullable(Of DoseTimeUnit)
            Get
                Return Me.doseTimeUnitField
            End Get
            Set
                Me.doseTimeUnitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DoseTimeUnitSpecified() As Boolean
            Get
                Return Me.doseTimeUnitFieldSpecified
            End Get
            Set
                Me.doseTimeUnitFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DoseUnitOfMeasure() As System.Nullable(Of Unit)
            Get
                Return Me.doseUnitOfMeasureField
            End Get
            Set
                Me.doseUnitOfMeasureField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DoseUnitOfMeasureSpecified() As Boolean
            Get
                Return Me.doseUnitOfMeasureFieldSpecified
            End Get
            Set
                Me.doseUnitOfMeasureFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ExpireDate() As System.Nullable(Of Date)
            Get
                Return Me.expireDateField
            End Get
            Set
                Me.expireDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExpireDateSpecified() As Boolean
            Get
                Return Me.expireDateFieldSpecified
            End Get
            Set
                Me.expireDateFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MedicineEANCode() As String
            Get
                Return Me.medicineEANCodeField
            End Get
            Set
                Me.medicineEANCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MedicineName() As String
            Get
                Return Me.medicineNameField
            End Get
            Set
                Me.medicineNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MedicineNumber() As String
            Get
                Return Me.medicineNumberField
            End Get
            Set
                Me.medicineNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MedicineOffLabel() As System.Nullable(Of Boolean)
            Get
                Return Me.medicineOffLabelField
            End Get
            Set
                Me.medicineOffLabelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MedicineOffLabelSpecified() As Boolean
            Get
                Return Me.medicineOffLabelFieldSpecified
            End Get
            Set
                Me.medicineOffLabelFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MedicineUnit() As System.Nullable(Of Unit)
            Get
                Return Me.medicineUnitField
            End Get
            Set
                Me.medicineUnitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MedicineUnitSpecified() As Boolean
            Get
                Return Me.medicineUnitFieldSpecified
            End Get
            Set
                Me.medicineUnitFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MedicineUnitNumber() As System.Nullable(Of Decimal)
            Get
                Return Me.medicineUnitNumberField
            End Get
            Set
                Me.medicineUnitNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MedicineUnitNumberSpecified() As Boolean
            Get
                Return Me.medicineUnitNumberFieldSpecified
            End Get
            Set
                Me.medicineUnitNumberFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property NumberOfAnimals() As System.Nullable(Of Integer)
            Get
                Return Me.numberOfAnimalsField
            End Get
            Set
                Me.numberOfAnimalsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NumberOfAnimalsSpecified() As Boolean
            Get
                Return Me.numberOfAnimalsFieldSpecified
            End Get
            Set
                Me.numberOfAnimalsFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property NumberOfAnimalsAtLocation() As System.Nullable(Of Integer)
            Get
                Return Me.numberOfAnimalsAtLocationField
            End Get
            Set
                Me.numberOfAnimalsAtLocationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NumberOfAnimalsAtLocationSpecified() As Boolean
            Get
                Return Me.numberOfAnimalsAtLocationFieldSpecified
            End Get
            Set
                Me.numberOfAnimalsAtLocationFieldSpecified = value
            End Set
        End Property
        
        Public Property NumberOfMedicine() As Decimal
            Get
                Return Me.numberOfMedicineField
            End Get
            Set
                Me.numberOfMedicineField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NumberOfMedicineSpecified() As Boolean
            Get
                Return Me.numberOfMedicineFieldSpecified
            End Get
            Set
                Me.numberOfMedicineFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ProductionCycle() As System.Nullable(Of Integer)
            Get
                Return Me.productionCycleField
            End Get
            Set
                Me.productionCycleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ProductionCycleSpecified() As Boolean
            Get
                Return Me.productionCycleFieldSpecified
            End Get
            Set
                Me.productionCycleFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TreatmentPeriod() As System.Nullable(Of Integer)
            Get
                Return Me.treatmentPeriodField
            End Get
            Set
                Me.treatmentPeriodField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TreatmentPeriodSpecified() As Boolean
            Get
                Return Me.treatmentPeriodFieldSpecified
            End Get
            Set
                Me.treatmentPeriodFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WaitingPeriodMeat() As System.Nullable(Of Integer)
            Get
                Return Me.waitingPeriodMeatField
            End Get
            Set
                Me.waitingPeriodMeatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property WaitingPeriodMeatSpecified() As Boolean
            Get
                Return Me.waitingPeriodMeatFieldSpecified
            End Get
            Set
                Me.waitingPeriodMeatFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The lower-case property name is the element name written, because XmlSerializer uses the
        ''' member name when no ElementName is given. Renaming it to BatchNumber would change the
        ''' element the service receives. It comes last because lower-case names sort after
        ''' upper-case ones in ordinal order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property batchNumber() As String
            Get
                Return Me.batchNumberField
            End Get
            Set
                Me.batchNumberField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.infoKalf.Webservice.DeliveryService.Models")>  _
    Public Class ErrorItem
        
        ''' <summary>
        ''' An enum value that cannot be Nothing. When read from XML without a code element it keeps
        ''' its zero-valued member.
        ''' </summary>
        Private errorCodeField As ErrorCode
        
        ''' <summary>
        ''' Set to True by the serializer only when the code element was present. Check this before
        ''' trusting ErrorCode, since False means the default value is showing.
        ''' </summary>
        Private errorCodeFieldSpecified As Boolean
        
        Private errorTextField As String
        
        ''' <summary>
        ''' ItemData is kept as a raw string and not parsed here. A nil element reads back as
        ''' Nothing and an empty one as "".
        ''' </summary>
        Private itemDataField As String
        
        Public Property ErrorCode() As ErrorCode
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ErrorCodeSpecified() As Boolean
            Get
                Return Me.errorCodeFieldSpecified
            End Get
            Set
                Me.errorCodeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ErrorText() As String
            Get
                Return Me.errorTextField
            End Get
            Set
                Me.errorTextField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ItemData() As String
            Get
                Return Me.itemDataField
            End Get
            Set
                Me.itemDataField = value
            End Set
        End Property
    End Class
End Namespace
