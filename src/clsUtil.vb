' Installs a certificate check through ServicePointManager, which applies to every connection in
' the process, so SetCertificatePolicy must run before the connections it should govern.
Imports System.Net

Public Class clsUtil


    Public Sub SetCertificatePolicy()
        ServicePointManager.ServerCertificateValidationCallback = AddressOf RemoteCertificateValidate
    End Sub
    Private Function RemoteCertificateValidate(ByVal sender As Object, ByVal cert As System.Security.Cryptography.X509Certificates.X509Certificate, ByVal chain As System.Security.Cryptography.X509Certificates.X509Chain, ByVal [error] As System.Net.Security.SslPolicyErrors) As Boolean

        If [error] = System.Net.Security.SslPolicyErrors.None Then
            Return True
        End If
        ' Any SSL policy error rejects the connection after this console warning.
        Console.WriteLine("Advertencia, el certificado no es válido")
        Return False
    End Function



End Class
