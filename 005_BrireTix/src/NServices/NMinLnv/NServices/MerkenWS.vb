Namespace NServices.NMinLnv.NServices
    ''' <summary>
    ''' SOAP client of the MerkenWS service, as MerkenWS (the entry class) connects through it.
    ''' </summary>
    Public Class MerkenWS
        Inherits Global.BrireTix.ref.nl.minlnv.merkenws.MerkenServiceService
    End Class
End Namespace
