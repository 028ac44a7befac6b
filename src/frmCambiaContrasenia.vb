''' <summary>
''' A Windows Forms dialog that lets one user change their password and their security question and
''' answer. Load reads a DataSet through clsUsuario and fills the labels and text boxes from that
''' user's rows. The same DataSet is then passed to every later clsUsuario call, so Load must run
''' before either button is used. Accept runs a chain of checks in a fixed order before the data set
''' is modified and written back. bEsCambiado tells the caller whether the change succeeded, and
''' cancelling on a first access closes every open form except the first.
''' </summary>
Public Class frmCambiaContrasenia

#Region "Deficiones del formulario"

    Private objUsuario As New clsUsuario
    Private objValidaControl As New clsValidaControl
    Private objValidacion As New clsValidacion
    ''' <summary>
    ''' Holds the user name given to the two-argument constructor; it keys every lookup against the
    ''' data set. With the parameterless constructor it stays empty.
    ''' </summary>
    Private strUsuario As String = String.Empty
    Private frmFormulario As System.Windows.Forms.Form = Nothing
    ''' <summary>
    ''' Read by the caller after the dialog closes. Only the successful path of btnAceptar_Click
    ''' sets it to True, and Cancel sets it back to False.
    ''' </summary>
    Public bEsCambiado As Boolean = False
    ''' <summary>
    ''' Declared as Object because Load replaces this initial DataSet with whatever LeeDataSet
    ''' returns.
    ''' </summary>
    Private dsAdministracionUsuario As Object = New DataSet("AdministracionUsuario")
    Private dtUsuario As New DataTable("Usuario")

    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Chains to New() so the controls exist before the fields are set. frmForm is stored only when
    ''' it is not Nothing.
    ''' </summary>
    Public Sub New(ByVal Usuario As String, Optional ByVal frmForm As System.Windows.Forms.Form = Nothing)
        Me.New()
        strUsuario = Usuario
        If Not IsNothing(frmForm) Then
            frmFormulario = frmForm
        End If
    End Sub

    Public Sub InicializaComponentes()
        InitializeComponent()
    End Sub

#End Region

