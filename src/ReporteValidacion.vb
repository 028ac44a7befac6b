' Displays validation data in a report viewer. The parameterized constructor stores the caller's
' user, entity, cut-off date, group and a prepared DataTable in fields. Later the Load handler
' passes that table to CargaDetalleReporte, which binds it and sets the entity and period labels
' before rendering. Only the parameterized constructor supplies data; the parameterless one leaves
' dtReporte as Nothing and the entity detail empty.
Imports System.Windows

Public Class ReporteValidacion

#Region "Declaraciones"

    Dim strUsuario As String = String.Empty
    Dim strRolUsuario As String = String.Empty
    Dim cVersion As Integer = 0
    Dim strcEntidad As String = String.Empty
    Dim strcCodigoEntidad As String = String.Empty
    Dim strtSiglaEntidad As String = String.Empty
    Dim strcTipoEntidad As String = String.Empty
    Dim dFechaCorte As Date
    Dim intcGrupo As String = String.Empty
    Dim dtReporte As DataTable

    ''' <summary>
    ''' Initialised with Nothing, which gives 0 for an Integer. The constructor fills it from the
    ''' cEntidad string by implicit conversion, so a non-numeric entity code throws there.
    ''' </summary>
    Dim gblcEntidad As Integer = Nothing
    Dim gblSiglaEntidad As String = String.Empty
    Dim gbltDetalleEntidad As String = String.Empty

#End Region

#Region "Constructor"

    Sub New()

        ' Llamada necesaria para el diseñador.
        Me.InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Public Sub New(ByVal Usuario As String, ByVal RolUsuario As String, ByVal Version As Integer, ByVal cEntidad As String, ByVal cCodigoEntidad As String, ByVal tSiglaEntidad As String, ByVal cTipoEntidad As String, ByVal FechaCorte As Date, ByVal cGrupo As String, ByVal dtReporteTemp As DataTable, ByVal DetallleEntidad As String)

        ' Runs InitializeComponent first so the viewer and binding source exist before the fields
        ' are filled.
        Me.New()

        strUsuario = Usuario
        strRolUsuario = RolUsuario
        cVersion = Version
        strcEntidad = cEntidad
        strcCodigoEntidad = cCodigoEntidad
        strtSiglaEntidad = tSiglaEntidad
        strcTipoEntidad = cTipoEntidad
        dFechaCorte = FechaCorte
        intcGrupo = cGrupo
        dtReporte = dtReporteTemp

        gblcEntidad = cEntidad
        gblSiglaEntidad = tSiglaEntidad
        gbltDetalleEntidad = DetallleEntidad

    End Sub

#End Region

#Region "Métodos"

    Private Sub ReporteValidacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CargaDetalleReporte(dtReporte)

    End Sub

    Private Sub CargaDetalleReporte(ByVal dtDatosReporte As DataTable)

        ReporteValidacionBindingSource.DataSource = dtDatosReporte

        '----------- Parámetros del reporte
        Dim parameters(1) As Microsoft.Reporting.WinForms.ReportParameter
        ' These names must match the parameters declared in the report definition, and False keeps
        ' them out of the viewer's parameter prompt area.
        parameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("lblEntidadReporte", gbltDetalleEntidad.ToUpper, False)
        ' CStr formats the date with the current culture, so the period label follows the
        ' machine's regional settings.
        parameters(1) = New Microsoft.Reporting.WinForms.ReportParameter("lblPeriodoReporte", CStr(dFechaCorte), False)
        rpvReporteGeneral.LocalReport.SetParameters(parameters)

        rpvReporteGeneral.RefreshReport()

    End Sub

#End Region

End Class
