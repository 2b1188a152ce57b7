' The libraries' example: writes a log entry and reads the day's file back.
Module Program
    Sub Main(iArgs As String())
    End Sub
End Module
