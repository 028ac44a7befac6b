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

    ''' <summary>Chooses a kind of information and a report in the menu, answers what it asks, and waits for the report.</summary>
    Private Shared Function AbreReporte(ByVal tipo As String, ByVal valor As String, Optional ByVal alVentana As Action(Of Form) = Nothing) As frmReporteGeneral
        Dim menu As New frmReporteMenu("ciro.opera", "Operador", 1, "1001", "1001", "BCO", "BCO", "Banco de Prueba S.A.")
        Abre(menu)
        Elige(menu.ddlTipoInformacion, tipo)
        Dim reporte As frmReporteGeneral = Nothing
        Assert.Empty(Responde(Sub()
                                  menu.ddlReporte.SelectedValue = valor
                                  reporte = Application.OpenForms.OfType(Of frmReporteGeneral)().Single()
                                  While reporte.bgwReporteGeneral.IsBusy OrElse reporte.pbxReporteGeneral.Visible
                                      Application.DoEvents()
                                  End While
                                  Application.DoEvents()
                              End Sub, alVentana:=alVentana))
        Return reporte
    End Function

    <Fact>
    Public Sub ReporteDeConsultaMuestraSusFilas()
        ' The rate is the one of the cut-off date, not that of another day.
        Call New clsGlobal().AddDelUpdRegistro("UPDATE TipoCambioDolar SET Monto = 6.86 WHERE Fecha = #2026-12-11#")
        CapturaTests.Procesa("BCO|14/12/2026|1|CON|1500.50" & vbCrLf & "BCO|14/12/2026|2|CON|696" & vbCrLf & "BCO|14/12/2026|1|CON|100" & vbCrLf).Close()
        Dim reporte As frmReporteGeneral = AbreReporte("CIC", "1|1")
        Dim filas As DataTable = DirectCast(reporte.rpvReporteGeneral.grdDatos.DataSource, DataTable)
        Assert.Equal({"Bolivianos 2 1600.5 229.96", "Dólares 1 696 100"},
                     filas.Rows.Cast(Of DataRow)().Select(Function(r) String.Format(Globalization.CultureInfo.InvariantCulture, "{0} {1} {2} {3:0.##}", r.ItemArray)))
        Assert.Contains("lblTipoCambioReporte: 6.96", reporte.rpvReporteGeneral.lblParametros.Text.Replace(",", "."))
        reporte.Close()
    End Sub

    ''' <summary>
    ''' The two-week period from Monday 07/12/2026, with the balance of 14/12/2026 loaded: that day's
    ''' requirement comes from the deposits and the service's rates, the penalty from the period's
    ''' averages (the service's day 15/12 completes them), and the ME securities deficiency is covered
    ''' by the 60% cash surplus.
    ''' </summary>
    <Fact>
    Public Sub ReporteDeEncajeCalculaRequeridoYMultas()
        ' Deposits (211.01), cash (111.01), reserve in the central bank (112.05) and in securities (127.11), in MN and ME.
        Dim filas As String() = {"2|1|1|01|1|0|00|10000", "1|1|1|01|1|0|00|300", "1|1|2|05|1|9|00|800", "1|2|7|11|1|9|00|450",
                                 "2|1|1|01|2|0|00|5000", "1|1|1|01|2|0|00|100", "1|1|2|05|2|9|00|350", "1|2|7|11|2|9|00|600"}
        Dim f As frmPrincipal = CapturaTests.Procesa(String.Concat(filas.Select(Function(c) "BCO|14/12/2026|" & c & vbCrLf)), "BBCO20261214.BAL", "1;3")
        Assert.Equal(0, f.gvListaError.Rows.Count)
        Assert.Equal(1, f.dgvCorrectos.Rows.Count)
        f.Close()
        Abre(New frmLogin())
        Dim reporte As frmReporteGeneral = AbreReporte("SIF", "2|2", Sub(v)
                                                                       Dim fecha As frmReporteFecha = DirectCast(v, frmReporteFecha)
                                                                       fecha.mcFechaReporte.SetDate(#12/7/2026#)
                                                                       fecha.btnVerificaConsulta.PerformClick()
                                                                   End Sub)
        Dim multas As DataTable = DirectCast(reporte.rpvReporteGeneral.grdDatos.DataSource, DataTable)
        Assert.Equal({"1 ENCAJE EFECTIVO 200 100 -100 2", "1 ENCAJE TITULO 50 75 25 0", "2 ENCAJE EFECTIVO (40%) 30 30 0 0",
                      "2 ENCAJE EFECTIVO (60%) 50 100 30 0", "2 ENCAJE TITULO 100 80 0 0"},
                     multas.Rows.Cast(Of DataRow)().Select(Function(r) String.Format(Globalization.CultureInfo.InvariantCulture, "{0} {2} {3:0.##} {4:0.##} {6:0.##} {7:0.##}", r.ItemArray)))
        Assert.Equal("DOS 00/100", multas.Rows(0)("LiteralMulta"))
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
