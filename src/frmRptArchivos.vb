''' <summary>
''' Lets the user pick a report type, then a table listed for that type, then a date on a calendar,
''' and opens frmRptHtml as a modal dialog with those values plus the user and role given at
''' construction. Loading fills the type combo, and each type change refills or clears the table
''' combo. The dialog opens only when validation passes.
''' </summary>
Public Class frmRptArchivos

#Region "Declaraciones"
    Private objReporte As New clsReporte
    Private objValidaControl As New clsValidaControl
    Private strUsuario As String = String.Empty
    Private strRolUsuario As String = String.Empty

#End Region

Sub New()

    ' Llamada necesaria para el diseñador.
    InitializeComponent()

End Sub
Sub New(ByVal Usuario As String, ByVal RolUsuario As String)

    Me.New()
    strUsuario = Usuario
    strRolUsuario = RolUsuario

End Sub
    Private Sub frmRptArchivos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        objReporte.ObtieneTipoReporte(cboTipoReporte)
    End Sub

    Private Sub cboTipoReporte_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoReporte.SelectedIndexChanged
        ' Index 0 clears the table combo instead of querying tables for it.
        If cboTipoReporte.SelectedIndex = 0 Then
            cboTablaReporte.DataSource = Nothing
        Else
            objReporte.ObtieneTablaReporte(cboTablaReporte, CInt(cboTipoReporte.SelectedValue.ToString))
        End If
    End Sub

    Private Sub btnVerificaConsulta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerificaConsulta.Click
        If ValidaControl() Then
            ' Only the start of the calendar's selection range is passed, so a multi-day selection
            ' reports on its first day.
            Dim frmReporteHtml As New frmRptHtml(strUsuario, strRolUsuario, CInt(cboTipoReporte.SelectedValue.ToString), CInt(cboTablaReporte.SelectedValue.ToString), mcFechaReporte.SelectionRange.Start)
            frmReporteHtml.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Returns False when the report type fails validation (the message is shown through
    ''' epReporteTabla) or when no table is selected.
    ''' </summary>
    Private Function ValidaControl() As Boolean
        Dim bandera As Boolean = True

        If Not objValidaControl.ValidaControl(cboTipoReporte, epReporteTabla, "Debe seleccionar una opción.") Then
            bandera = False
        ElseIf cboTablaReporte.SelectedValue Is Nothing Then
            bandera = False
        End If

        Return bandera
    End Function
End Class
