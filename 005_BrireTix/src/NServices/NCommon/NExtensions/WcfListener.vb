' Collects WCF message-log trace output, which can arrive in arbitrary fragments, in one shared
' buffer. It cuts out each complete MessageLogTraceRecord element and saves each to its own XML
' file. All state is shared across instances and guarded by a single lock, so fragments from
' concurrent writers are appended and consumed one writer at a time. Nothing is buffered while
' SOAP logging is disabled.
Imports System.IO
Imports System.Xml
Imports System.Text.RegularExpressions
Imports System.Diagnostics

Namespace NServices.NCommon.NExtensions

  Public Class WcfListener
    Inherits System.Diagnostics.TraceListener

#Region "enum"

#End Region
#Region "class"

#End Region

#Region "const"

#End Region

#Region "fields"
    ''' <summary>
    ''' All three fields are Shared, so every listener instance feeds the same buffer and queue.
    ''' </summary>
    Private Shared _lock As New Object,
      _buffer As String = "",
      _messages As IList(Of String) = New List(Of String)
#End Region

#Region "constructors"

#End Region

#Region "properties"

#End Region

#Region "methods"

    Public Overrides Sub Write(iMessage As String)
      If (Settings.pSoapLogEnabled) Then
        SyncLock _lock
          ' Output is appended only while logging is enabled; anything written while it is off is
          ' dropped.
          _buffer += iMessage

          mExtract()
          mSave()
        End SyncLock
      End If
    End Sub

    Public Overrides Sub WriteLine(iMessage As String)
      If (Settings.pSoapLogEnabled) Then
        SyncLock _lock
          _buffer += iMessage + vbCrLf

          mExtract()
          mSave()
        End SyncLock
      End If
    End Sub
    Private Sub mExtract()
      ' Singleline lets . match line breaks. The pattern is lazy, so each record in the
      ' buffer matches on its own, from an opening tag to the next closing tag.
      Dim lRegex As New Regex("<MessageLogTraceRecord(.*?)</MessageLogTraceRecord>", RegexOptions.Singleline)
      Dim lMatchLast As Match = Nothing

      ' Every complete record found in the buffer is queued in order of appearance.
      For Each Match As Match In lRegex.Matches(_buffer)
        _messages.Add(Match.Value)
        lMatchLast = Match
      Next

      If (lMatchLast IsNot Nothing) Then
        ' Only the text after the last complete record is kept. For example, a buffer holding one
        ' finished record followed by the start of a second keeps just the unfinished part, which
        ' completes on a later write.
        _buffer = _buffer.Substring(lMatchLast.Index + lMatchLast.Value.Length)
      End If
    End Sub
    Private Sub mSave()
      While _messages.Count > 0
        Dim lFile As String = Nothing

        ' The loop sleeps 100 ms and re-reads the clock until the name is unused, all while the
        ' lock is held.
        While (lFile Is Nothing OrElse IO.File.Exists(lFile))
          lFile = IO.Path.Combine(Settings.pSoapLogFolder, String.Format("{0:yyyyMMdd-HHmmss-ffffff}", DateTime.Now) + "-WcfListener.xml")
          Threading.Thread.Sleep(100)
        End While

        Dim lContent As String = _messages(0)
        Dim lXml As New XmlDocument()
        lXml.XmlResolver = Nothing

        lXml.LoadXml(lContent)
        lXml.Save(lFile)

        ' A record leaves the queue only after its file has been saved.
        _messages.RemoveAt(0)
      End While
    End Sub

#End Region

  End Class

End Namespace
