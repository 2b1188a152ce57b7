Imports BrireTix.NServices.NFidin.NModels
Imports BrireTix.NServices.NCommon
Namespace NServices.NFidin.NServices
    ''' <summary>
    ''' Subclass of the generated fidinBctServiceService proxy, adding only a parameterless
    ''' constructor.
    ''' </summary>
    Public Class VetMessage
        Inherits ref.nl.fidin.vetmessage.fidinBctServiceService
        Public Sub New()
        End Sub

    End Class
End Namespace
