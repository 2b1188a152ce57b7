' Hooks into client SOAP calls to measure and log their traffic. ChainStream swaps the network
' stream for a memory stream. After serialization, the request is copied from memory to the
' network; before deserialization, the response is copied from the network into memory. Along the
' way it counts bytes in TraceSpeed objects and, when logging is enabled, saves each message to a
' file. ProcessMessage links the extension to a traceable service and raises the shared
' StateChange event around every stage and after each copied block.
Imports System.Xml
Imports BrireTix.NServices.NCommon.NModels

Namespace NServices.NCommon.NExtensions

  Public Class TraceExtension
    Inherits Web.Services.Protocols.SoapExtension

#Region "delegates"
    Public Delegate Sub StateChangeEventHandler(iSender As Object, iEventArgs As EventArgs)
#End Region

#Region "class"

#End Region

#Region "enum"

    Private Enum EDirection
      UPLOAD = 0
      DOWNLOAD = 1
    End Enum

#End Region

#Region "const"

#End Region

#Region "fields"
    ''' <summary>
    ''' _streamOld is the stream the framework passed in, on the network side; _streamNew is the
    ''' memory stream handed back in its place.
    ''' </summary>
    Private _service As NInterfaces.IService,
                        _streamOld As IO.Stream,
            _streamNew As IO.Stream,
            _state As Web.Services.Protocols.SoapMessageStage,
            _upload As TraceSpeed,
            _download As TraceSpeed

#Region "events"
    ''' <summary>
    ''' The event is shared, so handlers receive notifications from every extension instance and
    ''' must tell calls apart by the sender.
    ''' </summary>
    Public Shared Event StateChange As StateChangeEventHandler
#End Region

#End Region

#Region "constructors"

#End Region

#Region "properties"

#End Region

#Region "methods"

#Region "SoapExtention"
    ''' <summary>
    ''' The serializer writes the request into the returned memory stream, and the deserializer
    ''' reads the response from it; the real stream is kept for copying.
    ''' </summary>
    Public Overrides Function ChainStream(iStream As IO.Stream) As IO.Stream
      Dim lStream As New IO.MemoryStream

      _streamOld = iStream
      _streamNew = lStream

      Return lStream
    End Function
    ''' <summary>
    ''' No per-method or per-type configuration is used, so both initializer overloads return
    ''' Nothing and Initialize does nothing.
    ''' </summary>
    Public Overrides Function GetInitializer(serviceType As Type) As Object
      Return Nothing
    End Function
    Public Overrides Function GetInitializer(methodInfo As System.Web.Services.Protocols.LogicalMethodInfo, attribute As System.Web.Services.Protocols.SoapExtensionAttribute) As Object
      Return Nothing
    End Function
    Public Overrides Sub Initialize(initializer As Object)

    End Sub
    Public Overrides Sub ProcessMessage(iMessage As Web.Services.Protocols.SoapMessage)
      ' Only client messages expose the calling proxy, which leads through ISoapService.pService
      ' to the service that can receive this extension.
      If (TypeOf iMessage Is Web.Services.Protocols.SoapClientMessage) Then
        Dim lMessage As Web.Services.Protocols.SoapClientMessage = DirectCast(iMessage, Web.Services.Protocols.SoapClientMessage)

        If (TypeOf lMessage.Client Is NInterfaces.ISoapService) Then
          _service = DirectCast(lMessage.Client, NInterfaces.ISoapService).pService

          If (TypeOf _service Is NInterfaces.ITracable) Then
            DirectCast(_service, NInterfaces.ITracable).pTraceExtension = Me
          End If
        End If
      End If

      _state = iMessage.Stage
      ' Raised both before and after the stage handler, so listeners see the stage start and end;
      ' the speed objects are Nothing until their stage creates them.
      mRaiseChanged()

      Select Case iMessage.Stage
        Case Web.Services.Protocols.SoapMessageStage.BeforeSerialize : mProcessSerializeBefore(iMessage)
        Case Web.Services.Protocols.SoapMessageStage.AfterSerialize : mProcessSerializeAfter(iMessage)
        Case Web.Services.Protocols.SoapMessageStage.BeforeDeserialize : mProcessDeserializeBefore(DirectCast(iMessage, Web.Services.Protocols.SoapClientMessage))
        Case Web.Services.Protocols.SoapMessageStage.AfterDeserialize : mProcessDeserializeAfter(DirectCast(iMessage, Web.Services.Protocols.SoapClientMessage))
      End Select

      mRaiseChanged()

    End Sub
