''' <summary>
''' Lets the user pick a report date on a calendar, writes it as a short date string into the shared
''' gblFechaReporte and closes; unless the form was built as daily, only a Monday is accepted.
''' </summary>
Public Class frmReporteFecha
    Dim esDiario As Boolean
    Sub New(ByVal diario As Boolean)

        ' This call is required by the designer.
        esDiario = diario
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub btnVerificaConsulta_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVerificaConsulta.Click
        gblFechaReporte = mcFechaReporte.SelectionRange.Start.Date.ToShortDateString
        If Not String.IsNullOrEmpty(gblFechaReporte) Then
            ' With Sunday as the default first day of the week, Weekday returns 2 for a Monday,
            ' which the weekly check below requires.
            Dim dia As Integer = Weekday(gblFechaReporte)
            If esDiario Then
                Me.Close()
                Me.Dispose()
            Else
                If dia = 2 Then
                    Me.Close()
                    Me.Dispose()
                Else
                    MessageBox.Show("Debe seleccionar dia LUNES", "SCIP", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If
        Else
            MessageBox.Show("Debe seleccionar una Fecha", "SCIP", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Closes without writing gblFechaReporte, so it keeps its earlier value.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
