' Extends SExport with state and error fields and three repeated groups. Under XmlSerializer the
' root element is named ExportV2, and each array entry is written as the element named in its
' XmlArrayItem attribute.
Imports System.Xml.Serialization

Namespace NServices.NBSAnimalDetail.NModels

  <Serializable(), XmlRoot(ElementName:="ExportV2")>
  Public Class SExportV2
    Inherits SExport

    Public State As String
    Public ErrorCode As String
    Public ErrorMessage As String
    Public MinLnvExportDignity As String

    <XmlArrayItem("MinLnvMovement", GetType(SMinLnvMovement))>
    Public MinLnvMovements As SMinLnvMovement()
    <XmlArrayItem("MinLnvExportDignity", GetType(SMinLnvExportDignity))>
    Public MinLnvExportDignities As SMinLnvExportDignity()
    <XmlArrayItem("MinLnvFlag", GetType(SMinLnvFlag))>
    Public MinLnvFlags As SMinLnvFlag()

  End Class

End Namespace
