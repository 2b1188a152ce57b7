Imports BrireTix.NServices
Imports BrireTix.ref.nl.dalnora.net
Imports StandIns
Imports Xunit

Public Class NetTests
    Private Shared ReadOnly _host As Host = Host.mStart()

    <Fact>
    Public Sub NoAgentSessionIsGrantedWithoutALicence()
        Dim vService As New NBSNet.Service()
        vService.mSetUrl(_host.mUrl(Of NetHandler)())
        Assert.False(vService.mSessionOpen("LICENCE-1", "DEALER-1", "PRODUCT", "1.0"))
        Assert.False(vService.pSessionOpenYN)
        Assert.False(vService.mSessionClose())
        Assert.True(vService.mIsAvailable())
    End Sub

    <Fact>
    Public Sub RunsRemoteDatabaseActions()
        Dim vService As New NBSNet.Service()
        vService.mSetUrl(_host.mUrl(Of NetHandler)())
        Dim mCell = Function(n As String, v As String) New TableCell With {.Name = n, .Value = v}
        Dim vStore As New DatabaseExecute_Request_ActionTableToServer With {.pActionId = Guid.NewGuid(), .pActionType = EActionType.TABLE_TO_SERVER, .pTableName = "Animals",
            .pRows = {New TableRow With {.pTableCells = {mCell("Tag", "NL1"), mCell("Group", "A")}}, New TableRow With {.pTableCells = {mCell("Tag", "NL2"), mCell("Group", "B")}}}}
        Dim vStored = vService.mDatabaseExecute(New DatabaseExecute_Request With {.pActions = {vStore}})
        Assert.Equal(2, CType(vStored.pActions.Single(), DatabaseExecute_Response_ActionTableToServer).pNumberOfRecordsAdded)

        Dim vRead As New DatabaseExecute_Request_ActionTableToClient With {.pActionId = Guid.NewGuid(), .pActionType = EActionType.TABLE_TO_CLIENT, .pTableName = "Animals",
            .pWhereConditions = {New DatabaseExecute_Request_WhereCondition With {.pColumn = New TableColumn With {.pName = "Group", .pType = OdbcType.VarChar}, .pCompareType = EWhereConditionCompareType.IS_EQUAL, .pValue = "B"}}}
        Dim vRows = CType(vService.mDatabaseExecute(New DatabaseExecute_Request With {.pActions = {vRead}}).pActions.Single(), DatabaseExecute_Response_ActionTableToClient).pRows
        Assert.Equal("NL2", vRows.Single().pTableCells.Single(Function(c) c.Name = "Tag").Value)
    End Sub
End Class
