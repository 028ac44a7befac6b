Imports System.Reflection
Imports System.Windows.Forms
Imports SCIP

''' <summary>
''' Periodic reports from the stored queries of ArchivoReporte (frmReporteMenu, frmReporteGeneral).
''' </summary>
Public Class ReporteTests
    Public Sub New()
        BaseDeDatosNueva()
        UsuariosConEntidad()
    End Sub

    <Fact>
    Public Sub ReporteDeConsultaMuestraSusFilas()
        CapturaTests.Procesa("BCO|14/12/2026|1|CON|1500.50" & vbCrLf & "BCO|14/12/2026|2|CON|696" & vbCrLf & "BCO|14/12/2026|1|CON|100" & vbCrLf).Close()
        Dim menu As New frmReporteMenu("ciro.opera", "Operador", 1, "1001", "1001", "BCO", "BCO", "Banco de Prueba S.A.")
        Abre(menu)
        menu.ddlTipoInformacion.SelectedValue = "CIC"
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(menu.ddlTipoInformacion, {EventArgs.Empty})
        Dim reporte As frmReporteGeneral = Nothing
        Assert.Empty(Responde(Sub()
                                  menu.ddlReporte.SelectedValue = "1|1"
                                  reporte = Application.OpenForms.OfType(Of frmReporteGeneral)().Single()
                                  While reporte.bgwReporteGeneral.IsBusy OrElse reporte.pbxReporteGeneral.Visible
                                      Application.DoEvents()
                                  End While
                                  Application.DoEvents()
                              End Sub, propia:=Nothing))
        Dim filas As DataTable = DirectCast(reporte.rpvReporteGeneral.grdDatos.DataSource, DataTable)
        Assert.Equal({"Bolivianos 2 1600.5 229.96", "Dólares 1 696 100"},
                     filas.Rows.Cast(Of DataRow)().Select(Function(r) String.Format(Globalization.CultureInfo.InvariantCulture, "{0} {1} {2} {3:0.##}", r.ItemArray)))
        Assert.Contains("lblTipoCambioReporte: 6.96", reporte.rpvReporteGeneral.lblParametros.Text.Replace(",", "."))
        reporte.Close()
    End Sub

    <Fact>
    Public Sub ReporteQuincenalSoloAceptaUnLunes()
        Dim fecha As New frmReporteFecha(False)
        Abre(fecha)
        fecha.mcFechaReporte.SetDate(#12/15/2026#)
        Assert.Equal({"Debe seleccionar dia LUNES"}, Responde(Sub() fecha.btnVerificaConsulta.PerformClick()))
        Assert.True(fecha.Visible)
        fecha.mcFechaReporte.SetDate(#12/14/2026#)
        Assert.Empty(Responde(Sub() fecha.btnVerificaConsulta.PerformClick()))
        Assert.True(fecha.IsDisposed)
        Assert.Equal(#12/14/2026#, CDate(gblFechaReporte))
    End Sub
End Class
