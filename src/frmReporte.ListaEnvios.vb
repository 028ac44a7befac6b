Imports System.IO
Imports Renci.SshNet

Partial Public Class frmReporte

    ''' <summary>
    ''' The send itself, run by bgwEnvio. For each entity and group of dtEntidadGrupo that has files
    ''' in dtArchivoHashInicial: checks that the files are those that were processed, writes the hash
    ''' and signer files, zips them with the group's files, uploads the zip over SFTP, registers the
    ''' reception with the service and marks the files sent in dtHashArchivoFinalParaEnvio.
    ''' Returns the detail of every file for frmDetalleProceso; strMsjEnviado keeps the outcome.
    ''' </summary>
    Private Function ListaEnvios() As List(Of EntidadDetalleProceso)
        ' The hash files and the zip are written to the folder that holds fiRutaDirectorio, and
        ' the zip is read back from there for the upload.
        Dim strRutaEnvio As String = fiRutaDirectorio.DirectoryName
        Dim dsUsuarios As DataSet = objUsuario.LeeDataSet
        Dim bOk As Boolean = True
        ' Both icons are read once per run: rows of a sent group get imagenEnviado, and every
        ' other row falls back to imagenNoEnviado when lista is filled.
        Dim imagenEnviado As Byte() = ReadBinaryFile(strRutaProyectoGlobal & "\imagenes\button_ok.ico")
        Dim imagenNoEnviado As Byte() = ReadBinaryFile(strRutaProyectoGlobal & "\imagenes\Error.ico")
        ' lista and strMsjEnviado are fields, so they are reset here and only hold the outcome of
        ' this run; error lines are appended to strMsjEnviado below.
        lista.Clear()
        strMsjEnviado = String.Empty

        For Each drGrupo As DataRow In dtEntidadGrupo.Rows
            Dim CodigoEnvio As String = drGrupo("CodigoEnvio").ToString()
            Dim cGrupo As Integer = CInt(drGrupo("cGrupo"))
            ' Apostrophes are doubled so the code stays a single literal in the DataTable.Select
            ' expression; a code O'K becomes 'O''K'.
            Dim strFiltro As String = "CodigoEnvio = '" & CodigoEnvio.Replace("'", "''") & "' AND cGrupo = " & cGrupo
            Dim drArchivos As DataRow() = dtArchivoHashInicial.Select(strFiltro)
            ' A group is skipped when it has no initial files or already has rows in
            ' dtHashArchivoFinalParaEnvio. Those rows are added before the Try, so a group that
            ' failed also counts as present on a later call while its rows remain.
            If drArchivos.Length = 0 OrElse dtHashArchivoFinalParaEnvio.Select(strFiltro).Length > 0 Then Continue For
            ' The group's periodicity comes from its first file row.
            Dim cPeriodicidad As Integer = CInt(drArchivos(0)("cPeriodicidad"))
            Dim tGrupo As String = objGestionArchivo.ObtieneNombreGrupo(cGrupo)

            Dim drFinales As New List(Of DataRow)
            For Each drArchivo As DataRow In drArchivos
                ' Every file is added before the send is tried, with Enviado Nothing and bEnviado
                ' False, so the detail lists it even when the send fails.
                drFinales.Add(dtHashArchivoFinalParaEnvio.Rows.Add(drArchivo("NombreArchivo"), drArchivo("HashMD5"), drArchivo("HashSHA"), gblcEntidad, strcCodigoEntidad,
                                                                    gblSiglaEntidad, strcTipoEntidad, CodigoEnvio, cPeriodicidad, cGrupo, tGrupo, Nothing, False))
            Next

            Try
                ' Any exception from here to the end of the Try abandons only this group: it is
                ' recorded as failed and the loop goes on with the next group.
                bIntegridad = objGestionArchivo.VerificaHashArchivos(dtArchivoHashInicial, dtArchivoHashIntermedio, fiRutaDirectorio, CodigoEnvio, CShort(cGrupo))
                If Not bIntegridad Then Throw New ApplicationException("Los archivos cambiaron después de ser procesados, vuelva a procesarlos.")
                bCanalAperturado = cliente.VerificaCanal(gblcEntidad, cGrupo, dFechaCorte)
                strMsjCanal = cliente.Verificacanalhabilitado(gblcEntidad, cGrupo, dFechaCorte)
                ' When the channel is closed, the text from Verificacanalhabilitado becomes the
                ' group's error message.
                If Not bCanalAperturado Then Throw New ApplicationException(strMsjCanal)
                dFechaHoraPlazo = cliente.ObtienePlazo(gblcEntidad, cGrupo, dFechaCorte)
                cDirectorio = cliente.GetCodigoDirectorio(cGrupo)
                ' The process number is one past the highest one recorded, so a maximum of 3 gives
                ' 4.
                NroProceso = cliente.MaxProceso(gblcEntidad, cGrupo, dFechaCorte) + 1
                NroReproceso = cliente.ObtieneNumeroReproceso(gblcEntidad, cGrupo, dFechaCorte)
                IdRecepcionAnterior = cliente.IdRecepcionAnterior(gblcEntidad, cGrupo, dFechaCorte)

                ' The hash files join the group's files in the zip.
                Dim dtHash As DataTable = dtArchivoHashInicial.Copy()
                objSeguridad.CreaArchivoHash(dtHash, strRutaEnvio, CodigoEnvio, 2, cPeriodicidad, cGrupo)
                objSeguridad.CreaArchivoHashFirmante(dsUsuarios, dtHash, strRutaEnvio, CShort(cGrupo), CodigoEnvio)
                For Each drHash As DataRow In dtHash.Rows
                    ' Rows marked -1 take the group's periodicity after the hash files are written
                    ' and before dtHash goes to ComprimirArchivo.
                    If CInt(drHash("cPeriodicidad")) = -1 Then drHash("cPeriodicidad") = cPeriodicidad
                Next

                ' The name joins the upper-cased code, the group, the cut date as yyyyMMdd and
                ' dFechaActual as HHmmss, as in ABC-5-yyyyMMdd-HHmmss.zip. dFechaActual is not
                ' changed in this loop, so every group in one run gets the same time part.
                strNombreArchivoEnviar = CodigoEnvio.ToUpper() & "-" & cGrupo & "-" & dFechaCorte.ToString("yyyyMMdd") & "-" & dFechaActual.ToString("HHmmss") & ".zip"
                objSeguridad.ComprimirArchivo(dsUsuarios, dtHash, fiRutaDirectorio, strNombreArchivoEnviar, strRutaEnvio, CodigoEnvio, cPeriodicidad, cGrupo)

                Using sftp As New SftpClient(strIpFtp, intPuertoFtp, strUsuarioFtp, strContraseniaFtp)
                    ' The handler is attached before Connect so that the host key is checked while
                    ' the connection is made.
                    AddHandler sftp.HostKeyReceived, AddressOf VerificaHuellaFtp
                    sftp.Connect()
                    Using fs As FileStream = File.OpenRead(strRutaEnvio & "\" & strNombreArchivoEnviar)
                        ' The bare file name puts the zip in the SFTP session's working folder.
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
                ' Add reports failure as text, and a non-empty text is thrown so the group counts
                ' as failed, although the zip has already been uploaded by then.
                tError = cliente.Add(ar)
                If Not String.IsNullOrEmpty(tError) Then Throw New ApplicationException(tError)
                ' The channel is updated only after the reception was registered.
                cliente.UpdateCanal(gblcEntidad, cGrupo, dFechaCorte)

                ' dtEntidadEnvio gets one row for each group that was tried, with True or False.
                dtEntidadEnvio.Rows.Add(CodigoEnvio, True)
                For Each drFinal As DataRow In drFinales
                    drFinal("bEnviado") = True
                    drFinal("Enviado") = imagenEnviado
                Next
            Catch ex As Exception
                bOk = False
                dtEntidadEnvio.Rows.Add(CodigoEnvio, False)
                strMsjEnviado &= CodigoEnvio & ": " & ex.Message & vbNewLine
            End Try

            For Each drFinal As DataRow In drFinales
                ' Enviado holds Nothing unless the send succeeded, so TryCast gives Nothing and If
                ' picks the error icon.
                lista.Add(New EntidadDetalleProceso With {.Enviado = If(TryCast(drFinal("Enviado"), Byte()), imagenNoEnviado), .tArchivo = drFinal("NombreArchivo").ToString(),
                          .tEntidad = CodigoEnvio, .tGrupo = tGrupo})
            Next
        Next

        ' bOk keeps the collected error lines when any group failed. If nothing was listed,
        ' strMsjEnviado stays empty.
        If bOk AndAlso lista.Count > 0 Then strMsjEnviado = "Los archivos fueron enviados satisfactoriamente."
        Return lista
    End Function
End Class
