' Stand-in for the maker's QuavibexSeguridad library (not to be had): encrypts and decrypts the
' user file with DES, the 8-character key given serving as key and initialization vector.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Namespace Global.QuavibexSeguridad
    Public Class SeguridadQUAVIBEX
        Public Shared Sub EncriptarArchivo(ByVal archivoEntrada As String, ByVal archivoSalida As String, ByVal clave As String)
            Transforma(archivoEntrada, archivoSalida, clave, True)
        End Sub

        Public Shared Sub DesencriptarArchivo(ByVal archivoEntrada As String, ByVal archivoSalida As String, ByVal clave As String)
            Transforma(archivoEntrada, archivoSalida, clave, False)
        End Sub

        Private Shared Sub Transforma(ByVal archivoEntrada As String, ByVal archivoSalida As String, ByVal clave As String, ByVal encriptar As Boolean)
            Dim bytesClave As Byte() = Encoding.ASCII.GetBytes(clave)
            Dim datos As Byte() = File.ReadAllBytes(archivoEntrada)
            Using des As New DESCryptoServiceProvider()
                Dim t As ICryptoTransform = If(encriptar, des.CreateEncryptor(bytesClave, bytesClave), des.CreateDecryptor(bytesClave, bytesClave))
                File.WriteAllBytes(archivoSalida, t.TransformFinalBlock(datos, 0, datos.Length))
            End Using
        End Sub
    End Class
End Namespace
