Imports System.Windows.Forms
Imports SCIP

''' <summary>
''' The jobs that go through the regulator's service (its stand-in must be listening).
''' </summary>
Public Class ServicioTests
    ''' <summary>
    ''' Only the database is reset here; tests that need users call UsuariosConEntidad themselves.
    ''' </summary>
    Public Sub New()
        BaseDeDatosNueva()
    End Sub

    ''' <summary>The grid's rows as a table whose last row is a copy of the first with an empty cell.</summary>
    Private Shared Function ConCeldaVacia(ByVal grilla As DataGridView, ByVal columna As String) As DataTable
        ' Each column takes its grid column's DataPropertyName and type Object, so every cell
        ' value fits.
        Dim filas As New DataTable()
        For Each c As DataGridViewColumn In grilla.Columns
            filas.Columns.Add(c.DataPropertyName, GetType(Object))
        Next
        For Each r As DataGridViewRow In grilla.Rows
            filas.Rows.Add(r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value).ToArray())
        Next
        ' The first row is imported again as the last row and its named cell is set to DBNull, so
        ' only that copy is broken.
        filas.ImportRow(filas.Rows(0))
        filas.Rows(filas.Rows.Count - 1)(columna) = DBNull.Value
        Return filas
    End Function

    <Fact>
    Public Sub ActualizaEntidadesDesdeElServicio()
        ' A row that fails undoes the rows written before it.
        Dim f As New frmEntidad With {.Tag = "Actualizar"}
        Abre(f)
        ' The broken last row makes the update fail, and entity 1002, written before it, must not
        ' remain.
        f.grvEntidad.DataSource = ConCeldaVacia(f.grvEntidad, "cTipoPersona")
        Assert.Equal({"No se actualizó las entidades."}, Responde(Sub() f.btnActualizar.PerformClick()))
        Assert.Equal(0, Consulta("SELECT * FROM mctrEntidad WHERE cEntidad = 1002").Rows.Count)

        f = New frmEntidad With {.Tag = "Actualizar"}
        ' A fresh window must open with no message and one row from the service; the update then
        ' stores that entity's description.
        Assert.Empty(Abre(f))
        Assert.Equal(1, f.grvEntidad.Rows.Count)
        Assert.Equal({"Se actualizó satisfactoriamente."}, Responde(Sub() f.btnActualizar.PerformClick()))
        Assert.Equal("Banco Nuevo S.A.", Consulta("SELECT tDetalleEntidad FROM mctrEntidad WHERE cEntidad = 1002").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ActualizaFechasHabilesAgregandoYBorrando()
        Dim f As New frmFecha()
        Abre(f)
        ' The same rule holds for working days: the failed update must leave no day after the
        ' cut-off.
        f.grvFecha.DataSource = ConCeldaVacia(f.grvFecha, "fhabil")
        Assert.Equal({"No se actualizó las entidades."}, Responde(Sub() f.btnActualizar.PerformClick()))
        Assert.Equal(0, Consulta("SELECT fhabil FROM mcvrFechaHabil WHERE fhabil > #2026-12-14#").Rows.Count)
        ' The second update adds two days after the cut-off; the third removes one earlier day and
        ' leaves 11 in all.
        f = New frmFecha()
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
        Dim usuarios As DataSet = UsuariosConEntidad()
        Dim u As New clsUsuario()
        ' The entity is removed from the user file, so the sign-in has to ask for one.
        u.EliminaEntidad(usuarios)
        u.ReescribeLeeDataSet(usuarios)
        ' With no entity chosen, the sign-in asks for one as it loads, and signs in for it.
        Dim login As New frmLogin()
        Responde(Sub()
                     login.Show()
                     Windows.Forms.Application.DoEvents()
                 End Sub, alVentana:=Sub(f) Elige(CType(f, frmEntidad).cboEntidad, 1), propia:=login)
        ' The entity chosen during load is then the active one in the user file.
        Assert.Equal("ASF", New clsUsuario().VerificaEntidadActiva(New clsUsuario().LeeDataSet()).Single().tSiglaEntidad)
        login.txtUsuario.Text = "supervisor"
        login.txtContrasenia.Text = "Clave#Errada1"
        ' A wrong password gives the invalid-user message as the first text.
        Assert.StartsWith("El usuario o contraseña del usuario no es válido.", Responde(Sub() login.btAceptar.PerformClick())(0))
        Dim menu As frmMenu = Nothing
        login.txtContrasenia.Text = "Supervisor2026"
        ' The menu is kept before CierraMenu runs, so its status labels can still be read
        ' afterwards.
        Responde(Sub() login.btAceptar.PerformClick(), alVentana:=Sub(f)
                                                                    menu = TryCast(f, frmMenu)
                                                                    CierraMenu(f)
                                                                End Sub)
        Assert.NotNull(menu)
        Assert.Equal("Operador", menu.tsslRolUsuario.Text)
        Assert.Equal("2026.1", menu.tsslBaseDatos.Text)
    End Sub

    ''' <summary>The administrator changes the key from the menu; the menu takes input again afterwards.</summary>
    Private Shared Function CambiaClave(ByVal anterior As String, ByVal nueva As String) As List(Of String)
        ' The administrator's menu opens the change window, which the handler fills with the
        ' authorizer's name and keys.
        Dim menu As New frmMenu("administrador", gblContrasenia, "Administrador", 1001, "BCO", "Banco de Prueba S.A.")
        Abre(menu)
        CambiaClave = Responde(Sub() menu.tsmiSeguridad.PerformClick(), alVentana:=Sub(v)
                                                                                       Dim f As frmCambiarSeguridad = v
                                                                                       f.txtNombreUsuarioAutorizador.Text = "autorizador.bco"
                                                                                       f.txtClaveAnterior.Text = anterior
                                                                                       f.txtClaveNueva.Text = nueva
                                                                                       f.txtConfirmarClaveNueva.Text = nueva
                                                                                       f.btnAceptar.PerformClick()
                                                                                       ' When the change is refused the window stays open,
                                                                                       ' so Cancel closes it and lets Responde finish.
                                                                                       If f.Visible Then f.btnCancelar.PerformClick()
                                                                                   End Sub)
        ' The menu must be enabled again before it is hidden.
        Assert.True(menu.Enabled)
        menu.Hide()
    End Function

    <Fact>
    Public Sub CambiaLaClaveDelAutorizadorEnElServicio()
        UsuariosConEntidad()
        ' The first change works, reusing the old key is refused, and changing back restores the
        ' first key in the service.
        Assert.Equal({"El cambio de Clave ha sido satisfactorio."}, CambiaClave("Autoriza2026", "Autoriza2027"))
        Assert.StartsWith("El usuario que esta intentando cambiar su Clave, no es válido.", CambiaClave("Autoriza2026", "Autoriza2028").Single())
        Assert.Equal({"El cambio de Clave ha sido satisfactorio."}, CambiaClave("Autoriza2027", "Autoriza2026"))
    End Sub
End Class
