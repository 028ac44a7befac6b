<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMensaje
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMensaje))
        Me.gpbDetalleProceso = New System.Windows.Forms.GroupBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.rtbInformacion = New System.Windows.Forms.RichTextBox()
        Me.rtxtArchivosProcesados = New System.Windows.Forms.RichTextBox()
        Me.btnAceptar = New System.Windows.Forms.Button()
        Me.gpbDetalleProceso.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbDetalleProceso
        '
        Me.gpbDetalleProceso.Controls.Add(Me.RichTextBox2)
        Me.gpbDetalleProceso.Controls.Add(Me.RichTextBox1)
        Me.gpbDetalleProceso.Controls.Add(Me.rtbInformacion)
        Me.gpbDetalleProceso.Controls.Add(Me.rtxtArchivosProcesados)
        Me.gpbDetalleProceso.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.gpbDetalleProceso.Location = New System.Drawing.Point(9, 4)
        Me.gpbDetalleProceso.Name = "gpbDetalleProceso"
        Me.gpbDetalleProceso.Size = New System.Drawing.Size(572, 207)
        Me.gpbDetalleProceso.TabIndex = 3
        Me.gpbDetalleProceso.TabStop = False
        Me.gpbDetalleProceso.Text = "ATENCIÓN"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.RichTextBox2.Location = New System.Drawing.Point(243, 54)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox2.Size = New System.Drawing.Size(322, 14)
        Me.RichTextBox2.TabIndex = 42
        Me.RichTextBox2.TabStop = False
        Me.RichTextBox2.Text = "Las operaciones financieras realizadas los días sábados, domingos"
        Me.RichTextBox2.WordWrap = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 20)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(559, 28)
        Me.RichTextBox1.TabIndex = 41
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = "De acuerdo con lo establecido en el artículo 3 de la sección 2 del Reglamento par" & _
            "a el Envío de la Información de la " & Global.Microsoft.VisualBasic.ChrW(10) & "Recopilación de Normas para Servicios " & _
            "Financieros."
        Me.RichTextBox1.WordWrap = False
        '
        'rtbInformacion
        '
        Me.rtbInformacion.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.rtbInformacion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbInformacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbInformacion.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.rtbInformacion.Location = New System.Drawing.Point(6, 68)
        Me.rtbInformacion.Name = "rtbInformacion"
        Me.rtbInformacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rtbInformacion.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbInformacion.Size = New System.Drawing.Size(559, 131)
        Me.rtbInformacion.TabIndex = 40
        Me.rtbInformacion.TabStop = False
        Me.rtbInformacion.Text = resources.GetString("rtbInformacion.Text")
        Me.rtbInformacion.WordWrap = False
        '
        'rtxtArchivosProcesados
        '
        Me.rtxtArchivosProcesados.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.rtxtArchivosProcesados.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtArchivosProcesados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtArchivosProcesados.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.rtxtArchivosProcesados.Location = New System.Drawing.Point(6, 54)
        Me.rtxtArchivosProcesados.Name = "rtxtArchivosProcesados"
        Me.rtxtArchivosProcesados.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rtxtArchivosProcesados.Size = New System.Drawing.Size(240, 15)
        Me.rtxtArchivosProcesados.TabIndex = 39
        Me.rtxtArchivosProcesados.TabStop = False
        Me.rtxtArchivosProcesados.Text = """Artículo 3º - (Fines de semana y feriado)"
        Me.rtxtArchivosProcesados.WordWrap = False
        '
        'btnAceptar
        '
        Me.btnAceptar.Image = Global.SCIP.My.Resources.Resources.button_ok
        Me.btnAceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAceptar.Location = New System.Drawing.Point(252, 214)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(68, 23)
        Me.btnAceptar.TabIndex = 5
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'frmMensaje
        '
        Me.AcceptButton = Me.btnAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(590, 242)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.gpbDetalleProceso)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMensaje"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Atención"
        Me.gpbDetalleProceso.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbDetalleProceso As System.Windows.Forms.GroupBox
    Friend WithEvents rtbInformacion As System.Windows.Forms.RichTextBox
    Friend WithEvents rtxtArchivosProcesados As System.Windows.Forms.RichTextBox
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
