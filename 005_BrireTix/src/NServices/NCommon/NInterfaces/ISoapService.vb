Namespace NServices.NCommon.NInterfaces
    ''' <summary>
    ''' A SOAP client that knows the lengths of its messages and the service it works for.
    ''' </summary>
    Public Interface ISoapService
        ReadOnly Property pLengthRequest As ULong?
        ReadOnly Property pLengthResponse As ULong?
        Property pService As IService
    End Interface
End Namespace
