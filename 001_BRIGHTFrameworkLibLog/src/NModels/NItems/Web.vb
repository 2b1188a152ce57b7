Imports System.Text
Imports System.Web
Imports System.Web.SessionState
Imports BRIGHT_Framework_Lib_Interface

Namespace NModels.NItems
    ''' <summary>
    ''' Class that represents a Web Log Item
    ''' </summary>
    ''' <remarks></remarks>
    Public Class Web
        Inherits Item

        ''' <summary>
        ''' Each of these six strings is filled once by mInitDetails and stays Nothing when there is
        ''' no current request or when its source collection is Nothing.
        ''' </summary>
        Private _url As String
        Private _varApplication As String
        Private _varSession As String
        Private _varCookie As String
        Private _varRequest As String
        Private _varForm As String

        ''' <summary>
        ''' The snapshot is taken while the item is being constructed, so it must be created on the
        ''' thread that is serving the request; elsewhere HttpContext.Current is Nothing and every
        ''' field is left unset.
        ''' </summary>
        Public Sub New()
            mInitDetails()
        End Sub

        ''' <summary>
        ''' Init all details of the Log Item
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub mInitDetails()
            Dim vContext As HttpContext = HttpContext.Current

            ' Leaving here skips all capture, so callers must accept a Web item whose properties
            ' are all Nothing.
            If vContext Is Nothing Then Exit Sub
            If vContext.Request Is Nothing Then Exit Sub

            'Url
            Me._url = System.Web.HttpContext.Current.Request.Url.OriginalString

            'Variables in Application
            If vContext.Application IsNot Nothing Then
                ' Starting from an empty string lets the Length test put a newline before every
                ' entry except the first. For example, application keys A=1 and B=2 give "A: 1"
                ' and "B: 2" on two lines, with no trailing newline.
                Me._varApplication = ""

                For Each vKey In vContext.Application.Keys
                    Me._varApplication += If(Me._varApplication.Length > 0, vbNewLine, "")
                    Me._varApplication += vKey.ToString() & ": " & mValueToString(vContext.Application(vKey))
                Next
            End If

            'Variables in Session
            If vContext.Session IsNot Nothing Then
                ' Builds the same "key: value" lines as the other scopes, only with a
                ' StringBuilder instead of string concatenation.
                Dim vVarSession As New StringBuilder

                For Each vKey In vContext.Session.Keys
                    If vVarSession.Length > 0 Then vVarSession.Append(vbNewLine)
                    vVarSession.Append(vKey.ToString() & ": " & mValueToString(vContext.Session(vKey)))
                Next

                Me._varSession = vVarSession.ToString()
            End If

            'Variables in Cookies
            If vContext.Request.Cookies IsNot Nothing Then
                Me._varCookie = ""

                For Each vKey In vContext.Request.Cookies.AllKeys
                    Me._varCookie += If(Me._varCookie.Length > 0, vbNewLine, "")
                    ' When NCollectors.HttpForm.mIsSensitive returns True for the cookie name, the
                    ' value is written as *** and never passed through mValueToString.
                    Me._varCookie += vKey.ToString() & ": " & If(NCollectors.HttpForm.mIsSensitive(vKey), "***", mValueToString(vContext.Request.Cookies(vKey).Value))
                Next
            End If

            'Variables in Request
            If vContext IsNot Nothing Then
                ' Despite the Request name, this scope lists HttpContext.Items, the per-request
                ' item dictionary, not the query string or headers.
                Me._varRequest = ""

                For Each vKey In vContext.Items.Keys
                    Me._varRequest += If(Me._varRequest.Length > 0, vbNewLine, "")
                    Me._varRequest += vKey.ToString() & ": " & mValueToString(vContext.Items(vKey))
                Next
            End If

            'Variables in Form (only has values in Postback)
            If vContext.Request.Form IsNot Nothing Then
                Dim vVarForm As New StringBuilder
                ' The flag decides when to write a separator, so that skipped Nothing keys never
                ' leave an empty line or a leading newline.
                Dim vFirstTime As Boolean = True

                For Each vKey In vContext.Request.Form.AllKeys
                    ' A form collection can hold entries without a name under a Nothing key. These
                    ' are skipped so that vKey.ToString() is never called on Nothing.
                    If vKey Is Nothing Then Continue For

                    If vFirstTime Then : vFirstTime = False
                    Else : vVarForm.Append(vbNewLine)
                    End If
                    ' Form(vKey) joins repeated fields with commas, so two inputs named x holding
                    ' 1 and 2 log as "x: 1,2". Sensitive names are masked the same way as cookies.
                    vVarForm.Append(vKey.ToString() & ": " & If(NCollectors.HttpForm.mIsSensitive(vKey), "***", mValueToString(vContext.Request.Form(vKey))))
                Next

                Me._varForm = vVarForm.ToString()
            End If
        End Sub

        ''' <summary>
        ''' Format Object to String
        ''' </summary>
        ''' <param name="iObject">Object to format</param>
        ''' <returns>String formatted</returns>
        ''' <remarks></remarks>
        Private Function mValueToString(ByVal iObject As Object) As String
            Dim vIObject As Object
            Dim vResult As String = Nothing

            ' Nothing comes back as Nothing. The callers join it with &, which treats it as empty,
            ' so the line reads just "key: ".
            If iObject Is Nothing Then Return vResult

            'Formats Array
            If iObject.GetType().IsArray OrElse GetType(IList).IsAssignableFrom(iObject.GetType()) Then
                ' Arrays and ILists are rendered as each element followed by its type name in
                ' brackets, joined by ", ". For example, an Integer array holding 1 and 2 becomes
                ' "{1[Int32], 2[Int32]}". The separator test uses Length > 1 because the opening
                ' brace already counts as one character.
                vResult = "{"

                For Each vIObject In DirectCast(iObject, IEnumerable)
                    vResult += If(vResult.Length > 1, ", ", "")
                    vResult += If(vIObject IsNot Nothing, vIObject.ToString() & "[" & vIObject.GetType().Name & "]", "")
                Next

                vResult += "}"
            End If

            'Formats IIdentifiable
            If vResult Is Nothing AndAlso GetType(IIdentifiable).IsAssignableFrom(iObject.GetType()) Then
                vResult = DirectCast(iObject, IIdentifiable).pId
            End If

            'Formats any object
            If vResult Is Nothing Then
                ' Any remaining value falls back to ToString.
                vResult = iObject.ToString()
            End If

            Return vResult
        End Function

        ''' <summary>
        ''' URL of request
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property pURL As String
            Get
                ' Holds Request.Url.OriginalString as captured at construction, unless the setter
                ' has replaced it.
                Return Me._url
            End Get
            Set(ByVal iValue As String)
                Me._url = iValue
            End Set
        End Property

        ''' <summary>
        ''' Variables in scope Application
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property pVarApplication As String
            Get
                Return Me._varApplication
            End Get
            Set(ByVal iValue As String)
                Me._varApplication = iValue
            End Set
        End Property

        ''' <summary>
        ''' Variables in scope Session
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property pVarSession As String
            Get
                ' Holds the session lines, or Nothing when the request had no session state.
                Return Me._varSession
            End Get
            Set(ByVal iValue As String)
                Me._varSession = iValue
            End Set
        End Property

        ''' <summary>
        ''' Variables in scope Cookie
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property pVarCookie As String
            Get
                Return Me._varCookie
            End Get
            Set(ByVal iValue As String)
                Me._varCookie = iValue
            End Set
        End Property

        ''' <summary>
        ''' Variables in scope Request
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property pVarRequest As String
            Get
                Return Me._varRequest
            End Get
            Set(ByVal iValue As String)
                Me._varRequest = iValue
            End Set
        End Property

        ''' <summary>
        ''' Variables in scope Form
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property pVarForm As String
            Get
                ' Holds the form lines. These are only non-empty when the request carried posted
                ' form data.
                Return Me._varForm
            End Get
            Set(ByVal iValue As String)
                Me._varForm = iValue
            End Set
        End Property
    End Class
End Namespace
