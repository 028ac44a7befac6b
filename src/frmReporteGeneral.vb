Option Explicit On

Imports Microsoft.Reporting.WinForms

Imports QUAVIBEX.Framework.Utiles
Imports System.Globalization

Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates

''' <summary>
''' Builds and shows a report chosen by IdReporte. The report's query, template, dataset name and
''' flags come from its ArchivoReporte row. On Load the form starts a BackgroundWorker. DoWork reads
''' that row and, depending on Metodos, may first ask for a date and rebuild the EncajeLegal and
''' EncajeMultas work tables from the remote service and local balances, or compute
''' cyclical-provision figures into fields. It then fills the placeholders in the stored SQL, runs
''' it, and passes the table to CargaDetalleReporte on the UI thread. CargaDetalleReporte reads the
''' fields the helpers set, so every helper must finish before the hand-off.
''' </summary>
Public Class frmReporteGeneral
    Private objdbGlobal As New dbGlobal
    ''' <summary>
    ''' File code from the report definition; ObtieneValidaCampoEntidad receives it with
    ''' strTablaDeDatos to list the fields that filter by entity.
    ''' </summary>
    Private cArchivo As Integer = 0
    ''' <summary>
    ''' Table name from the definition, used only to look up the entity filter fields.
    ''' </summary>
    Private strTablaDeDatos As String = String.Empty
    ''' <summary>
    ''' Template name: used as the .rdlc resource name, as the file name under the reportes folder,
    ''' and as the DataTable name.
    ''' </summary>
    Private strPlantilla As String = String.Empty
    ''' <summary>
    ''' Name given to the ReportDataSource; it has to match the dataset name declared inside the
    ''' .rdlc template or the report finds no data.
    ''' </summary>
    Private strNombreDataSet As String = String.Empty
    ''' <summary>
    ''' When set, CargaDetalleReporte adds the exchange-rate parameter, which raises the parameter
    ''' count to three.
    ''' </summary>
    Private bitTpoCambio As Boolean = False
    ''' <summary>
    ''' Name of the preparation routine DoWork runs before the main query; it is compared against
    ''' fixed strings such as ObtenerEncajeLegal.
    ''' </summary>
    Private strMetodos As String = String.Empty
    ''' <summary>
    ''' Gates the date dialog; without it, the reserve routines named in strMetodos are not run.
    ''' </summary>
    Private bitNecesitaFecha As Boolean = False

    ''' <summary>
    ''' Set only on the ObtienePrevisionCiclica path; CargaDetalleReporte then sends twelve
    ''' parameters instead of two.
    ''' </summary>
    Private bitPrevisionCiclica As Boolean = False
    ''' <summary>
    ''' This field and the ones down to dFechaInicio are filled by the provision helpers on the
    ''' worker thread and read later as report parameters.
    ''' </summary>
    Private dblConstituida As Double = 0
    Private dblCuentas As Double = 0
    Private dblRatioRpr As Double = 0
    Private dblRatioRpr2 As Double = 0
    Private strTienePoliticaCAP As String = String.Empty
    Private dblPorcentaje As Double = 0
    Private dFechaReinicio As Date
    Private dblNroMeses As Integer = 0
    Private dInicioReinicio As Date
    Private dFechaInicio As Date

    ''' <summary>
    ''' Session and entity values from the main form; only some of them are read in this class.
    ''' </summary>
    Private strUsuario As String = String.Empty
    Private strRolUsuario As String = String.Empty
    Private cVersion As Integer = 0
    Private strcEntidad As String = String.Empty
    Private strcCodigoEntidad As String = String.Empty
    Private strtSiglaEntidad As String = String.Empty
    Private strcTipoEntidad As String = String.Empty
    Private gbltDetalleEntidad As String = String.Empty
    Private dFechaCorte As Date

    Private intcGrupo As String = String.Empty
    ''' <summary>
    ''' Key of the ArchivoReporte row that defines the report; it is concatenated unquoted into the
    ''' lookup query.
    ''' </summary>
    Private IdReporte As Integer = 0
    ''' <summary>
    ''' Client built from the endpoint configuration named EP_ServicioLlegadas; the reserve routines
    ''' use it, and it is closed in the Disposed handler.
    ''' </summary>
    Private servicio As ServicioRecepcion.ServicioClient = New ServicioRecepcion.ServicioClient("EP_ServicioLlegadas")
    ''' <summary>
    ''' Eighteen slots (0 to 17) of per-currency working values. ObtenerValoresEncaje clears and
    ''' refills them for each currency before writing one UPDATE.
    ''' </summary>
    Private valoresEncaje(17) As Decimal
    ''' <summary>
    ''' Parameterless constructor; the designer needs it, and the parameterised constructor chains
    ''' to it.
    ''' </summary>
    Public Sub New()
        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
    'Constructor para pasar parametros desde el formulario principal
    Public Sub New(ByVal Usuario As String, ByVal RolUsuario As String, ByVal Version As Integer, ByVal cEntidad As String, ByVal cCodigoEntidad As String, _
                   ByVal tSiglaEntidad As String, ByVal cTipoEntidad As String, ByVal FechaCorte As Date, ByVal cReporte As Integer, ByVal DetalleEntidad As String)
        ' Runs InitializeComponent before the fields are set, so the controls exist by the time
        ' Load fires.
        Call Me.New()
        Me.strUsuario = Usuario
        Me.strRolUsuario = RolUsuario
        Me.cVersion = Version
        Me.strcEntidad = cEntidad
        Me.strcCodigoEntidad = cCodigoEntidad
        Me.strtSiglaEntidad = tSiglaEntidad
        Me.strcTipoEntidad = cTipoEntidad
        Me.dFechaCorte = FechaCorte
        Me.IdReporte = cReporte
        Me.gbltDetalleEntidad = DetalleEntidad
    End Sub

    ''' <summary>
    ''' Starts the report on the background worker so the form can paint and show the progress
    ''' picture while queries run.
    ''' </summary>
    Private Sub frmReporteGeneral_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        'Agregar Codigo de Envio para identificar instancia en el titulo de ventana
        Me.Text = Me.Text + " - " + gblCodigoEnvio
        pbxReporteGeneral.Visible = True
        ' The progress picture stays visible until RunWorkerCompleted hides it, whether the work
        ' succeeds or fails.
        bgwReporteGeneral.RunWorkerAsync(1)
    End Sub

    Private Sub bgwReporteGeneral_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwReporteGeneral.DoWork
        Dim dtDatosPlantilla As Data.DataTable
        Dim strSQLReporte As String
        Dim strSQL As String
        'variables reporte parametrizado
        Dim siglaRef As String
        Dim indOT As Integer
        Dim indOTAux As Integer
        Dim indPTAux As Integer
        Dim indEspacioAux As Integer
        Dim indEntidad As Integer
        Dim campoAux As String
        Dim valCampoAux As String

        ' The amounts below go into SQL text: this thread writes numbers with the invariant format,
        ' and keeps the regional dates, until the query has run.
        Dim culturaProceso As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' The thread's culture can be read-only, so a writable clone is made, and only its
        ' NumberFormat is swapped.
        Dim cultura As Globalization.CultureInfo = CType(culturaProceso.Clone(), Globalization.CultureInfo)
        cultura.NumberFormat = Globalization.CultureInfo.InvariantCulture.NumberFormat
        Threading.Thread.CurrentThread.CurrentCulture = cultura
        ' Resets the definition fields, so a lookup that finds no row leaves them empty instead of
        ' holding an earlier report's values.
        cArchivo = 0
        strTablaDeDatos = String.Empty
        Dim strNombreReporte = String.Empty
        strSQLReporte = String.Empty
        strPlantilla = String.Empty
        strNombreDataSet = String.Empty

        'objeto datatable que almacena todos los datos hallados en funcion a los args proporcionados
        Dim dtDatosConsulta As Data.DataTable
        strSQL = "SELECT TARC.cArchivo, TARC.tTablaDeDatos, TREP.Nombre, TREP.Consulta, TREP.Plantilla, TREP.Formulario,  " _
            & "TREP.TieneTipoCambio,  TREP.Metodos,  TREP.NecesitaFecha " _
            & " FROM mctrArchivo AS TARC, ArchivoReporte AS TREP " _
            & " WHERE TREP.cArchivo = TARC.cArchivo And TREP.IdReporte = " & IdReporte
        'Llena Datatable mediante Objeto de Enlace a Datos con consulta especificada
        dtDatosConsulta = Me.objdbGlobal.ObtieneConsultaGeneral(strSQL)
        'Lee campos del datatable
        For Each myDataRow As Data.DataRow In dtDatosConsulta.Rows
            ' The trimmed text is converted implicitly to Integer, so a non-numeric cArchivo
            ' raises InvalidCastException on the worker.
            cArchivo = myDataRow("cArchivo").ToString().Trim()
            strTablaDeDatos = myDataRow("tTablaDeDatos").ToString().Trim()

            strNombreReporte = myDataRow("Nombre").ToString().Trim()
            strSQLReporte = myDataRow("Consulta").ToString().Trim()

            strPlantilla = myDataRow("Plantilla").ToString().Trim()
            strNombreDataSet = myDataRow("Formulario").ToString().Trim()

            ' Implicit conversion to Boolean: a DBNull in TieneTipoCambio or NecesitaFecha throws,
            ' and the error reaches RunWorkerCompleted.
            bitTpoCambio = myDataRow("TieneTipoCambio")
            strMetodos = myDataRow("Metodos").ToString().Trim()
            bitNecesitaFecha = myDataRow("NecesitaFecha")
        Next
        ' Each reserve routine opens the date dialog, which stores the chosen date in
        ' gblFechaReporte. Resetting it to empty first means a dialog that leaves it empty skips
        ' the calculation.
        If bitNecesitaFecha Then
            If Not String.IsNullOrEmpty(strMetodos) Then
                ' Fines need the EncajeLegal rows, so ObtenerValoresEncaje must run first;
                ' ObtenerMultasEncaje then averages those rows into EncajeMultas.
                If strMetodos = "ObtenerMultasEncaje" Then
                    gblFechaReporte = ""
                    Dim frmFecha As New frmReporteFecha(False)
                    Call frmFecha.ShowDialog()
                    'fecha cierre encaje
                    If gblFechaReporte <> "" Then
                        ObtenerValoresEncaje(gblCodigoEnvio, gblFechaReporte, False)
                        ObtenerMultasEncaje(gblCodigoEnvio, gblFechaReporte)
                    End If
                End If

                If strMetodos = "ObtenerEncajeDesglose" Then
                    gblFechaReporte = ""
                    Dim frmFecha As New frmReporteFecha(False)
                    Call frmFecha.ShowDialog()
                    'fecha cierre encaje
                    If gblFechaReporte <> "" Then
                        ObtenerValoresEncaje(gblCodigoEnvio, gblFechaReporte, False)
                    End If
                End If

                If strMetodos = "ObtenerEncajeLegal" Then
                    gblFechaReporte = ""
                    Dim frmFecha As New frmReporteFecha(False)
                    Call frmFecha.ShowDialog()
                    If gblFechaReporte <> "" Then
                        ObtenerValoresEncaje(gblCodigoEnvio, gblFechaReporte, False)
                    End If
                End If

                If strMetodos = "ObtenerEncajeLegalDiario" Then
                    gblFechaReporte = ""
                    ' The only branch that passes True, both to the dialog and as esDiario, so
                    ' ObtenerValoresEncaje keeps only the chosen date's rows.
                    Dim frmFecha As New frmReporteFecha(True)
                    Call frmFecha.ShowDialog()
                    If gblFechaReporte <> "" Then
                        ObtenerValoresEncaje(gblCodigoEnvio, gblFechaReporte, True)
                    End If
                End If
            End If
        End If
        ' The dates are formatted yyyy-MM-dd because every helper places them inside #...#
        ' literals. ObtienePolitica must run before the @NroMes replacement, because it sets
        ' dblNroMeses.
        If strMetodos = "ObtienePrevisionCiclica" Then
            dblRatioRpr = ObtenerRpr(gblCodigoEnvio, dFechaCorte.ToString("yyyy-MM-dd"))
            dblRatioRpr2 = ObtenerRpr2(gblCodigoEnvio, dFechaCorte.ToString("yyyy-MM-dd"))
            dblConstituida = ObtieneConsituida(gblCodigoEnvio, dFechaCorte.ToString("yyyy-MM-dd"))
            dblCuentas = ObtieneCuentas(gblCodigoEnvio, dFechaCorte.ToString("yyyy-MM-dd"))
            ObtenerRequeridoTotal(dFechaCorte.ToString("yyyy-MM-dd"))
            ObtienePolitica(gblCodigoEnvio, dFechaCorte.ToString("yyyy-MM-dd"))
            bitPrevisionCiclica = True
            ' The Integer month count becomes text, so @NroMes turns into a bare number such as 17
            ' in the SQL.
            strSQLReporte = strSQLReporte.Replace("@NroMes", dblNroMeses)
        End If
        'Llena Datatable mediante Objeto de Enlace a Datos con consulta especificada
        Dim dtValidaEntidad As New Data.DataTable(strPlantilla)
        ' The DataTable created on the line above is replaced by the returned table; Nothing here
        ' skips the entity filter below.
        dtValidaEntidad = Me.objdbGlobal.ObtieneValidaCampoEntidad(strTablaDeDatos, cArchivo)

        ' Both markers become single quotes, so stored queries can carry quote characters through
        ' the definition table.
        strSQLReporte = strSQLReporte.Replace("¿¡?", "'")
        strSQLReporte = strSQLReporte.Replace("¿!?", "'")

        ' Runs under the invariant NumberFormat set above, so a fractional exchange rate is
        ' written with a dot.
        strSQLReporte = strSQLReporte.Replace("@TipoCambio", gblTipoCambio)
        'busco Entidad en la Consulta
        indEntidad = InStr(strSQLReporte, ".@Entidad")
        siglaRef = String.Empty
        If indEntidad <> 0 Then
            'Obtiene alias de la tabla de la consulta
            siglaRef = strSQLReporte.Substring(0, indEntidad - 1)
            indOTAux = siglaRef.LastIndexOf(ControlChars.Cr)
            indPTAux = siglaRef.LastIndexOf(ControlChars.Tab)
            indEspacioAux = siglaRef.LastIndexOf(" ")
            indOT = 0
            'obtiene el maximo indice, el que esta mas cerca del indice de la entidad
            If indOTAux > indPTAux And indOTAux > indEspacioAux Then
                siglaRef = siglaRef.Substring(indOTAux)
            End If
            If indPTAux > indEspacioAux And indPTAux > indOTAux Then
                siglaRef = siglaRef.Substring(indPTAux)
            End If
            If indEspacioAux > indPTAux And indEspacioAux > indOTAux Then
                siglaRef = siglaRef.Substring(indEspacioAux)
            End If
            siglaRef = siglaRef.Trim()
        End If

        Dim whereEntidad As String = String.Empty
        campoAux = String.Empty
        valCampoAux = String.Empty
        'reemplazado el where generico para la entidad en el query de la plantilla
        If Not dtValidaEntidad Is Nothing Then

            whereEntidad = String.Empty
            For Each filaDataTable As Data.DataRow In dtValidaEntidad.Rows
                'Lee los campos para validar entidad
                'txtCampoEntidad, tNombreCampo
                campoAux = filaDataTable("tValidaCampo").ToString()
                valCampoAux = Me.objdbGlobal.ObtieneValorValidaEntidad(campoAux, strcEntidad)

                If whereEntidad = String.Empty Then
                    ' The text is compared with the number 2 under late binding, so a non-numeric
                    ' cTipoDato raises InvalidCastException.
                    If filaDataTable("cTipoDato").ToString() = 2 Then
                        whereEntidad = siglaRef & "." & filaDataTable("tNombreCampo").ToString().Trim() & " = " & valCampoAux
                    Else
                        whereEntidad = siglaRef & "." & filaDataTable("tNombreCampo").ToString().Trim() & " = '" & valCampoAux & "'"
                    End If
                Else
                    If filaDataTable("cTipoDato").ToString() = 2 Then
                        whereEntidad = whereEntidad & " And " & siglaRef & "." & filaDataTable("tNombreCampo").ToString().Trim() & " = " & valCampoAux
                    Else
                        whereEntidad = whereEntidad & " And " & siglaRef & "." & filaDataTable("tNombreCampo").ToString().Trim() & " = '" & valCampoAux & "'"
                    End If
                End If
            Next

        End If
        Dim fechaCorte2 As String
        fechaCorte2 = dFechaCorte.ToString("yyyy-MM-dd")
        fechaCorte2 = "#" & fechaCorte2 & "#"
        ' With no alias found this becomes ".@Entidad"; a query that has no such token is left
        ' unchanged.
        Dim whereEntidad2 As String = siglaRef & ".@Entidad"
        strSQLReporte = strSQLReporte.Replace(whereEntidad2, whereEntidad)
        ' Replace is literal, so any token that begins with @Fecha has those characters swapped
        ' for the #yyyy-MM-dd# literal.
        strSQLReporte = strSQLReporte.Replace("@Fecha", fechaCorte2)


        dtDatosPlantilla = New Data.DataTable(strPlantilla)

        dtDatosPlantilla = Me.objdbGlobal.ObtieneConsultaGeneral(strSQLReporte)
        ' The culture is restored before the hand-off, so the UI thread formats parameters with
        ' regional settings.
        Threading.Thread.CurrentThread.CurrentCulture = culturaProceso
        ' Control members must be used on the UI thread, so the table is posted through
        ' BeginInvoke instead of being bound here.
        rpvReporteGeneral.BeginInvoke(New InvocaDelegado(AddressOf CargaDetalleReporte), dtDatosPlantilla)
    End Sub
    Delegate Sub InvocaDelegado(dtDatosReporte As Data.DataTable)
    ''' <summary>
    ''' Runs on the UI thread. It points the viewer at the template, builds the parameter array from
    ''' the fields set during DoWork, and attaches the data before refreshing.
    ''' </summary>
    Private Sub CargaDetalleReporte(dtDatosReporte As Data.DataTable)
        Dim intNroParams As Integer
        rpvReporteGeneral.ProcessingMode = ProcessingMode.Local
        rpvReporteGeneral.LocalReport.ReportEmbeddedResource = strPlantilla & ".rdlc"
        ' The template name is used both as the embedded resource name and as a file under
        ' strRutaProyectoGlobal\reportes.
        rpvReporteGeneral.LocalReport.ReportPath = strRutaProyectoGlobal & "\reportes\" + strPlantilla & ".rdlc"
        rpvReporteGeneral.LocalReport.DataSources.Clear()

        ' The name given in the constructor is overwritten by strNombreDataSet, which must match
        ' the dataset in the template.
        Dim rds As ReportDataSource = New ReportDataSource("dsArchivos")
        rds.Name = strNombreDataSet
        rds.Value = dtDatosReporte

        Dim parameters As ReportParameter()

        ' ReDim takes the upper bound, so the array has intNroParams + 1 elements: 1 gives entity
        ' and period, 2 adds the exchange rate, and 11 gives the twelve provision slots.
        If bitTpoCambio Then
            intNroParams = 2
        ElseIf bitPrevisionCiclica Then
            intNroParams = 11
        Else
            intNroParams = 1
        End If

        ReDim parameters(intNroParams)
        parameters(0) = New ReportParameter("lblEntidadReporte", gbltDetalleEntidad.ToUpper(), False)
        ' ReportParameter takes text, so the date and the numbers below are converted with the UI
        ' thread's culture.
        parameters(1) = New ReportParameter("lblPeriodoReporte", CDate(dFechaCorte), False)

        If bitTpoCambio Then
            parameters(2) = New ReportParameter("lblTipoCambioReporte", gblTipoCambio, False)
        End If

        If bitPrevisionCiclica Then
            parameters(2) = New ReportParameter("lblRatioRpr", dblRatioRpr, False)
            parameters(3) = New ReportParameter("lblRatioRpr2", dblRatioRpr2, False)
            parameters(4) = New ReportParameter("lblConstituida", dblConstituida, False)
            parameters(5) = New ReportParameter("lblCuentas", dblCuentas, False)
            parameters(6) = New ReportParameter("lblTienePoliticaCAP", strTienePoliticaCAP, False)
            parameters(7) = New ReportParameter("lblPorcentaje", dblPorcentaje, False)
            parameters(8) = New ReportParameter("lblFechaReinicio", dFechaReinicio, False)
            parameters(9) = New ReportParameter("lblNroMeses", dblNroMeses, False)
            parameters(10) = New ReportParameter("lblInicioReinicio", dInicioReinicio, False)
            parameters(11) = New ReportParameter("lblFechaInicio", dFechaInicio, False)
        End If


        ' Every parameter name must be declared in the template, and each array slot must be
        ' filled before SetParameters is called.
        Me.rpvReporteGeneral.LocalReport.SetParameters(parameters)
        rpvReporteGeneral.LocalReport.DataSources.Add(rds)
        rpvReporteGeneral.LocalReport.Refresh()
        rpvReporteGeneral.RefreshReport()
    End Sub
    ''' <summary>
    ''' Exceptions thrown in DoWork arrive here as e.Error, and only their message is shown.
    ''' </summary>
    Private Sub bgwReporteGeneral_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwReporteGeneral.RunWorkerCompleted
        pbxReporteGeneral.Visible = False
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message, My.Settings.TituloSistema, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Doubles single quotes for embedding in a quoted SQL literal and turns Nothing into an empty
    ''' string; for example, D'A becomes D''A.
    ''' </summary>
    Private Shared Function TextoSql(ByVal valor As String) As String
        If valor Is Nothing Then
            Return String.Empty
        End If
        Return valor.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Rebuilds EncajeLegal. It clears the table, inserts the service's rows for codigoEnvio and
    ''' fecha, recomputes the dFechaCorte row for currencies 1 to 4 from BalanceDiario, adds the
    ''' extra titles requirement, and then trims rows by esDiario.
    ''' </summary>
    Private Sub ObtenerValoresEncaje(codigoEnvio As String, fecha As String, esDiario As Boolean)
        Dim consulta = "DELETE FROM EncajeLegal"
        objdbGlobal.ActualizaRegistroEncaje(consulta)
        ' Sets the process-wide HTTPS check to accept a server certificate only when
        ' SslPolicyErrors is None; the setting applies to every later connection in the
        ' application.
        ServicePointManager.ServerCertificateValidationCallback = New RemoteCertificateValidationCallback(Function(obj, certificate, chain, errors) errors = SslPolicyErrors.None)
        Dim dFechaCorte2 As Date = dFechaCorte
        Dim listaEncajeLegal = servicio.ListaEncajeLegal(codigoEnvio, fecha).ToList()
        For Each fila In listaEncajeLegal
            ' Text fields go through TextoSql. Numbers are concatenated with the thread's culture,
            ' so this relies on DoWork's invariant NumberFormat to write them with a dot.
            consulta = "INSERT INTO EncajeLegal VALUES('" + TextoSql(fila.Moneda) + "','" + TextoSql(fila.TipoMoneda) + "','" + TextoSql(fila.Fecha) _
                & "'," & fila.OSE100 & "," & fila.OSETitulos & "," & fila.OSE & "," & fila.RequeridoEfectivo _
                & "," & fila.AdicionaDeduceEfectivo & "," & fila.RequeridoTotalEfectivo & "," & fila.ConstituidoEfectivo _
                & "," & fila.RequeridoTitulos & "," & fila.AdicionaDeduceTitulos & "," & fila.RequeridoTotalTitulos _
                & "," & fila.ConstituidoTitulos & "," & fila.MontoOtros & "," & fila.MontoRequerido _
                & "," & fila.MontoConstituido & "," & fila.Requerido40 & "," & fila.Constituido40 & "," & fila.DeficienciaExcedente40 & "," & fila.Requerido60 & "," & fila.Constituido60 & "," & fila.DeficienciaExcedente60 & ")"
            objdbGlobal.ActualizaRegistroEncaje(consulta)
        Next
        ' Six rates fetched by kind 1 to 6. Kinds 1 and 2 give the cash rate, kinds 3 and 4 the
        ' titles rate (first of each pair for currencies 1 and 4), and kind 5 caps counted cash.
        Dim porcentajes(6) As Decimal
        porcentajes(0) = servicio.ObtienePorcentajesEncaje(codigoEnvio, fecha, 1)
        porcentajes(1) = servicio.ObtienePorcentajesEncaje(codigoEnvio, fecha, 2)
        porcentajes(2) = servicio.ObtienePorcentajesEncaje(codigoEnvio, fecha, 3)
        porcentajes(3) = servicio.ObtienePorcentajesEncaje(codigoEnvio, fecha, 4)
        porcentajes(4) = servicio.ObtienePorcentajesEncaje(codigoEnvio, fecha, 5)
        porcentajes(5) = servicio.ObtienePorcentajesEncaje(codigoEnvio, fecha, 6)
        ' Each pass computes one currency code j and ends in one UPDATE of that currency's row at
        ' dFechaCorte2.
        For j = 1 To 4
            'inicializo array donde se almacenara los valores temporales
            For i = 0 To 17
                valoresEncaje(i) = Nothing
            Next
            consulta = "SELECT IIF(ISNULL(SUM(SaldoActual)),0,SUM(SaldoActual)) AS OSE_100_PORCIENTO" +
                 " FROM BalanceDiario a, vAgrupacionEncaje b" +
                 " WHERE a.Capitulo=b.Capitulo" +
                       " AND a.Grupo=b.Grupo" +
                       " AND a.Cuenta=b.Cuenta" +
                       " AND a.SubCuenta=b.SubCuenta" +
                       " AND a.Moneda='" & j & "'" +
                       " AND a.Moneda=b.Moneda" +
                       " AND a.CodigoDiferenciacion='0'" +
                       " AND a.Analitica='00'" +
                       " AND b.Agrupador in ('07')"
            Dim tabla2 = objdbGlobal.GetConsultaSimple(consulta)
            ' IIF with ISNULL turns an empty sum into 0, and (0) takes the first column of the
            ' single-row result.
            valoresEncaje(0) = objdbGlobal.GetConsultaSimple(consulta)(0)
            consulta = "SELECT IIF(ISNULL(SUM(SaldoActual)),0,SUM(SaldoActual)) AS OSE_TITULOS" +
                       " FROM BalanceDiario" +
                       " WHERE Moneda='" & j & "'" +
                       " AND CodigoDiferenciacion='8'"
            valoresEncaje(1) = objdbGlobal.GetConsultaSimple(consulta)(0)
            consulta = "SELECT IIF(ISNULL(SUM(SaldoActual)),0,SUM(SaldoActual)) AS OSE_100_PORCIENTO" +
                       " FROM BalanceDiario a, vAgrupacionEncaje b" +
                       " WHERE a.Capitulo=b.Capitulo" +
                             " AND a.Grupo=b.Grupo" +
                             " AND a.Cuenta=b.Cuenta" +
                             " AND a.SubCuenta=b.SubCuenta" +
                             " AND a.Moneda='" & j & "'" +
                             " AND a.Moneda=b.Moneda" +
                             " AND a.CodigoDiferenciacion='0'" +
                             " AND a.Analitica='00'" +
                             " AND b.Agrupador in ('01','02','03','04','54','55')"
            valoresEncaje(2) = objdbGlobal.GetConsultaSimple(consulta)(0)


            ' Required cash is OSE times the cash rate plus the 100% OSE. For example, OSE 1000,
            ' rate 0.1 and OSE100 50 give 150.
            If j = 1 Or j = 4 Then
                'MN y UFV
                valoresEncaje(3) = valoresEncaje(2) * porcentajes(0) + valoresEncaje(0)
            Else
                'ME y MVDO
                valoresEncaje(3) = valoresEncaje(2) * porcentajes(1) + valoresEncaje(0)
            End If
            'adicionas deduce efectivo
            valoresEncaje(4) = Nothing
            'requerido total en efectivo
            valoresEncaje(5) = valoresEncaje(3) + valoresEncaje(4)
            consulta = "SELECT IIF(ISNULL(SUM(SaldoActual)),0,SUM(SaldoActual)) AS MontoEnCaja" +
                       " FROM BalanceDiario" +
                       " WHERE Capitulo='1'" +
                              " AND Grupo='1'" +
                              " AND Cuenta='1'" +
                              " AND Subcuenta IN ('01')" +
                              " AND Moneda='" & j & "'" +
                              " AND CodigoDiferenciacion='0'" +
                              " AND Analitica='00' "
            Dim montoEnCaja As Decimal = objdbGlobal.GetConsultaSimple(consulta)(0)

            ' Titles requirement is (OSE + OSE titles) times the titles rate; for example, (1000 +
            ' 200) × 0.05 gives 60.
            If j = 1 Or j = 4 Then
                'MN y UFV
                valoresEncaje(6) = (valoresEncaje(2) + valoresEncaje(1)) * porcentajes(2)
            Else
                'ME y MVDO
                valoresEncaje(6) = (valoresEncaje(2) + valoresEncaje(1)) * porcentajes(3)
            End If

            'adicionas deduce titulos
            valoresEncaje(7) = Nothing
            'requerido total titulos
            valoresEncaje(8) = valoresEncaje(6) + valoresEncaje(7)

            consulta = "SELECT IIF(ISNULL(SUM(SaldoActual)),0,SUM(SaldoActual)) AS EncajeEnEfectivoConstituido" +
                       " FROM BalanceDiario" +
                       " WHERE Capitulo='1'" +
                            " AND     Grupo='1'" +
                            " AND Cuenta='2'" +
                            " AND Subcuenta IN ('05','01')" +
                            " AND Moneda='" & j & "'" +
                            " AND        CodigoDiferenciacion='9'" +
                            " AND Analitica='00'"
            valoresEncaje(9) = objdbGlobal.GetConsultaSimple(consulta)(0)
            consulta = "SELECT IIF(ISNULL(SUM(SaldoActual)),0,SUM(SaldoActual)) AS EncajeEnEfectivoConstituido" +
                       " FROM BalanceDiario" +
                       " WHERE Capitulo='1'" +
                            " AND     Grupo='2'" +
                            " AND Cuenta='7'" +
                            " AND Subcuenta IN ('11','17')" +
                            " AND Moneda='" & j & "'" +
                            " AND        CodigoDiferenciacion='9'" +
                            " AND Analitica='00'"
            valoresEncaje(10) = objdbGlobal.GetConsultaSimple(consulta)(0)

            ' Reads the requirement stored eight days before the cut date among the rows just
            ' inserted. If the lookup throws, the catch leaves slot 11 at zero.
            consulta = "SELECT RequeridoTotalEfectivo FROM EncajeLegal WHERE Moneda=" & j & " AND Fecha= #" & DateAdd(DateInterval.Day, -8, dFechaCorte2).ToString("yyyy-MM-dd") & "#"
            Dim reqEfectivo As Decimal
            Try
                reqEfectivo = objdbGlobal.GetConsultaSimple(consulta)(0)
                If j = 1 Or j = 4 Then
                    'resultado 8.1
                    'MN y UFV
                    If montoEnCaja < reqEfectivo * porcentajes(4) Then
                        valoresEncaje(11) = valoresEncaje(9) + montoEnCaja
                    Else
                        valoresEncaje(11) = valoresEncaje(9) + reqEfectivo * porcentajes(4)
                    End If
                Else
                    'resultado 8.1
                    valoresEncaje(11) = valoresEncaje(9) + montoEnCaja
                End If
            Catch ex As Exception
                valoresEncaje(11) = Nothing
            End Try
            'encaje en titulos constituido
            valoresEncaje(12) = montoEnCaja
            '40% requerido
            valoresEncaje(13) = valoresEncaje(5) * 0.4
            '60% requerido
            valoresEncaje(14) = valoresEncaje(5) * 0.6
            '60% constituido
            valoresEncaje(15) = valoresEncaje(9)
            consulta = "SELECT Requerido40, Requerido60 FROM EncajeLegal WHERE Moneda =" & j & " AND Fecha= #" & DateAdd(DateInterval.Day, -8, dFechaCorte2).ToString("yyyy-MM-dd") & "#"
            Dim reqEncaje40 As Decimal
            Dim reqEncaje60 As Decimal
            ' Both columns come from the same row eight days back; if the lookup fails, both stay
            ' zero and the deficiencies equal the constituted amounts.
            Try
                reqEncaje40 = objdbGlobal.GetConsultaSimple(consulta)(0)
                reqEncaje60 = objdbGlobal.GetConsultaSimple(consulta)(1)
            Catch ex As Exception
                reqEncaje40 = Nothing
                reqEncaje60 = Nothing
            End Try
            'deficiencia excedente 40
            valoresEncaje(16) = Nothing
            'deficiencia excedente 60
            valoresEncaje(17) = Nothing



            'condiciones de deficiencia excedente para MN
            If j = 2 Then
                'para deficiencia excedente 40%
                valoresEncaje(16) = valoresEncaje(12) - reqEncaje40
                'para deficiencia excedente 60%
                valoresEncaje(17) = valoresEncaje(15) - reqEncaje60

            Else
                'condiciones de deficiencia excedente para ME,UFV,MVDO
                valoresEncaje(12) = Nothing
                valoresEncaje(13) = Nothing
                valoresEncaje(14) = valoresEncaje(5)
                valoresEncaje(15) = valoresEncaje(11)

                'para deficiencia excedente 60%
                valoresEncaje(17) = valoresEncaje(15) - reqEncaje60
            End If
            'update
            consulta = "UPDATE EncajeLegal SET OSE100 = " + valoresEncaje(0).ToString(CultureInfo.InvariantCulture) + _
                                            ",OSETitulos = " + valoresEncaje(1).ToString(CultureInfo.InvariantCulture) + _
                                            ",OSE = " + valoresEncaje(2).ToString(CultureInfo.InvariantCulture) + _
                                            ",RequeridoEfectivo = " + valoresEncaje(3).ToString(CultureInfo.InvariantCulture) + _
                                            ",AdicionaDeduceEfectivo = " + valoresEncaje(4).ToString(CultureInfo.InvariantCulture) + _
                                            ",RequeridoTotalEfectivo = " + valoresEncaje(5).ToString(CultureInfo.InvariantCulture) + _
                                            ",ConstituidoEfectivo = " + valoresEncaje(11).ToString(CultureInfo.InvariantCulture) + _
                                            ",RequeridoTitulos = " + valoresEncaje(6).ToString(CultureInfo.InvariantCulture) + _
                                            ",AdicionaDeduceTitulos = " + valoresEncaje(7).ToString(CultureInfo.InvariantCulture) + _
                                            ",RequeridoTotalTitulos = " + valoresEncaje(8).ToString(CultureInfo.InvariantCulture) + _
                                            ",ConstituidoTitulos = " + valoresEncaje(10).ToString(CultureInfo.InvariantCulture) + _
                                            ",MontoRequerido = " + valoresEncaje(5).ToString(CultureInfo.InvariantCulture) + _
                                            ",MontoConstituido = " + valoresEncaje(11).ToString(CultureInfo.InvariantCulture) + _
                                            ",Requerido40 = " + valoresEncaje(13).ToString(CultureInfo.InvariantCulture) + _
                                            ",Constituido40 = " + valoresEncaje(12).ToString(CultureInfo.InvariantCulture) + _
                                            ",Requerido60 = " + valoresEncaje(14).ToString(CultureInfo.InvariantCulture) + _
                                            ",Constituido60 = " + valoresEncaje(15).ToString(CultureInfo.InvariantCulture) + _
                                            ",DeficienciaExcedente40 = " + valoresEncaje(16).ToString(CultureInfo.InvariantCulture) + _
                                            ",DeficienciaExcedente60 = " + valoresEncaje(17).ToString(CultureInfo.InvariantCulture) + _
                                        " WHERE Moneda=" & j & " AND Fecha= #" & dFechaCorte2.ToString("yyyy-MM-dd") + "#"

            objdbGlobal.ActualizaRegistroEncaje(consulta)
        Next
        ' Must follow the loop, because it reads the currency-2 RequeridoTitulos value that the
        ' loop just wrote.
        CalculaEncajeAdicional(codigoEnvio, dFechaCorte2)
        If esDiario Then
            ' CDate parses the dialog's string with the thread culture, whose date format DoWork
            ' left regional.
            Dim consulta2 = "DELETE FROM EncajeLegal  WHERE Fecha <> #" & CDate(fecha).ToString("yyyy-MM-dd") & "#"
            objdbGlobal.ActualizaRegistroEncaje(consulta2)
        Else
            ' With the chosen day as D, requirement columns are zeroed from D+14 on, constituted
            ' columns are zeroed up to D+7, and rows before D are deleted.
            Dim consulta2 = "UPDATE EncajeLegal SET OSE100 = 0, OSETitulos = 0, OSE = 0, RequeridoEfectivo = 0, MontoOtros = 0, AdicionaDeduceEfectivo = 0 ,RequeridoTotalEfectivo = 0, RequeridoTitulos = 0, AdicionaDeduceTitulos = 0,RequeridoTotalTitulos = 0, MontoRequerido = 0 , MontoConstituido = 0,Requerido40 = 0, Requerido60 = 0 WHERE Fecha >= #" & DateAdd(DateInterval.Day, 14, CDate(fecha)).ToString("yyyy-MM-dd") & "#"
            objdbGlobal.ActualizaRegistroEncaje(consulta2)

            consulta2 = "UPDATE EncajeLegal SET ConstituidoEfectivo = 0, ConstituidoTitulos = 0, MontoConstituido = 0 WHERE Fecha <= #" & DateAdd(DateInterval.Day, 7, CDate(fecha)).ToString("yyyy-MM-dd") & "#"
            objdbGlobal.ActualizaRegistroEncaje(consulta2)

            consulta2 = "DELETE FROM EncajeLegal  WHERE Fecha <= #" & DateAdd(DateInterval.Day, -1, CDate(fecha)).ToString("yyyy-MM-dd") & "#"
            objdbGlobal.ActualizaRegistroEncaje(consulta2)
        End If
    End Sub
    ''' <summary>
    ''' Adds an extra titles requirement to currency 2 at fecha. It compares current balances of
    ''' accounts flagged CuentaEncajeAdicional with base-date balances from the service, each
    ''' divided by its exchange rate, and writes the result to AdicionaDeduceTitulos and
    ''' RequeridoTotalTitulos.
    ''' </summary>
    Public Sub CalculaEncajeAdicional(codigoEnvio As String, fecha As Date)
        Dim fechaOseaBase As String = ""
        'almacenara los valores temporales de OSE base en mn y me con sus respectivos multiplicados por su tasa de encaje adicional
        Dim arreglo(10) As Decimal
        fechaOseaBase = servicio.FechaOSEABase(codigoEnvio)
        If Not String.IsNullOrEmpty(fechaOseaBase) Then
            'errores de redondeo al llenar arreglo
            Dim fechaOseaBase2 As New Date(fechaOseaBase.Substring(0, 4), fechaOseaBase.Substring(4, 2), fechaOseaBase.Substring(6, 2))
            Dim tipoCambioDolarInicial As Decimal = servicio.ObtieneTipoCambioDolar(fecha, 2, "C")
            Dim tipoCambioDolar As Decimal = servicio.ObtieneTipoCambioDolar(fechaOseaBase2, 2, "C")
            Dim consulta As String = ""
            Dim banderaCero As Boolean
            ' A cut date earlier than the base date sets banderaCero, which zeroes slots 4, 6, 7
            ' and 8 further down.
            If fecha < fechaOseaBase2 Then
                banderaCero = True
            Else
                banderaCero = False
            End If
            Dim tasasEncaje As ServicioRecepcion.DTOTasasEncaje = servicio.ObtieneTasasEncaje(codigoEnvio, fecha)
            Dim porcentajeOSEBase As Decimal = tasasEncaje.Porcentaje
            Dim tasa As Decimal = tasasEncaje.Factor
            consulta = "SELECT a.Moneda,sum(a.SaldoActual) as SaldoActual" & _
                      " from BalanceDiario a, vCuentaEncaje b" & _
                      " where a.Capitulo=b.Capitulo and a.Grupo=b.Grupo" & _
                           " and a.Cuenta=b.Cuenta and a.SubCuenta=b.SubCuenta" & _
                           " and a.Moneda=b.Moneda and a.Analitica=b.Analitica" & _
                           " and a.CodigoDiferenciacion=b.CodigoDiferenciacion" & _
                           " and b.CuentaEncajeAdicional='1'" & _
                      " group by a.Moneda "

            Dim tableSaldos As Data.DataTable = objdbGlobal.ObtieneEncaje(consulta)

            For Each rowSaldo As Data.DataRow In tableSaldos.Rows
                ' Codes 1 and 4 accumulate in slot 0, and codes 2 and 3 in slot 1; any other code
                ' is ignored.
                Select Case rowSaldo(0)
                    'MN
                    Case "1"
                        arreglo(0) += rowSaldo(1)
                    'ME y UFV
                    Case "2"
                        arreglo(1) += rowSaldo(1)
                    Case "3"
                        arreglo(1) += rowSaldo(1)
                    'MVDO
                    Case "4"
                        arreglo(0) += rowSaldo(1)
                End Select
            Next
            ' Current balances use the cut-date rate and base balances the base-date rate; a zero
            ' rate raises DivideByZeroException.
            arreglo(0) /= tipoCambioDolarInicial
            arreglo(1) /= tipoCambioDolarInicial
            Dim partidas As List(Of ServicioRecepcion.DTOOSEABASE) = servicio.ObtieneSaldosOSEBASE(codigoEnvio, fechaOseaBase2).ToList()
            For Each fila In partidas
                Select Case fila.Moneda
                    Case "1"
                        'MN
                        arreglo(2) += fila.Saldo
                    Case "2"
                        'ME y UFV
                        arreglo(3) += fila.Saldo
                    Case "3"
                        arreglo(3) += fila.Saldo
                    Case "4"
                        'MVDO
                        arreglo(2) += fila.Saldo
                End Select
            Next

            arreglo(2) /= tipoCambioDolar
            arreglo(3) /= tipoCambioDolar
            arreglo(3) = arreglo(3) * servicio.ObtienePorcentajeOSEABAE(fecha)
            If banderaCero Then
                arreglo(4) = Nothing
            Else
                ' For example, current 1000, base 1200 scaled, porcentajeOSEBase 0.5 and tasa 0.1
                ' give (1000 − 600) × 0.1 = 40; a negative result is clamped to zero below.
                arreglo(4) = (arreglo(1) - (porcentajeOSEBase * arreglo(3))) * tasa
            End If

            'condicion: si da negativo, requerido adicional=0
            If arreglo(4) < 0 Then
                arreglo(4) = Nothing
            End If

            arreglo(5) = (arreglo(0) - arreglo(2)) * tasa
            If arreglo(5) < 0 Then
                arreglo(5) = Nothing
            End If

            'condicion: err y rlm antiguo bajo la resolucion principal de multas
            If fecha >= CDate("26/01/2009") Then
                arreglo(0) = Nothing
                arreglo(2) = Nothing
                arreglo(5) = Nothing
            End If

            If banderaCero Then
                arreglo(6) = Nothing
            Else
                ' From the second fixed date on, a negative difference is clamped to zero; before
                ' it, negatives are kept.
                arreglo(6) = arreglo(4) - arreglo(5)
                If fecha >= CDate("10/04/2006") Then
                    If arreglo(6) < 0 Then
                        arreglo(6) = Nothing
                    End If
                End If
            End If

            'adicionas deduce encaje en titulos
            arreglo(7) = arreglo(6) * tipoCambioDolarInicial
            If banderaCero Then
                arreglo(8) = Nothing
                arreglo(7) = Nothing
            Else
                'requerido total en titulos para la moneda UFV
                arreglo(8) = arreglo(7)
            End If

            'obtencion de requerido total en titulos para ME e INCREMENTO EN UFV
            Dim requeridoTotalTitulos As Decimal
            ' Reads the titles requirement that ObtenerValoresEncaje wrote for currency 2; if the
            ' lookup fails, it counts as zero.
            consulta = "SELECT RequeridoTitulos FROM EncajeLegal WHERE Moneda= 2 AND Fecha= #" & fecha.ToString("yyyy-MM-dd") & "#"
            Try
                requeridoTotalTitulos = objdbGlobal.GetConsultaSimple(consulta)(0)
            Catch ex As Exception
                requeridoTotalTitulos = Nothing
            End Try

            ' The total adds the extra to the base requirement; for example, 60 + 40 gives 100.
            arreglo(9) = requeridoTotalTitulos + arreglo(7)
            'updates incremento en UFV y lo adicionado al ME del requerido en titulos
            consulta = "UPDATE EncajeLegal SET AdicionaDeduceTitulos = " + arreglo(8).ToString(CultureInfo.InvariantCulture) + ", RequeridoTotalTitulos = " + arreglo(9).ToString(CultureInfo.InvariantCulture) + " WHERE Moneda=2 AND Fecha= #" & fecha.ToString("yyyy-MM-dd") & "#"
            objdbGlobal.ActualizaRegistroEncaje(consulta)
        Else
            ' Runs only when the service returns no base date; EncajeLegal is then left without
            ' the extra titles amount.
            MessageBox.Show("No existen registros para el periodo bisemanal.", My.Settings.TituloSistema, MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds EncajeMultas from EncajeLegal. Each row is one currency and reserve type, holding
    ''' averaged requirement and constituted amounts; the code then derives surplus, fine and
    ''' negative-surplus columns, writes the total fine as text, and inserts the rows.
    ''' </summary>
    Private Sub ObtenerMultasEncaje(codigoEnvio As String, fecha As String)

        Dim consulta = "DELETE FROM EncajeMultas"
        objdbGlobal.ActualizaRegistroEncaje(consulta)
        '--Agrego error en tasa de encaje, tasa  multa y multas negativas
        '--cambio formulario Multas de encaje bisemanales RS y presentación de informe reglamento de procesos sancionatorios S
        consulta = "SELECT Moneda, TipoMoneda, 'ENCAJE EFECTIVO' as TipoEncaje, SUM(RequeridoTotalEfectivo)/14 as Requerido, SUM(ConstituidoEfectivo)/14 as Constituido, 0.02 as Tasa,0.01 as ExcedenteDeficiencia, 0.01 as Multa, 'CERO' as LiteralMulta, 0.01 as MultasNegativas FROM EncajeLegal WHERE Moneda IN (1,3,4) group by Moneda, TipoMoneda UNION " & _
            "SELECT Moneda, TipoMoneda, 'ENCAJE TITULO' as TipoEncaje, SUM(RequeridoTitulos)/14 as Requerido, SUM(ConstituidoTitulos)/14 as Constituido, 0.02 as Tasa,0.0 as ExcedenteDeficiencia, 0.0 as Multa, 'CERO' as LiteralMulta, 0.0 as MultasNegativas FROM EncajeLegal group by Moneda, TipoMoneda UNION " & _
            "SELECT Moneda, TipoMoneda, 'ENCAJE EFECTIVO (40%)' as TipoEncaje, SUM(Requerido40)/14 as Requerido, SUM(Constituido40)/14 as Constituido, 0.02 as Tasa,0.0 as ExcedenteDeficiencia, 0.0 as Multa, 'CERO' as LiteralMulta, 0.0 as MultasNegativas FROM EncajeLegal WHERE Moneda IN (2) group by Moneda, TipoMoneda UNION " & _
            "SELECT Moneda, TipoMoneda, 'ENCAJE EFECTIVO (60%)' as TipoEncaje, SUM(Requerido60)/14 as Requerido, SUM(Constituido60)/14 as Constituido, 0.02 as Tasa,0.0 as ExcedenteDeficiencia, 0.0 as Multa, 'CERO' as LiteralMulta, 0.0 as MultasNegativas FROM EncajeLegal WHERE Moneda IN (2) group by Moneda, TipoMoneda ORDER BY Moneda, TipoEncaje"

        'obtiene incremento de UFV y adicionado de ME a titulos
        Dim tablaEncaje As Data.DataTable = objdbGlobal.ObtieneEncaje(consulta)
        consulta = "SELECT SUM(AdicionaDeduceTitulos)/14 as AdicionaDeduce FROM EncajeLegal WHERE Moneda = 2"
        Dim tablaAdicionaDeduce As Data.DataTable = objdbGlobal.ObtieneEncaje(consulta)
        Dim excedenteEfectivo As Decimal
        For Each fila As Data.DataRow In tablaEncaje.Rows
            ' The query's constant columns are reset so each row starts from zero.
            fila(6) = 0
            fila(7) = 0
            fila(9) = 0
            ' The currency-2 titles row also carries the averaged extra titles amount from the
            ' query above.
            If fila(2).ToString() = "ENCAJE TITULO" And fila(0) = "2" Then
                fila(3) += tablaAdicionaDeduce.Rows(0)(0)
            End If

            ' Positive means surplus and negative means deficiency. The fine is the deficiency
            ' times the rate: requirement 1000, constituted 900 and rate 0.02 give −100 and 2.
            fila(6) = fila(4) - fila(3)
            Dim deficienciaExcedenteEfe As Decimal = fila(4) - fila(3)

            If fila(4) - fila(3) < 0 Then
                fila(7) = Math.Abs(fila(4) - fila(3)) * fila(5)
            Else
                fila(7) = 0
            End If

            'encaje en efectivo constituido incrementado en UFV
            If fila(2).ToString().Substring(0, 10) = "ENCAJE EFE" Then
                excedenteEfectivo = fila(4) - fila(3)
            ElseIf deficienciaExcedenteEfe < 0 Then
                If excedenteEfectivo > 0 And fila(0) <> "3" Then
                    If Math.Abs(deficienciaExcedenteEfe) < excedenteEfectivo Then
                        'reajuste para mn
                        fila(6) = 0
                        ' Uses fila(6), just set to zero, so the offset row's fine becomes zero;
                        ' the leftover surplus plus deficiency goes into row 0 or row 3.
                        fila(7) = Math.Abs(fila(6)) * fila(5)
                        If fila(0) = 1 Then
                            tablaEncaje.Rows(0)(6) = (deficienciaExcedenteEfe + excedenteEfectivo)
                        Else
                            tablaEncaje.Rows(3)(6) = deficienciaExcedenteEfe + excedenteEfectivo
                        End If
                    End If
                End If
            End If
        Next
        ' Nothing as a Decimal is 0, so the sum starts at zero.
        Dim sumaMultas As Decimal = Nothing
        For Each fila As Data.DataRow In tablaEncaje.Rows
            ' A negative surplus is copied into column 9 as a positive amount.
            If (fila(6) < 0) Then
                fila(9) = fila(6) * -1
            End If
            sumaMultas += fila(7)
        Next
        ' Numalet is set to a Mexican Spanish culture and a 00/100 decimal mask. Only row 0
        ' receives the upper-cased text; the other rows keep the query's CERO.
        Dim conversorLetras As New Numalet
        conversorLetras.CultureInfo = New CultureInfo("ES-MX")
        conversorLetras.MascaraSalidaDecimal = "00/100"
        conversorLetras.SeparadorDecimalSalida = String.Empty
        tablaEncaje.Rows(0)(8) = conversorLetras.ToCustomCardinal(sumaMultas).ToUpper()

        For Each fila As Data.DataRow In tablaEncaje.Rows
            ' Numbers are concatenated under the worker's invariant NumberFormat, and text columns
            ' are escaped with TextoSql.
            consulta = "INSERT INTO EncajeMultas VALUES('" & TextoSql(fila(0).ToString()) & "','" & TextoSql(fila(1).ToString()) & "','" & TextoSql(fila(2).ToString()) & "'," & fila(3) & "," & fila(4) & "," & fila(5) & "," & _
                fila(6) & "," & fila(7) & ",'" & TextoSql(fila(8).ToString()) & "'," & fila(9) & ")"
            objdbGlobal.ActualizaRegistroEncaje(consulta)
        Next
    End Sub
    ''' <summary>
    ''' Sets strTienePoliticaCAP, dFechaInicio, dFechaReinicio, dblPorcentaje and dblNroMeses from
    ''' vConstitucionEntidad. Defaults are NO and a year-1900 restart, which ObtieneNroMeses treats
    ''' as no restart. If several rows match, the last one wins.
    ''' </summary>
    Private Sub ObtienePolitica(ByVal codigoEnvio As String, fecha As String)
        codigoEnvio = Replace(codigoEnvio, "'", "''")

        Dim consulta As String = "select CodigoEnvio, TienePoliticaCAP, FechaInicioConstitucion, FechaReinicio, " & _
                                 " Porcentaje, FechaCAP " & _
                                 " FROM vConstitucionEntidad " & _
                                 " where CodigoEnvio = '" + codigoEnvio + "'"
        Dim tabla As Data.DataTable = objdbGlobal.ObtieneEncaje(consulta)
        strTienePoliticaCAP = "NO"
        dFechaReinicio = CDate("1900-01-01")
        For Each fila As Data.DataRow In tabla.Rows
            ' SI needs both the policy flag and a cut date on or after FechaCAP; the date text is
            ' compared with the stored value under late binding.
            If fila("TienePoliticaCAP") = 1 Then
                If fecha >= fila("FechaCAP") Then
                    strTienePoliticaCAP = "SI"
                End If
            End If
            ' The month count and percentage are set only when the start date is valid; otherwise
            ' the previous field values remain.
            If IsDate(fila("FechaInicioConstitucion")) Then
                dFechaInicio = CDate(fila("FechaInicioConstitucion"))
                If IsDate(fila("FechaReinicio")) Then
                    dFechaReinicio = fila("FechaReinicio")
                End If
                dblNroMeses = ObtieneNroMeses(dFechaInicio, dFechaReinicio, CDate(fecha))
                If IsNumeric(fila("Porcentaje")) Then
                    dblPorcentaje = fila("Porcentaje")
                Else
                    dblPorcentaje = 0
                End If
            End If
        Next


    End Sub


    ''' <summary>
    ''' IsDate on a DateTime argument is True, so the count starts from FechaReinicioConstitucion.
    ''' For a 50% share of 17 months, CInt(8.5) rounds to even, giving 8, so the result is 10 months
    ''' before the restart.
    ''' </summary>
    Private Function ObtenerNuevaFechaInicioConstitucion(ByVal Porcentaje As Double, ByVal FechaInicioConstitucion As DateTime, ByVal FechaReinicioConstitucion As DateTime, ByVal FechaPeriodo As DateTime) As DateTime
        Dim ntiDiferenciaMes As Integer = 0
        Dim nPorcentajeMeses As Integer
        Dim nNumeroMeses As Integer
        Dim nNumeroMesesMinimos As Integer
        Dim dFechacalculada As Date

        If IsDate(FechaReinicioConstitucion) = True Then
            FechaInicioConstitucion = FechaReinicioConstitucion
        End If

        ' When the start equals this fixed date, seven months are added to the count.
        If FechaInicioConstitucion = CDate("2008-10-31") Then
            ntiDiferenciaMes = 7
        End If

        If ((FechaPeriodo.Year - FechaInicioConstitucion.Year) * 12 + (FechaPeriodo.Month - FechaInicioConstitucion.Month) + ntiDiferenciaMes) > 51 Then
            nNumeroMeses = 51
        Else
            nNumeroMeses = ((FechaPeriodo.Year - FechaInicioConstitucion.Year) * 12 + (FechaPeriodo.Month - FechaInicioConstitucion.Month) + ntiDiferenciaMes)
        End If

        nPorcentajeMeses = CInt(Porcentaje * nNumeroMeses / 100)

        nNumeroMesesMinimos = CInt(nNumeroMeses - nPorcentajeMeses) + 1

        dFechacalculada = DateAdd("m", -nNumeroMesesMinimos, FechaReinicioConstitucion)
        Return dFechacalculada
    End Function

    ''' <summary>
    ''' Counts calendar months from the start, or from the restart unless its year is 1900, to the
    ''' period, capped at 51. For example, start in March and period in August of the next year give
    ''' 12 + 5 = 17.
    ''' </summary>
    Private Function ObtieneNroMeses(ByVal FechaInicioConstitucion As DateTime, ByVal FechaReinicioConstitucion As DateTime, ByVal FechaPeriodo As DateTime) As Integer
        Dim ntiDiferenciaMes As Integer = 0
        Dim nNumeroMeses As Integer

        If Not FechaReinicioConstitucion.Year = 1900 Then
            FechaInicioConstitucion = FechaReinicioConstitucion
        End If

        If FechaInicioConstitucion = CDate("2008-10-31") Then
            ntiDiferenciaMes = 7
        End If

        If ((FechaPeriodo.Year - FechaInicioConstitucion.Year) * 12 + (FechaPeriodo.Month - FechaInicioConstitucion.Month) + ntiDiferenciaMes) > 51 Then
            nNumeroMeses = 51
        Else
            nNumeroMeses = ((FechaPeriodo.Year - FechaInicioConstitucion.Year) * 12 + (FechaPeriodo.Month - FechaInicioConstitucion.Month) + ntiDiferenciaMes)
        End If

        Return nNumeroMeses
    End Function

    ''' <summary>
    ''' Sums, for each group of matching keys, the group's share of the whole portfolio times its
    ''' provision percentage. Shares 0.6 and 0.4 with percentages 1 and 5 give 2.6. Any exception,
    ''' including a null sum that cannot become Double, returns 0.
    ''' </summary>
    Private Function ObtenerRpr(ByVal codigoEnvio As String, ByVal fecha As String) As Double
        codigoEnvio = Replace(codigoEnvio, "'", "''")

        Dim consulta As String = ""

        Try
            consulta = "select sum(montoRpr) as mRpr " + _
                    "from  (SELECT ((Sum(b.MontoCredito) / (SELECT Sum(b.MontoCredito)" + _
                              " FROM Cartera AS b" + _
                              " WHERE b.CodEnvio = '" + codigoEnvio + "' " + _
                                " and b.FechaCorte = #" + fecha + "# )) *" + _
                            " c.PorcentajePrevision) as montoRpr  " + _
                            " FROM Cartera AS b, vPorcentajePrevisionEspecifica AS c " + _
                            " WHERE(b.CodigoCalificacion = c.CodigoCalificacion" + _
                                  " And b.CodigoOtorgacionCredito = c.CodigoOtorgacionCredito" + _
                                  " And b.CodigoTipoCartera = c.CodigoTipoCartera" + _
                                  " And b.CodigoTipoCredito = c.CodigoTipoCredito" + _
                                  " And b.CodigoDestinoCredito = c.CodigoDestinoCredito" + _
                                  " And b.CodigoTipoReduccion = c.CodigoTipoReduccion" + _
                                  " and b.Moneda = c.Moneda)" + _
                                  " AND b.CodEnvio = '" + codigoEnvio + "' " + _
                                  " and b.FechaCorte = #" + fecha + "#" + _
                            " group by  b.CodigoCalificacion," + _
                                      " b.CodigoOtorgacionCredito," + _
                                      " b.CodigoTipoCartera," + _
                                      " b.CodigoTipoCredito," + _
                                      " b.CodigoDestinoCredito," + _
                                      " b.CodigoTipoReduccion," + _
                                      " c.PorcentajePrevision) as ratioRpr "
            Return objdbGlobal.GetConsultaSimple(consulta)(0)
        Catch ex As Exception
            Return 0

        End Try
    End Function
    ''' <summary>
    ''' Same calculation with both the portfolio total and the groups restricted to
    ''' CodigoDestinoCredito '1'; it returns 0 on any exception.
    ''' </summary>
    Private Function ObtenerRpr2(ByVal codigoEnvio As String, ByVal fecha As String) As Double
        codigoEnvio = Replace(codigoEnvio, "'", "''")

        Dim consulta As String = ""
        Try
            consulta = "select sum(montorpr2) as mrpr2 " & _
                " from  (SELECT ((Sum(b.MontoCredito) / (SELECT Sum(b.MontoCredito) " & _
          " FROM Cartera AS b  " & _
          " WHERE b.CodEnvio = '" & codigoEnvio & "' " & _
           " and b.FechaCorte = #" & fecha & "# " & _
           " and  b.CodigoDestinoCredito = '1')) *" & _
          " c.PorcentajePrevision) as montorpr2   " & _
          " FROM Cartera AS b, vPorcentajePrevisionEspecifica AS c   " & _
          " WHERE b.CodigoCalificacion=c.CodigoCalificacion" & _
            " AND b.CodigoOtorgacionCredito=c.CodigoOtorgacionCredito" & _
            " AND b.CodigoTipoCartera=c.CodigoTipoCartera" & _
            " AND b.CodigoTipoCredito=c.CodigoTipoCredito" & _
            " AND b.CodigoDestinoCredito=c.CodigoDestinoCredito" & _
            " AND b.CodigoTipoReduccion=c.CodigoTipoReduccion" & _
            " AND b.CodigoDestinoCredito = '1' " & _
             " and b.Moneda = c.Moneda" & _
            " AND b.CodEnvio = '" & codigoEnvio & "' " & _
            " and b.FechaCorte = #" & fecha & "#" & _
          " group by  b.CodigoCalificacion," & _
                    " b.CodigoOtorgacionCredito," & _
                    " b.CodigoTipoCartera," & _
                    " b.CodigoTipoCredito," & _
                    " b.CodigoDestinoCredito," & _
                    " b.CodigoTipoReduccion," & _
                    " c.PorcentajePrevision) as ratioRpr2 "

            Return objdbGlobal.GetConsultaSimple(consulta)(0)
        Catch ex As Exception
            Return 0

        End Try
    End Function
    ''' <summary>
    ''' Sums SaldoActual of one fixed balance account for the submission and cut date; it returns 0
    ''' on any exception, including a null sum.
    ''' </summary>
    Private Function ObtieneConsituida(ByVal codigoEnvio As String, fecha As String) As Double
        codigoEnvio = Replace(codigoEnvio, "'", "''")
        Dim consulta As String = "select sum(mPat1) as mPat" & _
              " from  (SELECT sum(b.SaldoActual)  as mPat1" & _
              "  FROM BalanceConsolidado As b " & _
               "  where" & _
              " b.CodEnvio = '" & codigoEnvio & "' " & _
               " and b.FechaCorte = #" & fecha & "# " & _
              "and b.Capitulo = '2' and b.Grupo = '5' and b.Cuenta = '3' and" & _
              " b.SubCuenta = '03' and b.Moneda = '0' and b.Analitica =" & _
              " '00') as prevConstituida   "


        Try
            Return objdbGlobal.GetConsultaSimple(consulta)(0)
        Catch ex As Exception
            Return 0

        End Try


    End Function

    ''' <summary>
    ''' Same pattern as ObtieneConsituida for a second fixed account; any exception yields 0.
    ''' </summary>
    Private Function ObtieneCuentas(ByVal codigoEnvio As String, fecha As String) As Double
        codigoEnvio = Replace(codigoEnvio, "'", "''")
        Dim consulta As String = "select sum(mNoPat1) as mNoPat" & _
                               " from (SELECT sum(b.SaldoActual)  as mNoPat1 " & _
                                       " FROM BalanceConsolidado As b " & _
                                        " where b.CodEnvio =  '" & codigoEnvio & "'" & _
                                           " and b.FechaCorte = # " & fecha & "#" & _
                                           " and b.Capitulo = '2' and b.Grupo = '5'" & _
                                           " and b.Cuenta = '5' and b.SubCuenta = '01'" & _
                                           " and b.Moneda = '0'" & _
                                           " and b.Analitica = '00')" & _
                                           " as prevCuentas"
        Try
            Return objdbGlobal.GetConsultaSimple(consulta)(0)
        Catch ex As Exception
            Return 0

        End Try

    End Function
    ''' <summary>
    ''' Refills PrevisionRequeridoTemp. The inner query multiplies each currency/credit-type/rating
    ''' portfolio sum by its prevision amount; the outer query adds those per rating. For example,
    ''' 1000 × 0.01 + 500 × 0.02 gives 20 for one rating.
    ''' </summary>
    Private Sub ObtenerRequeridoTotal(ByVal fecha As String)

        Dim consulta As String = ""

        Try
            consulta = "DELETE FROM PrevisionRequeridoTemp"
            objdbGlobal.EjecutaConsultas(consulta)

            'insercion para la previsionRequeridoTemp
            consulta = "INSERT INTO " & _
                       "   PrevisionRequeridoTemp " & _
                       "SELECT " & _
                       "   CodigoCalificacion ," & _
                       "	SUM(e.SUMA) as MontoRequerido " & _
                       "FROM " & _
                       "   (" & _
                       "        SELECT b.CodigoCalificacion ," & _
                       "            SUM(b.MontoCarteraComputable) * MAX(c.MontoPrevision)  as SUMA" & _
                       "        FROM " & _
                       "            Cartera as b" & _
                       "        ,   vPorcentajePrevisionCiclica as c" & _
                       "         WHERE" & _
                       "             b.CodigoCalificacion = c.CodigoCalificacion" & _
                       "             AND b.Moneda  = c.Moneda" & _
                       "             AND b.CodigoTipoCredito = c.CodigoTipoCredito" & _
                       "             AND b.FechaCorte = #" & fecha & "#" & _
                       "        GROUP BY b.moneda, b.CodigoTipoCredito		, b.CodigoCalificacion " & _
                       "    ) e GROUP BY CodigoCalificacion"


            objdbGlobal.EjecutaConsultas(consulta)
        Catch ex As Exception
            ' Errors are only shown, so DoWork goes on to the report query with whatever the temp
            ' table holds.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Hands the service client to CierraCliente once the form is disposed.
    ''' </summary>
    Private Sub frmReporteGeneral_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        CierraCliente(servicio)
    End Sub

End Class
