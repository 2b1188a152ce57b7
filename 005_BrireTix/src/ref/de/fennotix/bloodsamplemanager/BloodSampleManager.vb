Namespace ref.de.fennotix.bloodsamplemanager
    
    ''' <summary>
    ''' The service contract: one bare document/literal operation. The request body is the
    ''' processAdminSampleValues element, the reply body processAdminSampleValuesResponse holding the
    ''' confirmation; a business fault carries BusinessServiceException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://oracle.e1.bssv.JP58420/", ConfigurationName:="ref.de.fennotix.bloodsamplemanager.BloodSampleManager")>  _
    Public Interface BloodSampleManager
        
        ''' <summary>
        ''' ReplyAction "*" accepts a reply with any action. The fault contract turns a
        ''' BusinessServiceException fault detail into a typed FaultException. XmlSerializerFormat
        ''' makes WCF use XmlSerializer, which matches the XmlType-attributed classes. The known
        ''' type lets the valueObject hierarchy be serialized.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://oracle.e1.bssv.JP58420/processAdminSampleValues", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(BusinessServiceException), Action:="http://oracle.e1.bssv.JP58420/processAdminSampleValues", Name:="BusinessServiceException"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(valueObject))>  _
        Function processAdminSampleValues(ByVal request As processAdminSampleValuesRequest) As processAdminSampleValuesResponse
    End Interface
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class processAdminSampleValuesRequest
        
        ''' <summary>
        ''' The message is not wrapped, so this element is the whole request body, placed in the
        ''' service's namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://oracle.e1.bssv.JP58420/", Order:=0)>  _
        Public processAdminSampleValues As processAdminSampleValues
        
        ''' <summary>
        ''' Serialization needs a parameterless constructor to create the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an already-built element as the request body.
        ''' </summary>
        Public Sub New(ByVal processAdminSampleValues As processAdminSampleValues)
            MyBase.New
            Me.processAdminSampleValues = processAdminSampleValues
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class processAdminSampleValuesResponse
        
        ''' <summary>
        ''' The reply body element is named processAdminSampleValuesResponse, but its content is
        ''' read into a confirmAdminSampleValues instance.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="processAdminSampleValuesResponse", [Namespace]:="http://oracle.e1.bssv.JP58420/", Order:=0)>  _
        Public confirmAdminSampleValues As confirmAdminSampleValues
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal confirmAdminSampleValues As confirmAdminSampleValues)
            MyBase.New
            Me.confirmAdminSampleValues = confirmAdminSampleValues
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class BloodSampleManagerClient
        Inherits System.ServiceModel.ClientBase(Of BloodSampleManager)
        Implements BloodSampleManager
        
        ''' <summary>
        ''' The binding and address are passed in directly, so this client reads no endpoint from
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The explicit interface member forwards the message contract to the channel and is hidden
        ''' from the editor's member lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BloodSampleManager_processAdminSampleValues(ByVal request As processAdminSampleValuesRequest) As processAdminSampleValuesResponse Implements BloodSampleManager.processAdminSampleValues
            ' Channel is created and opened on first use. A declared business fault comes back as
            ' FaultException(Of BusinessServiceException), and other faults or transport errors
            ' are also thrown from here.
            Return MyBase.Channel.processAdminSampleValues(request)
        End Function
        
        ''' <summary>
        ''' The public entry point wraps the element in a request message, calls the contract, and
        ''' unwraps the confirmation element.
        ''' </summary>
        Public Function processAdminSampleValues(ByVal processAdminSampleValues1 As processAdminSampleValues) As confirmAdminSampleValues
            Dim inValue As processAdminSampleValuesRequest = New processAdminSampleValuesRequest(processAdminSampleValues1)
            ' The cast is needed because the contract method is implemented under another name,
            ' while this class's own processAdminSampleValues takes a different argument type.
            Dim retVal As processAdminSampleValuesResponse = CType(Me, BloodSampleManager).processAdminSampleValues(inValue)
            ' If the reply body has no such element, XmlSerializer leaves the member as Nothing,
            ' and Nothing is returned.
            Return retVal.confirmAdminSampleValues
        End Function
    End Class
    
    ''' <summary>
    ''' Value objects of the service's other operations, listed in valueObject's XmlInclude; no
    ''' member of them is used here.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oracle.e1.bssv.JP58420/")>  _
    Partial Public Class sampleTestResultData
        Inherits valueObject
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oracle.e1.bssv.JP58420/")>  _
    Partial Public Class sampleData
        Inherits valueObject
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oracle.e1.bssv.JP58420/")>  _
    Partial Public Class trBloodAdviseGroupInformationData
        Inherits valueObject
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oracle.e1.bssv.JP58420/")>  _
    Partial Public Class processSampleTestresults
        Inherits valueObject
    End Class
End Namespace
