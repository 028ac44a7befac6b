<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUsuario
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUsuario))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblNombres = New System.Windows.Forms.Label()
        Me.lblApellidos = New System.Windows.Forms.Label()
        Me.txtNombres = New System.Windows.Forms.TextBox()
        Me.txtApellidos = New System.Windows.Forms.TextBox()
        Me.gbNuevosUsuarios = New System.Windows.Forms.GroupBox()
        Me.txtUsuario = New System.Windows.Forms.TextBox()
        Me.cmbCargo = New System.Windows.Forms.ComboBox()
        Me.gbxModificando = New System.Windows.Forms.GroupBox()
        Me.lblModificando = New System.Windows.Forms.Label()
        Me.btnCancelarCambios = New System.Windows.Forms.Button()
        Me.btnGuardar = New System.Windows.Forms.Button()
        Me.chkActivar = New System.Windows.Forms.CheckBox()
        Me.lblCargo = New System.Windows.Forms.Label()
        Me.lblUsuario = New System.Windows.Forms.Label()
        Me.gbUsuarios = New System.Windows.Forms.GroupBox()
        Me.dgvUsuarios = New System.Windows.Forms.DataGridView()
        Me.NombresPersona = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ApellidosPersona = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdCargo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tCargo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreUsuario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContraseniaUsuario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Activo = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Admin = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.binUsuario = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.bsUsuario = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnAniadir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnEliminar = New System.Windows.Forms.ToolStripButton()
        Me.pbUsuario = New System.Windows.Forms.PictureBox()
        Me.tmUsuario = New System.Windows.Forms.Timer(Me.components)
        Me.rtxNota = New System.Windows.Forms.RichTextBox()
        Me.epUsuario = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.epRol = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.gbNuevosUsuarios.SuspendLayout()
        Me.gbxModificando.SuspendLayout()
        Me.gbUsuarios.SuspendLayout()
        CType(Me.dgvUsuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.binUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.binUsuario.SuspendLayout()
        CType(Me.bsUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epRol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNombres
        '
        Me.lblNombres.AutoSize = True
        Me.lblNombres.BackColor = System.Drawing.SystemColors.Window
        Me.lblNombres.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombres.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblNombres.Location = New System.Drawing.Point(7, 21)
        Me.lblNombres.Name = "lblNombres"
        Me.lblNombres.Size = New System.Drawing.Size(64, 13)
        Me.lblNombres.TabIndex = 1
        Me.lblNombres.Text = "Nombres :"
        '
        'lblApellidos
        '
        Me.lblApellidos.AutoSize = True
        Me.lblApellidos.BackColor = System.Drawing.SystemColors.Window
        Me.lblApellidos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApellidos.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblApellidos.Location = New System.Drawing.Point(7, 46)
        Me.lblApellidos.Name = "lblApellidos"
        Me.lblApellidos.Size = New System.Drawing.Size(66, 13)
        Me.lblApellidos.TabIndex = 2
        Me.lblApellidos.Text = "Apellidos :"
        '
        'txtNombres
        '
        Me.txtNombres.Location = New System.Drawing.Point(83, 18)
        Me.txtNombres.MaxLength = 50
        Me.txtNombres.Name = "txtNombres"
        Me.txtNombres.Size = New System.Drawing.Size(344, 20)
        Me.txtNombres.TabIndex = 0
        '
        'txtApellidos
        '
        Me.txtApellidos.Location = New System.Drawing.Point(83, 45)
        Me.txtApellidos.MaxLength = 100
        Me.txtApellidos.Name = "txtApellidos"
        Me.txtApellidos.Size = New System.Drawing.Size(344, 20)
        Me.txtApellidos.TabIndex = 1
        '
        'gbNuevosUsuarios
        '
        Me.gbNuevosUsuarios.Controls.Add(Me.txtUsuario)
        Me.gbNuevosUsuarios.Controls.Add(Me.cmbCargo)
        Me.gbNuevosUsuarios.Controls.Add(Me.gbxModificando)
        Me.gbNuevosUsuarios.Controls.Add(Me.chkActivar)
        Me.gbNuevosUsuarios.Controls.Add(Me.lblCargo)
        Me.gbNuevosUsuarios.Controls.Add(Me.lblUsuario)
        Me.gbNuevosUsuarios.Controls.Add(Me.lblNombres)
        Me.gbNuevosUsuarios.Controls.Add(Me.txtApellidos)
        Me.gbNuevosUsuarios.Controls.Add(Me.txtNombres)
        Me.gbNuevosUsuarios.Controls.Add(Me.lblApellidos)
        Me.gbNuevosUsuarios.Location = New System.Drawing.Point(183, 0)
        Me.gbNuevosUsuarios.Name = "gbNuevosUsuarios"
        Me.gbNuevosUsuarios.Size = New System.Drawing.Size(444, 167)
        Me.gbNuevosUsuarios.TabIndex = 5
        Me.gbNuevosUsuarios.TabStop = False
        Me.gbNuevosUsuarios.Text = "Administración de Usuarios"
        '
        'txtUsuario
        '
        Me.txtUsuario.Location = New System.Drawing.Point(180, 101)
        Me.txtUsuario.MaxLength = 20
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New System.Drawing.Size(174, 20)
        Me.txtUsuario.TabIndex = 3
        '
        'cmbCargo
        '
        Me.cmbCargo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCargo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbCargo.FormattingEnabled = True
        Me.cmbCargo.Location = New System.Drawing.Point(81, 72)
        Me.cmbCargo.Name = "cmbCargo"
        Me.cmbCargo.Size = New System.Drawing.Size(346, 21)
        Me.cmbCargo.TabIndex = 2
        '
        'gbxModificando
        '
        Me.gbxModificando.BackColor = System.Drawing.Color.White
        Me.gbxModificando.Controls.Add(Me.lblModificando)
        Me.gbxModificando.Controls.Add(Me.btnCancelarCambios)
        Me.gbxModificando.Controls.Add(Me.btnGuardar)
        Me.gbxModificando.Location = New System.Drawing.Point(129, 125)
        Me.gbxModificando.Name = "gbxModificando"
        Me.gbxModificando.Size = New System.Drawing.Size(311, 40)
        Me.gbxModificando.TabIndex = 21
        Me.gbxModificando.TabStop = False
        Me.gbxModificando.Visible = False
        '
        'lblModificando
        '
        Me.lblModificando.AutoSize = True
        Me.lblModificando.BackColor = System.Drawing.Color.White
        Me.lblModificando.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModificando.ForeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.lblModificando.Location = New System.Drawing.Point(9, 15)
        Me.lblModificando.Name = "lblModificando"
        Me.lblModificando.Size = New System.Drawing.Size(125, 21)
        Me.lblModificando.TabIndex = 17
        Me.lblModificando.Text = "Modificando . . ."
        '
        'btnCancelarCambios
        '
        Me.btnCancelarCambios.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.btnCancelarCambios.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelarCambios.Image = CType(resources.GetObject("btnCancelarCambios.Image"), System.Drawing.Image)
        Me.btnCancelarCambios.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelarCambios.Location = New System.Drawing.Point(225, 12)
        Me.btnCancelarCambios.Name = "btnCancelarCambios"
        Me.btnCancelarCambios.Size = New System.Drawing.Size(83, 26)
        Me.btnCancelarCambios.TabIndex = 1
        Me.btnCancelarCambios.Text = "Cancelar"
        Me.btnCancelarCambios.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelarCambios.UseVisualStyleBackColor = False
        '
        'btnGuardar
        '
        Me.btnGuardar.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.btnGuardar.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGuardar.Location = New System.Drawing.Point(141, 12)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(84, 26)
        Me.btnGuardar.TabIndex = 4
        Me.btnGuardar.Text = "Guardar"
        Me.btnGuardar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGuardar.UseVisualStyleBackColor = False
        '
        'chkActivar
        '
        Me.chkActivar.AutoSize = True
        Me.chkActivar.Checked = True
        Me.chkActivar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkActivar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkActivar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.chkActivar.Location = New System.Drawing.Point(372, 103)
        Me.chkActivar.Name = "chkActivar"
        Me.chkActivar.Size = New System.Drawing.Size(66, 17)
        Me.chkActivar.TabIndex = 6
        Me.chkActivar.Text = "Activar"
        Me.chkActivar.UseVisualStyleBackColor = True
        '
        'lblCargo
        '
        Me.lblCargo.AutoSize = True
        Me.lblCargo.BackColor = System.Drawing.SystemColors.Window
        Me.lblCargo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCargo.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblCargo.Location = New System.Drawing.Point(7, 74)
        Me.lblCargo.Name = "lblCargo"
        Me.lblCargo.Size = New System.Drawing.Size(34, 13)
        Me.lblCargo.TabIndex = 9
        Me.lblCargo.Text = "Rol :"
        '
        'lblUsuario
        '
        Me.lblUsuario.AutoSize = True
        Me.lblUsuario.BackColor = System.Drawing.SystemColors.Window
        Me.lblUsuario.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsuario.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblUsuario.Location = New System.Drawing.Point(78, 106)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(101, 13)
        Me.lblUsuario.TabIndex = 5
        Me.lblUsuario.Text = "Usuario (Login) :"
        '
        'gbUsuarios
        '
        Me.gbUsuarios.Controls.Add(Me.dgvUsuarios)
        Me.gbUsuarios.Controls.Add(Me.binUsuario)
        Me.gbUsuarios.Location = New System.Drawing.Point(4, 168)
        Me.gbUsuarios.Name = "gbUsuarios"
        Me.gbUsuarios.Size = New System.Drawing.Size(623, 277)
        Me.gbUsuarios.TabIndex = 6
        Me.gbUsuarios.TabStop = False
        Me.gbUsuarios.Text = "Lista de Usuarios"
        '
        'dgvUsuarios
        '
        Me.dgvUsuarios.AllowUserToAddRows = False
        Me.dgvUsuarios.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(230, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.dgvUsuarios.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvUsuarios.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvUsuarios.BackgroundColor = System.Drawing.Color.White
        Me.dgvUsuarios.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvUsuarios.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvUsuarios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvUsuarios.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NombresPersona, Me.ApellidosPersona, Me.IdCargo, Me.tCargo, Me.NombreUsuario, Me.ContraseniaUsuario, Me.Activo, Me.Admin})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvUsuarios.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvUsuarios.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgvUsuarios.Location = New System.Drawing.Point(8, 41)
        Me.dgvUsuarios.MultiSelect = False
        Me.dgvUsuarios.Name = "dgvUsuarios"
        Me.dgvUsuarios.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvUsuarios.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvUsuarios.RowHeadersWidth = 24
        Me.dgvUsuarios.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvUsuarios.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvUsuarios.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvUsuarios.Size = New System.Drawing.Size(608, 228)
        Me.dgvUsuarios.StandardTab = True
        Me.dgvUsuarios.TabIndex = 26
        '
        'NombresPersona
        '
        Me.NombresPersona.DataPropertyName = "NombresPersona"
        Me.NombresPersona.Frozen = True
        Me.NombresPersona.HeaderText = "Nombres"
        Me.NombresPersona.Name = "NombresPersona"
        Me.NombresPersona.ReadOnly = True
        Me.NombresPersona.Width = 150
        '
        'ApellidosPersona
        '
        Me.ApellidosPersona.DataPropertyName = "ApellidosPersona"
        Me.ApellidosPersona.Frozen = True
        Me.ApellidosPersona.HeaderText = "Apellidos"
        Me.ApellidosPersona.Name = "ApellidosPersona"
        Me.ApellidosPersona.ReadOnly = True
        Me.ApellidosPersona.Width = 220
        '
        'IdCargo
        '
        Me.IdCargo.DataPropertyName = "IdCargo"
        Me.IdCargo.Frozen = True
        Me.IdCargo.HeaderText = "IdCargo"
        Me.IdCargo.Name = "IdCargo"
        Me.IdCargo.ReadOnly = True
        Me.IdCargo.Visible = False
        Me.IdCargo.Width = 5
        '
        'tCargo
        '
        Me.tCargo.DataPropertyName = "tCargo"
        Me.tCargo.Frozen = True
        Me.tCargo.HeaderText = "Rol"
        Me.tCargo.Name = "tCargo"
        Me.tCargo.ReadOnly = True
        Me.tCargo.Width = 85
        '
        'NombreUsuario
        '
        Me.NombreUsuario.DataPropertyName = "NombreUsuario"
        Me.NombreUsuario.Frozen = True
        Me.NombreUsuario.HeaderText = "Usuario"
        Me.NombreUsuario.Name = "NombreUsuario"
        Me.NombreUsuario.ReadOnly = True
        Me.NombreUsuario.Width = 85
        '
        'ContraseniaUsuario
        '
        Me.ContraseniaUsuario.DataPropertyName = "ContraseniaUsuario"
        Me.ContraseniaUsuario.Frozen = True
        Me.ContraseniaUsuario.HeaderText = "ContraseniaUsuario"
        Me.ContraseniaUsuario.Name = "ContraseniaUsuario"
        Me.ContraseniaUsuario.ReadOnly = True
        Me.ContraseniaUsuario.Visible = False
        '
        'Activo
        '
        Me.Activo.DataPropertyName = "Activo"
        Me.Activo.Frozen = True
        Me.Activo.HeaderText = "Activo"
        Me.Activo.Name = "Activo"
        Me.Activo.ReadOnly = True
        Me.Activo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Activo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Activo.Width = 45
        '
        'Admin
        '
        Me.Admin.DataPropertyName = "Admin"
        Me.Admin.Frozen = True
        Me.Admin.HeaderText = "Admin"
        Me.Admin.Name = "Admin"
        Me.Admin.ReadOnly = True
        Me.Admin.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Admin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Admin.Visible = False
        '
        'binUsuario
        '
        Me.binUsuario.AddNewItem = Nothing
        Me.binUsuario.BindingSource = Me.bsUsuario
        Me.binUsuario.CountItem = Me.BindingNavigatorCountItem
        Me.binUsuario.CountItemFormat = "de {0}"
        Me.binUsuario.DeleteItem = Nothing
        Me.binUsuario.Dock = System.Windows.Forms.DockStyle.None
        Me.binUsuario.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.binUsuario.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripLabel1, Me.ToolStripSeparator6, Me.btnAniadir, Me.ToolStripSeparator1, Me.btnEliminar})
        Me.binUsuario.Location = New System.Drawing.Point(99, 13)
        Me.binUsuario.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.binUsuario.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.binUsuario.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.binUsuario.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.binUsuario.Name = "binUsuario"
        Me.binUsuario.PositionItem = Me.BindingNavigatorPositionItem
        Me.binUsuario.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.binUsuario.Size = New System.Drawing.Size(446, 25)
        Me.binUsuario.TabIndex = 25
        Me.binUsuario.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(48, 22)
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
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "Ir al primero"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        Me.BindingNavigatorMovePreviousItem.ToolTipText = "Ir al anterior"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BindingNavigatorPositionItem.Enabled = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorPositionItem.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BindingNavigatorPositionItem.ToolTipText = "Registro actual"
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
        Me.BindingNavigatorMoveNextItem.ToolTipText = "Ir al siguiente"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "Ir al último"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(73, 22)
        Me.ToolStripLabel1.Text = "                      "
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'btnAniadir
        '
        Me.btnAniadir.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAniadir.Image = CType(resources.GetObject("btnAniadir.Image"), System.Drawing.Image)
        Me.btnAniadir.Name = "btnAniadir"
        Me.btnAniadir.RightToLeftAutoMirrorImage = True
        Me.btnAniadir.Size = New System.Drawing.Size(69, 22)
        Me.btnAniadir.Text = "Añadir"
        Me.btnAniadir.ToolTipText = "Añadir un campo"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnEliminar
        '
        Me.btnEliminar.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminar.Image = CType(resources.GetObject("btnEliminar.Image"), System.Drawing.Image)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.RightToLeftAutoMirrorImage = True
        Me.btnEliminar.Size = New System.Drawing.Size(79, 22)
        Me.btnEliminar.Text = "Eliminar"
        Me.btnEliminar.ToolTipText = "Eliminar éste campo"
        '
        'pbUsuario
        '
        Me.pbUsuario.Image = CType(resources.GetObject("pbUsuario.Image"), System.Drawing.Image)
        Me.pbUsuario.Location = New System.Drawing.Point(47, 15)
        Me.pbUsuario.Name = "pbUsuario"
        Me.pbUsuario.Size = New System.Drawing.Size(85, 83)
        Me.pbUsuario.TabIndex = 13
        Me.pbUsuario.TabStop = False
        '
        'tmUsuario
        '
        Me.tmUsuario.Interval = 500
        '
        'rtxNota
        '
        Me.rtxNota.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtxNota.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxNota.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxNota.ForeColor = System.Drawing.Color.Red
        Me.rtxNota.Location = New System.Drawing.Point(5, 109)
        Me.rtxNota.Name = "rtxNota"
        Me.rtxNota.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rtxNota.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtxNota.Size = New System.Drawing.Size(172, 55)
        Me.rtxNota.TabIndex = 35
        Me.rtxNota.TabStop = False
        Me.rtxNota.Text = "NOTA: Se deben crear al menos 2 usuarios con el rol ""Firmante"" y 1 usuario con el " & _
            "rol ""Operador""."
        '
        'epUsuario
        '
        Me.epUsuario.ContainerControl = Me
        '
        'epRol
        '
        Me.epRol.ContainerControl = Me
        '
        'frmUsuario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(632, 449)
        Me.Controls.Add(Me.rtxNota)
        Me.Controls.Add(Me.pbUsuario)
        Me.Controls.Add(Me.gbUsuarios)
        Me.Controls.Add(Me.gbNuevosUsuarios)
        Me.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmUsuario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Administración de Usuarios"
        Me.gbNuevosUsuarios.ResumeLayout(False)
        Me.gbNuevosUsuarios.PerformLayout()
        Me.gbxModificando.ResumeLayout(False)
        Me.gbxModificando.PerformLayout()
        Me.gbUsuarios.ResumeLayout(False)
        Me.gbUsuarios.PerformLayout()
        CType(Me.dgvUsuarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.binUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.binUsuario.ResumeLayout(False)
        Me.binUsuario.PerformLayout()
        CType(Me.bsUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epRol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblNombres As System.Windows.Forms.Label
    Friend WithEvents lblApellidos As System.Windows.Forms.Label
    Friend WithEvents txtNombres As System.Windows.Forms.TextBox
    Friend WithEvents txtApellidos As System.Windows.Forms.TextBox
    Friend WithEvents gbNuevosUsuarios As System.Windows.Forms.GroupBox
    Friend WithEvents lblCargo As System.Windows.Forms.Label
    Friend WithEvents lblUsuario As System.Windows.Forms.Label
    Friend WithEvents gbUsuarios As System.Windows.Forms.GroupBox
    Friend WithEvents bsUsuario As System.Windows.Forms.BindingSource
    Friend WithEvents chkActivar As System.Windows.Forms.CheckBox
    Friend WithEvents pbUsuario As System.Windows.Forms.PictureBox
    Friend WithEvents gbxModificando As System.Windows.Forms.GroupBox
    Friend WithEvents lblModificando As System.Windows.Forms.Label
    Friend WithEvents btnCancelarCambios As System.Windows.Forms.Button
    Friend WithEvents btnGuardar As System.Windows.Forms.Button
    Friend WithEvents dgvUsuarios As System.Windows.Forms.DataGridView
    Friend WithEvents binUsuario As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnAniadir As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tmUsuario As System.Windows.Forms.Timer
    Friend WithEvents NombresPersona As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ApellidosPersona As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdCargo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tCargo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreUsuario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContraseniaUsuario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Activo As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Admin As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents cmbCargo As System.Windows.Forms.ComboBox
    Friend WithEvents rtxNota As System.Windows.Forms.RichTextBox
    Friend WithEvents epUsuario As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtUsuario As System.Windows.Forms.TextBox
    Friend WithEvents epRol As System.Windows.Forms.ErrorProvider
End Class
