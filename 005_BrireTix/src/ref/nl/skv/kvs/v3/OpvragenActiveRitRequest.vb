Imports System.Runtime.Serialization

Namespace ref.nl.skv.kvs.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="OpvragenActiveRitRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.V3.Requ"& _ 
    "est")>  _
Partial Public Class OpvragenActiveRitRequest
    Inherits BaseRequestOfOpvragenActiveRitResponseg9eJZYVl
    
End Class
End Namespace
