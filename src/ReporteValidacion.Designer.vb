<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReporteValidacion
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReporteValidacion))
        Me.ReporteValidacionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rpvReporteGeneral = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.ReporteValidacionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rpvReporteGeneral
        '
        Me.rpvReporteGeneral.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "ReporteValidacion"
        ReportDataSource1.Value = Me.ReporteValidacionBindingSource
        Me.rpvReporteGeneral.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rpvReporteGeneral.LocalReport.ReportEmbeddedResource = "SCIP.ReporteValidacion.rdlc"
        Me.rpvReporteGeneral.Location = New System.Drawing.Point(0, 0)
        Me.rpvReporteGeneral.Name = "rpvReporteGeneral"
        Me.rpvReporteGeneral.Size = New System.Drawing.Size(864, 544)
        Me.rpvReporteGeneral.TabIndex = 1
        '
        'ReporteValidacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(864, 544)
        Me.Controls.Add(Me.rpvReporteGeneral)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ReporteValidacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reporte validación de consistencia"
        CType(Me.ReporteValidacionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rpvReporteGeneral As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReporteValidacionBindingSource As System.Windows.Forms.BindingSource
End Class
