' Data classes for an XML message that submits administrative sample values, plus a fault type and
' a message type sent alongside it. processAdminSampleValues holds an array of
' bloodAdviseGroupInformationData; each of those holds an array of locationInformationData, and
' each of those holds an array of adminSampleValuesData. XmlSerializer builds this tree on read
' and walks it on write, in the element order fixed by each Order attribute. Every setter stores
' its value and then raises PropertyChanged through RaisePropertyChanged, inherited from
' valueObject or declared locally in BusinessServiceException and e1Message.
' BusinessServiceException does not map its content to typed fields; it keeps the raw XML nodes
' through its own IXmlSerializable code.
Option Strict On
Option Explicit On


Namespace ref.de.fennotix.bloodsamplemanager
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("ExportSchema"),  _
     System.Xml.Serialization.XmlRootAttribute([IsNullable]:=false)>  _
    Partial Public Class BusinessServiceException
        Inherits Object
        Implements System.Xml.Serialization.IXmlSerializable, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds whatever nodes ReadXml captured, without interpreting them. Nothing until ReadXml
        ''' runs or Nodes is assigned.
        ''' </summary>
        Private nodesField() As System.Xml.XmlNode
        
        Public Property Nodes() As System.Xml.XmlNode()
            Get
                Return Me.nodesField
            End Get
            Set
                ' This is the only setter in the file that checks before raising. Assigning the
                ' same array instance raises no event. A different array with identical contents
                ' is still stored and still raises PropertyChanged.
                If (Object.ReferenceEquals(Me.nodesField, value) <> true) Then
                    Me.nodesField = value
                    Me.RaisePropertyChanged("Nodes")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners registered here are called by RaisePropertyChanged, which this class declares
        ''' itself because it does not derive from valueObject.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all instances. ExportSchema hands it to the schema set so this type is
        ''' exported under this fixed qualified name.
        ''' </summary>
        Private Shared typeName As System.Xml.XmlQualifiedName = New System.Xml.XmlQualifiedName("BusinessServiceException", "http://oracle.e1.bssv.JP58420/")
        
        Public Sub ReadXml(ByVal reader As System.Xml.XmlReader) Implements System.Xml.Serialization.IXmlSerializable.ReadXml
            ' Stores the result directly in the field, bypassing the Nodes setter, so
            ' deserialization never raises PropertyChanged.
            Me.nodesField = System.Runtime.Serialization.XmlSerializableServices.ReadNodes(reader)
        End Sub
        
        Public Sub WriteXml(ByVal writer As System.Xml.XmlWriter) Implements System.Xml.Serialization.IXmlSerializable.WriteXml
            ' Writes through the Nodes property the same nodes ReadXml collected, so a read
            ' followed by a write passes the fault content through without knowing its structure.
            System.Runtime.Serialization.XmlSerializableServices.WriteNodes(writer, Me.Nodes)
        End Sub
        
        Public Function GetSchema() As System.Xml.Schema.XmlSchema Implements System.Xml.Serialization.IXmlSerializable.GetSchema
            ' Returning Nothing is allowed here because the XmlSchemaProvider attribute on the
            ' class names ExportSchema, and the serializer calls that method for the schema
            ' instead of GetSchema.
            Return Nothing
        End Function
        
        Public Shared Function ExportSchema(ByVal schemas As System.Xml.Schema.XmlSchemaSet) As System.Xml.XmlQualifiedName
            ' Registers a default schema for typeName in the caller's set, and then returns that
            ' name so schema export binds this type to it.
            Call System.Runtime.Serialization.XmlSerializableServices.AddDefaultSchema(schemas, typeName)
            Return typeName
        End Function
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden backing field that VB generates for the
            ' PropertyChanged event. Copying it into a local means that a handler removed after
            ' the Nothing check cannot leave the call below invoking a null delegate.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8670"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oracle.e1.bssv.JP58420/")>  _
    Partial Public Class processAdminSampleValues
        Inherits valueObject
        
        ''' <summary>
        ''' Each element of this array is serialized as a separate, unwrapped sibling element named
        ''' bloodAdviseGroupInformation. IsNullable:=true on the property means a Nothing entry in
        ''' the array is written as an element marked xsi:nil, not dropped.
        ''' </summary>
        Private bloodAdviseGroupInformationField() As bloodAdviseGroupInformationData
        
        ''' <summary>
        ''' Integer cannot be Nothing, so its presence in the XML is tracked by the Specified flag
        ''' that follows.
        ''' </summary>
        Private bloodSampleActionIDField As Integer
        
        ''' <summary>
        ''' XmlSerializer reads this flag by naming convention. For example, with
        ''' bloodSampleActionID = 5 and the flag False, no element is written at all. Setting the
        ''' flag True emits the element. On read, the serializer sets the flag True only when the
        ''' element was present.
        ''' </summary>
        Private bloodSampleActionIDFieldSpecified As Boolean
        
        ''' <summary>
        ''' Serialized as an XML dateTime. Like the integer fields, it is written only when its
        ''' Specified flag is True, so a default Date value is not sent on its own.
        ''' </summary>
        Private calfBloodSampleTakeDateField As Date
        
        Private calfBloodSampleTakeDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings need no Specified flag: a Nothing value simply omits the element, while an empty
        ''' string still writes an empty element.
        ''' </summary>
        Private calfBloodSampleTakeNameField As String
        
        Private calfBloodSampleTakerAddressField As Integer
        
        Private calfBloodSampleTakerAddressFieldSpecified As Boolean
        
        Private stableAddressField As Integer
        
        Private stableAddressFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested object reference. When Nothing, the element is left out, because this member is
        ''' not marked nullable.
        ''' </summary>
        Private transactionInformationField As transactionInformation
        
        Private workOrderNumberSupplierField As String
        
        ''' <summary>
        ''' Once any member of a type uses Order, XmlSerializer requires Order on every serialized
        ''' member of that type. A new property added here therefore needs its own Order value, or
        ''' serialization fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("bloodAdviseGroupInformation", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property bloodAdviseGroupInformation() As bloodAdviseGroupInformationData()
            Get
                Return Me.bloodAdviseGroupInformationField
            End Get
            Set
                ' Stores and notifies even when the new value equals the old one, so listeners may
                ' receive repeated notifications.
                Me.bloodAdviseGroupInformationField = value
                Me.RaisePropertyChanged("bloodAdviseGroupInformation")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 writes this element right after all the bloodAdviseGroupInformation elements.
        ''' The receiver sees that sequence, so reordering these numbers changes the message layout.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property bloodSampleActionID() As Integer
            Get
                Return Me.bloodSampleActionIDField
            End Get
            Set
                Me.bloodSampleActionIDField = value
                Me.RaisePropertyChanged("bloodSampleActionID")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. It only controls whether
        ''' bloodSampleActionID is emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property bloodSampleActionIDSpecified() As Boolean
            Get
                Return Me.bloodSampleActionIDFieldSpecified
            End Get
            Set
                Me.bloodSampleActionIDFieldSpecified = value
                Me.RaisePropertyChanged("bloodSampleActionIDSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting only this value leaves calfBloodSampleTakeDateSpecified False, so the date is
        ''' silently omitted from the output until the flag is also set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property calfBloodSampleTakeDate() As Date
            Get
                Return Me.calfBloodSampleTakeDateField
            End Get
            Set
                Me.calfBloodSampleTakeDateField = value
                Me.RaisePropertyChanged("calfBloodSampleTakeDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property calfBloodSampleTakeDateSpecified() As Boolean
            Get
                Return Me.calfBloodSampleTakeDateFieldSpecified
            End Get
            Set
                Me.calfBloodSampleTakeDateFieldSpecified = value
                Me.RaisePropertyChanged("calfBloodSampleTakeDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Element order 3 sits between the take date and the taker address. The serializer keeps
        ''' this sequence regardless of the order in which the properties are assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property calfBloodSampleTakeName() As String
            Get
                Return Me.calfBloodSampleTakeNameField
            End Get
            Set
                Me.calfBloodSampleTakeNameField = value
                Me.RaisePropertyChanged("calfBloodSampleTakeName")
            End Set
        End Property
        
        ''' <summary>
        ''' An integer field paired with calfBloodSampleTakerAddressSpecified. The value 0 is only
        ''' sent when the flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property calfBloodSampleTakerAddress() As Integer
            Get
                Return Me.calfBloodSampleTakerAddressField
            End Get
            Set
                Me.calfBloodSampleTakerAddressField = value
                Me.RaisePropertyChanged("calfBloodSampleTakerAddress")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property calfBloodSampleTakerAddressSpecified() As Boolean
            Get
                Return Me.calfBloodSampleTakerAddressFieldSpecified
            End Get
            Set
                Me.calfBloodSampleTakerAddressFieldSpecified = value
                Me.RaisePropertyChanged("calfBloodSampleTakerAddressSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the other integer fields: stableAddressSpecified must be True for the
        ''' element to be written, and reading it back sets that flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property stableAddress() As Integer
            Get
                Return Me.stableAddressField
            End Get
            Set
                Me.stableAddressField = value
                Me.RaisePropertyChanged("stableAddress")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property stableAddressSpecified() As Boolean
            Get
                Return Me.stableAddressFieldSpecified
            End Get
            Set
                Me.stableAddressFieldSpecified = value
                Me.RaisePropertyChanged("stableAddressSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its type, which VB allows. Inside this class, the bare
        ''' name transactionInformation refers to the property, while the As clause refers to the
        ''' type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property transactionInformation() As transactionInformation
            Get
                Return Me.transactionInformationField
            End Get
            Set
                Me.transactionInformationField = value
                Me.RaisePropertyChanged("transactionInformation")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element in the sequence. Being a string, it is omitted when Nothing and needs
        ''' no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property workOrderNumberSupplier() As String
            Get
                Return Me.workOrderNumberSupplierField
            End Get
            Set
                Me.workOrderNumberSupplierField = value
                Me.RaisePropertyChanged("workOrderNumberSupplier")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8670"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oracle.e1.bssv.JP58420/")>  _
    Partial Public Class bloodAdviseGroupInformationData
        Inherits valueObject
        
        ''' <summary>
        ''' Middle level of the tree: one item of
        ''' processAdminSampleValues.bloodAdviseGroupInformation, carrying its own nested
        ''' locationInformation array.
        ''' </summary>
        Private batchCompleteField As String
        
        Private batchNumberField As Integer
        
        ''' <summary>
        ''' Controls whether batchNumber is written. The serializer sets it True on read when the
        ''' element is present.
        ''' </summary>
        Private batchNumberFieldSpecified As Boolean
        
        Private bloodStableGroupIDField As Integer
        
        ''' <summary>
        ''' Controls emission of bloodStableGroupID, in the same way as the other Specified flags.
        ''' </summary>
        Private bloodStableGroupIDFieldSpecified As Boolean
        
        Private clusterNumberField As Integer
        
        ''' <summary>
        ''' Controls emission of clusterNumber. With the flag False, a nonzero clusterNumber is
        ''' still not written.
        ''' </summary>
        Private clusterNumberFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the next level down. Each entry serializes as an unwrapped locationInformation
        ''' element.
        ''' </summary>
        Private locationInformationField() As locationInformationData
        
        Private referenceBatchNumberField As String
        
        ''' <summary>
        ''' Held as free text. This class does no parsing or checking of its content.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property batchComplete() As String
            Get
                Return Me.batchCompleteField
            End Get
            Set
                Me.batchCompleteField = value
                Me.RaisePropertyChanged("batchComplete")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with batchNumberSpecified. Only the flag decides whether the value appears in the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property batchNumber() As Integer
            Get
                Return Me.batchNumberField
            End Get
            Set
                Me.batchNumberField = value
                Me.RaisePropertyChanged("batchNumber")
            End Set
        End Property
        
        ''' <summary>
        ''' Excluded from the XML; it exists only so the serializer can read and write the presence
        ''' of batchNumber.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property batchNumberSpecified() As Boolean
            Get
                Return Me.batchNumberFieldSpecified
            End Get
            Set
                Me.batchNumberFieldSpecified = value
                Me.RaisePropertyChanged("batchNumberSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with bloodStableGroupIDSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property bloodStableGroupID() As Integer
            Get
                Return Me.bloodStableGroupIDField
            End Get
            Set
                Me.bloodStableGroupIDField = value
                Me.RaisePropertyChanged("bloodStableGroupID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property bloodStableGroupIDSpecified() As Boolean
            Get
                Return Me.bloodStableGroupIDFieldSpecified
            End Get
            Set
                Me.bloodStableGroupIDFieldSpecified = value
                Me.RaisePropertyChanged("bloodStableGroupIDSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with clusterNumberSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property clusterNumber() As Integer
            Get
                Return Me.clusterNumberField
            End Get
            Set
                Me.clusterNumberField = value
                Me.RaisePropertyChanged("clusterNumber")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property clusterNumberSpecified() As Boolean
            Get
                Return Me.clusterNumberFieldSpecified
            End Get
            Set
                Me.clusterNumberFieldSpecified = value
                Me.RaisePropertyChanged("clusterNumberSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Element order 4 places all locationInformation elements after clusterNumber and before
        ''' referenceBatchNumber. Nothing entries are written as nil elements because IsNullable is
        ''' true.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("locationInformation", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=4)>  _
        Public Property locationInformation() As locationInformationData()
            Get
                Return Me.locationInformationField
            End Get
            Set
                Me.locationInformationField = value
                Me.RaisePropertyChanged("locationInformation")
            End Set
        End Property
        
        ''' <summary>
        ''' A string, so it is written whenever it is not Nothing, independent of any flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property referenceBatchNumber() As String
            Get
                Return Me.referenceBatchNumberField
            End Get
            Set
                Me.referenceBatchNumberField = value
                Me.RaisePropertyChanged("referenceBatchNumber")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8670"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oracle.e1.bssv.JP58420/")>  _
    Partial Public Class locationInformationData
        Inherits valueObject
        
        ''' <summary>
        ''' Third level of the tree: each entry serializes as an adminSampleValues element, and a
        ''' Nothing entry becomes a nil element.
        ''' </summary>
        Private adminSampleValuesField() As adminSampleValuesData
        
        Private stableLocationField As String
        
        ''' <summary>
        ''' Because Order:=0 is set here, all adminSampleValues elements come before stableLocation
        ''' in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("adminSampleValues", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property adminSampleValues() As adminSampleValuesData()
            Get
                Return Me.adminSampleValuesField
            End Get
            Set
                Me.adminSampleValuesField = value
                Me.RaisePropertyChanged("adminSampleValues")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property stableLocation() As String
            Get
                Return Me.stableLocationField
            End Get
            Set
                Me.stableLocationField = value
                Me.RaisePropertyChanged("stableLocation")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8670"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oracle.e1.bssv.JP58420/")>  _
    Partial Public Class adminSampleValuesData
        Inherits valueObject
        
        ''' <summary>
        ''' Leaf level of the tree: one record per sample. Only its sequence number needs a
        ''' Specified flag; every other member is a string.
        ''' </summary>
        Private calfBloodSampleBarcodeField As String
        
        ''' <summary>
        ''' Written only when calfBloodSampleSequenceNumberSpecified is True.
        ''' </summary>
        Private calfBloodSampleSequenceNumberField As Integer
        
        ''' <summary>
        ''' Set True by the serializer when the sequence number element is present in the input.
        ''' </summary>
        Private calfBloodSampleSequenceNumberFieldSpecified As Boolean
        
        Private calfIDField As String
        
        Private calfWorkIDField As String
        
        ''' <summary>
        ''' Stored as a free string. Nothing here restricts it to particular values.
        ''' </summary>
        Private firstAnimalIndicatorYNField As String
        
        Private laboratoryDocOrderNumberField As String
        
        Private unknownAnimalIndicatorYNField As String
        
        ''' <summary>
        ''' Order:=0 makes the barcode the first child element of each adminSampleValues record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property calfBloodSampleBarcode() As String
            Get
                Return Me.calfBloodSampleBarcodeField
            End Get
            Set
                Me.calfBloodSampleBarcodeField = value
                Me.RaisePropertyChanged("calfBloodSampleBarcode")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with calfBloodSampleSequenceNumberSpecified. Assigning a number without setting
        ''' the flag leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property calfBloodSampleSequenceNumber() As Integer
            Get
                Return Me.calfBloodSampleSequenceNumberField
            End Get
            Set
                Me.calfBloodSampleSequenceNumberField = value
                Me.RaisePropertyChanged("calfBloodSampleSequenceNumber")
            End Set
        End Property
        
        ''' <summary>
        ''' Not serialized itself; it only switches emission of the sequence number.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property calfBloodSampleSequenceNumberSpecified() As Boolean
            Get
                Return Me.calfBloodSampleSequenceNumberFieldSpecified
            End Get
            Set
                Me.calfBloodSampleSequenceNumberFieldSpecified = value
                Me.RaisePropertyChanged("calfBloodSampleSequenceNumberSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text, so any leading zeros or letters in the value are preserved as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property calfID() As String
            Get
                Return Me.calfIDField
            End Get
            Set
                Me.calfIDField = value
                Me.RaisePropertyChanged("calfID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property calfWorkID() As String
            Get
                Return Me.calfWorkIDField
            End Get
            Set
                Me.calfWorkIDField = value
                Me.RaisePropertyChanged("calfWorkID")
            End Set
        End Property
        
        ''' <summary>
        ''' Element order 4 places this value after calfWorkID and before laboratoryDocOrderNumber.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property firstAnimalIndicatorYN() As String
            Get
                Return Me.firstAnimalIndicatorYNField
            End Get
            Set
                Me.firstAnimalIndicatorYNField = value
                Me.RaisePropertyChanged("firstAnimalIndicatorYN")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property laboratoryDocOrderNumber() As String
            Get
                Return Me.laboratoryDocOrderNumberField
            End Get
            Set
                Me.laboratoryDocOrderNumberField = value
                Me.RaisePropertyChanged("laboratoryDocOrderNumber")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element of the record. Omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property unknownAnimalIndicatorYN() As String
            Get
                Return Me.unknownAnimalIndicatorYNField
            End Get
            Set
                Me.unknownAnimalIndicatorYNField = value
                Me.RaisePropertyChanged("unknownAnimalIndicatorYN")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8670"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oracle.e1.bssv.JP58420/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(adminSampleValuesData)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(locationInformationData)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(bloodAdviseGroupInformationData)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(processAdminSampleValues)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(confirmAdminSampleValuesRecord)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(confirmTransactionResult)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(confirmTransactionInformation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(confirmSampleTestresultsRecord)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(messageValueObject)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(confirmAdminSampleValues)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(confirmSampleTestresults)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(transactionInformation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(sampleTestResultData)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(sampleData)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(trBloodAdviseGroupInformationData)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(processSampleTestresults))>  _
    Partial Public Class valueObject
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The single event that all derived value classes raise through RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so the setters of derived classes can call it. Every notification reports the
        ''' derived instance as sender, because Me is passed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the backing field once into a local, so the check and the call use the same
            ' delegate even if subscribers change in between.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8670"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oracle.e1.bssv.JP58420/")>  _
    Partial Public Class e1Message
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class does not derive from valueObject, so it declares its own event and
        ''' RaisePropertyChanged.
        ''' </summary>
        Private messageField As String
        
        Private messagePrefixField As String
        
        ''' <summary>
        ''' Order fixes message as the first element and messagePrefix as the second, regardless of
        ''' the order in which they are assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                ' Stores the value and then notifies, unconditionally, as the valueObject
                ' subclasses do.
                Me.messageField = value
                Me.RaisePropertyChanged("message")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property messagePrefix() As String
            Get
                Return Me.messagePrefixField
            End Get
            Set
                Me.messagePrefixField = value
                Me.RaisePropertyChanged("messagePrefix")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from valueObject.PropertyChanged. A listener must subscribe to each e1Message
        ''' instance directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Local copy of the backing delegate, for the same reason as in valueObject: a
            ' concurrent unsubscribe cannot null the delegate between the check and the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
