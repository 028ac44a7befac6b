<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMenu))
        Me.msMenu = New System.Windows.Forms.MenuStrip()
        Me.tsmModuloGenericoCaptura = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiCargarInformacion = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmEntidad = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSeleccionar = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiActualizar = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmFecha = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiFActualizar = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmReporte = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiReporte = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmUsuario = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiUsuario = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiCambiarContrasenia = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiContrasenia = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSeguridad = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSalir = New System.Windows.Forms.ToolStripMenuItem()
        Me.ssMenu = New System.Windows.Forms.StatusStrip()
        Me.tsslTUsuario = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslUsuario = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslEspacioCero = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslTRolUsuario = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslRolUsuario = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslEspacioUno = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslTVersion = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslVersion = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslEspacioDos = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslTBaseDatos = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslBaseDatos = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslEspacioTres = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslTEntidad = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslEntidad = New System.Windows.Forms.ToolStripStatusLabel()
        Me.msMenu.SuspendLayout()
        Me.ssMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'msMenu
        '
        Me.msMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmModuloGenericoCaptura, Me.tsmEntidad, Me.tsmFecha, Me.tsmReporte, Me.tsmUsuario, Me.tsmSalir})
        Me.msMenu.Location = New System.Drawing.Point(0, 0)
        Me.msMenu.Name = "msMenu"
        Me.msMenu.Size = New System.Drawing.Size(1244, 24)
        Me.msMenu.TabIndex = 4
        Me.msMenu.Text = "Menu"
        '
        'tsmModuloGenericoCaptura
        '
        Me.tsmModuloGenericoCaptura.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiCargarInformacion})
        Me.tsmModuloGenericoCaptura.Name = "tsmModuloGenericoCaptura"
        Me.tsmModuloGenericoCaptura.Size = New System.Drawing.Size(61, 20)
        Me.tsmModuloGenericoCaptura.Text = "Captura"
        '
        'tsmiCargarInformacion
        '
        Me.tsmiCargarInformacion.Name = "tsmiCargarInformacion"
        Me.tsmiCargarInformacion.Size = New System.Drawing.Size(119, 22)
        Me.tsmiCargarInformacion.Text = "Procesar"
        '
        'tsmEntidad
        '
        Me.tsmEntidad.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiSeleccionar, Me.tsmiActualizar})
        Me.tsmEntidad.Name = "tsmEntidad"
        Me.tsmEntidad.Size = New System.Drawing.Size(59, 20)
        Me.tsmEntidad.Text = "Entidad"
        '
        'tsmiSeleccionar
        '
        Me.tsmiSeleccionar.Name = "tsmiSeleccionar"
        Me.tsmiSeleccionar.Size = New System.Drawing.Size(134, 22)
        Me.tsmiSeleccionar.Text = "Seleccionar"
        '
        'tsmiActualizar
        '
        Me.tsmiActualizar.Name = "tsmiActualizar"
        Me.tsmiActualizar.Size = New System.Drawing.Size(134, 22)
        Me.tsmiActualizar.Text = "Actualizar"
        '
        'tsmFecha
        '
        Me.tsmFecha.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiFActualizar})
        Me.tsmFecha.Name = "tsmFecha"
        Me.tsmFecha.Size = New System.Drawing.Size(50, 20)
        Me.tsmFecha.Text = "Fecha"
        '
        'tsmiFActualizar
        '
        Me.tsmiFActualizar.Name = "tsmiFActualizar"
        Me.tsmiFActualizar.Size = New System.Drawing.Size(152, 22)
        Me.tsmiFActualizar.Text = "Actualizar"
        '
        'tsmReporte
        '
        Me.tsmReporte.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiReporte})
        Me.tsmReporte.Name = "tsmReporte"
        Me.tsmReporte.Size = New System.Drawing.Size(65, 20)
        Me.tsmReporte.Text = "Reportes"
        '
        'tsmiReporte
        '
        Me.tsmiReporte.Name = "tsmiReporte"
        Me.tsmiReporte.Size = New System.Drawing.Size(152, 22)
        Me.tsmiReporte.Text = "Reporte"
        '
        'tsmUsuario
        '
        Me.tsmUsuario.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiUsuario, Me.tsmiCambiarContrasenia, Me.tsmiContrasenia, Me.tsmiSeguridad})
        Me.tsmUsuario.Name = "tsmUsuario"
        Me.tsmUsuario.Size = New System.Drawing.Size(148, 20)
        Me.tsmUsuario.Text = "Administración Usuarios"
        '
        'tsmiUsuario
        '
        Me.tsmiUsuario.Name = "tsmiUsuario"
        Me.tsmiUsuario.Size = New System.Drawing.Size(197, 22)
        Me.tsmiUsuario.Text = "Usuarios"
        '
        'tsmiCambiarContrasenia
        '
        Me.tsmiCambiarContrasenia.Name = "tsmiCambiarContrasenia"
        Me.tsmiCambiarContrasenia.Size = New System.Drawing.Size(197, 22)
        Me.tsmiCambiarContrasenia.Text = "Cambiar Contraseña"
        '
        'tsmiContrasenia
        '
        Me.tsmiContrasenia.Name = "tsmiContrasenia"
        Me.tsmiContrasenia.Size = New System.Drawing.Size(197, 22)
        Me.tsmiContrasenia.Text = "Restablecer Contraseña"
        '
        'tsmiSeguridad
        '
        Me.tsmiSeguridad.Name = "tsmiSeguridad"
        Me.tsmiSeguridad.Size = New System.Drawing.Size(197, 22)
        Me.tsmiSeguridad.Text = "Cambiar Clave"
        '
        'tsmSalir
        '
        Me.tsmSalir.Name = "tsmSalir"
        Me.tsmSalir.Size = New System.Drawing.Size(41, 20)
        Me.tsmSalir.Text = "Salir"
        '
        'ssMenu
        '
        Me.ssMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsslTUsuario, Me.tsslUsuario, Me.tsslEspacioCero, Me.tsslTRolUsuario, Me.tsslRolUsuario, Me.tsslEspacioUno, Me.tsslTVersion, Me.tsslVersion, Me.tsslEspacioDos, Me.tsslTBaseDatos, Me.tsslBaseDatos, Me.tsslEspacioTres, Me.tsslTEntidad, Me.tsslEntidad})
        Me.ssMenu.Location = New System.Drawing.Point(0, 740)
        Me.ssMenu.Name = "ssMenu"
        Me.ssMenu.Size = New System.Drawing.Size(1244, 22)
        Me.ssMenu.TabIndex = 6
        Me.ssMenu.Text = "StatusStrip1"
        '
        'tsslTUsuario
        '
        Me.tsslTUsuario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tsslTUsuario.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.tsslTUsuario.Image = CType(resources.GetObject("tsslTUsuario.Image"), System.Drawing.Image)
        Me.tsslTUsuario.Name = "tsslTUsuario"
        Me.tsslTUsuario.Size = New System.Drawing.Size(75, 17)
        Me.tsslTUsuario.Text = "Usuario : "
        '
        'tsslUsuario
        '
        Me.tsslUsuario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tsslUsuario.Name = "tsslUsuario"
        Me.tsslUsuario.Size = New System.Drawing.Size(0, 17)
        '
        'tsslEspacioCero
        '
        Me.tsslEspacioCero.Name = "tsslEspacioCero"
        Me.tsslEspacioCero.Size = New System.Drawing.Size(37, 17)
        Me.tsslEspacioCero.Text = "          "
        '
        'tsslTRolUsuario
        '
        Me.tsslTRolUsuario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tsslTRolUsuario.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.tsslTRolUsuario.Image = CType(resources.GetObject("tsslTRolUsuario.Image"), System.Drawing.Image)
        Me.tsslTRolUsuario.Name = "tsslTRolUsuario"
        Me.tsslTRolUsuario.Size = New System.Drawing.Size(50, 17)
        Me.tsslTRolUsuario.Text = "Rol : "
        '
        'tsslRolUsuario
        '
        Me.tsslRolUsuario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tsslRolUsuario.Name = "tsslRolUsuario"
        Me.tsslRolUsuario.Size = New System.Drawing.Size(0, 17)
        '
        'tsslEspacioUno
        '
        Me.tsslEspacioUno.Name = "tsslEspacioUno"
        Me.tsslEspacioUno.Size = New System.Drawing.Size(37, 17)
        Me.tsslEspacioUno.Text = "          "
        '
        'tsslTVersion
        '
        Me.tsslTVersion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tsslTVersion.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.tsslTVersion.Image = CType(resources.GetObject("tsslTVersion.Image"), System.Drawing.Image)
        Me.tsslTVersion.Name = "tsslTVersion"
        Me.tsslTVersion.Size = New System.Drawing.Size(74, 17)
        Me.tsslTVersion.Text = "Versión : "
        '
        'tsslVersion
        '
        Me.tsslVersion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tsslVersion.Name = "tsslVersion"
        Me.tsslVersion.Size = New System.Drawing.Size(0, 17)
        '
        'tsslEspacioDos
        '
        Me.tsslEspacioDos.Name = "tsslEspacioDos"
        Me.tsslEspacioDos.Size = New System.Drawing.Size(37, 17)
        Me.tsslEspacioDos.Text = "          "
        '
        'tsslTBaseDatos
        '
        Me.tsslTBaseDatos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tsslTBaseDatos.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.tsslTBaseDatos.Image = CType(resources.GetObject("tsslTBaseDatos.Image"), System.Drawing.Image)
        Me.tsslTBaseDatos.Name = "tsslTBaseDatos"
        Me.tsslTBaseDatos.Size = New System.Drawing.Size(112, 17)
        Me.tsslTBaseDatos.Text = "Base de Datos : "
        '
        'tsslBaseDatos
        '
        Me.tsslBaseDatos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tsslBaseDatos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tsslBaseDatos.Name = "tsslBaseDatos"
        Me.tsslBaseDatos.Size = New System.Drawing.Size(0, 17)
        '
        'tsslEspacioTres
        '
        Me.tsslEspacioTres.Name = "tsslEspacioTres"
        Me.tsslEspacioTres.Size = New System.Drawing.Size(34, 17)
        Me.tsslEspacioTres.Text = "         "
        '
        'tsslTEntidad
        '
        Me.tsslTEntidad.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tsslTEntidad.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.tsslTEntidad.Image = CType(resources.GetObject("tsslTEntidad.Image"), System.Drawing.Image)
        Me.tsslTEntidad.Name = "tsslTEntidad"
        Me.tsslTEntidad.Size = New System.Drawing.Size(71, 17)
        Me.tsslTEntidad.Text = "Entidad :"
        '
        'tsslEntidad
        '
        Me.tsslEntidad.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsslEntidad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tsslEntidad.Name = "tsslEntidad"
        Me.tsslEntidad.Size = New System.Drawing.Size(0, 17)
        '
        'frmMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1244, 762)
        Me.Controls.Add(Me.ssMenu)
        Me.Controls.Add(Me.msMenu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "frmMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Captura de Información Periódica (SCIP)"
        Me.msMenu.ResumeLayout(False)
        Me.msMenu.PerformLayout()
        Me.ssMenu.ResumeLayout(False)
        Me.ssMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents msMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmModuloGenericoCaptura As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiCargarInformacion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSalir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmEntidad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ssMenu As System.Windows.Forms.StatusStrip
    Friend WithEvents tsslTUsuario As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslUsuario As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslEspacioUno As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslTVersion As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslVersion As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslEspacioDos As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslTBaseDatos As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslBaseDatos As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslEspacioCero As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslTRolUsuario As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslRolUsuario As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsmUsuario As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiUsuario As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiContrasenia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiCambiarContrasenia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmReporte As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiReporte As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsslEspacioTres As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslTEntidad As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslEntidad As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsmiSeguridad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSeleccionar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiActualizar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmFecha As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiFActualizar As System.Windows.Forms.ToolStripMenuItem

End Class
