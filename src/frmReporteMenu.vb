' Drives a two-step report picker for one entity. On load it fills a combo with the information
' types that the entity's report files offer in the given version, and committing a type fills a
' second combo with that type's reports. Picking a report reads the file's data table and its
' period date column, then takes the latest date in that table as the cut date. It loads the
' dollar exchange rate for that day into gblTipoCambio and opens frmReporteGeneral with the user,
' the entity and the cut date. The cReporte field also works as a guard, so the report combo's
' change handler ignores events raised while that combo is being rebound.
Imports System.Windows.Forms
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Data
Imports System.ComponentModel

Public Class frmReporteMenu
    'gb

    Private objGlobal As New clsGlobal
    Private objValidaControl As New clsValidaControl
    'Vars
    Private cArchivo As Integer = 0
    ''' <summary>
    ''' Holds "-1" while the report combo is being rebound, "0" once the placeholder is selected,
    ''' and then the chosen report id; the change handler does nothing while it is "-1".
    ''' </summary>
    Private cReporte As String = String.Empty
    Private cTipoInformacion As String = String.Empty
    Private strUsuario As String = String.Empty
    Private strRolUsuario As String = String.Empty
    Private cVersion As Integer = 0
    Private strcEntidad As String = String.Empty
    Private strcCodigoEntidad As String = String.Empty
    Private strtSiglaEntidad As String = String.Empty
    Private strcTipoEntidad As String = String.Empty
    ''' <summary>
    ''' Cut date for the chosen report: the latest value of the file's period date column, with any
    ''' time part dropped, passed on to frmReporteGeneral.
    ''' </summary>
    Private dFechaCorte As Date
    Private intcGrupo As String = String.Empty

    'Globales
    Private gblcEntidad As Integer = 0
    Private gblSiglaEntidad As String = String.Empty
    Private gbltDetalleEntidad As String = String.Empty

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    ''' <summary>
    ''' Receives the session and entity context from the caller; the designer constructor runs
    ''' first, so the controls exist before any field is set.
    ''' </summary>
    Public Sub New(ByVal Usuario As String, ByVal RolUsuario As String, ByVal Version As Integer, ByVal cEntidad As String, ByVal cCodigoEntidad As String, ByVal tSiglaEntidad As String, ByVal cTipoEntidad As String, ByVal DetalleEntidad As String)
        Me.New()

        Me.strUsuario = Usuario
        Me.strRolUsuario = RolUsuario
        Me.cVersion = Version
        Me.strcEntidad = cEntidad
        Me.strcCodigoEntidad = cCodigoEntidad
        Me.strtSiglaEntidad = tSiglaEntidad
        Me.strcTipoEntidad = cTipoEntidad

        ' The entity code is converted to Integer here because the queries embed it as a bare
        ' number, matched against either mctrEntidad.cEntidad or cSAFI.
        Me.gblcEntidad = cEntidad
        Me.gblSiglaEntidad = tSiglaEntidad
        Me.gbltDetalleEntidad = DetalleEntidad

    End Sub

    Private Sub frmReporteMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Only the type combo shows at first; the report label and combo appear after a type is
        ' committed.
        Me.pbxReporte.Visible = False
        Me.lblSeleccioneReporte.Visible = False
        Me.ddlReporte.Visible = False

        cTipoInformacion = -1
        ' A placeholder row with value 0 is unioned with the distinct information types of report
        ' files linked to this entity and version whose EstadoRegistro is not 'B'. The two data
        ' branches differ only in matching the entity by cEntidad or by cSAFI; UNION merges types
        ' found by both, and SWITCH turns the codes SIF, CIC and Cuadre into display names.
        Dim strSQL As String = "SELECT DISTINCT 0 AS IdTipoInformacion, '<Seleccione Tipo de Información>' AS Nombre " & _
                               "FROM ArchivoReporte " & _
                               "UNION " & _
                               "SELECT DISTINCT AR.TipoInformacion AS IdTipoInformacion, " & _
                               "SWITCH(AR.TipoInformacion = 'SIF', 'Información Financiera', " & _
                               "AR.TipoInformacion = 'CIC', 'Información Crediticia', " & _
                               "AR.TipoInformacion = 'Cuadre', 'Información de Cuadre') AS Nombre " & _
                               "FROM mctrArchivoEntidad AS AE, ArchivoReporte AS AR, mctrEntidad AS EN " & _
                               "WHERE AE.cArchivo = AR.cArchivo AND AE.cVersion = AR.cVersion " & _
                               "AND AE.cVersion = " & cVersion & " " & _
                               "AND AE.cEntidad = EN.cEntidad " & _
                               "AND EN.cEntidad = " & gblcEntidad & " " & _
                               "AND AR.EstadoRegistro <> 'B' " & _
                               "UNION " & _
                               "SELECT DISTINCT AR.TipoInformacion AS IdTipoInformacion, " & _
                               "SWITCH(AR.TipoInformacion = 'SIF', 'Información Financiera', " & _
                               "AR.TipoInformacion = 'CIC', 'Información Crediticia', " & _
                               "AR.TipoInformacion = 'Cuadre', 'Información de Cuadre') AS Nombre " & _
                               "FROM mctrArchivoEntidad AS AE, ArchivoReporte AS AR, mctrEntidad AS EN " & _
                               "WHERE AE.cArchivo = AR.cArchivo AND AE.cVersion = AR.cVersion " & _
                               "AND AE.cVersion = " & cVersion & " " & _
                               "AND AE.cEntidad = EN.cEntidad " & _
                               "AND EN.cSAFI = " & gblcEntidad & " " & _
                               "AND AR.EstadoRegistro <> 'B' " & _
                               "ORDER BY 2"
        ' Binding the table fills the combo; ValueMember yields the type code, or 0 for the
        ' placeholder.
        Me.ddlTipoInformacion.DataSource = objGlobal.GetDataTable(strSQL)
        Me.ddlTipoInformacion.ValueMember = "IdTipoInformacion"
        Me.ddlTipoInformacion.DisplayMember = "Nombre"

    End Sub

    Private Sub ddlTipoInformacion_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlTipoInformacion.SelectionChangeCommitted

        ' Handled on SelectionChangeCommitted, so only a user's choice, not a programmatic change,
        ' runs the report query.
        If objValidaControl.ValidaControl(ddlTipoInformacion, epMenuReporte, "Debe seleccionar tipo de información.") Then

            lblSeleccioneReporte.Visible = True
            ddlReporte.Visible = True

            ' Arms the guard before rebinding: setting DataSource and SelectedValue below raises
            ' SelectedValueChanged on ddlReporte, and the "-1" value makes that handler skip those
            ' events.
            cReporte = -1
            ' Each report's value joins IdReporte and cArchivo with a pipe, so report 12 in file
            ' 34 gives "12|34" and the later handler can recover both; the display text is the
            ' periodicity, a dash and the name. Quotes in the selected type are doubled before it
            ' is placed inside the string literal.
            Dim strSQL As String = "SELECT DISTINCT 0 AS IdReporte, " & _
                                   "'<Seleccione Reporte>' AS Nombre " & _
                                   "FROM ArchivoReporte " & _
                                   "UNION " & _
                                   "SELECT AR.IdReporte & '|' & AR.cArchivo AS IdReporte, AR.Periodicidad & ' - ' & AR.Nombre AS Nombre " & _
                                   "FROM mctrArchivoEntidad AS AE, ArchivoReporte AS AR, mctrEntidad AS EN " & _
                                   "WHERE AE.cArchivo = AR.cArchivo AND AE.cVersion = AR.cVersion " & _
                                   "AND AE.cVersion = " & cVersion & " " & _
                                   "AND AE.cEntidad = EN.cEntidad " & _
                                   "AND EN.cEntidad = " & gblcEntidad & " " & _
                                   "AND AR.EstadoRegistro <> 'B' " & _
                                   "AND AR.TipoInformacion = '" & ddlTipoInformacion.SelectedValue.ToString.Trim.Replace("'", "''") & "' " & _
                                   "UNION " & _
                                   "SELECT AR.IdReporte & '|' & AR.cArchivo AS IdReporte, AR.Periodicidad & ' - ' & AR.Nombre AS Nombre " & _
                                   "FROM mctrArchivoEntidad AS AE, ArchivoReporte AS AR, mctrEntidad AS EN " & _
                                   "WHERE AE.cArchivo = AR.cArchivo AND AE.cVersion = AR.cVersion " & _
                                   "AND AE.cVersion = " & cVersion & " " & _
                                   "AND AE.cEntidad = EN.cEntidad " & _
                                   "AND EN.cSAFI = " & gblcEntidad & " " & _
                                   "AND AR.EstadoRegistro <> 'B' " & _
                                   "AND AR.TipoInformacion = '" & ddlTipoInformacion.SelectedValue.ToString.Trim.Replace("'", "''") & "' " & _
                                   "ORDER BY 2"

            Me.ddlReporte.DataSource = objGlobal.GetDataTable(strSQL)
            Me.ddlReporte.ValueMember = "IdReporte"
            Me.ddlReporte.DisplayMember = "Nombre"
            ' Selects the placeholder, then copies "0" into cReporte, so the next user pick passes
            ' the guard.
            ddlReporte.SelectedValue = "0"
            cReporte = ddlReporte.SelectedValue.ToString

        Else
            MessageBox.Show("Debe seleccionar tipo de información.", My.Settings.TituloSistema, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub ddlReporte_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlReporte.SelectedValueChanged

        ' Skips the events raised while ddlTipoInformacion_SelectionChangeCommitted rebinds this
        ' combo.
        If cReporte <> -1 Then

            If objValidaControl.ValidaControl(ddlReporte, epMenuReporte, "Debe seleccionar reporte.") Then

                cReporte = ddlReporte.SelectedValue.ToString
                Dim arrIdArchivo As String() = New String() {}
                ' Chr(124) is the pipe character, so "12|34" splits into report "12" and file 34.
                arrIdArchivo = cReporte.Split(Chr(124))
                cReporte = arrIdArchivo(0)
                cArchivo = CInt(arrIdArchivo(1))

                Dim strSQL As String = String.Empty
                ' Finds the data table of the chosen file and the field flagged with
                ' bFechaDelPeriodoDeEnvio = 1; only the first row returned is used below.
                strSQL = "SELECT DISTINCT AR.tTablaDeDatos, FA.tNombreCampo " & _
                                "FROM mctrArchivo AS AR, " & _
                                "mctrFormatoArchivo AS FA " & _
                                "WHERE AR.cVersion = FA.cVersion And AR.cArchivo = FA.cArchivo " & _
                                "And AR.cArchivo = " & cArchivo & _
                                " And bFechaDelPeriodoDeEnvio = 1"
                Dim TRuleID As DataTable
                TRuleID = New DataTable("Archivo")
                TRuleID = objGlobal.GetDataTable(strSQL)

                ' Without such a field no cut date can be derived, so the report is not opened.
                If IsNothing(TRuleID) OrElse TRuleID.Rows.Count = 0 Then
                    MessageBox.Show("No existen registros para el reporte.", My.Settings.TituloSistema, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                ' Table and column names come from the metadata row and are concatenated directly
                ' into the statement; MAX returns the newest period date stored in that table.
                strSQL = "SELECT MAX(" & TRuleID(0).Item("tNombreCampo").ToString & ") AS FechaCorte " & _
                         "FROM " & TRuleID(0).Item("tTablaDeDatos").ToString

                TRuleID = objGlobal.GetDataTable(strSQL)

                If Not IsNothing(TRuleID) Then
                    If TRuleID.Rows.Count > 0 Then

                        Dim strFechaCorte As String = TRuleID(0).Item("FechaCorte").ToString.Trim

                        ' An empty string means the table holds no dates: MAX over no rows gives
                        ' NULL, and a DBNull cell's ToString is an empty string.
                        If strFechaCorte <> String.Empty Then

                            ' Formatting to yyyy-MM-dd and parsing back drops the time part, so a
                            ' value carrying 14:20 becomes midnight of the same day and
                            ' dFechaCorte carries only the day.
                            Dim valDate As Date = CDate(strFechaCorte)
                            strFechaCorte = valDate.ToString("yyyy-MM-dd")
                            dFechaCorte = CDate(strFechaCorte)
                            '------------------------------------------------------------------------------------------------------------------------------
                            '21/11/2007 Obtiene el ultimo tipo de cambio segun la fecha de corte
                            strSQL = "SELECT Monto FROM TipoCambioDolar " & _
                                        "WHERE Tipo='C' " & _
                                        "AND Fecha = #" & dFechaCorte.ToString("yyyy-MM-dd") & "#"
                            ' The query matches Fecha to the cut date as a #-delimited date
                            ' literal; only the first row's Monto is kept, in gblTipoCambio,
                            ' before the report form is built.
                            Dim RuleID As New DataTable("TipoCambio")
                            RuleID = objGlobal.GetDataTable(strSQL)
                            gblTipoCambio = CDbl(RuleID(0).Item("Monto"))

                            '----------------------------------------------------------------------------------------------------------------------
                            Dim frmReporte As frmReporteGeneral = New frmReporteGeneral(Me.strUsuario, Me.strRolUsuario, Me.cVersion, Me.strcEntidad, Me.strcCodigoEntidad, Me.gblSiglaEntidad, Me.strcTipoEntidad, Me.dFechaCorte, CInt(cReporte), Me.gbltDetalleEntidad)
                            ' cReporte now holds only the report id part and is converted to
                            ' Integer for the form; Show opens it modeless, so the menu stays
                            ' usable and several report windows can be open at once.
                            frmReporte.StartPosition = FormStartPosition.CenterScreen
                            frmReporte.Show()

                        Else
                            ' Each empty outcome (no date, no rows, or no table) ends in the same
                            ' message, and no form is opened.
                            MessageBox.Show("No existen registros para el reporte.", My.Settings.TituloSistema, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If

                    Else
                        MessageBox.Show("No existen registros para el reporte.", My.Settings.TituloSistema, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                Else
                    MessageBox.Show("No existen registros para el reporte.", My.Settings.TituloSistema, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If

        End If

    End Sub

    Private Sub bgwReporte_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwReporte.DoWork

    End Sub

    ''' <summary>
    ''' Hides the report picture box once the background worker finishes, the same state it is given
    ''' on load.
    ''' </summary>
    Private Sub bgwReporte_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwReporte.RunWorkerCompleted
        pbxReporte.Visible = False
    End Sub

    Public Delegate Sub InvocaDelegado(ByVal frmReporteGeneral As System.Data.DataTable)

End Class
