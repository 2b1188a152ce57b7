' Serializable code, description and measure details. The constructor sets every field to an empty
' string so none starts as Nothing.
Namespace NServices.NBSAnimalDetail.NModels

  <Serializable()>
  Public Class SMinLnvExportDignity
    Public Code As String
    Public Description As String
    Public MeasureCode As String
    Public MeasureDescription As String

    Public Sub New()
      Me.Code = String.Empty
      Me.Description = String.Empty
      Me.MeasureCode = String.Empty
      Me.MeasureDescription = String.Empty
    End Sub
  End Class

End Namespace
