Imports System.Windows.Forms
Imports SCIP

''' <summary>
''' Sign-in and the administration of the user file.
''' </summary>
Public Class UsuarioTests
    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test starts with the
    ''' database file deleted. The user file is reset by each test on its own.
    ''' </summary>
    Public Sub New()
        BaseDeDatosNueva()
    End Sub

    ''' <summary>
    ''' Adds one user through the form the way an operator would: Añadir starts a new record, the
    ''' fields are filled, and Guardar stores it. It has no Responde of its own, so it must run
    ''' inside a Responde step. That step's timer answers any message box Guardar raises, with "OK"
    ''' once the queued answers run out. The cargo is given as a Short, the same form the edit test
    ''' uses.
    ''' </summary>
    Private Shared Sub AgregaUsuario(ByVal f As frmUsuario, ByVal nombre As String, ByVal idCargo As Integer, ByVal login As String)
        f.btnAniadir.PerformClick()
        f.txtNombres.Text = nombre
        f.txtApellidos.Text = "Prueba"
        f.cmbCargo.SelectedValue = CShort(idCargo)
        f.txtUsuario.Text = login
        f.btnGuardar.PerformClick()
    End Sub

    <Fact>
    Public Sub PrimerArranqueCreaElArchivoDeUsuariosYEligeLaEntidad()
        ' With both user files deleted, login.Show() goes through first-run set-up. Each window it
        ' opens is recorded by type name in the order it appears.
        BorraArchivoUsuarios()
        Dim vistas As New List(Of String)
        Dim login As New frmLogin()
        ' login is passed as propia, so the handler never gets this window itself; the frmLogin it
        ' records is another instance, which Case Else hides. The single queued "No" answers the
        ' first message box, which the check on textos(0) requires to be the exit question. Later
        ' message boxes get "OK".
        Dim textos = Responde(Sub() login.Show(), {"No"},
            Sub(f)
                vistas.Add(f.GetType().Name)
                Select Case f.GetType().Name
                    Case "frmUsuario"
                        Dim u As frmUsuario = f
                        ' The first Close raises the exit question. The queued "No" keeps the
                        ' window open, so the three users can be added before the second Close.
                        u.Close()
                        AgregaUsuario(u, "Ana", 2, "ana.firma")
                        AgregaUsuario(u, "Beto", 2, "beto.firma")
                        AgregaUsuario(u, "Ciro", 3, "ciro.opera")
                        u.Close()
                    Case "frmEntidad"
                        ' 1001 is the entity the file must end up with, read back below as the
                        ' sigla BCO. Elige also fires SelectionChangeCommitted, which setting
                        ' SelectedValue alone would not.
                        Elige(DirectCast(f, frmEntidad).cboEntidad, 1001)
                    Case Else
                        f.Hide()
                End Select
            End Sub, login)
        Assert.Equal({"frmUsuario", "frmEntidad", "frmLogin"}, vistas)
        Assert.StartsWith("¿ Está seguro que desea salir", textos(0))
        Dim ds As DataSet = New clsUsuario().LeeDataSet()
        ' administrador comes first without being added here, so the program creates it with the
        ' file. The three logins follow in the order they were saved.
        Assert.Equal({"administrador", "ana.firma", "beto.firma", "ciro.opera"}, ds.Tables("Usuario").AsEnumerable().Select(Function(r) r("NombreUsuario").ToString()))
        Assert.Equal("BCO", ds.Tables("Entidad").Rows(0)("tSiglaEntidad"))
        ' Only the encrypted file stays on disk.
        Assert.False(IO.File.Exists(modCliente.gblUnidadSistema & "Administracion.xml"))
    End Sub

    ''' <summary>
    ''' Signs in with the given login and password and returns the message-box texts. Every window
    ''' that opens is appended to vistas. A menu is left through CierraMenu so the sign-in window
    ''' stays usable for the next attempt; any other window is closed.
    ''' </summary>
    Private Shared Function Ingresa(ByVal login As frmLogin, ByVal usuario As String, ByVal clave As String, ByVal vistas As List(Of Form)) As List(Of String)
        login.txtUsuario.Text = usuario
        login.txtContrasenia.Text = clave
        Return Responde(Sub() login.btAceptar.PerformClick(), alVentana:=Sub(f)
                                                                           vistas.Add(f)
                                                                           If TypeOf f Is frmMenu Then CierraMenu(f) Else f.Close()
                                                                       End Sub)
    End Function

    <Fact>
    Public Sub IngresoLocalValidaLongitudClaveYPrimerAcceso()
        UsuariosConEntidad()
        ' Every user starts on first access. Changing ciro's password takes ciro off it, so ciro
        ' reaches the menu while ana, still on the default password, does not.
        Assert.True(CambiaContrasenia("ciro.opera", "Opera#2026", "Color", "rojo"))
        Dim login As New frmLogin()
        Abre(login)
        Dim vistas As New List(Of Form)
        ' Both lengths fail in one message box: "abc" has 3 characters against the login minimum
        ' of 4, and "corta" has 5 against the password minimum of 8.
        Dim textos = Ingresa(login, "abc", "corta", vistas)
        Assert.Contains("login debe estar entre 4 y 50", textos(0))
        Assert.Contains("contraseña debe estar entre 8 y 50", textos(0))
        ' A password of valid length that is wrong gives only the generic message and opens no
        ' window.
        Assert.Equal({"Usuario o contraseña no válida, intente ingresar de nuevo."}, Ingresa(login, "ciro.opera", "Errada#2026", vistas))
        Assert.Empty(vistas)
        ' ana is still on first access with the default password, so the only window opened is the
        ' password change, not the menu.
        Ingresa(login, "ana.firma", gblContrasenia, vistas)
        Assert.IsType(Of frmCambiaContrasenia)(vistas.Single())
        ' ciro, with the changed password, gets no message and reaches the menu. The Operador role
        ' sees the capture module but not user administration.
        Assert.Empty(Ingresa(login, "ciro.opera", "Opera#2026", vistas))
        Dim menu As frmMenu = Assert.IsType(Of frmMenu)(vistas.Last())
        Assert.Equal("Operador", menu.tsslRolUsuario.Text)
        Assert.True(menu.tsmModuloGenericoCaptura.Available)
        Assert.False(menu.tsmiUsuario.Available)
    End Sub

    <Fact>
    Public Sub CambiaSuContraseniaYVuelveAlIngreso()
        UsuariosConEntidad()
        ' ana leaves the default password first, so signing in goes straight to the menu.
        CambiaContrasenia("ana.firma", "Firma#2027", "Color", "rojo")
        Dim login As New frmLogin()
        Abre(login)
        login.txtUsuario.Text = "ana.firma"
        login.txtContrasenia.Text = "Firma#2027"
        Dim menu As frmMenu = Nothing
        ' One handler serves both windows. The menu opens the password change from its own item,
        ' and that dialog then reaches this handler in turn. There a new question and answer are
        ' set, and the password goes from Firma#2027 back to Firma#2026.
        Dim textos = Responde(Sub() login.btAceptar.PerformClick(), alVentana:=Sub(f)
                                                                                  If TypeOf f Is frmMenu Then
                                                                                      menu = f
                                                                                      menu.tsmiCambiarContrasenia.PerformClick()
                                                                                      Return
                                                                                  End If
                                                                                  Dim c As frmCambiaContrasenia = f
                                                                                  c.txtPregunta.Text = "¿Cuál es su color preferido?"
                                                                                  c.txtRespuesta.Text = "Azul cielo"
                                                                                  c.txtContraseniaAnterior.Text = "Firma#2027"
                                                                                  c.txtContraseniaNueva.Text = "Firma#2026"
                                                                                  c.txtConfirmarContraseniaNueva.Text = "Firma#2026"
                                                                                  c.btnAceptar.PerformClick()
                                                                                  ' Closes the dialog only if Aceptar left it open, so
                                                                                  ' the step does not stay in its modal loop.
                                                                                  If c.Visible Then c.Close()
                                                                              End Sub)
        ' The only message is the success notice. After it the menu is disposed, and the sign-in
        ' window is shown again, enabled, with its password box emptied.
        Assert.StartsWith("La contraseña del usuario: ana.firma fue cambiada satisfactoriamente.", textos.Single())
        Assert.True(menu.IsDisposed)
        Assert.True(login.Visible)
        Assert.True(login.Enabled)
        Assert.Equal("", login.txtContrasenia.Text)
        Dim u As New clsUsuario()
        ' The file holds the new password, and ana is no longer on first access.
        Assert.True(u.VerificaUsuario(u.LeeDataSet(), "ana.firma", "Firma#2026"))
        Assert.False(u.EsPrimerAcceso(u.LeeDataSet(), "ana.firma"))
    End Sub

    <Fact>
    Public Sub RestableceLaContraseniaConLaPreguntaDeSeguridad()
        UsuariosConEntidad()
        ' beto's stored answer is "toby", in lower case.
        CambiaContrasenia("beto.firma", "Firma#2027", "Mascota", "toby")
        Dim u As New clsUsuario()
        Dim login As New frmLogin()
        Abre(login)
        ' With the reset box checked only the login is filled, and Aceptar opens the recovery
        ' window for it.
        login.cbResetearContrasenia.Checked = True
        login.txtUsuario.Text = "beto.firma"
        Dim pregunta As String = Nothing
        ' The two "OK" answers go to the two message boxes the recovery raises. "gato" is refused;
        ' "Toby" is then accepted, so the stored "toby" is matched regardless of case, and the
        ' password goes back to the default.
        Dim textos = Responde(Sub() login.btAceptar.PerformClick(), {"OK", "OK"}, Sub(f)
                                                                                     Dim r As frmRecordarContrasenia = f
                                                                                     pregunta = r.lblPregunta.Text
                                                                                     r.txtRespuesta.Text = "gato"
                                                                                     r.btnRecuperar.PerformClick()
                                                                                     r.txtRespuesta.Text = "Toby"
                                                                                     r.btnRecuperar.PerformClick()
                                                                                 End Sub)
        Assert.Equal("Mascota", pregunta)
        Assert.StartsWith("No puede cambiar la contraseña.", textos(0))
        Assert.StartsWith("Contraseña restablecida.", textos(1))
        Assert.True(login.Enabled)
        Assert.True(u.VerificaUsuario(u.LeeDataSet(), "beto.firma", gblContrasenia))
    End Sub

    <Fact>
    Public Sub AdministradorEditaBorraYRestableceUsuarios()
        UsuariosConEntidad()
        CambiaContrasenia("beto.firma", "Firma#2027", "Mascota", "toby")
        Dim u As New clsUsuario()
        Dim f As New frmUsuario()
        Abre(f)
        ' Grid rows follow the file order administrador, ana, beto, ciro, so row 3 is ciro. Only
        ' the first name changes before saving.
        f.dgvUsuarios.CurrentCell = f.dgvUsuarios.Rows(3).Cells(1)
        f.txtNombres.Text = "Ciro Andrés"
        Assert.Equal({"El usuario (login): ciro.opera" & vbNewLine & vbNewLine & "Se ha modificado satisfactoriamente."}, Responde(Sub() f.btnGuardar.PerformClick()))
        ' The new user zoe lands in row 4 after saving. It is then deleted, with the confirmation
        ' answered "Yes".
        Responde(Sub() f.btnAniadir.PerformClick())
        f.txtNombres.Text = "Zoe" : f.txtApellidos.Text = "Opera" : f.cmbCargo.SelectedValue = 3S : f.txtUsuario.Text = "zoe.opera"
        Responde(Sub() f.btnGuardar.PerformClick())
        f.dgvUsuarios.CurrentCell = f.dgvUsuarios.Rows(4).Cells(1)
        Responde(Sub() f.btnEliminar.PerformClick(), {"Yes"})
        ' After the deletion the form's selection falls back on ciro.
        Assert.Equal("ciro.opera", f.txtUsuario.Text)
        Dim ds As DataSet = u.LeeDataSet()
        Assert.Equal("Ciro Andrés", ds.Tables("Usuario").Select("NombreUsuario = 'ciro.opera'")(0)("NombresPersona"))
        Assert.Empty(ds.Tables("Usuario").Select("NombreUsuario = 'zoe.opera'"))
        ' Closing goes through Responde so that any question it asks is answered.
        Responde(Sub() f.Close())
        Dim r As New frmReseteaContrasenia("administrador", "Administrador")
        Abre(r)
        ' The reset window lists the same users, so row 2 is beto. Resetting restores the default
        ' password and puts beto back on first access, although beto had changed it.
        r.dgvUsuario.CurrentCell = r.dgvUsuario.Rows(2).Cells(1)
        Assert.Equal("beto.firma", r.lblReseteaUsuario.Text)
        Responde(Sub() r.tsbResetear.PerformClick())
        Assert.True(u.VerificaUsuario(u.LeeDataSet(), "beto.firma", gblContrasenia))
        Assert.True(u.EsPrimerAcceso(u.LeeDataSet(), "beto.firma"))
    End Sub

    <Fact>
    Public Sub SalirCierraElMenuYElIngreso()
        UsuariosConEntidad()
        Dim login As New frmLogin()
        Abre(login)
        ' The menu is built directly for administrador with entity 1001 and gets the sign-in
        ' window as the one it returns to. CierraMenu is not used here, so Salir disposing both
        ' windows is what gets checked.
        Dim menu As New frmMenu("administrador", gblContrasenia, "Administrador", 1001, "BCO", "Banco de Prueba S.A.", login)
        Abre(menu)
        Responde(Sub() menu.tsmSalir.PerformClick())
        Assert.True(menu.IsDisposed)
        Assert.True(login.IsDisposed)
    End Sub
End Class
