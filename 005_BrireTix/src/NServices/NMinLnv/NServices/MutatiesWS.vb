Namespace NServices.NMinLnv.NServices
    ''' <summary>
    ''' SOAP client of the MutatiesWS service, as MutatiesWS (the entry class) connects through it.
    ''' </summary>
    Public Class MutatiesWS
        Inherits Global.BrireTix.ref.nl.minlnv.mutatiesws.MutatiesServiceService
    End Class
End Namespace
