' Stand-in for a report server's SOAP endpoint (ReportService2010: ListChildren, ListJobs). It holds a
' folder tree of items (added with mAdd) and lists the children of the path asked for.
Imports System.Net
Imports System.Xml.Linq

Public Class ReportServerHandler
    Inherits Handler

    Private Shared ReadOnly _ns As XNamespace = "http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer"
    Private ReadOnly _items As New List(Of Tuple(Of String, String, Boolean))

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/reportserver"
        End Get
    End Property

    ''' <summary>Adds an item by its full path ("/Folder/Report"), type name and hidden flag.</summary>
    Public Sub mAdd(iPath As String, iTypeName As String, Optional iHidden As Boolean = False)
        SyncLock _items
            _items.Add(Tuple.Create(iPath, iTypeName, iHidden))
        End SyncLock
    End Sub

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        Dim vHeader As XElement = Nothing
        Dim vRequest = PortalSoap.mReadSoap(iContext, vHeader)
        Select Case vRequest.Name.LocalName
            Case "ListChildren"
                Dim vParent = PortalSoap.mValue(vRequest, "ItemPath").TrimEnd("/"c) & "/"
                Dim vRecursive = Boolean.Parse(PortalSoap.mValue(vRequest, "Recursive"))
                Dim vFound As List(Of Tuple(Of String, String, Boolean))
                SyncLock _items
                    ' An unknown ItemPath gives an empty list here, where ReportService2010
                    ' answers with a SOAP fault.
                    vFound = _items.Where(Function(i) i.Item1.StartsWith(vParent) AndAlso (vRecursive OrElse Not i.Item1.Substring(vParent.Length).Contains("/"))).ToList()
                End SyncLock
                PortalSoap.mReplySoap(iContext, New XElement(_ns + "ListChildrenResponse", New XElement(_ns + "CatalogItems",
                    vFound.Select(Function(i) New XElement(_ns + "CatalogItem",
                        New XElement(_ns + "Name", i.Item1.Substring(i.Item1.LastIndexOf("/"c) + 1)), New XElement(_ns + "Path", i.Item1),
                        New XElement(_ns + "TypeName", i.Item2), New XElement(_ns + "Hidden", i.Item3.ToString().ToLower()))))))
            Case "ListJobs"
                ' The job list is always empty, unlike ReportService2010, which lists the server's
                ' running jobs.
                PortalSoap.mReplySoap(iContext, New XElement(_ns + "ListJobsResponse", New XElement(_ns + "Jobs")))
            Case Else
                PortalSoap.mReplyFault(iContext, "Unknown operation " & vRequest.Name.LocalName)
        End Select
    End Sub
End Class
