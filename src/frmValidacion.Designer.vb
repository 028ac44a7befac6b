<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmValidacion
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmValidacion))
        Me.gbValidacion = New System.Windows.Forms.GroupBox()
        Me.dgvValidacion = New System.Windows.Forms.DataGridView()
        Me.Imagen = New System.Windows.Forms.DataGridViewImageColumn()
        Me.NombreArchivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreTabla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescripcionError = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetalleError = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gbSeguridad = New System.Windows.Forms.GroupBox()
        Me.btnExportar = New System.Windows.Forms.Button()
        Me.btnDescomprimir = New System.Windows.Forms.Button()
        Me.btnComprimir = New System.Windows.Forms.Button()
        Me.bgwValidacion = New System.ComponentModel.BackgroundWorker()
        Me.pbReporte = New System.Windows.Forms.PictureBox()
        Me.pbxValidacion = New System.Windows.Forms.PictureBox()
        Me.gbValidacion.SuspendLayout()
        CType(Me.dgvValidacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSeguridad.SuspendLayout()
        CType(Me.pbReporte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxValidacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbValidacion
        '
        Me.gbValidacion.Controls.Add(Me.pbxValidacion)
        Me.gbValidacion.Controls.Add(Me.dgvValidacion)
        Me.gbValidacion.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.gbValidacion.Location = New System.Drawing.Point(4, 12)
        Me.gbValidacion.Name = "gbValidacion"
        Me.gbValidacion.Size = New System.Drawing.Size(776, 457)
        Me.gbValidacion.TabIndex = 0
        Me.gbValidacion.TabStop = False
        Me.gbValidacion.Text = "Validación de Archivos cargados a la base de Datos."
        '
        'dgvValidacion
        '
        Me.dgvValidacion.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.dgvValidacion.AllowUserToAddRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvValidacion.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvValidacion.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.dgvValidacion.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvValidacion.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvValidacion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvValidacion.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Imagen, Me.NombreArchivo, Me.NombreTabla, Me.DescripcionError, Me.DetalleError, Me.Tipo})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvValidacion.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvValidacion.Location = New System.Drawing.Point(6, 19)
        Me.dgvValidacion.Name = "dgvValidacion"
        Me.dgvValidacion.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvValidacion.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvValidacion.RowHeadersVisible = False
        Me.dgvValidacion.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvValidacion.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvValidacion.Size = New System.Drawing.Size(764, 432)
        Me.dgvValidacion.TabIndex = 0
        '
        'Imagen
        '
        Me.Imagen.DataPropertyName = "Imagen"
        Me.Imagen.FillWeight = 29.98696!
        Me.Imagen.HeaderText = "Estado"
        Me.Imagen.Name = "Imagen"
        Me.Imagen.ReadOnly = True
        Me.Imagen.Width = 46
        '
        'NombreArchivo
        '
        Me.NombreArchivo.DataPropertyName = "NombreArchivo"
        Me.NombreArchivo.FillWeight = 70.45974!
        Me.NombreArchivo.HeaderText = "Nombre Archivo"
        Me.NombreArchivo.Name = "NombreArchivo"
        Me.NombreArchivo.ReadOnly = True
        Me.NombreArchivo.Width = 108
        '
        'NombreTabla
        '
        Me.NombreTabla.DataPropertyName = "NombreTabla"
        Me.NombreTabla.FillWeight = 65.40816!
        Me.NombreTabla.HeaderText = "Nombre Tabla"
        Me.NombreTabla.Name = "NombreTabla"
        Me.NombreTabla.ReadOnly = True
        '
        'DescripcionError
        '
        Me.DescripcionError.DataPropertyName = "DescripcionError"
        Me.DescripcionError.FillWeight = 219.7241!
        Me.DescripcionError.HeaderText = "Descripción"
        Me.DescripcionError.Name = "DescripcionError"
        Me.DescripcionError.ReadOnly = True
        Me.DescripcionError.Width = 276
        '
        'DetalleError
        '
        Me.DetalleError.DataPropertyName = "DetalleError"
        Me.DetalleError.FillWeight = 114.421!
        Me.DetalleError.HeaderText = "Descripción Error"
        Me.DetalleError.Name = "DetalleError"
        Me.DetalleError.ReadOnly = True
        Me.DetalleError.Width = 210
        '
        'Tipo
        '
        Me.Tipo.DataPropertyName = "Tipo"
        Me.Tipo.HeaderText = "Tipo"
        Me.Tipo.Name = "Tipo"
        Me.Tipo.ReadOnly = True
        Me.Tipo.Visible = False
        Me.Tipo.Width = 53
        '
        'gbSeguridad
        '
        Me.gbSeguridad.Controls.Add(Me.btnExportar)
        Me.gbSeguridad.Controls.Add(Me.pbReporte)
        Me.gbSeguridad.Controls.Add(Me.btnDescomprimir)
        Me.gbSeguridad.Controls.Add(Me.btnComprimir)
        Me.gbSeguridad.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.gbSeguridad.Location = New System.Drawing.Point(4, 475)
        Me.gbSeguridad.Name = "gbSeguridad"
        Me.gbSeguridad.Size = New System.Drawing.Size(776, 51)
        Me.gbSeguridad.TabIndex = 1
        Me.gbSeguridad.TabStop = False
        Me.gbSeguridad.Text = "Compresión y cifrado de archivos"
        '
        'btnExportar
        '
        Me.btnExportar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnExportar.Location = New System.Drawing.Point(273, 21)
        Me.btnExportar.Name = "btnExportar"
        Me.btnExportar.Size = New System.Drawing.Size(79, 23)
        Me.btnExportar.TabIndex = 3
        Me.btnExportar.Text = "Exportar"
        Me.btnExportar.UseVisualStyleBackColor = True
        '
        'btnDescomprimir
        '
        Me.btnDescomprimir.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnDescomprimir.Location = New System.Drawing.Point(542, 21)
        Me.btnDescomprimir.Name = "btnDescomprimir"
        Me.btnDescomprimir.Size = New System.Drawing.Size(88, 23)
        Me.btnDescomprimir.TabIndex = 1
        Me.btnDescomprimir.Text = "Descomprimir"
        Me.btnDescomprimir.UseVisualStyleBackColor = True
        Me.btnDescomprimir.Visible = False
        '
        'btnComprimir
        '
        Me.btnComprimir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComprimir.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnComprimir.Location = New System.Drawing.Point(411, 21)
        Me.btnComprimir.Name = "btnComprimir"
        Me.btnComprimir.Size = New System.Drawing.Size(109, 23)
        Me.btnComprimir.TabIndex = 0
        Me.btnComprimir.Text = "Generar Archivo"
        Me.btnComprimir.UseVisualStyleBackColor = True
        Me.btnComprimir.Visible = False
        '
        'bgwValidacion
        '
        '
        'pbReporte
        '
        Me.pbReporte.BackgroundImage = CType(resources.GetObject("pbReporte.BackgroundImage"), System.Drawing.Image)
        Me.pbReporte.ErrorImage = CType(resources.GetObject("pbReporte.ErrorImage"), System.Drawing.Image)
        Me.pbReporte.Image = CType(resources.GetObject("pbReporte.Image"), System.Drawing.Image)
        Me.pbReporte.InitialImage = CType(resources.GetObject("pbReporte.InitialImage"), System.Drawing.Image)
        Me.pbReporte.Location = New System.Drawing.Point(365, 15)
        Me.pbReporte.Name = "pbReporte"
        Me.pbReporte.Size = New System.Drawing.Size(33, 32)
        Me.pbReporte.TabIndex = 2
        Me.pbReporte.TabStop = False
        Me.pbReporte.Visible = False
        '
        'pbxValidacion
        '
        Me.pbxValidacion.BackColor = System.Drawing.Color.White
        Me.pbxValidacion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbxValidacion.Image = My.Resources.Resources.Procesando
        Me.pbxValidacion.Location = New System.Drawing.Point(243, 179)
        Me.pbxValidacion.Name = "pbxValidacion"
        Me.pbxValidacion.Size = New System.Drawing.Size(263, 75)
        Me.pbxValidacion.TabIndex = 1
        Me.pbxValidacion.TabStop = False
        '
        'frmValidacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(784, 530)
        Me.Controls.Add(Me.gbSeguridad)
        Me.Controls.Add(Me.gbValidacion)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmValidacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Validación de los archivos cargados"
        Me.gbValidacion.ResumeLayout(False)
        CType(Me.dgvValidacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSeguridad.ResumeLayout(False)
        CType(Me.pbReporte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxValidacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbValidacion As System.Windows.Forms.GroupBox
    Friend WithEvents dgvValidacion As System.Windows.Forms.DataGridView
    Friend WithEvents gbSeguridad As System.Windows.Forms.GroupBox
    Friend WithEvents btnComprimir As System.Windows.Forms.Button
    Friend WithEvents btnDescomprimir As System.Windows.Forms.Button
    Friend WithEvents pbReporte As System.Windows.Forms.PictureBox
    Friend WithEvents Imagen As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents NombreArchivo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreTabla As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescripcionError As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetalleError As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bgwValidacion As System.ComponentModel.BackgroundWorker
    Friend WithEvents pbxValidacion As System.Windows.Forms.PictureBox
    Friend WithEvents btnExportar As System.Windows.Forms.Button
End Class