#Region "Evento del formulario"

    ''' <summary>
    ''' Evento Load del formulario que carga la informacion del usuario en las etiquetas
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmCambiaContrasenia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Reloads the store each time the form loads. Every check and update on this form then
        ' works on this same object.
        dsAdministracionUsuario = objUsuario.LeeDataSet

        dtUsuario = objUsuario.ObtieneUsuarioActual(dsAdministracionUsuario, strUsuario)

        ' If several rows match, the last row's values remain in the controls. If none match, the
        ' controls keep their designer text.
        For Each dr As DataRow In dtUsuario.Rows
            lblNombres.Text = dr("NombresPersona").ToString()
            lblApellidos.Text = dr("ApellidosPersona").ToString()
            lblNombreUsuario.Text = dr("NombreUsuario").ToString()
            txtPregunta.Text = dr("Pregunta").ToString()
            txtRespuesta.Text = dr("RespuestaPregunta").ToString()
        Next

        ' Select plus Focus places the caret in the question box when the form opens.
        txtPregunta.Select()
        txtPregunta.Focus()
    End Sub

    ''' <summary>
    ''' Boton que acepta el cambio de contraseña segun las validaciones especificadas.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click

        Dim strContrasenia As String
        Dim blnResultado As Boolean

        ' The checks are nested so the first failure shows its own message and skips the rest.
        ' Presence is checked first, then lengths, then the stored old password, then the new
        ' values.
        If ValidaControl() Then
            If ValidaLongitud() Then
                If objUsuario.VerificaContraseniaAnterior(dsAdministracionUsuario, strUsuario, txtContraseniaAnterior.Text.Trim()) Then
                    '-->Verifica que la nueva contraseña no contenga la palabra 'quavibex'.
                    strContrasenia = txtContraseniaNueva.Text.Trim.ToLower
                    ' The text was lowercased first, so every mixed-case form of the word is
                    ' caught. InStr returns a 1-based position, or 0 when the word is absent, so
                    ' any result above 0 means the word appears somewhere in the password.
                    blnResultado = InStr(strContrasenia, "quavibex") > 0
                    If blnResultado Then
                        ' -> Limpia los campos
                        txtContraseniaNueva.Text = String.Empty
                        ' Both new-password boxes are cleared so the user must type the new
                        ' password and its confirmation again together.
                        txtConfirmarContraseniaNueva.Text = String.Empty

                        MsgBox("La contraseña del usuario: " & lblNombreUsuario.Text & " , no debe contener la palabra: 'QUAVIBEX'." & _
                                                vbNewLine & vbNewLine & "NOTA: Digite nuevamente la nueva contraseña.", _
                                                vbInformation + vbOKOnly, My.Settings.TituloSistema)
                        txtContraseniaNueva.Focus()

                    Else
                        If objUsuario.ComparaContraseniaNueva(txtContraseniaNueva.Text.Trim(), txtConfirmarContraseniaNueva.Text.Trim()) Then
                            ' A False result here leads to the message saying the old and new
                            ' passwords must differ.
                            If objUsuario.ComparaContrasenias(txtContraseniaAnterior.Text.Trim(), txtContraseniaNueva.Text.Trim()) Then
                                ' Every value is trimmed, matching the trimmed lengths checked
                                ' earlier. The answer is also lowercased before it is stored,
                                ' while the question keeps its case.
                                If objUsuario.ModificaContrasenia(dsAdministracionUsuario, strUsuario, txtContraseniaAnterior.Text.Trim(), _
                                                            txtContraseniaNueva.Text.Trim(), txtConfirmarContraseniaNueva.Text.Trim(), txtPregunta.Text.Trim(), txtRespuesta.Text.Trim.ToLower) Then

                                    ' Runs only after ModificaContrasenia returns True, so a
                                    ' rejected change is never written back.
                                    objUsuario.ReescribeLeeDataSet(dsAdministracionUsuario)

                                    MsgBox("La contraseña del usuario: " & lblNombreUsuario.Text & " fue cambiada satisfactoriamente." & _
                                            vbNewLine & vbNewLine & "NOTA: La siguiente vez deberá ingresar con la nueva contraseña.", _
                                            vbInformation + vbOKOnly, My.Settings.TituloSistema)
                                    Me.Close()
                                    ' The flag is set only on this path, after Close has been
                                    ' called.
                                    bEsCambiado = True

                                Else
                                    MsgBox("El usuario: " + lblNombreUsuario.Text + ", no puede cambiar la contraseña." + _
                                               vbNewLine + vbNewLine + "NOTA: Verifique el formato de la contraseña.", vbExclamation + vbOKOnly, My.Settings.TituloSistema)
                                End If

                            Else
                                MsgBox("La contraseña anterior y la nueva contraseña deben ser distintos." + vbNewLine + vbNewLine + _
                                       "NOTA: Cambie las contraseñas nuevas.", vbExclamation + vbOKOnly, My.Settings.TituloSistema)
                            End If
                        Else
                            MsgBox("La contraseña nueva y confirmar nueva contraseña deben ser iguales." + vbNewLine + vbNewLine + _
                                       "NOTA: Lea las notas que se detallan en la pantalla.", vbExclamation + vbOKOnly, My.Settings.TituloSistema)

                            ' Both boxes are marked with an error icon. Any later keystroke in any
                            ' field clears them through LimpiaError.
                            epCambiarContrasenia.SetError(txtContraseniaNueva, "Debe ser igual a la contraseña nueva contraseña confirmada.")
                            epCambiarContrasenia.SetError(txtConfirmarContraseniaNueva, "Debe ser igual a la contraseña nueva.")
                        End If
                    End If

                Else
                    MsgBox("La contraseña anterior no es válida.", vbExclamation + vbOKOnly, My.Settings.TituloSistema)
                    epCambiarContrasenia.SetError(txtContraseniaAnterior, "La contraseña digitada no es válida.")
                End If
            Else
                ' ValidaLongitud has already set an icon on each field whose length is out of
                ' range, so this message stays generic.
                MsgBox("Debe revisar la longitud de caracteres en los campos digitados la información.", vbExclamation + vbOKOnly, My.Settings.TituloSistema)
            End If
        Else
            MsgBox("El usuario: " + lblNombreUsuario.Text + ", debe introducir datos en todos los campos " & _
                   "para cambiar la contraseña." + vbNewLine + vbNewLine + _
                   "NOTA: La respuesta de la pregunta, le ayudará a recordar la contraseña de su usuario.", _
                   vbExclamation + vbOKOnly, My.Settings.TituloSistema)
        End If
    End Sub

    ''' <summary>
    ''' Evento en click que cierra el formulario
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click

        ' Bandera iniciada en Falso. Solo es verdadero cuando el usuario cambia su contraseña.
        bEsCambiado = False
        ' Es Primer acceso del usuario
        If objUsuario.EsPrimerAcceso(dsAdministracionUsuario, strUsuario) Then
            Dim frm As Form
            ' Itera las ventanas desde la ultima hasta la segunda
            For i As Integer = System.Windows.Forms.Application.OpenForms.Count - 1 To 1 Step -1
                frm = System.Windows.Forms.Application.OpenForms.Item(i)
                frm.Close()
                ' Dispose follows Close so each closed form's resources are released right away.
                frm.Dispose()
            Next
        Else
            ' When this is not a first access, only this dialog is closed and disposed.
            Me.Close()
            Me.Dispose()
        End If
    End Sub

#End Region

