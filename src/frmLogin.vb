' Runs the login dialog, which works in three modes chosen by the constructor flags: plain login
' that opens the main menu, signing mode that confirms a named signer's password, and
' authorization mode that checks a send-authorization key against the security service. Load makes
' sure the local user data and an active entity exist, opening setup dialogs when needed, and
' stores the entity's code, acronym and detail. The accept button runs the length and empty-field
' checks, probes the security server, and then takes one of three paths. Local users are checked
' against the dataset, entity 1 goes through the remote service, and the authorization mode goes
' through a separate service check.
Imports QuavibexSeguridad
Imports System.Configuration
Imports System.ServiceModel.Security

Public Class frmLogin
    Dim objGestionArchivo As New clsGestionArchivo
    Dim objUsuario As New clsUsuario
    Dim objEntidad As New clsEntidad
    Dim objValidacion As New clsValidacion
    Dim objUtil As New clsUtil
    Dim objdbGlobal As New dbGlobal

    Dim strUsuario As String = String.Empty
    Dim strContrasenia As String = String.Empty

    ''' <summary>
    ''' Holds the local user-administration data. Each handler reloads it through
    ''' objUsuario.LeeDataSet before use, so changes written by child dialogs are picked up.
    ''' </summary>
    Dim dsAdministracionUsuario = New DataSet("AdministracionUsuario")

    Dim Usuario As String = String.Empty
    Dim Contrasenia As String = String.Empty
    Dim RolUsuario As String = String.Empty

    ''' <summary>
    ''' Public results of the signing and authorization modes. bSalir becomes True only when Salir
    ''' is pressed in those modes, and UserName and Password are filled only on a successful sign or
    ''' authorize, right before the form closes.
    ''' </summary>
    Public bSalir As Boolean = False
    Public UserName As String = String.Empty
    Public Password As String = String.Empty

    ''' <summary>
    ''' bSW selects signing or authorization mode, and bSeguridad selects authorization rather than
    ''' signing. Both keep their defaults of False unless the three-argument constructor is used.
    ''' </summary>
    Dim bSW As Boolean = False
    Dim strNombreUsuario As String = String.Empty
    Dim bSeguridad As Boolean = False

    ''' <summary>
    ''' WCF client built from the endpoint configuration named "EP_ServicioLlegadas". It is used
    ''' only for the remote checks on entity 1 and in authorization mode, and it is released when
    ''' the form is disposed.
    ''' </summary>
    Dim clienteSeguridad As New ServicioRecepcion.ServicioClient("EP_ServicioLlegadas")
    ''' <summary>
    ''' Entity data loaded in frmLogin_Load. gblcEntidad stays 0 until an active entity is found,
    ''' and that value decides which branch of btAceptar_Click runs.
    ''' </summary>
    Dim gblcEntidad As Integer = 0
    Dim gblSiglaEntidad As String = String.Empty
    Dim gbltDetalleEntidad As String = String.Empty

    Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Chains to the parameterless constructor so the designer controls exist before the mode flags
    ''' and the expected user name are stored.
    ''' </summary>
    Public Sub New(ByVal bSWF As Boolean, ByVal Usuario As String, ByVal Seguridad As Boolean)
        Me.New()
        bSW = bSWF
        strNombreUsuario = Usuario
        bSeguridad = Seguridad
    End Sub

    ''' <summary>
    ''' Prepares the form before it is shown. A missing XML file sends the user to frmUsuario and
    ''' disposes this form. Otherwise the mode-specific look is applied, and an active entity is
    ''' then resolved, asking for one through frmEntidad when none is active.
    ''' </summary>
    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If objGestionArchivo.ExisteXML Then
            dsAdministracionUsuario = objUsuario.LeeDataSet

            ' When the signer and operator numbers fail verification outside signing mode, the
            ' user must complete them in frmUsuario. The data is then reread, and the login closes
            ' if verification still fails.
            If Not objUsuario.VerificaNroFirmanteNroOperador(dsAdministracionUsuario) And Not bSW Then
                Dim objfrmUsuario As New frmUsuario

                objfrmUsuario.ShowDialog()
                objfrmUsuario.Close()
                objfrmUsuario.Dispose()

                dsAdministracionUsuario = objUsuario.LeeDataSet

                If Not objUsuario.VerificaNroFirmanteNroOperador(dsAdministracionUsuario) Then
                    Me.Close()
                    Me.Dispose()
                End If
            Else
                ' Signing mode locks the user box to the expected signer, hides the reset option
                ' and leaves only the password to type.
                If bSW And Not bSeguridad Then
                    Me.Text = "El usuario: '" & strNombreUsuario & "', debe firmar con su contraseña. - " & gblSiglaEntidad
                    gbLogin.Text = "Ingrese la Contraseña del Firmante: " & strNombreUsuario
                    gbLogin.BackColor = Color.White
                    Me.BackColor = Color.Green
                    cbResetearContrasenia.Visible = False
                    txtUsuario.Text = strNombreUsuario
                    txtUsuario.Enabled = False
                    txtUsuario.BackColor = Color.Red
                    txtUsuario.ForeColor = Color.Blue
                    btAceptar.Text = "Firmar"
                    txtUsuario.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold)
                    txtContrasenia.Text = String.Empty
                    txtContrasenia.Focus()
                Else
                    ' Authorization mode keeps the user box editable. When an operator name is
                    ' already recorded in gblUsuarioOperadorEntidad, the box is prefilled with
                    ' strNombreUsuario and focus moves to the password.
                    If bSW And bSeguridad Then
                        Me.Text = "El usuario: '" & strNombreUsuario & "', debe Autorizar el envío con su Clave. - " & gblSiglaEntidad
                        gbLogin.Text = "Ingrese la Clave Autorizada para el envío:"
                        gbLogin.BackColor = Color.White
                        Me.BackColor = Color.Blue
                        cbResetearContrasenia.Visible = False

                        If gblUsuarioOperadorEntidad <> "" And gblUsuarioOperadorEntidad IsNot Nothing Then
                            txtUsuario.Text = strNombreUsuario
                            txtUsuario.BackColor = Color.Red
                            txtUsuario.ForeColor = Color.Blue
                            txtUsuario.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold)
                            txtContrasenia.Text = String.Empty
                            txtContrasenia.Focus()
                        Else
                            txtUsuario.Focus()
                        End If
                        btAceptar.Text = "Autorizar"
                    Else
                        ' Normal login mode offers the password-reset checkbox and starts with
                        ' focus on the user name.
                        cbResetearContrasenia.Visible = True
                        txtUsuario.Enabled = True
                        txtUsuario.Focus()
                    End If
                End If
            End If
        Else
            Dim objfrmUsuario As New frmUsuario

            objfrmUsuario.ShowDialog()
            objfrmUsuario.Close()
            objfrmUsuario.Dispose()
            Me.Dispose()
            Me.Close()
            Exit Sub
        End If

        ' Reloads the data, because the branches above may have opened dialogs that changed it.
        dsAdministracionUsuario = objUsuario.LeeDataSet

        Dim oListaEntidad As List(Of EntidadEntity)
        oListaEntidad = New List(Of EntidadEntity)
        oListaEntidad = objUsuario.VerificaEntidadActiva(dsAdministracionUsuario)

        ' With no active entity, frmEntidad is opened with Tag "Seleccionar". The list is rebuilt
        ' from freshly read data, so a choice made there takes effect right away.
        If oListaEntidad.Count <= 0 Then
            txtUsuario.Select()
            txtUsuario.Focus()

            Dim objfrmEntidad As New frmEntidad
            objfrmEntidad.Tag = "Seleccionar"
            objfrmEntidad.ShowDialog()
            oListaEntidad.Clear()
            dsAdministracionUsuario = objUsuario.LeeDataSet
            oListaEntidad = objUsuario.VerificaEntidadActiva(dsAdministracionUsuario)
        End If
        If oListaEntidad.Count > 0 Then
            ' Each active entity overwrites the same fields, so when several are returned the last
            ' one in the list wins. gblCodigoEnvio comes from the first row of the table returned
            ' for that entity, so that table needs at least one row.
            For Each oEntidad As EntidadEntity In oListaEntidad
                gblcEntidad = oEntidad.cEntidad
                gblSiglaEntidad = oEntidad.tSiglaEntidad
                gbltDetalleEntidad = oEntidad.tDetalleEntidad

                Dim objCodigoEnvio = New DataTable("CodigoEnvio")
                objCodigoEnvio = objdbGlobal.ObtieneCodigoEntidad(gblcEntidad)
                gblCodigoEnvio = objCodigoEnvio(0).Item("CodigoEnvio").ToString()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Length checks run first and their ErrorProvider messages are shown together on failure. The
    ''' reset path never contacts the server. Every other path first probes UrlRegistroLlegadas and
    ''' aborts on any error, then branches on entity and mode.
    ''' </summary>
    Private Sub btAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAceptar.Click
        If ValidaLongitud() Then
            If ValidaCampo() Then
                dsAdministracionUsuario = objUsuario.LeeDataSet
                strUsuario = txtUsuario.Text.Trim.ToLower
                strContrasenia = txtContrasenia.Text

                ' Reset path. When VerificaUsuarioExiste returns False and it is not a first
                ' access, frmRecordarContrasenia is opened for the lowercased user. A first access
                ' only shows the warning, and a True result shows the not-registered message.
                If cbResetearContrasenia.Checked Then
                    If Not objUsuario.VerificaUsuarioExiste(dsAdministracionUsuario, txtUsuario.Text.Trim.ToLower) Then
                        If objUsuario.EsPrimerAcceso(dsAdministracionUsuario, strUsuario) Then
                            MsgBox("Del usuario: " & txtUsuario.Text.Trim.ToLower & ", es su primer acceso. O su contraseña fue restablecida." & vbCrLf & vbCrLf & "Por tanto debe digitar la contraseña genérica con la que fue creada o restablecida.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
                            cbResetearContrasenia.Checked = False
                            txtContrasenia.Focus()
                            Exit Sub
                        Else
                            Dim objFrmRecordarContrasenia As New frmRecordarContrasenia(strUsuario)

                            objFrmRecordarContrasenia.ShowDialog()
                            objFrmRecordarContrasenia.Dispose()
                            objFrmRecordarContrasenia.Close()

                            txtUsuario.Text = strUsuario
                            txtContrasenia.Text = String.Empty
                            cbResetearContrasenia.Checked = False
                            txtContrasenia.Focus()
                        End If
                    Else
                        MsgBox("El usuario: " & txtUsuario.Text.Trim.ToLower & ", no es válido, no está registrado en la Base de Datos.", MsgBoxStyle.Exclamation, My.Settings.TituloSistema)
                    End If
                Else
                    ' For HTTPS calls in this process, the callback accepts a server certificate
                    ' only when the SSL policy check reports no errors.
                    System.Net.ServicePointManager.ServerCertificateValidationCallback = Function(obj As Object, certificate As System.Security.Cryptography.X509Certificates.X509Certificate, chain As System.Security.Cryptography.X509Certificates.X509Chain, errors As System.Net.Security.SslPolicyErrors) errors = System.Net.Security.SslPolicyErrors.None

                    ' Connectivity probe: any exception while creating the request or reading the
                    ' response aborts the click with the connection message. Closing the response
                    ' frees the connection.
                    Dim UrlRegistroLlegadas As String = ConfigurationManager.AppSettings("UrlRegistroLlegadas").Trim()

                    Try
                        Dim request As Net.HttpWebRequest = DirectCast(Net.HttpWebRequest.Create(UrlRegistroLlegadas), Net.HttpWebRequest)
                        Dim response As Net.HttpWebResponse = DirectCast(request.GetResponse(), Net.HttpWebResponse)
                        response.Close()
                    Catch ex As Exception
                        MsgBox("No se puede establecer conexión con el Servidor de Seguridad." & vbCrLf & vbCrLf & "Verifique que su equipo tenga conexión a Internet.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
                        Exit Sub
                    End Try

                    Dim bEsAdmin As Boolean = objUsuario.EsAdministrador(dsAdministracionUsuario, strUsuario, "Administrador")

                    ' Local verification runs when security mode is off and either the entity is
                    ' not 1 or the user has the "Administrador" role. For example, a non-admin on
                    ' entity 1 falls through to the remote branch. With bSeguridad True, entity 1
                    ' still takes the remote branch, and any other entity reaches the third branch
                    ' only when bSW is also True.
                    If (gblcEntidad <> 1 And Not bSeguridad) Or (bEsAdmin And Not bSeguridad) Then
                        ' The typed password is passed untrimmed, while the user name is trimmed
                        ' and lowercased.
                        If objUsuario.VerificaUsuario(dsAdministracionUsuario, strUsuario, strContrasenia) Then
                            If bSW Then
                                ' In signing mode the signer recorded is strNombreUsuario from the
                                ' constructor, not the typed name. The dataset is rewritten and
                                ' reread before the form closes.
                                If objUsuario.AdicionaFirmante(dsAdministracionUsuario, strNombreUsuario, True) Then
                                    dsAdministracionUsuario = objUsuario.ReescribeLeeDataSet(dsAdministracionUsuario)
                                    Dim dtUsuario As DataTable = dsAdministracionUsuario.Tables("Firmante")

                                    Me.Close()
                                    Me.Dispose()
                                Else
                                    txtUsuario.Text = strNombreUsuario
                                    txtContrasenia.Focus()
                                    MsgBox("La contraseña del usuario: " & strNombreUsuario & ", no es válida, digite de nuevo la contraseña.", MsgBoxStyle.Exclamation, My.Settings.TituloSistema)
                                End If
                            Else
                                ' User, password and role are read from objUsuario after
                                ' VerificaUsuario succeeds, and they are passed to frmMenu below.
                                Usuario = objUsuario.Usuario
                                Contrasenia = objUsuario.Contrasenia
                                RolUsuario = objUsuario.RolUsuario

                                ' On first access the password must be changed in
                                ' frmCambiaContrasenia before the menu opens. If this form was
                                ' disposed meanwhile, End stops the application.
                                If objUsuario.EsPrimerAcceso(dsAdministracionUsuario, strUsuario) Then
                                    txtContrasenia.Text = String.Empty
                                    Dim objfrmCambiaContrasenia As New frmCambiaContrasenia(Usuario, Nothing)

                                    objfrmCambiaContrasenia.ShowDialog()
                                    objfrmCambiaContrasenia.Dispose()
                                    objfrmCambiaContrasenia.Close()
                                    If IsDisposed Then End
                                    txtContrasenia.Focus()
                                Else
                                    gblfrmLogin.txtContrasenia.Focus()
                                    ' The login is only hidden while the modal menu runs, and it
                                    ' is passed to frmMenu. If it comes back disposed, End
                                    ' terminates the process. Otherwise the login stays available
                                    ' again.
                                    Me.Hide()

                                    Dim objfrmMenu As New frmMenu(Usuario, Contrasenia, RolUsuario, gblcEntidad, gblSiglaEntidad, gbltDetalleEntidad, Me)

                                    objfrmMenu.ShowDialog()
                                    If IsDisposed Then End
                                End If
                            End If
                        Else
                            MsgBox("Usuario o contraseña no válida, intente ingresar de nuevo.", MsgBoxStyle.Exclamation, My.Settings.TituloSistema)
                        End If
                    ElseIf gblcEntidad = 1 Then
                        Dim Retorno As String = String.Empty

                        Try
                            ' Remote login for entity 1 uses trimmed credentials and the numeric
                            ' CodSistema setting. Any exception leaves Retorno empty, which the
                            ' check below reports as invalid credentials.
                            Retorno = clienteSeguridad.Autenticacion(txtUsuario.Text.Trim(), txtContrasenia.Text.Trim(),
                                                                     CInt(ConfigurationManager.AppSettings("CodSistema").Trim()))

                            gblMail = clienteSeguridad.GetCorreoUsuario(txtUsuario.Text.Trim(), txtContrasenia.Text.Trim(),
                                                                        CInt(ConfigurationManager.AppSettings("CodSistema").Trim()))
                        Catch ex As Exception

                        End Try

                        ' The authorizer name is recorded before the result is known, so it is set
                        ' even when authentication fails.
                        gblUsuarioAutorizadorEntidad = txtUsuario.Text.Trim()

                        If Retorno <> String.Empty Then
                            Usuario = txtUsuario.Text.Trim().ToLower()
                            Contrasenia = txtContrasenia.Text.Trim()

                            ' In signing mode the trimmed credentials are exposed through UserName
                            ' and Password and the form closes. Otherwise the menu opens with the
                            ' fixed role "Operador".
                            If bSW Then
                                UserName = txtUsuario.Text.Trim()
                                Password = Contrasenia

                                Me.Close()
                                Me.Dispose()
                            Else
                                Me.Hide()
                                Dim ofrmMenu As New frmMenu(Usuario, Contrasenia, "Operador", gblcEntidad, gblSiglaEntidad, gbltDetalleEntidad, Me)
                                ofrmMenu.ShowDialog()
                                If IsDisposed Then End
                            End If
                        Else
                            MsgBox("El usuario o contraseña del usuario no es válido." & vbCrLf & vbCrLf & "Revise el usuario (Login) o contraseña e intente nuevamente.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
                            txtContrasenia.Text = String.Empty
                            txtContrasenia.Select()
                            txtContrasenia.Focus()
                        End If
                    ElseIf bSW And bSeguridad Then
                        Try
                            Dim Retorno As String = String.Empty
                            ' The service returns an entity number. Success needs it to match the
                            ' loaded entity and be nonzero. With gblcEntidad = 3, a result of 3
                            ' succeeds, 5 gives the invalid-credentials message, and 0 against 0
                            ' gives the wrong-entity message.
                            Dim iEntidad As Integer = clienteSeguridad.VerificaAutenticacionQUAVIBEX(txtUsuario.Text.Trim(), txtContrasenia.Text.Trim(),
                                                                    CInt(ConfigurationManager.AppSettings("CodSistema").Trim()), RolSistemaSCIP)
                            If iEntidad = gblcEntidad Then
                                If iEntidad <> 0 Then
                                    gblUsuarioOperadorEntidad = txtUsuario.Text.Trim()
                                    gblUsuarioAutorizadorEntidad = txtUsuario.Text.Trim()

                                    UserName = txtUsuario.Text.Trim()
                                    Password = txtContrasenia.Text.Trim()

                                    Me.Close()
                                    Me.Dispose()
                                Else
                                    MsgBox("El usuario autorizador no es válido." & vbCrLf & vbCrLf & "El usuario que intenta enviar no pertecene a la Entidad Seleccionada.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
                                    txtUsuario.Text = String.Empty
                                    txtContrasenia.Text = String.Empty
                                    txtUsuario.Select()
                                    txtUsuario.Focus()
                                End If
                            Else
                                MsgBox("El usuario o contraseña del autorizador no es válido." & vbCrLf & vbCrLf & "Revise el usuario (Login) o contraseña e intente nuevamente.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
                                txtContrasenia.Text = String.Empty
                                txtContrasenia.Select()
                                txtContrasenia.Focus()
                            End If
                        Catch ex As SecurityAccessDeniedException
                            MessageBox.Show(ex.Message, My.Settings.TituloSistema, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Catch ex As MessageSecurityException
                            MessageBox.Show("El usuario/Clave Autorizada es incorecto.", My.Settings.TituloSistema, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try
                    End If
                End If
            Else
                MsgBox("Digite el nombre del usuario y la contraseña.", MsgBoxStyle.Exclamation, My.Settings.TituloSistema)
            End If
        Else
            ' The extra advice about the authorizer key is added only in authorization mode.
            ' GetError supplies the text for whichever fields failed.
            Dim strUatBase As String = String.Empty
            If bSeguridad Then strUatBase = vbCrLf & vbCrLf & "Verifique que la Clave del Autorizador esté correcta." & vbCrLf & "Si no ha realizado el cambio de Clave del Autorizador, debe realizarla."
            MsgBox(epLogin.GetError(txtUsuario).ToString & vbCrLf & epLogin.GetError(txtContrasenia).ToString & strUatBase, MsgBoxStyle.Critical, My.Settings.TituloSistema)

            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Shared by the password box and the accept button. Keys go through PermiteBloquearEspaciadora
    ''' first, and Enter is consumed and turned into a Tab so focus moves to the next control.
    ''' </summary>
    Private Sub btAceptar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtContrasenia.KeyPress, btAceptar.KeyPress
        objValidacion.PermiteBloquearEspaciadora(e)
        If e.KeyChar = ChrW(ConsoleKey.Enter) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Marks each required field that is blank after trimming. When resetting, only the user name
    ''' is required.
    ''' </summary>
    Private Function ValidaCampo() As Boolean
        Dim bEsValido As Boolean = True

        If cbResetearContrasenia.Checked Then
            If txtUsuario.Text.Trim = String.Empty Then
                lblUsuarioE.Visible = True
                bEsValido = False
            End If
        Else
            If txtUsuario.Text.Trim = String.Empty Then
                lblUsuarioE.Visible = True
                bEsValido = False
            End If

            If txtContrasenia.Text.Trim = String.Empty Then
                lblContraseniaE.Visible = True
                bEsValido = False
            End If
        End If

        Return bEsValido
    End Function

    ''' <summary>
    ''' Clears previous ErrorProvider messages, then requires a trimmed user length from 4 to 50, so
    ''' "abc" fails and "abcd" passes. The password needs 8 to 50 characters, and that check is
    ''' skipped when the reset checkbox is ticked.
    ''' </summary>
    Private Function ValidaLongitud() As Boolean
        Dim bEsValido As Boolean = True
        Dim iLongCaracteres As Integer

        epLogin.SetError(txtUsuario, String.Empty)
        epLogin.SetError(txtContrasenia, String.Empty)

        iLongCaracteres = txtUsuario.Text.Trim.Length
        If Not (iLongCaracteres > 3 And iLongCaracteres < 51) Then
            epLogin.SetError(txtUsuario, "La longitud de caracteres de login debe estar entre 4 y 50.")
            bEsValido = False
        End If

        If Not cbResetearContrasenia.Checked Then
            iLongCaracteres = txtContrasenia.Text.Trim.Length
            If Not (iLongCaracteres > 7 And iLongCaracteres < 51) Then
                epLogin.SetError(txtContrasenia, "La longitud de caracteres de la contraseña debe estar entre 8 y 50.")
                bEsValido = False
            End If
        End If

        Return bEsValido
    End Function

    ''' <summary>
    ''' Releases the security service client through CierraCliente whenever the form is disposed, on
    ''' every path that closes or disposes it.
    ''' </summary>
    Private Sub frmLogin_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        CierraCliente(clienteSeguridad)
    End Sub

    Private Sub QuitaValidacion()
        lblUsuarioE.Visible = False
        lblContraseniaE.Visible = False
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        ' Only signing and authorization modes set bSalir, which separates cancelling from a
        ' successful sign or authorize that closes the form without it.
        If bSW Then
            bSalir = True

            Me.Close()
            Me.Dispose()
        Else
            Me.Dispose()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The user box first applies PermiteEscribirLetras and PermiteBloquearEspaciadora, then turns
    ''' Enter into a Tab like the password handler.
    ''' </summary>
    Private Sub txtUsuario_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUsuario.KeyPress
        objValidacion.PermiteEscribirLetras(e)
        objValidacion.PermiteBloquearEspaciadora(e)
        If e.KeyChar = ChrW(ConsoleKey.Enter) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub
End Class
