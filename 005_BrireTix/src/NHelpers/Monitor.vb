' Runs queued Task objects with no more than a set number at once. mAdd queues tasks as not yet
' started. mStart spawns a dispatcher thread that marks each unstarted task as started and
' launches it while the running count is below the maximum. Each Task calls mRelease when it ends,
' moving one count from running to ready. The counters and started flags are changed under a lock
' on the Monitor instance.
Imports System.Threading

Namespace NHelpers

  Public Class Monitor

    Private _max As Integer
    ''' <summary>
    ''' A task's value becomes True once the dispatcher has handed it to its own thread.
    ''' </summary>
    Private _tasks As IDictionary(Of Task, Boolean)

    Private _thread As Thread
    Private _countAll As Integer
    Private _countRunning As Integer
    Private _countReady As Integer

    Public Sub New(ByVal iMax As Integer)
      _max = iMax
      _tasks = New Dictionary(Of Task, Boolean)()
    End Sub

    Public Sub mAdd(ByVal iMethod As Task.DMethod, ByVal ParamArray iParameters() As Object)
      Dim pTask As Task = New Task(iMethod, iParameters)
      SyncLock Me
        _tasks.Add(pTask, False)
        _countAll += 1
      End SyncLock
    End Sub

    Public Sub mStart(Optional ByVal iAsync As Boolean = True)
      _thread = New Thread(AddressOf mExecute)
      _thread.Start()
      If iAsync = False Then
        ' Open tasks reach zero only after every added task has called mRelease, which Task does
        ' even after an exception.
        While pCountOpen > 0
          Thread.Sleep(100)
        End While
      End If
    End Sub

    Public Sub mRelease(ByVal iTask As Task)
      SyncLock Me
        _countRunning -= 1
        _countReady += 1
      End SyncLock
    End Sub

    Private Sub mExecute()
      While True
        Dim pTask As Task = Nothing
        SyncLock Me
          ' At capacity no task is taken, so the loop sleeps 100 ms and checks again.
          If _countRunning < _max Then
            pTask = _tasks.Where(Function(q) q.Value = False).Select(Function(q) q.Key).FirstOrDefault()
            If pTask Is Nothing Then
              ' With no unstarted task left the dispatcher ends, so tasks added afterwards need
              ' another mStart.
              Exit While
            Else
              _tasks(pTask) = True
              _countRunning += 1
            End If
          End If
        End SyncLock
        If pTask IsNot Nothing Then
          pTask.mStart(Me)
        Else
          Thread.Sleep(100)
        End If
      End While
    End Sub

    Public Function mGetResults() As IList(Of Object)
      Dim pResults As IList(Of Object) = New List(Of Object)()
      For Each pTask In _tasks
        ' A task that failed or has not finished contributes Nothing.
        pResults.Add(pTask.Key.pResult)
      Next
      Return pResults
    End Function

    Public ReadOnly Property pCountAll() As Integer
      Get
        Return _countAll
      End Get
    End Property

    Public ReadOnly Property pCountOpen() As Integer
      Get
        ' Example: 5 tasks added and 3 released leaves 2 open.
        Return (_countAll - _countReady)
      End Get
    End Property

    Public ReadOnly Property pCountRunning() As Integer
      Get
        Return _countRunning
      End Get
    End Property

    Public ReadOnly Property pCountReady() As Integer
      Get
        Return _countReady
      End Get
    End Property

  End Class

End Namespace
