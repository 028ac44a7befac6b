''' <summary>
''' Shows a report in a web browser control: on load it asks clsReporte to generate the report for
''' the type, table and date given at construction, then navigates to a fixed local HTML file, or
''' closes itself when generation returns False.
''' </summary>
Public Class frmRptHtml

#Region "Declaraciones"
    Private objReporte As New clsReporte
    Private strUsuario As String = String.Empty
    Private strRolUsuario As String = String.Empty
    Private intReporte As Integer = 0
    Private intTabla As Integer = 0
    Private dFechaReporte As Date
#End Region

    Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' The parameterless constructor leaves the type and table at 0 and the date at its default.
    ''' </summary>
    Sub New(ByVal Usuario As String, ByVal RolUsuario As String, cReporte As Integer, cTabla As Integer, dFechaConsulta As Date)

        Me.New()
        strUsuario = Usuario
        strRolUsuario = RolUsuario
        intReporte = cReporte
        intTabla = cTabla
        dFechaReporte = dFechaConsulta

    End Sub
    Private Sub frmRptHtml_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If objReporte.GeneraReporte(intReporte, intTabla, dFechaReporte) Then
            wbReporteHtml.Navigate("c:\test.html")
        Else
            Me.Close()
        End If
    End Sub

End Class
