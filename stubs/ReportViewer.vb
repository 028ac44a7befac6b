' Stand-in for Microsoft.Reporting.WinForms (the ReportViewer control), which no package serves here.
' It is no report renderer: the .rdlc names it is given are kept, not read; RefreshReport shows the
' parameters it was given and the rows of its first data source (a BindingSource or a DataTable).
Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
        Remote
    End Enum

    Public Class ReportParameter
        Public Property Name As String
        Public Property Value As String

        ''' <summary>
        ''' The visible argument is ignored in this stub, unlike the real ReportParameter, which
        ''' keeps it in Visible.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal value As String, ByVal visible As Boolean)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public ReadOnly Property Parameters As New List(Of ReportParameter)
        Public Property ReportEmbeddedResource As String
        Public Property ReportPath As String

        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            For Each p As ReportParameter In parameters
                If p Is Nothing Then Continue For
                Me.Parameters.RemoveAll(Function(x) x.Name = p.Name)
                Me.Parameters.Add(p)
            Next
        End Sub

        ''' <summary>
        ''' Refresh does nothing in this stub, unlike the real LocalReport, which reprocesses the
        ''' report.
        ''' </summary>
        Public Sub Refresh()
        End Sub

        Public Sub ReleaseSandboxAppDomain()
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Public Property ProcessingMode As ProcessingMode
        Public ReadOnly lblParametros As New Label With {.Dock = DockStyle.Top, .AutoSize = True}
        Public ReadOnly grdDatos As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

        Public Sub New()
            Controls.Add(grdDatos)
            Controls.Add(lblParametros)
        End Sub

        Public Sub RefreshReport()
            lblParametros.Text = String.Join(Environment.NewLine, LocalReport.Parameters.Select(Function(p) p.Name & ": " & p.Value))
            grdDatos.DataSource = If(LocalReport.DataSources.Count > 0, LocalReport.DataSources(0).Value, Nothing)
        End Sub
    End Class
End Namespace
