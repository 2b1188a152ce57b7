Namespace NServices.NMinLnv.NServices
    ''' <summary>
    ''' SOAP client of the DierenWS service, as DierenWS (the entry class) connects through it.
    ''' </summary>
    Public Class DierenWS
        Inherits Global.BrireTix.ref.nl.minlnv.dierenws.DierenServiceService
    End Class
End Namespace
