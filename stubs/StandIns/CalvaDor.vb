' Stand-in for the CalvaDor VeeVolgSysteem service (SOAP 1.1, document/literal wrapped, namespace
' http://calvador.nl/). Every request carries Loginname and Password, checked against pLoginname and
' pPassword (Succes=false with a message when wrong). Each mail item of an uploaded transport or
' slaughter request is recorded and becomes a download item holding its animals, each animal with
' a new VeeVolgDierID; DownloadAnimaldata hands out the items with their animals, leaving out
' processed and deleted ones unless asked for; ChangeAnimalStatus marks animals by VeeVolgDierID.
Imports System.Net
Imports System.Xml.Linq

Public Class CalvaDor
    Inherits Handler

    Private Shared ReadOnly _soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly _items As New List(Of XElement)
    Private _nextId As Integer

    Public pLoginname As String = "calvador"
    Public pPassword As String = "calvador"

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/veevolgsysteem.asmx"
        End Get
    End Property

    ''' <summary>Every uploaded mail item (Transport or Slacht), as its item element.</summary>
    Public ReadOnly Property pUploads As List(Of XElement)
        Get
            Return _items
        End Get
    End Property

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        Dim vOperation = XDocument.Parse(mReadBody(iContext)).Descendants(_soap + "Body").Elements().First()
        Dim vRequest = vOperation.Elements().First()
        Dim ns = vOperation.Name.Namespace
        Dim vResult As New List(Of XElement)
        SyncLock _items
            If mValue(vRequest, "Loginname") <> pLoginname OrElse mValue(vRequest, "Password") <> pPassword Then
                vResult.Add(New XElement(ns + "Succes", False))
                vResult.Add(New XElement(ns + "Message", "Login failed for " & mValue(vRequest, "Loginname")))
            Else
                vResult.Add(New XElement(ns + "Succes", True))
                vResult.Add(New XElement(ns + "Message", ""))
                Select Case vOperation.Name.LocalName
                    Case "UploadAnimalTransportdata", "UploadAnimalSlachtdata"
                        vResult.Add(New XElement(ns + "Items", From vItem In mUpload(vRequest, vOperation.Name.LocalName.Contains("Slacht"))
                            Select New XElement(ns + "ResponseItem", New XElement(ns + "Succes", True),
                                New XElement(ns + "Message", vItem.Elements().Count() & " animal(s) received"), New XElement(ns + "SendTo", vItem.@SendTo))))
                    Case "DownloadAnimaldata"
                        vResult.Add(New XElement(ns + "Items", mDownload(ns, mValue(vRequest, "GetProcessedAnimals") = "true", mValue(vRequest, "GetDeletedAnimals") = "true")))
                    Case "ChangeAnimalStatus"
                        For Each vChange In vRequest.Descendants().Where(Function(e) e.Name.LocalName = "ChangeAnimalStatusItem")
                            Dim vAnimal = _items.Elements().FirstOrDefault(Function(a) a.@Id = mValue(vChange, "VeeVolgDierID"))
                            If vAnimal Is Nothing Then
                                vResult(0).Value = "false"
                                vResult(1).Value = "Unknown animal " & mValue(vChange, "VeeVolgDierID")
                            Else
                                vAnimal.SetAttributeValue("Processed", mValue(vChange, "Processed"))
                                vAnimal.SetAttributeValue("Deleted", mValue(vChange, "Deleted"))
                            End If
                        Next
                    Case Else
                        vResult(0).Value = "false"
                        vResult(1).Value = "Unknown operation " & vOperation.Name.LocalName
                End Select
            End If
        End SyncLock
        Dim vResponse = New XElement(ns + (vOperation.Name.LocalName & "Response"), New XElement(ns + (vOperation.Name.LocalName & "Result"), vResult))
        mReply(iContext, 200, "text/xml; charset=utf-8",
            New XElement(_soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", _soap), New XElement(_soap + "Body", vResponse)).ToString())
    End Sub

    ''' <summary>Records each mail item as an item element with one animal element per animal.</summary>
    Private Function mUpload(iRequest As XElement, iSlaughter As Boolean) As List(Of XElement)
        Dim vNew As New List(Of XElement)
        For Each vMail In iRequest.Descendants().Where(Function(e) e.Name.LocalName.StartsWith("UploadItem_"))
            Dim vItem = New XElement("item", New XAttribute("Id", _items.Count + 1), New XAttribute("SendTo", mValue(vMail, "SendTo")),
                New XAttribute("Type", If(iSlaughter, "Slacht", "Transport")), New XAttribute("SendTime", Date.Now.ToString("s")))
            For Each vAnimal In vMail.Descendants().Where(Function(e) e.Name.LocalName.StartsWith("Animal") AndAlso e.Name.LocalName.EndsWith("Info"))
                _nextId += 1
                vItem.Add(New XElement("animal", New XAttribute("Id", _nextId), New XAttribute("Processed", "false"), New XAttribute("Deleted", "false"),
                    New XAttribute("IDLand", If(mValue(vAnimal, "IDLand"), "")), New XAttribute("IDLevensnummer", If(mValue(vAnimal, "IDLevensnummer"), ""))))
            Next
            _items.Add(vItem)
            vNew.Add(vItem)
        Next
        Return vNew
    End Function

    Private Function mDownload(ns As XNamespace, iProcessed As Boolean, iDeleted As Boolean) As IEnumerable(Of XElement)
        Return From vItem In _items
               Let vAnimals = vItem.Elements().Where(Function(a) (iProcessed OrElse a.@Processed <> "true") AndAlso (iDeleted OrElse a.@Deleted <> "true")).ToList()
               Where vAnimals.Any()
               Select New XElement(ns + "DownloadItem",
                   New XElement(ns + "ItemId", vItem.@Id), New XElement(ns + "SendTime", vItem.@SendTime),
                   New XElement(ns + "SenderId", 1), New XElement(ns + "ReceiverId", 2),
                   New XElement(ns + "Animals", From a In vAnimals Select New XElement(ns + "AnimalInfo",
                       New XElement(ns + "VeeVolgDierID", a.@Id), New XElement(ns + "ItemID", vItem.@Id),
                       New XElement(ns + "IDLand", a.@IDLand), New XElement(ns + "IDLevensnummer", a.@IDLevensnummer),
                       New XElement(ns + "Processed", a.@Processed), New XElement(ns + "Deleted", a.@Deleted),
                       New XElement(ns + "InformatieType", vItem.@Type))))
    End Function

    Private Shared Function mValue(iParent As XElement, iName As String) As String
        Return CStr(iParent.Elements().FirstOrDefault(Function(e) e.Name.LocalName = iName))
    End Function
End Class
