Namespace NServices.NMinLnv.NServices
    ''' <summary>
    ''' SOAP client of the ReferentieWS service, as ReferentieWS (the entry class) connects through it.
    ''' </summary>
    Public Class ReferentieWS
        Inherits Global.BrireTix.ref.nl.minlnv.referentiews.ReferentieServiceService
    End Class
End Namespace
