Namespace NServices.NMinLnv.NServices
    ''' <summary>
    ''' SOAP client of the MeldingenWS service, as MeldingenWS (the entry class) connects through it.
    ''' </summary>
    Public Class MeldingenWS
        Inherits Global.BrireTix.ref.nl.minlnv.meldingenws.MeldingenServiceService
    End Class
End Namespace
