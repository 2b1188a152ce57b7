Namespace ref.nl.dalnora.net

    ''' <summary>
    ''' The IsAvailable action's request, for the 3.0 contract's mIsAvailable(Request) (the 4.0 copy
    ''' in _Ref.vb stays out of the build with the rest of that set).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Libr"& _ 
        "ary.NActions.NIsAvailable.NModels")>  _
    Public Class IsAvailable_Request
        Inherits Request
    End Class

End Namespace
