' Shows the report of an entity's files ready to send, then carries out the send. The constructor
' stores the user, version, entity and cutoff date, Load adds columns to the working tables, and
' LocalizaArchivoCorrecto fills dsEnvios and narrows the hash rows that the send later reads back.
' A click on btnEnviar checks that the arrival-registration URL answers and reads the SFTP
' settings for the version. It probes the server, connects again, and asks for confirmation and
' for signer and operator logins before starting bgwEnvio. The worker posts back to the UI thread,
' where LlamadaAlFormulario refreshes the report and shows the send details; several failure
' branches close and dispose the form, whose Disposed handler closes the service client.
Imports System.Net
Imports Renci.SshNet

Public Class frmReporte
    Dim objEntidad As New clsEntidad
    Dim objReporte As New clsReporte
    Dim objValidacion As New clsValidacion
    Dim objGestionArchivo As New clsGestionArchivo
    Dim objUsuario As New clsUsuario
    Dim objSeguridad As New clsSeguridad
    Dim objdbGlobal As dbGlobal = New dbGlobal
    Dim objGlobal As New clsGlobal
    Dim strUsuario As String = String.Empty
    Dim strRolUsuario As String = String.Empty
    ''' <summary>
    ''' Same table instance the caller passes to LocalizaArchivoCorrecto, not a copy.
    ''' </summary>
    Dim dtArchivosPorEnviar As New DataTable
    Dim dtHashArchivo As New DataTable
    Dim dsEnvios As New DataSet
    Dim bIntegridad As Boolean = False
    ''' <summary>
    ''' Starts empty; LocalizaArchivoCorrecto replaces it with the hash rows of the files that pass
    ''' the version and Accion filter.
    ''' </summary>
    Dim dtArchivoHashInicial As New DataTable("ArchivoHashInicial")
    Dim dtArchivoHashIntermedio As New DataTable("HashArchivoIntermedio")
    Dim dtHashArchivoFinalParaEnvio As New DataTable("HashArchivoFinalParaEnvio")
    Dim dtEntidadEnvio As New DataTable("Envio")
    ''' <summary>
    ''' Replaced by the caller's group table in LocalizaArchivoCorrecto.
    ''' </summary>
    Dim dtEntidadGrupo As New DataTable("Grupo")
    Dim bSWVersion As Boolean = False
    Dim fiRutaDirectorio As IO.FileInfo
    Dim cVersion As Integer = 0
    Dim strcEntidad As String = String.Empty
    Dim strcCodigoEntidad As String = String.Empty
    Dim strtSiglaEntidad As String = String.Empty
    Dim strcTipoEntidad As String = String.Empty
    Dim dFechaCorte As Date
    Dim intcGrupo As String = String.Empty
    Dim strEntidad As String = String.Empty
    Dim strNombreArchivoEnviar As String = String.Empty
    Dim ar As ServicioRecepcion.mrtRecepcion
    ''' <summary>
    ''' Service client built from the endpoint configuration named EP_ServicioLlegadas when the form
    ''' is constructed; the Disposed handler closes it.
    ''' </summary>
    Dim cliente As New ServicioRecepcion.ServicioClient("EP_ServicioLlegadas")
    Dim MaxId As Decimal = Nothing
    Dim cDirectorio As Integer = 0
    Dim strMsjCanal As String = String.Empty
    Dim IdRecepcionAnterior As Decimal = Nothing
    Dim NroProceso As Decimal = Nothing
    Dim NroReproceso As Integer = 0
    Dim dFechaHoraPlazo As Date
    Dim bCanalAperturado As Boolean = False
    ''' <summary>
    ''' Captured once, when the form instance is created, not when a send starts.
    ''' </summary>
    Dim dFechaActual As Date = Now
    ''' <summary>
    ''' Filled from the first row of GetFTP on each send click; strIpFtp may then be overwritten by
    ''' the alternate host when the probe fails.
    ''' </summary>
    Dim strFtp As String = String.Empty
    Dim strIpFtp As String = String.Empty
    Dim strUsuarioFtp As String = String.Empty
    Dim strContraseniaFtp As String = String.Empty
    ''' <summary>
    ''' Nothing makes this 0 until the click reads FtpPuerto from the configuration.
    ''' </summary>
    Dim intPuertoFtp As Integer = Nothing
    ''' <summary>
    ''' Text handed to the send-detail dialog; set when the user declines the send or the SFTP step
    ''' fails, and never cleared afterwards on this form.
    ''' </summary>
    Dim strMsjEnviado As String = String.Empty
    Dim bSW As Boolean = Nothing
    Dim tError As String = String.Empty
    Dim lista As New List(Of EntidadDetalleProceso)

    Dim gblcEntidad As Integer = Nothing
    Dim gblSiglaEntidad As String = String.Empty
    Dim gbltDetalleEntidad As String = String.Empty

    ''' <summary>
    ''' Declared as Object, so the calls made on it are late-bound; it is reloaded from objUsuario
    ''' several times during a send.
    ''' </summary>
    Dim dsAdministracionUsuario As Object = New DataSet("AdministracionUsuario")
    Dim dtFirmante As DataTable = New DataTable("Firmante")

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Stores the caller's context for later queries and dialogs. cEntidad is kept both as text and
    ''' as an Integer; CInt throws for non-numeric text, so such an entity cannot open the form.
    ''' </summary>
    Public Sub New(ByVal Usuario As String, ByVal RolUsuario As String, ByVal fiRutaDirectorioArchivo As IO.FileInfo, ByVal Version As Integer, ByVal cEntidad As String, ByVal cCodigoEntidad As String, ByVal tSiglaEntidad As String, _
                   ByVal cTipoEntidad As String, ByVal FechaCorte As DateTime, ByVal cGrupo As String, ByVal DetalleEntidad As String)

        ' Runs the designer constructor first so the controls exist before any field is set.
        Me.New()

        strUsuario = Usuario
        strRolUsuario = RolUsuario
        fiRutaDirectorio = fiRutaDirectorioArchivo
        cVersion = Version
        strcEntidad = cEntidad
        strcCodigoEntidad = cCodigoEntidad
        strtSiglaEntidad = tSiglaEntidad
        strcTipoEntidad = cTipoEntidad
        dFechaCorte = FechaCorte
        intcGrupo = cGrupo

        gblcEntidad = CInt(cEntidad)
        gblSiglaEntidad = tSiglaEntidad
        gbltDetalleEntidad = DetalleEntidad

    End Sub

    ''' <summary>
    ''' Runs once per form instance, so each column set below is added once; adding the same column
    ''' names again to these tables would throw DuplicateNameException.
    ''' </summary>
    Private Sub frmReporte_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Oculta el botón si es Mercado Financiero
        If gblcMercado = 1 Then
            btnVerReporte.Visible = False
            btnVerReporte.Enabled = False
        Else
            btnVerReporte.Visible = True
            btnVerReporte.Enabled = True
        End If

        ' Initial copy of the user administration data; the send click re-reads it around each
        ' signer change.
        dsAdministracionUsuario = objUsuario.LeeDataSet

        ' ****************************************** Crea columnas de las diferentes tablas ******************************************
        '    - dtHashArchivoFinalParaEnvio
        '    - dtArchivoHashIntermedio
        ' ****************************************************************************************************************************

        CreaHashArchivoFinalParaEnvio(dtHashArchivoFinalParaEnvio)
        CreaHashArchivoIntermedio(dtArchivoHashIntermedio)

        ' Agrega Código de Envío al Título del Formulario
        Text = Text + " - " + gblCodigoEnvio

        CreaHashArchivo(dtHashArchivo)
        CreaEntidadEnvio(dtEntidadEnvio)

    End Sub

    ''' <summary>
    ''' Called by the opener with the files to send, their hashes and their groups. It adds the
    ''' report table built by ReporteArchivos to dsEnvios and binds it, sets the entity name
    ''' parameter, then queries which of the files exist for the current version with Accion = 1 and
    ''' keeps only their hash rows. A second call on the same form adds another table to dsEnvios,
    ''' and Tables.Add throws if that table's name is already present.
    ''' </summary>
    Friend Sub LocalizaArchivoCorrecto(ByVal dtArchivos As DataTable, ByVal dtArchivoHash As DataTable, ByVal dtGrupoEntidad As DataTable)
        dsEnvios.Tables.Add(objReporte.ReporteArchivos(dtArchivos, dtArchivoHash, strUsuario, strRolUsuario, dFechaCorte))

        dsArchivosBindingSource.DataSource = dsEnvios

        ' The report label shows the description read from the database, not the sigla passed to
        ' the constructor.
        Dim tSiglaEntidad As String = objdbGlobal.ObtieneDescripcionEntidad(CInt(strcEntidad))
        Dim rpParamEntidad As New Microsoft.Reporting.WinForms.ReportParameter("lblEntidadReporte", tSiglaEntidad, False)
        ReportViewerArchivos.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {rpParamEntidad})
        ReportViewerArchivos.RefreshReport()

        ' Keeps a reference to the caller's table, so later changes by either side are seen by
        ' both.
        dtArchivosPorEnviar = dtArchivos

        Dim cadena As String = String.Empty
        ' Joins the file codes, trimmed and unquoted, with a comma and space: rows ' 12 ' and '15'
        ' give '12, 15', the form the IN lists below expect.
        For Each drArchivo As DataRow In dtArchivosPorEnviar.Rows
            If cadena = String.Empty Then
                cadena = drArchivo.Item("cArchivo").ToString.Trim()
            Else
                cadena = cadena + ", " + drArchivo.Item("cArchivo").ToString.Trim()
            End If
        Next

        Dim dtArchivosAEnviar As New DataTable("ArchivosAEnviar")
        ' DISTINCT drops repeated codes, so each file appears once in the result.
        Dim consultaSQL As String = "SELECT DISTINCT ARC.cVersion, ARC.cArchivo " & _
                                    "FROM mctrArchivo AS ARC " & _
                                    "WHERE ARC.cVersion = " & cVersion & " " & _
                                    "AND ARC.cArchivo IN (" & cadena & ") " & _
                                    "AND ARC.Accion = 1"
        dtArchivosAEnviar = objGlobal.GetDataTable(consultaSQL)

        ' Rebuilds the list from the query result only, so a file without an Accion = 1 row for
        ' this version drops out here; with files 12 and 15 and only 15 matching, cadena becomes
        ' '15'.
        cadena = String.Empty
        For Each drArchivo As DataRow In dtArchivosAEnviar.Rows
            If cadena = String.Empty Then
                cadena = drArchivo.Item("cArchivo").ToString.Trim()
            Else
                cadena = cadena + ", " + drArchivo.Item("cArchivo").ToString.Trim()
            End If
        Next

        ' Only hash rows for the files that passed the version/Accion filter survive. With none,
        ' the table keeps the columns and no rows, and nothing is sent.
        Dim drFiltrados As DataRow() = If(cadena = String.Empty, New DataRow() {}, dtArchivoHash.Select("cArchivo in (" + cadena + ")"))

        ' CopyToDataTable throws InvalidOperationException on an empty array.
        dtArchivoHashInicial = If(drFiltrados.Length = 0, dtArchivoHash.Clone(), drFiltrados.CopyToDataTable())

        ' Reference to the caller's group table, kept for the send.
        dtEntidadGrupo = dtGrupoEntidad
    End Sub

    ''' <summary>
    ''' The SFTP server is trusted only when its host key has the fingerprint of FtpHuellaServidor,
    ''' written as "ssh-keygen -l" prints it (SHA256:...); credentials and files go to no other host.
    ''' </summary>
    Private Sub VerificaHuellaFtp(ByVal sender As Object, ByVal e As Renci.SshNet.Common.HostKeyEventArgs)
        ' SHA-256 of the raw host key bytes, Base64 encoded with the trailing '=' padding removed.
        ' When FtpHuellaServidor is not configured the comparison is with Nothing, which VB reads
        ' as an empty string, so the key is refused and Connect fails.
        Dim strHuella As String = "SHA256:" & Convert.ToBase64String(System.Security.Cryptography.SHA256.Create().ComputeHash(e.HostKey)).TrimEnd("="c)
        e.CanTrust = strHuella = System.Configuration.ConfigurationManager.AppSettings("FtpHuellaServidor")
    End Sub

    Private Sub frmReporte_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click

        ' A click while the send is still running is ignored.
        If bgwEnvio.IsBusy Then Return

        ' URL used only as a reachability check before any SFTP work.
        Dim UrlRegistroLlegadas As String = System.Configuration.ConfigurationManager.AppSettings("UrlRegistroLlegadas").Trim

        Dim CodigoEnvio As String = String.Empty
        Dim MensajeEnvio As String = String.Empty
        Dim MensajeError As String = String.Empty

        Try

            ' Any network error or error status makes GetResponse throw WebException, which lands
            ' in the outermost Catch: the user sees the arrival-registration message and the form
            ' closes. The response is closed at once because only its success matters.
            Dim webReq As HttpWebRequest = HttpWebRequest.Create(UrlRegistroLlegadas)
            Dim webResp As HttpWebResponse = webReq.GetResponse()
            webResp.Close()

            ' Server details come from the client database per version, and only row 0 is read. An
            ' exception from GetFTP, or from a missing or non-numeric FtpPuerto, also lands in the
            ' outermost Catch.
            Dim dtFTP As DataTable = objValidacion.GetFTP(cVersion)
            intPuertoFtp = CInt(System.Configuration.ConfigurationManager.AppSettings("FtpPuerto"))

            Try
                If dtFTP.Rows.Count > 0 Then
                    strFtp = dtFTP.Rows(0).Item("tFtp").ToString
                    strIpFtp = dtFTP.Rows(0).Item("tFtpIp").ToString
                    strUsuarioFtp = dtFTP.Rows(0).Item("tFtpUsuario").ToString
                    strContraseniaFtp = dtFTP.Rows(0).Item("tFtpContrasenia").ToString
                Else
                    MsgBox("No existe los datos del Servidor FTP en la Base de Datos del Cliente, comuniquese con QUAVIBEX.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
                    ' Returns without closing, so the form stays open.
                    Return
                End If
            Catch ex As Exception
                MsgBox("No puede encontrar los datos del Servidor FTP en la Base de Datos del Cliente, comuniquese con QUAVIBEX." + vbNewLine + ex.ToString, MsgBoxStyle.Critical, My.Settings.TituloSistema)
                ' Disposing raises Disposed, which closes the service client.
                Close()
                Dispose()
                Return
            End Try

            Try

                Try

                    'prueba de conexión de FTP principal
                    Using sftp = New SftpClient(strIpFtp, intPuertoFtp, strUsuarioFtp, strContraseniaFtp)
                        AddHandler sftp.HostKeyReceived, AddressOf VerificaHuellaFtp
                        ' Up to 360 s to connect and 720 s per operation, so an unreachable
                        ' primary can hold up the fallback for several minutes.
                        sftp.ConnectionInfo.Timeout = TimeSpan.FromSeconds(360)
                        sftp.OperationTimeout = TimeSpan.FromSeconds(720)
                        ' Leaving the Using disconnects the probe; only whether Connect throws
                        ' matters. A host key rejected by VerificaHuellaFtp also throws here and
                        ' triggers the fallback.
                        sftp.Connect()
                    End Using

                Catch ex As Exception
                    ' Any probe failure switches to a fixed alternate host, trusted only with the same
                    ' host key (VerificaHuellaFtp). The field keeps it, so later clicks on this form
                    ' also use it.
                    strIpFtp = "203.0.113.20"
                End Try

                ' Second, real connection to whichever host is now in strIpFtp; if this also
                ' fails, including on a rejected host key, the Catch below reports it and closes
                ' the form.
                Using sftp As SftpClient = New SftpClient(strIpFtp, intPuertoFtp, strUsuarioFtp, strContraseniaFtp)
                    AddHandler sftp.HostKeyReceived, AddressOf VerificaHuellaFtp

                    sftp.ConnectionInfo.Timeout = TimeSpan.FromSeconds(360)
                    sftp.OperationTimeout = TimeSpan.FromSeconds(720)
                    sftp.Connect()

                    ' When Connect returns but the client is not connected, no branch runs and the
                    ' handler ends without a message.
                    If sftp.IsConnected = True Then

                        Dim frmCorreo As New frmCorreo(gblcEntidad, gblSiglaEntidad, gbltDetalleEntidad)
                        ' And does not short-circuit, so CDbl(strcEntidad) is evaluated even for
                        ' ASF. Example: any other sigla with entity 5 shows the confirmation
                        ' dialog, while sigla 'ASF' or entity 1 skips it and counts as confirmed.
                        If gblSiglaEntidad <> "ASF" And CDbl(strcEntidad) <> 1 Then
                            frmCorreo.ShowDialog()
                        Else
                            frmCorreo.bSW = True
                        End If
                        Dim CorreoFirmante = gblMail

                        ' This local shadows the field bSW, which is left unchanged.
                        Dim bSW = frmCorreo.bSW

                        ' Signer step: EliminaFirmante, a rewrite and a re-read come first, and
                        ' dtFirmante is taken from the refreshed data.
                        If bSW = True Then

                            '   ******************************************  Actualización de Usuario Firmante ******************************************

                            objUsuario.EliminaFirmante(dsAdministracionUsuario)
                            dsAdministracionUsuario = objUsuario.ReescribeLeeDataSet(dsAdministracionUsuario)
                            dtFirmante = objUsuario.ObtieneFirmantes(dsAdministracionUsuario)

                            If gblSiglaEntidad <> "ASF" And CDbl(strcEntidad) <> 1 Then
                                Dim bass As Boolean
                                ' For each signer row the dataset is re-read. When VerificaFirma
                                ' holds, a signer still on the default password ends the send and
                                ' closes the form, and any other signer must pass frmLogin;
                                ' leaving any login ends the handler with nothing sent.
                                For Each dr As DataRow In dtFirmante.Rows
                                    dsAdministracionUsuario = objUsuario.LeeDataSet
                                    Dim dtF As DataTable = dsAdministracionUsuario.Tables("Firmante")

                                    Dim frmLogin As New frmLogin(True, dr("NombreUsuario").ToString, False)
                                    'Si el sistema ya cuenta con una firma digital
                                    If objUsuario.VerificaFirma(dsAdministracionUsuario) Then

                                        'En caso de ser el primer acceso, debe cambiar su contraseña ---

                                        Dim bEsPrimerAcceso As Boolean = objUsuario.EsPrimerAcceso(dsAdministracionUsuario, dr("NombreUsuario").ToString.Trim)

                                        If bEsPrimerAcceso = True Then
                                            btnEnviar.Enabled = False
                                            btnEnviar.Visible = False

                                            ReportViewerArchivos.LocalReport.ReleaseSandboxAppDomain()
                                            If Not ReportViewerArchivos Is Nothing And Not ReportViewerArchivos.Disposing And ReportViewerArchivos.IsDisposed Then
                                                ReportViewerArchivos.Dispose()
                                            End If

                                            MsgBox("El usuario Firmante: '" + dr("NombreUsuario").ToString + "', debe cambiar su contraseña : " + gblContrasenia + ", debido a que es la contraseña por defecto." & vbNewLine & vbNewLine & "NOTA: No se puede utilizar la contraseña por defecto para el envío de la información.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
                                            Close()

                                            Return
                                        End If

                                        ' ******************* Carga el Formulario para ingresar Usuario Firmante *******************
                                        frmLogin.ShowDialog()
                                        ' bSalir true means the signer left the login, so the
                                        ' whole click ends here and the worker is not started.
                                        bass = frmLogin.bSalir

                                        If bass = True Then
                                            frmLogin.Dispose()
                                            Return
                                        End If
                                        ' ****************************************** Fin Login Firmante ******************************************
                                    End If
                                Next

                                ' ******************* Agrega nuevamente el Firmante después de haber eliminado *******************

                                dsAdministracionUsuario = objUsuario.LeeDataSet
                                ' strUsuario is added back as signer. The dataset is rewritten
                                ' only when AdicionaFirmante reports success; otherwise nothing is
                                ' written and the send still continues.
                                Dim bRes As Boolean = objUsuario.AdicionaFirmante(dsAdministracionUsuario, strUsuario, False)

                                If bRes Then
                                    dsAdministracionUsuario = objUsuario.ReescribeLeeDataSet(dsAdministracionUsuario)
                                End If

                                ' ****************************************** Fin Adiciona Firmante ******************************************

                            End If

                            ' ******************************************  Fin Actualización de Usuario Firmante ******************************************

                            If gblSiglaEntidad <> "ASF" And CDbl(strcEntidad) <> 1 Then
                                Try
                                    ' Operator login for the entity; its user name and password go
                                    ' to gblUserName and gblPassword for the send.
                                    Dim frmLogin As New frmLogin(True, gblUsuarioOperadorEntidad, True)
                                    frmLogin.ShowDialog()
                                    gblUserName = frmLogin.UserName
                                    gblPassword = frmLogin.Password
                                    Dim bRes = frmLogin.bSalir

                                    ' Leaving the login stops the send before the worker starts.
                                    If bRes = True Then
                                        frmLogin.Dispose()
                                        Return
                                    End If

                                Catch ex2 As Exception
                                    ' Any exception while showing the login is reported as a
                                    ' security-server failure, and the form stays open.
                                    MsgBox("No se puede establecer conexión con el Servidor de Seguridad, comuniquese con QUAVIBEX.", MsgBoxStyle.Critical, My.Settings.TituloSistema) 'Muestra un mensaje
                                    Return
                                End Try
                            Else
                                ' For ASF or entity 1 the credentials are cleared instead of being
                                ' asked for.
                                gblUserName = String.Empty
                                gblPassword = String.Empty
                            End If

                            ' The progress image is hidden again in RunWorkerCompleted.
                            pbxEnvio.Visible = True
                            ' The worker is idle here: a click while it runs leaves at the start
                            ' of this handler.
                            bgwEnvio.RunWorkerAsync(1)

                        Else

                            ' Declined in frmCorreo: the prepared file, if present, is deleted
                            ' from the folder of fiRutaDirectorio, the user is told to start again
                            ' from pending sends, and the worker is not started.
                            Dim bRes = System.IO.File.Exists(fiRutaDirectorio.DirectoryName + "\" + strNombreArchivoEnviar)
                            If bRes Then
                                System.IO.File.Delete(fiRutaDirectorio.DirectoryName + "\" + strNombreArchivoEnviar)
                            End If

                            strMsjEnviado = "Vuelva a procesar nuevamente los archivos de la entidad, inicie nuevamente el proceso de envío por la opción 'pendientes de envío'."
                        End If

                    End If

                End Using

            Catch ex As Exception
                ' Also catches exceptions from the confirmation, signer and operator steps inside
                ' this block, which are reported under the same SFTP message.
                strMsjEnviado = "El SCIP no puede conectarse al Servidor FTP: " & vbNewLine & ex.ToString
                MsgBox("El SCIP no puede conectarse al Servidor FTP:" + vbNewLine + ex.ToString, MsgBoxStyle.Critical, My.Settings.TituloSistema) 'Muestra un mensaje

                Close()
                Dispose()
                Return
            End Try

        Catch ext As Exception
            ' Outermost handler: covers the reachability check, GetFTP and the port setting.
            MsgBox("El SCIP no puede conectarse al Servicio Registra Llegadas:" + vbNewLine + ext.ToString, MsgBoxStyle.Critical, My.Settings.TituloSistema) 'Muestra un mensaje
            Close()
            Dispose()
            Return
        End Try

    End Sub

    ' ****************************************** Crea Columnas de la Tabla dtHashArchivo ******************************************
    Private Sub CreaHashArchivo(ByVal dtHashArchivo As DataTable)
        ' Three string columns: the file name plus its MD5 and SHA hash text.
        dtHashArchivo.Columns.Add(New DataColumn("NombreArchivo", GetType(String)))
        dtHashArchivo.Columns.Add(New DataColumn("HashMD5", GetType(String)))
        dtHashArchivo.Columns.Add(New DataColumn("HashSHA", GetType(String)))
    End Sub

    ''' <summary>
    ''' Hash columns plus CodigoEnvio and an integer Tipo; CreaHashArchivoIntermedio has the same
    ''' columns plus cGrupo.
    ''' </summary>
    Private Sub CreaHashArchivoEnvio(ByVal dtHashArchivoEnvio As DataTable)
        dtHashArchivoEnvio.Columns.Add(New DataColumn("NombreArchivo", GetType(String)))
        dtHashArchivoEnvio.Columns.Add(New DataColumn("HashMD5", GetType(String)))
        dtHashArchivoEnvio.Columns.Add(New DataColumn("HashSHA", GetType(String)))
        dtHashArchivoEnvio.Columns.Add(New DataColumn("CodigoEnvio", GetType(String)))
        dtHashArchivoEnvio.Columns.Add(New DataColumn("Tipo", GetType(Integer)))
    End Sub

    ''' <summary>
    ''' A send code paired with a boolean flag for whether it was sent.
    ''' </summary>
    Private Sub CreaEntidadEnvio(ByVal dtEntidadEnvio As DataTable)
        dtEntidadEnvio.Columns.Add(New DataColumn("CodigoEnvio", GetType(String)))
        dtEntidadEnvio.Columns.Add(New DataColumn("bEnviado", GetType(Boolean)))
    End Sub

    ' ****************************************** Crea Columnas de la Tabla dtHashArchivoFinalParaEnvio ******************************************
    '   Este método permite almacenar en la variable dtHashArchivoFinalParaEnvio toda la información necesaria para el envío
    '   a través del ServicioRecepcion.
    ' ***********************************************************************************************************************************************
    Private Sub CreaHashArchivoFinalParaEnvio(ByVal dtHashArchivoFinal As DataTable)
        dtHashArchivoFinal.Columns.Add(New DataColumn("NombreArchivo", GetType(String)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("HashMD5", GetType(String)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("HashSHA", GetType(String)))
        ' cEntidad and cGrupo are Integer here while the form keeps them as text, so storing
        ' non-numeric text in them throws.
        dtHashArchivoFinal.Columns.Add(New DataColumn("cEntidad", GetType(Integer)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("cCodigoEntidad", GetType(String)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("tSiglaEntidad", GetType(String)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("cTipoEntidad", GetType(String)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("CodigoEnvio", GetType(String)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("cPeriodicidad", GetType(Integer)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("cGrupo", GetType(Integer)))
        dtHashArchivoFinal.Columns.Add(New DataColumn("tGrupo", GetType(String)))
        ' Enviado holds raw bytes (Byte()), separate from the bEnviado flag.
        dtHashArchivoFinal.Columns.Add(New DataColumn("Enviado", GetType(Byte())))
        dtHashArchivoFinal.Columns.Add(New DataColumn("bEnviado", GetType(Boolean)))
    End Sub

    ' ****************************************** Crea Columnas de la Tabla dtArchivoHash ******************************************
    '   Este método permite almacenar en la variable dtArchivoHashIntermedio toda la información necesaria para el envío
    '   a través del ServicioRecepcion.
    ' *************************************************************************************************************************************
    Private Sub CreaHashArchivoIntermedio(ByVal dtArchivoHashIntermedio As DataTable)
        dtArchivoHashIntermedio.Columns.Add(New DataColumn("NombreArchivo", GetType(String)))
        dtArchivoHashIntermedio.Columns.Add(New DataColumn("HashMD5", GetType(String)))
        dtArchivoHashIntermedio.Columns.Add(New DataColumn("HashSHA", GetType(String)))
        dtArchivoHashIntermedio.Columns.Add(New DataColumn("CodigoEnvio", GetType(String)))
        dtArchivoHashIntermedio.Columns.Add(New DataColumn("cGrupo", GetType(Integer)))
        dtArchivoHashIntermedio.Columns.Add(New DataColumn("Tipo", GetType(Integer)))
    End Sub

    ''' <summary>
    ''' Reads the whole file into one array. Returns Nothing when the file is missing or any open or
    ''' read error occurs, so callers cannot tell those cases apart; an existing empty file gives a
    ''' zero-length array (New Byte(-1)), not Nothing.
    ''' </summary>
    Private Function ReadBinaryFile(ByVal fileName As String) As Byte()
        If System.IO.File.Exists(fileName) = False Then
            Return Nothing
        End If
        Dim br As System.IO.FileStream = Nothing
        Try
            br = New System.IO.FileStream(fileName, IO.FileMode.Open, IO.FileAccess.Read)

            ' Convert.ToInt32 throws OverflowException for files over Int32.MaxValue bytes, and
            ' the Catch turns that into Nothing.
            Dim bytes As Byte() = New Byte(Convert.ToInt32(br.Length) - 1) {}
            br.Read(bytes, 0, Convert.ToInt32(br.Length))
            br.Close()
            Return bytes
        Catch ex As Exception
            ' Closes the stream only if it was opened before the failure.
            If br IsNot Nothing Then br.Close()
            Return Nothing
        End Try
    End Function

    Private Sub btnVerReporte_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVerReporte.Click
        ' Passes the form's context on; the report menu opens modal and centered.
        Dim frmReporteMenu As New frmReporteMenu(strUsuario, strRolUsuario, cVersion, strcEntidad, strcCodigoEntidad, gblSiglaEntidad, strcTipoEntidad, gbltDetalleEntidad)
        frmReporteMenu.StartPosition = FormStartPosition.CenterScreen
        frmReporteMenu.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs on a worker thread. ListaEnvios is called here, off the UI thread, and the report and
    ''' dialog work is posted back because controls may only be touched on the thread that created
    ''' them.
    ''' </summary>
    Private Sub bgwEnvio_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwEnvio.DoWork

        ' ****************************************** Envío de la información ******************************************
        '   1. Carga los objetos con la Información necesaria para su envío
        '   2. Invoca al Componente ServicioRecepcion para el envío
        ' *************************************************************************************************************

        Dim ListaDetalleEnvio As List(Of EntidadDetalleProceso) = ListaEnvios()

        ' BeginInvoke returns at once, so DoWork ends and RunWorkerCompleted may hide the progress
        ' image before the detail dialog appears; an exception inside LlamadaAlFormulario surfaces
        ' on the UI thread, not in e.Error.
        Me.ReportViewerArchivos.BeginInvoke(New InvocaDelegado(AddressOf LlamadaAlFormulario), ListaDetalleEnvio)
    End Sub

    Private Sub bgwEnvio_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwEnvio.RunWorkerCompleted
        ' Runs whether DoWork finished or threw; an exception is shown to the user.
        pbxEnvio.Visible = False
        If e.Error IsNot Nothing Then MsgBox(e.Error.Message, MsgBoxStyle.Critical, My.Settings.TituloSistema)
    End Sub

    ''' <summary>
    ''' Delegate type used to post the detail step to the UI thread.
    ''' </summary>
    Public Delegate Sub InvocaDelegado(ByVal ListaDetalleEnvio As List(Of EntidadDetalleProceso))
    ''' <summary>
    ''' Runs on the UI thread after the send, through the BeginInvoke in DoWork.
    ''' </summary>
    Private Sub LlamadaAlFormulario()
        ' ****************************************** Carga el reporte con la información del envío ******************************************
        '   1. Actualiza registros del dsEnvios
        '   2. Carga el reporte
        '   3. Muestra el formulario con el detalle del envío
        ' ***********************************************************************************************************************************

        Me.dsArchivosBindingSource.DataSource = objReporte.ActualizaRegistroDataTable(dsEnvios)
        Me.ReportViewerArchivos.RefreshReport()

        Dim frmDetalleProceso As New frmDetalleProceso
        ' The dialog reads the field lista and strMsjEnviado, which still holds any text set by an
        ' earlier declined or failed attempt on this form.
        frmDetalleProceso.DetalleEnvio(lista, strMsjEnviado)
        frmDetalleProceso.ShowDialog()
    End Sub

    Private Sub frmReporte_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Closes the ServicioRecepcion client created with the form, on every disposal path,
        ' including the Close and Dispose calls in the error branches.
        CierraCliente(cliente)
    End Sub

End Class
