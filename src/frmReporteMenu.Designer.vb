<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporteMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReporteMenu))
        Me.lblSeleccioneReporte = New System.Windows.Forms.Label()
        Me.ddlReporte = New System.Windows.Forms.ComboBox()
        Me.gbExaminar = New System.Windows.Forms.GroupBox()
        Me.pbxReporte = New System.Windows.Forms.PictureBox()
        Me.epMenuReporte = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.bgwReporte = New System.ComponentModel.BackgroundWorker()
        Me.lblTipoInformacion = New System.Windows.Forms.Label()
        Me.ddlTipoInformacion = New System.Windows.Forms.ComboBox()
        Me.gbExaminar.SuspendLayout()
        CType(Me.pbxReporte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epMenuReporte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSeleccioneReporte
        '
        resources.ApplyResources(Me.lblSeleccioneReporte, "lblSeleccioneReporte")
        Me.lblSeleccioneReporte.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblSeleccioneReporte.Name = "lblSeleccioneReporte"
        '
        'ddlReporte
        '
        Me.ddlReporte.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlReporte.DropDownWidth = 523
        Me.ddlReporte.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ddlReporte.FormattingEnabled = True
        resources.ApplyResources(Me.ddlReporte, "ddlReporte")
        Me.ddlReporte.Name = "ddlReporte"
        '
        'gbExaminar
        '
        Me.gbExaminar.Controls.Add(Me.lblTipoInformacion)
        Me.gbExaminar.Controls.Add(Me.ddlTipoInformacion)
        Me.gbExaminar.Controls.Add(Me.pbxReporte)
        Me.gbExaminar.Controls.Add(Me.lblSeleccioneReporte)
        Me.gbExaminar.Controls.Add(Me.ddlReporte)
        Me.gbExaminar.ForeColor = System.Drawing.SystemColors.HotTrack
        resources.ApplyResources(Me.gbExaminar, "gbExaminar")
        Me.gbExaminar.Name = "gbExaminar"
        Me.gbExaminar.TabStop = False
        '
        'pbxReporte
        '
        Me.pbxReporte.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.pbxReporte.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.pbxReporte, "pbxReporte")
        Me.pbxReporte.Image = My.Resources.Resources.Procesando
        Me.pbxReporte.Name = "pbxReporte"
        Me.pbxReporte.TabStop = False
        '
        'epMenuReporte
        '
        Me.epMenuReporte.ContainerControl = Me
        '
        'bgwReporte
        '
        '
        'lblTipoInformacion
        '
        resources.ApplyResources(Me.lblTipoInformacion, "lblTipoInformacion")
        Me.lblTipoInformacion.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblTipoInformacion.Name = "lblTipoInformacion"
        '
        'ddlTipoInformacion
        '
        Me.ddlTipoInformacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlTipoInformacion.DropDownWidth = 523
        Me.ddlTipoInformacion.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ddlTipoInformacion.FormattingEnabled = True
        resources.ApplyResources(Me.ddlTipoInformacion, "ddlTipoInformacion")
        Me.ddlTipoInformacion.Name = "ddlTipoInformacion"
        '
        'frmReporteMenu
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbExaminar)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReporteMenu"
        Me.gbExaminar.ResumeLayout(False)
        Me.gbExaminar.PerformLayout()
        CType(Me.pbxReporte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epMenuReporte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSeleccioneReporte As System.Windows.Forms.Label
    Friend WithEvents ddlReporte As System.Windows.Forms.ComboBox
    Friend WithEvents gbExaminar As System.Windows.Forms.GroupBox
    Friend WithEvents epMenuReporte As System.Windows.Forms.ErrorProvider
    Friend WithEvents bgwReporte As System.ComponentModel.BackgroundWorker
    Friend WithEvents pbxReporte As System.Windows.Forms.PictureBox
    Friend WithEvents lblTipoInformacion As System.Windows.Forms.Label
    Friend WithEvents ddlTipoInformacion As System.Windows.Forms.ComboBox
End Class
