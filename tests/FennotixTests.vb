Imports System.ServiceModel
Imports BrireTix.NServices.NFennotix
Imports BrireTix.ref.de.fennotix.bloodsamplemanager
Imports StandIns
Imports Xunit

''' <summary>
''' BloodSampleManager itself forces HTTPS with a client certificate and calls
''' EnableUnsecuredResponse, which Mono lacks (MissingMethodException), so the submission runs here
''' through its own client class over the plain binding the stand-in serves.
''' </summary>
Public Class FennotixTests
    Private Shared ReadOnly _host As Host = Host.mStart()

    ''' <summary>
    ''' A Nothing barcode is what produces the per-record error checked below.
    ''' </summary>
    Private Shared Function mSample(iBarcode As String, iCalf As String) As adminSampleValuesData
        Return New adminSampleValuesData With {.calfBloodSampleBarcode = iBarcode, .calfID = iCalf}
    End Function

    <Fact>
    Public Sub SubmitsAdministrativeSampleValues()
        Dim vClient As New NServices.BloodSampleManagerClient(New BasicHttpBinding(), New EndpointAddress(_host.mUrl(Of Fennotix)()))
        ' One advise group with one stable location, A1, holding three samples; the third sample
        ' has no barcode.
        Dim vValues As New processAdminSampleValues With {.workOrderNumberSupplier = "WO-1", .bloodAdviseGroupInformation = {
            New bloodAdviseGroupInformationData With {.locationInformation = {New locationInformationData With {.stableLocation = "A1",
                .adminSampleValues = {mSample("BC-1", "NL100"), mSample("BC-2", "NL200"), mSample(Nothing, "NL300")}}}}}}

        Dim vConfirm = vClient.processAdminSampleValues(vValues)
        ' Two records are added, and the sample without a barcode is counted as an error rather
        ' than failing the whole call.
        Assert.Equal(2, vConfirm.transactionInformation.result.recordsAdded)
        Assert.Equal(1, vConfirm.transactionInformation.result.recordsWithError)
        ' There is one record per sample sent, in the order sent, and the refused sample is
        ' included.
        Assert.Equal({"NL100", "NL200", "NL300"}, vConfirm.adminSampleValuesRecord.Select(Function(r) r.calfID))
        ' Each record carries the stableLocation of the location it was submitted under.
        Assert.Equal("A1", vConfirm.adminSampleValuesRecord(0).stableLocation)
        Assert.Equal("Barcode missing", vConfirm.adminSampleValuesRecord(2).errorMessages.Single().message)

        Dim vAgain = vClient.processAdminSampleValues(vValues)
        Assert.Equal(0, vAgain.transactionInformation.result.recordsAdded)
        Assert.Equal("Barcode BC-1 already submitted", vAgain.adminSampleValuesRecord(0).errorMessages.Single().message)
    End Sub
End Class
