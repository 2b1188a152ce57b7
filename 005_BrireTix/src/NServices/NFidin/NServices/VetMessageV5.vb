Namespace NServices.NFidin.NServices
    ''' <summary>
    ''' Subclass of the V5 generated proxy with only a parameterless constructor.
    ''' </summary>
    Public Class VetMessageV5
        Inherits ref.nl.fidin.vetmessageV5.fidinBctServiceService
        Public Sub New()
        End Sub

    End Class
End Namespace
