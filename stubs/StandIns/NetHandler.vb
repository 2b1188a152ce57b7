' Stand-in for the agent service (WCF basicHttp, DataContract bodies). A session open carries the
' client's licence fields; no licence is granted here, so it always answers FAILED and a close finds
' no session. Database actions run without a session on in-memory tables: TableToServer stores the
' rows sent, TableToClient returns the rows whose cells meet the where conditions
' (IS_EQUAL, NOT_EQUAL).
Imports System.Net
Imports System.Xml.Linq

Public Class NetHandler
    Inherits Handler

    Private Const _dc As String = "http://schemas.datacontract.org/2004/07/BRIGHT_Net_Server_Library."
    Private Shared ReadOnly _xsi As XNamespace = "http://www.w3.org/2001/XMLSchema-instance"
    Private Shared ReadOnly _general As XNamespace = _dc & "NGeneral.NModels"
    Private Shared ReadOnly _database As XNamespace = _dc & "NActions.NDatabaseExecute.NModels"
    Private Shared ReadOnly _actions As XNamespace = _dc & "NActions.NDatabaseExecute.NModels.NResponse"
    Private ReadOnly _tables As New Dictionary(Of String, List(Of Dictionary(Of String, String)))(StringComparer.OrdinalIgnoreCase)

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/net"
        End Get
    End Property

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        Dim vHeader As XElement = Nothing
        Dim vBody = PortalSoap.mReadSoap(iContext, vHeader)
        Dim vOp = vBody.Name.LocalName
        Dim vState = "OK", vMessage As String = Nothing
        Dim vMore As New List(Of XElement)
        Select Case vOp
            Case "mIsAvailable"
            Case "mSessionOpen"
                vState = "FAILED"
                vMessage = String.Format("No licence is granted for licence {0}, dealer {1}.", PortalSoap.mValue(vBody, "pClientLicense"), PortalSoap.mValue(vBody, "pClientDealer"))
            Case "mSessionClose"
                vState = "FAILED" : vMessage = "No session " & PortalSoap.mValue(vBody, "pSessionGUID")
            Case "mDatabaseExecute"
                Dim vResults As New List(Of XElement)
                SyncLock _tables
                    For Each vAction In vBody.Descendants().Where(Function(e) e.Name.LocalName = "DatabaseExecute_Request_BaseAction")
                        vResults.Add(mRun(vAction))
                    Next
                End SyncLock
                vMore.Add(New XElement(_database + "pActions", vResults))
            Case Else
                PortalSoap.mReplyFault(iContext, "Unknown operation " & vOp)
                Return
        End Select
        Dim vResult As New XElement(vBody.Name.Namespace + (vOp & "Result"), New XAttribute(XNamespace.Xmlns + "i", _xsi),
            If(vMessage Is Nothing, Nothing, New XElement(_general + "pMessage", vMessage)), New XElement(_general + "pState", vState), vMore)
        PortalSoap.mReplySoap(iContext, New XElement(vBody.Name.Namespace + (vOp & "Response"), vResult))
    End Sub

    Private Function mRun(iAction As XElement) As XElement
        Dim vType = CStr(iAction.Attribute(_xsi + "type")).Split(":"c).Last().Replace("_Request_", "_Response_")
        Dim vName = PortalSoap.mValue(iAction, "pTableName")
        If Not _tables.ContainsKey(vName) Then _tables(vName) = New List(Of Dictionary(Of String, String))
        Dim vTable = _tables(vName)
        Dim vResult As New XElement(_actions + "DatabaseExecute_Response_BaseAction", New XAttribute(_xsi + "type", "a:" & vType), New XAttribute(XNamespace.Xmlns + "a", _actions),
            New XElement(_actions + "pActionId", PortalSoap.mValue(iAction, "pActionId")))
        If vType.EndsWith("TableToServer") Then
            If PortalSoap.mValue(iAction, "pDeleteBeforeAddYN") = "true" Then vTable.Clear()
            Dim vRows = iAction.Descendants().Where(Function(e) e.Name.LocalName = "TableRow").ToList()
            For Each vRow In vRows
                vTable.Add(vRow.Descendants().Where(Function(e) e.Name.LocalName = "TableCell").ToDictionary(Function(c) PortalSoap.mValue(c, "Name"), Function(c) PortalSoap.mValue(c, "Value"), StringComparer.OrdinalIgnoreCase))
            Next
            vResult.Add(New XElement(_actions + "pNumberOfRecordsAdded", vRows.Count), New XElement(_actions + "pNumberOfRecordsChanged", 0))
        ElseIf vType.EndsWith("TableToClient") Then
            Dim vWhere = iAction.Descendants().Where(Function(e) e.Name.LocalName = "DatabaseExecute_Request_WhereCondition").Select(Function(w) Tuple.Create(PortalSoap.mValue(w, "pName"), PortalSoap.mValue(w, "pValue"), PortalSoap.mValue(w, "pCompareType") = "NOT_EQUAL")).ToList()
            Dim vFound = vTable.Where(Function(r) vWhere.All(Function(w) r.ContainsKey(w.Item1) AndAlso (r(w.Item1) = w.Item2) <> w.Item3)).ToList()
            Dim vMax = PortalSoap.mValue(iAction, "pMaxNumberOfRecords")
            Dim vRows = vFound.Take(If(String.IsNullOrEmpty(vMax), Integer.MaxValue, CInt(vMax))).ToList()
            vResult.Add(New XElement(_actions + "pNumberOfRecords", vRows.Count),
                New XElement(_actions + "pRows", vRows.Select(Function(r) New XElement(_database + "TableRow", New XElement(_database + "pTableCells",
                    r.Select(Function(c) New XElement(_database + "TableCell", New XElement(_database + "Name", c.Key),
                        New XElement(_database + "Value", New XAttribute(_xsi + "type", "b:string"), New XAttribute(XNamespace.Xmlns + "b", "http://www.w3.org/2001/XMLSchema"), c.Value))))))),
                New XElement(_actions + "pTotalNumberOfRecords", vFound.Count))
        End If
        Return vResult
    End Function
End Class
