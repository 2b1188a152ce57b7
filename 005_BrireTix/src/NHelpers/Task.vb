' Wraps a delegate and its arguments so they run on a thread of their own. mStart records the
' owning Monitor and starts mExecute. mExecute keeps either the delegate's return value or the
' exception it threw. It then calls the Monitor's mRelease, so the Monitor's counts advance
' whether the call succeeded or failed.
Imports System.Threading

Namespace NHelpers

  Public Class Task

    Public Delegate Function DMethod(ByVal iObjects() As Object) As Object

    Private _method As DMethod
    Private _paramaters() As Object
    Private _monitor As Monitor
    Private _thread As Thread
    Private _result As Object
    Private _exception As Exception

    Public Sub New(ByVal iMethod As DMethod, ByVal ParamArray iParamaters() As Object)
      _method = iMethod
      _paramaters = iParamaters
    End Sub

    Public Sub mStart(ByVal iMonitor As Monitor)
      _monitor = iMonitor
      _thread = New Thread(AddressOf mExecute)
      _thread.Start()
    End Sub

    Private Sub mExecute()
      Try
        _result = _method(_paramaters)
      Catch vException As Exception
        _exception = vException
      End Try
      ' This sits outside the Try, so a thrown exception cannot skip the release.
      _monitor.mRelease(Me)
    End Sub

    Public ReadOnly Property pResult() As Object
      Get
        Return _result
      End Get
    End Property

    Public ReadOnly Property pException() As Exception
      Get
        Return _exception
      End Get
    End Property

  End Class

End Namespace
