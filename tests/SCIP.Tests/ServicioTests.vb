Imports SCIP

''' <summary>
''' The jobs that go through the regulator's service (its stand-in must be listening).
''' </summary>
Public Class ServicioTests
    Public Sub New()
        BaseDeDatosNueva()
    End Sub

    <Fact>
    Public Sub ActualizaEntidadesDesdeElServicio()
        Dim f As New frmEntidad With {.Tag = "Actualizar"}
        Assert.Empty(Abre(f))
        Assert.Equal(1, f.grvEntidad.Rows.Count)
        Assert.Equal({"Se actualizó satisfactoriamente."}, Responde(Sub() f.btnActualizar.PerformClick()))
        Assert.Equal("Banco Nuevo S.A.", Consulta("SELECT tDetalleEntidad FROM mctrEntidad WHERE cEntidad = 1002").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ActualizaFechasHabilesAgregandoYBorrando()
        Dim f As New frmFecha()
        Abre(f)
        Assert.Equal(2, f.grvFecha.Rows.Count)
        Responde(Sub() f.btnActualizar.PerformClick())
        Assert.Equal(2, Consulta("SELECT fhabil FROM mcvrFechaHabil WHERE fhabil > #2026-12-14#").Rows.Count)
        f = New frmFecha()
        Abre(f)
        Responde(Sub() f.btnActualizar.PerformClick())
        Assert.Equal(0, Consulta("SELECT fhabil FROM mcvrFechaHabil WHERE fhabil = #2026-12-08#").Rows.Count)
        Assert.Equal(11, Consulta("SELECT fhabil FROM mcvrFechaHabil").Rows.Count)
    End Sub

    <Fact>
    Public Sub IngresaUnUsuarioDeLaEntidadUnoPorElServicio()
        Dim ds As DataSet = UsuariosConEntidad()
        Dim u As New clsUsuario()
        u.EliminaEntidad(ds)
        u.AdicionaEntidad(ds, 1, "001", "ASF", "Autoridad de Supervisión", "REG")
        u.ReescribeLeeDataSet(ds)
        Dim login As New frmLogin()
        Abre(login)
        login.txtUsuario.Text = "supervisor"
        login.txtContrasenia.Text = "Clave#Errada1"
        Assert.StartsWith("El usuario o contraseña del usuario no es válido.", Responde(Sub() login.btAceptar.PerformClick())(0))
        Dim menu As frmMenu = Nothing
        login.txtContrasenia.Text = "Supervisor2026"
        Responde(Sub() login.btAceptar.PerformClick(), alVentana:=Sub(f)
                                                                    menu = TryCast(f, frmMenu)
                                                                    f.Hide()
                                                                End Sub)
        Assert.NotNull(menu)
        Assert.Equal("Operador", menu.tsslRolUsuario.Text)
        Assert.Equal("2026.1", menu.tsslBaseDatos.Text)
    End Sub

    <Fact>
    Public Sub CambiaLaClaveDelAutorizadorEnElServicio()
        Dim servicio As New ServicioRecepcion.ServicioClient("EP_ServicioLlegadas")
        Dim f As New frmCambiarSeguridad("operador", "BCO", 1001, "Banco de Prueba S.A.")
        Abre(f)
        f.txtNombreUsuarioAutorizador.Text = "autorizador.bco"
        f.txtClaveAnterior.Text = "Autoriza2026"
        f.txtClaveNueva.Text = "Autoriza2027"
        f.txtConfirmarClaveNueva.Text = "Autoriza2027"
        Try
            Assert.Equal({"El cambio de Clave ha sido satisfactorio."}, Responde(Sub() f.btnAceptar.PerformClick()))
            Assert.Equal("BCO", servicio.Autenticacion("autorizador.bco", "Autoriza2027", 1))
            Assert.Equal("", servicio.Autenticacion("autorizador.bco", "Autoriza2026", 1))
        Finally
            servicio.CambioDeContrasenia("autorizador.bco", "Autoriza2027", "Autoriza2026")
        End Try
    End Sub
End Class
