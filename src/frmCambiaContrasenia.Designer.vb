<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCambiaContrasenia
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCambiaContrasenia))
        Me.gbCambiarContrasenia = New System.Windows.Forms.GroupBox()
        Me.lblRespuestaE = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.txtRespuesta = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblPreguntaE = New System.Windows.Forms.Label()
        Me.rtxtPregunta = New System.Windows.Forms.RichTextBox()
        Me.txtPregunta = New System.Windows.Forms.TextBox()
        Me.lblPregunta = New System.Windows.Forms.Label()
        Me.rtxtContrasenia = New System.Windows.Forms.RichTextBox()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.lblConfirmarContraseniaNuevaE = New System.Windows.Forms.Label()
        Me.lblContraseniaNuevaE = New System.Windows.Forms.Label()
        Me.lblContraseniaAnteriorE = New System.Windows.Forms.Label()
        Me.btnAceptar = New System.Windows.Forms.Button()
        Me.txtContraseniaAnterior = New System.Windows.Forms.TextBox()
        Me.txtContraseniaNueva = New System.Windows.Forms.TextBox()
        Me.txtConfirmarContraseniaNueva = New System.Windows.Forms.TextBox()
        Me.lblContraseniaAnterior = New System.Windows.Forms.Label()
        Me.lblContraseniaNueva = New System.Windows.Forms.Label()
        Me.lblConfirmarContraseniaNueva = New System.Windows.Forms.Label()
        Me.lblNombreUsuario = New System.Windows.Forms.Label()
        Me.lblNombreUsuarioT = New System.Windows.Forms.Label()
        Me.lblApellidos = New System.Windows.Forms.Label()
        Me.lblApellidosT = New System.Windows.Forms.Label()
        Me.lblNombres = New System.Windows.Forms.Label()
        Me.lblNombresT = New System.Windows.Forms.Label()
        Me.epCambiarContrasenia = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.gbCambiarContrasenia.SuspendLayout()
        CType(Me.epCambiarContrasenia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbCambiarContrasenia
        '
        Me.gbCambiarContrasenia.BackColor = System.Drawing.SystemColors.Window
        Me.gbCambiarContrasenia.Controls.Add(Me.lblRespuestaE)
        Me.gbCambiarContrasenia.Controls.Add(Me.RichTextBox1)
        Me.gbCambiarContrasenia.Controls.Add(Me.txtRespuesta)
        Me.gbCambiarContrasenia.Controls.Add(Me.Label1)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblPreguntaE)
        Me.gbCambiarContrasenia.Controls.Add(Me.rtxtPregunta)
        Me.gbCambiarContrasenia.Controls.Add(Me.txtPregunta)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblPregunta)
        Me.gbCambiarContrasenia.Controls.Add(Me.rtxtContrasenia)
        Me.gbCambiarContrasenia.Controls.Add(Me.btnCancelar)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblConfirmarContraseniaNuevaE)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblContraseniaNuevaE)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblContraseniaAnteriorE)
        Me.gbCambiarContrasenia.Controls.Add(Me.btnAceptar)
        Me.gbCambiarContrasenia.Controls.Add(Me.txtContraseniaAnterior)
        Me.gbCambiarContrasenia.Controls.Add(Me.txtContraseniaNueva)
        Me.gbCambiarContrasenia.Controls.Add(Me.txtConfirmarContraseniaNueva)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblContraseniaAnterior)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblContraseniaNueva)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblConfirmarContraseniaNueva)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblNombreUsuario)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblNombreUsuarioT)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblApellidos)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblApellidosT)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblNombres)
        Me.gbCambiarContrasenia.Controls.Add(Me.lblNombresT)
        Me.gbCambiarContrasenia.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.gbCambiarContrasenia.Location = New System.Drawing.Point(6, 1)
        Me.gbCambiarContrasenia.Name = "gbCambiarContrasenia"
        Me.gbCambiarContrasenia.Size = New System.Drawing.Size(628, 387)
        Me.gbCambiarContrasenia.TabIndex = 0
        Me.gbCambiarContrasenia.TabStop = False
        Me.gbCambiarContrasenia.Text = "Cambiar la contraseña del usuario"
        '
        'lblRespuestaE
        '
        Me.lblRespuestaE.AutoSize = True
        Me.lblRespuestaE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRespuestaE.ForeColor = System.Drawing.Color.Red
        Me.lblRespuestaE.Location = New System.Drawing.Point(412, 206)
        Me.lblRespuestaE.Name = "lblRespuestaE"
        Me.lblRespuestaE.Size = New System.Drawing.Size(16, 20)
        Me.lblRespuestaE.TabIndex = 39
        Me.lblRespuestaE.Text = "*"
        Me.lblRespuestaE.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox1.Location = New System.Drawing.Point(431, 186)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(186, 64)
        Me.RichTextBox1.TabIndex = 38
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = "NOTA: La respuesta le ayudará a restablecer la contraseña y debe ser algo que rec" & _
            "uerde siempre y debe ser mínimo de 5 y máximo de 20 caracteres."
        '
        'txtRespuesta
        '
        Me.txtRespuesta.Location = New System.Drawing.Point(10, 218)
        Me.txtRespuesta.MaxLength = 20
        Me.txtRespuesta.Name = "txtRespuesta"
        Me.txtRespuesta.Size = New System.Drawing.Size(398, 20)
        Me.txtRespuesta.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(7, 195)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(386, 13)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Digite la respuesta a la pregunta o complete la frase que formuló!!!"
        '
        'lblPreguntaE
        '
        Me.lblPreguntaE.AutoSize = True
        Me.lblPreguntaE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreguntaE.ForeColor = System.Drawing.Color.Red
        Me.lblPreguntaE.Location = New System.Drawing.Point(412, 130)
        Me.lblPreguntaE.Name = "lblPreguntaE"
        Me.lblPreguntaE.Size = New System.Drawing.Size(16, 20)
        Me.lblPreguntaE.TabIndex = 35
        Me.lblPreguntaE.Text = "*"
        Me.lblPreguntaE.Visible = False
        '
        'rtxtPregunta
        '
        Me.rtxtPregunta.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtxtPregunta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtPregunta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtPregunta.ForeColor = System.Drawing.Color.Black
        Me.rtxtPregunta.Location = New System.Drawing.Point(431, 118)
        Me.rtxtPregunta.Name = "rtxtPregunta"
        Me.rtxtPregunta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rtxtPregunta.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtxtPregunta.Size = New System.Drawing.Size(186, 55)
        Me.rtxtPregunta.TabIndex = 34
        Me.rtxtPregunta.TabStop = False
        Me.rtxtPregunta.Text = "NOTA: La pregunta o frase que formule debe ser algo que usted siempre recuerde. D" & _
            "ebe ser mínimo de 20 y máximo de 200 caracteres."
        '
        'txtPregunta
        '
        Me.txtPregunta.Location = New System.Drawing.Point(10, 118)
        Me.txtPregunta.MaxLength = 200
        Me.txtPregunta.Multiline = True
        Me.txtPregunta.Name = "txtPregunta"
        Me.txtPregunta.Size = New System.Drawing.Size(398, 65)
        Me.txtPregunta.TabIndex = 0
        '
        'lblPregunta
        '
        Me.lblPregunta.AutoSize = True
        Me.lblPregunta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPregunta.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblPregunta.Location = New System.Drawing.Point(7, 95)
        Me.lblPregunta.Name = "lblPregunta"
        Me.lblPregunta.Size = New System.Drawing.Size(320, 13)
        Me.lblPregunta.TabIndex = 32
        Me.lblPregunta.Text = "Digite una pregunta o formule una frase para completar"
        '
        'rtxtContrasenia
        '
        Me.rtxtContrasenia.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtxtContrasenia.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtContrasenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtContrasenia.ForeColor = System.Drawing.Color.Black
        Me.rtxtContrasenia.Location = New System.Drawing.Point(406, 255)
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
        Me.btnCancelar.Location = New System.Drawing.Point(210, 355)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(83, 23)
        Me.btnCancelar.TabIndex = 6
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancelar.UseVisualStyleBackColor = False
        '
        'lblConfirmarContraseniaNuevaE
        '
        Me.lblConfirmarContraseniaNuevaE.AutoSize = True
        Me.lblConfirmarContraseniaNuevaE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfirmarContraseniaNuevaE.ForeColor = System.Drawing.Color.Red
        Me.lblConfirmarContraseniaNuevaE.Location = New System.Drawing.Point(372, 323)
        Me.lblConfirmarContraseniaNuevaE.Name = "lblConfirmarContraseniaNuevaE"
        Me.lblConfirmarContraseniaNuevaE.Size = New System.Drawing.Size(16, 20)
        Me.lblConfirmarContraseniaNuevaE.TabIndex = 30
        Me.lblConfirmarContraseniaNuevaE.Text = "*"
        Me.lblConfirmarContraseniaNuevaE.Visible = False
        '
        'lblContraseniaNuevaE
        '
        Me.lblContraseniaNuevaE.AutoSize = True
        Me.lblContraseniaNuevaE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContraseniaNuevaE.ForeColor = System.Drawing.Color.Red
        Me.lblContraseniaNuevaE.Location = New System.Drawing.Point(372, 290)
        Me.lblContraseniaNuevaE.Name = "lblContraseniaNuevaE"
        Me.lblContraseniaNuevaE.Size = New System.Drawing.Size(16, 20)
        Me.lblContraseniaNuevaE.TabIndex = 29
        Me.lblContraseniaNuevaE.Text = "*"
        Me.lblContraseniaNuevaE.Visible = False
        '
        'lblContraseniaAnteriorE
        '
        Me.lblContraseniaAnteriorE.AutoSize = True
        Me.lblContraseniaAnteriorE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContraseniaAnteriorE.ForeColor = System.Drawing.Color.Red
        Me.lblContraseniaAnteriorE.Location = New System.Drawing.Point(372, 257)
        Me.lblContraseniaAnteriorE.Name = "lblContraseniaAnteriorE"
        Me.lblContraseniaAnteriorE.Size = New System.Drawing.Size(16, 20)
        Me.lblContraseniaAnteriorE.TabIndex = 28
        Me.lblContraseniaAnteriorE.Text = "*"
        Me.lblContraseniaAnteriorE.Visible = False
        '
        'btnAceptar
        '
        Me.btnAceptar.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnAceptar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
        Me.btnAceptar.Location = New System.Drawing.Point(81, 355)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 5
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAceptar.UseVisualStyleBackColor = False
        '
        'txtContraseniaAnterior
        '
        Me.txtContraseniaAnterior.Location = New System.Drawing.Point(184, 255)
        Me.txtContraseniaAnterior.MaxLength = 30
        Me.txtContraseniaAnterior.Name = "txtContraseniaAnterior"
        Me.txtContraseniaAnterior.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtContraseniaAnterior.Size = New System.Drawing.Size(182, 20)
        Me.txtContraseniaAnterior.TabIndex = 2
        '
        'txtContraseniaNueva
        '
        Me.txtContraseniaNueva.Location = New System.Drawing.Point(184, 287)
        Me.txtContraseniaNueva.MaxLength = 30
        Me.txtContraseniaNueva.Name = "txtContraseniaNueva"
        Me.txtContraseniaNueva.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtContraseniaNueva.Size = New System.Drawing.Size(182, 20)
        Me.txtContraseniaNueva.TabIndex = 3
        '
        'txtConfirmarContraseniaNueva
        '
        Me.txtConfirmarContraseniaNueva.Location = New System.Drawing.Point(184, 320)
        Me.txtConfirmarContraseniaNueva.MaxLength = 30
        Me.txtConfirmarContraseniaNueva.Name = "txtConfirmarContraseniaNueva"
        Me.txtConfirmarContraseniaNueva.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtConfirmarContraseniaNueva.Size = New System.Drawing.Size(182, 20)
        Me.txtConfirmarContraseniaNueva.TabIndex = 4
        '
        'lblContraseniaAnterior
        '
        Me.lblContraseniaAnterior.AutoSize = True
        Me.lblContraseniaAnterior.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContraseniaAnterior.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblContraseniaAnterior.Location = New System.Drawing.Point(3, 258)
        Me.lblContraseniaAnterior.Name = "lblContraseniaAnterior"
        Me.lblContraseniaAnterior.Size = New System.Drawing.Size(127, 13)
        Me.lblContraseniaAnterior.TabIndex = 24
        Me.lblContraseniaAnterior.Text = "Contraseña Anterior :"
        '
        'lblContraseniaNueva
        '
        Me.lblContraseniaNueva.AutoSize = True
        Me.lblContraseniaNueva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContraseniaNueva.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblContraseniaNueva.Location = New System.Drawing.Point(3, 290)
        Me.lblContraseniaNueva.Name = "lblContraseniaNueva"
        Me.lblContraseniaNueva.Size = New System.Drawing.Size(120, 13)
        Me.lblContraseniaNueva.TabIndex = 25
        Me.lblContraseniaNueva.Text = "Contraseña Nueva :"
        '
        'lblConfirmarContraseniaNueva
        '
        Me.lblConfirmarContraseniaNueva.AutoSize = True
        Me.lblConfirmarContraseniaNueva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfirmarContraseniaNueva.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblConfirmarContraseniaNueva.Location = New System.Drawing.Point(3, 323)
        Me.lblConfirmarContraseniaNueva.Name = "lblConfirmarContraseniaNueva"
        Me.lblConfirmarContraseniaNueva.Size = New System.Drawing.Size(177, 13)
        Me.lblConfirmarContraseniaNueva.TabIndex = 27
        Me.lblConfirmarContraseniaNueva.Text = "Confirmar Contraseña Nueva :"
        '
        'lblNombreUsuario
        '
        Me.lblNombreUsuario.AutoSize = True
        Me.lblNombreUsuario.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombreUsuario.ForeColor = System.Drawing.Color.Black
        Me.lblNombreUsuario.Location = New System.Drawing.Point(116, 70)
        Me.lblNombreUsuario.Name = "lblNombreUsuario"
        Me.lblNombreUsuario.Size = New System.Drawing.Size(83, 13)
        Me.lblNombreUsuario.TabIndex = 9
        Me.lblNombreUsuario.Text = "Nombre Usuario"
        '
        'lblNombreUsuarioT
        '
        Me.lblNombreUsuarioT.AutoSize = True
        Me.lblNombreUsuarioT.BackColor = System.Drawing.SystemColors.Window
        Me.lblNombreUsuarioT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombreUsuarioT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblNombreUsuarioT.Location = New System.Drawing.Point(7, 70)
        Me.lblNombreUsuarioT.Name = "lblNombreUsuarioT"
        Me.lblNombreUsuarioT.Size = New System.Drawing.Size(101, 13)
        Me.lblNombreUsuarioT.TabIndex = 8
        Me.lblNombreUsuarioT.Text = "Usuario (Login) :"
        '
        'lblApellidos
        '
        Me.lblApellidos.AutoSize = True
        Me.lblApellidos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApellidos.ForeColor = System.Drawing.Color.Black
        Me.lblApellidos.Location = New System.Drawing.Point(116, 46)
        Me.lblApellidos.Name = "lblApellidos"
        Me.lblApellidos.Size = New System.Drawing.Size(49, 13)
        Me.lblApellidos.TabIndex = 7
        Me.lblApellidos.Text = "Apellidos"
        '
        'lblApellidosT
        '
        Me.lblApellidosT.AutoSize = True
        Me.lblApellidosT.BackColor = System.Drawing.SystemColors.Window
        Me.lblApellidosT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApellidosT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblApellidosT.Location = New System.Drawing.Point(7, 46)
        Me.lblApellidosT.Name = "lblApellidosT"
        Me.lblApellidosT.Size = New System.Drawing.Size(66, 13)
        Me.lblApellidosT.TabIndex = 6
        Me.lblApellidosT.Text = "Apellidos :"
        '
        'lblNombres
        '
        Me.lblNombres.AutoSize = True
        Me.lblNombres.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombres.ForeColor = System.Drawing.Color.Black
        Me.lblNombres.Location = New System.Drawing.Point(116, 21)
        Me.lblNombres.Name = "lblNombres"
        Me.lblNombres.Size = New System.Drawing.Size(49, 13)
        Me.lblNombres.TabIndex = 5
        Me.lblNombres.Text = "Nombres"
        '
        'lblNombresT
        '
        Me.lblNombresT.AutoSize = True
        Me.lblNombresT.BackColor = System.Drawing.SystemColors.Window
        Me.lblNombresT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombresT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblNombresT.Location = New System.Drawing.Point(7, 21)
        Me.lblNombresT.Name = "lblNombresT"
        Me.lblNombresT.Size = New System.Drawing.Size(64, 13)
        Me.lblNombresT.TabIndex = 2
        Me.lblNombresT.Text = "Nombres :"
        '
        'epCambiarContrasenia
        '
        Me.epCambiarContrasenia.ContainerControl = Me
        '
        'frmCambiaContrasenia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(641, 393)
        Me.Controls.Add(Me.gbCambiarContrasenia)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCambiaContrasenia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cambio de la contraseña del usuario"
        Me.gbCambiarContrasenia.ResumeLayout(False)
        Me.gbCambiarContrasenia.PerformLayout()
        CType(Me.epCambiarContrasenia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbCambiarContrasenia As System.Windows.Forms.GroupBox
    Friend WithEvents lblNombresT As System.Windows.Forms.Label
    Friend WithEvents lblNombres As System.Windows.Forms.Label
    Friend WithEvents lblNombreUsuario As System.Windows.Forms.Label
    Friend WithEvents lblNombreUsuarioT As System.Windows.Forms.Label
    Friend WithEvents lblApellidos As System.Windows.Forms.Label
    Friend WithEvents lblApellidosT As System.Windows.Forms.Label
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents lblConfirmarContraseniaNuevaE As System.Windows.Forms.Label
    Friend WithEvents lblContraseniaNuevaE As System.Windows.Forms.Label
    Friend WithEvents lblContraseniaAnteriorE As System.Windows.Forms.Label
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents txtContraseniaAnterior As System.Windows.Forms.TextBox
    Friend WithEvents txtContraseniaNueva As System.Windows.Forms.TextBox
    Friend WithEvents txtConfirmarContraseniaNueva As System.Windows.Forms.TextBox
    Friend WithEvents lblContraseniaAnterior As System.Windows.Forms.Label
    Friend WithEvents lblContraseniaNueva As System.Windows.Forms.Label
    Friend WithEvents lblConfirmarContraseniaNueva As System.Windows.Forms.Label
    Friend WithEvents rtxtContrasenia As System.Windows.Forms.RichTextBox
    Friend WithEvents lblPreguntaE As System.Windows.Forms.Label
    Friend WithEvents rtxtPregunta As System.Windows.Forms.RichTextBox
    Friend WithEvents txtPregunta As System.Windows.Forms.TextBox
    Friend WithEvents lblPregunta As System.Windows.Forms.Label
    Friend WithEvents lblRespuestaE As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents txtRespuesta As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents epCambiarContrasenia As System.Windows.Forms.ErrorProvider
End Class
