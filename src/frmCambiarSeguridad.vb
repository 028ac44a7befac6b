' Lets a user change their password through a remote security service. When Accept is clicked, the
' form first sends an HTTP request to a configured URL to check that the server can be reached. It
' then checks that the two new-password fields match, that each length is in range and that every
' field passes the control validator. Only then does it authenticate the old password with the
' service, compare the result with the value returned for the entity acronym given to the
' constructor, and ask the service to change the password. The service client lives as long as the
' form and is closed when the form is disposed.
Imports System.Net
Imports System.Net.Security
Imports System.Configuration
Imports System.Security.Cryptography.X509Certificates

Public Class frmCambiarSeguridad

    Private objValidaControl As clsValidaControl = New clsValidaControl
    Private objEntidad As New clsEntidad
    Private objValidacion As New clsValidacion
    ''' <summary>
    ''' Built from the named endpoint configuration when the form is constructed, shared by both
    ''' service calls in btnAceptar_Click, and closed in the Disposed handler.
    ''' </summary>
    Dim clienteSeguridad As New ServicioRecepcion.ServicioClient("EP_ServicioLlegadas")

    Dim strUsuarioOperadorEntidad As String = String.Empty
    Dim tSiglaEntidad As String = String.Empty
    Dim gblcEntidad As Int32 = 0
    Dim gblSiglaEntidad As String = String.Empty
    Dim gbltDetalleEntidad As String = String.Empty

    Sub New()
        ' Llamada necesaria para el Diseñador.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Constructor del Formulario que seteada las variables Globales de usuario y entidad
    ''' </summary>
    ''' <param name="Usuario">Usuario del sistema </param>
    ''' <param name="strtSiglaEntidad">Sigla de la Entidad </param>
    ''' <param name="cEntidad">Código de la Entidad </param>
    ''' <param name="DetalleDetalle">Descripción de la Entidad </param>
    Public Sub New(ByVal Usuario As String, ByVal strtSiglaEntidad As String, ByVal cEntidad As Int32, ByVal DetalleDetalle As String)
        ' Chains to the designer constructor so the controls exist before the fields are set.
        Me.New()

        ' Establecer variables globales de usuario y entidad
        strUsuarioOperadorEntidad = Usuario
        tSiglaEntidad = strtSiglaEntidad
        gblcEntidad = cEntidad
        ' Only gblSiglaEntidad is read later, as the key passed to EntidadPadreHijo when deciding
        ' whether the authenticated user may change the password.
        gblSiglaEntidad = strtSiglaEntidad
        gbltDetalleEntidad = DetalleDetalle
    End Sub

    Private Sub frmCambiarSeguridad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Replaces the process-wide callback, so every later HTTPS request in the application uses
        ' it: a certificate is accepted only when the SSL policy reports no errors.
        ServicePointManager.ServerCertificateValidationCallback = Function(obj As Object, certificate As X509Certificate, chain As X509Chain, errors As System.Net.Security.SslPolicyErrors) errors = System.Net.Security.SslPolicyErrors.None
        txtNombreUsuarioAutorizador.Select()
        txtNombreUsuarioAutorizador.Focus()

    End Sub


    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click

        ' Read before the Try, so it is not covered by the connection-error handling below.
        Dim urlRegistroLlegadas As String = ConfigurationManager.AppSettings("UrlRegistroLlegadas").Trim()

        Try

            ' enviamos la solicitud
            Dim requestRegistroLlegadas As HttpWebRequest
            requestRegistroLlegadas = HttpWebRequest.Create(urlRegistroLlegadas)

            ' obtiene la respuesta a la solicitud
            Dim respuestaRegistroLlegada As HttpWebResponse
            ' GetResponse raises a WebException when the server cannot be reached or answers with
            ' an error status, which sends control to the connection message. The response body is
            ' never read; the request only checks that the server is up.
            respuestaRegistroLlegada = requestRegistroLlegadas.GetResponse()
            respuestaRegistroLlegada.Close()

            Dim cRetVal As String = String.Empty

            ' The comparison uses trimmed text, so "clave123 " and "clave123" count as equal, and
            ' the trimmed value is what gets sent to the service.
            If txtClaveNueva.Text.Trim = txtConfirmarClaveNueva.Text.Trim Then

                ' Valida la Longitud de los datos
                If ValidaLongitud() Then

                    ' Valida el Control
                    If ValidaControl() Then
                        Dim cNombreUsuarioAutorizador As String = txtNombreUsuarioAutorizador.Text.Trim
                        Dim tClaveAnterior As String = txtClaveAnterior.Text.Trim
                        Dim tClaveNueva As String = txtClaveNueva.Text.Trim

                        Dim Validador As String = clienteSeguridad.Autenticacion(txtNombreUsuarioAutorizador.Text.Trim, txtClaveAnterior.Text.Trim, ConfigurationManager.AppSettings("CodSistema").Trim)

                        ' An empty or blank authentication result is treated as an invalid user or
                        ' password.
                        If Not Validador.ToString.Trim = "" And Not Validador.ToString.Trim Is Nothing Then
                            cRetVal = objEntidad.EntidadPadreHijo(gblSiglaEntidad)

                            ' The password is changed only when the authentication result is
                            ' exactly equal to the string returned for the entity acronym.
                            If Validador = cRetVal Then
                                ' Actualiza el cambio de la Clave
                                If clienteSeguridad.CambioDeContrasenia(txtNombreUsuarioAutorizador.Text.Trim, txtClaveAnterior.Text.Trim, txtClaveNueva.Text.Trim) Then
                                    MsgBox("El cambio de Clave ha sido satisfactorio.", MsgBoxStyle.Information, My.Settings.TituloSistema)
                                    Close()
                                    ' Dispose raises the Disposed event, which closes the service
                                    ' client.
                                    Dispose()
                                Else
                                    ' Control de errores
                                    txtClaveAnterior.Text = String.Empty
                                    txtClaveNueva.Text = String.Empty
                                    txtConfirmarClaveNueva.Text = String.Empty
                                    ' Each failure branch clears the three password boxes but
                                    ' keeps the user name, then puts focus back on the old
                                    ' password.
                                    txtClaveAnterior.Focus()
                                    MsgBox("No se pudo cambiar la contraseña." & vbCrLf & "Intente cambiar la Clave nuevamente.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
                                End If
                            Else
                                ' Control de errores
                                txtClaveAnterior.Text = String.Empty
                                txtClaveNueva.Text = String.Empty
                                txtConfirmarClaveNueva.Text = String.Empty
                                txtClaveAnterior.Focus()
                                MsgBox("El usuario o contraseña es incorrecta." & vbCrLf & "Intente cambiar la Clave nuevamente.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
                            End If
                        Else
                            ' Control de errores
                            txtClaveAnterior.Text = String.Empty
                            txtClaveNueva.Text = String.Empty
                            txtConfirmarClaveNueva.Text = String.Empty
                            txtClaveAnterior.Focus()
                            MsgBox("El usuario que esta intentando cambiar su Clave, no es válido." & vbCrLf & "O el Usuario (Login) o la contraseña es incorrecta." & vbCrLf & "Intente cambiar la Clave nuevamente.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
                        End If


                    Else
                        Exit Sub
                    End If
                Else
                    Exit Sub
                End If


            Else
                MsgBox("La Nueva Clave y Confirmar Nueva Clave deben ser iguales.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
            End If
        Catch ex As WebException
            ' The reachability request to the password server failed; it ends up here with this
            ' connection message.
            System.Diagnostics.Trace.TraceError(ex.ToString())
            MsgBox("No se puede establecer conexión con el Servidor de Cambio de Contraseñas." & vbCrLf & vbCrLf & "Verifique que su equipo tenga conexión a Internet.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
        Catch ex As Exception
            ' Any other exception, including those from the two service calls, is logged and
            ' shown with its own message.
            System.Diagnostics.Trace.TraceError(ex.ToString())
            MsgBox("No se pudo completar el cambio de Clave." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, My.Settings.TituloSistema)
        End Try

    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click

        ' The loop runs at most once because of Exit Sub. It closes only the last form in
        ' OpenForms and never index 0. With a single open form, nothing is closed.
        For idx As Integer = (Application.OpenForms.Count - 1) To 1 Step -1
            ' Descartar Formulario
            Dim frmMdi As Form = DirectCast(Application.OpenForms(idx), Form)
            frmMdi.Close()
            frmMdi.Dispose()
            Exit Sub
        Next
    End Sub

    ''' <summary>
    ''' Every field is checked even after one fails, so each invalid box gets its own error mark in
    ''' a single pass.
    ''' </summary>
    Private Function ValidaControl() As Boolean
        Dim lblRetorno As Boolean = True

        If Not objValidaControl.ValidaControl(txtNombreUsuarioAutorizador, epCambiarClaveAutorizada, "Debe el nombre del usuario Autorizador.") Then lblRetorno = False
        If Not objValidaControl.ValidaControl(txtClaveAnterior, epCambiarClaveAutorizada, "Debe digitar la Clave Anterior.") Then lblRetorno = False
        If Not objValidaControl.ValidaControl(txtClaveNueva, epCambiarClaveAutorizada, "Debe digitar la Nueva Clave.") Then lblRetorno = False
        If Not objValidaControl.ValidaControl(txtConfirmarClaveNueva, epCambiarClaveAutorizada, "Debe digitar Confirmar Nueva Clave.") Then lblRetorno = False

        Return lblRetorno
    End Function

    Private Function ValidaLongitud() As Boolean
        Dim rEstado As Boolean = True

        ' Both bounds are exclusive, so a user name passes only with 4 to 50 trimmed characters.
        ' For example, "ana" has a length of 3, and 3 < 3 is false, so it fails.
        If Not (3 < txtNombreUsuarioAutorizador.Text.Trim.Length And txtNombreUsuarioAutorizador.Text.Trim.Length < 51) Then
            epCambiarClaveAutorizada.SetError(txtNombreUsuarioAutorizador, "La longitud de Usuario (Login) debe estar entre 4 y 50 caracteres.")
            rEstado = False
        End If
        ' The three password boxes share a range of 7 to 50 trimmed characters. For example, a
        ' 6-character password fails because 6 < 6 is false.
        If Not (6 < txtClaveAnterior.Text.Trim.Length And txtClaveAnterior.Text.Trim.Length < 51) Then
            epCambiarClaveAutorizada.SetError(txtClaveAnterior, "La longitud de Clave Anterior debe estar entre 7 y 50 caracteres.")
            rEstado = False
        End If
        If Not (6 < txtClaveNueva.Text.Trim.Length And txtClaveNueva.Text.Trim.Length < 51) Then
            epCambiarClaveAutorizada.SetError(txtClaveNueva, "La longitud de la Nueva Clave debe estar entre 7 y 50 caracteres.")
            rEstado = False
        End If
        If Not (6 < txtConfirmarClaveNueva.Text.Trim.Length And txtConfirmarClaveNueva.Text.Trim.Length < 51) Then
            epCambiarClaveAutorizada.SetError(txtConfirmarClaveNueva, "La longitud de Confirmar Nueva Clave debe estar entre 7 y 50 caracteres.")
            rEstado = False
        End If

        Return rEstado
    End Function

    ''' <summary>
    ''' One handler serves all four text boxes.
    ''' </summary>
    Private Sub txtNombreUsuarioAutorizador_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtNombreUsuarioAutorizador.KeyPress, txtClaveAnterior.KeyPress, txtClaveNueva.KeyPress, txtConfirmarClaveNueva.KeyPress
        objValidacion.PermiteBloquearEspaciadora(e)

        ' Enter is swallowed and turned into a Tab, so pressing Enter moves focus to the next
        ' field instead of acting on the form.
        If e.KeyChar = Chr(Keys.Enter) Then

            e.Handled = True
            SendKeys.Send("{TAB}")

        End If


    End Sub

    Private Sub frmCambiarSeguridad_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Runs when the form is disposed, including the disposal after a successful change.
        CierraCliente(clienteSeguridad)
    End Sub

End Class
