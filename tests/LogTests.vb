Imports System.IO
Imports BRIGHT_Framework_Lib_Log
Imports BRIGHT_Framework_Lib_Log.NEnums
Imports Xunit

Public Class LogTests
    <Fact>
    Public Sub WritesAnEntryIntoTheDaysFile()
        Log.pSettings.pFolder = Path.Combine(Path.GetTempPath(), "logtest-" & Guid.NewGuid().ToString("N"))
        Dim vItem = Log.mWrite(EState.OK, "written by a test")
        Assert.NotNull(vItem)
        Assert.NotEmpty(Directory.GetFiles(Log.pSettings.pFolder))
    End Sub
End Class
