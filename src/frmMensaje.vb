Public Class frmMensaje

#Region "Constructores"

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

#End Region

#Region "Controles"

    ''' <summary>
    ''' Enter also runs this handler, as AcceptButton; the control box is hidden.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

End Class
