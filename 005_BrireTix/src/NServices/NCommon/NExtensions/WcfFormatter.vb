' Wraps a WCF client message formatter and leaves all serialization and deserialization to the
' inner formatter. When SOAP logging is enabled, it writes each outgoing request and incoming
' reply to a file in the log folder. File names combine a timestamp, the operation name and RQ or
' RS. Because a WCF message can be read only once, logging buffers it and passes a fresh copy on,
' so the inner formatter still gets an unread message. Files are first saved as parsed XML, with a
' plain-text fallback.
Imports System.IO
Imports System.Xml
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher

Namespace NServices.NCommon.NExtensions


  Public Class WcfFormatter
    Implements Global.System.ServiceModel.Dispatcher.IClientMessageFormatter

#Region "enum"

#End Region
#Region "class"

#End Region

#Region "const"

#End Region

#Region "fields"
    ''' <summary>
    ''' Used only to put the operation name into log file names.
    ''' </summary>
    Private _operation As Global.System.ServiceModel.Description.OperationDescription
    Private _formatter As Global.System.ServiceModel.Dispatcher.IClientMessageFormatter
#End Region

#Region "constructors"
    Public Sub New(iOperation As OperationDescription, iFormatter As IClientMessageFormatter)
      _operation = iOperation
      _formatter = iFormatter
    End Sub
#End Region

#Region "properties"

#End Region

#Region "methods"
    Public Function SerializeRequest(iMessageVersion As MessageVersion, iParameters() As Object) As Message Implements IClientMessageFormatter.SerializeRequest
      ' The request is logged after the inner formatter built it, and the buffered copy from mSave
      ' is sent in its place.
      Dim lMessage As Message = _formatter.SerializeRequest(iMessageVersion, iParameters)

      Return mSave(lMessage, "RQ")
    End Function
    Public Function DeserializeReply(iMessage As Message, iParameters() As Object) As Object Implements IClientMessageFormatter.DeserializeReply
      ' The reply is logged first: the inner formatter consumes the message it reads.
      Return _formatter.DeserializeReply(mSave(iMessage, "RS"), iParameters)
    End Function


    ''' <summary>
    ''' A message can be read once, so while logging is on it is buffered: one copy is written and
    ''' another is returned in its place.
    ''' </summary>
    Private Function mSave(iMessage As Message, iType As String) As Message
      If (Settings.pSoapLogEnabled) Then
        ' Integer.MaxValue sets no practical size limit, so the whole message is held in memory
        ' while it is logged.
        Dim lBuffer As MessageBuffer = iMessage.CreateBufferedCopy(Integer.MaxValue)
        iMessage = lBuffer.CreateMessage()
        ' A second copy is turned into text so that the copy being returned stays unread.
        Dim lContent As String = lBuffer.CreateMessage().ToString
        Dim lFileName As String = String.Format("{0:yyyyMMdd-HHmmss-fffffff}", DateTime.Now) + " - " + _operation.Name + "-" + iType + ".xml"
        Dim lFilePath As String = IO.Path.Combine(Settings.pSoapLogFolder, lFileName)

        ' Content that does not parse as XML is written as raw text under the same file name.
        If (mSaveXml(lFilePath, lContent) <> True) Then
          mSaveTxt(lFilePath, lContent)
        End If
      End If
      Return iMessage
    End Function
    ''' <summary>
    ''' Returns False on any failure, which lets the caller fall back to writing plain text.
    ''' </summary>
    Private Function mSaveXml(iFilePath As String, iFileContent As String) As Boolean
      Dim lSuccess As Boolean = False

      Try
        Dim lXml As New Xml.XmlDocument
        ' With no resolver, external resources referenced by the document are not loaded.
        lXml.XmlResolver = Nothing

        lXml.LoadXml(iFileContent)
        lXml.Save(iFilePath)

        lSuccess = True
      Catch lException As Exception
        BRIGHT_Framework_Lib_Log.Log.mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.FAILED, lException)
      End Try

      Return lSuccess
    End Function
    Private Function mSaveTxt(iFilePath As String, iFileContent As String) As Boolean
      Dim lSuccess As Boolean = False

      Try
        Using lStreamWriter As New IO.StreamWriter(iFilePath)
          lStreamWriter.Write(iFileContent)
        End Using

        lSuccess = True
      Catch lException As Exception
        BRIGHT_Framework_Lib_Log.Log.mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.FAILED, lException)
      End Try

      Return lSuccess
    End Function
#End Region

  End Class

End Namespace
