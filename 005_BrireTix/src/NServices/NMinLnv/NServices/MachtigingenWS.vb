Namespace NServices.NMinLnv.NServices
    ''' <summary>
    ''' SOAP client of the MachtigingenWS service, as MachtigingenWS (the entry class) connects through it.
    ''' </summary>
    Public Class MachtigingenWS
        Inherits Global.BrireTix.ref.nl.minlnv.machtigingenws.MachtigingenServiceService
    End Class
End Namespace
