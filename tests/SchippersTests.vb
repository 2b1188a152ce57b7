Imports BrireTix.NServices.NSchippers
Imports BrireTix.NServices.NSchippers.NModels
Imports StandIns
Imports Xunit

Public Class SchippersTests
    Private Shared ReadOnly _host As Host = Host.mStart()
    Private Shared ReadOnly _day As New Date(2024, 3, 5)

    ''' <summary>
    ''' The shared constructor runs after the shared field initialisers, so _host and _day are
    ''' already set; it adds six readings for handheld 7, one minute apart from 10:00:30 (TAG0 to
    ''' TAG5), and one reading for handheld 8 at 10:00.
    ''' </summary>
    Shared Sub New()
        Dim vHandler = _host.mGet(Of Schippers)()
        For i = 0 To 5
            vHandler.mAdd(_day.AddHours(10).AddSeconds(30 + 60 * i), "TAG" & i, 7, "HH-7")
        Next
        vHandler.mAdd(_day.AddHours(10), "TAG-8", 8, "HH-8")
    End Sub

    Private Shared Function mService(Optional iPassword As String = "schippers") As Service
        Dim vService As New Service()
        vService.mSetUrl(_host.mUrl(Of Schippers)())
        vService.mSetAuthentication("schippers", iPassword)
        Return vService
    End Function

    <Fact>
    Public Sub GetsTheReadersData()
        ' The 10:02 to 10:04 window holds TAG2 at 10:02:30 and TAG3 at 10:03:30, and 150 seconds
        ' after 10:00 is TAG2's time.
        Dim vData = mService().mGetData(New DataRequest With {.handheld = 7, .from = _day.AddHours(10).AddMinutes(2), .till = _day.AddHours(10).AddMinutes(4)})
        Assert.Equal({"TAG2", "TAG3"}, vData.items.Select(Function(i) i.tagId))
        Assert.Equal(_day.AddHours(10).AddSeconds(150), vData.items(0).timestamp.Value)
        Assert.Equal("HH-7", vData.items(0).handheld_serial)
    End Sub

    <Fact>
    Public Sub GetsTheOverview()
        Dim vOverview = mService().mGetOverview(New OverviewRequest With {.from = _day, .till = _day.AddDays(1)})
        ' All seven readings of the day count, across both handhelds.
        Assert.Equal(7, vOverview.datacount)
        ' Handheld order is not fixed, so both sides are compared sorted.
        Assert.Equal({"HH-7", "HH-8"}, vOverview.handhelds.Select(Function(h) h.serial_number).OrderBy(Function(s) s))
        Assert.Equal({7, 8}, vOverview.handhelds.Select(Function(h) h.id.Value).OrderBy(Function(i) i))
    End Sub

    <Fact>
    Public Sub PagesAndFiltersToTheMinute()
        Dim vPage = mService().mGetData(New DataRequest With {.handheld = 7, .offset = 1, .limit = 2})
        ' Offset 1 skips TAG0 and limit 2 stops after TAG2.
        Assert.Equal({"TAG1", "TAG2"}, vPage.items.Select(Function(i) i.tagId))

        ' Seconds are dropped: from 10:00:59 still takes the reading at 10:00:30.
        Dim vFrom = mService().mGetData(New DataRequest With {.handheld = 7, .from = _day.AddHours(10).AddSeconds(59), .limit = 1})
        Assert.Equal("TAG0", vFrom.items.Single().tagId)

        Dim vOverview = mService().mGetOverview(New OverviewRequest With {.handheld = 8})
        Assert.Equal(1, vOverview.datacount)
        ' Filtering on handheld 8 without dates leaves its single reading.
        Assert.Equal(8, vOverview.handhelds.Single().id)
    End Sub

    <Fact>
    Public Sub NoContentAndAWrongLogin()
        Dim vEmpty = mService().mGetData(New DataRequest With {.handheld = 99})
        ' An unknown handheld yields items as Nothing, not as an empty array.
        Assert.Null(vEmpty.items)
        Assert.True(mService().mIsAvailable())

        ' A wrong password makes mGetData throw a WebException, while mIsAvailable just answers
        ' False.
        Assert.Throws(Of Net.WebException)(Function() mService("wrong").mGetData(New DataRequest()))
        Assert.False(mService("wrong").mIsAvailable())
    End Sub
End Class
