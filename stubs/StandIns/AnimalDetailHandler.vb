' Stand-in for the animal-detail service: GET ?e=v2&t=..&g=..&c=..&n=..|i=.. answered with an
' <ExportV2> document from the animals it holds (added with mAdd). A request without the export
' version or the input type is answered with State ERROR; an animal it doesn't hold with NOTFOUND.
Imports System.Net
Imports System.Xml.Linq

Public Class AnimalDetailHandler
    Inherits Handler

    Private ReadOnly _animals As New List(Of Tuple(Of Integer, String, String, String))

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/animaldetail"
        End Get
    End Property

    ''' <summary>Adds an animal: id, tag country, tag number, birth date (yyyy-MM-dd).</summary>
    Public Sub mAdd(iId As Integer, iCountry As String, iNumber As String, iBirthDate As String)
        SyncLock _animals
            _animals.Add(Tuple.Create(iId, iCountry, iNumber, iBirthDate))
        End SyncLock
    End Sub

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        Dim vQuery = iContext.Request.QueryString
        Dim vExport As New XElement("ExportV2")
        If vQuery("e") <> "v2" OrElse String.IsNullOrEmpty(vQuery("t")) Then
            vExport.Add(New XElement("State", "ERROR"), New XElement("ErrorMessage", "Export version and input type are required."))
        Else
            Dim vAnimal As Tuple(Of Integer, String, String, String)
            SyncLock _animals
                vAnimal = _animals.FirstOrDefault(Function(a) a.Item1.ToString() = vQuery("i") OrElse (a.Item2 = vQuery("c") AndAlso a.Item3 = vQuery("n")))
            End SyncLock
            If vAnimal Is Nothing Then
                vExport.Add(New XElement("State", "NOTFOUND"))
            Else
                vExport.Add(New XElement("MinLnvAnimalTagNumber", vAnimal.Item2 & vAnimal.Item3), New XElement("MinLnvBirthDate", vAnimal.Item4), New XElement("State", "OK"))
            End If
        End If
        mReply(iContext, 200, "text/xml", vExport.ToString())
    End Sub
End Class
