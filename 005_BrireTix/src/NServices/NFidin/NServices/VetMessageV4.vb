Namespace NServices.NFidin.NServices
    ''' <summary>
    ''' Subclass of the V4 generated proxy with only a parameterless constructor.
    ''' </summary>
    Public Class VetMessageV4
        Inherits ref.nl.fidin.vetmessageV4.fidinBctServiceService
        Public Sub New()
        End Sub

    End Class
End Namespace
