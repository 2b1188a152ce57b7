Imports System.Web
Imports System.Web.SessionState

Namespace NCollectors
Public Class HttpSession

    ''' <summary>
    ''' Lists session entries as "[key:value, ...]". Session is Nothing for handlers without session
    ''' state, and the result is then Nothing. Values are formatted by iDelegate and are not masked.
    ''' </summary>
    Public Shared Function mGet(iDelegate As Http.ValueToString) As String

        Try
            Dim tContext As HttpContext = HttpContext.Current
            If tContext Is Nothing Then
                Return Nothing
            End If

            Dim tSession As HttpSessionState = tContext.Session
            If tSession Is Nothing Then
                Return Nothing
            End If

            Dim tList As New List(Of String)()

            For Each tKey As Object In tSession.Keys
                If tKey IsNot Nothing Then
                    Dim tValue As String = iDelegate(tSession.Item(tKey))
                    tList.Add(String.Format("{0}:{1}", tKey, tValue))
                End If
            Next

            Return "[" + String.Join(", ", tList.ToArray()) + "]"

        Catch tException As Exception

            ' Sorry I caused you this useless exception.

        End Try

        Return Nothing

    End Function

End Class
End Namespace
