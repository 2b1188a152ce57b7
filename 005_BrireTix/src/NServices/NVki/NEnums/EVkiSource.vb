Namespace NServices.NVki.NEnums
    ''' <summary>
    ''' Which registry produced a VkiStatus (the codes the clients pass to mGetCode).
    ''' </summary>
    Public Enum EVkiSource
        InfoRund = 10
        InfoGeit = 20
        InfoSchaap = 30
        CRV = 40
    End Enum
End Namespace
