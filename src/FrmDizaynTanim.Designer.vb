<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDizaynTanim
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDizaynTanim))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.chkaktif = New DevExpress.XtraEditors.CheckEdit()
        Me.chkvarsayilan = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtetiketname = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtdizaynadi = New DevExpress.XtraEditors.TextEdit()
        Me.txtmodul = New DevExpress.XtraEditors.TextEdit()
        Me.txtdizaynid = New DevExpress.XtraEditors.TextEdit()
        Me.txtsorgu = New DevExpress.XtraEditors.TextEdit()
        CType(Me.chkaktif.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkvarsayilan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtetiketname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtdizaynadi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtmodul.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtdizaynid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtsorgu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkaktif
        '
        Me.chkaktif.Location = New System.Drawing.Point(11, 15)
        Me.chkaktif.Name = "chkaktif"
        Me.chkaktif.Properties.Caption = "Aktif"
        Me.chkaktif.Size = New System.Drawing.Size(75, 20)
        Me.chkaktif.TabIndex = 0
        '
        'chkvarsayilan
        '
        Me.chkvarsayilan.Location = New System.Drawing.Point(88, -4)
        Me.chkvarsayilan.Name = "chkvarsayilan"
        Me.chkvarsayilan.Properties.Caption = "Varsayılan"
        Me.chkvarsayilan.Size = New System.Drawing.Size(75, 20)
        Me.chkvarsayilan.TabIndex = 0
        Me.chkvarsayilan.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(11, 46)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Dizayn Adı"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(11, 76)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Etiket Seç"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(239, 103)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 29)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "Tasarla"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(158, 103)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(75, 29)
        Me.SimpleButton2.TabIndex = 2
        Me.SimpleButton2.Text = "Kaydet"
        '
        'txtetiketname
        '
        Me.txtetiketname.Location = New System.Drawing.Point(88, 73)
        Me.txtetiketname.Name = "txtetiketname"
        EditorButtonImageOptions1.Image = CType(resources.GetObject("EditorButtonImageOptions1.Image"), System.Drawing.Image)
        Me.txtetiketname.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtetiketname.Size = New System.Drawing.Size(226, 24)
        Me.txtetiketname.TabIndex = 3
        '
        'txtdizaynadi
        '
        Me.txtdizaynadi.Location = New System.Drawing.Point(88, 43)
        Me.txtdizaynadi.Name = "txtdizaynadi"
        Me.txtdizaynadi.Size = New System.Drawing.Size(226, 20)
        Me.txtdizaynadi.TabIndex = 4
        '
        'txtmodul
        '
        Me.txtmodul.Location = New System.Drawing.Point(229, 12)
        Me.txtmodul.Name = "txtmodul"
        Me.txtmodul.Size = New System.Drawing.Size(49, 20)
        Me.txtmodul.TabIndex = 4
        Me.txtmodul.Visible = False
        '
        'txtdizaynid
        '
        Me.txtdizaynid.Location = New System.Drawing.Point(284, 12)
        Me.txtdizaynid.Name = "txtdizaynid"
        Me.txtdizaynid.Size = New System.Drawing.Size(21, 20)
        Me.txtdizaynid.TabIndex = 4
        Me.txtdizaynid.Visible = False
        '
        'txtsorgu
        '
        Me.txtsorgu.Location = New System.Drawing.Point(207, 12)
        Me.txtsorgu.Name = "txtsorgu"
        Me.txtsorgu.Size = New System.Drawing.Size(16, 20)
        Me.txtsorgu.TabIndex = 4
        Me.txtsorgu.Visible = False
        '
        'frm_dizayn_ekle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(326, 144)
        Me.Controls.Add(Me.txtdizaynid)
        Me.Controls.Add(Me.txtsorgu)
        Me.Controls.Add(Me.txtmodul)
        Me.Controls.Add(Me.txtdizaynadi)
        Me.Controls.Add(Me.txtetiketname)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.chkvarsayilan)
        Me.Controls.Add(Me.chkaktif)
        Me.IconOptions.LargeImage = CType(resources.GetObject("frm_dizayn_ekle.IconOptions.LargeImage"), System.Drawing.Image)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_dizayn_ekle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dizayn Ekle"
        CType(Me.chkaktif.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkvarsayilan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtetiketname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtdizaynadi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtmodul.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtdizaynid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtsorgu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkaktif As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkvarsayilan As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtetiketname As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtdizaynadi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtmodul As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtdizaynid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtsorgu As DevExpress.XtraEditors.TextEdit
End Class
