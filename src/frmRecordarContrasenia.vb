' Lets a named user answer a stored question to restore access. The constructor stores the user
' name, Load reads the dataset and shows that user's question, and the button checks that the
' answer is filled in and matches before passing the dataset to ReescribeLeeDataSet and showing
' gblContrasenia as the new password.
#Region "Imports"
Imports System.Data.SqlClient
Imports System.Security.Cryptography
#End Region


Public Class frmRecordarContrasenia
    
#Region "Atributos"

    Private objUsuario As New clsUsuario
    Private strUsuario As String = String.Empty
    ''' <summary>
    ''' Load replaces this with the result of LeeDataSet, and that same instance then feeds the
    ''' question lookup, the answer check and the rewrite.
    ''' </summary>
    Private dsAdministracionUsuario = New DataSet("AdministracionUsuario")

#End Region


#Region "Constructores"

    '''<summary>
    '''Constructor de la clase
    '''</summary> 
    Public Sub New()

        Me.InitializeComponent()

    End Sub
    Public Sub New(ByVal Usuario As String)
        ' Calls the parameterless constructor first so the controls exist before the user name
        ' that Load depends on is stored.
        Me.New()
        Me.strUsuario = Usuario

    End Sub

#End Region


#Region "Metodos del formulario"

#End Region

    Private Sub frmRecordarContrasenia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dsAdministracionUsuario = objUsuario.LeeDataSet()
        Me.lblPregunta.Text = objUsuario.RecuperaPreguntaFrase(dsAdministracionUsuario, strUsuario)

    End Sub

    Private Sub btnRecuperar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecuperar.Click
        If ValidaCampo() Then
            ' The answer is trimmed and lowercased before the comparison, so spacing and case in
            ' the typed text do not matter.
            If objUsuario.VerificaRepuestaPregunta(dsAdministracionUsuario, strUsuario, Me.txtRespuesta.Text.Trim.ToLower) Then
                objUsuario.ReescribeLeeDataSet(Me.dsAdministracionUsuario)
                MsgBox("Contraseña restablecida. Su nueva contraseña es: " & gblContrasenia & vbCrLf & vbCrLf & "NOTA: Recuerde que deberá cambiarla la próxima vez que ingresa al sistema.", MsgBoxStyle.Information, My.Settings.TituloSistema)
                Me.Close()
                Me.Dispose()
            Else
                MsgBox("No puede cambiar la contraseña.!!!" & vbCrLf & vbCrLf & "NOTA: La respuesta dada no coincide con la almacenada en la Base de Datos.", MsgBoxStyle.Exclamation, My.Settings.TituloSistema)
            End If
        Else
            MsgBox("El usuario: " & Me.strUsuario & ", debe responder a la pregunta.!!!" & vbCrLf & vbCrLf & "NOTA: La respuesta de la pregunta, le ayudará a resetear la contraseña de su usuario.", MsgBoxStyle.Exclamation, My.Settings.TituloSistema)
        End If

    End Sub

    Private Function ValidaCampo() As Boolean

        Dim bolResp As Boolean = False

        ' An answer made only of spaces counts as empty, and the error label is shown or hidden to
        ' match the result.
        If Me.txtRespuesta.Text.Trim = String.Empty Then
            bolResp = False
            Me.lblRespuestaE.Visible = True
        Else
            bolResp = True
            Me.lblRespuestaE.Visible = False
        End If

        Return bolResp

    End Function


End Class
