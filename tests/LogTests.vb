Imports System.IO
Imports System.Web
Imports BRIGHT_Framework_Lib_Interface
Imports BRIGHT_Framework_Lib_Log
Imports BRIGHT_Framework_Lib_Log.NEnums
Imports BRIGHT_Framework_Lib_Log.NModels
Imports Xunit

''' <summary>
''' Tests in one xUnit collection run one after another. These tests change the static Log.pSettings
''' and HttpContext.Current, and a test running in parallel would see those changes.
''' </summary>
<Collection("Web request")>
Public Class LogTests
    ''' <summary>
    ''' The fixed pId lets the web entry's request variables be checked as the item's key followed
    ''' by this id.
    ''' </summary>
    Private Class Animal
        Implements IIdentifiable
        Public ReadOnly Property pId As String Implements IIdentifiable.pId
            Get
                Return "NL-123"
            End Get
        End Property
    End Class

    Private Shared Function mNewFolder() As String
        ' A fresh GUID-named folder under the temp path keeps each test's day files apart. Setting
        ' pFolder here also redirects every later Log call until another test changes it.
        Log.pSettings.pFolder = Path.Combine(Path.GetTempPath(), "logtest-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Log.pSettings.pFolder)
        Return Log.pSettings.pFolder
    End Function

    Private Shared Function mDayFile(iFolder As String, iDaysAgo As Integer) As String
        ' Day files are named by date as yyyyMMdd plus .xml, so iDaysAgo 0 gives today's file and
        ' 2 gives the file from two days back.
        Return Path.Combine(iFolder, Date.Now.AddDays(-iDaysAgo).ToString("yyyyMMdd") & ".xml")
    End Function

    ' A request with a cookie and an IIdentifiable among its items, as inside ASP.NET (Mono's cookies
    ' read the web configuration, which needs the application's virtual path).
    Private Shared Sub mStartRequest()
        AppDomain.CurrentDomain.SetData(".appVPath", "/")
        HttpContext.Current = New HttpContext(New HttpRequest("", "http://localhost/page.aspx?a=1", "a=1"), New HttpResponse(New StringWriter()))
        HttpContext.Current.Request.Cookies.Add(New System.Web.HttpCookie("session", "abc"))
        HttpContext.Current.Request.Cookies.Add(New System.Web.HttpCookie("theme", "dark"))
        HttpContext.Current.Items("animal") = New Animal()
    End Sub

    <Fact>
    Public Sub WritesReadsAndCleansUpTheDaysFile()
        Dim vFolder = mNewFolder()
        ' These two older day files set up the cleanup check. With pHistory 2, writing is expected
        ' to delete the file three days old and keep the one two days old.
        System.IO.File.WriteAllText(mDayFile(vFolder, 2), "<File />")
        System.IO.File.WriteAllText(mDayFile(vFolder, 3), "<File />")
        Log.pSettings.pHistory = 2
        Try
            Log.mWrite(EState.Error, "written by a test")
            Log.mWrite(EState.Exception, New InvalidOperationException("never thrown"))
        Finally
            ' Restored in Finally so that a failing write cannot leave the shortened history in
            ' place for other tests that share the static settings.
            Log.pSettings.pHistory = 30
        End Try

        Dim vItems = Log.mRead(mDayFile(vFolder, 0)).pItems
        Assert.Contains(vItems, Function(i) i.pMessage = "written by a test" AndAlso i.pState = EState.Error)
        ' Single also proves the exception was written exactly once, with its message used as the
        ' entry's message.
        Dim vException = vItems.Single(Function(i) i.pMessage = "never thrown")
        Assert.Equal(EState.Exception, vException.pState)
        Assert.True(System.IO.File.Exists(mDayFile(vFolder, 2)))
        Assert.False(System.IO.File.Exists(mDayFile(vFolder, 3)))
    End Sub

    <Fact>
    Public Sub WritesAWebEntryWithTheRequestDetailsAndIdentifiables()
        mNewFolder()
        mStartRequest()
        Try
            Log.mWrite(EState.INFO, "inside a request")
        Finally
            ' Cleared even when writing throws, so no later test runs inside this request.
            HttpContext.Current = Nothing
        End Try

        Dim vWeb = Log.mRead(mDayFile(Log.pSettings.pFolder, 0)).pItems.OfType(Of NItems.Web)().Single()
        Assert.Equal("http://localhost/page.aspx?a=1", vWeb.pURL)
        ' The session cookie's value is masked as *** while the other cookie keeps its value.
        ' Entries are joined by a line feed.
        Assert.Equal("session: ***" & vbLf & "theme: dark", vWeb.pVarCookie)
        Assert.Equal("animal: NL-123", vWeb.pVarRequest)
    End Sub

    <Fact>
    Public Sub CollectsDiagnosticText()
        mStartRequest()
        Dim vHttp As String
        Try
            vHttp = NCollectors.Http.mGet()
        Finally
            HttpContext.Current = Nothing
        End Try

        Assert.Contains("Url: http://localhost/page.aspx?a=1", vHttp)
        Assert.Contains("Cookie: [session:***, theme:dark]", vHttp)
        Assert.Contains("Request: [animal:NL-123]", vHttp)
        ' Outside a request the collector returns Nothing, not empty text.
        Assert.Null(NCollectors.Http.mGet())
        Assert.Contains("BRIGHTFrameworkLibLog (", NCollectors.Assembly.mGet())
        Try
            Throw New InvalidOperationException()
        Catch vException As Exception
            ' The stack text comes from the caught exception, so it names this test method.
            Assert.Contains("CollectsDiagnosticText", NCollectors.Stack.mGet(vException))
        End Try
    End Sub

    <Fact>
    Public Sub WritesIntoTheLogFolderBesideTheAssemblyByDefault()
        ' With no folder set, Log is expected to fall back to a Log folder beside its assembly;
        ' the expected path is built here from the assembly's CodeBase in the same way.
        Log.pSettings.pFolder = Nothing
        Dim vFolder = Path.Combine(Path.GetDirectoryName(New Uri(GetType(Log).Assembly.CodeBase).LocalPath), "Log")

        ' A GUID message picks this test's entry out of a default day file that other runs may
        ' also have written to.
        Dim vMessage = Guid.NewGuid().ToString()

        Log.mWrite(EState.OK, vMessage)

        Assert.Contains(Log.mRead(mDayFile(vFolder, 0)).pItems, Function(i) i.pMessage = vMessage)
    End Sub
End Class
