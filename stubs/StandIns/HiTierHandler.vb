' Stand-in for the HI-Tier database server (HIT protocol: text lines over TCP in Latin-1, CR LF).
' It listens on its own TCP port of 127.0.0.1 (pUrl, started in mStart) and holds logons
' (BNR15 and PIN) and records: each record a field-to-value map whose "#" entry names its entity
' (BTR_D, ZUGANG, ABGANG, GEBURT, TOD, AUSFUHR or #TIERSTAM). It accepts
' "*n:XS:LOGON/BNR15;PIN;MBN:<values>" and answers "*n:RS[/H|/C]:<ENTITY>/<fields>:<condition>"
' with the logged-on holding's records of that entity that meet the condition
' (FIELD;OP;VALUE joined by AND; ORDER;n is ignored), one "%n%k:0/0:<ENTITY>/<fields>:<values>"
' line each, then the #TIERSTAM records of their animals when the fields ask for them, then
' "=n:0/1:<ENTITY>:<count>". A record without SYS_BIS is in force (31.12.2100); without /H only
' records in force are seen.
Public Class HiTierHandler
    Inherits Handler

    Private Const cInForce As String = "31.12.2100/00.00.00.000000"
    Private _listener As System.Net.Sockets.TcpListener

    ''' <summary>Logons: BNR15 to PIN.</summary>
    Public ReadOnly Property pLogons As New Dictionary(Of String, String)
    ''' <summary>Records; "#" holds the entity.</summary>
    Public ReadOnly Property pRecords As New List(Of Dictionary(Of String, String))
    ''' <summary>Every command line received, in order.</summary>
    Public ReadOnly Property pCommands As New List(Of String)
    ''' <summary>The address for mSetUrl: tcp://127.0.0.1:port.</summary>
    Public ReadOnly Property pUrl As String

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/hitier"
        End Get
    End Property

    ''' <summary>Over HTTP it only tells where its TCP port is.</summary>
    Public Overrides Sub mHandle(iContext As System.Net.HttpListenerContext)
        mReply(iContext, 200, "text/plain", pUrl)
    End Sub

    Public Overrides Sub mStart(iHost As Host)
        _listener = New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        _listener.Start()
        _pUrl = "tcp://127.0.0.1:" & CType(_listener.LocalEndpoint, System.Net.IPEndPoint).Port
        Dim vThread As New Threading.Thread(Sub()
                                                 Try
                                                     While True
                                                         Dim vClient = _listener.AcceptTcpClient()
                                                         Threading.ThreadPool.QueueUserWorkItem(Sub() mServe(vClient))
                                                     End While
                                                 Catch
                                                 End Try
                                             End Sub) With {.IsBackground = True}
        vThread.Start()
    End Sub

    Public Overrides Sub mStop()
        _listener.Stop()
    End Sub

    Private Sub mServe(iClient As System.Net.Sockets.TcpClient)
        Dim vEncoding = Text.Encoding.GetEncoding("ISO-8859-1")
        Using iClient
            Dim vReader As New IO.StreamReader(iClient.GetStream(), vEncoding)
            Dim vWriter As New IO.StreamWriter(iClient.GetStream(), vEncoding) With {.NewLine = vbCrLf}
            Dim vLogon As String = Nothing
            Dim vLine = vReader.ReadLine()
            While vLine IsNot Nothing
                SyncLock Me
                    pCommands.Add(vLine)
                    For Each vAnswer In mAnswer(vLine, vLogon)
                        vWriter.WriteLine(vAnswer)
                    Next
                End SyncLock
                vWriter.Flush()
                vLine = vReader.ReadLine()
            End While
        End Using
    End Sub

    Private Function mAnswer(iLine As String, ByRef ioLogon As String) As List(Of String)
        Dim vParts = iLine.Split(":"c)
        Dim vNr = vParts(0).TrimStart("*"c)
        Dim vSlash = If(vParts.Length > 2, vParts(2).IndexOf("/"c), -1)
        Dim vEntity = If(vSlash < 0, If(vParts.Length > 2, vParts(2), ""), vParts(2).Substring(0, vSlash))
        Dim vFields = mSplit(If(vSlash < 0, "", vParts(2).Substring(vSlash + 1)))
        If vParts.Length <> 4 Then Return New List(Of String) From {$"={vNr}:3/10:{vEntity}:Falsches Format"}
        Dim vValues = vParts(3).Split(";"c)
        If vEntity = "LOGON" Then
            Dim vBnr = vValues(vFields.IndexOf("BNR15")), vPin = vValues(vFields.IndexOf("PIN"))
            ioLogon = If(pLogons.ContainsKey(vBnr) AndAlso pLogons(vBnr) = vPin, vBnr, Nothing)
            Return New List(Of String) From {If(ioLogon Is Nothing, $"={vNr}:3/401:LOGON:Anmeldung fehlgeschlagen", $"={vNr}:0/0:LOGON:{vBnr}")}
        End If
        If ioLogon Is Nothing Then Return New List(Of String) From {$"={vNr}:3/402:{vEntity}:Nicht angemeldet"}
        Dim vLogon = ioLogon, vHistory = vParts(1).EndsWith("/H")
        Dim vRows = pRecords.Where(Function(r) r("#") = vEntity AndAlso mGet(r, "BNR15") = vLogon AndAlso (vHistory OrElse mGet(r, "SYS_BIS") = cInForce) AndAlso mMeets(r, vValues)).ToList()
        Dim vLines As New List(Of String)
        Dim vColumns = vFields.Where(Function(f) Not f.StartsWith("#")).ToList()
        For Each vRow In vRows
            vLines.Add(mLine(vNr, vLines.Count + 1, vEntity, vColumns, vRow))
        Next
        For Each vSub In vFields.Where(Function(f) f.StartsWith("#"))
            Dim vName = vSub.Substring(0, vSub.IndexOf("("c))
            Dim vSubColumns = mSplit(vSub.Substring(vSub.IndexOf("/"c) + 1).TrimEnd(")"c))
            Dim vLoms = vRows.Select(Function(r) mGet(r, "LOM")).ToList()
            For Each vRecord In pRecords.Where(Function(r) r("#") = vName AndAlso vLoms.Contains(mGet(r, "LOM")))
                vLines.Add(mLine(vNr, vLines.Count + 1, vName, vSubColumns, vRecord))
            Next
        Next
        vLines.Add($"={vNr}:0/1:{vEntity}:{vRows.Count}")
        Return vLines
    End Function

    ''' <summary>One answer line: the value of each column, escaped, %-- for none. A column
    ''' $FUNC(SOURCE/NAME) is NAME computed from SOURCE: LOMSTAAT and BNRSTAAT give the country
    ''' number the first three digits hold, ALPHALOM the ear tag with DE for 276.</summary>
    Private Shared Function mLine(iNr As String, iK As Integer, iEntity As String, iColumns As List(Of String), iRecord As Dictionary(Of String, String)) As String
        Dim vNames As New List(Of String), vValues As New List(Of String)
        For Each vColumn In iColumns
            Dim vValue As String
            If vColumn.StartsWith("$") Then
                Dim vFunction = vColumn.Substring(1, vColumn.IndexOf("("c) - 1)
                Dim vArgs = vColumn.Substring(vColumn.IndexOf("("c) + 1).TrimEnd(")"c).Split("/"c)
                Dim vSource = mGet(iRecord, vArgs(0))
                vColumn = vArgs(1)
                vValue = If(vSource Is Nothing OrElse vSource.Length < 3, Nothing, If(vFunction = "ALPHALOM", If(vSource.StartsWith("276"), "DE" & vSource.Substring(3), vSource), CInt(vSource.Substring(0, 3)).ToString()))
            Else
                vValue = mGet(iRecord, vColumn)
            End If
            vNames.Add(vColumn)
            vValues.Add(If(vValue Is Nothing, "%--", vValue.Replace("%", "%25").Replace(";", "%3B").Replace(":", "%3A")))
        Next
        Return $"%{iNr}%{iK}:0/0:{iEntity}/{String.Join(";", vNames)}:{String.Join(";", vValues)}"
    End Function

    ''' <summary>Whether a record meets FIELD;OP;VALUE conditions joined by AND (EQ, NE, LT, LE, GT,
    ''' GE); dates (d.M.yyyy) and timestamps (d.M.yyyy/HH.mm.ss.f) compare as times, numbers as
    ''' numbers. A field the record lacks meets no condition.</summary>
    Private Shared Function mMeets(iRecord As Dictionary(Of String, String), iCondition As String()) As Boolean
        Dim i = 0
        While i < iCondition.Length
            If iCondition(i) = "AND" Then
                i += 1
            ElseIf iCondition(i) = "ORDER" Then
                i += 2
            Else
                Dim vValue = mGet(iRecord, iCondition(i))
                If vValue Is Nothing Then Return False
                Dim vCompare = mCompare(vValue, iCondition(i + 2))
                Dim vOp = iCondition(i + 1)
                If Not ((vOp = "EQ" AndAlso vCompare = 0) OrElse (vOp = "NE" AndAlso vCompare <> 0) OrElse (vOp = "LT" AndAlso vCompare < 0) OrElse
                        (vOp = "LE" AndAlso vCompare <= 0) OrElse (vOp = "GT" AndAlso vCompare > 0) OrElse (vOp = "GE" AndAlso vCompare >= 0)) Then Return False
                i += 3
            End If
        End While
        Return True
    End Function

    Private Shared Function mCompare(iA As String, iB As String) As Integer
        Dim vFormats = {"d.M.yyyy", "d.M.yyyy\/HH.mm.ss.FFFFFFF"}
        Dim vA, vB As Date, vLongA, vLongB As Long
        If Date.TryParseExact(iA, vFormats, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, vA) AndAlso
           Date.TryParseExact(iB, vFormats, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, vB) Then Return vA.CompareTo(vB)
        If Long.TryParse(iA, vLongA) AndAlso Long.TryParse(iB, vLongB) Then Return vLongA.CompareTo(vLongB)
        Return String.CompareOrdinal(iA, iB)
    End Function

    Private Shared Function mGet(iRecord As Dictionary(Of String, String), iField As String) As String
        Dim vValue As String = Nothing
        If Not iRecord.TryGetValue(iField, vValue) AndAlso iField = "SYS_BIS" Then vValue = cInForce
        Return vValue
    End Function

    ''' <summary>Splits a field list at ";" outside parentheses.</summary>
    Private Shared Function mSplit(iFields As String) As List(Of String)
        Dim vFields As New List(Of String), vDepth = 0, vStart = 0
        For i = 0 To iFields.Length - 1
            If iFields(i) = "("c Then vDepth += 1
            If iFields(i) = ")"c Then vDepth -= 1
            If iFields(i) = ";"c AndAlso vDepth = 0 Then
                vFields.Add(iFields.Substring(vStart, i - vStart))
                vStart = i + 1
            End If
        Next
        If iFields.Length > 0 Then vFields.Add(iFields.Substring(vStart))
        Return vFields
    End Function
End Class
