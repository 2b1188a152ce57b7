Imports BrireTix.NServices
Imports BrireTix.ref.nl.dalnora.net
Imports StandIns
Imports Xunit

Public Class NetTests
    ''' <summary>
    ''' The host is started once for the class, when this shared field is first initialised, and
    ''' every test in the class reuses it.
    ''' </summary>
    Private Shared ReadOnly _host As Host = Host.mStart()

    <Fact>
    Public Sub NoSessionNorDatabaseActionWithoutALicence()
        Dim vService As New NBSNet.Service()
        vService.mSetUrl(_host.mUrl(Of NetHandler)())
        Assert.True(vService.mIsAvailable())
        ' With these licence values the test expects opening to fail, so pSessionOpenYN must stay
        ' False for the rest of the test.
        Assert.False(vService.mSessionOpen("LICENCE-1", "DEALER-1", "PRODUCT", "1.0"))
        Assert.False(vService.pSessionOpenYN)

        Dim vStore As New DatabaseExecute_Request_ActionTableToServer With {.pActionId = Guid.NewGuid(), .pActionType = EActionType.TABLE_TO_SERVER, .pTableName = "Animals",
            .pRows = {New TableRow With {.pTableCells = {New TableCell With {.Name = "Tag", .Value = "NL1"}}}}}
        ' The action goes out with no session GUID, so the response must report FAILED and carry
        ' no per-action results.
        Dim vRefused = vService.mDatabaseExecute(New DatabaseExecute_Request With {.pActions = {vStore}})
        Assert.Equal(EResponseState.FAILED, vRefused.pState)
        Assert.Equal("No open session (no session GUID sent): no database action runs.", vRefused.pMessage)
        Assert.Null(vRefused.pActions)
        ' Closing returns False as well, because no session was ever opened.
        Assert.False(vService.mSessionClose())
    End Sub

    <Fact>
    Public Sub AFileActionKeepsItsNameOnTheWire()
        Dim vSerializer As New Runtime.Serialization.DataContractSerializer(GetType(AgentGetRequests_Response_Request))
        Using vStream As New IO.MemoryStream()
            vSerializer.WriteObject(vStream, New AgentGetRequests_Response_Request With {.pAction = ERequestAction.FILE_INFO})
            ' The enum value must be written as its name between element tags, not as a number.
            Assert.Contains(">FILE_INFO<", Text.Encoding.UTF8.GetString(vStream.ToArray()))
        End Using
    End Sub
End Class
