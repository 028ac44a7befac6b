' Shows the logged-in user's name fields, lists every user in a grid, and lets an administrator
' reset another user's password. On load the form reads a dataset through objUsuario and then
' fills the labels, sets the reset button's visibility and binds the grid, all from that one
' dataset. Each grid selection copies the row's names into the labels and decides again whether
' the reset button shows. The reset click acts on the user name held in lblReseteaUsuario, so it
' depends on an earlier selection.
#Region "IMPORTACIONES"
Imports QUAVIBEX.Framework.Utiles
#End Region
Partial Public Class frmReseteaContrasenia
#Region "ATRIBUTOS"
    Private objUsuario As New clsUsuario()    'Objeto usuario de la lógica de Negocio
    Private strUsuario As String = String.Empty
    Private strRolUsuario As String = String.Empty
    ''' <summary>
    ''' Has no As clause, so the field is typed Object; Load replaces it with the result of
    ''' LeeDataSet.
    ''' </summary>
    Private dsAdministracionUsuario = New DataSet("AdministracionUsuario")
    Private dtUsuario As New DataTable("Usuario")
#End Region
#Region "CONSTURUCTORES"
    Public Sub New()
        '''
        ''' Requerido para el diseñador de Windows Forms
        ''' 
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' These two values are the logged-in user; every administrator check and the current-user
    ''' lookup use them.
    ''' </summary>
    Public Sub New(ByVal Usuario As String, ByVal RolUsuario As String)
        Me.New()
        Me.strUsuario = Usuario
        Me.strRolUsuario = RolUsuario
    End Sub
#End Region
#Region "SUBRUTINAS"
    Private Sub frmReseteaContrasenia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The dataset must be read first, because the lookup and the administrator check both
        ' receive it.
        dsAdministracionUsuario = objUsuario.LeeDataSet()
        dtUsuario = objUsuario.ObtieneUsuarioActual(dsAdministracionUsuario, strUsuario)        'Se inicaliza
        If (objUsuario.EsAdministrador(dsAdministracionUsuario, strUsuario, strRolUsuario)) Then
            tsbResetear.Visible = True
        Else
            tsbResetear.Visible = False
        End If

        ' If several rows come back, the labels keep the last row's values; with none, they keep
        ' their earlier text.
        For Each row As DataRow In dtUsuario.Rows
            lblNombres.Text = row("NombresPersona").ToString()
            lblApellidos.Text = row("ApellidosPersona").ToString()
            lblUsuario.Text = row("NombreUsuario").ToString()
        Next

        dgvUsuario.DataSource = objUsuario.ObtieneTodoUsuario(dsAdministracionUsuario, bsUsuario)
    End Sub
#End Region

    Private Sub dgvUsuario_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvUsuario.SelectionChanged
        If (dgvUsuario.CurrentRow Is Nothing) Then      'Si la grilla esta vacia no hace nada
            Exit Sub
        End If

        lblNombres.Text = dgvUsuario.CurrentRow.Cells("NombresPersona").Value.ToString().Trim()      'Pone el nombre, apellidos y nombre de usuario
        lblApellidos.Text = dgvUsuario.CurrentRow.Cells("ApellidosPersona").Value.ToString().Trim()  'correspondientes al objeto seleccionado
        lblUsuario.Text = dgvUsuario.CurrentRow.Cells("NombreUsuario").Value.ToString().Trim()

        lblReseteaUsuario.Text = dgvUsuario.CurrentRow.Cells("NombreUsuario").Value.ToString().Trim()

        ' The button shows only when the logged-in user is an administrator and the selected row,
        ' checked with its own UsuarioRol cell, is not.
        If (objUsuario.EsAdministrador(dsAdministracionUsuario, strUsuario, strRolUsuario)) Then
            If (objUsuario.EsAdministrador(dsAdministracionUsuario, lblReseteaUsuario.Text, CStr(dgvUsuario.CurrentRow.Cells("UsuarioRol").Value))) Then
                tsbResetear.Visible = False
            Else
                tsbResetear.Visible = True
            End If
        Else
            tsbResetear.Visible = False
        End If
    End Sub
    'CU030 RESETEAR CONTRASEÑA
    Private Sub tsbResetear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbResetear.Click
        objUsuario.ReseteaContrasenia(dsAdministracionUsuario, lblReseteaUsuario.Text)
        MsgBox("La contraseña del usuario: " & lblReseteaUsuario.Text & " fue restablecida satisfactoriamente, con la siguiente constraseña: " & modCliente.gblContrasenia & "." & vbCrLf & vbCrLf & "NOTA: En la siguiente vez deberá ingresar con la nueva contraseña.", MsgBoxStyle.Information, My.Settings.TituloSistema)
        ' Reloading and rebinding makes the grid show the data after the reset.
        objUsuario.ReescribeLeeDataSet(dsAdministracionUsuario)
        dgvUsuario.DataSource = objUsuario.ObtieneTodoUsuario(dsAdministracionUsuario, bsUsuario)
    End Sub

End Class
