<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporteFecha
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.mcFechaReporte = New System.Windows.Forms.MonthCalendar()
        Me.btnVerificaConsulta = New System.Windows.Forms.Button()
        Me.lblTablaReporte = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.mcFechaReporte)
        Me.GroupBox2.Controls.Add(Me.btnVerificaConsulta)
        Me.GroupBox2.Controls.Add(Me.lblTablaReporte)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox2.Location = New System.Drawing.Point(5, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(259, 229)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reportes"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(130, 195)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 23)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Cancelar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'mcFechaReporte
        '
        Me.mcFechaReporte.Location = New System.Drawing.Point(16, 31)
        Me.mcFechaReporte.Name = "mcFechaReporte"
        Me.mcFechaReporte.TabIndex = 13
        '
        'btnVerificaConsulta
        '
        Me.btnVerificaConsulta.Location = New System.Drawing.Point(7, 196)
        Me.btnVerificaConsulta.Name = "btnVerificaConsulta"
        Me.btnVerificaConsulta.Size = New System.Drawing.Size(120, 23)
        Me.btnVerificaConsulta.TabIndex = 11
        Me.btnVerificaConsulta.Text = "Consultar"
        Me.btnVerificaConsulta.UseVisualStyleBackColor = True
        '
        'lblTablaReporte
        '
        Me.lblTablaReporte.AutoSize = True
        Me.lblTablaReporte.Location = New System.Drawing.Point(7, 16)
        Me.lblTablaReporte.Name = "lblTablaReporte"
        Me.lblTablaReporte.Size = New System.Drawing.Size(98, 13)
        Me.lblTablaReporte.TabIndex = 2
        Me.lblTablaReporte.Text = "Reporte a la  fecha"
        '
        'frmReporteFecha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(271, 247)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "frmReporteFecha"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents mcFechaReporte As System.Windows.Forms.MonthCalendar
    Friend WithEvents btnVerificaConsulta As System.Windows.Forms.Button
    Friend WithEvents lblTablaReporte As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
