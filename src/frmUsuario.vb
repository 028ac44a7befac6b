''' <summary>
''' A Windows Forms screen for maintaining users held in a DataSet that clsUsuario reads and writes
''' back. On load the DataSet is read, after clsUsuario creates it first when objGestionArchivo
''' reports that none exists. The role combo and the grid (through bsUsuario) are then bound to it.
''' Selecting a grid row copies its cells into the edit controls, and changing any control puts the
''' form into an edit mode that locks the grid and navigator until Guardar, Cancelar or Eliminar
''' ends it. Two shared flags steer this: lvBoolCargando ignores changes made by code, and
''' lvBoolInsertar makes Guardar add rather than update. On closing, the DataSet is rewritten only
''' if clsUsuario's signer/operator check passes; otherwise the user must confirm leaving.
''' </summary>
Public Class frmUsuario

#Region "Variables a nivel de formulario"
    'objeto que gestiona los usuarios
    Dim objUsuario As New clsUsuario
    Dim objGestionArchivo As New clsGestionArchivo
    Dim objValidacion As New clsValidacion
    Dim objValidaControl As New clsValidaControl
    ''' <summary>
    ''' Declared without As, so at class level it is typed Object and calls on it are late bound;
    ''' Load, FormClosing, Guardar and Eliminar replace it with the DataSet that clsUsuario returns.
    ''' </summary>
    Dim dsAdministracionUsuario = New DataSet("AdministracionUsuario")
    ''' <summary>
    ''' Starts True so that the change events raised while Load binds the grid and combo do not
    ''' switch the form into edit mode.
    ''' </summary>
    Dim lvBoolCargando As Boolean = True
    ''' <summary>
    ''' True from btnAniadir until a successful insert or a cancel; it picks AdicionaUsuario over
    ''' ActualizaUsuario and lets cmbCargo_SelectedValueChanged build a login name.
    ''' </summary>
    Dim lvBoolInsertar As Boolean = False
#End Region

