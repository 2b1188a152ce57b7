Imports BrireTix.NServices
Imports BrireTix.NServices.NAimWS.NEnums
Imports BrireTix.NServices.NAimWS.NModels
Imports BrireTix.NServices.NCommon.NEnums
Imports StandIns
Imports Xunit

''' <summary>
''' Every test in the class shares one Host, started once, and the Aim handler taken from it.
''' Animals written into _aim.pAnimals stay there for the later tests, so each test seeds its own
''' tag numbers (IE1412345, IE1500001, IE1600001, IE1700001) to keep the tests from affecting one
''' another.
''' </summary>
Public Class AimTests
    Private Shared ReadOnly _host As Host = Host.mStart()
    Private Shared ReadOnly _aim As Aim = _host.mGet(Of Aim)()

    ''' <summary>
    ''' The shared field initializers run before this body, so _host and _aim already exist when the
    ''' seeding at the end of this constructor writes into _aim.pAnimals.
    ''' </summary>
    Shared Sub New()
        ' Mono trusts the stand-in's certificate once it is in the user's store (the service accepts
        ' only server certificates without policy errors). The pem is taken from the test's output
        ' folder: the run shadow-copies the assemblies, so their Location has no data folder.
        Dim vPem = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "aim-server.pem")
        ' Standard output and standard error are redirected so that, on failure, both can be put
        ' into the exception message below.
        Using vSync = Process.Start(New ProcessStartInfo("cert-sync", "--quiet --user """ & vPem & """") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            Dim vOutput = vSync.StandardOutput.ReadToEnd() & vSync.StandardError.ReadToEnd()
            ' ExitCode can be read only after the process has ended, so the wait has to come
            ' first.
            vSync.WaitForExit()
            ' An exception thrown in a shared constructor makes every later use of the class fail
            ' with a TypeInitializationException. A failed import therefore stops all the tests
            ' here, rather than showing up later as TLS errors.
            If vSync.ExitCode <> 0 Then Throw New InvalidOperationException("cert-sync failed on " & vPem & ": " & vOutput)
        End Using
        ' The key is the country code followed by the number, which is how mGetAnimalDetails(…,
        ' ECountry.IE, "1412345") finds it. The animal goes from herd H100 to the mart M123 (role
        ' M) and then to herd H200 (role H), which is the chain that
        ' GetsAnimalDetailsWithTheirMovementPreclearance checks.
        _aim.pAnimals("IE1412345") = New Aim.Animal With {.pDob = #2024-02-10#, .pBreed = "FR", .pSex = "F", .pHerdOfOrigin = "H100", .pDamTag = "IE1400001", .pDamBreed = "HO",
            .pMovements = New List(Of MovementsData) From {
                New MovementsData With {.movedFromId = "H100", .movedToId = "M123", .movementDate = #2025-01-05#, .MovedFromRole = "H", .MovedToRole = "M"},
                New MovementsData With {.movedFromId = "M123", .movedToId = "H200", .movementDate = #2025-01-06#, .MovedFromRole = "M", .MovedToRole = "H"}}}
    End Sub

    Private Shared Function mService(Optional iPfx As String = "aim-client.pfx.b64", Optional iPassword As String = "client") As NAimWS.Service
        Dim vService As New NAimWS.Service()
        vService.mInit()
        vService.mSetUrl(_aim.pHttpsUrl)
        vService.mSetCertificate(Aim.mCertificateBytes(iPfx), iPassword)
        Return vService
    End Function

    <Fact>
    Public Sub GetsAnimalDetailsWithTheirMovementPreclearance()
        Dim vDetails = mService().mGetAnimalDetails(7, Nothing, ECountry.IE, "1412345")
        Assert.Equal(EResponseState.OK, vDetails.pState.pEnum)
        Assert.Equal(ECountry.IE, vDetails.pAnimalTagCountryCode.pEnum)
        Assert.Equal(EGender.F, vDetails.pAnimalGender.pEnum)
        ' Only the destinations are compared, in the order they were seeded: first the mart, then
        ' the herd.
        Assert.Equal({"M123", "H200"}, vDetails.pAnimalMovements.Select(Function(m) m.pMovedToId))
        ' The preclearance asks for the last herd that is not a mart or dealer.
        Assert.Equal("H200", vDetails.pExportBusinessId)
        Assert.Equal(EMovementPreclearanceStatus.A, vDetails.pAnimalExportEligible.pHeaderStatus)
        Assert.True(vDetails.pAnimalExportEligible.pExportEligibleYN)
    End Sub

    <Fact>
    Public Sub RegistersAMovementPerTag()
        ' This animal is seeded with no movements, so the only herd it can be moved from is its
        ' herd of origin, H300.
        _aim.pAnimals("IE1500001") = New Aim.Animal With {.pDob = #2024-05-01#, .pBreed = "AA", .pSex = "M", .pHerdOfOrigin = "H300", .pDamTag = "IE1400002"}
        Dim vService = mService()
        Dim vMove = vService.mMovementRequest("MOV-1", #2026-01-02#, New MovementRequest With {.pSpeciesId = 1, .pMovedFromId = "H300", .pMovedToId = "E123", .pMoveDate = #2026-01-02#,
            .pMovementTag = New List(Of MovementTagRequest) From {New MovementTagRequest With {.pTagNum = "IE1500001", .pAnimalAction = EAction.A}}})
        Assert.True(vMove.pIsSuccess)
        Assert.Equal(EAnimalStatus.A, vMove.pMoveTagResponse.Single().pAnimalStatus)
        ' Preclearance is turned off because only the movement list matters here. Its single
        ' entry, to E123, shows that the accepted request was stored on the animal.
        Assert.Equal("E123", vService.mGetAnimalDetails(7, Nothing, ECountry.IE, "1500001", iIncludeMovementPreclearance:=False).pAnimalMovements.Single().pMovedToId)

        ' The animal has left H300: moving it from there again is refused per tag.
        Dim vAgain = vService.mMovementRequest("MOV-2", #2026-01-03#, New MovementRequest With {.pSpeciesId = 1, .pMovedFromId = "H300", .pMovedToId = "H400", .pMoveDate = #2026-01-03#,
            .pMovementTag = New List(Of MovementTagRequest) From {New MovementTagRequest With {.pTagNum = "IE1500001", .pAnimalAction = EAction.A}}})
        ' The animal's only movement now starts from E123, so a second move out of H300 is
        ' refused. When the only tag is refused, the whole request is FAILED (compare the mixed
        ' case below).
        Assert.Equal(EResponseState.FAILED, vAgain.pState.pEnum)
        Assert.Equal("056", vAgain.pErrorCode)
        ' The per-tag AMS error names the herd that the animal is no longer in.
        Assert.Equal("NOT_IN_HERD H300", vAgain.pMoveTagResponse.Single().pAmsError.Single())
    End Sub

    <Fact>
    Public Sub PartlyRefusedMovementIsOkWithErrors()
        _aim.pAnimals("IE1600001") = New Aim.Animal With {.pDob = #2024-05-01#, .pSex = "M", .pHerdOfOrigin = "H600", .pDamTag = "IE1400003"}
        ' The second tag was never seeded, and neither tag sets an action, so this test covers the
        ' default action.
        Dim vMove = mService().mMovementRequest("MOV-3", #2026-01-02#, New MovementRequest With {.pSpeciesId = 1, .pMovedFromId = "H600", .pMovedToId = "H601", .pMoveDate = #2026-01-02#,
            .pMovementTag = New List(Of MovementTagRequest) From {New MovementTagRequest With {.pTagNum = "IE1600001"}, New MovementTagRequest With {.pTagNum = "IE9999999"}}})
        ' One tag is accepted and one refused, which gives OK_WITH_ERRORS rather than FAILED.
        Assert.Equal(EResponseState.OK_WITH_ERRORS, vMove.pState.pEnum)
        ' Statuses come back in the order of the tags: A for the seeded animal and R for the
        ' unknown one.
        Assert.Equal(New EAnimalStatus() {EAnimalStatus.A, EAnimalStatus.R}, vMove.pMoveTagResponse.Select(Function(t) t.pAnimalStatus.Value).ToArray())
    End Sub

    <Fact>
    Public Sub PreclearanceReportsIrregularitiesAndTests()
        ' Born in 2023, with an irregularity and a TB test added below. Together these must turn
        ' the preclearance into a refusal.
        Dim vAnimal = New Aim.Animal With {.pDob = #2023-03-03#, .pSex = "F", .pHerdOfOrigin = "H700", .pDamTag = "IE1400004"}
        vAnimal.pIrregularities.Add(New Irregularity With {.irregCode = "002", .parameter = "TB"})
        ' The result code "2" is read back as ETestResult.POSITIVE, as the assertion at the end of
        ' this test shows.
        vAnimal.pTests.Add(New MovementTagTestDataResponse With {.testTypeCode = "TB", .TestDate = #2025-12-01#, .TestResult = "2"})
        _aim.pAnimals("IE1700001") = vAnimal
        Dim vEligible = mService().mGetAnimalDetails(7, Nothing, ECountry.IE, "1700001").pAnimalExportEligible
        Assert.Equal(EMovementPreclearanceStatus.R, vEligible.pHeaderStatus)
        Assert.False(vEligible.pExportEligibleYN)
        ' Irregularity code "002" comes back as the enum member C_002, spelled EIrreglarity as the
        ' type name stands.
        Assert.Equal(EIrreglarity.C_002, vEligible.pAnimalIrregularities.Single().pCode.pEnum)
        Assert.Equal(ETestResult.POSITIVE, vEligible.pAnimalDiseaseTests.Single().pTestResult.pEnum)
    End Sub

    <Fact>
    Public Sub AnUnknownAnimalFails()
        ' No animal with this number was seeded, so the call fails with an error code instead of
        ' throwing.
        Dim vDetails = mService().mGetAnimalDetails(7, Nothing, ECountry.IE, "0000000")
        Assert.Equal(EResponseState.FAILED, vDetails.pState.pEnum)
        Assert.Equal("ANIMAL_NOT_FOUND", vDetails.pErrorCode)
    End Sub

    <Fact>
    Public Sub CallsWithoutAKnownClientCertificateAreRefused()
        ' Without mService, no certificate is set at all. ThrowsAny accepts any exception type,
        ' because the exact TLS failure is not pinned down.
        Dim vService As New NAimWS.Service()
        vService.mInit()
        vService.mSetUrl(_aim.pHttpsUrl)
        Assert.ThrowsAny(Of Exception)(Function() vService.mGetAnimalDetails(7, Nothing, ECountry.IE, "1412345"))
        ' The server's own pfx is a valid certificate, but not one the service accepts from a
        ' client.
        vService.mSetCertificate(Aim.mCertificateBytes("aim-server.pfx.b64"), "standin")
        Assert.ThrowsAny(Of Exception)(Function() vService.mGetAnimalDetails(7, Nothing, ECountry.IE, "1412345"))
        ' The same client instance works once the known client certificate is set, so a
        ' certificate can be replaced after a failed call.
        vService.mSetCertificate(Aim.mCertificateBytes("aim-client.pfx.b64"), "client")
        Assert.Equal(EResponseState.OK, vService.mGetAnimalDetails(7, Nothing, ECountry.IE, "1412345", iIncludeMovementPreclearance:=False).pState.pEnum)
    End Sub
End Class
