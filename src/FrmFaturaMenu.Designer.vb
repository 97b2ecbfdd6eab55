<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFaturaMenu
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
        Me.components = New System.ComponentModel.Container()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFaturaMenu))
        Me.txtFatNo2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFatCarKod2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txtFatNo1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFatCarKod1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.TabPageFiltre = New DevExpress.XtraTab.XtraTabPage()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BtnListele = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnKriterTemizle = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnDisaVer = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnYazdir = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnKapat = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCarUnvan2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFatTar2 = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFatEtiketAdet = New DevExpress.XtraEditors.SpinEdit()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCarUnvan1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFatTar1 = New DevExpress.XtraEditors.DateEdit()
        Me.TabPageList = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControlFaturaEtiket = New DevExpress.XtraGrid.GridControl()
        Me.GridViewFaturaEtiket = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        CType(Me.txtFatNo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFatCarKod2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFatNo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFatCarKod1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.TabPageFiltre.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtCarUnvan2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFatTar2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFatTar2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtFatEtiketAdet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtCarUnvan1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFatTar1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFatTar1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageList.SuspendLayout()
        CType(Me.GridControlFaturaEtiket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewFaturaEtiket, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtFatNo2
        '
        Me.txtFatNo2.EnterMoveNextControl = True
        Me.txtFatNo2.Location = New System.Drawing.Point(126, 104)
        Me.txtFatNo2.Name = "txtFatNo2"
        Me.txtFatNo2.Size = New System.Drawing.Size(127, 20)
        Me.txtFatNo2.TabIndex = 3
        '
        'txtFatCarKod2
        '
        Me.txtFatCarKod2.EnterMoveNextControl = True
        Me.txtFatCarKod2.Location = New System.Drawing.Point(126, 52)
        Me.txtFatCarKod2.Name = "txtFatCarKod2"
        Me.txtFatCarKod2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtFatCarKod2.Size = New System.Drawing.Size(229, 20)
        Me.txtFatCarKod2.TabIndex = 1
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(13, 107)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(55, 13)
        Me.Label76.TabIndex = 7
        Me.Label76.Text = "Fatura No"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(13, 81)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(62, 13)
        Me.Label77.TabIndex = 6
        Me.Label77.Text = "Cari Ünvanı"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(13, 55)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(53, 13)
        Me.Label78.TabIndex = 5
        Me.Label78.Text = "Cari Kodu"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(13, 29)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(31, 13)
        Me.Label79.TabIndex = 4
        Me.Label79.Text = "Tarih"
        '
        'txtFatNo1
        '
        Me.txtFatNo1.EnterMoveNextControl = True
        Me.txtFatNo1.Location = New System.Drawing.Point(128, 104)
        Me.txtFatNo1.Name = "txtFatNo1"
        Me.txtFatNo1.Size = New System.Drawing.Size(127, 20)
        Me.txtFatNo1.TabIndex = 3
        '
        'txtFatCarKod1
        '
        Me.txtFatCarKod1.EnterMoveNextControl = True
        Me.txtFatCarKod1.Location = New System.Drawing.Point(128, 52)
        Me.txtFatCarKod1.Name = "txtFatCarKod1"
        Me.txtFatCarKod1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtFatCarKod1.Size = New System.Drawing.Size(229, 20)
        Me.txtFatCarKod1.TabIndex = 1
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(12, 107)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(55, 13)
        Me.Label75.TabIndex = 7
        Me.Label75.Text = "Fatura No"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(12, 81)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(62, 13)
        Me.Label74.TabIndex = 6
        Me.Label74.Text = "Cari Ünvanı"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(12, 55)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(53, 13)
        Me.Label73.TabIndex = 5
        Me.Label73.Text = "Cari Kodu"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(12, 29)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(31, 13)
        Me.Label72.TabIndex = 4
        Me.Label72.Text = "Tarih"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 24)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.TabPageFiltre
        Me.XtraTabControl1.Size = New System.Drawing.Size(722, 260)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPageFiltre, Me.TabPageList})
        '
        'TabPageFiltre
        '
        Me.TabPageFiltre.Controls.Add(Me.CheckEdit1)
        Me.TabPageFiltre.Controls.Add(Me.GroupControl2)
        Me.TabPageFiltre.Controls.Add(Me.GroupControl3)
        Me.TabPageFiltre.Controls.Add(Me.GroupControl1)
        Me.TabPageFiltre.ImageOptions.Image = Global.TorvaBex.My.Resources.Resources.crossdatasourcefiltering__16x16
        Me.TabPageFiltre.Name = "TabPageFiltre"
        Me.TabPageFiltre.Size = New System.Drawing.Size(720, 232)
        Me.TabPageFiltre.Text = "Kriterler"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.EditValue = True
        Me.CheckEdit1.EnterMoveNextControl = True
        Me.CheckEdit1.Location = New System.Drawing.Point(12, 202)
        Me.CheckEdit1.MenuManager = Me.BarManager1
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Caption = "Fatura No Filtreye Dahil Edilsin Mi ?"
        Me.CheckEdit1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CheckEdit1.Size = New System.Drawing.Size(210, 20)
        Me.CheckEdit1.TabIndex = 3
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BtnKriterTemizle, Me.BarButtonItem2, Me.BtnListele, Me.BtnDisaVer, Me.BtnYazdir, Me.BtnKapat})
        Me.BarManager1.MaxItemId = 6
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnListele, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnKriterTemizle, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnDisaVer, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnYazdir, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnKapat, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawBorder = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.Text = "Tools"
        '
        'BtnListele
        '
        Me.BtnListele.Caption = "Listele"
        Me.BtnListele.Id = 2
        Me.BtnListele.ImageOptions.Image = Global.TorvaBex.My.Resources.Resources.chartsshowlegend_16x163
        Me.BtnListele.ImageOptions.LargeImage = Global.TorvaBex.My.Resources.Resources.chartsshowlegend_32x321
        Me.BtnListele.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.BtnListele.Name = "BtnListele"
        '
        'BtnKriterTemizle
        '
        Me.BtnKriterTemizle.Caption = "Kriterleri Temizle"
        Me.BtnKriterTemizle.Id = 0
        Me.BtnKriterTemizle.ImageOptions.Image = Global.TorvaBex.My.Resources.Resources.clear_16x161
        Me.BtnKriterTemizle.ImageOptions.LargeImage = Global.TorvaBex.My.Resources.Resources.clear_32x321
        Me.BtnKriterTemizle.Name = "BtnKriterTemizle"
        '
        'BtnDisaVer
        '
        Me.BtnDisaVer.Caption = "Dışa Ver"
        Me.BtnDisaVer.Enabled = False
        Me.BtnDisaVer.Id = 3
        Me.BtnDisaVer.ImageOptions.Image = Global.TorvaBex.My.Resources.Resources.exportfile_16x161
        Me.BtnDisaVer.ImageOptions.LargeImage = Global.TorvaBex.My.Resources.Resources.exportfile_32x321
        Me.BtnDisaVer.Name = "BtnDisaVer"
        '
        'BtnYazdir
        '
        Me.BtnYazdir.Caption = "Yazdır"
        Me.BtnYazdir.Enabled = False
        Me.BtnYazdir.Id = 4
        Me.BtnYazdir.ImageOptions.Image = Global.TorvaBex.My.Resources.Resources.print_16x161
        Me.BtnYazdir.ImageOptions.LargeImage = Global.TorvaBex.My.Resources.Resources.print_32x321
        Me.BtnYazdir.Name = "BtnYazdir"
        '
        'BtnKapat
        '
        Me.BtnKapat.Caption = "Kapat"
        Me.BtnKapat.Id = 5
        Me.BtnKapat.ImageOptions.Image = Global.TorvaBex.My.Resources.Resources.close_16x161
        Me.BtnKapat.ImageOptions.LargeImage = Global.TorvaBex.My.Resources.Resources.close_32x321
        Me.BtnKapat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.BtnKapat.Name = "BtnKapat"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(722, 24)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 284)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(722, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 24)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 260)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(722, 24)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 260)
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'GroupControl2
        '
        Me.GroupControl2.CaptionImageOptions.Image = Global.TorvaBex.My.Resources.Resources.filter_16x16
        Me.GroupControl2.Controls.Add(Me.txtCarUnvan2)
        Me.GroupControl2.Controls.Add(Me.txtFatTar2)
        Me.GroupControl2.Controls.Add(Me.Label79)
        Me.GroupControl2.Controls.Add(Me.Label76)
        Me.GroupControl2.Controls.Add(Me.txtFatNo2)
        Me.GroupControl2.Controls.Add(Me.Label77)
        Me.GroupControl2.Controls.Add(Me.Label78)
        Me.GroupControl2.Controls.Add(Me.txtFatCarKod2)
        Me.GroupControl2.Location = New System.Drawing.Point(362, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(359, 140)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "2. Kriterler"
        '
        'txtCarUnvan2
        '
        Me.txtCarUnvan2.EnterMoveNextControl = True
        Me.txtCarUnvan2.Location = New System.Drawing.Point(126, 78)
        Me.txtCarUnvan2.MenuManager = Me.BarManager1
        Me.txtCarUnvan2.Name = "txtCarUnvan2"
        Me.txtCarUnvan2.Size = New System.Drawing.Size(229, 20)
        Me.txtCarUnvan2.TabIndex = 2
        '
        'txtFatTar2
        '
        Me.txtFatTar2.EditValue = Nothing
        Me.txtFatTar2.EnterMoveNextControl = True
        Me.txtFatTar2.Location = New System.Drawing.Point(126, 26)
        Me.txtFatTar2.Name = "txtFatTar2"
        Me.txtFatTar2.Properties.AutoHeight = False
        EditorButtonImageOptions3.Image = Global.TorvaBex.My.Resources.Resources.adateoccurring_16x162
        Me.txtFatTar2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtFatTar2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.txtFatTar2.Size = New System.Drawing.Size(127, 20)
        Me.txtFatTar2.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.CaptionImageOptions.Image = Global.TorvaBex.My.Resources.Resources.tag_16x161
        Me.GroupControl3.Controls.Add(Me.txtFatEtiketAdet)
        Me.GroupControl3.Controls.Add(Me.Label35)
        Me.GroupControl3.Location = New System.Drawing.Point(-1, 140)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(774, 56)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Etiket Konrolü"
        '
        'txtFatEtiketAdet
        '
        Me.txtFatEtiketAdet.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFatEtiketAdet.EnterMoveNextControl = True
        Me.txtFatEtiketAdet.Location = New System.Drawing.Point(128, 26)
        Me.txtFatEtiketAdet.MenuManager = Me.BarManager1
        Me.txtFatEtiketAdet.Name = "txtFatEtiketAdet"
        Me.txtFatEtiketAdet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.txtFatEtiketAdet.Size = New System.Drawing.Size(173, 20)
        Me.txtFatEtiketAdet.TabIndex = 0
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(12, 29)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(110, 13)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Basılacak Etiket Adedi"
        '
        'GroupControl1
        '
        Me.GroupControl1.CaptionImageOptions.Image = Global.TorvaBex.My.Resources.Resources.filter_16x16
        Me.GroupControl1.Controls.Add(Me.txtCarUnvan1)
        Me.GroupControl1.Controls.Add(Me.txtFatTar1)
        Me.GroupControl1.Controls.Add(Me.txtFatNo1)
        Me.GroupControl1.Controls.Add(Me.Label75)
        Me.GroupControl1.Controls.Add(Me.Label74)
        Me.GroupControl1.Controls.Add(Me.Label72)
        Me.GroupControl1.Controls.Add(Me.Label73)
        Me.GroupControl1.Controls.Add(Me.txtFatCarKod1)
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(362, 140)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "1. Kriterler"
        '
        'txtCarUnvan1
        '
        Me.txtCarUnvan1.EnterMoveNextControl = True
        Me.txtCarUnvan1.Location = New System.Drawing.Point(127, 78)
        Me.txtCarUnvan1.MenuManager = Me.BarManager1
        Me.txtCarUnvan1.Name = "txtCarUnvan1"
        Me.txtCarUnvan1.Size = New System.Drawing.Size(230, 20)
        Me.txtCarUnvan1.TabIndex = 2
        '
        'txtFatTar1
        '
        Me.txtFatTar1.EditValue = Nothing
        Me.txtFatTar1.EnterMoveNextControl = True
        Me.txtFatTar1.Location = New System.Drawing.Point(128, 26)
        Me.txtFatTar1.MenuManager = Me.BarManager1
        Me.txtFatTar1.Name = "txtFatTar1"
        Me.txtFatTar1.Properties.AutoHeight = False
        EditorButtonImageOptions4.Image = Global.TorvaBex.My.Resources.Resources.adateoccurring_16x161
        Me.txtFatTar1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtFatTar1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.txtFatTar1.Size = New System.Drawing.Size(127, 20)
        Me.txtFatTar1.TabIndex = 0
        '
        'TabPageList
        '
        Me.TabPageList.Controls.Add(Me.GridControlFaturaEtiket)
        Me.TabPageList.ImageOptions.Image = Global.TorvaBex.My.Resources.Resources.chartsshowlegend_16x162
        Me.TabPageList.Name = "TabPageList"
        Me.TabPageList.PageVisible = False
        Me.TabPageList.Size = New System.Drawing.Size(720, 314)
        Me.TabPageList.Text = "Liste"
        '
        'GridControlFaturaEtiket
        '
        Me.GridControlFaturaEtiket.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlFaturaEtiket.Location = New System.Drawing.Point(0, 0)
        Me.GridControlFaturaEtiket.MainView = Me.GridViewFaturaEtiket
        Me.GridControlFaturaEtiket.MenuManager = Me.BarManager1
        Me.GridControlFaturaEtiket.Name = "GridControlFaturaEtiket"
        Me.GridControlFaturaEtiket.Size = New System.Drawing.Size(720, 314)
        Me.GridControlFaturaEtiket.TabIndex = 0
        Me.GridControlFaturaEtiket.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewFaturaEtiket})
        '
        'GridViewFaturaEtiket
        '
        Me.GridViewFaturaEtiket.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.GridViewFaturaEtiket.GridControl = Me.GridControlFaturaEtiket
        Me.GridViewFaturaEtiket.Name = "GridViewFaturaEtiket"
        Me.GridViewFaturaEtiket.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Cari Kodu"
        Me.GridColumn1.FieldName = "FATFISCARKOD"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Cari Ünvanı"
        Me.GridColumn2.FieldName = "FATFISCARUNVAN"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Fatura No"
        Me.GridColumn3.FieldName = "FATFISEVRAKNO1"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Tarih"
        Me.GridColumn4.FieldName = "FATFISTAR"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 24)
        Me.BarDockControl1.Manager = Me.BarManager1
        Me.BarDockControl1.Size = New System.Drawing.Size(722, 0)
        '
        'FrmFaturaMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(722, 284)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Image = CType(resources.GetObject("FrmFaturaMenu.IconOptions.Image"), System.Drawing.Image)
        Me.MaximizeBox = False
        Me.Name = "FrmFaturaMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fatura Etiketi"
        CType(Me.txtFatNo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFatCarKod2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFatNo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFatCarKod1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.TabPageFiltre.ResumeLayout(False)
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtCarUnvan2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFatTar2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFatTar2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.txtFatEtiketAdet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtCarUnvan1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFatTar1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFatTar1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageList.ResumeLayout(False)
        CType(Me.GridControlFaturaEtiket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewFaturaEtiket, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFatNo2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFatCarKod2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents txtFatNo1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFatCarKod1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabPageFiltre As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPageList As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BtnKriterTemizle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnListele As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnDisaVer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnYazdir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnKapat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControlFaturaEtiket As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewFaturaEtiket As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtFatTar1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtFatTar2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFatEtiketAdet As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtCarUnvan2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCarUnvan1 As DevExpress.XtraEditors.TextEdit
End Class
