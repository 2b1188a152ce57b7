' Serializable movement entry giving a relation's details, dates and day count as strings. It has
' no constructor, so its fields start as Nothing.
Namespace NServices.NBSAnimalDetail.NModels

  <Serializable()>
  Public Class SMinLnvMovement
    Public Relation As String
    Public RelationNumber As String
    Public RelationAddress As String
    Public RelationZipcode As String
    Public RelationCity As String
    Public RelationType As String
    Public StartDate As String
    Public EndDate As String
    Public Days As String
  End Class

End Namespace
