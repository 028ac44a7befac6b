Imports System.IO
Imports Renci.SshNet

Partial Public Class frmReporte

    ''' <summary>
    ''' The send itself, run by bgwEnvio. For each entity and group of dtEntidadGrupo that has files
    ''' in dtArchivoHashInicial: writes the hash and signer files, zips them with the group's files,
    ''' uploads the zip over SFTP, registers the reception with the service, and marks the files sent.
    ''' Returns the detail of every file for frmDetalleProceso; strMsjEnviado keeps the outcome.
    ''' </summary>
    Private Function ListaEnvios() As List(Of EntidadDetalleProceso)
        Dim strRutaEnvio As String = fiRutaDirectorio.DirectoryName
        Dim dsUsuarios As DataSet = objUsuario.LeeDataSet
        Dim bOk As Boolean = True
        Dim imagenEnviado As Byte() = ReadBinaryFile(strRutaProyectoGlobal & "\imagenes\button_ok.ico")
        lista.Clear()
        strMsjEnviado = String.Empty

        For Each drGrupo As DataRow In dtEntidadGrupo.Rows
            Dim CodigoEnvio As String = drGrupo("CodigoEnvio").ToString()
            Dim cGrupo As Integer = CInt(drGrupo("cGrupo"))
            Dim drArchivos As DataRow() = dtArchivoHashInicial.Select("CodigoEnvio = '" & CodigoEnvio.Replace("'", "''") & "' AND cGrupo = " & cGrupo)
            If drArchivos.Length = 0 OrElse dtEntidadEnvio.Select("CodigoEnvio = '" & CodigoEnvio.Replace("'", "''") & "'").Length > 0 Then Continue For
            Dim cPeriodicidad As Integer = CInt(drArchivos(0)("cPeriodicidad"))

            Try
                bCanalAperturado = cliente.VerificaCanal(gblcEntidad, cGrupo, dFechaCorte)
                strMsjCanal = cliente.Verificacanalhabilitado(gblcEntidad, cGrupo, dFechaCorte)
                If Not bCanalAperturado Then Throw New ApplicationException(strMsjCanal)
                dFechaHoraPlazo = cliente.ObtienePlazo(gblcEntidad, cGrupo, dFechaCorte)
                cDirectorio = cliente.GetCodigoDirectorio(cGrupo)
                NroProceso = cliente.MaxProceso(gblcEntidad, cGrupo, dFechaCorte) + 1
                NroReproceso = cliente.ObtieneNumeroReproceso(gblcEntidad, cGrupo, dFechaCorte)
                IdRecepcionAnterior = cliente.IdRecepcionAnterior(gblcEntidad, cGrupo, dFechaCorte)

                ' The hash files join the group's files in the zip.
                Dim dtHash As DataTable = dtArchivoHashInicial.Copy()
                objSeguridad.CreaArchivoHash(dtHash, strRutaEnvio, CodigoEnvio, 2, cPeriodicidad, cGrupo)
                objSeguridad.CreaArchivoHashFirmante(dsUsuarios, dtHash, strRutaEnvio, CShort(cGrupo), CodigoEnvio)
                For Each drHash As DataRow In dtHash.Rows
                    If CInt(drHash("cGrupo")) = -1 Then drHash("cGrupo") = cGrupo
                    If CInt(drHash("cPeriodicidad")) = -1 Then drHash("cPeriodicidad") = cPeriodicidad
                    If drHash("CodigoEnvio").ToString() = "NNNNN" Then drHash("CodigoEnvio") = CodigoEnvio
                Next

                strNombreArchivoEnviar = CodigoEnvio.ToUpper() & "-" & cGrupo & "-" & dFechaCorte.ToString("yyyyMMdd") & "-" & dFechaActual.ToString("HHmmss") & ".zip"
                objSeguridad.ComprimirArchivo(dsUsuarios, dtHash, fiRutaDirectorio, strNombreArchivoEnviar, strRutaEnvio, CodigoEnvio, cPeriodicidad, cGrupo)

                Using sftp As New SftpClient(strIpFtp, intPuertoFtp, strUsuarioFtp, strContraseniaFtp)
                    sftp.Connect()
                    Using fs As FileStream = File.OpenRead(strRutaEnvio & "\" & strNombreArchivoEnviar)
                        sftp.UploadFile(fs, strNombreArchivoEnviar)
                    End Using
                    sftp.Disconnect()
                End Using

                MaxId = cliente.Incrementa()
                ar = New ServicioRecepcion.mrtRecepcion With {.cArchivo = MaxId, .CodigoEnvio = CodigoEnvio, .cEntidad = gblcEntidad,
                    .cCodigoEntidad = strcCodigoEntidad, .tSiglaEntidad = gblSiglaEntidad, .cTipoEntidad = strcTipoEntidad, .cGrupo = cGrupo,
                    .cVersion = CShort(cVersion), .cDirectorio = cDirectorio, .dFechaCorte = dFechaCorte, .dFechaLlegada = Now,
                    .dFechaHoraPlazo = dFechaHoraPlazo, .nProceso = CInt(NroProceso), .nReproceso = NroReproceso,
                    .cIdRecepcionAnterior = IdRecepcionAnterior, .tArchivoNombre = strNombreArchivoEnviar, .tEmail = gblMail,
                    .UsuarioEstado = strUsuario, .EstadoRegistro = "A", .cEstado = 1, .bEstado = True}
                tError = cliente.Add(ar)
                If Not String.IsNullOrEmpty(tError) Then Throw New ApplicationException(tError)
                cliente.UpdateCanal(gblcEntidad, cGrupo, dFechaCorte)

                dtEntidadEnvio.Rows.Add(CodigoEnvio, True)
                For Each drArchivo As DataRow In drArchivos
                    drArchivo("bEnviado") = True
                    drArchivo("Enviado") = imagenEnviado
                Next
            Catch ex As Exception
                bOk = False
                dtEntidadEnvio.Rows.Add(CodigoEnvio, False)
                strMsjEnviado &= CodigoEnvio & ": " & ex.Message & vbNewLine
            End Try

            For Each drArchivo As DataRow In drArchivos
                lista.Add(New EntidadDetalleProceso With {.Enviado = TryCast(drArchivo("Enviado"), Byte()), .tArchivo = drArchivo("NombreArchivo").ToString(),
                          .tEntidad = CodigoEnvio, .tGrupo = drArchivo("tGrupo").ToString()})
            Next
        Next

        If bOk Then strMsjEnviado = "Los archivos fueron enviados satisfactoriamente."
        Return lista
    End Function
End Class
