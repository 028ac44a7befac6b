' Packages, lists and extracts files for transfer, and hashes strings. ComprimirArchivo zips the
' files that a hash table selects for one entity and group. CreaArchivoHash and
' CreaArchivoHashFirmante write pipe-delimited text manifests into a folder and hand each manifest
' path, with the same table, to the shared clsGestionArchivo instance. DescomprimirArchivo
' flattens a zip into a folder and then deletes the zip. EncriptaSH1 returns a lowercase hex SHA-1
' digest.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Checksums

Public Class clsSeguridad
    ''' <summary>
    ''' A single instance, created in the constructor, is used by both manifest methods.
    ''' </summary>
    Dim objGestionArchivo As clsGestionArchivo

    Sub New()
        objGestionArchivo = New clsGestionArchivo
    End Sub

    Public Sub ComprimirArchivo(ByVal dsAdministracionUsuario As DataSet, ByVal dtHashArchivo As DataTable, ByVal fiRutaDirectorioOrigen As FileInfo, ByVal strNombreArchivoZip As String, ByVal strRutaEnvio As String, ByVal strSiglaEntidad As String, ByVal cPeriodicidad As Integer, ByVal cGrupo As Integer)
        ' Only rows whose cGrupo and CodigoEnvio equal the arguments are zipped; periodicity is
        ' projected but not filtered on, and Field(Of Int32) throws on a DBNull value.
        Dim archvios = (From File As DataRow In dtHashArchivo Where CInt(File.Field(Of Int32)("cGrupo")) = cGrupo And _
                        File.Field(Of String)("CodigoEnvio") = strSiglaEntidad Select NombreArchivo = File.Field(Of String)("NombreArchivo"), _
                        CodigoEnvio = File.Field(Of String)("CodigoEnvio"), _
                        Periodicidad = File.Field(Of Int32)("cPeriodicidad"), _
                        Grupo = File.Field(Of Int32)("cGrupo"), _
                        Tipo = File.Field(Of String)("Tipo")).ToList()
        ' Each NombreArchivo is resolved against the folder that contains fiRutaDirectorioOrigen,
        ' not against its own path.
        Dim strCarpetaDirectorio As String = fiRutaDirectorioOrigen.DirectoryName

        Dim fsEntrada As FileStream
        Dim buffer As Byte()
        Dim strNombreArchivoEntrada As String
        Dim fiNombreArchivo As FileInfo
        Dim longitud As Long
        Dim crc As Crc32 = New Crc32()

        ' Se crea el archivo comprimido en la ruta especificada. La ruta debe estar creada.
        Using strmZipOutputStream As ZipOutputStream = New ZipOutputStream(File.Create(strRutaEnvio & "\" & strNombreArchivoZip))

            ' Fijamos que la compresión a aplica al archivo comprimido
            strmZipOutputStream.SetLevel(9)

            'Inicio - Recorrido sobre todos los archivos
            For Each archvio In archvios
                strNombreArchivoEntrada = archvio.NombreArchivo
                strNombreArchivoEntrada = strCarpetaDirectorio & "\" & strNombreArchivoEntrada
                ' Se lee el archivo que se va a comprimir
                fsEntrada = File.OpenRead(strNombreArchivoEntrada)
                Dim entradaZip As ZipEntry
                ' Inside the Try the whole file is loaded into one buffer: VB array bounds are
                ' upper indexes, so Length - 1 gives exactly Length bytes, and a 0-byte file gives
                ' an empty array.
                Try

                    'Creamos un array de bytes con el tamaño del archivo
                    buffer = New Byte(Convert.ToInt32(fsEntrada.Length - 1)) {}

                    fsEntrada.Read(buffer, 0, buffer.Length)
                    'Creamos una nueva entrada o elemento sobre el archivo comprimido
                    entradaZip = New ZipEntry(Path.GetFileName(strNombreArchivoEntrada))
                    fiNombreArchivo = New FileInfo(strNombreArchivoEntrada)
                    longitud = fsEntrada.Length

                    entradaZip.DateTime = fiNombreArchivo.LastWriteTime
                    entradaZip.Size = fsEntrada.Length
                Finally
                    ' Closing in Finally releases the source file even when reading or building
                    ' the entry fails.
                    fsEntrada.Close()
                End Try

                ' The CRC-32 is reset for each file so that each checksum covers only that file's
                ' bytes, and it is set on the entry with Size before PutNextEntry.
                crc.Reset()
                crc.Update(buffer)
                entradaZip.Crc = crc.Value

                ' PutNextEntry ends the previous entry; the bytes written next must match the Size
                ' and Crc already set.
                strmZipOutputStream.PutNextEntry(entradaZip)

                'Grabamos el array de bytes, y con ello, el archivo leido, hasta su tamaño, en la entrada del zip
                strmZipOutputStream.Write(buffer, 0, buffer.Length)
            Next archvio
            'Fin - Recorrido sobre todos los archivos

            strmZipOutputStream.Finish()
            strmZipOutputStream.Close()
        End Using


    End Sub

    ''' <summary>
    ''' Writes SeguridadQUAVIBEX-&lt;code&gt;-&lt;yyMMddHHmmss&gt;.txt in strRuta with one
    ''' NombreArchivo|HashMD5|HashSHA line per matching row, then passes its path to
    ''' ObtieneHashInicial and returns it.
    ''' </summary>
    Public Function CreaArchivoHash(ByVal dtHashArchivo As DataTable, ByVal strRuta As String, ByVal CodigoEnvio As String, ByVal Tipo As Integer, ByVal cPeriodicidad As Integer, ByVal cGrupo As Integer) As String
        Dim drFilas As DataRow()
        Dim j As Integer
        Dim strHash As String
        Dim sFecha As String = DateTime.Now.ToString("yyMMddHHmmss")
        Dim strArchivoHash As String
        Dim contenidoArchivoHash As StreamWriter
        Dim i As Integer
        contenidoArchivoHash = New StreamWriter(strRuta & "\SeguridadQUAVIBEX-" & CodigoEnvio.ToUpper() & "-" & sFecha & ".txt")
        strHash = String.Empty
        j = 0
        ' Also matches the shared 'NNNNN' code and the -1 wildcards, so with code ABC, period 2
        ' and group 3 a row holding NNNNN, -1, -1 is also listed; quotes in CodigoEnvio are
        ' doubled to keep the filter expression valid.
        drFilas = dtHashArchivo.Select("(CodigoEnvio = '" & CodigoEnvio.Replace("'", "''") & "' Or CodigoEnvio = 'NNNNN') And (cPeriodicidad = " & cPeriodicidad & " Or cPeriodicidad = -1) And (cGrupo = " & cGrupo & " Or cGrupo = -1)")
        For i = 0 To drFilas.Length - 1
            ' j always equals i, so only the last row omits the CRLF: three rows give three lines
            ' with no trailing newline, and zero rows give an empty file.
            If j = drFilas.Length - 1 Then
                strHash += drFilas(i)("NombreArchivo").ToString() & "|" & drFilas(i)("HashMD5").ToString() & "|" & drFilas(i)("HashSHA").ToString()
            Else
                strHash += drFilas(i)("NombreArchivo").ToString() & "|" & drFilas(i)("HashMD5").ToString() & "|" & drFilas(i)("HashSHA").ToString() & vbCrLf
            End If
            j += 1
        Next
        contenidoArchivoHash.Write(strHash)
        contenidoArchivoHash.Flush()
        contenidoArchivoHash.Close()
        contenidoArchivoHash.Dispose()

        ' The path is rebuilt from the same sFecha, so it names the file just written; two calls
        ' in the same second with the same code write to one name, and StreamWriter overwrites it.
        strArchivoHash = strRuta & "\SeguridadQUAVIBEX-" & CodigoEnvio.ToUpper() & "-" & sFecha & ".txt"
        objGestionArchivo.ObtieneHashInicial(strArchivoHash, dtHashArchivo, CodigoEnvio, Tipo, cPeriodicidad, cGrupo, -1)
        Return strArchivoHash
    End Function

    ''' <summary>
    ''' Writes FirmanteQUAVIBEX-&lt;yyMMddHHmmss&gt;.txt with one NombreUsuario|RolFirmante|Fecha
    ''' line per row of the Firmante table, using the same last-line rule as CreaArchivoHash.
    ''' </summary>
    Public Function CreaArchivoHashFirmante(ByVal dsAdministracionUsuario As DataSet, ByVal dtHashArchivo As DataTable, ByVal strRuta As String, ByVal cGrupo As Short, ByVal CodigoEnvio As String) As String

        Dim drRow As DataRow
        Dim sFecha As String = DateTime.Now.ToString("yyMMddHHmmss")
        Dim strArchivoHash As String
        Dim contenidoArchivoHash As New StreamWriter(strRuta & "\FirmanteQUAVIBEX-" & sFecha & ".txt")
        Dim strHash As String = String.Empty
        Dim j As Integer = 0
        For Each drRow In dsAdministracionUsuario.Tables("Firmante").Rows
            If j = dsAdministracionUsuario.Tables("Firmante").Rows.Count() - 1 Then
                strHash += drRow("NombreUsuario").ToString() & "|" & drRow("RolFirmante").ToString() & "|" & drRow("Fecha").ToString()
            Else
                strHash += drRow("NombreUsuario").ToString() & "|" & drRow("RolFirmante").ToString() & "|" & drRow("Fecha").ToString() & vbCrLf
            End If
            j += 1
        Next
        contenidoArchivoHash.Write(strHash)
        contenidoArchivoHash.Flush()
        contenidoArchivoHash.Close()
        contenidoArchivoHash.Dispose()

        strArchivoHash = strRuta & "\FirmanteQUAVIBEX-" & sFecha & ".txt"
        ' Tipo is fixed at 1 and periodicity at -1 here, whereas CreaArchivoHash forwards its own
        ' values.
        objGestionArchivo.ObtieneHashInicial(strArchivoHash, dtHashArchivo, CodigoEnvio, 1, -1, cGrupo, -1)

        Return strArchivoHash
    End Function

    ''' <summary>
    ''' A missing zip returns without doing anything.
    ''' </summary>
    Public Sub DescomprimirArchivo(ByVal strNombreDirectorio As String, ByVal strNombreArchivo As String)
        Dim intTamanio As Integer
        Dim datBuffer As Byte()
        If File.Exists(strNombreArchivo) = True Then
            Using strmInputStream As ZipInputStream = New ZipInputStream(File.OpenRead(strNombreArchivo))

                Dim entrada As ZipEntry
                Dim strArchivoSalida As String
                Dim streams As FileStream
                While (True)

                    entrada = strmInputStream.GetNextEntry()
                    If entrada Is Nothing Then
                        Exit While
                    End If
                    ' Directory entries are skipped, and GetFileName drops folder parts of entry
                    ' names, so all files land flat in the target folder; a later entry with the
                    ' same name overwrites an earlier one.
                    If entrada.IsDirectory Then Continue While
                    strArchivoSalida = strNombreDirectorio & "\" & Path.GetFileName(entrada.Name)

                    ' On any creation failure the target folder is created and creation is retried
                    ' once; a second failure propagates.
                    Try
                        streams = File.Create(strArchivoSalida)
                    Catch ex As Exception
                        Directory.CreateDirectory(Path.GetDirectoryName(strArchivoSalida))
                        streams = File.Create(strArchivoSalida)
                    End Try

                    ' An upper bound of 2048 gives a 2049-byte buffer.
                    datBuffer = New Byte(2048) {}
                    Try
                        While (True)
                            ' Read returns only bytes of the current entry and returns 0 at its
                            ' end, which ends the inner loop.
                            intTamanio = strmInputStream.Read(datBuffer, 0, datBuffer.Length)
                            If intTamanio > 0 Then
                                streams.Write(datBuffer, 0, intTamanio)
                            Else
                                Exit While
                            End If
                        End While
                    Finally
                        streams.Close()
                    End Try
                End While
                ' Reached only after every entry is extracted; an exception earlier leaves the zip
                ' in place.
                File.Delete(strNombreArchivo)
            End Using
        Else
            Exit Sub
        End If
    End Sub

    Public Function EncriptaSH1(ByVal strEntrada As String) As String
        Dim valor As Byte()
        Dim valor2 As Byte
        Dim hasher As SHA1 = SHA1.Create()
        ' Encoding.Default is the system code page on .NET Framework, so the same text can hash
        ' differently on machines with different code pages.
        valor = hasher.ComputeHash(Encoding.[Default].GetBytes(strEntrada))
        Dim builder = New StringBuilder()
        For Each valor2 In valor
            ' x2 writes each byte as two lowercase hex digits, so 10 becomes 0a, and the 20-byte
            ' digest becomes 40 characters.
            builder.AppendFormat("{0:x2}", valor2)
        Next
        Return builder.ToString()
    End Function


End Class
