Imports System.Web

Namespace NCollectors
Public Class HttpCookie

    ''' <summary>
    ''' Lists request cookies as "[name:value, ...]". It returns Nothing when the context, request
    ''' or cookie collection is missing, or when any step throws.
    ''' </summary>
    Public Shared Function mGet(iDelegate As Http.ValueToString) As String

        Try
            Dim tContext As HttpContext = HttpContext.Current
            If tContext Is Nothing Then
                Return Nothing
            End If

            Dim tRequest As System.Web.HttpRequest = tContext.Request
            If tRequest Is Nothing Then
                Return Nothing
            End If

            Dim tCookies As HttpCookieCollection = tRequest.Cookies
            If tCookies Is Nothing Then
                Return Nothing
            End If

            Dim tList As New List(Of String)()

            For Each tKey As [String] In tCookies.AllKeys
                If Not System.String.IsNullOrEmpty(tKey) Then
                    ' Cookie names that HttpForm.mIsSensitive matches are written as "***", and
                    ' their Value is never read. For example, "ASP.NET_SessionId" contains
                    ' "session" and is masked. Other cookies pass their Value string through
                    ' iDelegate.
                    Dim tValue As String = If(HttpForm.mIsSensitive(tKey), "***", iDelegate(tCookies(tKey).Value))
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
