Imports BrireTix.NServices
Imports StandIns
Imports Xunit

''' <summary>
''' xUnit does not run tests that share a collection in parallel with each other.
''' </summary>
<Collection("Framework")>
Public Class CheckVatTests
    Private Shared ReadOnly _host As Host = Host.mStart()
    ''' <summary>
    ''' pHost and mService are Friend so that other test classes in this assembly can reuse the same
    ''' host and client setup.
    ''' </summary>
    Friend Shared ReadOnly Property pHost As Host
        Get
            Return _host
        End Get
    End Property

    Friend Shared Function mService() As NCheckVat.Service
        Dim vService As New NCheckVat.Service()
        vService.mInit()
        vService.mSetUrl(_host.mUrl(Of CheckVat)())
        Return vService
    End Function

    <Fact>
    Public Sub ChecksVatNumbersAgainstTheRegister()
        _host.mGet(Of CheckVat)().mRegister("DE", "811907980", "Muster GmbH", "Hauptstr. 1, Berlin")
        Dim vService = mService()

        Dim vKnown = vService.mCheckVat("DE", "811907980")
        Assert.True(vKnown.pValid)
        Assert.Equal("Muster GmbH", vKnown.pName)
        Assert.Equal("Hauptstr. 1, Berlin", vKnown.pAddress)

        ' An unregistered number gives pValid False and no name; it does not throw.
        Dim vUnknown = vService.mCheckVat("DE", "000000000")
        Assert.False(vUnknown.pValid)
        Assert.Null(vUnknown.pName)

        Assert.True(vService.mIsAvailable())
    End Sub

    <Fact>
    Public Sub IsNotAvailableWhenTheServiceIsUnreachable()
        ' The probe counts any answer as available, so only a failed call gives False.
        Dim vService = mService()
        ' The host is the same and only the path differs, so the expected False depends on calls
        ' to this path failing.
        vService.mSetUrl(_host.pBaseUrl & "/moved")
        Assert.False(vService.mIsAvailable())
    End Sub
End Class
