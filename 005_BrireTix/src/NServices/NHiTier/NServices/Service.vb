Namespace NServices.NHiTier.NServices

    ''' <summary>
    ''' Client of the HIT protocol: text lines over TCP in Latin-1 (ISO-8859-1), ended by CR LF.
    ''' Each call opens a connection to the host and port of the endpoint address, logs on with
    ''' the service's credentials (user name = BNR15, password = PIN) and sends one command. The
    ''' answer lines start with "%" while more follow and with "=" for the last one.
    ''' </summary>
    Public Class Service
        Implements NCommon.NInterfaces.IServiceReference

        Private _binding As System.ServiceModel.Channels.Binding
        Private _remoteAddress As System.ServiceModel.EndpointAddress

        Public Sub New(iBinding As System.ServiceModel.Channels.Binding, iRemoteAddress As System.ServiceModel.EndpointAddress)
            _binding = iBinding
            _remoteAddress = iRemoteAddress
        End Sub

        ''' <summary>The service that holds the settings; set by its mGetConnection.</summary>
        Public Property pService As NCommon.ServiceReference(Of Service)

        ''' <summary>
        ''' Sends "*2:RS[iCmd]:[entity]/[iFields]:[iWhere]" after the LOGON and returns the answer.
        ''' A failed logon is returned as its own answer; a network failure as an exception answer.
        ''' </summary>
        Public Function mGetData(iMeldung As NEnums.EMeldung, iCmd As String, iFields As String, iWhere As String) As NModels.HitComResponse
            Try
                Dim vEncoding As System.Text.Encoding = System.Text.Encoding.GetEncoding("ISO-8859-1")
                Using vClient As New System.Net.Sockets.TcpClient()
                    vClient.ReceiveTimeout = CInt(_binding.ReceiveTimeout.TotalMilliseconds)
                    vClient.SendTimeout = CInt(_binding.SendTimeout.TotalMilliseconds)
                    vClient.Connect(_remoteAddress.Uri.Host, _remoteAddress.Uri.Port)
                    Dim vReader As New System.IO.StreamReader(vClient.GetStream(), vEncoding)
                    Dim vWriter As New System.IO.StreamWriter(vClient.GetStream(), vEncoding) With {.NewLine = vbCrLf, .AutoFlush = True}
                    Dim vLogon As NModels.HitComResponse = mSend(vReader, vWriter, String.Format("*1:XS:LOGON/BNR15;PIN;MBN:{0};{1};0", pService.pUsername, pService.pPassword))
                    If Not vLogon.pIsSuccessful Then Return vLogon
                    Return mSend(vReader, vWriter, String.Format("*2:RS{0}:{1}/{2}:{3}", iCmd, iMeldung.ToString("F"), iFields, iWhere))
                End Using
            Catch vException As Exception
                Return New NModels.HitComResponse(vException)
            End Try
        End Function

        Private Function mSend(iReader As System.IO.StreamReader, iWriter As System.IO.StreamWriter, iCommand As String) As NModels.HitComResponse
            iWriter.WriteLine(iCommand)
            Dim vLines As New List(Of NModels.HitComZeil)
            Do
                Dim vLine As String = iReader.ReadLine()
                If vLine Is Nothing Then Throw New System.IO.IOException("HIT connection closed before the last answer")
                vLines.Add(New NModels.HitComZeil(vLine, vLines.LastOrDefault()))
                If vLine.StartsWith("=") Then Exit Do
            Loop
            Return New NModels.HitComResponse(vLines)
        End Function

    End Class
End Namespace
