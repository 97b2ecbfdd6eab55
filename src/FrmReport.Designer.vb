<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReport
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ReportDesigner1 = New DevExpress.XtraReports.UserDesigner.XRDesignPanel()
        Me.SuspendLayout()
        '
        'ReportDesigner1
        '
        Me.ReportDesigner1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportDesigner1.Name = "ReportDesigner1"
        '
        'FrmReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 400)
        Me.Controls.Add(Me.ReportDesigner1)
        Me.Name = "FrmReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Etiket Tasarımı"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportDesigner1 As DevExpress.XtraReports.UserDesigner.XRDesignPanel
End Class
