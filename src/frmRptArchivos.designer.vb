<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptArchivos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptArchivos))
        Me.cboTipoReporte = New System.Windows.Forms.ComboBox()
        Me.gbReporteArchivos = New System.Windows.Forms.GroupBox()
        Me.lblReporte = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnVerificaConsulta = New System.Windows.Forms.Button()
        Me.cboTablaReporte = New System.Windows.Forms.ComboBox()
        Me.lblTablaReporte = New System.Windows.Forms.Label()
        Me.epReporteTabla = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.mcFechaReporte = New System.Windows.Forms.MonthCalendar()
        Me.gbReporteArchivos.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.epReporteTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboTipoReporte
        '
        Me.cboTipoReporte.FormattingEnabled = True
        Me.cboTipoReporte.Location = New System.Drawing.Point(97, 30)
        Me.cboTipoReporte.Name = "cboTipoReporte"
        Me.cboTipoReporte.Size = New System.Drawing.Size(800, 21)
        Me.cboTipoReporte.TabIndex = 0
        '
        'gbReporteArchivos
        '
        Me.gbReporteArchivos.Controls.Add(Me.lblReporte)
        Me.gbReporteArchivos.Controls.Add(Me.cboTipoReporte)
        Me.gbReporteArchivos.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.gbReporteArchivos.Location = New System.Drawing.Point(12, 2)
        Me.gbReporteArchivos.Name = "gbReporteArchivos"
        Me.gbReporteArchivos.Size = New System.Drawing.Size(916, 61)
        Me.gbReporteArchivos.TabIndex = 1
        Me.gbReporteArchivos.TabStop = False
        Me.gbReporteArchivos.Text = "Opciones de Reporte"
        '
        'lblReporte
        '
        Me.lblReporte.AutoSize = True
        Me.lblReporte.Location = New System.Drawing.Point(7, 30)
        Me.lblReporte.Name = "lblReporte"
        Me.lblReporte.Size = New System.Drawing.Size(84, 13)
        Me.lblReporte.TabIndex = 1
        Me.lblReporte.Text = "Tipo de Reporte"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.mcFechaReporte)
        Me.GroupBox2.Controls.Add(Me.btnVerificaConsulta)
        Me.GroupBox2.Controls.Add(Me.cboTablaReporte)
        Me.GroupBox2.Controls.Add(Me.lblTablaReporte)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox2.Location = New System.Drawing.Point(12, 69)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(916, 255)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Datos de generales del Reporte"
        '
        'btnVerificaConsulta
        '
        Me.btnVerificaConsulta.Location = New System.Drawing.Point(373, 221)
        Me.btnVerificaConsulta.Name = "btnVerificaConsulta"
        Me.btnVerificaConsulta.Size = New System.Drawing.Size(120, 23)
        Me.btnVerificaConsulta.TabIndex = 11
        Me.btnVerificaConsulta.Text = "Verifica Consulta"
        Me.btnVerificaConsulta.UseVisualStyleBackColor = True
        '
        'cboTablaReporte
        '
        Me.cboTablaReporte.FormattingEnabled = True
        Me.cboTablaReporte.Location = New System.Drawing.Point(107, 14)
        Me.cboTablaReporte.Name = "cboTablaReporte"
        Me.cboTablaReporte.Size = New System.Drawing.Size(790, 21)
        Me.cboTablaReporte.TabIndex = 12
        '
        'lblTablaReporte
        '
        Me.lblTablaReporte.AutoSize = True
        Me.lblTablaReporte.Location = New System.Drawing.Point(6, 16)
        Me.lblTablaReporte.Name = "lblTablaReporte"
        Me.lblTablaReporte.Size = New System.Drawing.Size(100, 13)
        Me.lblTablaReporte.TabIndex = 2
        Me.lblTablaReporte.Text = "Tablas del Reporte:"
        '
        'epReporteTabla
        '
        Me.epReporteTabla.ContainerControl = Me
        '
        'mcFechaReporte
        '
        Me.mcFechaReporte.Location = New System.Drawing.Point(329, 47)
        Me.mcFechaReporte.Name = "mcFechaReporte"
        Me.mcFechaReporte.TabIndex = 13
        '
        'frmRptArchivos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(940, 336)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.gbReporteArchivos)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRptArchivos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Formulario de Reportes de los archivos"
        Me.gbReporteArchivos.ResumeLayout(False)
        Me.gbReporteArchivos.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.epReporteTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboTipoReporte As System.Windows.Forms.ComboBox
    Friend WithEvents gbReporteArchivos As System.Windows.Forms.GroupBox
    Friend WithEvents lblReporte As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTablaReporte As System.Windows.Forms.Label
    Friend WithEvents epReporteTabla As System.Windows.Forms.ErrorProvider
    Friend WithEvents cboTablaReporte As System.Windows.Forms.ComboBox
    Friend WithEvents btnVerificaConsulta As System.Windows.Forms.Button
    Friend WithEvents mcFechaReporte As System.Windows.Forms.MonthCalendar

End Class