#Region "Subs y Funciones"
    'se crea el dataset, se crean las tablas y se cargan los datos
    Private Sub frmUsuario_Load(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lvBoolExiste As Boolean
        lvBoolExiste = objGestionArchivo.ExisteXML

        ' Both branches read, bind the roles and bind the grid in the same order; the only
        ' difference is that CreaDataSet runs first when ExisteXML returns False.
        If Not lvBoolExiste Then
            'Se crea el Dataset de Administración de Usuarios.
            objUsuario.CreaDataSet()

            'Se lee los objetos del Dataset de Administración de Usuarios creado anteriormente.
            dsAdministracionUsuario = objUsuario.LeeDataSet()

            'Se carga los diferentes tipos de Cargo.
            CargaCargo()

            'Se llena la consulta a la base de datos.
            dgvUsuarios.DataSource = objUsuario.ObtieneConsulta(dsAdministracionUsuario, bsUsuario)
        Else
            'se lee Administración de Usuarios
            dsAdministracionUsuario = objUsuario.LeeDataSet()

            'Se carga lois tipos de Cargo.
            CargaCargo()

            'se llena consulta a la base de datos
            dgvUsuarios.DataSource = objUsuario.ObtieneConsulta(dsAdministracionUsuario, bsUsuario)
        End If
    End Sub

    ''' <summary>
    ''' Carga los diferentes tipos de Cargo.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CargaCargo()
        'se carga el tipo de entidad
        cmbCargo.DataSource = objUsuario.ObtieneCargo(dsAdministracionUsuario)
        ' With IdCargo as the value member, SelectedValue yields the role id that btnGuardar
        ' converts with CInt and that dgvUsuarios_SelectionChanged assigns back from the row.
        cmbCargo.ValueMember = "IdCargo"
        cmbCargo.DisplayMember = "tCargo"
    End Sub

    Private Sub frmUsuario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim lvBoolVerifica As Boolean
        ' When this check returns False, the message below describes the expected rule: at least
        ' two signing users and one operator user.
        lvBoolVerifica = objUsuario.VerificaNroFirmanteNroOperador(dsAdministracionUsuario)
        If lvBoolVerifica = True Then

            'Se lee Administración de Usuarios y se graba el contenido de las tablas al archivo Administracion_Usuario.xml
            dsAdministracionUsuario = objUsuario.ReescribeLeeDataSet(dsAdministracionUsuario)
            Me.Hide()
            Me.Close()

            'Verifico si existen rutas activas(registro activo).
            Dim lvLstEntidad As List(Of EntidadEntity) = New List(Of EntidadEntity)
            lvLstEntidad = objUsuario.VerificaEntidadActiva(dsAdministracionUsuario)
            ' When VerificaEntidadActiva returns an empty list, a login form is shown modally;
            ' because ShowDialog blocks, the Select and Focus calls run only after that dialog has
            ' closed.
            If lvLstEntidad.Count <= 0 Then
                Dim f As New frmLogin(False, "", False)
                f.ShowDialog()
                f.txtUsuario.Select()
                f.txtUsuario.Focus()
            End If
        Else
            'Se lee Administración de Usuarios.
            dsAdministracionUsuario = objUsuario.LeeDataSet()
            ' The in-memory DataSet is replaced by the LeeDataSet result and the grid is rebound,
            ' then the user is asked to confirm.
            dgvUsuarios.DataSource = objUsuario.ObtieneConsulta(dsAdministracionUsuario, bsUsuario)

            Dim lvLongRes As MsgBoxResult = MsgBox("¿ Está seguro que desea salir de la aplicación. ?" & vbNewLine & vbNewLine & _
            "NOTA: Se debe registrar minimamente dos o más usuarios firmantes y uno o más usuarios operadores.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.TituloSistema)

            If lvLongRes = MsgBoxResult.No Then
                ' Answering No cancels the close and keeps the form open; answering Yes lets it
                ' close without ReescribeLeeDataSet being called.
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both the names and the surnames boxes.
    ''' </summary>
    Private Sub txtNombres_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNombres.KeyPress, txtApellidos.KeyPress
        objValidacion.PermiteEscribirLetras(e)

    End Sub

    Private Sub txtUsuario_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUsuario.KeyPress
        'solo acepta letras, sin espacios
        objValidacion.PermiteEscribirLetras(e)
        objValidacion.PermiteBloquearEspaciadora(e)
    End Sub

    ''' <summary>
    ''' Called by the grid and also directly, with Nothing arguments, after saving, cancelling and
    ''' deleting to refill the controls. lvBoolCargando stays True while the cells are copied, so
    ''' the TextChanged and CheckedChanged events those assignments raise do not start edit mode.
    ''' </summary>
    Private Sub dgvUsuarios_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvUsuarios.SelectionChanged
        'Si no hay nada seleccionado, entonces debe salir porque este evento se dispara al cargar los datos.
        lvBoolCargando = True

        If dgvUsuarios.CurrentRow Is Nothing Then
            ' When there is no current row, it returns with lvBoolCargando still True.
            Exit Sub
        End If
        If dgvUsuarios.Rows.Count > 0 Then
            ' Once the grid has rows, the login box is locked so an existing row's login name
            ' cannot be edited; btnAniadir unlocks it again for a new user.
            txtUsuario.Enabled = False
        End If

        ' The row whose login is "administrador" cannot be deleted because the delete button is
        ' disabled while it is selected.
        If dgvUsuarios.CurrentRow.Cells("NombreUsuario").Value = "administrador" Then
            btnEliminar.Enabled = False
        Else
            btnEliminar.Enabled = True
        End If
        txtNombres.Text = dgvUsuarios.CurrentRow.Cells("NombresPersona").Value.ToString().Trim
        txtApellidos.Text = dgvUsuarios.CurrentRow.Cells("ApellidosPersona").Value.ToString().Trim

        ' The role is assigned only when the cell holds a value; otherwise the combo keeps its
        ' previous selection.
        If Not dgvUsuarios.CurrentRow.Cells("IdCargo").Value Is Nothing Then
            cmbCargo.SelectedValue = dgvUsuarios.CurrentRow.Cells("IdCargo").Value
        End If
        txtUsuario.Text = dgvUsuarios.CurrentRow.Cells("NombreUsuario").Value


        chkActivar.Checked = dgvUsuarios.CurrentRow.Cells("Activo").Value

        lvBoolCargando = False

        dgvUsuarios.Focus()
    End Sub

    Private Sub tmUsuario_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmUsuario.Tick
        ' Cycles the label through four texts, adding one dot per tick and returning to the bare
        ' word after three dots; any other text matches no case and is left as it is.
        Select Case Me.lblModificando.Text
            Case "Modificando"
                Me.lblModificando.Text = "Modificando ."
            Case "Modificando ."
                Me.lblModificando.Text = "Modificando . ."
            Case "Modificando . ."
                Me.lblModificando.Text = "Modificando . . ."
            Case "Modificando . . ."
                Me.lblModificando.Text = "Modificando"
        End Select
    End Sub

    'se carga el nombre de usuario en la edicion
    Private Sub cmbCargo_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCargo.SelectedValueChanged
        ' While inserting, if the login box is empty and a name has been typed, this builds a
        ' login from the first letter of the trimmed names plus the first word of the trimmed
        ' surnames, in lower case. With an empty surname the login is just the initial.
        Dim lvIntPos As Integer
        Dim lvStrUsuario As String
        If lvBoolInsertar Then
            If txtUsuario.Text.Trim = String.Empty Then
                'se carga el nombre de usuario
                If txtNombres.Text.Trim <> String.Empty Then
                    lvStrUsuario = txtNombres.Text.Trim.Substring(0, 1).ToString
                    If txtApellidos.Text.Trim <> String.Empty Then
                        ' InStr is 1-based, so lvIntPos - 1 is the length of the first word: for
                        ' names "Ana" and surnames "Lopez Diaz", InStr returns 6, Substring(0, 5)
                        ' gives "Lopez", and the login becomes "alopez".
                        lvIntPos = InStr(txtApellidos.Text.Trim, " ")
                        If lvIntPos > 0 Then
                            lvStrUsuario = lvStrUsuario & txtApellidos.Text.Trim.Substring(0, lvIntPos - 1)
                        Else
                            lvStrUsuario = lvStrUsuario & txtApellidos.Text.Trim
                        End If
                    End If
                    lvStrUsuario = lvStrUsuario.ToLower
                    txtUsuario.Text = lvStrUsuario
                    txtUsuario.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles the change events of every edit control and is also called directly by btnAniadir.
    ''' It clears both error providers on each change before deciding anything, so earlier
    ''' validation marks disappear as soon as the user edits.
    ''' </summary>
    Private Sub ComienzaLaEdicionDelFormulario(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUsuario.TextChanged, txtApellidos.TextChanged, cmbCargo.SelectedValueChanged, txtNombres.TextChanged, chkActivar.CheckedChanged
        'Siempre cuando se esta editando un registro; los Controles: dgvUsuarios y binUsuario, permancenen desactivados.
        epUsuario.Clear()
        epUsuario.Dispose()
        epRol.Clear()
        epRol.Dispose()

        ' Changes made by code while lvBoolCargando is True stop here, after the error marks are
        ' cleared but before edit mode starts.
        If lvBoolCargando Then Exit Sub

        If Not lvBoolInsertar Then
            ' Edits on the "administrador" row are undone by leaving edit mode and copying the
            ' row's cells back into the controls.
            If dgvUsuarios.CurrentRow.Cells("NombreUsuario").Value = "administrador" Then
                Call QuitarModoEdicion()
                Call dgvUsuarios_SelectionChanged(Nothing, Nothing)
                Exit Sub
            End If
        Else
            ' In insert mode the login box is enabled only when the grid is empty; btnAniadir
            ' re-enables it after calling this method, so its own later setting is the one that
            ' stays.
            If dgvUsuarios.Rows.Count = 0 Then
                lvBoolInsertar = True
                txtUsuario.Enabled = True
            Else
                txtUsuario.Enabled = False
            End If
        End If

        ' Edit mode starts the label animation, shows the group box and disables the grid and the
        ' navigator, so the current row cannot change during an edit.
        tmUsuario.Enabled = True
        gbxModificando.Visible = True
        dgvUsuarios.Enabled = False
        binUsuario.Enabled = False
    End Sub

    ''' <summary>
    ''' Undoes the four settings made by ComienzaLaEdicionDelFormulario; it leaves lvBoolInsertar
    ''' and lvBoolCargando alone, so callers reset them themselves.
    ''' </summary>
    Private Sub QuitarModoEdicion()
        ' Quita el modo de edición del formulario.

        epUsuario.Clear()
        epUsuario.Dispose()
        tmUsuario.Enabled = False
        gbxModificando.Visible = False
        dgvUsuarios.Enabled = True
        binUsuario.Enabled = True
    End Sub

#End Region

#Region "Butones TobStrip"
    ''' <summary>
    ''' Prepara el formulario para añadir un nuevo usuario.
    ''' </summary>                
    ''' fecha: 28/03/2011
    ''' <remarks></remarks>
    Private Sub btnAniadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAniadir.Click
        ' The flag is set before ComienzaLaEdicionDelFormulario runs so that method takes its
        ' insert branch.
        lvBoolInsertar = True

        ComienzaLaEdicionDelFormulario(Nothing, Nothing)

        'se inicia los valores de los controles
        txtNombres.Text = ""
        txtApellidos.Text = ""
        ' The names are cleared before the role index changes, so the SelectedValueChanged this
        ' may raise finds no name and builds no login.
        cmbCargo.SelectedIndex = 0
        txtUsuario.Text = ""
        chkActivar.Checked = True

        txtUsuario.Enabled = True
        ' With lvBoolCargando True, the edits the user types next return early in
        ' ComienzaLaEdicionDelFormulario and do not disable the login box again.
        lvBoolCargando = True
    End Sub

#End Region

#Region "Butones Interacción Datos"

    Private Sub btnCancelarCambios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelarCambios.Click
        ' Leaving edit mode and reselecting the current row puts the stored values back into the
        ' controls, discarding what was typed.
        QuitarModoEdicion()
        Call dgvUsuarios_SelectionChanged(Nothing, Nothing)
        lvBoolCargando = False
        lvBoolInsertar = False
        txtUsuario.Enabled = False
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Dim lvBoolVtaFirmanteOperador As Boolean = False
        Dim lvIntIndex As Integer

        ' A role id of 1 sets the last argument passed to AdicionaUsuario or ActualizaUsuario to
        ' True; any other id passes False.
        If CInt(cmbCargo.SelectedValue.ToString) = 1 Then
            lvBoolVtaFirmanteOperador = True
        End If

        ' Validation runs first; if it fails nothing is saved, edit mode stays on and the error
        ' icons stay visible.
        Dim lvBoolValCrtl As Boolean = ValidaControl()

        If lvBoolValCrtl Then

            If lvBoolInsertar Then
                '                                                   dsAdministracionUsuario,                                     lvStrNombre,                           lvStrApellido,                                 lvIntIdCargo,                            lvStrNombreUsuario,        lvStrContraseniaUsuario, lvStrFechaUltimaMod, lvStrNotas, lvBoolFirmante, lvBoolActivo,       lvBoolAdmin
                Dim lvBoolResultado As Boolean = objUsuario.AdicionaUsuario(dsAdministracionUsuario, _
                                                                            txtNombres.Text.Trim(), _
                                                                            txtApellidos.Text.Trim(), _
                                                                            CInt(cmbCargo.SelectedValue.ToString()), _
                                                                            txtUsuario.Text.Trim.ToLower(), _
                                                                            gblContrasenia, "", _
                                                                            "", _
                                                                            True, _
                                                                            chkActivar.Checked, _
                                                                            lvBoolVtaFirmanteOperador)

                If lvBoolResultado Then

                    Call QuitarModoEdicion()
                    lvBoolInsertar = False

                    ' The current row index is kept in Tag before the grid is rebound, so the same
                    ' position can be selected again afterwards.
                    dgvUsuarios.Tag = dgvUsuarios.CurrentRow.Index
                    MsgBox("El usuario (login): " & txtUsuario.Text.Trim.ToLower & vbNewLine & vbNewLine & "Se ha insertado satisfactoriamente.", MsgBoxStyle.Information, My.Settings.TituloSistema)

                    dgvUsuarios.DataSource = objUsuario.ObtieneConsulta(dsAdministracionUsuario, bsUsuario)
                    dsAdministracionUsuario = objUsuario.ReescribeLeeDataSet(dsAdministracionUsuario)

                    dgvUsuarios.CurrentCell = dgvUsuarios.Rows(CInt(dgvUsuarios.Tag)).Cells(1)
                    Call dgvUsuarios_SelectionChanged(Nothing, Nothing)
                    lvBoolInsertar = False
                Else
                    ' AdicionaUsuario returning False is reported as a duplicate login; edit and
                    ' insert mode stay on so the user can change the login and save again.
                    MsgBox("El Usuario (Login): " & txtUsuario.Text.Trim & ", existe en la Base de Datos, debe digitar otro Usuario (Login).", MsgBoxStyle.Critical, My.Settings.TituloSistema)

                End If
            Else
                ' ActualizaUsuario is given 0 as its index argument together with the login typed
                ' in txtUsuario.
                lvIntIndex = 0
                If CInt(cmbCargo.SelectedValue.ToString) = 1 Then
                    lvBoolVtaFirmanteOperador = True
                Else
                    lvBoolVtaFirmanteOperador = False
                End If
                objUsuario.ActualizaUsuario(dsAdministracionUsuario, _
                                            lvIntIndex, _
                                            txtNombres.Text.Trim(), _
                                            txtApellidos.Text.Trim(), _
                                            CInt(cmbCargo.SelectedValue.ToString()), _
                                            txtUsuario.Text.Trim, _
                                            chkActivar.Checked, _
                                            lvBoolVtaFirmanteOperador)

                Call QuitarModoEdicion()
                lvBoolInsertar = False

                dgvUsuarios.Tag = dgvUsuarios.CurrentRow.Index

                MsgBox("El usuario (login): " & txtUsuario.Text.Trim.ToLower & vbNewLine & vbNewLine & "Se ha modificado satisfactoriamente.", MsgBoxStyle.Information, My.Settings.TituloSistema)

                ' The grid is rebound before ReescribeLeeDataSet replaces the DataSet field with
                ' the result of writing and reading it back.
                dgvUsuarios.DataSource = objUsuario.ObtieneConsulta(dsAdministracionUsuario, bsUsuario)
                dsAdministracionUsuario = objUsuario.ReescribeLeeDataSet(dsAdministracionUsuario)

                ' Column 1 of the saved row index is made current, and the explicit
                ' SelectionChanged call refills the controls from that row.
                dgvUsuarios.CurrentCell = dgvUsuarios.Rows(CInt(dgvUsuarios.Tag)).Cells(1)
                Call dgvUsuarios_SelectionChanged(Nothing, Nothing)
                lvBoolInsertar = False
            End If

        End If
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim lvIndex As Integer
        Dim lvAnswer = MsgBox("¿ Está seguro que desea eliminar el Usuario (Login): " _
                               & txtUsuario.Text.Trim & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.TituloSistema)
        If lvAnswer = MsgBoxResult.Yes Then

            objUsuario.EliminaUsuario(dsAdministracionUsuario, txtUsuario.Text.Trim)

            ' The index is captured before rebinding because the row disappears from the grid once
            ' it is rebound.
            lvIndex = dgvUsuarios.CurrentRow.Index
            bsUsuario.MoveFirst()

            dgvUsuarios.DataSource = objUsuario.ObtieneConsulta(dsAdministracionUsuario, bsUsuario)
            dsAdministracionUsuario = objUsuario.ReescribeLeeDataSet(dsAdministracionUsuario)

            ' After a delete the previous row is selected, or row 0 when the first row was
            ' removed: deleting row 3 selects row 2, and deleting row 0 selects the new row 0. An
            ' empty grid gets no selection.
            If Not dgvUsuarios.Rows.Count = 0 Then
                If lvIndex = 0 Then
                    dgvUsuarios.CurrentCell = dgvUsuarios.Rows(lvIndex).Cells(1)
                Else
                    dgvUsuarios.CurrentCell = dgvUsuarios.Rows(lvIndex - 1).Cells(1)
                End If
            End If

            Call dgvUsuarios_SelectionChanged(Nothing, Nothing)
            ' Resets the flag that dgvUsuarios_SelectionChanged leaves True when the grid ended up
            ' with no current row.
            lvBoolCargando = False
        End If
    End Sub

#End Region

#Region "Validación de Control"
    ''' <summary>
    ''' Every check runs even after one has failed, so all faulty controls are marked in a single
    ''' pass; the result is False if any check fails.
    ''' </summary>
    Private Function ValidaControl() As Boolean
        epUsuario.Clear()
        epUsuario.Dispose()
        epRol.Clear()
        epRol.Dispose()

        Dim lvBoolValidacion As Boolean = True

        If Not objValidaControl.ValidaControl(txtNombres, _
                                              epUsuario, _
                                              "Debe digitar al menos un Nombre.") Then
            lvBoolValidacion = False
        End If

        If Not objValidaControl.ValidaControl(txtApellidos, _
                                              epUsuario, _
                                              "Debe digitar al menos un apellido.") Then
            lvBoolValidacion = False
        End If
        ' The role combo is checked against both providers, so its message can appear under either
        ' icon.
        If Not objValidaControl.ValidaControl(cmbCargo, _
                                             epRol, _
                                             "Debe seleccionar un Rol.") Then
            lvBoolValidacion = False
        End If

        If Not objValidaControl.ValidaControl(cmbCargo, _
                                             epUsuario, _
                                             "Debe seleccionar un Rol.") Then
            lvBoolValidacion = False
        End If

        If Not objValidaControl.ValidaControl(txtUsuario, _
                                             epUsuario, _
                                             "Debe digitar un nombre de usuario.") Then
            lvBoolValidacion = False
        End If

        Dim lvLongNombres As Integer = txtNombres.Text.Trim.Length()
        ' Lengths are measured after trimming and the bounds are exclusive, so names must be 3 to
        ' 50 characters: "Al" has length 2, the test 2 < 2 is False and the error is set.
        If Not (2 < lvLongNombres And lvLongNombres < 51) Then
            epUsuario.SetError(txtNombres, "La longitud de caracteres de los nombres debe estar ente 3 y 50")
            lvBoolValidacion = False
        End If

        Dim lvLongApellidos As Integer = txtApellidos.Text.Trim.Length()
        If Not (2 < lvLongApellidos And lvLongApellidos < 101) Then
            epUsuario.SetError(txtApellidos, "La longitud de caracteres de los apellidos debe estar ente 3 y 100")
            lvBoolValidacion = False
        End If

        Dim lvLongUsuario As Integer = txtUsuario.Text.Trim.Length()
        ' A login must be 4 to 20 characters; a 3-letter login such as "abc" fails because 3 < 3
        ' is False.
        If Not (3 < lvLongUsuario And lvLongUsuario < 21) Then
            epUsuario.SetError(txtUsuario, "La longitud de caracteres del nombre de usuario debe estar ente 4 y 20")
            lvBoolValidacion = False
        End If


        Return lvBoolValidacion


    End Function
#End Region

End Class
