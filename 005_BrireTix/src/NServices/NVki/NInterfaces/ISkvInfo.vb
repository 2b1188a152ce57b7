Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NVki.NEnums
Imports BrireTix.NServices.NVki.NModels

Namespace NServices.NVki.NInterfaces
    ''' <summary>
    ''' One species registry client (InfoRund, InfoSchaap, InfoGeit) as NVki.Service drives it.
    ''' </summary>
    Public Interface ISkvInfo
        Inherits IService
        Function mGetVki(iAnimalTagCountry As ECountry, iAnimalTagNumber As String) As VkiStatus
        Sub mSetUrl(iUrl As String)
        Sub mSetTimeout(iTimeout As Integer)
    End Interface
End Namespace
