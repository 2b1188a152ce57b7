Imports BRIGHT_Framework_Lib_Log
Imports BRIGHT_Framework_Lib_Log.NEnums
Imports System.Web.Services.Protocols

Namespace NServices.NCommon.NModels
  ''' <summary>
  ''' These arguments describe progress of a SOAP call. They combine the message stage with separate
  ''' upload and download TraceSpeed measurements, either of which may be Nothing.
  ''' </summary>
  Public Class TraceEventArgs : Inherits EventArgs

    '==== Declarations ====
    Private _state As SoapMessageStage
    Private _traceUpload As TraceSpeed
    Private _traceDownload As TraceSpeed


    '==== Constructor ====
    Public Sub New(ByVal iState As SoapMessageStage, ByVal iUpload As TraceSpeed, ByVal iDownload As TraceSpeed)
      _state = iState
      _traceUpload = iUpload
      _traceDownload = iDownload
    End Sub


    '==== Public ====
    Public Overrides Function ToString() As String
      ' A stage outside the four cases keeps this text. Any formatting exception is logged, and
      ' this default is returned instead.
      Dim result As String = "Step - Unknown"

      Try
        Select Case _state
          Case SoapMessageStage.BeforeSerialize : result = String.Format("Step 1/4 - {0:0}% - Preparing request..", pPercentage, pSpeedDownload / 1024)
          ' Speed is shown in kB/s. For example, 2048 bytes per second prints "2.0kB/s", and the
          ' remaining time prints as hours:minutes:seconds.
          Case SoapMessageStage.AfterSerialize : result = String.Format("Step 2/4 - {0:0}% - Sending request ({1:0.0}kB/s) ready in {2:hh\:mm\:ss}..", pPercentage, pSpeedUpload / 1024, pExpectUpload)
          Case SoapMessageStage.BeforeDeserialize : result = String.Format("Step 3/4 - {0:0}% - Receiving response ({1:0.0}kB/s) ready in {2:hh\:mm\:ss}..", pPercentage, pSpeedDownload / 1024, pExpectDownload)
          Case SoapMessageStage.AfterDeserialize : result = String.Format("Step 4/4 - {0:0}% - Processing response..", pPercentage, pSpeedDownload / 1024)
        End Select
      Catch ex As Exception
        Log.mWrite(EState.Exception, ex)
      End Try

      Return result
    End Function


    '==== Private ====
    Private Function mGetPercentage() As Integer
      ' Each stage has a fixed base of 0, 25, 50 or 75 percent. That base is replaced by the real
      ' byte ratio of the matching direction when its total is known. For example, 600 of 1200
      ' uploaded bytes at AfterSerialize gives 50 instead of 25.
      Dim result As Integer = 0

      Select Case _state
        Case SoapMessageStage.BeforeSerialize : result = 0
        Case SoapMessageStage.AfterSerialize : result = 25
        Case SoapMessageStage.BeforeDeserialize : result = 50
        Case SoapMessageStage.AfterDeserialize : result = 75
      End Select

      If _state = SoapMessageStage.BeforeSerialize OrElse _state = SoapMessageStage.AfterSerialize Then
        If _traceUpload IsNot Nothing AndAlso _traceUpload.pBytesTotal > 0 Then
          ' If more bytes are finished than the total, the ratio exceeds 100.
          result = CInt((_traceUpload.pBytesFinished / _traceUpload.pBytesTotal) * 100)
        End If
      End If

      If _state = SoapMessageStage.BeforeDeserialize OrElse _state = SoapMessageStage.AfterDeserialize Then
        If _traceDownload IsNot Nothing AndAlso _traceDownload.pBytesTotal > 0 Then
          result = CInt((_traceDownload.pBytesFinished / _traceDownload.pBytesTotal) * 100)
        End If
      End If

      Return result
    End Function


    '==== Properties ====
    Public ReadOnly Property pState As SoapMessageStage
      Get
        Return _state
      End Get
    End Property
    Public ReadOnly Property pSpeedUpload As ULong
      Get
        ' Nothing assigned to a ULong is 0, so a missing trace reports zero speed.
        Dim result As ULong = Nothing

        If _traceUpload IsNot Nothing Then result = _traceUpload.mGetBytesPerSecond()

        Return result
      End Get
    End Property
    Public ReadOnly Property pExpectUpload As TimeSpan
      Get
        ' Without a trace, the expected time is a zero TimeSpan.
        Dim result As New TimeSpan
        If _traceUpload IsNot Nothing Then result = _traceUpload.mGetExpectedTime()
        Return result
      End Get
    End Property
    Public ReadOnly Property pSpeedDownload As ULong
      Get
        Dim result As ULong = Nothing

        If _traceDownload IsNot Nothing Then result = _traceDownload.mGetBytesPerSecond()

        Return result
      End Get
    End Property
    Public ReadOnly Property pExpectDownload As TimeSpan
      Get
        Dim result As New TimeSpan
        If _traceDownload IsNot Nothing Then result = _traceDownload.mGetExpectedTime()
        Return result
      End Get
    End Property
    Public ReadOnly Property pPercentage As UInt16
      Get
        ' The value is never negative here, because both byte counts are ULong.
        Return CUShort(mGetPercentage)
      End Get
    End Property
  End Class
End Namespace
