<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSituacionPatrimonial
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
        Me.rpvSituacionPatrimonial = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsArchivos = New SCIP.dsArchivos()
        Me.SituacionPatrimonialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsArchivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SituacionPatrimonialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rpvSituacionPatrimonial
        '
        Me.rpvSituacionPatrimonial.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "SituacionPatrimonial"
        ReportDataSource1.Value = Me.SituacionPatrimonialBindingSource
        Me.rpvSituacionPatrimonial.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rpvSituacionPatrimonial.LocalReport.ReportEmbeddedResource = "SCIP.SituacionPatrimonial.rdlc"
        Me.rpvSituacionPatrimonial.Location = New System.Drawing.Point(0, 0)
        Me.rpvSituacionPatrimonial.Name = "rpvSituacionPatrimonial"
        Me.rpvSituacionPatrimonial.Size = New System.Drawing.Size(918, 500)
        Me.rpvSituacionPatrimonial.TabIndex = 1
        '
        'dsArchivos
        '
        Me.dsArchivos.DataSetName = "dsArchivos"
        Me.dsArchivos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SituacionPatrimonialBindingSource
        '
        Me.SituacionPatrimonialBindingSource.DataMember = "SituacionPatrimonial"
        Me.SituacionPatrimonialBindingSource.DataSource = Me.dsArchivos
        '
        'frmSituacionPatrimonial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(918, 500)
        Me.Controls.Add(Me.rpvSituacionPatrimonial)
        Me.Name = "frmSituacionPatrimonial"
        Me.Text = "frmSituacionPatrimonial"
        CType(Me.dsArchivos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SituacionPatrimonialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents rpvSituacionPatrimonial As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents SituacionPatrimonialBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsArchivos As SCIP.dsArchivos
End Class