#End Region


    Private Sub mProcessSerializeBefore(iMessage As Web.Services.Protocols.SoapMessage)


    End Sub
    Private Sub mProcessSerializeAfter(iMessage As Web.Services.Protocols.SoapMessage)
      _upload = New TraceSpeed

      ' The total is the length of the serialized request already held in memory.
      If (_streamNew.CanRead) Then
        _upload.pBytesTotal = CULng(_streamNew.Length)
      End If

      ' mSave rewinds the memory stream to position 0 even when logging is off; without that, the
      ' copy would start at the end and send nothing.
      mSave(_streamNew, iMessage, "RQ")
      mCopyStream(_streamNew, _streamOld, _upload)

      _upload.pTimeEnd = Date.Now
    End Sub
    Private Sub mProcessDeserializeBefore(iMessage As Web.Services.Protocols.SoapClientMessage)
      _download = New TraceSpeed

      ' The length comes from the content-length header that Index recorded in GetWebResponse;
      ' without it the total keeps the TraceSpeed default.
      If (TypeOf iMessage.Client Is NBSSupport.NServices.Index AndAlso CType(iMessage.Client, NBSSupport.NServices.Index).pLengthResponse.HasValue) Then
        _download.pBytesTotal = CType(iMessage.Client, NBSSupport.NServices.Index).pLengthResponse.Value
      End If

      mCopyStream(_streamOld, _streamNew, _download)
      ' Saving after the copy also rewinds the memory stream, so the deserializer reads the
      ' response from its start.
      mSave(_streamNew, iMessage, "RS")

      _download.pTimeEnd = Date.Now
    End Sub
    Private Sub mProcessDeserializeAfter(iMessage As Web.Services.Protocols.SoapClientMessage)

    End Sub

    Private Sub mCopyStream(iStreamFrom As IO.Stream, iStreamTo As IO.Stream, iTraceSpeed As TraceSpeed)
      ' A VB array bound of 2048 gives 2049 bytes per read; the loop stops when Read returns 0.
      Dim lBuffer(2048) As Byte
      Dim lReadCount As Integer = 0

      Do
        lReadCount = iStreamFrom.Read(lBuffer, 0, lBuffer.Length)

        If (Not lReadCount > 0) Then Exit Do

        iStreamTo.Write(lBuffer, 0, lReadCount)
        iTraceSpeed.pBytesFinished += lReadCount

        ' Errors thrown by event handlers are logged and swallowed, so a failing listener cannot
        ' abort the transfer.
        Try
          mRaiseChanged()
        Catch lException As Exception
          BRIGHT_Framework_Lib_Log.Log.mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.FAILED, lException)
        End Try
      Loop

      iStreamTo.Flush()
    End Sub
    Private Sub mSave(iStream As IO.Stream, iMessage As Web.Services.Protocols.SoapMessage, iType As String)
      iStream.Position = 0

      If (Settings.pSoapLogEnabled) Then
        ' The reader is left undisposed because disposing it would also close the stream that is
        ' still needed afterwards.
        Dim lContent As String = New IO.StreamReader(iStream).ReadToEnd
        ' The name joins a timestamp with seven fractional-second digits, the web method name and
        ' RQ or RS.
        Dim lFileName As String = String.Format("{0:yyyyMMdd-HHmmss-fffffff}", DateTime.Now) + " - " + iMessage.MethodInfo.Name + "-" + iType + ".xml"
        Dim lFilePath As String = IO.Path.Combine(Global.BrireTix.NServices.Settings.pSoapLogFolder, lFileName)

        ' XML that does not parse is still written, as raw text under the same .xml name.
        If (mSaveXml(lFilePath, lContent) <> True) Then
          mSaveTxt(lFilePath, lContent)
        End If

        iStream.Position = 0
      End If
    End Sub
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

    Private Sub mRaiseChanged()
      ' The event arguments carry the current stage and both speed objects as they are at this
      ' moment.
      RaiseEvent StateChange(Me, New TraceEventArgs(_state, _upload, _download))
    End Sub

#End Region

  End Class

End Namespace
