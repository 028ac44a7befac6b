<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptHtml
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
        Me.wbReporteHtml = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'wbReporteHtml
        '
        Me.wbReporteHtml.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbReporteHtml.Location = New System.Drawing.Point(0, 0)
        Me.wbReporteHtml.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbReporteHtml.Name = "wbReporteHtml"
        Me.wbReporteHtml.Size = New System.Drawing.Size(1114, 637)
        Me.wbReporteHtml.TabIndex = 0
        '
        'frmRptHtml
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1114, 637)
        Me.Controls.Add(Me.wbReporteHtml)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRptHtml"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmRptHtml"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents wbReporteHtml As System.Windows.Forms.WebBrowser
End Class
