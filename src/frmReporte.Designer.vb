<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporte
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
        Dim dsReportes As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReporte))
        Me.dsArchivosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewerArchivos = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.btnEnviar = New System.Windows.Forms.Button()
        Me.btnVerReporte = New System.Windows.Forms.Button()
        Me.mstReporte = New System.Windows.Forms.MenuStrip()
        Me.bgwEnvio = New System.ComponentModel.BackgroundWorker()
        Me.pbxEnvio = New System.Windows.Forms.PictureBox()
        Me.dsArchivos = New SCIP.dsArchivos()
        Me.ReporteValidacionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsArchivosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEnvio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsArchivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReporteValidacionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dsArchivosBindingSource
        '
        Me.dsArchivosBindingSource.DataMember = "Envios"
        Me.dsArchivosBindingSource.DataSource = GetType(SCIP.dsArchivos)
        '
        'ReportViewerArchivos
        '
        Me.ReportViewerArchivos.Dock = System.Windows.Forms.DockStyle.Fill
        dsReportes.Name = "dsReporte"
        dsReportes.Value = Me.dsArchivosBindingSource
        Me.ReportViewerArchivos.LocalReport.DataSources.Add(dsReportes)
        Me.ReportViewerArchivos.LocalReport.ReportEmbeddedResource = "SCIP.rptReporte.rdlc"
        Me.ReportViewerArchivos.Location = New System.Drawing.Point(0, 24)
        Me.ReportViewerArchivos.Name = "ReportViewerArchivos"
        Me.ReportViewerArchivos.Size = New System.Drawing.Size(696, 609)
        Me.ReportViewerArchivos.TabIndex = 0
        '
        'btnEnviar
        '
        Me.btnEnviar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnviar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnEnviar.Image = CType(resources.GetObject("btnEnviar.Image"), System.Drawing.Image)
        Me.btnEnviar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnviar.Location = New System.Drawing.Point(192, 0)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(110, 24)
        Me.btnEnviar.TabIndex = 1
        Me.btnEnviar.Text = "Enviar Archivo"
        Me.btnEnviar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnviar.UseVisualStyleBackColor = True
        '
        'btnVerReporte
        '
        Me.btnVerReporte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVerReporte.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnVerReporte.Image = CType(resources.GetObject("btnVerReporte.Image"), System.Drawing.Image)
        Me.btnVerReporte.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVerReporte.Location = New System.Drawing.Point(377, 0)
        Me.btnVerReporte.Name = "btnVerReporte"
        Me.btnVerReporte.Size = New System.Drawing.Size(98, 24)
        Me.btnVerReporte.TabIndex = 2
        Me.btnVerReporte.Text = "Ver reporte"
        Me.btnVerReporte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVerReporte.UseVisualStyleBackColor = True
        Me.btnVerReporte.UseWaitCursor = True
        '
        'mstReporte
        '
        Me.mstReporte.Location = New System.Drawing.Point(0, 0)
        Me.mstReporte.Name = "mstReporte"
        Me.mstReporte.Size = New System.Drawing.Size(696, 24)
        Me.mstReporte.TabIndex = 3
        Me.mstReporte.Text = "MenuStrip1"
        '
        'pbxEnvio
        '
        Me.pbxEnvio.BackColor = System.Drawing.Color.White
        Me.pbxEnvio.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbxEnvio.Image = My.Resources.Procesando
        Me.pbxEnvio.Location = New System.Drawing.Point(202, 282)
        Me.pbxEnvio.Name = "pbxEnvio"
        Me.pbxEnvio.Size = New System.Drawing.Size(293, 69)
        Me.pbxEnvio.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbxEnvio.TabIndex = 5
        Me.pbxEnvio.TabStop = False
        Me.pbxEnvio.Visible = False
        '
        'dsArchivos
        '
        Me.dsArchivos.DataSetName = "dsArchivos"
        Me.dsArchivos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReporteValidacionBindingSource
        '
        Me.ReporteValidacionBindingSource.DataMember = "ReporteValidacion"
        Me.ReporteValidacionBindingSource.DataSource = Me.dsArchivos
        '
        'frmReporte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(696, 633)
        Me.Controls.Add(Me.pbxEnvio)
        Me.Controls.Add(Me.btnVerReporte)
        Me.Controls.Add(Me.btnEnviar)
        Me.Controls.Add(Me.ReportViewerArchivos)
        Me.Controls.Add(Me.mstReporte)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mstReporte
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReporte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reporte de los archivos de envío"
        CType(Me.dsArchivosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEnvio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsArchivos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReporteValidacionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dsArchivosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnEnviar As System.Windows.Forms.Button
    Private WithEvents ReportViewerArchivos As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents btnVerReporte As System.Windows.Forms.Button
    Friend WithEvents mstReporte As System.Windows.Forms.MenuStrip
    Friend WithEvents bgwEnvio As System.ComponentModel.BackgroundWorker
    Friend WithEvents pbxEnvio As System.Windows.Forms.PictureBox
    Friend WithEvents ReporteValidacionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsArchivos As SCIP.dsArchivos
End Class
