Partial Class frmPrincipal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ComponentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipal))
        Me.gbExaminar = New System.Windows.Forms.GroupBox()
        Me.lblArchivosEnviar = New System.Windows.Forms.Label()
        Me.rtxtArchivos = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblPrimero = New System.Windows.Forms.Label()
        Me.mcCalendario = New System.Windows.Forms.MonthCalendar()
        Me.cboPeriodo = New System.Windows.Forms.ComboBox()
        Me.lblPeriodo = New System.Windows.Forms.Label()
        Me.lstRutaArchivo = New System.Windows.Forms.ListBox()
        Me.btnAdicionarArchivo = New System.Windows.Forms.Button()
        Me.gvListaError = New System.Windows.Forms.DataGridView()
        Me.Imagen = New System.Windows.Forms.DataGridViewImageColumn()
        Me.NombreTabla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescripcionTabla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreArchivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoDato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Valor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fila = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Columna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescripcionCampo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescripcionError = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoEnvio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gbListaError = New System.Windows.Forms.GroupBox()
        Me.pbxFormato = New System.Windows.Forms.PictureBox()
        Me.tcSeleccionar = New System.Windows.Forms.Timer(Me.components)
        Me.gbxDetalle = New System.Windows.Forms.GroupBox()
        Me.lblProcesoArchivo = New System.Windows.Forms.Label()
        Me.lblSeleccionar = New System.Windows.Forms.Label()
        Me.gbxArchivosCorrectos = New System.Windows.Forms.GroupBox()
        Me.dgvCorrectos = New System.Windows.Forms.DataGridView()
        Me.DescripcionTablaCorrecto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TablaNombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArchivoNombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Advertencia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SiglaEntidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoArchivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cPeriodicidadDC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cGrupoDC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gbxArchivo = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dgvArchivo = New System.Windows.Forms.DataGridView()
        Me.ImagenArchivo = New System.Windows.Forms.DataGridViewImageColumn()
        Me.NombreArchivoArchivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tabla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreTablaArchivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescripcionArchivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Existe = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.tSiglaEntidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cEntidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cCodigoEntidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cTipoEntidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnAdicionar = New System.Windows.Forms.Button()
        Me.tcProcesar = New System.Windows.Forms.Timer(Me.components)
        Me.epPeriodo = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lblCargado = New System.Windows.Forms.Label()
        Me.lblCantidad = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.bgpProgreso = New System.ComponentModel.BackgroundWorker()
        Me.btnValidar = New System.Windows.Forms.Button()
        Me.gbExaminar.SuspendLayout()
        CType(Me.gvListaError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbListaError.SuspendLayout()
        CType(Me.pbxFormato, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxDetalle.SuspendLayout()
        Me.gbxArchivosCorrectos.SuspendLayout()
        CType(Me.dgvCorrectos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxArchivo.SuspendLayout()
        CType(Me.dgvArchivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbExaminar
        '
        Me.gbExaminar.Controls.Add(Me.lblArchivosEnviar)
        Me.gbExaminar.Controls.Add(Me.rtxtArchivos)
        Me.gbExaminar.Controls.Add(Me.Label1)
        Me.gbExaminar.Controls.Add(Me.lblPrimero)
        Me.gbExaminar.Controls.Add(Me.mcCalendario)
        Me.gbExaminar.Controls.Add(Me.cboPeriodo)
        Me.gbExaminar.Controls.Add(Me.lblPeriodo)
        Me.gbExaminar.Controls.Add(Me.lstRutaArchivo)
        Me.gbExaminar.Controls.Add(Me.btnAdicionarArchivo)
        Me.gbExaminar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.gbExaminar.Location = New System.Drawing.Point(-2, 6)
        Me.gbExaminar.Name = "gbExaminar"
        Me.gbExaminar.Size = New System.Drawing.Size(850, 200)
        Me.gbExaminar.TabIndex = 2
        Me.gbExaminar.TabStop = False
        Me.gbExaminar.Text = "Adicionar Archivos a SCIP"
        '
        'lblArchivosEnviar
        '
        Me.lblArchivosEnviar.AutoSize = True
        Me.lblArchivosEnviar.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArchivosEnviar.Location = New System.Drawing.Point(251, 47)
        Me.lblArchivosEnviar.Name = "lblArchivosEnviar"
        Me.lblArchivosEnviar.Size = New System.Drawing.Size(100, 12)
        Me.lblArchivosEnviar.TabIndex = 39
        Me.lblArchivosEnviar.Text = "Archivos a Enviar:"
        '
        'rtxtArchivos
        '
        Me.rtxtArchivos.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.rtxtArchivos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtArchivos.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtArchivos.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.rtxtArchivos.Location = New System.Drawing.Point(253, 58)
        Me.rtxtArchivos.Name = "rtxtArchivos"
        Me.rtxtArchivos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rtxtArchivos.Size = New System.Drawing.Size(285, 120)
        Me.rtxtArchivos.TabIndex = 38
        Me.rtxtArchivos.TabStop = False
        Me.rtxtArchivos.Text = "Archivos a enviar"
        Me.rtxtArchivos.WordWrap = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(544, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(215, 18)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Paso 3: Seleccione Archivo"
        '
        'lblPrimero
        '
        Me.lblPrimero.AutoSize = True
        Me.lblPrimero.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrimero.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblPrimero.Location = New System.Drawing.Point(4, 180)
        Me.lblPrimero.Name = "lblPrimero"
        Me.lblPrimero.Size = New System.Drawing.Size(275, 18)
        Me.lblPrimero.TabIndex = 10
        Me.lblPrimero.Text = "Paso 1: Seleccione Fecha de Corte"
        '
        'mcCalendario
        '
        Me.mcCalendario.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.mcCalendario.BackColor = System.Drawing.SystemColors.ControlDark
        Me.mcCalendario.Dock = System.Windows.Forms.DockStyle.Left
        Me.mcCalendario.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.mcCalendario.Location = New System.Drawing.Point(3, 16)
        Me.mcCalendario.MinDate = New Date(2011, 1, 1, 0, 0, 0, 0)
        Me.mcCalendario.Name = "mcCalendario"
        Me.mcCalendario.ShowTodayCircle = False
        Me.mcCalendario.TabIndex = 7
        Me.mcCalendario.TitleBackColor = System.Drawing.Color.Blue
        Me.mcCalendario.TitleForeColor = System.Drawing.SystemColors.HotTrack
        Me.mcCalendario.TrailingForeColor = System.Drawing.SystemColors.ActiveCaption
        '
        'cboPeriodo
        '
        Me.cboPeriodo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPeriodo.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cboPeriodo.FormattingEnabled = True
        Me.cboPeriodo.Location = New System.Drawing.Point(253, 26)
        Me.cboPeriodo.Name = "cboPeriodo"
        Me.cboPeriodo.Size = New System.Drawing.Size(285, 21)
        Me.cboPeriodo.TabIndex = 9
        '
        'lblPeriodo
        '
        Me.lblPeriodo.AutoSize = True
        Me.lblPeriodo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodo.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblPeriodo.Location = New System.Drawing.Point(250, 8)
        Me.lblPeriodo.Name = "lblPeriodo"
        Me.lblPeriodo.Size = New System.Drawing.Size(206, 18)
        Me.lblPeriodo.TabIndex = 8
        Me.lblPeriodo.Text = "Paso 2: Seleccione Grupo"
        '
        'lstRutaArchivo
        '
        Me.lstRutaArchivo.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lstRutaArchivo.FormattingEnabled = True
        Me.lstRutaArchivo.HorizontalScrollbar = True
        Me.lstRutaArchivo.Location = New System.Drawing.Point(547, 47)
        Me.lstRutaArchivo.Name = "lstRutaArchivo"
        Me.lstRutaArchivo.Size = New System.Drawing.Size(298, 134)
        Me.lstRutaArchivo.TabIndex = 3
        '
        'btnAdicionarArchivo
        '
        Me.btnAdicionarArchivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdicionarArchivo.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnAdicionarArchivo.Image = My.Resources.Resources.Open
        Me.btnAdicionarArchivo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAdicionarArchivo.Location = New System.Drawing.Point(765, 21)
        Me.btnAdicionarArchivo.Name = "btnAdicionarArchivo"
        Me.btnAdicionarArchivo.Size = New System.Drawing.Size(81, 28)
        Me.btnAdicionarArchivo.TabIndex = 1
        Me.btnAdicionarArchivo.Text = "Examinar"
        Me.btnAdicionarArchivo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAdicionarArchivo.UseVisualStyleBackColor = True
        '
        'gvListaError
        '
        Me.gvListaError.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.gvListaError.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.gvListaError.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.gvListaError.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gvListaError.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.gvListaError.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gvListaError.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.gvListaError.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gvListaError.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Imagen, Me.NombreTabla, Me.DescripcionTabla, Me.NombreArchivo, Me.TipoDato, Me.Valor, Me.Fila, Me.Columna, Me.DescripcionCampo, Me.DescripcionError, Me.Tipo, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.CodigoEnvio})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gvListaError.DefaultCellStyle = DataGridViewCellStyle9
        Me.gvListaError.Location = New System.Drawing.Point(7, 19)
        Me.gvListaError.Name = "gvListaError"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gvListaError.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.gvListaError.RowHeadersVisible = False
        Me.gvListaError.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gvListaError.Size = New System.Drawing.Size(1152, 276)
        Me.gvListaError.TabIndex = 3
        '
        'Imagen
        '
        Me.Imagen.DataPropertyName = "Imagen"
        Me.Imagen.Frozen = True
        Me.Imagen.HeaderText = "Estado"
        Me.Imagen.Name = "Imagen"
        Me.Imagen.Width = 45
        '
        'NombreTabla
        '
        Me.NombreTabla.DataPropertyName = "NombreTabla"
        Me.NombreTabla.HeaderText = "Tabla"
        Me.NombreTabla.Name = "NombreTabla"
        Me.NombreTabla.ReadOnly = True
        Me.NombreTabla.Visible = False
        Me.NombreTabla.Width = 70
        '
        'DescripcionTabla
        '
        Me.DescripcionTabla.DataPropertyName = "DescripcionTabla"
        Me.DescripcionTabla.HeaderText = "Nombre Tabla"
        Me.DescripcionTabla.Name = "DescripcionTabla"
        Me.DescripcionTabla.Width = 150
        '
        'NombreArchivo
        '
        Me.NombreArchivo.DataPropertyName = "NombreArchivo"
        Me.NombreArchivo.HeaderText = "Nombre Archivo"
        Me.NombreArchivo.Name = "NombreArchivo"
        Me.NombreArchivo.ReadOnly = True
        Me.NombreArchivo.Width = 120
        '
        'TipoDato
        '
        Me.TipoDato.DataPropertyName = "TipoDato"
        Me.TipoDato.HeaderText = "Tipo de Dato"
        Me.TipoDato.Name = "TipoDato"
        Me.TipoDato.ReadOnly = True
        Me.TipoDato.Width = 50
        '
        'Valor
        '
        Me.Valor.DataPropertyName = "Valor"
        Me.Valor.HeaderText = "Valor"
        Me.Valor.Name = "Valor"
        Me.Valor.ReadOnly = True
        Me.Valor.Width = 120
        '
        'Fila
        '
        Me.Fila.DataPropertyName = "Fila"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Fila.DefaultCellStyle = DataGridViewCellStyle3
        Me.Fila.HeaderText = "Fila"
        Me.Fila.Name = "Fila"
        Me.Fila.ReadOnly = True
        Me.Fila.Width = 30
        '
        'Columna
        '
        Me.Columna.DataPropertyName = "Columna"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Columna.DefaultCellStyle = DataGridViewCellStyle4
        Me.Columna.HeaderText = "Col."
        Me.Columna.Name = "Columna"
        Me.Columna.ReadOnly = True
        Me.Columna.Width = 30
        '
        'DescripcionCampo
        '
        Me.DescripcionCampo.DataPropertyName = "DescripcionCampo"
        Me.DescripcionCampo.HeaderText = "Descripción Campo"
        Me.DescripcionCampo.Name = "DescripcionCampo"
        Me.DescripcionCampo.ReadOnly = True
        Me.DescripcionCampo.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DescripcionCampo.Width = 300
        '
        'DescripcionError
        '
        Me.DescripcionError.DataPropertyName = "DescripcionError"
        Me.DescripcionError.HeaderText = "Descripción de Error"
        Me.DescripcionError.Name = "DescripcionError"
        Me.DescripcionError.ReadOnly = True
        Me.DescripcionError.Width = 508
        '
        'Tipo
        '
        Me.Tipo.DataPropertyName = "Tipo"
        Me.Tipo.HeaderText = "Tipo de Error"
        Me.Tipo.Name = "Tipo"
        Me.Tipo.ReadOnly = True
        Me.Tipo.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "cEntidad"
        Me.DataGridViewTextBoxColumn1.HeaderText = "cEntidad"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "cCodigoEntidad"
        Me.DataGridViewTextBoxColumn2.HeaderText = "cCodigoEntidad"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "cTipoEntidad"
        Me.DataGridViewTextBoxColumn3.HeaderText = "cTipoEntidad"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'CodigoEnvio
        '
        Me.CodigoEnvio.DataPropertyName = "CodigoEnvio"
        Me.CodigoEnvio.HeaderText = "CodigoEnvio"
        Me.CodigoEnvio.Name = "CodigoEnvio"
        Me.CodigoEnvio.Visible = False
        '
        'gbListaError
        '
        Me.gbListaError.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbListaError.Controls.Add(Me.gvListaError)
        Me.gbListaError.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.gbListaError.Location = New System.Drawing.Point(12, 211)
        Me.gbListaError.Name = "gbListaError"
        Me.gbListaError.Size = New System.Drawing.Size(1165, 301)
        Me.gbListaError.TabIndex = 5
        Me.gbListaError.TabStop = False
        Me.gbListaError.Text = "Listado de Errores y Advertencias de los archivos seleccionados..."
        '
        'pbxFormato
        '
        Me.pbxFormato.BackColor = System.Drawing.Color.White
        Me.pbxFormato.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbxFormato.Image = My.Resources.Resources.Procesando
        Me.pbxFormato.Location = New System.Drawing.Point(6, 14)
        Me.pbxFormato.Name = "pbxFormato"
        Me.pbxFormato.Size = New System.Drawing.Size(293, 69)
        Me.pbxFormato.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbxFormato.TabIndex = 4
        Me.pbxFormato.TabStop = False
        Me.pbxFormato.Visible = False
        '
        'tcSeleccionar
        '
        Me.tcSeleccionar.Interval = 500
        '
        'gbxDetalle
        '
        Me.gbxDetalle.Controls.Add(Me.pbxFormato)
        Me.gbxDetalle.Controls.Add(Me.lblProcesoArchivo)
        Me.gbxDetalle.Controls.Add(Me.lblSeleccionar)
        Me.gbxDetalle.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.gbxDetalle.Location = New System.Drawing.Point(12, 516)
        Me.gbxDetalle.Name = "gbxDetalle"
        Me.gbxDetalle.Size = New System.Drawing.Size(305, 92)
        Me.gbxDetalle.TabIndex = 6
        Me.gbxDetalle.TabStop = False
        Me.gbxDetalle.Text = "Descripción de ocurrencias en el cargado"
        '
        'lblProcesoArchivo
        '
        Me.lblProcesoArchivo.AutoSize = True
        Me.lblProcesoArchivo.Enabled = False
        Me.lblProcesoArchivo.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold)
        Me.lblProcesoArchivo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.lblProcesoArchivo.Location = New System.Drawing.Point(2, 28)
        Me.lblProcesoArchivo.Name = "lblProcesoArchivo"
        Me.lblProcesoArchivo.Size = New System.Drawing.Size(181, 21)
        Me.lblProcesoArchivo.TabIndex = 1
        Me.lblProcesoArchivo.Text = "Procesando archivos . . ."
        Me.lblProcesoArchivo.Visible = False
        '
        'lblSeleccionar
        '
        Me.lblSeleccionar.AutoSize = True
        Me.lblSeleccionar.Enabled = False
        Me.lblSeleccionar.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold)
        Me.lblSeleccionar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.lblSeleccionar.Location = New System.Drawing.Point(2, 12)
        Me.lblSeleccionar.Name = "lblSeleccionar"
        Me.lblSeleccionar.Size = New System.Drawing.Size(200, 21)
        Me.lblSeleccionar.TabIndex = 0
        Me.lblSeleccionar.Text = "Seleccionando archivos . . ."
        Me.lblSeleccionar.Visible = False
        '
        'gbxArchivosCorrectos
        '
        Me.gbxArchivosCorrectos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxArchivosCorrectos.Controls.Add(Me.dgvCorrectos)
        Me.gbxArchivosCorrectos.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.gbxArchivosCorrectos.Location = New System.Drawing.Point(323, 516)
        Me.gbxArchivosCorrectos.Name = "gbxArchivosCorrectos"
        Me.gbxArchivosCorrectos.Size = New System.Drawing.Size(853, 159)
        Me.gbxArchivosCorrectos.TabIndex = 7
        Me.gbxArchivosCorrectos.TabStop = False
        Me.gbxArchivosCorrectos.Text = "Archivos cargados a la Base de Datos"
        '
        'dgvCorrectos
        '
        Me.dgvCorrectos.AllowUserToAddRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.dgvCorrectos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvCorrectos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCorrectos.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCorrectos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgvCorrectos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCorrectos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DescripcionTablaCorrecto, Me.TablaNombre, Me.ArchivoNombre, Me.Advertencia, Me.SiglaEntidad, Me.CodigoArchivo, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.cPeriodicidadDC, Me.cGrupoDC})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvCorrectos.DefaultCellStyle = DataGridViewCellStyle13
        Me.dgvCorrectos.Location = New System.Drawing.Point(6, 16)
        Me.dgvCorrectos.Name = "dgvCorrectos"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCorrectos.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgvCorrectos.RowHeadersVisible = False
        Me.dgvCorrectos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCorrectos.Size = New System.Drawing.Size(840, 137)
        Me.dgvCorrectos.TabIndex = 0
        '
        'DescripcionTablaCorrecto
        '
        Me.DescripcionTablaCorrecto.DataPropertyName = "DescripcionTabla"
        Me.DescripcionTablaCorrecto.HeaderText = "Nombre Tabla"
        Me.DescripcionTablaCorrecto.Name = "DescripcionTablaCorrecto"
        Me.DescripcionTablaCorrecto.Width = 150
        '
        'TablaNombre
        '
        Me.TablaNombre.DataPropertyName = "NombreTabla"
        Me.TablaNombre.HeaderText = "Tabla cargado"
        Me.TablaNombre.Name = "TablaNombre"
        Me.TablaNombre.Visible = False
        Me.TablaNombre.Width = 120
        '
        'ArchivoNombre
        '
        Me.ArchivoNombre.DataPropertyName = "NombreArchivo"
        Me.ArchivoNombre.HeaderText = "Nombre del Archivo"
        Me.ArchivoNombre.Name = "ArchivoNombre"
        Me.ArchivoNombre.Width = 125
        '
        'Advertencia
        '
        Me.Advertencia.DataPropertyName = "Advertencia"
        Me.Advertencia.HeaderText = "Descripción del Cargado del Archivo"
        Me.Advertencia.Name = "Advertencia"
        Me.Advertencia.Width = 800
        '
        'SiglaEntidad
        '
        Me.SiglaEntidad.DataPropertyName = "tSiglaEntidad"
        Me.SiglaEntidad.HeaderText = "SiglaEntidad"
        Me.SiglaEntidad.Name = "SiglaEntidad"
        Me.SiglaEntidad.Visible = False
        '
        'CodigoArchivo
        '
        Me.CodigoArchivo.DataPropertyName = "cArchivo"
        Me.CodigoArchivo.HeaderText = "CodigoArchivo"
        Me.CodigoArchivo.Name = "CodigoArchivo"
        Me.CodigoArchivo.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "cEntidad"
        Me.DataGridViewTextBoxColumn4.HeaderText = "cEntidad"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "cCodigoEntidad"
        Me.DataGridViewTextBoxColumn5.HeaderText = "cCodigoEntidad"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "cTipoEntidad"
        Me.DataGridViewTextBoxColumn6.HeaderText = "cTipoEntidad"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CodigoEnvio"
        Me.DataGridViewTextBoxColumn7.HeaderText = "CodigoEnvio"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'cPeriodicidadDC
        '
        Me.cPeriodicidadDC.DataPropertyName = "cPeriodicidad"
        Me.cPeriodicidadDC.HeaderText = "cPeriodicidadDC"
        Me.cPeriodicidadDC.Name = "cPeriodicidadDC"
        Me.cPeriodicidadDC.Visible = False
        '
        'cGrupoDC
        '
        Me.cGrupoDC.DataPropertyName = "cGrupo"
        Me.cGrupoDC.HeaderText = "cGrupoDC"
        Me.cGrupoDC.Name = "cGrupoDC"
        Me.cGrupoDC.Visible = False
        '
        'gbxArchivo
        '
        Me.gbxArchivo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxArchivo.Controls.Add(Me.Label2)
        Me.gbxArchivo.Controls.Add(Me.dgvArchivo)
        Me.gbxArchivo.Controls.Add(Me.btnAdicionar)
        Me.gbxArchivo.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.gbxArchivo.Location = New System.Drawing.Point(853, 6)
        Me.gbxArchivo.Name = "gbxArchivo"
        Me.gbxArchivo.Size = New System.Drawing.Size(344, 199)
        Me.gbxArchivo.TabIndex = 8
        Me.gbxArchivo.TabStop = False
        Me.gbxArchivo.Text = "Archivos a ser enviados en la Fecha Seleccionada"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(6, 176)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(210, 18)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Paso 4: Procesar Archivos"
        '
        'dgvArchivo
        '
        Me.dgvArchivo.AllowUserToAddRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.dgvArchivo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvArchivo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvArchivo.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvArchivo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvArchivo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvArchivo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ImagenArchivo, Me.NombreArchivoArchivo, Me.Tabla, Me.NombreTablaArchivo, Me.DescripcionArchivo, Me.Existe, Me.tSiglaEntidad, Me.cEntidad, Me.cCodigoEntidad, Me.cTipoEntidad})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvArchivo.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgvArchivo.Location = New System.Drawing.Point(7, 17)
        Me.dgvArchivo.Name = "dgvArchivo"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvArchivo.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvArchivo.RowHeadersVisible = False
        Me.dgvArchivo.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvArchivo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvArchivo.Size = New System.Drawing.Size(330, 147)
        Me.dgvArchivo.TabIndex = 0
        '
        'ImagenArchivo
        '
        Me.ImagenArchivo.DataPropertyName = "Imagene"
        Me.ImagenArchivo.HeaderText = "¿Existe?"
        Me.ImagenArchivo.Name = "ImagenArchivo"
        Me.ImagenArchivo.Width = 50
        '
        'NombreArchivoArchivo
        '
        Me.NombreArchivoArchivo.DataPropertyName = "NombreArchivo"
        Me.NombreArchivoArchivo.HeaderText = "Nombre Archivo"
        Me.NombreArchivoArchivo.Name = "NombreArchivoArchivo"
        Me.NombreArchivoArchivo.Width = 120
        '
        'Tabla
        '
        Me.Tabla.DataPropertyName = "DescripcionTabla"
        Me.Tabla.HeaderText = "Tabla"
        Me.Tabla.Name = "Tabla"
        Me.Tabla.Width = 150
        '
        'NombreTablaArchivo
        '
        Me.NombreTablaArchivo.DataPropertyName = "NombreTabla"
        Me.NombreTablaArchivo.HeaderText = "Nombre Tabla"
        Me.NombreTablaArchivo.Name = "NombreTablaArchivo"
        Me.NombreTablaArchivo.Visible = False
        Me.NombreTablaArchivo.Width = 150
        '
        'DescripcionArchivo
        '
        Me.DescripcionArchivo.DataPropertyName = "Descripcion"
        Me.DescripcionArchivo.HeaderText = "Descripción"
        Me.DescripcionArchivo.Name = "DescripcionArchivo"
        Me.DescripcionArchivo.Width = 500
        '
        'Existe
        '
        Me.Existe.DataPropertyName = "Existe"
        Me.Existe.HeaderText = "Existe"
        Me.Existe.Name = "Existe"
        Me.Existe.Visible = False
        '
        'tSiglaEntidad
        '
        Me.tSiglaEntidad.DataPropertyName = "tSiglaEntidad"
        Me.tSiglaEntidad.HeaderText = "tSiglaEntidad"
        Me.tSiglaEntidad.Name = "tSiglaEntidad"
        Me.tSiglaEntidad.Visible = False
        '
        'cEntidad
        '
        Me.cEntidad.DataPropertyName = "cEntidad"
        Me.cEntidad.HeaderText = "cEntidad"
        Me.cEntidad.Name = "cEntidad"
        Me.cEntidad.Visible = False
        '
        'cCodigoEntidad
        '
        Me.cCodigoEntidad.DataPropertyName = "cCodigoEntidad"
        Me.cCodigoEntidad.HeaderText = "cCodigoEntidad"
        Me.cCodigoEntidad.Name = "cCodigoEntidad"
        Me.cCodigoEntidad.Visible = False
        '
        'cTipoEntidad
        '
        Me.cTipoEntidad.DataPropertyName = "cTipoEntidad"
        Me.cTipoEntidad.HeaderText = "cTipoEntidad"
        Me.cTipoEntidad.Name = "cTipoEntidad"
        Me.cTipoEntidad.Visible = False
        '
        'btnAdicionar
        '
        Me.btnAdicionar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdicionar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnAdicionar.Image = CType(ComponentResourceManager.GetObject("btnAdicionar.Image"), System.Drawing.Image)
        Me.btnAdicionar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAdicionar.Location = New System.Drawing.Point(253, 170)
        Me.btnAdicionar.Name = "btnAdicionar"
        Me.btnAdicionar.Size = New System.Drawing.Size(81, 28)
        Me.btnAdicionar.TabIndex = 6
        Me.btnAdicionar.Text = "Procesar"
        Me.btnAdicionar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAdicionar.UseVisualStyleBackColor = True
        '
        'tcProcesar
        '
        Me.tcProcesar.Enabled = True
        Me.tcProcesar.Interval = 500
        '
        'epPeriodo
        '
        Me.epPeriodo.ContainerControl = Me
        '
        'lblCargado
        '
        Me.lblCargado.AutoSize = True
        Me.lblCargado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCargado.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblCargado.Location = New System.Drawing.Point(56, 659)
        Me.lblCargado.Name = "lblCargado"
        Me.lblCargado.Size = New System.Drawing.Size(224, 13)
        Me.lblCargado.TabIndex = 10
        Me.lblCargado.Text = "Archivos fueron cargados a la Base de Datos."
        Me.lblCargado.Visible = False
        '
        'lblCantidad
        '
        Me.lblCantidad.AutoSize = True
        Me.lblCantidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidad.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblCantidad.Location = New System.Drawing.Point(36, 659)
        Me.lblCantidad.Name = "lblCantidad"
        Me.lblCantidad.Size = New System.Drawing.Size(14, 13)
        Me.lblCantidad.TabIndex = 11
        Me.lblCantidad.Text = "0"
        Me.lblCantidad.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label3.Location = New System.Drawing.Point(68, 611)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(192, 18)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Paso 5: Validar Archivos"
        '
        'bgpProgreso
        '
        Me.bgpProgreso.WorkerReportsProgress = True
        '
        'btnValidar
        '
        Me.btnValidar.Enabled = False
        Me.btnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnValidar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnValidar.Image = CType(ComponentResourceManager.GetObject("btnValidar.Image"), System.Drawing.Image)
        Me.btnValidar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnValidar.Location = New System.Drawing.Point(123, 632)
        Me.btnValidar.Name = "btnValidar"
        Me.btnValidar.Size = New System.Drawing.Size(72, 26)
        Me.btnValidar.TabIndex = 9
        Me.btnValidar.Text = "Validar"
        Me.btnValidar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnValidar.UseVisualStyleBackColor = True
        Me.btnValidar.Visible = False
        '
        'frmPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1188, 684)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblCantidad)
        Me.Controls.Add(Me.lblCargado)
        Me.Controls.Add(Me.btnValidar)
        Me.Controls.Add(Me.gbxArchivo)
        Me.Controls.Add(Me.gbxArchivosCorrectos)
        Me.Controls.Add(Me.gbxDetalle)
        Me.Controls.Add(Me.gbListaError)
        Me.Controls.Add(Me.gbExaminar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(ComponentResourceManager.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrincipal"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pantalla de revisión de archivos a enviar"
        Me.gbExaminar.ResumeLayout(False)
        Me.gbExaminar.PerformLayout()
        CType(Me.gvListaError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbListaError.ResumeLayout(False)
        CType(Me.pbxFormato, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxDetalle.ResumeLayout(False)
        Me.gbxDetalle.PerformLayout()
        Me.gbxArchivosCorrectos.ResumeLayout(False)
        CType(Me.dgvCorrectos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxArchivo.ResumeLayout(False)
        Me.gbxArchivo.PerformLayout()
        CType(Me.dgvArchivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
