<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCorreo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCorreo))
        Me.rtxtPregunta = New System.Windows.Forms.RichTextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.btnEnviar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'rtxtPregunta
        '
        Me.rtxtPregunta.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.rtxtPregunta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtPregunta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtPregunta.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.rtxtPregunta.Location = New System.Drawing.Point(6, 7)
        Me.rtxtPregunta.Name = "rtxtPregunta"
        Me.rtxtPregunta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rtxtPregunta.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtxtPregunta.Size = New System.Drawing.Size(261, 54)
        Me.rtxtPregunta.TabIndex = 0
        Me.rtxtPregunta.TabStop = False
        Me.rtxtPregunta.Text = "NOTA: Debe registrar un correo electrónico válido o rectificar el correo electrón" & _
            "ico para el envío de las notificaciones con respecto a los archivos enviados."
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(6, 69)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(261, 20)
        Me.txtEmail.TabIndex = 0
        '
        'btnEnviar
        '
        Me.btnEnviar.Image = CType(resources.GetObject("btnEnviar.Image"), System.Drawing.Image)
        Me.btnEnviar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnviar.Location = New System.Drawing.Point(100, 92)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(62, 23)
        Me.btnEnviar.TabIndex = 1
        Me.btnEnviar.Text = "Enviar"
        Me.btnEnviar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnviar.UseVisualStyleBackColor = True
        '
        'frmCorreo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(274, 119)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnEnviar)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.rtxtPregunta)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCorreo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registro de Correo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rtxtPregunta As System.Windows.Forms.RichTextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents btnEnviar As System.Windows.Forms.Button
End Class
