Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace ref.de.fennotix.bloodsamplemanager
    <Serializable(), _
    XmlType(Namespace:="http://oracle.e1.bssv.JP58420/"), _
    CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8670"), _
    Diagnostics.DebuggerStepThroughAttribute(), _
    ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class confirmSampleTestresultsRecord
        Inherits valueObject

        ''' <summary>
        ''' This is one laboratory test result line. Its Integer and Date members carry ...Specified
        ''' flags, and its String members do not.
        ''' </summary>
        Private actionCodeField As String

        ''' <summary>
        ''' The Integer fields start at 0 and their flags start at False. A new record therefore
        ''' writes none of its Integer or Date elements until each flag is set True.
        ''' </summary>
        Private batchNumberField As Integer

        ''' <summary>
        ''' XmlSerializer writes batchNumber only while this flag is True. Reading sets the flag
        ''' True only when the element arrived, so a batchNumber of 0 with the flag False means the
        ''' value was absent.
        ''' </summary>
        Private batchNumberFieldSpecified As Boolean

        ''' <summary>
        ''' bloodSampleActionID pairs with the flag field below it in the same way as batchNumber.
        ''' The shared name stem is the only thing that links the two.
        ''' </summary>
        Private bloodSampleActionIDField As Integer

        Private bloodSampleActionIDFieldSpecified As Boolean

        ''' <summary>
        ''' The barcode is a plain String. Whether its element is written depends only on the
        ''' reference being Nothing, not on any flag.
        ''' </summary>
        Private calfBloodSampleBarcodeField As String

        ''' <summary>
        ''' A sequence number of 0 cannot be told apart from one that was never sent unless the flag
        ''' below is read as well.
        ''' </summary>
        Private calfBloodSampleSequenceNumberField As Integer

        Private calfBloodSampleSequenceNumberFieldSpecified As Boolean

        ''' <summary>
        ''' calfBloodSampleTestresultID is a String, so it has no flag, and Nothing leaves its
        ''' element out.
        ''' </summary>
        Private calfBloodSampleTestresultIDField As String

        ''' <summary>
        ''' An unset test date holds 01/01/0001. It is sent only with
        ''' calfBloodSampleTestresultTestDateSpecified True, and then as xs:dateTime, time part
        ''' included.
        ''' </summary>
        Private calfBloodSampleTestresultTestDateField As Date

        ''' <summary>
        ''' This flag gates the date element. Setting it True without assigning a date sends the
        ''' 01/01/0001 default held in the field above.
        ''' </summary>
        Private calfBloodSampleTestresultTestDateFieldSpecified As Boolean

        ''' <summary>
        ''' The result type is free text, and the class places no restriction on which values it may
        ''' hold.
        ''' </summary>
        Private calfBloodSampleTestresultTypeField As String

        ''' <summary>
        ''' The result value travels as text, so nothing here checks it as a number. Any parsing
        ''' falls to the code reading it.
        ''' </summary>
        Private calfBloodSampleTestresultValueField As String

        Private calfIDField As String

        Private calfWorkIDField As String

        ''' <summary>
        ''' clusterNumber has its own flag, like batchNumber. If the flag is never set, the cluster
        ''' is dropped from the output even when the number is non-zero.
        ''' </summary>
        Private clusterNumberField As Integer

        Private clusterNumberFieldSpecified As Boolean

        Private companyField As String

        ''' <summary>
        ''' The array field starts as Nothing and stays that way until the setter or the
        ''' deserializer assigns it.
        ''' </summary>
        Private errorMessagesField() As e1Message

        Private laboratoryDocOrderNumberField As String

        Private originalRequestIDField As String

        Private requestorNameField As String

        ''' <summary>
        ''' requestorNumber is Integer and needs its flag, while requestorName beside it is a String
        ''' and does not.
        ''' </summary>
        Private requestorNumberField As Integer

        Private requestorNumberFieldSpecified As Boolean

        Private stableAddressField As Integer

        ''' <summary>
        ''' For example, stableAddress set to 12 with the flag left False produces no stableAddress
        ''' element at all.
        ''' </summary>
        Private stableAddressFieldSpecified As Boolean

        Private workOrderNumberSupplierField As String

        ''' <summary>
        ''' Every serialized member needs an Order once one has it, or XmlSerializer refuses the
        ''' type. Because company sits at 12 here, errorMessages is at 13. The numbers therefore do
        ''' not match confirmAdminSampleValuesRecord and cannot be copied across.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property actionCode As String
            Get
                ' Getters return the backing field directly and substitute no default. An unset
                ' String reads as Nothing and an unset Integer as 0.
                Return Me.actionCodeField
            End Get
            Set(value As String)
                ' The field is written before RaisePropertyChanged, so a listener that reads
                ' actionCode inside its handler already sees the new value. Swapping the two lines
                ' would hand listeners the old value.
                Me.actionCodeField = value
                ' The string passed to RaisePropertyChanged repeats the property name. A rename
                ' has to change both.
                Me.RaisePropertyChanged("actionCode")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property batchNumber As Integer
            Get
                Return Me.batchNumberField
            End Get
            Set(value As Integer)
                ' Assigning batchNumber leaves batchNumberSpecified untouched. Set both, or the
                ' value stays off the wire.
                Me.batchNumberField = value
                ' The setter does not compare the old and new values. Assigning the same
                ' batchNumber again still raises a change notification through the inherited
                ' RaisePropertyChanged.
                Me.RaisePropertyChanged("batchNumber")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer still pairs it with batchNumber
        ''' by name, so both names must change together.
        ''' </summary>
        <XmlIgnore()> _
        Public Property batchNumberSpecified As Boolean
            Get
                Return Me.batchNumberFieldSpecified
            End Get
            Set(value As Boolean)
                Me.batchNumberFieldSpecified = value
                ' Setting a value and its flag raises two notifications, one per property name, in
                ' whatever order the caller assigns them.
                Me.RaisePropertyChanged("batchNumberSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order fixes the element's position in the XML. bloodSampleActionID is written after
        ''' batchNumber and before calfBloodSampleBarcode, wherever the property sits in the class.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property bloodSampleActionID As Integer
            Get
                Return Me.bloodSampleActionIDField
            End Get
            Set(value As Integer)
                ' No range check is made here, so zero or negative action IDs are stored and then
                ' serialized as given once the flag is set.
                Me.bloodSampleActionIDField = value
                Me.RaisePropertyChanged("bloodSampleActionID")
            End Set
        End Property

        <XmlIgnore()> _
        Public Property bloodSampleActionIDSpecified As Boolean
            Get
                Return Me.bloodSampleActionIDFieldSpecified
            End Get
            Set(value As Boolean)
                Me.bloodSampleActionIDFieldSpecified = value
                Me.RaisePropertyChanged("bloodSampleActionIDSpecified")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property calfBloodSampleBarcode As String
            Get
                Return Me.calfBloodSampleBarcodeField
            End Get
            Set(value As String)
                Me.calfBloodSampleBarcodeField = value
                Me.RaisePropertyChanged("calfBloodSampleBarcode")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property calfBloodSampleSequenceNumber As Integer
            Get
                Return Me.calfBloodSampleSequenceNumberField
            End Get
            Set(value As Integer)
                Me.calfBloodSampleSequenceNumberField = value
                Me.RaisePropertyChanged("calfBloodSampleSequenceNumber")
            End Set
        End Property

        <XmlIgnore()> _
        Public Property calfBloodSampleSequenceNumberSpecified As Boolean
            Get
                Return Me.calfBloodSampleSequenceNumberFieldSpecified
            End Get
            Set(value As Boolean)
                Me.calfBloodSampleSequenceNumberFieldSpecified = value
                Me.RaisePropertyChanged("calfBloodSampleSequenceNumberSpecified")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property calfBloodSampleTestresultID As String
            Get
                Return Me.calfBloodSampleTestresultIDField
            End Get
            Set(value As String)
                Me.calfBloodSampleTestresultIDField = value
                Me.RaisePropertyChanged("calfBloodSampleTestresultID")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property calfBloodSampleTestresultTestDate As Date
            Get
                Return Me.calfBloodSampleTestresultTestDateField
            End Get
            Set(value As Date)
                ' The assigned Date keeps its Kind. XmlSerializer writes a Utc value with a Z, a
                ' Local value with its offset, and an Unspecified value with no zone.
                Me.calfBloodSampleTestresultTestDateField = value
                Me.RaisePropertyChanged("calfBloodSampleTestresultTestDate")
            End Set
        End Property

        <XmlIgnore()> _
        Public Property calfBloodSampleTestresultTestDateSpecified As Boolean
            Get
                Return Me.calfBloodSampleTestresultTestDateFieldSpecified
            End Get
            Set(value As Boolean)
                ' Setting this flag back to False after a date was assigned hides the date on the
                ' wire but leaves it in the field.
                Me.calfBloodSampleTestresultTestDateFieldSpecified = value
                Me.RaisePropertyChanged("calfBloodSampleTestresultTestDateSpecified")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property calfBloodSampleTestresultType As String
            Get
                Return Me.calfBloodSampleTestresultTypeField
            End Get
            Set(value As String)
                Me.calfBloodSampleTestresultTypeField = value
                Me.RaisePropertyChanged("calfBloodSampleTestresultType")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property calfBloodSampleTestresultValue As String
            Get
                Return Me.calfBloodSampleTestresultValueField
            End Get
            Set(value As String)
                ' The value is stored exactly as passed, including spaces or a particular decimal
                ' separator, because no parsing happens here.
                Me.calfBloodSampleTestresultValueField = value
                Me.RaisePropertyChanged("calfBloodSampleTestresultValue")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property calfID As String
            Get
                Return Me.calfIDField
            End Get
            Set(value As String)
                Me.calfIDField = value
                Me.RaisePropertyChanged("calfID")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property calfWorkID As String
            Get
                Return Me.calfWorkIDField
            End Get
            Set(value As String)
                Me.calfWorkIDField = value
                Me.RaisePropertyChanged("calfWorkID")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property clusterNumber As Integer
            Get
                Return Me.clusterNumberField
            End Get
            Set(value As Integer)
                Me.clusterNumberField = value
                Me.RaisePropertyChanged("clusterNumber")
            End Set
        End Property

        <XmlIgnore()> _
        Public Property clusterNumberSpecified As Boolean
            Get
                Return Me.clusterNumberFieldSpecified
            End Get
            Set(value As Boolean)
                Me.clusterNumberFieldSpecified = value
                Me.RaisePropertyChanged("clusterNumberSpecified")
            End Set
        End Property

        ''' <summary>
        ''' company is a plain String at Order 12. Inserting a new element before it would shift
        ''' errorMessages and every later Order number.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property company As String
            Get
                Return Me.companyField
            End Get
            Set(value As String)
                Me.companyField = value
                Me.RaisePropertyChanged("company")
            End Set
        End Property

        ''' <summary>
        ''' This array is wrapped: an errorMessages element holds one e1Messages element per entry.
        ''' Nothing omits the wrapper, and an empty array writes it empty.
        ''' </summary>
        <XmlArray(Form:=XmlSchemaForm.Unqualified, Order:=13), _
        XmlArrayItem("e1Messages", Form:=XmlSchemaForm.Unqualified)> _
        Public Property errorMessages As e1Message()
            Get
                ' The getter hands out the stored array instance itself, so a caller who changes
                ' its entries changes the record directly.
                Return Me.errorMessagesField
            End Get
            Set(value As e1Message())
                ' Only the array reference is stored. Replacing an entry inside the array
                ' afterwards changes the record without raising PropertyChanged, because only this
                ' setter notifies.
                Me.errorMessagesField = value
                Me.RaisePropertyChanged("errorMessages")
            End Set
        End Property

        ''' <summary>
        ''' laboratoryDocOrderNumber follows errorMessages at Order 14. The wrapped error list
        ''' therefore sits among the record's elements rather than at their end.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property laboratoryDocOrderNumber As String
            Get
                Return Me.laboratoryDocOrderNumberField
            End Get
            Set(value As String)
                Me.laboratoryDocOrderNumberField = value
                Me.RaisePropertyChanged("laboratoryDocOrderNumber")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property originalRequestID As String
            Get
                Return Me.originalRequestIDField
            End Get
            Set(value As String)
                Me.originalRequestIDField = value
                Me.RaisePropertyChanged("originalRequestID")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property requestorName As String
            Get
                Return Me.requestorNameField
            End Get
            Set(value As String)
                Me.requestorNameField = value
                Me.RaisePropertyChanged("requestorName")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property requestorNumber As Integer
            Get
                ' Reading a requestorNumber of 0 says nothing about presence. Only
                ' requestorNumberSpecified tells a received 0 from a missing element.
                Return Me.requestorNumberField
            End Get
            Set(value As Integer)
                Me.requestorNumberField = value
                Me.RaisePropertyChanged("requestorNumber")
            End Set
        End Property

        <XmlIgnore()> _
        Public Property requestorNumberSpecified As Boolean
            Get
                Return Me.requestorNumberFieldSpecified
            End Get
            Set(value As Boolean)
                Me.requestorNumberFieldSpecified = value
                Me.RaisePropertyChanged("requestorNumberSpecified")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property stableAddress As Integer
            Get
                Return Me.stableAddressField
            End Get
            Set(value As Integer)
                Me.stableAddressField = value
                Me.RaisePropertyChanged("stableAddress")
            End Set
        End Property

        <XmlIgnore()> _
        Public Property stableAddressSpecified As Boolean
            Get
                Return Me.stableAddressFieldSpecified
            End Get
            Set(value As Boolean)
                Me.stableAddressFieldSpecified = value
                Me.RaisePropertyChanged("stableAddressSpecified")
            End Set
        End Property

        ''' <summary>
        ''' workOrderNumberSupplier holds the highest Order, 19. A member added after it takes 20,
        ''' and a member added anywhere earlier forces every later number up by one.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property workOrderNumberSupplier As String
            Get
                Return Me.workOrderNumberSupplierField
            End Get
            Set(value As String)
                Me.workOrderNumberSupplierField = value
                Me.RaisePropertyChanged("workOrderNumberSupplier")
            End Set
        End Property
    End Class
End Namespace
