' Asks the user for the e-mail address to use for an entity, prefilling it from the reception
' service looked up by the entity's acronym. On load it sets the certificate callback, fetches the
' address once and closes the service client. The send button checks the address, stores it in
' gblMail, sets bSW to True and closes the form, so callers read bSW afterwards to learn whether
' an address was confirmed. Enter in the text box or on the button moves focus like Tab.
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates

Public Class frmCorreo
    Private ar As ServicioRecepcion.mrtRecepcion                                    'Variable de almacenamiento de datos del archivo
    ''' <summary>
    ''' One client per form instance; it is closed right after the single lookup in Load, so it
    ''' cannot serve a later call.
    ''' </summary>
    Private cliente As ServicioRecepcion.ServicioClient = New ServicioRecepcion.ServicioClient("EP_ServicioLlegadas")
    Dim gblcEntidad As Integer = 0
    Dim gblSiglaEntidad As String = String.Empty
    Dim gbltDetalleEntidad As String = String.Empty
    Dim objValidacion As New clsValidacion
    Public bSW As Boolean = False
    Public Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
    Public Sub New(ByVal cEntidad As String, ByVal tSiglaEntidad As String, ByVal DetalleEntidad As String)
        Me.New()

        ' CInt throws if cEntidad is not numeric text.
        gblcEntidad = CInt(cEntidad)
        gblSiglaEntidad = tSiglaEntidad
        gbltDetalleEntidad = DetalleEntidad


    End Sub

    Private Sub frmCorreo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the callback for the whole process, not only this client, and it stays in place
        ' after the form closes.
        System.Net.ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidarCertificado
        Dim correo As String = cliente.GetCorreo(gblSiglaEntidad)
        cliente.Close()

        ' A null or whitespace-only address leaves the box empty for the user to type one.
        If Not IsNothing(correo) AndAlso correo.Trim <> "" Then
            txtEmail.Text = correo.Trim
        Else
            txtEmail.Text = String.Empty
            txtEmail.Focus()
        End If

        txtEmail.Select()
        txtEmail.Focus()
    End Sub
    Private Shared Function ValidarCertificado(ByVal obj As Object, ByVal certificate As X509Certificate, ByVal chain As X509Chain, ByVal errors As SslPolicyErrors) As Boolean
        ' Accepts the server certificate only when the SSL policy check reported no error.
        Return errors = SslPolicyErrors.None
    End Function

    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        If RegexUtilities.IsValidEmail(txtEmail.Text.Trim) Then
            gblMail = txtEmail.Text.Trim
            ' bSW stays False when the form is closed any other way.
            bSW = True
            Me.Close()
            Me.Dispose()
        Else
            MsgBox("El correo que intenta enviar no es válido.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
        End If

    End Sub

    ''' <summary>
    ''' Shared by the text box and the button: blocks the space bar through clsValidacion and turns
    ''' Enter into Tab.
    ''' </summary>
    Private Sub btnEnviar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles btnEnviar.KeyPress, txtEmail.KeyPress
        objValidacion.PermiteBloquearEspaciadora(e)

        If e.KeyChar = Chr(13) Then
            ' Marking the key handled stops Enter's default action before Tab is sent.
            e.Handled = True

            SendKeys.Send("{TAB}")
        End If
    End Sub
End Class
