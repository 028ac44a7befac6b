<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReseteaContrasenia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReseteaContrasenia))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gbCambiarContrasenia = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.gbResetearContrasenia = New System.Windows.Forms.GroupBox()
        Me.pbSeguridad = New System.Windows.Forms.PictureBox()
        Me.binUsuario = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.bsUsuario = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.txtPosicionActual = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbResetear = New System.Windows.Forms.ToolStripButton()
        Me.lblReseteaUsuario = New System.Windows.Forms.Label()
        Me.lblReseteaUsuarioT = New System.Windows.Forms.Label()
        Me.dgvUsuario = New System.Windows.Forms.DataGridView()
        Me.NombresPersona = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ApellidosPersona = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreUsuario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsuarioRol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Activo = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.gbInformacionUsuario = New System.Windows.Forms.GroupBox()
        Me.lblUsuario = New System.Windows.Forms.Label()
        Me.lblApellidos = New System.Windows.Forms.Label()
        Me.lblNombres = New System.Windows.Forms.Label()
        Me.lblNombresT = New System.Windows.Forms.Label()
        Me.lblApellidosT = New System.Windows.Forms.Label()
        Me.lblUsuarioT = New System.Windows.Forms.Label()
        Me.gbCambiarContrasenia.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbResetearContrasenia.SuspendLayout()
        CType(Me.pbSeguridad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.binUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.binUsuario.SuspendLayout()
        CType(Me.bsUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbInformacionUsuario.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbCambiarContrasenia
        '
        Me.gbCambiarContrasenia.Controls.Add(Me.PictureBox2)
        Me.gbCambiarContrasenia.Controls.Add(Me.PictureBox1)
        Me.gbCambiarContrasenia.Controls.Add(Me.gbResetearContrasenia)
        Me.gbCambiarContrasenia.Controls.Add(Me.gbInformacionUsuario)
        Me.gbCambiarContrasenia.ForeColor = System.Drawing.Color.Black
        Me.gbCambiarContrasenia.Location = New System.Drawing.Point(6, -1)
        Me.gbCambiarContrasenia.Name = "gbCambiarContrasenia"
        Me.gbCambiarContrasenia.Size = New System.Drawing.Size(659, 399)
        Me.gbCambiarContrasenia.TabIndex = 0
        Me.gbCambiarContrasenia.TabStop = False
        Me.gbCambiarContrasenia.Text = "Restablecer la contraseña de los usuarios con otra contraseña"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(598, 36)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 46)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(10, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(45, 50)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'gbResetearContrasenia
        '
        Me.gbResetearContrasenia.Controls.Add(Me.pbSeguridad)
        Me.gbResetearContrasenia.Controls.Add(Me.binUsuario)
        Me.gbResetearContrasenia.Controls.Add(Me.lblReseteaUsuario)
        Me.gbResetearContrasenia.Controls.Add(Me.lblReseteaUsuarioT)
        Me.gbResetearContrasenia.Controls.Add(Me.dgvUsuario)
        Me.gbResetearContrasenia.Location = New System.Drawing.Point(4, 104)
        Me.gbResetearContrasenia.Name = "gbResetearContrasenia"
        Me.gbResetearContrasenia.Size = New System.Drawing.Size(651, 291)
        Me.gbResetearContrasenia.TabIndex = 7
        Me.gbResetearContrasenia.TabStop = False
        Me.gbResetearContrasenia.Text = "Resetear la contraseña"
        '
        'pbSeguridad
        '
        Me.pbSeguridad.ErrorImage = CType(resources.GetObject("pbSeguridad.ErrorImage"), System.Drawing.Image)
        Me.pbSeguridad.Image = CType(resources.GetObject("pbSeguridad.Image"), System.Drawing.Image)
        Me.pbSeguridad.InitialImage = CType(resources.GetObject("pbSeguridad.InitialImage"), System.Drawing.Image)
        Me.pbSeguridad.Location = New System.Drawing.Point(579, 14)
        Me.pbSeguridad.Name = "pbSeguridad"
        Me.pbSeguridad.Size = New System.Drawing.Size(66, 50)
        Me.pbSeguridad.TabIndex = 9
        Me.pbSeguridad.TabStop = False
        '
        'binUsuario
        '
        Me.binUsuario.AddNewItem = Nothing
        Me.binUsuario.BindingSource = Me.bsUsuario
        Me.binUsuario.CountItem = Me.BindingNavigatorCountItem
        Me.binUsuario.CountItemFormat = "de {0}"
        Me.binUsuario.DeleteItem = Nothing
        Me.binUsuario.Dock = System.Windows.Forms.DockStyle.None
        Me.binUsuario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.binUsuario.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.txtPosicionActual, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.tsbResetear})
        Me.binUsuario.Location = New System.Drawing.Point(190, 38)
        Me.binUsuario.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.binUsuario.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.binUsuario.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.binUsuario.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.binUsuario.Name = "binUsuario"
        Me.binUsuario.PositionItem = Me.txtPosicionActual
        Me.binUsuario.Size = New System.Drawing.Size(219, 25)
        Me.binUsuario.TabIndex = 8
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.BackColor = System.Drawing.SystemColors.Window
        Me.BindingNavigatorCountItem.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(45, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'txtPosicionActual
        '
        Me.txtPosicionActual.AccessibleName = "txtPosicion"
        Me.txtPosicionActual.AutoSize = False
        Me.txtPosicionActual.Enabled = False
        Me.txtPosicionActual.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPosicionActual.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtPosicionActual.Name = "txtPosicionActual"
        Me.txtPosicionActual.Size = New System.Drawing.Size(50, 21)
        Me.txtPosicionActual.Text = "0"
        Me.txtPosicionActual.ToolTipText = "Posición Actual"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbResetear
        '
        Me.tsbResetear.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.tsbResetear.Image = CType(resources.GetObject("tsbResetear.Image"), System.Drawing.Image)
        Me.tsbResetear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbResetear.Name = "tsbResetear"
        Me.tsbResetear.Size = New System.Drawing.Size(95, 22)
        Me.tsbResetear.Text = "Restablecer"
        Me.tsbResetear.ToolTipText = "Restablece la contraseña del usuario seleccionado"
        Me.tsbResetear.Visible = False
        '
        'lblReseteaUsuario
        '
        Me.lblReseteaUsuario.AutoSize = True
        Me.lblReseteaUsuario.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReseteaUsuario.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblReseteaUsuario.Location = New System.Drawing.Point(327, 14)
        Me.lblReseteaUsuario.Name = "lblReseteaUsuario"
        Me.lblReseteaUsuario.Size = New System.Drawing.Size(43, 13)
        Me.lblReseteaUsuario.TabIndex = 7
        Me.lblReseteaUsuario.Text = "Usuario"
        '
        'lblReseteaUsuarioT
        '
        Me.lblReseteaUsuarioT.AutoSize = True
        Me.lblReseteaUsuarioT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReseteaUsuarioT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblReseteaUsuarioT.Location = New System.Drawing.Point(228, 13)
        Me.lblReseteaUsuarioT.Name = "lblReseteaUsuarioT"
        Me.lblReseteaUsuarioT.Size = New System.Drawing.Size(101, 13)
        Me.lblReseteaUsuarioT.TabIndex = 3
        Me.lblReseteaUsuarioT.Text = "Usuario (Login) :"
        '
        'dgvUsuario
        '
        Me.dgvUsuario.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvUsuario.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvUsuario.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvUsuario.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvUsuario.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NombresPersona, Me.ApellidosPersona, Me.NombreUsuario, Me.UsuarioRol, Me.Activo})
        Me.dgvUsuario.Location = New System.Drawing.Point(6, 74)
        Me.dgvUsuario.Name = "dgvUsuario"
        Me.dgvUsuario.RowHeadersWidth = 20
        Me.dgvUsuario.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvUsuario.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvUsuario.Size = New System.Drawing.Size(639, 211)
        Me.dgvUsuario.TabIndex = 0
        '
        'NombresPersona
        '
        Me.NombresPersona.DataPropertyName = "NombresPersona"
        Me.NombresPersona.HeaderText = "Nombres"
        Me.NombresPersona.Name = "NombresPersona"
        Me.NombresPersona.Width = 156
        '
        'ApellidosPersona
        '
        Me.ApellidosPersona.DataPropertyName = "ApellidosPersona"
        Me.ApellidosPersona.HeaderText = "Apellidos"
        Me.ApellidosPersona.Name = "ApellidosPersona"
        Me.ApellidosPersona.Width = 220
        '
        'NombreUsuario
        '
        Me.NombreUsuario.DataPropertyName = "NombreUsuario"
        Me.NombreUsuario.HeaderText = "Usuario"
        Me.NombreUsuario.Name = "NombreUsuario"
        '
        'UsuarioRol
        '
        Me.UsuarioRol.DataPropertyName = "tCargo"
        Me.UsuarioRol.HeaderText = "Rol"
        Me.UsuarioRol.Name = "UsuarioRol"
        Me.UsuarioRol.Width = 80
        '
        'Activo
        '
        Me.Activo.DataPropertyName = "Activo"
        Me.Activo.HeaderText = "Activo"
        Me.Activo.Name = "Activo"
        Me.Activo.ReadOnly = True
        Me.Activo.Width = 40
        '
        'gbInformacionUsuario
        '
        Me.gbInformacionUsuario.Controls.Add(Me.lblUsuario)
        Me.gbInformacionUsuario.Controls.Add(Me.lblApellidos)
        Me.gbInformacionUsuario.Controls.Add(Me.lblNombres)
        Me.gbInformacionUsuario.Controls.Add(Me.lblNombresT)
        Me.gbInformacionUsuario.Controls.Add(Me.lblApellidosT)
        Me.gbInformacionUsuario.Controls.Add(Me.lblUsuarioT)
        Me.gbInformacionUsuario.Location = New System.Drawing.Point(79, 14)
        Me.gbInformacionUsuario.Name = "gbInformacionUsuario"
        Me.gbInformacionUsuario.Size = New System.Drawing.Size(497, 83)
        Me.gbInformacionUsuario.TabIndex = 6
        Me.gbInformacionUsuario.TabStop = False
        Me.gbInformacionUsuario.Text = "Información Usuario"
        '
        'lblUsuario
        '
        Me.lblUsuario.AutoSize = True
        Me.lblUsuario.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsuario.ForeColor = System.Drawing.Color.Black
        Me.lblUsuario.Location = New System.Drawing.Point(107, 61)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(43, 13)
        Me.lblUsuario.TabIndex = 6
        Me.lblUsuario.Text = "Usuario"
        '
        'lblApellidos
        '
        Me.lblApellidos.AutoSize = True
        Me.lblApellidos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApellidos.ForeColor = System.Drawing.Color.Black
        Me.lblApellidos.Location = New System.Drawing.Point(71, 39)
        Me.lblApellidos.Name = "lblApellidos"
        Me.lblApellidos.Size = New System.Drawing.Size(49, 13)
        Me.lblApellidos.TabIndex = 5
        Me.lblApellidos.Text = "Apellidos"
        '
        'lblNombres
        '
        Me.lblNombres.AutoSize = True
        Me.lblNombres.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombres.ForeColor = System.Drawing.Color.Black
        Me.lblNombres.Location = New System.Drawing.Point(71, 16)
        Me.lblNombres.Name = "lblNombres"
        Me.lblNombres.Size = New System.Drawing.Size(49, 13)
        Me.lblNombres.TabIndex = 4
        Me.lblNombres.Text = "Nombres"
        '
        'lblNombresT
        '
        Me.lblNombresT.AutoSize = True
        Me.lblNombresT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombresT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblNombresT.Location = New System.Drawing.Point(1, 16)
        Me.lblNombresT.Name = "lblNombresT"
        Me.lblNombresT.Size = New System.Drawing.Size(64, 13)
        Me.lblNombresT.TabIndex = 0
        Me.lblNombresT.Text = "Nombres :"
        '
        'lblApellidosT
        '
        Me.lblApellidosT.AutoSize = True
        Me.lblApellidosT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApellidosT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblApellidosT.Location = New System.Drawing.Point(1, 39)
        Me.lblApellidosT.Name = "lblApellidosT"
        Me.lblApellidosT.Size = New System.Drawing.Size(66, 13)
        Me.lblApellidosT.TabIndex = 1
        Me.lblApellidosT.Text = "Apellidos :"
        '
        'lblUsuarioT
        '
        Me.lblUsuarioT.AutoSize = True
        Me.lblUsuarioT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsuarioT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblUsuarioT.Location = New System.Drawing.Point(1, 61)
        Me.lblUsuarioT.Name = "lblUsuarioT"
        Me.lblUsuarioT.Size = New System.Drawing.Size(105, 13)
        Me.lblUsuarioT.TabIndex = 2
        Me.lblUsuarioT.Text = "Usuario (Login)  :"
        '
        'frmReseteaContrasenia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(671, 404)
        Me.Controls.Add(Me.gbCambiarContrasenia)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmReseteaContrasenia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Administración de la Contraseña"
        Me.gbCambiarContrasenia.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbResetearContrasenia.ResumeLayout(False)
        Me.gbResetearContrasenia.PerformLayout()
        CType(Me.pbSeguridad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.binUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.binUsuario.ResumeLayout(False)
        Me.binUsuario.PerformLayout()
        CType(Me.bsUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbInformacionUsuario.ResumeLayout(False)
        Me.gbInformacionUsuario.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbCambiarContrasenia As System.Windows.Forms.GroupBox
    Friend WithEvents gbInformacionUsuario As System.Windows.Forms.GroupBox
    Friend WithEvents lblUsuario As System.Windows.Forms.Label
    Friend WithEvents lblApellidos As System.Windows.Forms.Label
    Friend WithEvents lblNombres As System.Windows.Forms.Label
    Friend WithEvents lblNombresT As System.Windows.Forms.Label
    Friend WithEvents lblApellidosT As System.Windows.Forms.Label
    Friend WithEvents lblUsuarioT As System.Windows.Forms.Label
    Friend WithEvents bsUsuario As System.Windows.Forms.BindingSource
    Friend WithEvents gbResetearContrasenia As System.Windows.Forms.GroupBox
    Friend WithEvents pbSeguridad As System.Windows.Forms.PictureBox
    Friend WithEvents binUsuario As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtPosicionActual As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbResetear As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblReseteaUsuario As System.Windows.Forms.Label
    Friend WithEvents lblReseteaUsuarioT As System.Windows.Forms.Label
    Friend WithEvents dgvUsuario As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents NombresPersona As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ApellidosPersona As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreUsuario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UsuarioRol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Activo As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
