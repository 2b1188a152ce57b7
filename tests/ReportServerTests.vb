Imports BrireTix.NServices
Imports StandIns
Imports Xunit

Public Class ReportServerTests
    Private Shared ReadOnly _host As Host = Host.mStart()

    <Fact>
    Public Sub ListsTheVisibleReportsUnderAPath()
        ' Four catalog items: a visible report, a hidden one (third argument True), a data source
        ' and a linked report one folder deeper.
        Dim vServer = _host.mGet(Of ReportServerHandler)()
        vServer.mAdd("/Sales/Turnover", "Report")
        vServer.mAdd("/Sales/Draft", "Report", True)
        vServer.mAdd("/Sales/Shared", "DataSource")
        vServer.mAdd("/Sales/Year/Summary", "LinkedReport")
        Dim vService As New NReportServer.ReportService()
        vService.mSetUrl(_host.mUrl(Of ReportServerHandler)())

        ' By default only the visible Report directly under the path is listed, by its name
        ' without the path.
        Assert.Equal({"Turnover"}, vService.mGetReports("/Sales"))
        ' With True the deeper linked report is listed too, still by name only.
        Assert.Equal({"Turnover", "Summary"}, vService.mGetReports("/Sales", True))
        Assert.True(vService.mIsAvailable())
    End Sub
End Class
