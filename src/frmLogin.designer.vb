<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogin))
        Me.gbLogin = New System.Windows.Forms.GroupBox
        Me.btSalir = New System.Windows.Forms.Button
        Me.cbResetearContrasenia = New System.Windows.Forms.CheckBox
        Me.lblContraseniaE = New System.Windows.Forms.Label
        Me.lblUsuarioE = New System.Windows.Forms.Label
        Me.btAceptar = New System.Windows.Forms.Button
        Me.pbUsuario = New System.Windows.Forms.PictureBox
        Me.txtContrasenia = New System.Windows.Forms.TextBox
        Me.txtUsuario = New System.Windows.Forms.TextBox
        Me.lblContrasenia = New System.Windows.Forms.Label
        Me.lblUsuario = New System.Windows.Forms.Label
        Me.epLogin = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.gbLogin.SuspendLayout()
        CType(Me.pbUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbLogin
        '
        Me.gbLogin.Controls.Add(Me.btSalir)
        Me.gbLogin.Controls.Add(Me.cbResetearContrasenia)
        Me.gbLogin.Controls.Add(Me.lblContraseniaE)
        Me.gbLogin.Controls.Add(Me.lblUsuarioE)
        Me.gbLogin.Controls.Add(Me.btAceptar)
        Me.gbLogin.Controls.Add(Me.pbUsuario)
        Me.gbLogin.Controls.Add(Me.txtContrasenia)
        Me.gbLogin.Controls.Add(Me.txtUsuario)
        Me.gbLogin.Controls.Add(Me.lblContrasenia)
        Me.gbLogin.Controls.Add(Me.lblUsuario)
        Me.gbLogin.Location = New System.Drawing.Point(5, 6)
        Me.gbLogin.Name = "gbLogin"
        Me.gbLogin.Size = New System.Drawing.Size(418, 154)
        Me.gbLogin.TabIndex = 0
        Me.gbLogin.TabStop = False
        Me.gbLogin.Text = "Usuario y Contraseña"
        '
        'btSalir
        '
        Me.btSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSalir.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btSalir.Image = CType(resources.GetObject("btSalir.Image"), System.Drawing.Image)
        Me.btSalir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btSalir.Location = New System.Drawing.Point(274, 123)
        Me.btSalir.Name = "btSalir"
        Me.btSalir.Size = New System.Drawing.Size(59, 23)
        Me.btSalir.TabIndex = 4
        Me.btSalir.Text = "Salir"
        Me.btSalir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btSalir.UseVisualStyleBackColor = True
        '
        'cbResetearContrasenia
        '
        Me.cbResetearContrasenia.AutoSize = True
        Me.cbResetearContrasenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbResetearContrasenia.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cbResetearContrasenia.Location = New System.Drawing.Point(183, 92)
        Me.cbResetearContrasenia.Name = "cbResetearContrasenia"
        Me.cbResetearContrasenia.Size = New System.Drawing.Size(162, 17)
        Me.cbResetearContrasenia.TabIndex = 15
        Me.cbResetearContrasenia.Text = "Restablecer Contraseña"
        Me.cbResetearContrasenia.UseVisualStyleBackColor = True
        '
        'lblContraseniaE
        '
        Me.lblContraseniaE.AutoSize = True
        Me.lblContraseniaE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContraseniaE.ForeColor = System.Drawing.Color.Red
        Me.lblContraseniaE.Location = New System.Drawing.Point(396, 64)
        Me.lblContraseniaE.Name = "lblContraseniaE"
        Me.lblContraseniaE.Size = New System.Drawing.Size(16, 20)
        Me.lblContraseniaE.TabIndex = 14
        Me.lblContraseniaE.Text = "*"
        Me.lblContraseniaE.Visible = False
        '
        'lblUsuarioE
        '
        Me.lblUsuarioE.AutoSize = True
        Me.lblUsuarioE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsuarioE.ForeColor = System.Drawing.Color.Red
        Me.lblUsuarioE.Location = New System.Drawing.Point(396, 29)
        Me.lblUsuarioE.Name = "lblUsuarioE"
        Me.lblUsuarioE.Size = New System.Drawing.Size(16, 20)
        Me.lblUsuarioE.TabIndex = 13
        Me.lblUsuarioE.Text = "*"
        Me.lblUsuarioE.Visible = False
        '
        'btAceptar
        '
        Me.btAceptar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAceptar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btAceptar.Location = New System.Drawing.Point(183, 123)
        Me.btAceptar.Name = "btAceptar"
        Me.btAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btAceptar.TabIndex = 3
        Me.btAceptar.Text = "Ingresar"
        Me.btAceptar.UseVisualStyleBackColor = True
        '
        'pbUsuario
        '
        Me.pbUsuario.Image = CType(resources.GetObject("pbUsuario.Image"), System.Drawing.Image)
        Me.pbUsuario.Location = New System.Drawing.Point(1, 41)
        Me.pbUsuario.Name = "pbUsuario"
        Me.pbUsuario.Size = New System.Drawing.Size(83, 85)
        Me.pbUsuario.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbUsuario.TabIndex = 4
        Me.pbUsuario.TabStop = False
        '
        'txtContrasenia
        '
        Me.txtContrasenia.Location = New System.Drawing.Point(183, 55)
        Me.txtContrasenia.MaxLength = 50
        Me.txtContrasenia.Name = "txtContrasenia"
        Me.txtContrasenia.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtContrasenia.Size = New System.Drawing.Size(207, 20)
        Me.txtContrasenia.TabIndex = 2
        '
        'txtUsuario
        '
        Me.txtUsuario.Location = New System.Drawing.Point(183, 20)
        Me.txtUsuario.MaxLength = 50
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New System.Drawing.Size(207, 20)
        Me.txtUsuario.TabIndex = 1
        '
        'lblContrasenia
        '
        Me.lblContrasenia.AutoSize = True
        Me.lblContrasenia.BackColor = System.Drawing.SystemColors.Window
        Me.lblContrasenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContrasenia.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblContrasenia.Location = New System.Drawing.Point(102, 59)
        Me.lblContrasenia.Name = "lblContrasenia"
        Me.lblContrasenia.Size = New System.Drawing.Size(79, 13)
        Me.lblContrasenia.TabIndex = 1
        Me.lblContrasenia.Text = "Contraseña :"
        '
        'lblUsuario
        '
        Me.lblUsuario.AutoSize = True
        Me.lblUsuario.BackColor = System.Drawing.SystemColors.Window
        Me.lblUsuario.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsuario.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblUsuario.Location = New System.Drawing.Point(81, 23)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(101, 13)
        Me.lblUsuario.TabIndex = 0
        Me.lblUsuario.Text = "Usuario (Login) :"
        '
        'epLogin
        '
        Me.epLogin.ContainerControl = Me
        '
        'frmLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(435, 166)
        Me.ControlBox = False
        Me.Controls.Add(Me.gbLogin)
        Me.ForeColor = System.Drawing.SystemColors.Window
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Autenticación del Usuario"
        Me.gbLogin.ResumeLayout(False)
        Me.gbLogin.PerformLayout()
        CType(Me.pbUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epLogin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbLogin As System.Windows.Forms.GroupBox
    Friend WithEvents pbUsuario As System.Windows.Forms.PictureBox
    Friend WithEvents txtContrasenia As System.Windows.Forms.TextBox
    Friend WithEvents txtUsuario As System.Windows.Forms.TextBox
    Friend WithEvents lblContrasenia As System.Windows.Forms.Label
    Friend WithEvents lblUsuario As System.Windows.Forms.Label
    Friend WithEvents btAceptar As System.Windows.Forms.Button
    Friend WithEvents lblContraseniaE As System.Windows.Forms.Label
    Friend WithEvents lblUsuarioE As System.Windows.Forms.Label
    Friend WithEvents cbResetearContrasenia As System.Windows.Forms.CheckBox
    Friend WithEvents btSalir As System.Windows.Forms.Button
    Friend WithEvents epLogin As System.Windows.Forms.ErrorProvider

End Class
