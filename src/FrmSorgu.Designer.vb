<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSorgu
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colmodul = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsorgu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnKaydet = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbModul = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDOSYAADI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colETIKETADI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDURUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVARSAYILAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnYeni = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnDuzenle = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1.SuspendLayout()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GridControl1)
        Me.GroupControl1.Controls.Add(Me.BtnKaydet)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(600, 200)
        Me.GroupControl1.Text = "Sorgular"
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(5, 25)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(590, 135)
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colmodul, Me.colsorgu})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colmodul.Caption = "Modül"
        Me.colmodul.FieldName = "modul"
        Me.colmodul.Name = "colmodul"
        Me.colmodul.OptionsColumn.AllowEdit = False
        Me.colmodul.Visible = True
        Me.colmodul.VisibleIndex = 0
        Me.colmodul.Width = 120
        Me.colsorgu.Caption = "Sorgu"
        Me.colsorgu.FieldName = "sorgu"
        Me.colsorgu.Name = "colsorgu"
        Me.colsorgu.Visible = True
        Me.colsorgu.VisibleIndex = 1
        Me.colsorgu.Width = 450
        '
        'BtnKaydet
        '
        Me.BtnKaydet.Location = New System.Drawing.Point(5, 166)
        Me.BtnKaydet.Name = "BtnKaydet"
        Me.BtnKaydet.Size = New System.Drawing.Size(140, 28)
        Me.BtnKaydet.Text = "Sorguları Kaydet"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cmbModul)
        Me.GroupControl2.Controls.Add(Me.GridControl2)
        Me.GroupControl2.Controls.Add(Me.BtnYeni)
        Me.GroupControl2.Controls.Add(Me.BtnDuzenle)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Text = "Dizaynlar"
        '
        'cmbModul
        '
        Me.cmbModul.Location = New System.Drawing.Point(5, 25)
        Me.cmbModul.Name = "cmbModul"
        Me.cmbModul.Properties.Items.AddRange(New Object() {"Fatura", "Stok", "Üretim", "Kullanıcı Tanımlı"})
        Me.cmbModul.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbModul.Size = New System.Drawing.Size(200, 20)
        '
        'GridControl2
        '
        Me.GridControl2.Location = New System.Drawing.Point(5, 51)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(590, 150)
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDOSYAADI, Me.colETIKETADI, Me.colDURUM, Me.colVARSAYILAN})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.colDOSYAADI.Caption = "Dizayn Adı"
        Me.colDOSYAADI.FieldName = "DOSYAADI"
        Me.colDOSYAADI.Name = "colDOSYAADI"
        Me.colDOSYAADI.OptionsColumn.AllowEdit = False
        Me.colDOSYAADI.Visible = True
        Me.colDOSYAADI.VisibleIndex = 0
        Me.colETIKETADI.Caption = "Etiket Adı"
        Me.colETIKETADI.FieldName = "ETIKETADI"
        Me.colETIKETADI.Name = "colETIKETADI"
        Me.colETIKETADI.OptionsColumn.AllowEdit = False
        Me.colETIKETADI.Visible = True
        Me.colETIKETADI.VisibleIndex = 1
        Me.colDURUM.Caption = "Aktif"
        Me.colDURUM.FieldName = "DURUM"
        Me.colDURUM.Name = "colDURUM"
        Me.colDURUM.OptionsColumn.AllowEdit = False
        Me.colDURUM.Visible = True
        Me.colDURUM.VisibleIndex = 2
        Me.colVARSAYILAN.Caption = "Varsayılan"
        Me.colVARSAYILAN.FieldName = "VARSAYILAN"
        Me.colVARSAYILAN.Name = "colVARSAYILAN"
        Me.colVARSAYILAN.OptionsColumn.AllowEdit = False
        Me.colVARSAYILAN.Visible = True
        Me.colVARSAYILAN.VisibleIndex = 3
        '
        'BtnYeni
        '
        Me.BtnYeni.Location = New System.Drawing.Point(5, 207)
        Me.BtnYeni.Name = "BtnYeni"
        Me.BtnYeni.Size = New System.Drawing.Size(140, 28)
        Me.BtnYeni.Text = "Yeni Dizayn"
        '
        'BtnDuzenle
        '
        Me.BtnDuzenle.Location = New System.Drawing.Point(151, 207)
        Me.BtnDuzenle.Name = "BtnDuzenle"
        Me.BtnDuzenle.Size = New System.Drawing.Size(140, 28)
        Me.BtnDuzenle.Text = "Dizayn Düzenle"
        '
        'FrmSorgu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 450)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "FrmSorgu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Etiket Sorguları ve Dizaynları"
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colmodul As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsorgu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnKaydet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbModul As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDOSYAADI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colETIKETADI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDURUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVARSAYILAN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnYeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnDuzenle As DevExpress.XtraEditors.SimpleButton
End Class
