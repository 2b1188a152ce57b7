Namespace NCollectors
Public Class Stack

    ''' <summary>
    ''' Joins the given exception's stack trace with the current call stack, which includes this
    ''' method and its callers. Only frames that carry source file information are kept.
    ''' </summary>
    Public Shared Function mGet(Optional iException As Exception = Nothing) As String

        ' Because this starts as an empty string, the method never returns Nothing, even when an
        ' exception is caught.
        Dim rStack As String = ""

        Try
            If iException IsNot Nothing AndAlso iException.StackTrace IsNot Nothing Then
                rStack = iException.StackTrace
            End If

            Dim tStackTrace As New StackTrace(True)

            If tStackTrace IsNot Nothing AndAlso tStackTrace.FrameCount > 0 Then

                Dim tStackFrames As StackFrame() = tStackTrace.GetFrames()

                If tStackFrames IsNot Nothing Then

                    ' The dashed separator is added only when an exception trace was already
                    ' written.
                    If rStack.Length > 0 Then
                        rStack &= vbCrLf & "-------------------------------" & vbCrLf
                    End If

                    For Each tStackFrame As StackFrame In tStackFrames
                        ' Frames without a file name, which happens when no debug symbols are
                        ' available, are left out.
                        If tStackFrame.GetFileName() IsNot Nothing Then
                            rStack &= tStackFrame.ToString
                        End If
                    Next

                End If

            End If

        Catch tException As Exception

            ' Sorry I caused you this useless exception.

        End Try

        Return rStack

    End Function

End Class
End Namespace
