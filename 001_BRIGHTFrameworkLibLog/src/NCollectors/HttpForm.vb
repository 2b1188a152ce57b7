Imports System.Collections.Specialized
Imports System.Web

Namespace NCollectors
Public Class HttpForm

    ''' <summary>
    ''' Lists posted form fields as "[name:value, ...]", using the same Nothing returns and masking
    ''' as the cookie collector.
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

            Dim tForm As NameValueCollection = tRequest.Form
            If tForm Is Nothing Then
                Return Nothing
            End If

            Dim tList As New List(Of String)()

            For Each tKey As [String] In tForm.AllKeys
                ' Skipping null and empty keys here also keeps mIsSensitive from receiving a null
                ' key, which it does not handle.
                If Not System.String.IsNullOrEmpty(tKey) Then
                    ' Sensitive fields become "***" before any formatting, so their raw value is
                    ' never passed to iDelegate.
                    Dim tValue As String = If(mIsSensitive(tKey), "***", iDelegate(tForm(tKey)))
                    tList.Add(String.Format("{0}:{1}", tKey, tValue))
                End If
            Next

            Return "[" + String.Join(", ", tList.ToArray()) + "]"

        Catch tException As Exception

            ' Sorry I caused you this useless exception.

        End Try

        Return Nothing

    End Function

    ' Keys whose values are never logged: passwords, tokens, card data, session and auth cookies.
    Friend Shared Function mIsSensitive(iKey As String) As Boolean
        ' The key is lowercased with the invariant culture, so "Password" and "PASSWORD" both
        ' match.
        Dim tKey As String = iKey.ToLowerInvariant()
        ' The test checks for substrings, so "author" (contains "auth") and "discard" (contains
        ' "card") are masked too.
        Return tKey.Contains("password") OrElse tKey.Contains("passwd") OrElse tKey.Contains("pwd") _
            OrElse tKey.Contains("token") OrElse tKey.Contains("secret") OrElse tKey.Contains("card") _
            OrElse tKey.Contains("cvv") OrElse tKey.Contains("cvc") OrElse tKey.Contains("session") _
            OrElse tKey.Contains("auth")
    End Function

End Class
End Namespace
