' Stand-in for the portal's SOAP service (ASMX, document/literal, namespace
' http://x.portal.dalnora.nl/Webservice), the operations the portal client calls. It opens and
' closes sessions, checks the Session header where the operation carries it, stores what is pushed
' (hb measurements, import data, animal info) and hands it back on pull, records sent e-mails and
' saved relations. Treatments come from mAddTreatment.
Imports System.Net
Imports System.Xml.Linq

Public Class PortalHandler
    Inherits Handler

    Private Shared ReadOnly _ns As XNamespace = "http://x.portal.dalnora.nl/Webservice"
    Private ReadOnly _sessions As New HashSet(Of Integer)
    Private ReadOnly _hbAnimals As New List(Of XElement)
    Private ReadOnly _imports As New List(Of Tuple(Of Integer, String, Byte()))
    Private ReadOnly _treatments As New List(Of XElement)
    Private _counter As Integer = 100

    ''' <summary>The e-mails sent through the portal: subject and receivers' addresses.</summary>
    Public ReadOnly pEmails As New List(Of Tuple(Of String, String()))
    ''' <summary>The relations saved: id and company name.</summary>
    Public ReadOnly pRelations As New Dictionary(Of Integer, String)
    ''' <summary>The animal info messages pushed: id and the animals' tag numbers.</summary>
    Public ReadOnly pAnimalInfos As New Dictionary(Of Integer, String())

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/portal"
        End Get
    End Property

    Public Sub mAddTreatment(iRelationType As String, iRelationNumber As String, iMedicineCode As String)
        SyncLock _sessions
            _treatments.Add(New XElement(_ns + "GetExchTreatment_Response_Treatment", mEl("RelationType", iRelationType), mEl("RelationNumber", iRelationNumber),
                mEl("MedicineCode", iMedicineCode), mEl("MedicineAntibiotics", "false"), mEl("TreatmentDateTime", "2026-01-01T00:00:00"), mEl("DosageQuantity", "1"),
                mEl("TreatmentAmount", "1"), mEl("RecordNumber", (_treatments.Count + 1).ToString()), mEl("RecordDeleted", "false"), mEl("RecordCreateDateTime", "2026-01-01T00:00:00")))
        End SyncLock
    End Sub

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        Dim vHeader As XElement = Nothing
        Dim vBody = PortalSoap.mReadSoap(iContext, vHeader)
        Dim vOp = vBody.Name.LocalName
        Dim vRequest = vBody.Element(_ns + "iRequest")
        If vBody.Name.Namespace <> _ns OrElse vRequest Is Nothing Then
            PortalSoap.mReplyFault(iContext, "Unknown request " & vBody.Name.ToString())
            Return
        End If
        Dim vSessionText = If(vHeader Is Nothing, Nothing, mGet(vHeader, "pSessionId"))
        Dim vResult As New List(Of Object)
        Dim vState = "OK"
        Dim vMessage As String = Nothing
        SyncLock _sessions
            Dim vSessionValid = vSessionText IsNot Nothing AndAlso _sessions.Contains(CInt(vSessionText))
            Select Case vOp
                Case "mIsAvailable"
                Case "mSessionOpen"
                    If mGet(vRequest, "pVersion") Is Nothing Then
                        vState = "FAILED" : vMessage = "pVersion missing"
                    Else
                        _counter += 1
                        _sessions.Add(_counter)
                        vResult.Add(mEl("pWebserviceClientId", mGet(vRequest, "pWebserviceClientId", (_counter + 1000).ToString())))
                        vResult.Add(mEl("pWebserviceSessionId", _counter.ToString()))
                    End If
                Case "mSessionClose"
                    If Not _sessions.Remove(CInt(mGet(vRequest, "pSessionId", "0"))) Then vState = "FAILED" : vMessage = "Unknown session"
                Case "mSaveBaseRelation"
                    If Not vSessionValid Then
                        vState = "FAILED" : vMessage = "No session"
                    Else
                        _counter += 1
                        pRelations(_counter) = mGet(vRequest, "pCompanyName")
                        vResult.Add(mEl("pRelationId", _counter.ToString()))
                    End If
                Case "mAddExchMessage"
                    If Not vSessionValid AndAlso (vSessionText IsNot Nothing OrElse mGet(vRequest, "pUsername") Is Nothing) Then
                        vState = "FAILED" : vMessage = "No session or user"
                    Else
                        _counter += 1
                        pEmails.Add(Tuple.Create(mGet(vRequest, "pSubject"), vRequest.Descendants(_ns + "pEmail").Select(Function(e) e.Value).ToArray()))
                        vResult.Add(mEl("pExchMessageId", _counter.ToString()))
                    End If
                Case "mAddExchAnimalInfo"
                    _counter += 1
                    pAnimalInfos(_counter) = vRequest.Descendants(_ns + "AnimalOrPassport").Select(Function(e) e.Value).ToArray()
                    vResult.Add(mEl("pExchAnimalInfoMessageId", _counter.ToString()))
                    vResult.Add(New XElement(_ns + "Receivers", vRequest.Descendants(_ns + "AddExchAnimalInfo_Request_Receiver").Select(Function(r) New XElement(_ns + "AddExchAnimalInfo_Response_Receiver", mEl("Email", mGet(r, "Email")), mEl("State", "OK")))))
                Case "mAddExchHbMeasurement"
                    For Each vAnimal In vRequest.Descendants(_ns + "AddExchHbMeasurement_Request_Animal")
                        _counter += 1
                        _hbAnimals.Add(New XElement(_ns + "GetExchHbMeasurement_Response_Animal", mEl("RelationType", mGet(vRequest, "RelationType")), mEl("RelationNumber", mGet(vRequest, "RelationNumber")),
                            mEl("TagCountry", mGet(vAnimal, "TagCountry")), mEl("TagNumber", mGet(vAnimal, "TagNumber")),
                            New XElement(_ns + "Measurements", vAnimal.Descendants(_ns + "AddExchHbMeasurement_Request_Measurement").Select(Function(m) New XElement(_ns + "GetExchHbMeasurement_Response_Measurement",
                                m.Elements().Select(Function(e) If(e.Name.LocalName = "MeasurementDate", mEl("MeasurementDate", e.Value.Substring(0, 10)), New XElement(e))), mEl("CreationDatetime", "2026-01-01T00:00:00"), mEl("RecordNumber", _counter.ToString()), mEl("Laboratory", mGet(vRequest, "Laboratory")))))))
                    Next
                Case "mGetExchHbMeasurement"
                    vResult.Add(New XElement(_ns + "Animals", _hbAnimals.Where(Function(a) mRequested(vRequest, a))))
                Case "mGetExchTreatment"
                    vResult.Add(New XElement(_ns + "Treatments", _treatments.Where(Function(a) mRequested(vRequest, a))))
                Case "mAddExchImportData"
                    _counter += 1
                    Dim vData = Convert.FromBase64String(mGet(vRequest, "ImportData", ""))
                    _imports.Add(Tuple.Create(_counter, mGet(vRequest, "ImportProfileCode"), vData))
                    Dim vLines = Text.Encoding.UTF8.GetString(vData).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
                    vResult.AddRange({mEl("pExchImportDataId", _counter.ToString()), mEl("pCountTotal", vLines.ToString()), mEl("pCountFailed", "0"), mEl("pCountProcessed", vLines.ToString())})
                Case "mGetExchImportData"
                    Dim vCodes = vRequest.Descendants(_ns + "ImportDestinationCode").Select(Function(e) e.Value).ToList()
                    vResult.Add(New XElement(_ns + "Data", _imports.Where(Function(i) vCodes.Contains(i.Item2)).Select(Function(i) New XElement(_ns + "GetExchImportData_Response_Data",
                        mEl("ExchImportDataId", i.Item1.ToString()), mEl("CreationDateTime", "2026-01-01T00:00:00"), mEl("DestinationType", i.Item2)))))
                    vResult.Add(mEl("DateTimeUntil", "2026-01-01T00:00:00"))
                Case "mGetExchExportData"
                    Dim vFrom = CLng(mGet(vRequest, "RecordIdFrom", "0"))
                    Dim vFound = _imports.Where(Function(i) i.Item2 = mGet(vRequest, "ExportProfileCode") AndAlso i.Item1 > vFrom).ToList()
                    If vFound.Count = 0 Then
                        vState = "WARNING" : vMessage = "Nothing to export"
                    Else
                        vResult.Add(mEl("pDateTimeUntil", "2026-01-01T00:00:00"))
                        vResult.Add(New XElement(_ns + "pExportFile", mEl("FileName", "export-" & vFound(0).Item1 & ".txt"), mEl("FileSize", vFound(0).Item3.Length.ToString()),
                            mEl("FileContent", Convert.ToBase64String(vFound(0).Item3)), mEl("RecordIdUntil", vFound(0).Item1.ToString()), mEl("IsLastYN", (vFound.Count = 1).ToString().ToLower())))
                    End If
                Case Else
                    PortalSoap.mReplyFault(iContext, "Operation not served: " & vOp)
                    Return
            End Select
        End SyncLock
        PortalSoap.mReplySoap(iContext, New XElement(_ns + (vOp & "Response"), New XElement(_ns + (vOp & "Result"),
            mEl("pState", vState), If(vMessage Is Nothing, Nothing, mEl("pMessage", vMessage)), vResult)))
    End Sub

    ''' <summary>True when a stored item's relation is one the request's Relations ask for.</summary>
    Private Function mRequested(iRequest As XElement, iItem As XElement) As Boolean
        Return iRequest.Descendants(_ns + "RelationNumber").Any(Function(r) r.Value = mGet(iItem, "RelationNumber") AndAlso mGet(r.Parent, "RelationType") = mGet(iItem, "RelationType"))
    End Function

    Private Shared Function mEl(iName As String, iValue As String) As XElement
        Return New XElement(_ns + iName, iValue)
    End Function

    ''' <summary>The value of the first descendant with this name in the portal namespace, or the default when it is absent or empty.</summary>
    Private Shared Function mGet(iElement As XElement, iName As String, Optional iDefault As String = Nothing) As String
        Dim vFound = iElement.Descendants(_ns + iName).FirstOrDefault()
        Return If(vFound Is Nothing OrElse vFound.Value = "", iDefault, vFound.Value)
    End Function
End Class
