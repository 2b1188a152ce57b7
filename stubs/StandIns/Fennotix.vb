' Stand-in for the Fennotix BloodSampleManager business service (SOAP 1.1, namespace
' http://oracle.e1.bssv.JP58420/, child elements unqualified), operation processAdminSampleValues.
' It serves plain HTTP only: the real service's HTTPS with a client certificate and WS-Security
' username header is not imitated. Each submitted sample value (group > location > sample) is
' recorded by its barcode and confirmed with one adminSampleValuesRecord; a value without a barcode,
' or with a barcode recorded before, is confirmed with an error message instead. The transaction
' result counts the values added and those with an error.
Imports System.Net
Imports System.Xml.Linq

Public Class Fennotix
    Inherits Handler

    Private Shared ReadOnly _soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly _barcodes As New HashSet(Of String)

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/PD910/BloodSampleManager"
        End Get
    End Property

    ''' <summary>Barcodes of every sample value recorded so far.</summary>
    Public ReadOnly Property pBarcodes As HashSet(Of String)
        Get
            Return _barcodes
        End Get
    End Property

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        Dim vRequest = XDocument.Parse(mReadBody(iContext)).Descendants(_soap + "Body").Elements().First()
        Dim vRecords As New List(Of XElement)
        Dim vAdded = 0, vErrors = 0
        SyncLock _barcodes
            For Each vGroup In vRequest.Elements("bloodAdviseGroupInformation")
                For Each vLocation In vGroup.Elements("locationInformation")
                    For Each vSample In vLocation.Elements("adminSampleValues")
                        Dim vBarcode = CStr(vSample.Element("calfBloodSampleBarcode"))
                        Dim vError = If(String.IsNullOrEmpty(vBarcode), "Barcode missing", If(_barcodes.Add(vBarcode), Nothing, "Barcode " & vBarcode & " already submitted"))
                        If vError Is Nothing Then vAdded += 1 Else vErrors += 1
                        vRecords.Add(New XElement("adminSampleValuesRecord",
                            New XElement("actionCode", If(vError Is Nothing, "A", "E")),
                            vGroup.Element("batchNumber"), vRequest.Element("bloodSampleActionID"), vGroup.Element("bloodStableGroupID"),
                            vSample.Element("calfBloodSampleBarcode"), vSample.Element("calfBloodSampleSequenceNumber"),
                            vSample.Element("calfID"), vSample.Element("calfWorkID"), vGroup.Element("clusterNumber"),
                            If(vError Is Nothing, Nothing, New XElement("errorMessages", New XElement("e1Messages", New XElement("message", vError)))),
                            vRequest.Element("stableAddress"), vLocation.Element("stableLocation"), vRequest.Element("workOrderNumberSupplier")))
                    Next
                Next
            Next
        End SyncLock
        ' Mono's WCF client writes the body element without its namespace: answer in kind.
        Dim vResponse = New XElement(vRequest.Name.Namespace + "processAdminSampleValuesResponse", vRecords,
            New XElement("transactionInformation", New XElement("calfTransactionType", "ADMIN"),
                New XElement("originalRequestIdentification", CStr(vRequest.Element("workOrderNumberSupplier"))),
                New XElement("result", New XElement("recordsAdded", vAdded), New XElement("recordsWithError", vErrors)),
                New XElement("transactionDate", Date.Now.ToString("s"))))
        mReply(iContext, 200, "text/xml; charset=utf-8",
            New XElement(_soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", _soap), New XElement(_soap + "Body", vResponse)).ToString())
    End Sub
End Class
