' Stand-in for the Schippers handheld reader REST service: GET {base}/data and {base}/data/overview
' with Basic authentication (pUsername/pPassword, else 401). It holds the readings added by mAdd and
' answers from them, filtered by fromdate+fromtime, tilldate+tilltime (yyyy-MM-dd, HH:mm), handheld
' (the handheld id), then paged by offset and limit: /data as {"items":[...]}, or 204 without a
' body when nothing matches; /data/overview as {"handhelds":[{id, serial_number}], "datacount"},
' the handhelds of the matching readings (paged) and the number of matching readings.
Imports System.Globalization
Imports System.Net

Public Class Schippers
    Inherits Handler

    Private Class Reading
        Public pTimestamp As Date
        Public pTagId As String
        Public pHandheld As Integer
        Public pSerial As String
    End Class

    Private ReadOnly _readings As New List(Of Reading)

    Public pUsername As String = "schippers"
    Public pPassword As String = "schippers"

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/schippers/"
        End Get
    End Property

    Public Sub mAdd(iTimestamp As Date, iTagId As String, iHandheld As Integer, iSerial As String)
        SyncLock _readings
            _readings.Add(New Reading With {.pTimestamp = iTimestamp, .pTagId = iTagId, .pHandheld = iHandheld, .pSerial = iSerial})
        End SyncLock
    End Sub

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        Dim vAuthorization = "Basic " & Convert.ToBase64String(Text.Encoding.ASCII.GetBytes(pUsername & ":" & pPassword))
        If iContext.Request.Headers("Authorization") <> vAuthorization Then
            mReply(iContext, 401, "text/plain", "Unauthorized")
            Return
        End If
        Dim q = iContext.Request.QueryString
        Dim vFrom = If(q("fromdate") Is Nothing, Date.MinValue, Date.ParseExact(q("fromdate") & " " & q("fromtime"), "yyyy-MM-dd HH:mm", CultureInfo.InvariantCulture))
        Dim vTill = If(q("tilldate") Is Nothing, Date.MaxValue, Date.ParseExact(q("tilldate") & " " & q("tilltime"), "yyyy-MM-dd HH:mm", CultureInfo.InvariantCulture))
        Dim vMatches As List(Of Reading)
        SyncLock _readings
            vMatches = _readings.Where(Function(r) r.pTimestamp >= vFrom AndAlso r.pTimestamp <= vTill AndAlso (q("handheld") Is Nothing OrElse r.pHandheld = CInt(q("handheld")))).OrderBy(Function(r) r.pTimestamp).ToList()
        End SyncLock
        Dim vOffset = If(q("offset") Is Nothing, 0, CInt(q("offset"))), vLimit = If(q("limit") Is Nothing, Integer.MaxValue, CInt(q("limit")))
        If iContext.Request.Url.AbsolutePath.EndsWith("/data/overview") Then
            Dim vHandhelds = vMatches.GroupBy(Function(r) r.pHandheld).Select(Function(g) String.Format("{{""id"":{0},""serial_number"":""{1}""}}", g.Key, g.First().pSerial)).Skip(vOffset).Take(vLimit)
            mReply(iContext, 200, "application/json", String.Format("{{""handhelds"":[{0}],""datacount"":{1}}}", String.Join(",", vHandhelds), vMatches.Count))
        ElseIf iContext.Request.Url.AbsolutePath.EndsWith("/data") Then
            Dim vItems = vMatches.Skip(vOffset).Take(vLimit).Select(Function(r) String.Format("{{""timestamp"":""{0:s}"",""tagId"":""{1}"",""type"":1,""handheld_serial"":""{2}""}}", r.pTimestamp, r.pTagId, r.pSerial)).ToList()
            If vItems.Count = 0 Then
                mReply(iContext, 204, "application/json", "")
            Else
                mReply(iContext, 200, "application/json", String.Format("{{""items"":[{0}]}}", String.Join(",", vItems)))
            End If
        Else
            mReply(iContext, 404, "text/plain", "no such resource")
        End If
    End Sub
End Class
