''' <summary>
''' Shows a grid of per-entity send details and asks whether validation should go on although some
''' files are incomplete. The caller passes the table through DetalleEnvio, shows the form, then
''' reads bSiNoContinuar. Yes sets it True, and No sets it False. Closing the window any other way
''' leaves it False.
''' </summary>
Public Class frmDetalleEnvio
    Private bDeseaContinuar As Boolean = False
    Private bVieneDeValidacion As Boolean = False
    Private strUsuario As String = String.Empty
    Public bSiNoContinuar As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal bContinuar As Boolean, ByVal bValidacion As Boolean, ByVal tUsuario As String)
        Me.New()
        bDeseaContinuar = bContinuar
        bVieneDeValidacion = bValidacion
        strUsuario = tUsuario
    End Sub

    Private Sub frmDetalleEnvio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblDeseaContinuar.Text = "La(s) entidad(es) no tiene(n) sus archivos completos." + Chr(13) + Chr(10) + " " + _
                            "¿ Desea continuar con el proceso de validación ?"
    End Sub

    ''' <summary>
    ''' Binds the table as given, so it should be called before the form is shown for the grid to
    ''' have rows.
    ''' </summary>
    Friend Sub DetalleEnvio(ByVal dtDetalleEnvio As DataTable)

        grvDetalleEnvio.DataSource = dtDetalleEnvio

    End Sub

    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        bSiNoContinuar = False
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSi.Click
        bSiNoContinuar = True
        Me.Close()
        Me.Dispose()
    End Sub
End Class
