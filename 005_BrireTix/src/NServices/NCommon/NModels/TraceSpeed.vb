Namespace NServices.NCommon.NModels
  ''' <summary>
  ''' This measures transfer progress: bytes done against an expected total, timed from construction
  ''' or from a reset pTimeBegin.
  ''' </summary>
  Public Class TraceSpeed : Inherits EventArgs

    '==== Declarations ====
    Private _bytesTotal As ULong
    Private _bytesFinished As ULong
    Private _timeBegin As Date
    Private _timeEnd As Nullable(Of Date)


    '==== Constructor ====
    Public Sub New()
      ' Timing starts when the object is created, unless pTimeBegin is set later.
      _timeBegin = Date.Now
    End Sub


    '==== Public ====
    Public Function mGetBytesPerSecond() As ULong
      ' This is the average rate from the start until pTimeEnd, or until now while pTimeEnd is
      ' unset. CInt rounds the elapsed seconds, so 5000 bytes over 2.4 s counts as 2 s and gives
      ' 2500. Under half a second rounds to 0 and gives 0.
      Dim result As ULong = 0
      Dim timeBegin As Date = _timeBegin
      Dim timeEnd As Date = Date.Now

      If _timeEnd.HasValue Then timeEnd = _timeEnd.Value

      ' Math.Abs keeps the count positive even when the end time lies before the start.
      Dim seconds As Integer = CInt(Math.Abs((timeBegin - timeEnd).TotalSeconds))
      If seconds > 0 Then result = CULng(_bytesFinished / seconds)

      Return result
    End Function

    Public Function mGetExpectedTime() As TimeSpan
      Dim result As New TimeSpan
      ' Remaining bytes are clamped to 0 when finished exceeds total, which avoids ULong
      ' underflow.
      Dim bytesLeft As ULong = If(_bytesTotal > _bytesFinished, _bytesTotal - _bytesFinished, 0UL)
      Dim bytesPerSecond As ULong = mGetBytesPerSecond()

      ' For example, 3000 bytes left at 1000 bytes per second gives 3 seconds. A zero rate leaves
      ' a zero TimeSpan.
      If bytesPerSecond > 0 Then result = New TimeSpan(0, 0, CInt(bytesLeft / bytesPerSecond))

      Return result
    End Function


    '==== Properties ====
    Public Property pBytesTotal As ULong
      Get
        Return _bytesTotal
      End Get
      Set(value As ULong)
        _bytesTotal = value
      End Set
    End Property
    Public Property pBytesFinished As ULong
      Get
        Return _bytesFinished
      End Get
      Set(value As ULong)
        _bytesFinished = value
      End Set
    End Property
    Public Property pTimeBegin As Date
      Get
        Return _timeBegin
      End Get
      Set(value As Date)
        _timeBegin = value
      End Set
    End Property
    Public Property pTimeEnd As Nullable(Of Date)
      Get
        Return _timeEnd
      End Get
      Set(value As Nullable(Of Date))
        _timeEnd = value
      End Set
    End Property
  End Class
End Namespace
