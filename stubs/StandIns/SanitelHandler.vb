' Stand-in for the Sanitel services (SanitelServices.asmx; SOAP 1.1 document/literal, actions
' http://Sanitel.EAI/SanitelRepository/SanitelServices/<Op>). It holds accounts, animals, animal
' risks, facilities and movement notifications (filled by the test, as elements without namespace
' whose children carry Sanitel's field names) and answers ExportAnimal, ExportAnimalRisk,
' ExportFacilityOverview, ExportMovementNotification and ExportAnimalMovementNotificationOverview
' from them, filtered by what the request asks. A request whose User and SecurityToken don't match
' an account gets a SOAP fault.
Public Class SanitelHandler
    Inherits Handler

    Private Const cServices As String = "http://Sanitel.EAI/SanitelRepository/SanitelServices/"
    Private Shared ReadOnly _soap As System.Xml.Linq.XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"

    ''' <summary>Accounts: user to security token.</summary>
    Public ReadOnly Property pUsers As New Dictionary(Of String, String)
    ''' <summary>Animal elements: CDE, ANTP_CDE, ... and History / Risk children.</summary>
    Public ReadOnly Property pAnimals As New List(Of XElement)
    ''' <summary>Animal elements: ANML_REF_NBR and AnimalRiskInfo children.</summary>
    Public ReadOnly Property pRisks As New List(Of XElement)
    ''' <summary>Facility elements: CDE, NAM, FATP_CDE, STR, NBR, ...</summary>
    Public ReadOnly Property pFacilities As New List(Of XElement)
    ''' <summary>Movement elements with the overview's fields (NOTF_ID, NOTP_CDE, ANTP_CDE, OCR_DTE,
    ''' NOTF_RCV_DTE, FCLT_CDE_SRC, FCLT_CDE_DST, ANML_REF_NBR, ...) and Party / Facility children.</summary>
    Public ReadOnly Property pMovements As New List(Of XElement)
    ''' <summary>The body element of every request, in order.</summary>
    Public ReadOnly Property pRequests As New List(Of XElement)

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/SanitelServices.asmx"
        End Get
    End Property

    Public Overrides Sub mHandle(iContext As System.Net.HttpListenerContext)
        Dim vAction = iContext.Request.Headers("SOAPAction").Trim(""""c)
        Dim vOp = vAction.Substring(vAction.LastIndexOf("/"c) + 1)
        Dim vBody = XDocument.Parse(mReadBody(iContext)).Descendants(_soap + "Body").Elements().First()
        Dim vRequest = vBody.Elements().First()
        Dim vToken As String = Nothing
        SyncLock Me
            pRequests.Add(vBody)
            If Not pUsers.TryGetValue(If(vRequest.@User, ""), vToken) OrElse vToken <> vRequest.@SecurityToken Then
                mReply(iContext, 500, "text/xml; charset=utf-8", mEnvelope(New XElement(_soap + "Fault", New XElement("faultcode", "soap:Client"), New XElement("faultstring", "Access denied for user " & vRequest.@User))))
                Return
            End If
            Dim vExport As String, vNs As String, vItems As IEnumerable(Of XElement)
            Select Case vOp
                Case "ExportAnimal"
                    vExport = "AnimalExport" : vNs = "AnimalExportSchema"
                    vItems = From r In mChildren(vRequest, "Animal"), a In pAnimals Where mSame(a, r, "CDE") AndAlso mSame(a, r, "ANTP_CDE") Select a
                Case "ExportAnimalRisk"
                    vExport = "AnimalRiskExport" : vNs = "AnimalRiskExport.xsd"
                    vItems = From r In mChildren(vRequest, "Animal"), a In pRisks Where mSame(a, r, "ANML_REF_NBR") Select a
                Case "ExportFacilityOverview"
                    vExport = "FacilityOverviewExport" : vNs = "FacilityOverviewExportSchema"
                    vItems = From r In mChildren(vRequest, "Facility"), f In pFacilities Where mSame(f, r, "CDE") Select f
                Case "ExportMovementNotification"
                    vExport = "MovementNotificationExport" : vNs = "MovementNotificationExportSchema"
                    vItems = From r In mChildren(vRequest, "Movement"), m In pMovements Where mValue(m, "NOTF_ID") = mValue(r, "ID")
                             Select New XElement("Movement", New XElement("ID", mValue(m, "NOTF_ID")), m.Elements().Where(Function(e) e.Name.LocalName <> "NOTF_ID"))
                Case "ExportAnimalMovementNotificationOverview"
                    vExport = "AnimalMovementNotificationOverviewExport" : vNs = "AnimalMovementNotificationOverviewExportSchema"
                    vItems = From r In mChildren(vRequest, "Movement"), m In pMovements Where mMatches(m, r)
                             Select New XElement("Movement", m.Elements().Where(Function(e) Not e.HasElements))
                Case Else
                    mReply(iContext, 500, "text/xml; charset=utf-8", mEnvelope(New XElement(_soap + "Fault", New XElement("faultcode", "soap:Client"), New XElement("faultstring", "Unknown operation " & vOp))))
                    Return
            End Select
            ' The risk export's items stand in a namespace of their own.
            Dim vExportNs As System.Xml.Linq.XNamespace = If(vNs.EndsWith(".xsd"), cServices & vExport & "Schema", cServices & vNs)
            Dim vItemNs As System.Xml.Linq.XNamespace = cServices & vNs
            Dim vResult = New XElement(vExportNs + vExport, New XAttribute("ReturnCode", "0"), New XAttribute("ReturnMessage", "OK"), vItems.Select(Function(i) mIn(vItemNs, i)))
            Dim vResponseNs As System.Xml.Linq.XNamespace = cServices & vOp & "/Response"
            mReply(iContext, 200, "text/xml; charset=utf-8", mEnvelope(New XElement(vResponseNs + (vOp & "Response"), vResult)))
        End SyncLock
    End Sub

    ''' <summary>Overview filter: animal type, notification type, facility (source or destination),
    ''' occurrence dates (DTE_FRM..DTE_TO on OCR_DTE) and update dates (UPD_DTE_FRM..UPD_DTE_TO on
    ''' NOTF_RCV_DTE), each bound inclusive and each only when the request sends it.</summary>
    Private Shared Function mMatches(iMovement As XElement, iFilter As XElement) As Boolean
        If Not mSame(iMovement, iFilter, "ANTP_CDE") OrElse Not mSame(iMovement, iFilter, "NOTP_CDE") Then Return False
        Dim vFacility = mValue(iFilter, "FCLT_CDE")
        If vFacility IsNot Nothing AndAlso vFacility <> mValue(iMovement, "FCLT_CDE_SRC") AndAlso vFacility <> mValue(iMovement, "FCLT_CDE_DST") Then Return False
        Return mInRange(mValue(iMovement, "OCR_DTE"), mValue(iFilter, "DTE_FRM"), mValue(iFilter, "DTE_TO")) AndAlso
               mInRange(mValue(iMovement, "NOTF_RCV_DTE"), mValue(iFilter, "UPD_DTE_FRM"), mValue(iFilter, "UPD_DTE_TO"))
    End Function

    Private Shared Function mInRange(iValue As String, iFrom As String, iTo As String) As Boolean
        Dim vDate = Date.Parse(iValue, Globalization.CultureInfo.InvariantCulture).Date
        Return (iFrom Is Nothing OrElse vDate >= Date.Parse(iFrom, Globalization.CultureInfo.InvariantCulture).Date) AndAlso
               (iTo Is Nothing OrElse vDate <= Date.Parse(iTo, Globalization.CultureInfo.InvariantCulture).Date)
    End Function

    ''' <summary>Whether a stored item has the request's value for a field (spaces ignored); a
    ''' field the request leaves out matches.</summary>
    Private Shared Function mSame(iItem As XElement, iRequest As XElement, iField As String) As Boolean
        Dim vWanted = mValue(iRequest, iField)
        Return vWanted Is Nothing OrElse String.Equals(vWanted.Replace(" ", ""), If(mValue(iItem, iField), "").Replace(" ", ""), StringComparison.OrdinalIgnoreCase)
    End Function

    Private Shared Function mChildren(iElement As XElement, iName As String) As IEnumerable(Of XElement)
        Return iElement.Elements().Where(Function(e) e.Name.LocalName = iName).ToList()
    End Function

    Private Shared Function mValue(iElement As XElement, iName As String) As String
        Return iElement.Elements().Where(Function(e) e.Name.LocalName = iName).Select(Function(e) e.Value).FirstOrDefault()
    End Function

    ''' <summary>A copy of the element and its descendants in the given namespace.</summary>
    Private Shared Function mIn(iNs As System.Xml.Linq.XNamespace, iElement As XElement) As XElement
        Return New XElement(iNs + iElement.Name.LocalName, iElement.Attributes(),
                            If(iElement.HasElements, iElement.Elements().Select(Function(e) mIn(iNs, e)), CObj(iElement.Value)))
    End Function

    Private Shared Function mEnvelope(iContent As XElement) As String
        Return New XElement(_soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", _soap), New XElement(_soap + "Body", iContent)).ToString()
    End Function
End Class
