' Exposes the inherited license service type under this namespace, adding no members of its own.
Namespace NServices.NBSLicense.NServices

    Public Class Service
        Inherits BrireTix.ref.nl.dalnora.license.Service

    End Class

End Namespace
