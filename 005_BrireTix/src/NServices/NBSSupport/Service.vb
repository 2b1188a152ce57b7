' Builds license-stamped requests for the support service through the Index proxy that the
' WebService base supplies via mGetConnection, and returns the raw responses. The calls cover file
' retrieval, IP lookup, port checks and an availability probe. mDownloadFile layers a chunked
' download on top of mGetFile: it sends the local file's MD5 so the server can answer that nothing
' changed, or else it streams the file block by block into place. Every overload without license
' parameters uses the values stored by mSetLicense, so that call has to come first; until then
' both values are 0.
Option Strict On
Namespace NServices.NBSSupport

  Public Class Service
    Inherits NCommon.WebService(Of NServices.Index)

#Region "delegates"
    ''' <summary>
    ''' Receives the current state, the bytes written so far and the total size from the latest
    ''' response; the final call always passes 0 for both numbers.
    ''' </summary>
    Public Delegate Sub dDownloadCallback(iState As NEnums.EDownloadState, iOffset As Integer, iSize As Integer)
#End Region

#Region "class"

#End Region

#Region "enum"

#End Region

#Region "const"

#End Region

#Region "fields"
        ''' <summary>
        ''' Both stay 0 until mSetLicense is called.
        ''' </summary>
        Private _licenseDealer As Integer
        Private _licenseNumber As Integer
#End Region

#Region "constructors"

#End Region

#Region "properties"

#End Region

#Region "methods"
    Public Overridable Sub mSetLicense(iLicenseDealer As Integer, iLicenseNumber As Integer)
      _licenseDealer = iLicenseDealer
      _licenseNumber = iLicenseNumber
    End Sub

    'GetFile
    Public Overridable Function mGetFile(iLicenseDealer As Integer, iLicenseNumber As Integer, iFilePath As String, iFileMd5 As String) As ref.nl.dalnora.support.GetFile_Response
      ' This overload takes the license explicitly, ignores the stored values, and sends no
      ' content offset or size.
      Dim lIndex As NServices.Index = mGetConnection()
      Dim lRequest As New ref.nl.dalnora.support.GetFile_Request

      lRequest.pLicenseDealer = iLicenseDealer
      lRequest.pLicenseNumber = iLicenseNumber
      ' With XmlSerializer, a value-type member is only emitted when its matching Specified flag
      ' is True, so without these flags the license numbers would not be sent.
      lRequest.pLicenseDealerSpecified = True
      lRequest.pLicenseNumberSpecified = True

      lRequest.pFilePath = iFilePath
      lRequest.pFileMd5 = iFileMd5

      Return lIndex.mGetFile(lRequest)
    End Function
    Public Overridable Function mGetFile(iFilePath As String, iFileMd5 As String, Optional iFileContentOffset As Integer = 0, Optional iFileContentSize As Integer = 0) As ref.nl.dalnora.support.GetFile_Response
      Dim lIndex As NServices.Index = mGetConnection()
      Dim lRequest As New ref.nl.dalnora.support.GetFile_Request

      lRequest.pLicenseDealer = _licenseDealer
      lRequest.pLicenseNumber = _licenseNumber
      lRequest.pLicenseDealerSpecified = True
      lRequest.pLicenseNumberSpecified = True

      lRequest.pFilePath = iFilePath
      lRequest.pFileMd5 = iFileMd5

      lRequest.pFileContentOffset = iFileContentOffset
      ' An offset of 0 or less leaves the field unspecified; for example, 0 is not sent, while
      ' 5242880 is sent.
      lRequest.pFileContentOffsetSpecified = (iFileContentOffset > 0)

      lRequest.pFileContentSize = iFileContentSize
      lRequest.pFileContentSizeSpecified = (iFileContentSize > 0)

      Return lIndex.mGetFile(lRequest)
    End Function
    ''' <summary>
    ''' The first request doubles as the version check: it carries the local MD5 and asks for the
    ''' first block. Empty content means the file is up to date. The default block is 5 × 1024 ×
    ''' 1024 = 5,242,880 bytes.
    ''' </summary>
    Public Overridable Function mDownloadFile(iFilePathLocal As String, iFilePathOnline As String, Optional iBlockSize As Integer = 1024 * 1024 * 5, Optional iDownloadCallback As dDownloadCallback = Nothing) As NEnums.EDownloadState
      Dim lReturnState As NEnums.EDownloadState = NEnums.EDownloadState.NOTSET
      Dim lFileMd5 As String = Nothing
      Dim lResponse As ref.nl.dalnora.support.GetFile_Response

      ' lFileMd5 stays Nothing when there is no local file, or when hashing fails, so the server
      ' then gets no hash to compare.
      If (IO.File.Exists(iFilePathLocal)) Then
        lFileMd5 = mGetFileMd5(iFilePathLocal)
      End If

      lReturnState = NEnums.EDownloadState.CHECKING

      lResponse = mGetFile(iFilePathOnline, lFileMd5, 0, iBlockSize)

      '=> Error
      If (lResponse.pState <> ref.nl.dalnora.support.EResponseState.OK) Then
        lReturnState = NEnums.EDownloadState.FAILED
      End If

      '=> Up to date
      If (lResponse.pState = ref.nl.dalnora.support.EResponseState.OK AndAlso lResponse.pFile.pContent Is Nothing) Then
        lReturnState = NEnums.EDownloadState.UP2DATE
      End If

      '=> There is an update
      If (lResponse.pState = ref.nl.dalnora.support.EResponseState.OK AndAlso lResponse.pFile.pContent IsNot Nothing) Then
        ' Content returned with the check means the server sees a different file; the existing
        ' local copy is removed and rewritten from scratch.
        lReturnState = NEnums.EDownloadState.UPDATING

        If (IO.File.Exists(iFilePathLocal)) Then
          IO.File.Delete(iFilePathLocal)
        End If

        Using lStreamWriter As New IO.FileStream(iFilePathLocal, IO.FileMode.Create)
          Dim lCounter As Integer = 0

          ' The first pass reuses the check response instead of requesting again. Example: for a
          ' size of 12 MiB with 5 MiB blocks, the offsets are 0, 5242880 and 10485760; the last
          ' block adds 2 MiB, and the counter reaches 12582912, which ends the loop.
          While lCounter < lResponse.pFile.pSize
            If (lCounter > 0) Then
              lResponse = mGetFile(iFilePathOnline, lFileMd5, lCounter, iBlockSize)
            End If
            ' A missing or empty block ends the loop as FAILED; otherwise the counter would never
            ' advance and the loop would not end.
            If (lResponse.pFile Is Nothing OrElse lResponse.pFile.pContent Is Nothing OrElse lResponse.pFile.pContent.Length = 0) Then
              lReturnState = NEnums.EDownloadState.FAILED
              Exit While
            End If
            lStreamWriter.Write(lResponse.pFile.pContent, 0, lResponse.pFile.pContent.Length)

            lCounter = lCounter + lResponse.pFile.pContent.Length

            If (iDownloadCallback IsNot Nothing) Then
              ' The total comes from the most recent response, so it follows whatever size the
              ' server reports for each block.
              iDownloadCallback(lReturnState, lCounter, lResponse.pFile.pSize)
            End If
          End While
        End Using

        ' UPDATED is set only when the loop finished without a failed block.
        If (lReturnState = NEnums.EDownloadState.UPDATING) Then lReturnState = NEnums.EDownloadState.UPDATED
      End If

      ' A closing notification with the final state is sent for every outcome, including UP2DATE
      ' and FAILED.
      If (iDownloadCallback IsNot Nothing) Then
        iDownloadCallback(lReturnState, 0, 0)
      End If

      Return lReturnState
    End Function

    'GetIPAddress
    Public Overridable Function mGetIPAddress() As ref.nl.dalnora.support.GetIPAddress_Response
      Dim lIndex As NServices.Index = mGetConnection()
      Dim lRequest As New ref.nl.dalnora.support.GetIPAddress_Request

      lRequest.pLicenseDealer = _licenseDealer
      lRequest.pLicenseNumber = _licenseNumber
      lRequest.pLicenseDealerSpecified = True
      lRequest.pLicenseNumberSpecified = True

      Return lIndex.mGetIPAddress(lRequest)
    End Function
    ''' <summary>
    ''' Sends the given address, port and message together with the stored license, and returns the
    ''' server's port-info response unchanged.
    ''' </summary>
    Public Overridable Function mGetPortState(iIpAddress As String, iPortNumber As Integer, iMessage As String) As ref.nl.dalnora.support.GetPortInfo_Response
      Dim lIndex As NServices.Index = mGetConnection()
      Dim lRequest As New ref.nl.dalnora.support.GetPortInfo_Request

      lRequest.pLicenseDealer = _licenseDealer
      lRequest.pLicenseNumber = _licenseNumber
      lRequest.pLicenseDealerSpecified = True
      lRequest.pLicenseNumberSpecified = True

      lRequest.pIPAddress = iIpAddress
      lRequest.pPortNumber = iPortNumber
      lRequest.pPortNumberSpecified = True
      lRequest.pMessage = iMessage

      Return lIndex.mGetPortInfo(lRequest)
    End Function

    'IsAvailable
    Public Overrides Function mIsAvailable() As Boolean
      Dim lAvailable As Boolean = False

      Try
        ' Any exception while connecting or calling leaves lAvailable False, so an unreachable
        ' service reads as unavailable instead of throwing.
        Dim lService As NServices.Index = mGetConnection(),
            lRequest As New ref.nl.dalnora.support.IsAvailable_Request(),
            lResponse As ref.nl.dalnora.support.IsAvailable_Response = lService.mIsAvailable(lRequest)

        lAvailable = (lResponse.pState = ref.nl.dalnora.support.EResponseState.OK)

      Catch lException As Exception

      End Try

      Return lAvailable
    End Function

    ''' <summary>
    ''' Hashes the file through a read-only stream that allows other readers; on any error it logs
    ''' the exception and returns Nothing.
    ''' </summary>
    Private Function mGetFileMd5(iPath As String) As String
      Dim lMd5 As String = Nothing

      Try
        Dim lMd5Crypto As New System.Security.Cryptography.MD5CryptoServiceProvider

        Using lFileStream As IO.Stream = New IO.FileStream(iPath, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read, 8192)
          lMd5Crypto.ComputeHash(lFileStream)
        End Using

        Dim lHash() As Byte = lMd5Crypto.Hash
        Dim lBuilder As New Text.StringBuilder

        ' Each byte becomes two uppercase hex digits, so byte 10 becomes "0A" and the full hash is
        ' 32 characters.
        For Each Hash As Byte In lHash : lBuilder.Append(String.Format("{0:X2}", Hash)) : Next 'To hex

        lMd5 = lBuilder.ToString
      Catch lException As Exception
        BRIGHT_Framework_Lib_Log.Log.mWrite(BRIGHT_Framework_Lib_Log.NEnums.EState.FAILED, lException)
      End Try

      Return lMd5
    End Function
#End Region

  End Class

End Namespace
