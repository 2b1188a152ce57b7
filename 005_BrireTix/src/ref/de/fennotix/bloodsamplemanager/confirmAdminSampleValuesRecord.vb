' Carries one admin sample record inside a confirmation message, mapping each property to an
' unqualified child element in a fixed Order from 0 to 17. Integer and date values each have an
' XmlIgnore'd Specified flag. XmlSerializer checks that flag before writing the element and sets
' it when the element is read back. Each setter stores its value and then raises a change
' notification with the property's name. No setter touches a Specified flag, so a caller must set
' the value and its flag separately.
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace ref.de.fennotix.bloodsamplemanager
    <Serializable(), _
    XmlType(Namespace:="http://oracle.e1.bssv.JP58420/"), _
    CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8670"), _
    Diagnostics.DebuggerStepThroughAttribute(), _
    ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class confirmAdminSampleValuesRecord
        Inherits valueObject

        ''' <summary>
        ''' String fields have no Specified partner: a Nothing string is simply left out of the XML,
        ''' and a missing element on read leaves the field Nothing.
        ''' </summary>
        Private actionCodeField As String

        Private batchNumberField As Integer

        ''' <summary>
        ''' An Integer field defaults to 0, so this flag is the only thing that separates a real 0
        ''' from no value. With batchNumber = 0 and the flag False, no &lt;batchNumber&gt; element
        ''' is written. With the flag True, &lt;batchNumber&gt;0&lt;/batchNumber&gt; appears.
        ''' </summary>
        Private batchNumberFieldSpecified As Boolean

        Private bloodSampleActionIDField As Integer

        Private bloodSampleActionIDFieldSpecified As Boolean

        Private bloodStableGroupIDField As Integer

        Private bloodStableGroupIDFieldSpecified As Boolean

        Private calfBloodSampleBarcodeField As String

        Private calfBloodSampleSequenceNumberField As Integer

        Private calfBloodSampleSequenceNumberFieldSpecified As Boolean

        ''' <summary>
        ''' An unset Date holds Date.MinValue; the paired flag decides whether even that value
        ''' reaches the XML.
        ''' </summary>
        Private calfBloodSampleTakeDateField As Date

        Private calfBloodSampleTakeDateFieldSpecified As Boolean

        Private calfBloodSampleTakerAddressField As Integer

        Private calfBloodSampleTakerAddressFieldSpecified As Boolean

        Private calfBloodSampleTakerNameField As String

        Private calfIDField As String

        Private calfWorkIDField As String

        Private clusterNumberField As Integer

        Private clusterNumberFieldSpecified As Boolean

        ''' <summary>
        ''' Per-record message list, separate from the e1MessageList that the enclosing message
        ''' inherits from messageValueObject.
        ''' </summary>
        Private errorMessagesField() As e1Message

        Private firstAnimalIndicatorYNField As String

        Private stableAddressField As Integer

        Private stableAddressFieldSpecified As Boolean

        Private stableLocationField As String

        Private unknownAnimalIndicatorYNField As String

        Private workOrderNumberSupplierField As String

        ''' <summary>
        ''' Order numbers fix the element sequence on write and the expected sequence on read.
        ''' Inserting a member means renumbering the ones after it.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property actionCode As String
            Get
                Return Me.actionCodeField
            End Get
            Set(value As String)
                Me.actionCodeField = value
                Me.RaisePropertyChanged("actionCode")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property batchNumber As Integer
            Get
                Return Me.batchNumberField
            End Get
            Set(value As Integer)
                ' Assigning a value here leaves batchNumberSpecified unchanged. A batch number set
                ' without also setting the flag True is dropped when the object is serialized.
                Me.batchNumberField = value
                Me.RaisePropertyChanged("batchNumber")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with batchNumber
        ''' by the name pattern property name plus "Specified", so renaming either side silently
        ''' breaks the pairing.
        ''' </summary>
        <XmlIgnore()> _
        Public Property batchNumberSpecified As Boolean
            Get
                Return Me.batchNumberFieldSpecified
            End Get
            Set(value As Boolean)
                Me.batchNumberFieldSpecified = value
                Me.RaisePropertyChanged("batchNumberSpecified")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property bloodSampleActionID As Integer
            Get
                Return Me.bloodSampleActionIDField
            End Get
            Set(value As Integer)
                Me.bloodSampleActionIDField = value
                ' The notification name is a plain string, so renaming the property means updating
                ' this literal by hand.
                Me.RaisePropertyChanged("bloodSampleActionID")
            End Set
        End Property

        ''' <summary>
        ''' When an incoming element carries bloodSampleActionID, deserialization sets this True.
        ''' Reading the ID without checking the flag cannot tell a sent 0 from an absent one.
        ''' </summary>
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
        Public Property bloodStableGroupID As Integer
            Get
                Return Me.bloodStableGroupIDField
            End Get
            Set(value As Integer)
                Me.bloodStableGroupIDField = value
                Me.RaisePropertyChanged("bloodStableGroupID")
            End Set
        End Property

        ''' <summary>
        ''' Same pairing as the other Specified flags: bloodStableGroupID is written only while this
        ''' is True.
        ''' </summary>
        <XmlIgnore()> _
        Public Property bloodStableGroupIDSpecified As Boolean
            Get
                Return Me.bloodStableGroupIDFieldSpecified
            End Get
            Set(value As Boolean)
                Me.bloodStableGroupIDFieldSpecified = value
                Me.RaisePropertyChanged("bloodStableGroupIDSpecified")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property calfBloodSampleBarcode As String
            Get
                Return Me.calfBloodSampleBarcodeField
            End Get
            Set(value As String)
                Me.calfBloodSampleBarcodeField = value
                Me.RaisePropertyChanged("calfBloodSampleBarcode")
            End Set
        End Property

        ''' <summary>
        ''' Travels as an Integer element, so a non-numeric value in incoming XML makes
        ''' deserialization fail rather than be stored.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=5)> _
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

        ''' <summary>
        ''' Written as an xs:dateTime element when its flag is True. The Kind of the stored Date
        ''' affects whether a time zone offset is emitted.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property calfBloodSampleTakeDate As Date
            Get
                Return Me.calfBloodSampleTakeDateField
            End Get
            Set(value As Date)
                Me.calfBloodSampleTakeDateField = value
                Me.RaisePropertyChanged("calfBloodSampleTakeDate")
            End Set
        End Property

        ''' <summary>
        ''' A take date assigned through the property stays out of the XML until this flag is also
        ''' set.
        ''' </summary>
        <XmlIgnore()> _
        Public Property calfBloodSampleTakeDateSpecified As Boolean
            Get
                Return Me.calfBloodSampleTakeDateFieldSpecified
            End Get
            Set(value As Boolean)
                Me.calfBloodSampleTakeDateFieldSpecified = value
                Me.RaisePropertyChanged("calfBloodSampleTakeDateSpecified")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property calfBloodSampleTakerAddress As Integer
            Get
                Return Me.calfBloodSampleTakerAddressField
            End Get
            Set(value As Integer)
                Me.calfBloodSampleTakerAddressField = value
                Me.RaisePropertyChanged("calfBloodSampleTakerAddress")
            End Set
        End Property

        ''' <summary>
        ''' Controls calfBloodSampleTakerAddress the same way: with the flag False, a stored taker
        ''' address of 0 or any other number is not sent.
        ''' </summary>
        <XmlIgnore()> _
        Public Property calfBloodSampleTakerAddressSpecified As Boolean
            Get
                Return Me.calfBloodSampleTakerAddressFieldSpecified
            End Get
            Set(value As Boolean)
                Me.calfBloodSampleTakerAddressFieldSpecified = value
                Me.RaisePropertyChanged("calfBloodSampleTakerAddressSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String companion to the taker address. It has no flag, so it is sent whenever it is not
        ''' Nothing, independent of calfBloodSampleTakerAddressSpecified.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property calfBloodSampleTakerName As String
            Get
                Return Me.calfBloodSampleTakerNameField
            End Get
            Set(value As String)
                Me.calfBloodSampleTakerNameField = value
                Me.RaisePropertyChanged("calfBloodSampleTakerName")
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

        ''' <summary>
        ''' The flag pair lets a record carry clusterNumber only when it is set. A default record
        ''' sends no cluster element.
        ''' </summary>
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
        ''' XmlArray writes a wrapper &lt;errorMessages&gt; element holding one &lt;e1Messages&gt;
        ''' child per entry. A Nothing array writes no wrapper, while an array with zero entries
        ''' writes an empty wrapper.
        ''' </summary>
        <XmlArray(Form:=XmlSchemaForm.Unqualified, Order:=12), _
        XmlArrayItem("e1Messages", Form:=XmlSchemaForm.Unqualified)> _
        Public Property errorMessages As e1Message()
            Get
                Return Me.errorMessagesField
            End Get
            Set(value As e1Message())
                Me.errorMessagesField = value
                Me.RaisePropertyChanged("errorMessages")
            End Set
        End Property

        ''' <summary>
        ''' Plain string with no check on its content; whatever text is assigned is written as is.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property firstAnimalIndicatorYN As String
            Get
                Return Me.firstAnimalIndicatorYNField
            End Get
            Set(value As String)
                Me.firstAnimalIndicatorYNField = value
                Me.RaisePropertyChanged("firstAnimalIndicatorYN")
            End Set
        End Property

        ''' <summary>
        ''' Integer like the other address fields, with its own Specified flag below.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property stableAddress As Integer
            Get
                Return Me.stableAddressField
            End Get
            Set(value As Integer)
                Me.stableAddressField = value
                Me.RaisePropertyChanged("stableAddress")
            End Set
        End Property

        ''' <summary>
        ''' Until this is True, stableAddress is left out of the XML regardless of its value.
        ''' </summary>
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
        ''' Sent independently of stableAddress, so either can appear without the other.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property stableLocation As String
            Get
                Return Me.stableLocationField
            End Get
            Set(value As String)
                Me.stableLocationField = value
                Me.RaisePropertyChanged("stableLocation")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property unknownAnimalIndicatorYN As String
            Get
                Return Me.unknownAnimalIndicatorYNField
            End Get
            Set(value As String)
                Me.unknownAnimalIndicatorYNField = value
                Me.RaisePropertyChanged("unknownAnimalIndicatorYN")
            End Set
        End Property

        ''' <summary>
        ''' Last element, Order 17. A new member placed after it needs Order 18 to keep the
        ''' sequence.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=17)> _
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
