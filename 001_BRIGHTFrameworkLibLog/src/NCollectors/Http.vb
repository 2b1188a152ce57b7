Imports System.Text
Imports System.Web
Imports BRIGHT_Framework_Lib_Interface

Namespace NCollectors
''' <summary>
''' Gathers a multi-line text snapshot of the current web request, with one "Label: value" line each
''' for the URL, the handler type and the five value collectors.
''' </summary>
Public Class Http

    ''' <summary>
    ''' Every collector receives a function with this shape, so all of them format their values in
    ''' the same way.
    ''' </summary>
    Public Delegate Function ValueToString(ByVal iObject As Object) As String

    Public Shared Function mGet() As String

        Try
            Dim tContext As HttpContext = HttpContext.Current
            If tContext Is Nothing Then
                ' Outside an HTTP request there is nothing to collect. If any step throws, the
                ' method also returns Nothing.
                Return Nothing
            End If

            Dim tRequest As System.Web.HttpRequest = tContext.Request
            Dim tHandler As IHttpHandler = tContext.Handler

            Dim tStringBuilder As New StringBuilder()
            tStringBuilder.AppendLine(String.Format("Url: {0}", If(tRequest IsNot Nothing AndAlso tRequest.Url IsNot Nothing, tRequest.Url.ToString(), Nothing)))
            tStringBuilder.AppendLine(String.Format("Handler: {0}", If(tHandler IsNot Nothing, tHandler.[GetType]().FullName, Nothing)))
            ' Each collector gets mValueToString as its formatter. A collector that returns
            ' Nothing leaves the text after the colon empty.
            tStringBuilder.AppendLine(String.Format("Application: {0}", NCollectors.HttpApplication.mGet(AddressOf mValueToString)))
            tStringBuilder.AppendLine(String.Format("Cookie: {0}", NCollectors.HttpCookie.mGet(AddressOf mValueToString)))
            tStringBuilder.AppendLine(String.Format("Form: {0}", NCollectors.HttpForm.mGet(AddressOf mValueToString)))
            tStringBuilder.AppendLine(String.Format("Request: {0}", NCollectors.HttpRequest.mGet(AddressOf mValueToString)))
            tStringBuilder.AppendLine(String.Format("Session: {0}", NCollectors.HttpSession.mGet(AddressOf mValueToString)))
            Return tStringBuilder.ToString()

        Catch tException As Exception

            ' Sorry I caused you this useless exception.

        End Try

        Return Nothing

    End Function

    ''' <summary>
    ''' Starts from ToString. Arrays and IList values are rewritten as their formatted elements in
    ''' braces, and IIdentifiable values become their pId.
    ''' </summary>
    Private Shared Function mValueToString(ByVal iValue As Object) As String

        Dim tValue As String = Nothing

        Try
            If iValue Is Nothing Then
                Return Nothing
            End If

            tValue = iValue.ToString()

            If iValue.[GetType]().IsArray OrElse GetType(IList).IsAssignableFrom(iValue.[GetType]()) Then

                Dim tArray As New List(Of String)()
                For Each vItem In iValue

                    ' At most ten elements are kept. Twelve items 1..12 give "{1, 2, 3, 4, 5, 6,
                    ' 7, 8, 9, 10, ...}", while exactly ten give no "...".
                    If tArray.Count >= 10 Then
                        tArray.Add("...")
                        Exit For
                    End If

                    ' Nested lists are formatted recursively, and each level is cut to ten
                    ' elements.
                    tArray.Add(mValueToString(vItem))
                Next
                tValue = String.Format("{{{0}}}", System.String.Join(", ", tArray.ToArray()))
            End If

            ' This check runs after the list check, so an identifiable list is reported by pId
            ' instead of by its elements.
            If GetType(IIdentifiable).IsAssignableFrom(iValue.GetType()) Then
                tValue = DirectCast(iValue, IIdentifiable).pId
            End If

        Catch tException As Exception

            ' Sorry I caused you this useless exception.

        End Try

        ' If formatting throws partway, the value already computed is returned, which is at least
        ' the plain ToString result.
        Return tValue

    End Function

End Class
End Namespace
