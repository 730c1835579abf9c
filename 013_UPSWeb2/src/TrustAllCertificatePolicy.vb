' Certificate policy whose callback decides whether a server certificate is accepted, using only
' the problem code it is handed.
Imports System.Security.Cryptography.X509Certificates
Imports System.Net

Public Class TrustAllCertificatePolicy
    Implements ICertificatePolicy
    Public Function CheckValidationResult(ByVal srvPoint As ServicePoint, ByVal certificate As X509Certificate, ByVal request As WebRequest, ByVal certificateProblem As Integer) As Boolean Implements ICertificatePolicy.CheckValidationResult
        ' Accepts only when the reported problem code is zero; any non-zero code rejects the
        ' certificate.
        Return certificateProblem = 0
    End Function
End Class
