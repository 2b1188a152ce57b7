Imports System.IO
Imports DorriVio
Imports DorriVio.NEnums
Imports Xunit

' Starts the FTP stand-in (stubs/ftp/server.py) on a free port, serving a fresh temporary folder.
Public Class FtpServer
    Implements IDisposable
    ''' <summary>
    ''' A new folder per fixture, so each run of the class starts from an empty server root.
    ''' </summary>
    Public ReadOnly pRoot As String = Path.Combine(Path.GetTempPath(), "ftp-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly pUrl As String
    Private ReadOnly _process As Process

    Public Sub New()
        ' Walks up from the test assembly's folder until one contains stubs/ftp/server.py.
        Dim vFolder = Path.GetDirectoryName(New Uri(GetType(FtpServer).Assembly.CodeBase).LocalPath)
        Do Until File.Exists(Path.Combine(vFolder, "stubs/ftp/server.py"))
            vFolder = Path.GetDirectoryName(vFolder)
        Loop
        Directory.CreateDirectory(pRoot)
        ' The arguments are the script, the folder to serve, port 0, the user name and the
        ' password. Standard output is redirected so the URL can be read from it.
        _process = Process.Start(New ProcessStartInfo("/usr/bin/python3", String.Format("""{0}"" ""{1}"" 0 user pw", Path.Combine(vFolder, "stubs/ftp/server.py"), pRoot)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' The first line the script prints is its URL. ReadLine waits for that line, so the server
        ' is listening before any test uses pUrl.
        pUrl = _process.StandardOutput.ReadLine()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' WaitForExit after Kill makes sure the process is gone before the fixture is discarded.
        _process.Kill()
        _process.WaitForExit()
    End Sub
End Class

Public Class FtpTests
    Implements IClassFixture(Of FtpServer)
    Private ReadOnly _server As FtpServer
    Private ReadOnly _ftp As Ftp

    Public Sub New(iServer As FtpServer)
        _server = iServer
        ' xUnit builds a new instance per test, so each test gets its own Ftp object and handlers
        ' added in one test never fire in another.
        _ftp = New Ftp(iServer.pUrl, "user", "pw")
    End Sub

    ''' <summary>
    ''' Maps a remote path onto the local folder the server serves, so tests can prepare and check
    ''' files directly on disk.
    ''' </summary>
    Private Function mLocal(iPath As String) As String
        Return Path.Combine(_server.pRoot, iPath)
    End Function

    <Fact>
    Public Sub ListsAFolderWithSubfoldersAndReadsAmAndPmTimes()
        Directory.CreateDirectory(mLocal("list/sub"))
        File.WriteAllText(mLocal("list/a.txt"), "hello")
        File.WriteAllText(mLocal("list/sub/b.txt"), "b")
        ' One time in the evening and one just after midnight exercise both halves of the day when
        ' listing times are parsed.
        File.SetLastWriteTime(mLocal("list/a.txt"), New Date(2026, 3, 4, 22, 42, 0))
        File.SetLastWriteTime(mLocal("list/sub/b.txt"), New Date(2026, 3, 4, 0, 5, 0))

        ' True lists subfolders too. Keying by pPath lets the asserts pick items by full remote
        ' path.
        Dim vItems = _ftp.mGetFiles("/list", True).ToDictionary(Function(i) i.pPath)

        Assert.Equal({"/list/a.txt", "/list/sub", "/list/sub/b.txt"}, vItems.Keys.OrderBy(Function(k) k, StringComparer.Ordinal))
        Assert.Equal(EListItemType.FOLDER, vItems("/list/sub").pType)
        ' Folders carry no size.
        Assert.Null(vItems("/list/sub").pSize)
        Assert.Equal(5UL, vItems("/list/a.txt").pSize)
        Assert.Equal(New Date(2026, 3, 4, 22, 42, 0), vItems("/list/a.txt").pDateTime)
        Assert.Equal(New Date(2026, 3, 4, 0, 5, 0), vItems("/list/sub/b.txt").pDateTime)
        ' A missing folder gives an empty list, not an exception.
        Assert.Empty(_ftp.mGetFiles("/list/missing"))
    End Sub

    <Fact>
    Public Sub ReadsTheSizeAndDownloadsBytesAndFiles()
        ' 10000 bytes cycling through 0 to 250.
        File.WriteAllBytes(mLocal("down.bin"), Enumerable.Range(0, 10000).Select(Function(i) CByte(i Mod 251)).ToArray())
        Dim vReady = 0
        ' Counts events that have the completion flag set at 100%. Each of the two successful
        ' downloads should raise one.
        AddHandler _ftp.eDownloadStateChange, Sub(p, s, f, r) vReady += If(r AndAlso p = 100, 1, 0)
        Dim vLocal = Path.GetTempFileName()

        Assert.Equal(10000, _ftp.mGetSize("/down.bin"))
        Assert.Equal(File.ReadAllBytes(mLocal("down.bin")), _ftp.mDownload("/down.bin"))
        _ftp.mDownload("/down.bin", vLocal)
        Assert.Equal(File.ReadAllBytes(mLocal("down.bin")), File.ReadAllBytes(vLocal))
        Assert.Equal(2, vReady)
        ' For a missing file, the overload returning bytes gives Nothing, while the overload
        ' writing to a path throws.
        Assert.Null(_ftp.mDownload("/missing.bin"))
        Assert.ThrowsAny(Of Exception)(Sub() _ftp.mDownload("/missing.bin", vLocal))
        ' The failed download leaves the earlier local file unchanged.
        Assert.Equal(File.ReadAllBytes(mLocal("down.bin")), File.ReadAllBytes(vLocal))
    End Sub

    <Fact>
    Public Sub UploadsBytesFilesAndStreamsReportingProgress()
        Dim vBytes = Enumerable.Range(0, 20000).Select(Function(i) CByte(i Mod 7)).ToArray()
        Dim vPercentages As New List(Of Integer)
        ' Completion events are stored as negative numbers so they can be told apart from plain
        ' progress at 100%.
        AddHandler _ftp.eUploadStateChange, Sub(p, s, f, r) vPercentages.Add(If(r, -p, p))
        Dim vLocal = Path.GetTempFileName()
        File.WriteAllBytes(vLocal, vBytes)

        Assert.True(_ftp.mUpload("/bytes.bin", vBytes))
        ' Missing parent folders on the server are created by the upload, and a path without a
        ' leading slash lands in the root.
        Assert.True(_ftp.mUpload("/up/file/a.bin", vLocal))
        Assert.True(_ftp.mUpload("/up/stream/b.bin", New MemoryStream(vBytes)))
        Assert.True(_ftp.mUpload("plain.bin", vLocal))

        Assert.Equal(vBytes, File.ReadAllBytes(mLocal("bytes.bin")))
        Assert.Equal(vBytes, File.ReadAllBytes(mLocal("up/file/a.bin")))
        Assert.Equal(vBytes, File.ReadAllBytes(mLocal("up/stream/b.bin")))
        Assert.Equal(vBytes, File.ReadAllBytes(mLocal("plain.bin")))
        ' Earlier uploads also raise events, so only the last seven, from the final upload, are
        ' compared: rising percentages, then 100, then the completion shown as −100.
        Assert.Equal({0, 20, 41, 61, 82, 100, -100}, vPercentages.Skip(vPercentages.Count - 7))
    End Sub

    <Fact>
    Public Sub CreatesFoldersWithTheirParents()
        ' All three levels are created in one call.
        Assert.True(_ftp.mCreateDirectory("/new/deep/folder"))
        Assert.True(Directory.Exists(mLocal("new/deep/folder")))
    End Sub
End Class
