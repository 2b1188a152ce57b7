Imports System.IO
Imports System.Net
Imports BrireTix.NServices
Imports BrireTix.NServices.NCommon
Imports BrireTix.NServices.NCommon.NEnums
Imports BrireTix.NServices.NCommon.NInterfaces
Imports BrireTix.NServices.NCommon.NModels
Imports Xunit

''' <summary>
''' Tests in one xUnit collection never run at the same time. That matters here because they change
''' shared static state: Settings and ServicePointManager.SecurityProtocol.
''' </summary>
<Collection("Framework")>
Public Class FrameworkTests
    ''' <summary>An ASMX service of the framework's own kind, over the support proxy.</summary>
    Private Class SupportProbe
        Inherits WebService(Of NBSSupport.NServices.Index)
        ''' <summary>
        ''' The request is sent empty, and the service counts as available only when the response
        ''' state is OK.
        ''' </summary>
        Public Overrides Function mIsAvailable() As Boolean
            Return mGetConnection().mIsAvailable(New BrireTix.ref.nl.dalnora.support.IsAvailable_Request()).pState = BrireTix.ref.nl.dalnora.support.EResponseState.OK
        End Function
    End Class

    <Fact>
    Public Sub AsmxCallIsLoggedWithProgressEvents()
        Dim vProbe As New SupportProbe()
        Dim vEvents As New List(Of String)
        AddHandler vProbe.StateChange, Sub(s, e) vEvents.Add(e.ToString())
        ' The probe is pointed at the CheckVat endpoint, a service of another kind, so the call is
        ' expected to throw. The test checks that logging and progress events still happen.
        vProbe.mSetUrl(CheckVatTests.pHost.mUrl(Of StandIns.CheckVat)())
        ' A fresh folder per test keeps the Single checks below from seeing files left by other
        ' runs.
        Settings.pSoapLogFolder = Path.Combine(Path.GetTempPath(), "soaplog-" & Guid.NewGuid().ToString("N"))
        Settings.pSoapLogEnabled = True
        Try
            Assert.ThrowsAny(Of Exception)(Function() vProbe.mIsAvailable())
        Finally
            ' Resetting in Finally keeps logging off for later tests even when the call or
            ' assertion fails.
            Settings.pSoapLogEnabled = False
        End Try
        ' The request and the response are each logged once, in files ending "mIsAvailable-RQ.xml"
        ' and "mIsAvailable-RS.xml". The response file holds the INVALID_INPUT answer even though
        ' the call threw.
        Assert.Single(Directory.GetFiles(Settings.pSoapLogFolder, "* - mIsAvailable-RQ.xml"))
        Assert.Contains("INVALID_INPUT", File.ReadAllText(Directory.GetFiles(Settings.pSoapLogFolder, "* - mIsAvailable-RS.xml").Single()))
        ' Progress reaches StateChange handlers. "Step 3/4" is the BeforeDeserialize stage, as
        ' ProgressTextWithUnknownTotal also shows.
        Assert.Contains(vEvents, Function(e) e.StartsWith("Step 3/4"))
    End Sub

    <Fact>
    Public Sub ConfiguresAServiceAndReusesItThroughTheClient()
        Dim vClient As New Client(Of NCheckVat.Service)()
        Dim vService = vClient.mGetService()
        vService.mInit()
        vService.mSetAuthentication("user", "secret")
        vService.mSetTimeout(5, 5, 5, 5)
        vService.mSetProxy(Nothing, Nothing)
        vService.mSetUrl(CheckVatTests.pHost.mUrl(Of StandIns.CheckVat)())
        ' The client hands out the same service instance each time, so settings made once on it
        ' apply to every later call through the client, including the URL change below.
        Assert.Same(vService, vClient.mGetService())
        Assert.True(vClient.mGetService().mCheckVat("BE", "0123456749").pValid)
        ' After a call through the service, the process-wide protocol setting equals TLS 1.2
        ' alone.
        Assert.Equal(SecurityProtocolType.Tls12, ServicePointManager.SecurityProtocol)

        ' A URL with no CheckVat service behind it makes mCheckVat report pValid False rather than
        ' throw.
        vService.mSetUrl(CheckVatTests.pHost.pBaseUrl & "/moved")
        Assert.False(vClient.mGetService().mCheckVat("BE", "0123456749").pValid)
    End Sub

    <Fact>
    Public Sub WcfCallIsLogged()
        Settings.pSoapLogFolder = Path.Combine(Path.GetTempPath(), "soaplog-" & Guid.NewGuid().ToString("N"))
        Settings.pSoapLogEnabled = True
        Try
            ' CheckVatTests.mService() gives a WCF client, and its checkVat call is logged as one
            ' RQ file and one RS file.
            Assert.Equal("Voorbeeld NV", CheckVatTests.mService().mCheckVat("BE", "0123456749").pName)
        Finally
            Settings.pSoapLogEnabled = False
        End Try
        Assert.Contains("0123456749", File.ReadAllText(Directory.GetFiles(Settings.pSoapLogFolder, "* - checkVat-RQ.xml").Single()))
        Assert.Contains("Voorbeeld NV", File.ReadAllText(Directory.GetFiles(Settings.pSoapLogFolder, "* - checkVat-RS.xml").Single()))
    End Sub

    <Fact>
    Public Sub WcfListenerSavesEachRecordOfOneWrite()
        Settings.pSoapLogFolder = Path.Combine(Path.GetTempPath(), "soaplog-" & Guid.NewGuid().ToString("N"))
        ' The listener is called directly here, so the folder is created first; the other tests
        ' leave that to the service call.
        Directory.CreateDirectory(Settings.pSoapLogFolder)
        Settings.pSoapLogEnabled = True
        Try
            Dim vListener As New NExtensions.WcfListener()
            ' One write holding two MessageLogTraceRecord elements must give one file per record,
            ' so two files.
            vListener.WriteLine("<MessageLogTraceRecord><a>1</a></MessageLogTraceRecord><MessageLogTraceRecord><a>2</a></MessageLogTraceRecord>")
        Finally
            Settings.pSoapLogEnabled = False
        End Try
        Assert.Equal(2, Directory.GetFiles(Settings.pSoapLogFolder, "*-WcfListener.xml").Length)
    End Sub

    <Fact>
    Public Sub RelationsServeAsKeysWhatEverTheirCaseOrAMissingNumber()
        Dim vCache As New Dictionary(Of Relation, Relation)
        ' Relations compare their number without regard to case, so "nl" and "NL" are the same
        ' key. A different type with no number is a different key.
        vCache.Add(New Relation(ERelationNumberType.COUNTRY, "nl"), Nothing)
        Assert.True(vCache.ContainsKey(New Relation(ERelationNumberType.COUNTRY, "NL")))
        Assert.False(vCache.ContainsKey(New Relation(ERelationNumberType.UBNNUMBER, Nothing)))
        Dim vNone As Relation = Nothing
        ' The = operator accepts two Nothing operands and treats them as equal.
        Assert.True(vNone = CType(Nothing, Relation))
    End Sub

    <Fact>
    Public Sub MapsServiceCodesToEnumsWithDescriptions()
        Dim vService = CheckVatTests.mService()
        ' Given the number 10, the code resolves to OK and pCode holds the enum name, not the
        ' number.
        Assert.Equal(EResponseState.OK, vService.mGetCode(Of EResponseState)(10).pEnum)
        Assert.Equal("OK", vService.mGetCode(Of EResponseState)(10).pCode)
        ' The loader supplies pDescription. Here "30" resolves to FAILED, and the description is
        ' built from that enum value.
        Dim vCode As New Codelist(Of EResponseState)(New DescribingLoader(), "30")
        Assert.Equal(EResponseState.FAILED, vCode.pEnum)
        Assert.Equal("described FAILED", vCode.pDescription)
    End Sub

    Private Class DescribingLoader
        Inherits CodelistLoader
        Implements ICodelistLoader
        ''' <summary>
        ''' The method name differs from the interface member; the Implements clause binds it to
        ''' mGetDescription.
        ''' </summary>
        Public Function mDescribe(Of TEnum As Structure)(iCodelist As ICodelist(Of TEnum)) As String Implements ICodelistLoader.mGetDescription
            Return "described " & iCodelist.pEnum.ToString()
        End Function
    End Class

    <Theory>
    <InlineData("10", EResponseState.OK, "10")>
    <InlineData("OK", EResponseState.OK, "OK")>
    <InlineData("NoData", EResponseState.NoData, "NoData")>
    <InlineData("SOMETHING-NEW", Nothing, "SOMETHING-NEW")>
    <InlineData("99", Nothing, "99")>
    <InlineData("", Nothing, "")>
    Public Sub CodesParseByNumberOrName(iCode As String, iEnum As EResponseState?, iPCode As String)
        ' Input that matches no enum value, by number or by name, leaves pEnum Nothing but keeps
        ' the text in pCode. pHasValue is True for any non-empty text, even "99", and False only
        ' for "".
        Dim vCode = CheckVatTests.mService().mGetCode(Of EResponseState)(iCode)
        Assert.Equal(iEnum, vCode.pEnum)
        Assert.Equal(iPCode, vCode.pCode)
        Assert.Equal(iCode <> "", vCode.pHasValue)
    End Sub

    <Fact>
    Public Sub CodesWithDashesOrSpacesAndUnknownNumbers()
        ' Dashes and spaces in a name match the underscore in the enum member. No loader is needed
        ' to parse.
        Assert.Equal(ESecurityProtocolType.TLS1_2, New Codelist(Of ESecurityProtocolType)(Nothing, "TLS1-2").pEnum)
        Assert.Equal(ESecurityProtocolType.TLS1_1, New Codelist(Of ESecurityProtocolType)(Nothing, "TLS1 1").pEnum)
        ' Unlike the string "99", an unknown number passed as Integer? gives pHasValue False.
        Dim vUnknown = New Codelist(Of EResponseState)(Nothing, CType(99, Integer?))
        Assert.False(vUnknown.pHasValue)
        Assert.Null(vUnknown.pEnum)
    End Sub

    <Fact>
    Public Sub ListedProtocolsReplaceTheEarlierOnes()
        SecurityProtocolManager.mInitializeProtocols(ESecurityProtocolType.TLS1_1)
        ' The second call replaces the protocols set by the first, so TLS 1.1 is gone and only TLS
        ' and TLS 1.2 remain.
        SecurityProtocolManager.mInitializeProtocols(ESecurityProtocolType.TLS, ESecurityProtocolType.TLS1_2)
        Assert.Equal(SecurityProtocolType.Tls Or SecurityProtocolType.Tls12, ServicePointManager.SecurityProtocol)
    End Sub

    <Fact>
    Public Sub ProgressTextWithUnknownTotal()
        ' Only the finished byte count is set, with no total. At the BeforeDeserialize stage the
        ' text then starts "Step 3/4 - 50%".
        Dim vDownload As New TraceSpeed() With {.pBytesFinished = 100}
        Assert.StartsWith("Step 3/4 - 50%", New TraceEventArgs(Web.Services.Protocols.SoapMessageStage.BeforeDeserialize, Nothing, vDownload).ToString())
    End Sub

    <Fact>
    Public Sub HelpersRunTasksAtMostNAtOnce()
        Dim vRunning = 0, vMost = 0
        ' The monitor runs at most two tasks at once. Five 50 ms tasks are queued, each with its
        ' index as argument.
        Dim vMonitor As New BrireTix.NHelpers.Monitor(2)
        For i = 1 To 5
            vMonitor.mAdd(Function(iArgs)
                              ' Interlocked keeps the running count exact across threads, and the
                              ' lock makes reading and raising vMost one step, so vMost records
                              ' the highest overlap.
                              Dim vNow = Threading.Interlocked.Increment(vRunning)
                              SyncLock vMonitor : vMost = Math.Max(vMost, vNow) : End SyncLock
                              Threading.Thread.Sleep(50)
                              Threading.Interlocked.Decrement(vRunning)
                              Return CInt(iArgs(0)) * 10
                          End Function, i)
        Next
        vMonitor.mStart(False)
        ' Results come back in the order the tasks were added, each being its argument times 10,
        ' whatever order the tasks finished in.
        Assert.Equal({10, 20, 30, 40, 50}, vMonitor.mGetResults().Cast(Of Integer)())
        ' A peak of exactly 2 shows both that the limit held and that tasks did run side by side.
        Assert.Equal(2, vMost)
        ' The MD5 helper returns the digest as lowercase hexadecimal text.
        Assert.Equal("900150983cd24fb0d6963f7d28e17f72", BrireTix.NHelpers.MD5Generator.mGetMD5("abc"))
        ' The Enum helpers convert a name to its value and a value back to its name.
        Assert.Equal(EResponseState.NoData, BrireTix.NHelpers.Enum.mGetValue(Of EResponseState)("NoData"))
        Assert.Equal("NoData", BrireTix.NHelpers.Enum.mGetName(EResponseState.NoData))
    End Sub
End Class
