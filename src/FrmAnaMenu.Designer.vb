<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAnaMenu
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
        Me.BtnCari = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnFatura = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnUretim = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnBakiye = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnDizayn = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'BtnCari
        '
        Me.BtnCari.Location = New System.Drawing.Point(12, 12)
        Me.BtnCari.Name = "BtnCari"
        Me.BtnCari.Size = New System.Drawing.Size(236, 32)
        Me.BtnCari.TabIndex = 0
        Me.BtnCari.Text = "Cari Etiket"
        '
        'BtnFatura
        '
        Me.BtnFatura.Location = New System.Drawing.Point(12, 52)
        Me.BtnFatura.Name = "BtnFatura"
        Me.BtnFatura.Size = New System.Drawing.Size(236, 32)
        Me.BtnFatura.TabIndex = 1
        Me.BtnFatura.Text = "Fatura Etiket"
        '
        'BtnUretim
        '
        Me.BtnUretim.Location = New System.Drawing.Point(12, 92)
        Me.BtnUretim.Name = "BtnUretim"
        Me.BtnUretim.Size = New System.Drawing.Size(236, 32)
        Me.BtnUretim.TabIndex = 2
        Me.BtnUretim.Text = "Üretim Etiket"
        '
        'BtnBakiye
        '
        Me.BtnBakiye.Location = New System.Drawing.Point(12, 132)
        Me.BtnBakiye.Name = "BtnBakiye"
        Me.BtnBakiye.Size = New System.Drawing.Size(236, 32)
        Me.BtnBakiye.TabIndex = 3
        Me.BtnBakiye.Text = "Ürün Bakiye Sıfırlama"
        '
        'BtnDizayn
        '
        Me.BtnDizayn.Location = New System.Drawing.Point(12, 172)
        Me.BtnDizayn.Name = "BtnDizayn"
        Me.BtnDizayn.Size = New System.Drawing.Size(236, 32)
        Me.BtnDizayn.TabIndex = 4
        Me.BtnDizayn.Text = "Etiket Dizaynları"
        '
        'FrmAnaMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 212)
        Me.Controls.Add(Me.BtnDizayn)
        Me.Controls.Add(Me.BtnBakiye)
        Me.Controls.Add(Me.BtnUretim)
        Me.Controls.Add(Me.BtnFatura)
        Me.Controls.Add(Me.BtnCari)
        Me.Name = "FrmAnaMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Etiket"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BtnCari As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnFatura As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnUretim As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnBakiye As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnDizayn As DevExpress.XtraEditors.SimpleButton
End Class
