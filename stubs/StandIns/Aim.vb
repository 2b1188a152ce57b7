' Stand-in for the AIM web service (Ireland's animal identification and movement system): one
' serviceProcessor operation carrying a batchJob (AD animal details, MPC movement preclearance, MOV
' movement), SOAP 1.1 over HTTPS on 127.0.0.1 with its own TLS listener that asks for a client
' certificate and serves only the certificates it accepts. It answers AD from the animals it holds,
' MPC with a preclearance per animal, and MOV by recording the movement and answering per tag.
' Batches are read and written with XmlSerializer and the project's NAimWS.NModels types.
' Certificates: data/aim-server.pfx.b64 (CN=127.0.0.1, password "standin"; data/aim-server.pem is
' what Mono must trust; AimTests adds it with cert-sync) and data/aim-client.pfx.b64 (password "client", accepted).
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Threading
Imports System.Xml.Linq
Imports System.Xml.Serialization
Imports BrireTix.NServices.NAimWS.NModels

Public Class Aim
    Inherits Handler

    Public Class Animal
        Public pDob As Date, pBreed, pSex, pHerdOfOrigin, pDamTag, pDamBreed As String
        Public pMovements As New List(Of MovementsData)
        Public pIrregularities As New List(Of Irregularity)
        Public pTests As New List(Of MovementTagTestDataResponse)
        Public ReadOnly Property pHerd As String
            Get
                Return If(pMovements.LastOrDefault()?.movedToId, pHerdOfOrigin)
            End Get
        End Property
    End Class

    Public ReadOnly pAnimals As New Dictionary(Of String, Animal)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>Thumbprints of the client certificates served; the data folder's client certificate by default.</summary>
    Public ReadOnly pClients As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>Every batch served (transType and file name), in order.</summary>
    Public ReadOnly pBatches As New List(Of String)
    Private _server As X509Certificate2
    Private _listener As TcpListener
    Private _refId As Integer = 5000

    Public Overrides ReadOnly Property pPath As String
        Get
            Return "/aim/AIMWebService"
        End Get
    End Property

    Public ReadOnly Property pHttpsUrl As String
        Get
            Return "https://127.0.0.1:" & CType(_listener.LocalEndpoint, IPEndPoint).Port & pPath
        End Get
    End Property

    ''' <summary>A certificate kept as base64 text in the data folder, as PKCS#12 bytes.</summary>
    Public Shared Function mCertificateBytes(iName As String) As Byte()
        Dim vFolder = Path.Combine(Path.GetDirectoryName(New Uri(GetType(Aim).Assembly.CodeBase).LocalPath), "data")
        Return Convert.FromBase64String(File.ReadAllText(Path.Combine(vFolder, iName)))
    End Function

    Public Overrides Sub mStart(iHost As Host)
        _server = New X509Certificate2(mCertificateBytes("aim-server.pfx.b64"), "standin")
        pClients.Add(New X509Certificate2(mCertificateBytes("aim-client.pfx.b64"), "client").Thumbprint)
        _listener = New TcpListener(IPAddress.Loopback, 0)
        _listener.Start()
        Dim vThread As New Thread(Sub()
                                      While True
                                          Dim vClient As TcpClient
                                          Try
                                              vClient = _listener.AcceptTcpClient()
                                          Catch
                                              Return
                                          End Try
                                          ThreadPool.QueueUserWorkItem(Sub() mServeTls(vClient))
                                      End While
                                  End Sub)
        vThread.IsBackground = True
        vThread.Start()
    End Sub

    Public Overrides Sub mStop()
        _listener?.Stop()
    End Sub

    Public Overrides Sub mHandle(iContext As HttpListenerContext)
        mReply(iContext, 403, "text/plain", "HTTPS only: " & pHttpsUrl)
    End Sub

    Private Sub mServeTls(iClient As TcpClient)
        Try
            Using vSsl As New SslStream(iClient.GetStream(), False, Function(s, c, ch, e) c Is Nothing OrElse pClients.Contains(New X509Certificate2(c).Thumbprint))
                vSsl.AuthenticateAsServer(_server, True, System.Security.Authentication.SslProtocols.Tls12, False)
                Dim vHeaders = mReadHeaders(vSsl)
                ' In this stub, only a Content-Length header sizes the body. A request sent with
                ' chunked transfer encoding, which an HTTP/1.1 server must accept, gets a
                ' zero-byte body here, and after the certificate check the connection closes
                ' without a reply.
                Dim vLength = vHeaders.Where(Function(h) h.StartsWith("Content-Length:", StringComparison.OrdinalIgnoreCase)).Select(Function(h) CInt(h.Substring(15).Trim())).FirstOrDefault()
                If vHeaders.Any(Function(h) h.StartsWith("Expect: 100-continue", StringComparison.OrdinalIgnoreCase)) Then mWrite(vSsl, "HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
                Dim vBody(vLength - 1) As Byte
                Dim vRead = 0
                While vRead < vLength
                    vRead += vSsl.Read(vBody, vRead, vLength - vRead)
                End While
                Dim vCertificate = vSsl.RemoteCertificate
                If vCertificate Is Nothing OrElse Not pClients.Contains(New X509Certificate2(vCertificate).Thumbprint) Then
                    mWrite(vSsl, "HTTP/1.1 403 Forbidden" & vbCrLf & "Content-Length: 0" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                    Return
                End If
                Dim vReply = Encoding.UTF8.GetBytes(mProcess(Encoding.UTF8.GetString(vBody)))
                mWrite(vSsl, "HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/xml; charset=utf-8" & vbCrLf & "Content-Length: " & vReply.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                vSsl.Write(vReply)
            End Using
        Catch
        Finally
            iClient.Close()
        End Try
    End Sub

    Private Shared Function mReadHeaders(iStream As Stream) As List(Of String)
        Dim vLines As New List(Of String), vLine As New StringBuilder()
        Do
            Dim vByte = iStream.ReadByte()
            If vByte < 0 Then Exit Do
            If vByte = 10 Then
                If vLine.ToString().TrimEnd(ChrW(13)) = "" Then Exit Do
                vLines.Add(vLine.ToString().TrimEnd(ChrW(13))) : vLine.Clear()
            Else
                vLine.Append(ChrW(vByte))
            End If
        Loop
        Return vLines
    End Function

    Private Shared Sub mWrite(iStream As Stream, iText As String)
        Dim vBytes = Encoding.ASCII.GetBytes(iText)
        iStream.Write(vBytes, 0, vBytes.Length)
    End Sub

    ''' <summary>The SOAP reply to a SOAP request carrying a batchJob.</summary>
    Public Function mProcess(iEnvelope As String) As String
        Dim vJobElement = XDocument.Parse(iEnvelope).Descendants("batchJob").First()
        Dim vJob = CType(New XmlSerializer(GetType(batchJob)).Deserialize(vJobElement.CreateReader()), batchJob)
        Dim vTrans = vJob.BatchTrans
        Dim vResponse As New batchJobResponse With {.fileName = vJob.fileName, .dateGen = Date.Today, .numTrans = vJob.numTrans, .senderId = "AIM",
            .batchTransResponse = New BatchTransactionResponseType With {.transType = vTrans.transType, .status = "A"}}
        SyncLock pAnimals
            pBatches.Add(vTrans.transType & " " & vJob.fileName)
            Select Case vTrans.transType
                Case "AD" : mDetails(vTrans.AnimalDetails, vResponse)
                Case "MPC" : mPreclearance(vTrans.MovementPreclearanceRequest, vResponse)
                Case "MOV" : mMovement(vTrans.MovementRequest, vResponse)
                Case Else : vResponse.batchError.Add("001") : vResponse.batchTransResponse.status = "R"
            End Select
        End SyncLock
        Dim vDoc As New XDocument()
        Using vWriter = vDoc.CreateWriter()
            Call New XmlSerializer(GetType(batchJobResponse)).Serialize(vWriter, vResponse)
        End Using
        vDoc.Root.Attributes().Where(Function(a) a.IsNamespaceDeclaration).Remove()
        Dim vSoap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
        Return New XElement(vSoap + "Envelope", New XElement(vSoap + "Body",
            New XElement(XName.Get("serviceProcessorResponseElement", "http://service.aim.agriculture.gov.ie/"), vDoc.Root))).ToString()
    End Function

    Private Sub mDetails(iRequest As AnimalDetailsRequest, iResponse As batchJobResponse)
        Dim vDetails As New AnimalDetailsResponseTransType With {.status = "A"}
        iResponse.batchTransResponse.AnimalDetailsResponse = vDetails
        Dim vAnimal As Animal = Nothing
        If Not pAnimals.TryGetValue(iRequest.tagNum, vAnimal) Then
            vDetails.status = "R" : vDetails.amsError = "ANIMAL_NOT_FOUND" : iResponse.batchTransResponse.status = "R"
            Return
        End If
        Dim vLast = vAnimal.pMovements.LastOrDefault()
        vDetails.lotDetailsResponse = New LotDetailsTransType With {.lotNum = vLast?.movedToId, .inwardMovementRefId = If(vLast Is Nothing, Nothing, "IM" & vAnimal.pMovements.Count)}
        vDetails.moveTagResponse = New MovementTagResponseType With {.status = "A", .tagNum = iRequest.tagNum, .dob = vAnimal.pDob, .breed = vAnimal.pBreed, .sex = vAnimal.pSex,
            .tagNumDam = vAnimal.pDamTag, .damBreed = vAnimal.pDamBreed, .damEvent = "N", .movementAnimalId = "MA-" & iRequest.tagNum,
            .movementHistoryResponse = New MovementHistoryResponseTransType With {.tagNum = iRequest.tagNum, .herdOfOrigin = vAnimal.pHerdOfOrigin, .status = "A", .movementsData = vAnimal.pMovements.ToList()}}
    End Sub

    Private Sub mPreclearance(iRequest As MovementPreclearanceRequestType, iResponse As batchJobResponse)
        Dim vReply As New MovementPreclearanceResponseType With {.speciesId = iRequest.speciesId, .businessId = iRequest.businessId, .countryCode = iRequest.countryCode, .exportTypeInd = iRequest.exportTypeInd, .headerStatus = "A"}
        iResponse.batchTransResponse.MovementPreclearanceResponse = vReply
        For Each vAsked In iRequest.movementPreclearanceAnimalRequest
            Dim vAnimal As Animal = Nothing
            Dim vAnswer As New MovementPreclearanceAnimalResponseType With {.tagNum = vAsked.tagNum}
            If Not pAnimals.TryGetValue(vAsked.tagNum, vAnimal) Then
                vAnswer.animalStatus = "R" : vAnswer.amsError = "ANIMAL_NOT_FOUND"
            Else
                ' Eligible when the animal stands in the asking herd and has no irregularity.
                Dim vEligible = vAnimal.pHerd = iRequest.businessId AndAlso vAnimal.pIrregularities.Count = 0
                vAnswer.animalStatus = If(vEligible, "A", "R")
                vAnswer.dob = vAnimal.pDob : vAnswer.breed = vAnimal.pBreed : vAnswer.sex = vAnimal.pSex
                vAnswer.exportEligible = If(vEligible, "Y", "N") : vAnswer.exportRetestInd = If(vAnimal.pTests.Any(Function(t) t.TestResult <> "1"), "Y", "N")
                vAnswer.aimIrreg = vAnimal.pIrregularities.ToList()
                vAnswer.moveTagTestData = vAnimal.pTests.ToList()
            End If
            If vAnswer.animalStatus <> "A" Then vReply.headerStatus = "R"
            vReply.movementPreclearanceAnimalResponse.Add(vAnswer)
        Next
    End Sub

    Private Sub mMovement(iRequest As MovementRequestTransType, iResponse As batchJobResponse)
        _refId += 1
        Dim vReply As New MovementResponseTransType With {.speciesId = If(iRequest.speciesId, 1), .lotNum = iRequest.lotNum, .softwareId = iRequest.softwareId,
            .inwardMovementRefId = "IM" & _refId, .onwardMovementRefId = iRequest.onwardMovementRefId, .numTags = iRequest.movementTag.Count}
        iResponse.batchTransResponse.MovementResponse = vReply
        For Each vTag In iRequest.movementTag
            Dim vAnimal As Animal = Nothing
            Dim vAnswer As New MovementTagResponseType With {.tagNum = vTag.tagNum, .movementAnimalId = vTag.movementAnimalId, .softwareAnimalId = vTag.softwareAnimalId}
            If Not pAnimals.TryGetValue(vTag.tagNum, vAnimal) Then
                vAnswer.animalStatus = "R" : vAnswer.amsError.Add("ANIMAL_NOT_FOUND")
            ElseIf vAnimal.pHerd <> iRequest.movedFromId Then
                vAnswer.animalStatus = "R" : vAnswer.amsError.Add("NOT_IN_HERD " & iRequest.movedFromId)
            Else
                vAnswer.animalStatus = "A"
                vAnimal.pMovements.Add(New MovementsData With {.movedFromId = iRequest.movedFromId, .movedToId = iRequest.movedToId,
                    .movementDate = Date.Parse(iRequest.moveDate), .MovedFromRole = mRole(iRequest.movedFromId), .MovedToRole = mRole(iRequest.movedToId)})
            End If
            vReply.moveTagResponse.Add(vAnswer)
        Next
        Dim vAccepted = vReply.moveTagResponse.Where(Function(t) t.animalStatus = "A").Count()
        vReply.headerStatus = If(vAccepted = vReply.moveTagResponse.Count, "A", "R")
        ' Some tags refused: accepted with error 055; none accepted: rejected with 056.
        If vAccepted = 0 Then
            iResponse.batchTransResponse.status = "R" : iResponse.batchError.Add("056")
        ElseIf vAccepted < vReply.moveTagResponse.Count Then
            iResponse.batchError.Add("055")
        End If
    End Sub

    ''' <summary>Role of a business by its number: dealer D####, mart M###, export point E###, else herd.</summary>
    Private Shared Function mRole(iId As String) As String
        If iId Like "D####" Then Return "D"
        If iId Like "M###" Then Return "M"
        If iId Like "E###" Then Return "E"
        Return "H"
    End Function
End Class
