Imports BrireTix.NServices
Imports BrireTix.NServices.BSPortal.NModels
Imports BrireTix.ref.nl.dalnora.portal
Imports StandIns
Imports Xunit

Public Class PortalTests
    Private Shared ReadOnly _host As Host = Host.mStart()

    Private Shared Function mService() As BSPortal.Service
        Dim vService As New BSPortal.Service()
        vService.mSetUrl(_host.mUrl(Of PortalHandler)())
        Return vService
    End Function

    ''' <summary>
    ''' Builds the single relation, number "1234567" of type "UBN", under which the pull calls below
    ''' look up data; iImportCode narrows an import-data pull to that destination code.
    ''' </summary>
    Private Shared Function mRelation(Optional iImportCode As String = Nothing) As List(Of RelationRequest)
        Return New List(Of RelationRequest) From {New RelationRequest With {.pRelationNumberType = "UBN", .pRelationNumber = "1234567", .pImportDestinationCode = iImportCode}}
    End Function

    <Fact>
    Public Sub OpensASessionRegistersARelationSendsAnEmailAndCloses()
        ' The handler instance is fetched so the test can inspect what the service sent to it.
        Dim vPortal = _host.mGet(Of PortalHandler)()
        Dim vService = mService()
        Dim vClient As New WebserviceClient With {.pClientCode = "APP", .pClientName = "Test app"}

        Assert.True(vService.mSessionOpen(vClient))
        Assert.True(vService.pSessionOpened)
        ' Opening the session fills pClientId on the passed client object itself.
        Assert.NotNull(vClient.pClientId)
        Dim vRelation As New BaseRelation With {.pCompanyName = "Farm One", .pEmail = "farm@example.org"}
        Assert.True(vService.mSaveBaseRelation(vRelation))
        ' Saving assigns pRelationId on the relation, and that id is the key under which the
        ' handler stores the company name.
        Assert.Equal("Farm One", vPortal.pRelations(vRelation.pRelationId.Value))
        Assert.True(vService.mSendEmail(New ExchMessage With {.pSubject = "Results " & vRelation.pRelationId, .pMessage = "See attachment", .pReceivers = {vRelation}}))
        ' The handler records each mail as its subject plus receiver addresses, and the single
        ' address here is the one set on the relation.
        Assert.Contains(vPortal.pEmails, Function(e) e.Item1 = "Results " & vRelation.pRelationId AndAlso e.Item2.Single() = "farm@example.org")
        vService.mSessionClose()
        Assert.False(vService.pSessionOpened)
        ' Closing the session leaves the service available.
        Assert.True(vService.mIsAvailable())
    End Sub

    <Fact>
    Public Sub PushedDataComesBackOnPull()
        Dim vService = mService()
        Dim vCode As String = Nothing, vMessage As String = Nothing
        Dim vMeasurement As New HBMeasurement With {.TagCountry = "NL", .TagNumber = "123456789", .MeasurementDate = New Date(2026, 2, 1), .HbType = "B", .HbValue = 7.5D}
        Assert.True(vService.mAddExchHbMeasurements("1234567", "UBN", "LAB1", {vMeasurement}, vCode, vMessage))
        Dim vAnimal = vService.mGetExchHbMeasurements(mRelation()).Animals.Single(Function(a) a.TagNumber = "123456789")
        Assert.Equal(7.5D, vAnimal.Measurements.Single().HbValue)
        ' The laboratory passed to the push comes back on each pulled measurement.
        Assert.Equal("LAB1", vAnimal.Measurements.Single().Laboratory)

        ' The treatment is put straight into the handler, so the pull returns data the service
        ' never sent.
        _host.mGet(Of PortalHandler)().mAddTreatment("UBN", "1234567", "MED-9")
        Assert.Equal("MED-9", vService.mGetExchTreatments(mRelation()).Treatments.Single().MedicineCode)

        Dim vId As Integer? = Nothing, vTotal = 0, vFailed = 0, vProcessed = 0
        Assert.True(vService.mAddExchImportData("PROFILE-A", Text.Encoding.UTF8.GetBytes("a;1" & vbLf & "b;2"), vCode, vMessage, vId, vTotal, vFailed, vProcessed))
        ' The upload holds two lines, "a;1" and "b;2", so the total count is 2.
        Assert.Equal(2, vTotal)
        ' Pulling by import code "PROFILE-A" yields exactly one record, whose id is the one the
        ' upload returned in vId.
        Assert.Equal(vId.Value, vService.mGetExchImportData(mRelation("PROFILE-A")).Data.Single().ExchImportDataId)
        Dim vUntil As Date? = Nothing, vRecordUntil As Long? = Nothing, vLast = False, vContent As Byte() = Nothing, vName As String = Nothing
        Assert.True(vService.mGetExchExportData("PROFILE-A", Nothing, Nothing, vUntil, vRecordUntil, vLast, vContent, vName))
        Assert.Equal("a;1" & vbLf & "b;2", Text.Encoding.UTF8.GetString(vContent))
        ' A single export call returns the whole content and flags it as the last part.
        Assert.True(vLast)
        ' Starting again from the returned record position yields nothing more, so the call
        ' returns False.
        Assert.False(vService.mGetExchExportData("PROFILE-A", Nothing, vRecordUntil, vUntil, vRecordUntil, vLast, vContent, vName))

        Dim vInfo = vService.mAddExchAnimalInfo(New AddExchAnimalInfo_Request With {
            .Receivers = {New AddExchAnimalInfo_Request_Receiver With {.Email = "vet@example.org"}},
            .Animals = {New AddExchAnimalInfo_Request_AnimalInfo With {.AnimalOrPassport = "NL123456789"}}})
        ' The returned message id keys the handler's list of animal references for that message.
        Assert.Equal({"NL123456789"}, _host.mGet(Of PortalHandler)().pAnimalInfos(vInfo.pExchAnimalInfoMessageId.Value))
        Assert.Equal(EResponseState.OK, vInfo.Receivers.Single().State)
    End Sub

    <Fact>
    Public Sub ARelationNeedsASessionAndAnEmailASessionOrAUser()
        Dim vService = mService()
        ' Saving a relation without an open session throws.
        Assert.ThrowsAny(Of Exception)(Function() vService.mSaveBaseRelation(New BaseRelation With {.pCompanyName = "Farm Two"}))
        ' Without a session, a message with no credentials is refused, while the next one,
        ' carrying a username and password, goes through.
        Assert.False(vService.mSendEmail(New ExchMessage With {.pSubject = "No sender"}))
        Assert.True(vService.mSendEmail(New ExchMessage With {.pSubject = "By user", .pUsername = "user", .pPassword = "secret"}))
    End Sub
End Class
