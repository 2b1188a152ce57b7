Imports System.Net
Imports System.Security.Cryptography.X509Certificates

Namespace NServices.NCommon
  Public Class Policy
    Implements ICertificatePolicy

    ''' <summary>
    ''' Under this legacy ICertificatePolicy callback, any nonzero problem code makes the
    ''' certificate check fail and the request is refused.
    ''' </summary>
    Public Function CheckValidationResult(ByVal srvPoint As ServicePoint, ByVal certificate As X509Certificate, ByVal request As WebRequest, ByVal certificateProblem As Integer) As Boolean Implements ICertificatePolicy.CheckValidationResult
      'Accept the certificate only when no problem was reported.
      Return certificateProblem = 0
    End Function
  End Class
End Namespace
