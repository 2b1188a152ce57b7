Namespace NServices.NMinLnv.NServices
    ''' <summary>
    ''' SOAP client of the InfoVerstrekkingWS service, as InfoVerstrekkingWS (the entry class) connects through it.
    ''' </summary>
    Public Class InfoVerstrekkingWS
        Inherits Global.BrireTix.ref.nl.minlnv.infoverstrekkingws.InfoverstrekkingServiceService
    End Class
End Namespace
