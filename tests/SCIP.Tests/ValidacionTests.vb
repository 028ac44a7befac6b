Imports System.Windows.Forms
Imports SCIP

''' <summary>
''' Validation of the processed files against the stored rules (frmValidacion) and its report.
''' </summary>
Public Class ValidacionTests
    Public Sub New()
        BaseDeDatosNueva()
        ' Every sample line starts with BCO, the entity chosen here.
        UsuariosConEntidad()
    End Sub

    ''' <summary>Processes the day's file, validates it and exports the result; what each window showed.</summary>
    Private Shared Function Valida(ByVal contenido As String, ByRef generaArchivo As Boolean, ByRef filasDelReporte As Integer) As DataTable
        Dim f As frmPrincipal = CapturaTests.Procesa(contenido)
        Dim resultado As DataTable = Nothing
        Dim genera As Boolean
        ' Visual Basic lambdas cannot use ByRef parameters, so the handler writes to these locals
        ' and they are copied out at the end. filas stays -1 if no report window opens.
        Dim filas As Integer = -1
        ' The single "Yes" answers the first message box the validation raises.
        Responde(Sub() f.btnValidar.PerformClick(), {"Yes"},
                 Sub(v)
                     If TypeOf v Is ReporteValidacion Then
                         filas = DirectCast(v, ReporteValidacion).rpvReporteGeneral.grdDatos.Rows.Count
                         v.Close()
                         Return
                     End If
                     Dim val As frmValidacion = DirectCast(v, frmValidacion)
                     ' Messages are pumped until the background worker has finished and the
                     ' progress image is hidden. One more pass lets pending updates reach the grid
                     ' before it is read.
                     While val.bgwValidacion.IsBusy OrElse val.pbxValidacion.Visible
                         Application.DoEvents()
                     End While
                     Application.DoEvents()
                     resultado = DirectCast(val.dgvValidacion.DataSource, DataTable)
                     ' A visible compress button is taken as the sign that the file may be
                     ' generated.
                     genera = val.btnComprimir.Visible
                     ' Export opens the report, which reaches this same handler and gives the row
                     ' count.
                     val.btnExportar.PerformClick()
                     val.Close()
                 End Sub)
        generaArchivo = genera
        filasDelReporte = filas
        Return resultado
    End Function

    <Fact>
    Public Sub UnaAlertaDejaGenerarElArchivo()
        Dim genera As Boolean, filas As Integer
        ' The first line adds no row. The second, amount 20 with an empty credit type, gives one
        ' Tipo 3 alert, followed by the Tipo 4 summary, and an alert alone still lets the file be
        ' generated. The pattern accepts 20 or 20.0.
        Dim resultado As DataTable = Valida("BCO|14/12/2026|1|CON|1500.50" & vbCrLf & "BCO|14/12/2026|2||20" & vbCrLf, genera, filas)
        Dim vistas As List(Of String) = resultado.DefaultView.Cast(Of DataRowView)().Select(Function(r) r("Tipo").ToString() & " " & r("DescripcionError").ToString()).ToList()
        Assert.Equal(2, vistas.Count)
        Assert.Matches("^3 Monto 20(\.0)? sin tipo de crédito$", vistas(0))
        Assert.Equal("4 La validación está correcta.", vistas(1))
        Assert.True(genera)
        Assert.Equal(2, filas)
    End Sub

    <Fact>
    Public Sub UnErrorImpideGenerarElArchivo()
        Dim genera As Boolean, filas As Integer
        ' A zero amount gives a Tipo 1 error, and that one error is enough to hide the compress
        ' button.
        Dim resultado As DataTable = Valida("BCO|14/12/2026|1|CON|0.00" & vbCrLf, genera, filas)
        Assert.Contains(resultado.Rows.Cast(Of DataRow)(), Function(r) CInt(r("Tipo")) = 1 AndAlso r("DescripcionError").ToString().StartsWith("Monto 0"))
        Assert.False(genera)
    End Sub
End Class
