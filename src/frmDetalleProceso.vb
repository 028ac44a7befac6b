''' <summary>
''' Displays a processing result: DetalleEnvio binds the list to the grid and keeps a message; at
''' load, a non-empty message fills one text box, otherwise the other box shows.
''' </summary>
Public Class frmDetalleProceso

    Dim tMsjDetalle As String = String.Empty

    Friend Sub DetalleEnvio(ByVal lstDetalleProceso As List(Of EntidadDetalleProceso), ByVal tMensaje As String)

        tMsjDetalle = tMensaje
        grvArchivoProcesado.DataSource = lstDetalleProceso

    End Sub
    Private Sub frmDetalleProceso_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' DetalleEnvio must run before the form is shown, since this check happens only at load.
        If tMsjDetalle = String.Empty Then
            rtxtArchivosProcesados.Visible = False
            rtbInformacion.Visible = True
        Else
            rtxtArchivosProcesados.Visible = True
            rtxtArchivosProcesados.Text = tMsjDetalle
            rtbInformacion.Visible = False
        End If
        rtbInformacion.WordWrap = False

    End Sub
    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAceptar.Click
        Me.Close()
        Me.Dispose()
    End Sub


End Class
