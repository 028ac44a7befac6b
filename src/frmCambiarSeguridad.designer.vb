<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCambiarSeguridad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCambiarSeguridad))
        Me.rtxtContrasenia = New System.Windows.Forms.RichTextBox()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnAceptar = New System.Windows.Forms.Button()
        Me.txtClaveAnterior = New System.Windows.Forms.TextBox()
        Me.txtClaveNueva = New System.Windows.Forms.TextBox()
        Me.txtConfirmarClaveNueva = New System.Windows.Forms.TextBox()
        Me.lblClaveAnterior = New System.Windows.Forms.Label()
        Me.lblClaveNueva = New System.Windows.Forms.Label()
        Me.lblClaveContraseniaNueva = New System.Windows.Forms.Label()
        Me.lblNombreUsuarioT = New System.Windows.Forms.Label()
        Me.gbCambiarContrasenia = New System.Windows.Forms.GroupBox()
        Me.txtNombreUsuarioAutorizador = New System.Windows.Forms.TextBox()
        Me.pbSeguridad = New System.Windows.Forms.PictureBox()
        Me.epCambiarClaveAutorizada = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.gbCambiarContrasenia.SuspendLayout()
        CType(Me.pbSeguridad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epCambiarClaveAutorizada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rtxtContrasenia
        '
        Me.rtxtContrasenia.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtxtContrasenia.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtContrasenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtContrasenia.ForeColor = System.Drawing.Color.Black
        Me.rtxtContrasenia.Location = New System.Drawing.Point(386, 92)
        Me.rtxtContrasenia.Name = "rtxtContrasenia"
        Me.rtxtContrasenia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rtxtContrasenia.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtxtContrasenia.Size = New System.Drawing.Size(211, 85)
        Me.rtxtContrasenia.TabIndex = 31
        Me.rtxtContrasenia.TabStop = False
        Me.rtxtContrasenia.Text = resources.GetString("rtxtContrasenia.Text")
        '
        'btnCancelar
        '
        Me.btnCancelar.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnCancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
        Me.btnCancelar.Location = New System.Drawing.Point(210, 192)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(83, 23)
        Me.btnCancelar.TabIndex = 5
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancelar.UseVisualStyleBackColor = False
        '
        'btnAceptar
        '
        Me.btnAceptar.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnAceptar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
        Me.btnAceptar.Location = New System.Drawing.Point(81, 192)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 4
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAceptar.UseVisualStyleBackColor = False
        '
        'txtClaveAnterior
        '
        Me.txtClaveAnterior.Location = New System.Drawing.Point(161, 92)
        Me.txtClaveAnterior.MaxLength = 50
        Me.txtClaveAnterior.Name = "txtClaveAnterior"
        Me.txtClaveAnterior.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtClaveAnterior.Size = New System.Drawing.Size(205, 20)
        Me.txtClaveAnterior.TabIndex = 1
        '
        'txtClaveNueva
        '
        Me.txtClaveNueva.Location = New System.Drawing.Point(161, 124)
        Me.txtClaveNueva.MaxLength = 50
        Me.txtClaveNueva.Name = "txtClaveNueva"
        Me.txtClaveNueva.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtClaveNueva.Size = New System.Drawing.Size(205, 20)
        Me.txtClaveNueva.TabIndex = 2
        '
        'txtConfirmarClaveNueva
        '
        Me.txtConfirmarClaveNueva.Location = New System.Drawing.Point(157, 157)
        Me.txtConfirmarClaveNueva.MaxLength = 50
        Me.txtConfirmarClaveNueva.Name = "txtConfirmarClaveNueva"
        Me.txtConfirmarClaveNueva.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtConfirmarClaveNueva.Size = New System.Drawing.Size(209, 20)
        Me.txtConfirmarClaveNueva.TabIndex = 3
        '
        'lblClaveAnterior
        '
        Me.lblClaveAnterior.AutoSize = True
        Me.lblClaveAnterior.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClaveAnterior.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblClaveAnterior.Location = New System.Drawing.Point(6, 95)
        Me.lblClaveAnterior.Name = "lblClaveAnterior"
        Me.lblClaveAnterior.Size = New System.Drawing.Size(95, 13)
        Me.lblClaveAnterior.TabIndex = 24
        Me.lblClaveAnterior.Text = "Clave Anterior :"
        '
        'lblClaveNueva
        '
        Me.lblClaveNueva.AutoSize = True
        Me.lblClaveNueva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClaveNueva.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblClaveNueva.Location = New System.Drawing.Point(6, 127)
        Me.lblClaveNueva.Name = "lblClaveNueva"
        Me.lblClaveNueva.Size = New System.Drawing.Size(88, 13)
        Me.lblClaveNueva.TabIndex = 25
        Me.lblClaveNueva.Text = "Nueva Clave :"
        '
        'lblClaveContraseniaNueva
        '
        Me.lblClaveContraseniaNueva.AutoSize = True
        Me.lblClaveContraseniaNueva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClaveContraseniaNueva.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblClaveContraseniaNueva.Location = New System.Drawing.Point(6, 160)
        Me.lblClaveContraseniaNueva.Name = "lblClaveContraseniaNueva"
        Me.lblClaveContraseniaNueva.Size = New System.Drawing.Size(145, 13)
        Me.lblClaveContraseniaNueva.TabIndex = 27
        Me.lblClaveContraseniaNueva.Text = "Confirmar Nueva Clave :"
        '
        'lblNombreUsuarioT
        '
        Me.lblNombreUsuarioT.AutoSize = True
        Me.lblNombreUsuarioT.BackColor = System.Drawing.SystemColors.Window
        Me.lblNombreUsuarioT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombreUsuarioT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblNombreUsuarioT.Location = New System.Drawing.Point(6, 63)
        Me.lblNombreUsuarioT.Name = "lblNombreUsuarioT"
        Me.lblNombreUsuarioT.Size = New System.Drawing.Size(101, 13)
        Me.lblNombreUsuarioT.TabIndex = 8
        Me.lblNombreUsuarioT.Text = "Usuario (Login) :"
        '
        'gbCambiarContrasenia
        '
        Me.gbCambiarContrasenia.BackColor = System.Drawing.SystemColors.Window
        Me.gbCambiarContrasenia.Controls.Add(Me.txtNombreUsuarioAutorizador)
        Me.gbCambiarContrasenia.Controls.Add(Me.pbSeguridad)
        Me.gbCambiarContrasenia.Controls.Add(Me.rtxtContrasenia)
        Me.gbCambiarContrasenia.Controls.Add(Me.btnCancelar)
        Me.gbCambiarContrasenia.Controls.Add(Me.btnAceptar)
        Me.gbCambiarContrasenia.Controls.Add(Me.txtClaveAnterior)
        Me.gbCambiarContrasenia.Controls.Add(Me.txtClaveNueva)
        Me.gbCambiarContrasenia.Controls.Add(Me.txtConfirmarClaveNueva)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblClaveAnterior)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblClaveNueva)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblClaveContraseniaNueva)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblNombreUsuarioT)
        Me.gbCambiarContrasenia.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.gbCambiarContrasenia.Location = New System.Drawing.Point(1, 2)
        Me.gbCambiarContrasenia.Name = "gbCambiarContrasenia"
        Me.gbCambiarContrasenia.Size = New System.Drawing.Size(605, 222)
        Me.gbCambiarContrasenia.TabIndex = 1
        Me.gbCambiarContrasenia.TabStop = False
        Me.gbCambiarContrasenia.Text = "Cambiar la Clave Autorizada"
        '
        'txtNombreUsuarioAutorizador
        '
        Me.txtNombreUsuarioAutorizador.Location = New System.Drawing.Point(161, 63)
        Me.txtNombreUsuarioAutorizador.MaxLength = 50
        Me.txtNombreUsuarioAutorizador.Name = "txtNombreUsuarioAutorizador"
        Me.txtNombreUsuarioAutorizador.Size = New System.Drawing.Size(205, 20)
        Me.txtNombreUsuarioAutorizador.TabIndex = 0
        '
        'pbSeguridad
        '
        Me.pbSeguridad.ErrorImage = CType(resources.GetObject("pbSeguridad.ErrorImage"), System.Drawing.Image)
        Me.pbSeguridad.Image = CType(resources.GetObject("pbSeguridad.Image"), System.Drawing.Image)
        Me.pbSeguridad.InitialImage = CType(resources.GetObject("pbSeguridad.InitialImage"), System.Drawing.Image)
        Me.pbSeguridad.Location = New System.Drawing.Point(529, 12)
        Me.pbSeguridad.Name = "pbSeguridad"
        Me.pbSeguridad.Size = New System.Drawing.Size(66, 50)
        Me.pbSeguridad.TabIndex = 32
        Me.pbSeguridad.TabStop = False
        '
        'epCambiarClaveAutorizada
        '
        Me.epCambiarClaveAutorizada.ContainerControl = Me
        '
        'frmCambiarSeguridad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(607, 225)
        Me.Controls.Add(Me.gbCambiarContrasenia)
        Me.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCambiarSeguridad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cambio de la Clave Autorizada"
        Me.gbCambiarContrasenia.ResumeLayout(False)
        Me.gbCambiarContrasenia.PerformLayout()
        CType(Me.pbSeguridad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epCambiarClaveAutorizada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rtxtContrasenia As System.Windows.Forms.RichTextBox
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents txtClaveAnterior As System.Windows.Forms.TextBox
    Friend WithEvents txtClaveNueva As System.Windows.Forms.TextBox
    Friend WithEvents txtConfirmarClaveNueva As System.Windows.Forms.TextBox
    Friend WithEvents lblClaveAnterior As System.Windows.Forms.Label
    Friend WithEvents lblClaveNueva As System.Windows.Forms.Label
    Friend WithEvents lblClaveContraseniaNueva As System.Windows.Forms.Label
    Friend WithEvents lblNombreUsuarioT As System.Windows.Forms.Label
    Friend WithEvents gbCambiarContrasenia As System.Windows.Forms.GroupBox
    Friend WithEvents epCambiarClaveAutorizada As System.Windows.Forms.ErrorProvider
    Friend WithEvents pbSeguridad As System.Windows.Forms.PictureBox
    Friend WithEvents txtNombreUsuarioAutorizador As System.Windows.Forms.TextBox
End Class
