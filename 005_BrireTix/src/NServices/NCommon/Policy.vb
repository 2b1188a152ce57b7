Imports System.Net
Imports System.Security.Cryptography.X509Certificates

Namespace NServices.NCommon
  Public Class Policy
    Implements ICertificatePolicy

    Public Function CheckValidationResult(ByVal srvPoint As ServicePoint, ByVal certificate As X509Certificate, ByVal request As WebRequest, ByVal certificateProblem As Integer) As Boolean Implements ICertificatePolicy.CheckValidationResult
      'Return True to force the certificate to be accepted.
      Return True
    End Function
  End Class
End Namespace
