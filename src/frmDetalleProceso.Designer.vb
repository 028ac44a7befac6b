<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDetalleProceso
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDetalleProceso))
        Me.gpbDetalleProceso = New System.Windows.Forms.GroupBox
        Me.rtxtArchivosProcesados = New System.Windows.Forms.RichTextBox
        Me.grvArchivoProcesado = New System.Windows.Forms.DataGridView
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.rtbInformacion = New System.Windows.Forms.RichTextBox
        Me.Enviado = New System.Windows.Forms.DataGridViewImageColumn
        Me.tArchivo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tEntidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tGrupo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gpbDetalleProceso.SuspendLayout()
        CType(Me.grvArchivoProcesado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbDetalleProceso
        '
        Me.gpbDetalleProceso.Controls.Add(Me.rtbInformacion)
        Me.gpbDetalleProceso.Controls.Add(Me.rtxtArchivosProcesados)
        Me.gpbDetalleProceso.Controls.Add(Me.grvArchivoProcesado)
        Me.gpbDetalleProceso.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.gpbDetalleProceso.Location = New System.Drawing.Point(12, 12)
        Me.gpbDetalleProceso.Name = "gpbDetalleProceso"
        Me.gpbDetalleProceso.Size = New System.Drawing.Size(529, 259)
        Me.gpbDetalleProceso.TabIndex = 2
        Me.gpbDetalleProceso.TabStop = False
        Me.gpbDetalleProceso.Text = "Resumen de los archivos procesados"
        '
        'rtxtArchivosProcesados
        '
        Me.rtxtArchivosProcesados.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.rtxtArchivosProcesados.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtArchivosProcesados.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtArchivosProcesados.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.rtxtArchivosProcesados.Location = New System.Drawing.Point(6, 165)
        Me.rtxtArchivosProcesados.Name = "rtxtArchivosProcesados"
        Me.rtxtArchivosProcesados.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rtxtArchivosProcesados.Size = New System.Drawing.Size(517, 36)
        Me.rtxtArchivosProcesados.TabIndex = 39
        Me.rtxtArchivosProcesados.TabStop = False
        Me.rtxtArchivosProcesados.Text = "Archivos procesados"
        Me.rtxtArchivosProcesados.WordWrap = False
        '
        'grvArchivoProcesado
        '
        Me.grvArchivoProcesado.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.grvArchivoProcesado.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.grvArchivoProcesado.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grvArchivoProcesado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grvArchivoProcesado.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.grvArchivoProcesado.BackgroundColor = System.Drawing.SystemColors.Window
        Me.grvArchivoProcesado.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grvArchivoProcesado.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Enviado, Me.tArchivo, Me.tEntidad, Me.tGrupo})
        Me.grvArchivoProcesado.Location = New System.Drawing.Point(6, 19)
        Me.grvArchivoProcesado.Name = "grvArchivoProcesado"
        Me.grvArchivoProcesado.RowHeadersVisible = False
        Me.grvArchivoProcesado.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grvArchivoProcesado.Size = New System.Drawing.Size(517, 140)
        Me.grvArchivoProcesado.TabIndex = 0
        '
        'btnAceptar
        '
        Me.btnAceptar.Image = My.Resources.Resources.button_ok
        Me.btnAceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAceptar.Location = New System.Drawing.Point(227, 277)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(68, 23)
        Me.btnAceptar.TabIndex = 4
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'rtbInformacion
        '
        Me.rtbInformacion.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.rtbInformacion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbInformacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbInformacion.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.rtbInformacion.Location = New System.Drawing.Point(6, 205)
        Me.rtbInformacion.Name = "rtbInformacion"
        Me.rtbInformacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rtbInformacion.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbInformacion.Size = New System.Drawing.Size(517, 48)
        Me.rtbInformacion.TabIndex = 40
        Me.rtbInformacion.TabStop = False
        Me.rtbInformacion.Text = resources.GetString("rtbInformacion.Text")
        Me.rtbInformacion.WordWrap = False
        '
        'Enviado
        '
        Me.Enviado.DataPropertyName = "Enviado"
        Me.Enviado.HeaderText = "Fue enviado"
        Me.Enviado.Name = "Enviado"
        Me.Enviado.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Enviado.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Enviado.Width = 89
        '
        'tArchivo
        '
        Me.tArchivo.DataPropertyName = "tArchivo"
        Me.tArchivo.HeaderText = "Archivo"
        Me.tArchivo.Name = "tArchivo"
        Me.tArchivo.Width = 200
        '
        'tEntidad
        '
        Me.tEntidad.DataPropertyName = "tEntidad"
        Me.tEntidad.HeaderText = "Entidad"
        Me.tEntidad.Name = "tEntidad"
        Me.tEntidad.Width = 98
        '
        'tGrupo
        '
        Me.tGrupo.DataPropertyName = "tGrupo"
        Me.tGrupo.HeaderText = "Grupo"
        Me.tGrupo.Name = "tGrupo"
        Me.tGrupo.Width = 127
        '
        'frmDetalleProceso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 302)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.gpbDetalleProceso)
        Me.Name = "frmDetalleProceso"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Detalle del envío"
        Me.gpbDetalleProceso.ResumeLayout(False)
        CType(Me.grvArchivoProcesado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbDetalleProceso As System.Windows.Forms.GroupBox
    Friend WithEvents rtxtArchivosProcesados As System.Windows.Forms.RichTextBox
    Friend WithEvents grvArchivoProcesado As System.Windows.Forms.DataGridView
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents rtbInformacion As System.Windows.Forms.RichTextBox
    Friend WithEvents Enviado As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents tArchivo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tEntidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tGrupo As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