#Region "Metodos Privados"
    ''' <summary>
    ''' Método que valida los campos del formulario
    ''' </summary>
    ''' <returns>Booleano, verdadero si y sólo si todos los campos digitados son correctos.</returns>
    ''' <remarks>Este método valida el ingreso de datos en los campos correspondientes del formulario.</remarks>
    Private Function ValidaControl() As Boolean
        ' Each control is checked even after an earlier one fails, so every empty field gets its
        ' error icon in a single pass.
        Dim blnValida As Boolean = True

        If Not objValidaControl.ValidaControl(txtPregunta, epCambiarContrasenia, "Debe digitar la pregunta.") Then
            blnValida = False
        End If
        If Not objValidaControl.ValidaControl(txtRespuesta, epCambiarContrasenia, "Debe digitar la respuesta.") Then
            blnValida = False
        End If
        If Not objValidaControl.ValidaControl(txtContraseniaAnterior, epCambiarContrasenia, "Debe digitar la contraseña anterior.") Then
            blnValida = False
        End If
        If Not objValidaControl.ValidaControl(txtContraseniaNueva, epCambiarContrasenia, "Debe digitar la contraseña nueva.") Then
            blnValida = False
        End If
        If Not objValidaControl.ValidaControl(txtConfirmarContraseniaNueva, epCambiarContrasenia, "Debe digitar la contraseña nueva para confirmar.") Then
            blnValida = False
        End If
        Return blnValida
    End Function

    ''' <summary>
    ''' Funcion que valida la longitud de cada campo de acuerdo a las indicaciones
    ''' </summary>
    ''' <returns>Retorna verdadero si todos los campos estan correctamente validados</returns>
    ''' <remarks></remarks>
    Private Function ValidaLongitud() As Boolean
        ' The function name serves as the result variable. Each range is tested on its own, so
        ' every field that fails is marked, not only the first.
        ValidaLongitud = True
        Dim lngControlLongitud As Integer

        lngControlLongitud = txtPregunta.Text.Trim.Length
        ' The accepted range is 20 to 200 inclusive after trimming. For example, 19 characters
        ' fails because it is <= 19, 200 passes, and 201 fails.
        If lngControlLongitud <= 19 Or lngControlLongitud >= 201 Then
            epCambiarContrasenia.SetError(txtPregunta, "La longitud de caracteres de pregunta debe estar entre 20 y 200.")
            ValidaLongitud = False
        End If

        lngControlLongitud = txtRespuesta.Text.Trim.Length
        ' The answer must be 5 to 20 trimmed characters, so 4 fails and 21 fails.
        If lngControlLongitud <= 4 Or lngControlLongitud >= 21 Then
            epCambiarContrasenia.SetError(txtRespuesta, "La longitud de caracteres de la respuesta debe estar entre 5 y 20.")
            ValidaLongitud = False
        End If

        lngControlLongitud = txtContraseniaAnterior.Text.Trim.Length
        ' The old password, new password and confirmation share the 8 to 30 limit; 7 and 31 both
        ' fail.
        If lngControlLongitud <= 7 Or lngControlLongitud >= 31 Then
            epCambiarContrasenia.SetError(txtContraseniaAnterior, "La longitud de caracteres de la contraseña debe estar entre 8 y 30.")
            ValidaLongitud = False
        End If

        lngControlLongitud = txtContraseniaNueva.Text.Trim.Length
        If lngControlLongitud <= 7 Or lngControlLongitud >= 31 Then
            epCambiarContrasenia.SetError(txtContraseniaNueva, "La longitud de caracteres de la contraseña debe estar entre 8 y 30.")
            ValidaLongitud = False
        End If

        lngControlLongitud = txtConfirmarContraseniaNueva.Text.Trim.Length
        If lngControlLongitud <= 7 Or lngControlLongitud >= 31 Then
            epCambiarContrasenia.SetError(txtConfirmarContraseniaNueva, "La longitud de caracteres de la contraseña debe estar entre 8 y 30.")
            ValidaLongitud = False
        End If

        Return ValidaLongitud
    End Function

    ''' <summary>
    ''' Evita el ingreso de espacios en los campos de contraseña.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtConfirmarContraseniaNueva_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtConfirmarContraseniaNueva.KeyPress, _
                                                                                                                                            txtContraseniaAnterior.KeyPress, _
                                                                                                                                            txtContraseniaNueva.KeyPress
        ' One handler serves all three password boxes, so the space key is blocked the same way in
        ' each.
        objValidacion.PermiteBloquearEspaciadora(e)
    End Sub

#End Region

#Region "Metodos para limpiar errores"

    ''' <summary>
    ''' Limpia los mensajes de error
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LimpiaError() Handles txtConfirmarContraseniaNueva.TextChanged, _
                                                       txtContraseniaAnterior.TextChanged, _
                                                       txtContraseniaNueva.TextChanged, _
                                                       txtPregunta.TextChanged, _
                                                       txtRespuesta.TextChanged

        ' Clear removes the icons from every control on this provider, not just the one being
        ' edited.
        epCambiarContrasenia.Clear()
    End Sub

#End Region

End Class
