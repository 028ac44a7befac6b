<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecordarContrasenia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRecordarContrasenia))
        Me.gbRecordarContrasenia = New System.Windows.Forms.GroupBox
        Me.lblRespuestaE = New System.Windows.Forms.Label
        Me.btnRecuperar = New System.Windows.Forms.Button
        Me.rtxtAyuda = New System.Windows.Forms.RichTextBox
        Me.rtxtPregunta = New System.Windows.Forms.RichTextBox
        Me.txtRespuesta = New System.Windows.Forms.TextBox
        Me.lblPregunta = New System.Windows.Forms.Label
        Me.gbRecordarContrasenia.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbRecordarContrasenia
        '
        Me.gbRecordarContrasenia.Controls.Add(Me.lblRespuestaE)
        Me.gbRecordarContrasenia.Controls.Add(Me.btnRecuperar)
        Me.gbRecordarContrasenia.Controls.Add(Me.rtxtAyuda)
        Me.gbRecordarContrasenia.Controls.Add(Me.rtxtPregunta)
        Me.gbRecordarContrasenia.Controls.Add(Me.txtRespuesta)
        Me.gbRecordarContrasenia.Controls.Add(Me.lblPregunta)
        Me.gbRecordarContrasenia.ForeColor = System.Drawing.Color.Black
        Me.gbRecordarContrasenia.Location = New System.Drawing.Point(6, -1)
        Me.gbRecordarContrasenia.Name = "gbRecordarContrasenia"
        Me.gbRecordarContrasenia.Size = New System.Drawing.Size(548, 257)
        Me.gbRecordarContrasenia.TabIndex = 0
        Me.gbRecordarContrasenia.TabStop = False
        Me.gbRecordarContrasenia.Text = "Restablecer la contraseña"
        '
        'lblRespuestaE
        '
        Me.lblRespuestaE.AutoSize = True
        Me.lblRespuestaE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRespuestaE.ForeColor = System.Drawing.Color.Red
        Me.lblRespuestaE.Location = New System.Drawing.Point(422, 133)
        Me.lblRespuestaE.Name = "lblRespuestaE"
        Me.lblRespuestaE.Size = New System.Drawing.Size(16, 20)
        Me.lblRespuestaE.TabIndex = 40
        Me.lblRespuestaE.Text = "*"
        Me.lblRespuestaE.Visible = False
        '
        'btnRecuperar
        '
        Me.btnRecuperar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecuperar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnRecuperar.Location = New System.Drawing.Point(234, 195)
        Me.btnRecuperar.Name = "btnRecuperar"
        Me.btnRecuperar.Size = New System.Drawing.Size(84, 23)
        Me.btnRecuperar.TabIndex = 39
        Me.btnRecuperar.Text = "Restablecer"
        Me.btnRecuperar.UseVisualStyleBackColor = True
        '
        'rtxtAyuda
        '
        Me.rtxtAyuda.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.rtxtAyuda.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtAyuda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtAyuda.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.rtxtAyuda.Location = New System.Drawing.Point(6, 19)
        Me.rtxtAyuda.Name = "rtxtAyuda"
        Me.rtxtAyuda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rtxtAyuda.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtxtAyuda.Size = New System.Drawing.Size(536, 29)
        Me.rtxtAyuda.TabIndex = 38
        Me.rtxtAyuda.TabStop = False
        Me.rtxtAyuda.Text = "La respuesta de la pregunta debe ser la misma cuando cambio la contraseña, la resp" & _
            "uesta no es sensible a las mayusculas y minusculas."
        '
        'rtxtPregunta
        '
        Me.rtxtPregunta.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.rtxtPregunta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtPregunta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtPregunta.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.rtxtPregunta.Location = New System.Drawing.Point(442, 94)
        Me.rtxtPregunta.Name = "rtxtPregunta"
        Me.rtxtPregunta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rtxtPregunta.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtxtPregunta.Size = New System.Drawing.Size(99, 69)
        Me.rtxtPregunta.TabIndex = 37
        Me.rtxtPregunta.TabStop = False
        Me.rtxtPregunta.Text = "NOTA: La respuesta puede ayudarle a recuperar la contraseña."
        '
        'txtRespuesta
        '
        Me.txtRespuesta.Location = New System.Drawing.Point(16, 120)
        Me.txtRespuesta.MaxLength = 20
        Me.txtRespuesta.Multiline = True
        Me.txtRespuesta.Name = "txtRespuesta"
        Me.txtRespuesta.Size = New System.Drawing.Size(402, 41)
        Me.txtRespuesta.TabIndex = 35
        '
        'lblPregunta
        '
        Me.lblPregunta.AutoSize = True
        Me.lblPregunta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPregunta.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblPregunta.Location = New System.Drawing.Point(13, 97)
        Me.lblPregunta.Name = "lblPregunta"
        Me.lblPregunta.Size = New System.Drawing.Size(410, 13)
        Me.lblPregunta.TabIndex = 36
        Me.lblPregunta.Text = "¿Qué deporte a menudo práctica,  o qué deporte le gustaría practicar?"
        '
        'frmRecordarContrasenia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(559, 261)
        Me.Controls.Add(Me.gbRecordarContrasenia)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRecordarContrasenia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Restablecer la Contraseña del usuario con otra contraseña"
        Me.gbRecordarContrasenia.ResumeLayout(False)
        Me.gbRecordarContrasenia.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbRecordarContrasenia As System.Windows.Forms.GroupBox
    Friend WithEvents rtxtAyuda As System.Windows.Forms.RichTextBox
    Friend WithEvents rtxtPregunta As System.Windows.Forms.RichTextBox
    Friend WithEvents txtRespuesta As System.Windows.Forms.TextBox
    Friend WithEvents lblPregunta As System.Windows.Forms.Label
    Friend WithEvents btnRecuperar As System.Windows.Forms.Button
    Friend WithEvents lblRespuestaE As System.Windows.Forms.Label
End Class
