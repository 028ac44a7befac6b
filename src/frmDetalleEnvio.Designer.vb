<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDetalleEnvio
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDetalleEnvio))
        Me.lblDeseaContinuar = New System.Windows.Forms.Label
        Me.btnSi = New System.Windows.Forms.Button
        Me.btnNo = New System.Windows.Forms.Button
        Me.grvDetalleEnvio = New System.Windows.Forms.DataGridView
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.gpbDetalleEnvio = New System.Windows.Forms.GroupBox
        Me.tPeriodicidades = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tArchivosEncontrados = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tArchivosNoEncontrados = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tEntidades = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.grvDetalleEnvio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbDetalleEnvio.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDeseaContinuar
        '
        Me.lblDeseaContinuar.AutoSize = True
        Me.lblDeseaContinuar.Location = New System.Drawing.Point(131, 221)
        Me.lblDeseaContinuar.Name = "lblDeseaContinuar"
        Me.lblDeseaContinuar.Size = New System.Drawing.Size(242, 13)
        Me.lblDeseaContinuar.TabIndex = 1
        Me.lblDeseaContinuar.Text = "¿ Desea continuar con el proceso de validación ?"
        '
        'btnSi
        '
        Me.btnSi.Image = My.Resources.Resources.button_ok
        Me.btnSi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSi.Location = New System.Drawing.Point(421, 221)
        Me.btnSi.Name = "btnSi"
        Me.btnSi.Size = New System.Drawing.Size(47, 23)
        Me.btnSi.TabIndex = 2
        Me.btnSi.Text = "Si"
        Me.btnSi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSi.UseVisualStyleBackColor = True
        '
        'btnNo
        '
        Me.btnNo.Image = My.Resources.Resources.button_cancel
        Me.btnNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNo.Location = New System.Drawing.Point(474, 221)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Size = New System.Drawing.Size(47, 23)
        Me.btnNo.TabIndex = 3
        Me.btnNo.Text = "No"
        Me.btnNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNo.UseVisualStyleBackColor = True
        '
        'grvDetalleEnvio
        '
        Me.grvDetalleEnvio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.grvDetalleEnvio.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.grvDetalleEnvio.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grvDetalleEnvio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grvDetalleEnvio.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.grvDetalleEnvio.BackgroundColor = System.Drawing.SystemColors.Window
        Me.grvDetalleEnvio.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grvDetalleEnvio.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tPeriodicidades, Me.tArchivosEncontrados, Me.tArchivosNoEncontrados, Me.tEntidades})
        Me.grvDetalleEnvio.Location = New System.Drawing.Point(9, 19)
        Me.grvDetalleEnvio.Name = "grvDetalleEnvio"
        Me.grvDetalleEnvio.RowHeadersVisible = False
        Me.grvDetalleEnvio.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grvDetalleEnvio.Size = New System.Drawing.Size(645, 174)
        Me.grvDetalleEnvio.TabIndex = 0
        '
        'gpbDetalleEnvio
        '
        Me.gpbDetalleEnvio.Controls.Add(Me.grvDetalleEnvio)
        Me.gpbDetalleEnvio.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.gpbDetalleEnvio.Location = New System.Drawing.Point(12, 12)
        Me.gpbDetalleEnvio.Name = "gpbDetalleEnvio"
        Me.gpbDetalleEnvio.Size = New System.Drawing.Size(662, 202)
        Me.gpbDetalleEnvio.TabIndex = 0
        Me.gpbDetalleEnvio.TabStop = False
        Me.gpbDetalleEnvio.Text = "Resumen del detalle de los archivos existentes"
        '
        'tPeriodicidades
        '
        Me.tPeriodicidades.DataPropertyName = "tPeriodicidades"
        Me.tPeriodicidades.HeaderText = "Periodicidad"
        Me.tPeriodicidades.Name = "tPeriodicidades"
        Me.tPeriodicidades.Width = 142
        '
        'tArchivosEncontrados
        '
        Me.tArchivosEncontrados.DataPropertyName = "tArchivosEncontrados"
        Me.tArchivosEncontrados.HeaderText = "Archivo(s) encontrado(s)"
        Me.tArchivosEncontrados.Name = "tArchivosEncontrados"
        Me.tArchivosEncontrados.Width = 200
        '
        'tArchivosNoEncontrados
        '
        Me.tArchivosNoEncontrados.DataPropertyName = "tArchivosNoEncontrados"
        Me.tArchivosNoEncontrados.HeaderText = "Archivo(s) no encontrado(s)"
        Me.tArchivosNoEncontrados.Name = "tArchivosNoEncontrados"
        Me.tArchivosNoEncontrados.Width = 200
        '
        'tEntidades
        '
        Me.tEntidades.DataPropertyName = "tEntidades"
        Me.tEntidades.HeaderText = "Entidades"
        Me.tEntidades.Name = "tEntidades"
        Me.tEntidades.Width = 98
        '
        'frmDetalleEnvio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(686, 251)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbDetalleEnvio)
        Me.Controls.Add(Me.btnNo)
        Me.Controls.Add(Me.btnSi)
        Me.Controls.Add(Me.lblDeseaContinuar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDetalleEnvio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Información - Sistema de Captura de Información Periódica"
        CType(Me.grvDetalleEnvio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbDetalleEnvio.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDeseaContinuar As System.Windows.Forms.Label
    Friend WithEvents btnSi As System.Windows.Forms.Button
    Friend WithEvents btnNo As System.Windows.Forms.Button
    Friend WithEvents grvDetalleEnvio As System.Windows.Forms.DataGridView
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents gpbDetalleEnvio As System.Windows.Forms.GroupBox
    Friend WithEvents tPeriodicidades As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tArchivosEncontrados As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tArchivosNoEncontrados As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tEntidades As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
