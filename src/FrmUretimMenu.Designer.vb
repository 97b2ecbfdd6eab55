<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUretimMenu
    Inherits DevExpress.XtraEditors.XtraForm

    'Form, bileşen listesini temizlemek için dispose işlemini geçersiz kılar.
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

    'Windows Form Tasarımcısı için gerekli
    Private components As System.ComponentModel.IContainer

    'NOT: Aşağıdaki yordam Windows Form Tasarımcısı için gereklidir.
    'Windows Form Tasarımcısı kullanılarak değiştirilebilir.  
    'Kod düzenleyici kullanılarak değiştirilmeyin.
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
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject25 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject26 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject27 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject28 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject29 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject30 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject31 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject32 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions9 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject33 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject34 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject35 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject36 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions10 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject37 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject38 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject39 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject40 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions11 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject41 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject42 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject43 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject44 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions12 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject45 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject46 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject47 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject48 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions13 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject49 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject50 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject51 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject52 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions14 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject53 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject54 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject55 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject56 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions15 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject57 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject58 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject59 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject60 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions16 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject61 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject62 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject63 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject64 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions17 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject65 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject66 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject67 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject68 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions18 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject69 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject70 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject71 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject72 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUretimMenu))
        Me.txturtparti2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.txtUrtParti1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtUrtTar2 = New DevExpress.XtraEditors.DateEdit()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtUrtRecKod2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtUrtTar1 = New DevExpress.XtraEditors.DateEdit()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtUrtRecKod = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtUrtRecAciklama2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod52 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod42 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod32 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod22 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod12 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUrtRecAciklama = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod5 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod4 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod3 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUrtEtiketAdet = New DevExpress.XtraEditors.TextEdit()
        Me.ChkUrtMiktar = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.TabPageKriter = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.TabPageListe = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControlUrtEtiket = New DevExpress.XtraGrid.GridControl()
        Me.GridViewUrtEtiket = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BtnTemizle = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnListele = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnDisaVer = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnYazdir = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnKapat = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        CType(Me.txturtparti2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUrtParti1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUrtTar2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUrtTar2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUrtRecKod2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUrtTar1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUrtTar1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUrtRecKod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtUrtRecAciklama2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod52.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod42.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod32.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUrtRecAciklama.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUrtEtiketAdet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkUrtMiktar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.TabPageKriter.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.TabPageListe.SuspendLayout()
        CType(Me.GridControlUrtEtiket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewUrtEtiket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txturtparti2
        '
        Me.txturtparti2.EnterMoveNextControl = True
        Me.txturtparti2.Location = New System.Drawing.Point(118, 104)
        Me.txturtparti2.Name = "txturtparti2"
        Me.txturtparti2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txturtparti2.Size = New System.Drawing.Size(190, 20)
        Me.txturtparti2.TabIndex = 3
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(9, 107)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(56, 13)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "Parti Kodu"
        '
        'txtUrtParti1
        '
        Me.txtUrtParti1.EnterMoveNextControl = True
        Me.txtUrtParti1.Location = New System.Drawing.Point(124, 104)
        Me.txtUrtParti1.Name = "txtUrtParti1"
        Me.txtUrtParti1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtUrtParti1.Size = New System.Drawing.Size(184, 20)
        Me.txtUrtParti1.TabIndex = 2
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(5, 107)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(56, 13)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "Parti Kodu"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(5, 55)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(108, 13)
        Me.Label56.TabIndex = 27
        Me.Label56.Text = "Basılacak Etiket Adeti"
        '
        'txtUrtTar2
        '
        Me.txtUrtTar2.EditValue = Nothing
        Me.txtUrtTar2.Location = New System.Drawing.Point(118, 26)
        Me.txtUrtTar2.Name = "txtUrtTar2"
        Me.txtUrtTar2.Properties.AutoHeight = False
        EditorButtonImageOptions3.Image = My.Resources.Resources.adateoccurring_16x16
        Me.txtUrtTar2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtUrtTar2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtUrtTar2.Size = New System.Drawing.Size(130, 20)
        Me.txtUrtTar2.TabIndex = 123123125
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(9, 29)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(31, 13)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "Tarih"
        '
        'txtUrtRecKod2
        '
        Me.txtUrtRecKod2.EnterMoveNextControl = True
        Me.txtUrtRecKod2.Location = New System.Drawing.Point(118, 52)
        Me.txtUrtRecKod2.Name = "txtUrtRecKod2"
        Me.txtUrtRecKod2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtUrtRecKod2.Size = New System.Drawing.Size(190, 20)
        Me.txtUrtRecKod2.TabIndex = 5
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(9, 55)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(68, 13)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "Reçete Kodu"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(9, 237)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(58, 13)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "Özel Kod 5"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(9, 211)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(58, 13)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Özel Kod 4"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(9, 185)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(58, 13)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Özel Kod 3"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(9, 159)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(58, 13)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Özel Kod 2"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(9, 133)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(58, 13)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "Özel Kod 1"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(9, 81)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(92, 13)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Reçete Açıklaması"
        '
        'txtUrtTar1
        '
        Me.txtUrtTar1.EditValue = Nothing
        Me.txtUrtTar1.Location = New System.Drawing.Point(124, 26)
        Me.txtUrtTar1.Name = "txtUrtTar1"
        Me.txtUrtTar1.Properties.AutoHeight = False
        EditorButtonImageOptions5.Image = My.Resources.Resources.adateoccurring_16x16
        Me.txtUrtTar1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtUrtTar1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtUrtTar1.Size = New System.Drawing.Size(124, 20)
        Me.txtUrtTar1.TabIndex = 123123125
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(5, 29)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(31, 13)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "Tarih"
        '
        'txtUrtRecKod
        '
        Me.txtUrtRecKod.EnterMoveNextControl = True
        Me.txtUrtRecKod.Location = New System.Drawing.Point(124, 52)
        Me.txtUrtRecKod.Name = "txtUrtRecKod"
        Me.txtUrtRecKod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtUrtRecKod.Size = New System.Drawing.Size(184, 20)
        Me.txtUrtRecKod.TabIndex = 4
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(5, 55)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(68, 13)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "Reçete Kodu"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(5, 237)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(58, 13)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Özel Kod 5"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(5, 211)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(58, 13)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "Özel Kod 4"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(5, 185)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(58, 13)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "Özel Kod 3"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(5, 159)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(58, 13)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "Özel Kod 2"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(5, 133)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(58, 13)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "Özel Kod 1"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(5, 81)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(92, 13)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "Reçete Açıklaması"
        '
        'GroupControl1
        '
        Me.GroupControl1.CaptionImageOptions.Image = My.Resources.Resources.filter_16x16
        Me.GroupControl1.Controls.Add(Me.txtUrtTar2)
        Me.GroupControl1.Controls.Add(Me.txtUrtRecKod2)
        Me.GroupControl1.Controls.Add(Me.Label55)
        Me.GroupControl1.Controls.Add(Me.txtUrtRecAciklama2)
        Me.GroupControl1.Controls.Add(Me.Label53)
        Me.GroupControl1.Controls.Add(Me.Label54)
        Me.GroupControl1.Controls.Add(Me.txturtparti2)
        Me.GroupControl1.Controls.Add(Me.Label84)
        Me.GroupControl1.Controls.Add(Me.txtOzKod52)
        Me.GroupControl1.Controls.Add(Me.txtOzKod42)
        Me.GroupControl1.Controls.Add(Me.txtOzKod32)
        Me.GroupControl1.Controls.Add(Me.txtOzKod22)
        Me.GroupControl1.Controls.Add(Me.Label48)
        Me.GroupControl1.Controls.Add(Me.txtOzKod12)
        Me.GroupControl1.Controls.Add(Me.Label49)
        Me.GroupControl1.Controls.Add(Me.Label50)
        Me.GroupControl1.Controls.Add(Me.Label51)
        Me.GroupControl1.Controls.Add(Me.Label52)
        Me.GroupControl1.Location = New System.Drawing.Point(322, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(313, 270)
        Me.GroupControl1.TabIndex = 123123124
        Me.GroupControl1.Text = "2.Kriterler"
        '
        'txtUrtRecAciklama2
        '
        Me.txtUrtRecAciklama2.EnterMoveNextControl = True
        Me.txtUrtRecAciklama2.Location = New System.Drawing.Point(118, 78)
        Me.txtUrtRecAciklama2.Name = "txtUrtRecAciklama2"
        Me.txtUrtRecAciklama2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtUrtRecAciklama2.Size = New System.Drawing.Size(190, 20)
        Me.txtUrtRecAciklama2.TabIndex = 7
        '
        'txtOzKod52
        '
        Me.txtOzKod52.EnterMoveNextControl = True
        Me.txtOzKod52.Location = New System.Drawing.Point(118, 234)
        Me.txtOzKod52.Name = "txtOzKod52"
        Me.txtOzKod52.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, SerializableAppearanceObject32, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod52.Size = New System.Drawing.Size(190, 20)
        Me.txtOzKod52.TabIndex = 17
        '
        'txtOzKod42
        '
        Me.txtOzKod42.EnterMoveNextControl = True
        Me.txtOzKod42.Location = New System.Drawing.Point(118, 208)
        Me.txtOzKod42.Name = "txtOzKod42"
        Me.txtOzKod42.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject33, SerializableAppearanceObject34, SerializableAppearanceObject35, SerializableAppearanceObject36, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod42.Size = New System.Drawing.Size(190, 20)
        Me.txtOzKod42.TabIndex = 15
        '
        'txtOzKod32
        '
        Me.txtOzKod32.EnterMoveNextControl = True
        Me.txtOzKod32.Location = New System.Drawing.Point(118, 182)
        Me.txtOzKod32.Name = "txtOzKod32"
        Me.txtOzKod32.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions10, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject37, SerializableAppearanceObject38, SerializableAppearanceObject39, SerializableAppearanceObject40, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod32.Size = New System.Drawing.Size(190, 20)
        Me.txtOzKod32.TabIndex = 13
        '
        'txtOzKod22
        '
        Me.txtOzKod22.EnterMoveNextControl = True
        Me.txtOzKod22.Location = New System.Drawing.Point(118, 156)
        Me.txtOzKod22.Name = "txtOzKod22"
        Me.txtOzKod22.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions11, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject41, SerializableAppearanceObject42, SerializableAppearanceObject43, SerializableAppearanceObject44, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod22.Size = New System.Drawing.Size(190, 20)
        Me.txtOzKod22.TabIndex = 11
        '
        'txtOzKod12
        '
        Me.txtOzKod12.EnterMoveNextControl = True
        Me.txtOzKod12.Location = New System.Drawing.Point(118, 130)
        Me.txtOzKod12.Name = "txtOzKod12"
        Me.txtOzKod12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions12, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject45, SerializableAppearanceObject46, SerializableAppearanceObject47, SerializableAppearanceObject48, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod12.Size = New System.Drawing.Size(190, 20)
        Me.txtOzKod12.TabIndex = 9
        '
        'txtUrtRecAciklama
        '
        Me.txtUrtRecAciklama.EnterMoveNextControl = True
        Me.txtUrtRecAciklama.Location = New System.Drawing.Point(124, 78)
        Me.txtUrtRecAciklama.Name = "txtUrtRecAciklama"
        Me.txtUrtRecAciklama.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions13, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject49, SerializableAppearanceObject50, SerializableAppearanceObject51, SerializableAppearanceObject52, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtUrtRecAciklama.Size = New System.Drawing.Size(184, 20)
        Me.txtUrtRecAciklama.TabIndex = 6
        '
        'txtOzKod5
        '
        Me.txtOzKod5.EnterMoveNextControl = True
        Me.txtOzKod5.Location = New System.Drawing.Point(124, 234)
        Me.txtOzKod5.Name = "txtOzKod5"
        Me.txtOzKod5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions14, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject53, SerializableAppearanceObject54, SerializableAppearanceObject55, SerializableAppearanceObject56, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod5.Size = New System.Drawing.Size(184, 20)
        Me.txtOzKod5.TabIndex = 16
        '
        'txtOzKod4
        '
        Me.txtOzKod4.EnterMoveNextControl = True
        Me.txtOzKod4.Location = New System.Drawing.Point(124, 208)
        Me.txtOzKod4.Name = "txtOzKod4"
        Me.txtOzKod4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions15, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject57, SerializableAppearanceObject58, SerializableAppearanceObject59, SerializableAppearanceObject60, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod4.Size = New System.Drawing.Size(184, 20)
        Me.txtOzKod4.TabIndex = 14
        '
        'txtOzKod3
        '
        Me.txtOzKod3.EnterMoveNextControl = True
        Me.txtOzKod3.Location = New System.Drawing.Point(124, 182)
        Me.txtOzKod3.Name = "txtOzKod3"
        Me.txtOzKod3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions16, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject61, SerializableAppearanceObject62, SerializableAppearanceObject63, SerializableAppearanceObject64, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod3.Size = New System.Drawing.Size(184, 20)
        Me.txtOzKod3.TabIndex = 12
        '
        'txtOzKod2
        '
        Me.txtOzKod2.EnterMoveNextControl = True
        Me.txtOzKod2.Location = New System.Drawing.Point(124, 156)
        Me.txtOzKod2.Name = "txtOzKod2"
        Me.txtOzKod2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions17, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject65, SerializableAppearanceObject66, SerializableAppearanceObject67, SerializableAppearanceObject68, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod2.Size = New System.Drawing.Size(184, 20)
        Me.txtOzKod2.TabIndex = 10
        '
        'txtOzKod1
        '
        Me.txtOzKod1.EnterMoveNextControl = True
        Me.txtOzKod1.Location = New System.Drawing.Point(124, 130)
        Me.txtOzKod1.Name = "txtOzKod1"
        Me.txtOzKod1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions18, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject69, SerializableAppearanceObject70, SerializableAppearanceObject71, SerializableAppearanceObject72, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod1.Size = New System.Drawing.Size(184, 20)
        Me.txtOzKod1.TabIndex = 8
        '
        'txtUrtEtiketAdet
        '
        Me.txtUrtEtiketAdet.EditValue = "1"
        Me.txtUrtEtiketAdet.Enabled = False
        Me.txtUrtEtiketAdet.Location = New System.Drawing.Point(124, 52)
        Me.txtUrtEtiketAdet.Name = "txtUrtEtiketAdet"
        Me.txtUrtEtiketAdet.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtUrtEtiketAdet.Size = New System.Drawing.Size(184, 20)
        Me.txtUrtEtiketAdet.TabIndex = 29
        '
        'ChkUrtMiktar
        '
        Me.ChkUrtMiktar.EditValue = True
        Me.ChkUrtMiktar.Location = New System.Drawing.Point(5, 26)
        Me.ChkUrtMiktar.Name = "ChkUrtMiktar"
        Me.ChkUrtMiktar.Properties.Caption = "Üretim Miktarı Kadar Yaz"
        Me.ChkUrtMiktar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ChkUrtMiktar.Size = New System.Drawing.Size(143, 20)
        Me.ChkUrtMiktar.TabIndex = 28
        '
        'GroupControl2
        '
        Me.GroupControl2.CaptionImageOptions.Image = My.Resources.Resources.filter_16x16
        Me.GroupControl2.Controls.Add(Me.txtUrtParti1)
        Me.GroupControl2.Controls.Add(Me.txtUrtRecKod)
        Me.GroupControl2.Controls.Add(Me.Label83)
        Me.GroupControl2.Controls.Add(Me.txtUrtRecAciklama)
        Me.GroupControl2.Controls.Add(Me.Label42)
        Me.GroupControl2.Controls.Add(Me.txtUrtTar1)
        Me.GroupControl2.Controls.Add(Me.Label41)
        Me.GroupControl2.Controls.Add(Me.Label40)
        Me.GroupControl2.Controls.Add(Me.Label43)
        Me.GroupControl2.Controls.Add(Me.txtOzKod1)
        Me.GroupControl2.Controls.Add(Me.Label47)
        Me.GroupControl2.Controls.Add(Me.Label46)
        Me.GroupControl2.Controls.Add(Me.txtOzKod5)
        Me.GroupControl2.Controls.Add(Me.txtOzKod2)
        Me.GroupControl2.Controls.Add(Me.Label45)
        Me.GroupControl2.Controls.Add(Me.txtOzKod3)
        Me.GroupControl2.Controls.Add(Me.Label44)
        Me.GroupControl2.Controls.Add(Me.txtOzKod4)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(313, 270)
        Me.GroupControl2.TabIndex = 123123125
        Me.GroupControl2.Text = "1. Kriterler"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 24)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.TabPageKriter
        Me.XtraTabControl1.Size = New System.Drawing.Size(638, 390)
        Me.XtraTabControl1.TabIndex = 123123126
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPageKriter, Me.TabPageListe})
        '
        'TabPageKriter
        '
        Me.TabPageKriter.Controls.Add(Me.GroupControl3)
        Me.TabPageKriter.Controls.Add(Me.GroupControl2)
        Me.TabPageKriter.Controls.Add(Me.GroupControl1)
        Me.TabPageKriter.ImageOptions.Image = My.Resources.Resources.crossdatasourcefiltering__16x16
        Me.TabPageKriter.Name = "TabPageKriter"
        Me.TabPageKriter.Size = New System.Drawing.Size(636, 362)
        Me.TabPageKriter.Text = " Kriterler"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.ChkUrtMiktar)
        Me.GroupControl3.Controls.Add(Me.Label56)
        Me.GroupControl3.Controls.Add(Me.txtUrtEtiketAdet)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 279)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(632, 83)
        Me.GroupControl3.TabIndex = 123123126
        Me.GroupControl3.Text = "Etiket Kontolleri"
        '
        'TabPageListe
        '
        Me.TabPageListe.Controls.Add(Me.GridControlUrtEtiket)
        Me.TabPageListe.ImageOptions.Image = My.Resources.Resources.chartsshowlegend_16x161
        Me.TabPageListe.Name = "TabPageListe"
        Me.TabPageListe.PageVisible = False
        Me.TabPageListe.Size = New System.Drawing.Size(636, 362)
        Me.TabPageListe.Text = "Liste"
        '
        'GridControlUrtEtiket
        '
        Me.GridControlUrtEtiket.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlUrtEtiket.Location = New System.Drawing.Point(0, 0)
        Me.GridControlUrtEtiket.MainView = Me.GridViewUrtEtiket
        Me.GridControlUrtEtiket.Name = "GridControlUrtEtiket"
        Me.GridControlUrtEtiket.Size = New System.Drawing.Size(636, 362)
        Me.GridControlUrtEtiket.TabIndex = 0
        Me.GridControlUrtEtiket.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewUrtEtiket})
        '
        'GridViewUrtEtiket
        '
        Me.GridViewUrtEtiket.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9})
        Me.GridViewUrtEtiket.GridControl = Me.GridControlUrtEtiket
        Me.GridViewUrtEtiket.Name = "GridViewUrtEtiket"
        Me.GridViewUrtEtiket.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Reçete Kodu"
        Me.GridColumn1.FieldName = "URTRECKOD"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Reçete Açıklama"
        Me.GridColumn2.FieldName = "URTRECACIKLAMA"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Tarih"
        Me.GridColumn3.FieldName = "URTRECILKTAR"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Özel Kod 1"
        Me.GridColumn4.FieldName = "URTRECOZKOD1"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Özel Kod 2"
        Me.GridColumn5.FieldName = "URTRECOZKOD2"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Özel Kod 3"
        Me.GridColumn6.FieldName = "URTRECOZKOD3"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Özel Kod 4"
        Me.GridColumn7.FieldName = "URTRECOZKOD4"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Özel Kod 5"
        Me.GridColumn8.FieldName = "URTRECOZKOD5"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Parti No"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BtnTemizle, Me.BtnListele, Me.BtnDisaVer, Me.BtnYazdir, Me.BtnKapat})
        Me.BarManager1.MaxItemId = 5
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnTemizle, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnListele, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnDisaVer, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnYazdir, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnKapat, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawBorder = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.Text = "Tools"
        '
        'BtnTemizle
        '
        Me.BtnTemizle.Caption = "Kriterleri Temizle"
        Me.BtnTemizle.Id = 0
        Me.BtnTemizle.ImageOptions.Image = CType(resources.GetObject("BtnTemizle.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnTemizle.Name = "BtnTemizle"
        '
        'BtnListele
        '
        Me.BtnListele.Caption = "Listele"
        Me.BtnListele.Id = 1
        Me.BtnListele.ImageOptions.Image = My.Resources.Resources.chartsshowlegend_16x161
        Me.BtnListele.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.BtnListele.Name = "BtnListele"
        '
        'BtnDisaVer
        '
        Me.BtnDisaVer.Caption = "Dışa Ver"
        Me.BtnDisaVer.Enabled = False
        Me.BtnDisaVer.Id = 2
        Me.BtnDisaVer.ImageOptions.Image = My.Resources.Resources.exportfile_16x16
        Me.BtnDisaVer.Name = "BtnDisaVer"
        '
        'BtnYazdir
        '
        Me.BtnYazdir.Caption = "Yazdır"
        Me.BtnYazdir.Enabled = False
        Me.BtnYazdir.Id = 3
        Me.BtnYazdir.ImageOptions.Image = My.Resources.Resources.print_16x16
        Me.BtnYazdir.Name = "BtnYazdir"
        '
        'BtnKapat
        '
        Me.BtnKapat.Caption = "Kapat"
        Me.BtnKapat.Id = 4
        Me.BtnKapat.ImageOptions.Image = My.Resources.Resources.close_16x16
        Me.BtnKapat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.BtnKapat.Name = "BtnKapat"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(638, 24)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 414)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(638, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 24)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 390)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(638, 24)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 390)
        '
        'FrmUretimMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(638, 414)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmUretimMenu"
        Me.Text = "Üretim Etiketi"
        CType(Me.txturtparti2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUrtParti1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUrtTar2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUrtTar2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUrtRecKod2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUrtTar1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUrtTar1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUrtRecKod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtUrtRecAciklama2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod52.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod42.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod32.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUrtRecAciklama.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUrtEtiketAdet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkUrtMiktar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.TabPageKriter.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.TabPageListe.ResumeLayout(False)
        CType(Me.GridControlUrtEtiket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewUrtEtiket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txturtparti2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents txtUrtParti1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents txtUrtEtiketAdet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents ChkUrtMiktar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txtOzKod52 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtOzKod42 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtOzKod32 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtOzKod22 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtOzKod12 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtUrtRecAciklama2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtUrtRecKod2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtOzKod5 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtOzKod4 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtOzKod3 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtOzKod2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtOzKod1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtUrtRecAciklama As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtUrtRecKod As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtUrtTar1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtUrtTar2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabPageKriter As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPageListe As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControlUrtEtiket As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewUrtEtiket As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BtnTemizle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnListele As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnDisaVer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnYazdir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnKapat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
End Class
