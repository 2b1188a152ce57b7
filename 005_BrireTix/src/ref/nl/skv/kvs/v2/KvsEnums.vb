Option Strict Off
Option Explicit On

' KVS v2 enums the generated files use and lack.
Namespace ref.nl.skv.kvs.v2

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="KalfGeslacht", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>  _
    Public Enum KalfGeslacht
        ''' <summary>
        ''' DataContractSerializer writes each member by its name (Onbekend, M, V), not its number,
        ''' so renaming a member changes what goes over the wire, and a received name the enum lacks
        ''' makes deserializing fail.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Onbekend = 0
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        M = 1
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        V = 2
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StatusOk", [Namespace]:="http://schemas.datacontract.org/2004/07/Skv.Kvs.Webservice.DataContracts.Response")>  _
    Public Enum StatusOk
        ''' <summary>
        ''' On the wire the service sees Onbekend, Ok or NietOk as text. A containing object whose
        ''' reply omits this element keeps the default 0, which reads as Onbekend.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Onbekend = 0
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Ok = 1
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NietOk = 2
    End Enum

End Namespace
