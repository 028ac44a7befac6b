Imports System.Reflection
Imports System.Windows.Forms
Imports SCIP

''' <summary>
''' Drives the program's windows as a user would, for the jobs' tests.
''' </summary>
Friend Module Ventanas
    ' Whether a window's Load has ended and it has been shown (Mono keeps it in this field).
    Private ReadOnly Mostrada As FieldInfo = GetType(Form).GetField("shown_raised", BindingFlags.NonPublic Or BindingFlags.Instance)

    ''' <summary>
    ''' Runs a step that opens modal windows and answers them: each message box gets the next
    ''' answer (the text of one of its buttons; "OK" once none is left) and its text is kept;
    ''' any other window that opens is handed to alVentana, or closed.
    ''' </summary>
    Public Function Responde(ByVal paso As Action, Optional ByVal respuestas As String() = Nothing, Optional ByVal alVentana As Action(Of Form) = Nothing, Optional ByVal propia As Form = Nothing) As List(Of String)
        Dim textos As New List(Of String)
        Dim cola As New Queue(Of String)(If(respuestas, New String() {}))
        Dim vistas As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        If propia IsNot Nothing Then vistas.Add(propia)
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If vistas.Contains(f) OrElse Not f.Visible OrElse Not CBool(Mostrada.GetValue(f)) Then Continue For
                                       vistas.Add(f)
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           textos.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                           Dim texto As String = If(cola.Count > 0, cola.Dequeue(), "OK")
                                           Dim boton As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = texto)
                                           If boton Is Nothing Then f.Close() Else boton.PerformClick()
                                       Else
                                           ' Later, from the window's own message loop, so that
                                           ' what it opens is answered in turn.
                                           f.BeginInvoke(If(alVentana, Sub(v As Form) v.Close()), f)
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        Try
            paso()
        Finally
            reloj.Stop()
        End Try
        Return textos
    End Function

    ''' <summary>Shows a window and lets its Load run, answering what it asks.</summary>
    Public Function Abre(ByVal f As Form, ParamArray respuestas As String()) As List(Of String)
        Return Responde(Sub()
                            f.Show()
                            Application.DoEvents()
                        End Sub, respuestas, propia:=f)
    End Function

    ''' <summary>Picks a value in a list as the user does, so that its SelectionChangeCommitted runs.</summary>
    Public Sub Elige(ByVal lista As ComboBox, ByVal valor As Object)
        lista.SelectedValue = valor
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lista, {EventArgs.Empty})
    End Sub

    ''' <summary>Starts from the shipped database, rebuilt from its SQL text.</summary>
    Public Sub BaseDeDatosNueva()
        IO.File.Delete(IO.Path.Combine(modCliente.strRutaProyectoGlobal, "basedatos", "SCIP.mdb"))
    End Sub

    ''' <summary>
    ''' Ends the menu's dialog without ending the program: the menu disposes the window it returns
    ''' to when it closes, and a sign-in left disposed ends the process, so it gets another one.
    ''' </summary>
    Public Sub CierraMenu(ByVal menu As Form)
        GetType(frmMenu).GetField("frmForms", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(menu, New Form())
        menu.Hide()
    End Sub

    Public Function Consulta(ByVal sql As String) As DataTable
        Return New clsGlobal().GetDataTable(sql)
    End Function
End Module

''' <summary>The user file of the program, in the state a job starts from.</summary>
Friend Module Usuarios
    Public Sub BorraArchivoUsuarios()
        For Each extension In {".xml", ".quavibex"}
            IO.File.Delete(modCliente.gblUnidadSistema & "Administracion" & extension)
        Next
    End Sub

    ''' <summary>administrador, two signers (ana, beto), an operator (ciro) and the entity BCO chosen; all on first access.</summary>
    Public Function UsuariosConEntidad() As DataSet
        BorraArchivoUsuarios()
        Dim u As New clsUsuario()
        u.CreaDataSet()
        Dim ds As DataSet = u.LeeDataSet()
        u.AdicionaUsuario(ds, "Ana", "Firma", 2, "ana.firma", gblContrasenia, "", "", True, True, False)
        u.AdicionaUsuario(ds, "Beto", "Firma", 2, "beto.firma", gblContrasenia, "", "", True, True, False)
        u.AdicionaUsuario(ds, "Ciro", "Opera", 3, "ciro.opera", gblContrasenia, "", "", True, True, False)
        u.VerificaEntidadActiva(ds)
        u.AdicionaEntidad(ds, 1001, "1001", "BCO", "Banco de Prueba S.A.", "BCO")
        Return u.ReescribeLeeDataSet(ds)
    End Function

    ''' <summary>A user's first change of the default password, with their security question, written to the user file.</summary>
    Public Function CambiaContrasenia(ByVal usuario As String, ByVal nueva As String, ByVal pregunta As String, ByVal respuesta As String) As Boolean
        Dim u As New clsUsuario()
        Dim ds As DataSet = u.LeeDataSet()
        CambiaContrasenia = u.ModificaContrasenia(ds, usuario, gblContrasenia, nueva, nueva, pregunta, respuesta)
        u.ReescribeLeeDataSet(ds)
    End Function
End Module
