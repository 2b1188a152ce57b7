' Serializable flag entry with start, end and disposition details. The constructor sets every
' field to an empty string.
Namespace NServices.NBSAnimalDetail.NModels

  <Serializable()>
  Public Class SMinLnvFlag
    Public Start As String
    ''' <summary>
    ''' The name is bracketed because End is a reserved word in Visual Basic.
    ''' </summary>
    Public [End] As String
    Public DispositionCode As String
    Public DispositionDescription As String
    Public Disposition As String
    Public Flag As String

    Public Sub New()
      Me.Start = String.Empty
      Me.End = String.Empty
      Me.DispositionCode = String.Empty
      Me.DispositionDescription = String.Empty
      Me.Disposition = String.Empty
      Me.Flag = String.Empty
    End Sub
  End Class

End Namespace
