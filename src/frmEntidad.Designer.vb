<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEntidad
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.cboEntidad = New System.Windows.Forms.ComboBox()
        Me.lblEntidad = New System.Windows.Forms.Label()
        Me.grvEntidad = New System.Windows.Forms.DataGridView()
        Me.btnActualizar = New System.Windows.Forms.Button()
        Me.cEntidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cCodigoEntidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tSiglaEntidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoEnvio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tDetalleEntidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cTipoEntidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cTipoPersona = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bEsEmisor = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.bEsAuditor = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.bFondoInversionAbierto = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.cSAFI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tSAFI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bEntidadSeleccionada = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dFechaCreacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grvEntidad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboEntidad
        '
        Me.cboEntidad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEntidad.FormattingEnabled = True
        Me.cboEntidad.Location = New System.Drawing.Point(61, 12)
        Me.cboEntidad.Name = "cboEntidad"
        Me.cboEntidad.Size = New System.Drawing.Size(508, 21)
        Me.cboEntidad.TabIndex = 0
        '
        'lblEntidad
        '
        Me.lblEntidad.AutoSize = True
        Me.lblEntidad.Location = New System.Drawing.Point(12, 15)
        Me.lblEntidad.Name = "lblEntidad"
        Me.lblEntidad.Size = New System.Drawing.Size(43, 13)
        Me.lblEntidad.TabIndex = 1
        Me.lblEntidad.Text = "Entidad"
        '
        'grvEntidad
        '
        Me.grvEntidad.AllowUserToAddRows = False
        Me.grvEntidad.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.grvEntidad.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grvEntidad.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.grvEntidad.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grvEntidad.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.grvEntidad.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grvEntidad.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cEntidad, Me.cCodigoEntidad, Me.tSiglaEntidad, Me.CodigoEnvio, Me.tDetalleEntidad, Me.cTipoEntidad, Me.cTipoPersona, Me.bEsEmisor, Me.bEsAuditor, Me.bFondoInversionAbierto, Me.cSAFI, Me.tSAFI, Me.bEntidadSeleccionada, Me.dFechaCreacion})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grvEntidad.DefaultCellStyle = DataGridViewCellStyle6
        Me.grvEntidad.Location = New System.Drawing.Point(15, 12)
        Me.grvEntidad.Name = "grvEntidad"
        Me.grvEntidad.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grvEntidad.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.grvEntidad.RowHeadersVisible = False
        Me.grvEntidad.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grvEntidad.Size = New System.Drawing.Size(554, 179)
        Me.grvEntidad.TabIndex = 2
        '
        'btnActualizar
        '
        Me.btnActualizar.Location = New System.Drawing.Point(228, 198)
        Me.btnActualizar.Name = "btnActualizar"
        Me.btnActualizar.Size = New System.Drawing.Size(75, 23)
        Me.btnActualizar.TabIndex = 3
        Me.btnActualizar.Text = "Actualizar"
        Me.btnActualizar.UseVisualStyleBackColor = True
        '
        'cEntidad
        '
        Me.cEntidad.DataPropertyName = "cEntidad"
        Me.cEntidad.HeaderText = "cEntidad"
        Me.cEntidad.Name = "cEntidad"
        Me.cEntidad.ReadOnly = True
        Me.cEntidad.Visible = False
        '
        'cCodigoEntidad
        '
        Me.cCodigoEntidad.DataPropertyName = "cCodigoEntidad"
        Me.cCodigoEntidad.HeaderText = "cCodigoEntidad"
        Me.cCodigoEntidad.Name = "cCodigoEntidad"
        Me.cCodigoEntidad.ReadOnly = True
        Me.cCodigoEntidad.Visible = False
        '
        'tSiglaEntidad
        '
        Me.tSiglaEntidad.DataPropertyName = "tSiglaEntidad"
        Me.tSiglaEntidad.FillWeight = 50.0!
        Me.tSiglaEntidad.HeaderText = "Sigla"
        Me.tSiglaEntidad.Name = "tSiglaEntidad"
        Me.tSiglaEntidad.ReadOnly = True
        Me.tSiglaEntidad.Width = 50
        '
        'CodigoEnvio
        '
        Me.CodigoEnvio.DataPropertyName = "CodigoEnvio"
        Me.CodigoEnvio.HeaderText = "Codigo Envio"
        Me.CodigoEnvio.Name = "CodigoEnvio"
        Me.CodigoEnvio.ReadOnly = True
        '
        'tDetalleEntidad
        '
        Me.tDetalleEntidad.DataPropertyName = "tDetalleEntidad"
        Me.tDetalleEntidad.FillWeight = 430.0!
        Me.tDetalleEntidad.HeaderText = "Descripción"
        Me.tDetalleEntidad.Name = "tDetalleEntidad"
        Me.tDetalleEntidad.ReadOnly = True
        Me.tDetalleEntidad.Width = 430
        '
        'cTipoEntidad
        '
        Me.cTipoEntidad.DataPropertyName = "cTipoEntidad"
        Me.cTipoEntidad.HeaderText = "cTipoEntidad"
        Me.cTipoEntidad.Name = "cTipoEntidad"
        Me.cTipoEntidad.ReadOnly = True
        Me.cTipoEntidad.Visible = False
        '
        'cTipoPersona
        '
        Me.cTipoPersona.DataPropertyName = "cTipoPersona"
        Me.cTipoPersona.HeaderText = "cTipoPersona"
        Me.cTipoPersona.Name = "cTipoPersona"
        Me.cTipoPersona.ReadOnly = True
        Me.cTipoPersona.Visible = False
        '
        'bEsEmisor
        '
        Me.bEsEmisor.DataPropertyName = "bEsEmisor"
        Me.bEsEmisor.HeaderText = "bEsEmisor"
        Me.bEsEmisor.Name = "bEsEmisor"
        Me.bEsEmisor.ReadOnly = True
        Me.bEsEmisor.Visible = False
        '
        'bEsAuditor
        '
        Me.bEsAuditor.DataPropertyName = "bEsAuditor"
        Me.bEsAuditor.HeaderText = "bEsAuditor"
        Me.bEsAuditor.Name = "bEsAuditor"
        Me.bEsAuditor.ReadOnly = True
        Me.bEsAuditor.Visible = False
        '
        'bFondoInversionAbierto
        '
        Me.bFondoInversionAbierto.DataPropertyName = "bFondoInversionAbierto"
        Me.bFondoInversionAbierto.HeaderText = "bFondoInversionAbierto"
        Me.bFondoInversionAbierto.Name = "bFondoInversionAbierto"
        Me.bFondoInversionAbierto.ReadOnly = True
        Me.bFondoInversionAbierto.Visible = False
        '
        'cSAFI
        '
        Me.cSAFI.DataPropertyName = "cSAFI"
        Me.cSAFI.HeaderText = "cSAFI"
        Me.cSAFI.Name = "cSAFI"
        Me.cSAFI.ReadOnly = True
        Me.cSAFI.Visible = False
        '
        'tSAFI
        '
        Me.tSAFI.DataPropertyName = "tSAFI"
        Me.tSAFI.HeaderText = "tSAFI"
        Me.tSAFI.Name = "tSAFI"
        Me.tSAFI.ReadOnly = True
        Me.tSAFI.Visible = False
        '
        'bEntidadSeleccionada
        '
        Me.bEntidadSeleccionada.DataPropertyName = "bEntidadSeleccionada"
        Me.bEntidadSeleccionada.HeaderText = "bEntidadSeleccionada"
        Me.bEntidadSeleccionada.Name = "bEntidadSeleccionada"
        Me.bEntidadSeleccionada.ReadOnly = True
        Me.bEntidadSeleccionada.Visible = False
        '
        'dFechaCreacion
        '
        Me.dFechaCreacion.DataPropertyName = "dFechaCreacion"
        Me.dFechaCreacion.FillWeight = 70.0!
        Me.dFechaCreacion.HeaderText = "Fecha"
        Me.dFechaCreacion.Name = "dFechaCreacion"
        Me.dFechaCreacion.ReadOnly = True
        Me.dFechaCreacion.Width = 70
        '
        'frmEntidad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(585, 233)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnActualizar)
        Me.Controls.Add(Me.lblEntidad)
        Me.Controls.Add(Me.cboEntidad)
        Me.Controls.Add(Me.grvEntidad)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEntidad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seleccione a la Entidad a que pertenece!!!"
        CType(Me.grvEntidad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboEntidad As System.Windows.Forms.ComboBox
    Friend WithEvents lblEntidad As System.Windows.Forms.Label
    Friend WithEvents grvEntidad As System.Windows.Forms.DataGridView
    Friend WithEvents btnActualizar As System.Windows.Forms.Button
    Friend WithEvents cEntidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cCodigoEntidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tSiglaEntidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoEnvio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tDetalleEntidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cTipoEntidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cTipoPersona As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bEsEmisor As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents bEsAuditor As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents bFondoInversionAbierto As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents cSAFI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tSAFI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bEntidadSeleccionada As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents dFechaCreacion As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
