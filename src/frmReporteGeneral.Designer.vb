<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporteGeneral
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReporteGeneral))
        Me.rpvReporteGeneral = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.pbxReporteGeneral = New System.Windows.Forms.PictureBox()
        Me.bgwReporteGeneral = New System.ComponentModel.BackgroundWorker()
        CType(Me.pbxReporteGeneral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rpvReporteGeneral
        '
        resources.ApplyResources(Me.rpvReporteGeneral, "rpvReporteGeneral")
        Me.rpvReporteGeneral.Name = "rpvReporteGeneral"
        '
        'pbxReporteGeneral
        '
        Me.pbxReporteGeneral.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.pbxReporteGeneral.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.pbxReporteGeneral, "pbxReporteGeneral")
        Me.pbxReporteGeneral.Image = My.Resources.Resources.Procesando
        Me.pbxReporteGeneral.Name = "pbxReporteGeneral"
        Me.pbxReporteGeneral.TabStop = False
        '
        'bgwReporteGeneral
        '
        '
        'frmReporteGeneral
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pbxReporteGeneral)
        Me.Controls.Add(Me.rpvReporteGeneral)
        Me.Name = "frmReporteGeneral"
        CType(Me.pbxReporteGeneral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rpvReporteGeneral As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents pbxReporteGeneral As System.Windows.Forms.PictureBox
    Friend WithEvents bgwReporteGeneral As System.ComponentModel.BackgroundWorker

End Class
