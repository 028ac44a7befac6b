Imports System.Reflection
Imports System.Windows.Forms
Imports SCIP

''' <summary>
''' Capture: cut-off date and group, the files of a folder, their format check and load.
''' </summary>
Public Class CapturaTests
    Public Sub New()
        BaseDeDatosNueva()
        UsuariosConEntidad()
    End Sub

    Private Shared Function Principal() As frmPrincipal
        Dim f As New frmPrincipal("ciro.opera", "Operador", "1001", "1001", "BCO", "BCO", "Banco de Prueba S.A.")
        Abre(f)
        Return f
    End Function

    ''' <summary>The user picks a day in the calendar and then a group in the list.</summary>
    Private Shared Function EligeFechaYGrupo(ByVal f As frmPrincipal, ByVal fecha As Date, ByVal grupo As String) As List(Of String)
        Return Responde(Sub()
                            f.mcCalendario.SetDate(fecha)
                            GetType(MonthCalendar).GetMethod("OnDateSelected", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.mcCalendario, {New DateRangeEventArgs(fecha, fecha)})
                            f.cboPeriodo.SelectedValue = grupo
                            GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.cboPeriodo, {EventArgs.Empty})
                        End Sub)
    End Function

    <Fact>
    Public Sub FechaYGrupoListanLosArchivosEsperados()
        Dim f As frmPrincipal = Principal()
        Dim textos = EligeFechaYGrupo(f, #12/14/2026#, "1;1")
        Assert.Empty(textos)
        Assert.StartsWith("- Diaria:", f.rtxtArchivos.Text)
        Assert.Contains("C -> BCO - Banco de Prueba S.A.", f.rtxtArchivos.Text)
    End Sub
    ''' <summary>Picks a file in the open-file window, as the user types its path there.</summary>
    Private Shared Sub EligeArchivo(ByVal ventana As Form, ByVal ruta As String)
        Dim controles As New List(Of Control)
        Dim pendientes As New Stack(Of Control)({ventana})
        While pendientes.Count > 0
            Dim c As Control = pendientes.Pop()
            controles.Add(c)
            For Each h As Control In c.Controls
                pendientes.Push(h)
            Next
        End While
        controles.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = ruta
        controles.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
    End Sub

    <Fact>
    Public Sub ExaminarMarcaLosArchivosEncontrados()
        Dim carpeta As String = IO.Path.Combine(IO.Path.GetTempPath(), "scip-examinar")
        IO.Directory.CreateDirectory(carpeta)
        Dim archivo As String = IO.Path.Combine(carpeta, "CBCO20261214.CAR")
        IO.File.WriteAllText(archivo, "BCO|14/12/2026|1|CON|1500.50" & vbCrLf)
        Dim f As frmPrincipal = Principal()
        EligeFechaYGrupo(f, #12/14/2026#, "1;1")
        Dim textos = Responde(Sub() f.btnAdicionarArchivo.PerformClick(), alVentana:=Sub(v) EligeArchivo(v, archivo))
        Assert.Empty(textos)
        Assert.Equal({archivo}, f.lstRutaArchivo.Items.Cast(Of String)())
        Assert.Equal(1, f.dgvArchivo.Rows.Count)
    End Sub
End Class
