<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUrunBakiyeSifirlama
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUrunBakiyeSifirlama))
        Dim EditorButtonImageOptions13 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject49 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject50 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject51 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject52 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtStkCins = New DevExpress.XtraEditors.TextEdit()
        Me.lblOzkod5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOzkod4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOzKod1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod5 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod4 = New DevExpress.XtraEditors.ButtonEdit()
        Me.lblOzkod3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblozkod1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOzKod3 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtStkKod = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.lblOzkod2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtStkCins2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblOzkod25 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOzkod24 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOzkod23 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOzkod22 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOzkod21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOzKod52 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod42 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod32 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod22 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtOzKod12 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtStkKod2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.TabPageKriterler = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDepoKod = New DevExpress.XtraEditors.ButtonEdit()
        Me.TabPageListe = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.STKKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.STKCINSI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.STKBAKIYE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.STKBIRIM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTKOZKOD1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTKOZKOD2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTKOZKOD3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTKOZKOD4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTKOZKOD5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BtnBaslat = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTumSec = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTumKaldir = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnListele = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnKriterTemizle = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnKapat = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtStkCins.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStkKod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtStkCins2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod52.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod42.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod32.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOzKod12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStkKod2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.TabPageKriterler.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtDepoKod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageListe.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtStkCins)
        Me.GroupControl1.Controls.Add(Me.lblOzkod5)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.lblOzkod4)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txtOzKod1)
        Me.GroupControl1.Controls.Add(Me.txtOzKod5)
        Me.GroupControl1.Controls.Add(Me.txtOzKod4)
        Me.GroupControl1.Controls.Add(Me.lblOzkod3)
        Me.GroupControl1.Controls.Add(Me.lblozkod1)
        Me.GroupControl1.Controls.Add(Me.txtOzKod3)
        Me.GroupControl1.Controls.Add(Me.txtStkKod)
        Me.GroupControl1.Controls.Add(Me.txtOzKod2)
        Me.GroupControl1.Controls.Add(Me.lblOzkod2)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(277, 222)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "1.Kriter"
        '
        'txtStkCins
        '
        Me.txtStkCins.EnterMoveNextControl = True
        Me.txtStkCins.Location = New System.Drawing.Point(92, 62)
        Me.txtStkCins.Name = "txtStkCins"
        Me.txtStkCins.Size = New System.Drawing.Size(170, 20)
        Me.txtStkCins.TabIndex = 1
        '
        'lblOzkod5
        '
        Me.lblOzkod5.Location = New System.Drawing.Point(12, 195)
        Me.lblOzkod5.Name = "lblOzkod5"
        Me.lblOzkod5.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod5.TabIndex = 1
        Me.lblOzkod5.Text = "Özel Kod 5"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(12, 65)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl7.TabIndex = 1
        Me.LabelControl7.Text = "Ürün Cinsi"
        '
        'lblOzkod4
        '
        Me.lblOzkod4.Location = New System.Drawing.Point(12, 169)
        Me.lblOzkod4.Name = "lblOzkod4"
        Me.lblOzkod4.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod4.TabIndex = 1
        Me.lblOzkod4.Text = "Özel Kod 4"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 38)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Ürün Kodu"
        '
        'txtOzKod1
        '
        Me.txtOzKod1.EnterMoveNextControl = True
        Me.txtOzKod1.Location = New System.Drawing.Point(92, 88)
        Me.txtOzKod1.Name = "txtOzKod1"
        Me.txtOzKod1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod1.Size = New System.Drawing.Size(170, 20)
        Me.txtOzKod1.TabIndex = 2
        Me.txtOzKod1.Tag = "1"
        '
        'txtOzKod5
        '
        Me.txtOzKod5.EnterMoveNextControl = True
        Me.txtOzKod5.Location = New System.Drawing.Point(92, 192)
        Me.txtOzKod5.Name = "txtOzKod5"
        Me.txtOzKod5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod5.Size = New System.Drawing.Size(170, 20)
        Me.txtOzKod5.TabIndex = 6
        Me.txtOzKod5.Tag = "5"
        '
        'txtOzKod4
        '
        Me.txtOzKod4.EnterMoveNextControl = True
        Me.txtOzKod4.Location = New System.Drawing.Point(92, 166)
        Me.txtOzKod4.Name = "txtOzKod4"
        Me.txtOzKod4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod4.Size = New System.Drawing.Size(170, 20)
        Me.txtOzKod4.TabIndex = 5
        Me.txtOzKod4.Tag = "4"
        '
        'lblOzkod3
        '
        Me.lblOzkod3.Location = New System.Drawing.Point(12, 143)
        Me.lblOzkod3.Name = "lblOzkod3"
        Me.lblOzkod3.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod3.TabIndex = 1
        Me.lblOzkod3.Text = "Özel Kod 3"
        '
        'lblozkod1
        '
        Me.lblozkod1.Location = New System.Drawing.Point(12, 91)
        Me.lblozkod1.Name = "lblozkod1"
        Me.lblozkod1.Size = New System.Drawing.Size(51, 13)
        Me.lblozkod1.TabIndex = 1
        Me.lblozkod1.Text = "Özel Kod 1"
        '
        'txtOzKod3
        '
        Me.txtOzKod3.EnterMoveNextControl = True
        Me.txtOzKod3.Location = New System.Drawing.Point(92, 140)
        Me.txtOzKod3.Name = "txtOzKod3"
        Me.txtOzKod3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod3.Size = New System.Drawing.Size(170, 20)
        Me.txtOzKod3.TabIndex = 4
        Me.txtOzKod3.Tag = "3"
        '
        'txtStkKod
        '
        Me.txtStkKod.EnterMoveNextControl = True
        Me.txtStkKod.Location = New System.Drawing.Point(92, 35)
        Me.txtStkKod.Name = "txtStkKod"
        Me.txtStkKod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtStkKod.Size = New System.Drawing.Size(170, 20)
        Me.txtStkKod.TabIndex = 0
        '
        'txtOzKod2
        '
        Me.txtOzKod2.EnterMoveNextControl = True
        Me.txtOzKod2.Location = New System.Drawing.Point(92, 114)
        Me.txtOzKod2.Name = "txtOzKod2"
        Me.txtOzKod2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod2.Size = New System.Drawing.Size(170, 20)
        Me.txtOzKod2.TabIndex = 3
        Me.txtOzKod2.Tag = "2"
        '
        'lblOzkod2
        '
        Me.lblOzkod2.Location = New System.Drawing.Point(12, 117)
        Me.lblOzkod2.Name = "lblOzkod2"
        Me.lblOzkod2.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod2.TabIndex = 1
        Me.lblOzkod2.Text = "Özel Kod 2"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.txtStkCins2)
        Me.GroupControl2.Controls.Add(Me.lblOzkod25)
        Me.GroupControl2.Controls.Add(Me.lblOzkod24)
        Me.GroupControl2.Controls.Add(Me.lblOzkod23)
        Me.GroupControl2.Controls.Add(Me.lblOzkod22)
        Me.GroupControl2.Controls.Add(Me.lblOzkod21)
        Me.GroupControl2.Controls.Add(Me.LabelControl13)
        Me.GroupControl2.Controls.Add(Me.LabelControl14)
        Me.GroupControl2.Controls.Add(Me.txtOzKod52)
        Me.GroupControl2.Controls.Add(Me.txtOzKod42)
        Me.GroupControl2.Controls.Add(Me.txtOzKod32)
        Me.GroupControl2.Controls.Add(Me.txtOzKod22)
        Me.GroupControl2.Controls.Add(Me.txtOzKod12)
        Me.GroupControl2.Controls.Add(Me.txtStkKod2)
        Me.GroupControl2.Location = New System.Drawing.Point(286, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(297, 271)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "2.Kriter"
        '
        'txtStkCins2
        '
        Me.txtStkCins2.EnterMoveNextControl = True
        Me.txtStkCins2.Location = New System.Drawing.Point(88, 62)
        Me.txtStkCins2.Name = "txtStkCins2"
        Me.txtStkCins2.Size = New System.Drawing.Size(170, 20)
        Me.txtStkCins2.TabIndex = 1
        '
        'lblOzkod25
        '
        Me.lblOzkod25.Location = New System.Drawing.Point(5, 195)
        Me.lblOzkod25.Name = "lblOzkod25"
        Me.lblOzkod25.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod25.TabIndex = 1
        Me.lblOzkod25.Text = "Özel Kod 5"
        '
        'lblOzkod24
        '
        Me.lblOzkod24.Location = New System.Drawing.Point(5, 169)
        Me.lblOzkod24.Name = "lblOzkod24"
        Me.lblOzkod24.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod24.TabIndex = 1
        Me.lblOzkod24.Text = "Özel Kod 4"
        '
        'lblOzkod23
        '
        Me.lblOzkod23.Location = New System.Drawing.Point(5, 143)
        Me.lblOzkod23.Name = "lblOzkod23"
        Me.lblOzkod23.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod23.TabIndex = 1
        Me.lblOzkod23.Text = "Özel Kod 3"
        '
        'lblOzkod22
        '
        Me.lblOzkod22.Location = New System.Drawing.Point(5, 117)
        Me.lblOzkod22.Name = "lblOzkod22"
        Me.lblOzkod22.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod22.TabIndex = 1
        Me.lblOzkod22.Text = "Özel Kod 2"
        '
        'lblOzkod21
        '
        Me.lblOzkod21.Location = New System.Drawing.Point(5, 91)
        Me.lblOzkod21.Name = "lblOzkod21"
        Me.lblOzkod21.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod21.TabIndex = 1
        Me.lblOzkod21.Text = "Özel Kod 1"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(5, 65)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl13.TabIndex = 1
        Me.LabelControl13.Text = "Ürün Cinsi"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(5, 38)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl14.TabIndex = 1
        Me.LabelControl14.Text = "Ürün Kodu"
        '
        'txtOzKod52
        '
        Me.txtOzKod52.EnterMoveNextControl = True
        Me.txtOzKod52.Location = New System.Drawing.Point(88, 192)
        Me.txtOzKod52.Name = "txtOzKod52"
        Me.txtOzKod52.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod52.Size = New System.Drawing.Size(170, 20)
        Me.txtOzKod52.TabIndex = 6
        Me.txtOzKod52.Tag = "5"
        '
        'txtOzKod42
        '
        Me.txtOzKod42.EnterMoveNextControl = True
        Me.txtOzKod42.Location = New System.Drawing.Point(88, 166)
        Me.txtOzKod42.Name = "txtOzKod42"
        Me.txtOzKod42.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, SerializableAppearanceObject32, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod42.Size = New System.Drawing.Size(170, 20)
        Me.txtOzKod42.TabIndex = 5
        Me.txtOzKod42.Tag = "4"
        '
        'txtOzKod32
        '
        Me.txtOzKod32.EnterMoveNextControl = True
        Me.txtOzKod32.Location = New System.Drawing.Point(88, 140)
        Me.txtOzKod32.Name = "txtOzKod32"
        Me.txtOzKod32.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject33, SerializableAppearanceObject34, SerializableAppearanceObject35, SerializableAppearanceObject36, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod32.Size = New System.Drawing.Size(170, 20)
        Me.txtOzKod32.TabIndex = 4
        Me.txtOzKod32.Tag = "3"
        '
        'txtOzKod22
        '
        Me.txtOzKod22.EnterMoveNextControl = True
        Me.txtOzKod22.Location = New System.Drawing.Point(88, 114)
        Me.txtOzKod22.Name = "txtOzKod22"
        Me.txtOzKod22.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, EditorButtonImageOptions10, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject37, SerializableAppearanceObject38, SerializableAppearanceObject39, SerializableAppearanceObject40, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod22.Size = New System.Drawing.Size(170, 20)
        Me.txtOzKod22.TabIndex = 3
        Me.txtOzKod22.Tag = "2"
        '
        'txtOzKod12
        '
        Me.txtOzKod12.EnterMoveNextControl = True
        Me.txtOzKod12.Location = New System.Drawing.Point(88, 88)
        Me.txtOzKod12.Name = "txtOzKod12"
        Me.txtOzKod12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, EditorButtonImageOptions11, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject41, SerializableAppearanceObject42, SerializableAppearanceObject43, SerializableAppearanceObject44, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtOzKod12.Size = New System.Drawing.Size(170, 20)
        Me.txtOzKod12.TabIndex = 2
        Me.txtOzKod12.Tag = "1"
        '
        'txtStkKod2
        '
        Me.txtStkKod2.EnterMoveNextControl = True
        Me.txtStkKod2.Location = New System.Drawing.Point(88, 35)
        Me.txtStkKod2.Name = "txtStkKod2"
        Me.txtStkKod2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, EditorButtonImageOptions12, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject45, SerializableAppearanceObject46, SerializableAppearanceObject47, SerializableAppearanceObject48, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtStkKod2.Size = New System.Drawing.Size(170, 20)
        Me.txtStkKod2.TabIndex = 0
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 20)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.TabPageKriterler
        Me.XtraTabControl1.Size = New System.Drawing.Size(875, 395)
        Me.XtraTabControl1.TabIndex = 8
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPageKriterler, Me.TabPageListe})
        '
        'TabPageKriterler
        '
        Me.TabPageKriterler.Controls.Add(Me.GroupControl3)
        Me.TabPageKriterler.Controls.Add(Me.GroupControl1)
        Me.TabPageKriterler.Controls.Add(Me.GroupControl2)
        Me.TabPageKriterler.ImageOptions.Image = CType(resources.GetObject("TabPageKriterler.ImageOptions.Image"), System.Drawing.Image)
        Me.TabPageKriterler.Name = "TabPageKriterler"
        Me.TabPageKriterler.Size = New System.Drawing.Size(873, 367)
        Me.TabPageKriterler.Text = "Kriterler"
        '
        'GroupControl3
        '
        Me.GroupControl3.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl3.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl3.Controls.Add(Me.LabelControl16)
        Me.GroupControl3.Controls.Add(Me.txtDepoKod)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 231)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(277, 54)
        Me.GroupControl3.TabIndex = 8
        Me.GroupControl3.Text = "Depo Kodu"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(5, 30)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl16.TabIndex = 1
        Me.LabelControl16.Text = "Depo Kodu"
        '
        'txtDepoKod
        '
        Me.txtDepoKod.EnterMoveNextControl = True
        Me.txtDepoKod.Location = New System.Drawing.Point(92, 27)
        Me.txtDepoKod.Name = "txtDepoKod"
        Me.txtDepoKod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, EditorButtonImageOptions13, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject49, SerializableAppearanceObject50, SerializableAppearanceObject51, SerializableAppearanceObject52, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtDepoKod.Size = New System.Drawing.Size(170, 20)
        Me.txtDepoKod.TabIndex = 6
        Me.txtDepoKod.Tag = "5"
        '
        'TabPageListe
        '
        Me.TabPageListe.Controls.Add(Me.GridControl1)
        Me.TabPageListe.Name = "TabPageListe"
        Me.TabPageListe.PageVisible = False
        Me.TabPageListe.Size = New System.Drawing.Size(873, 367)
        Me.TabPageListe.Text = "Liste"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(2, 3)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(883, 246)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.STKKOD, Me.STKCINSI, Me.STKBAKIYE, Me.STKBIRIM, Me.colSTKOZKOD1, Me.colSTKOZKOD2, Me.colSTKOZKOD3, Me.colSTKOZKOD4, Me.colSTKOZKOD5})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsSelection.CheckBoxSelectorColumnWidth = 45
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'STKKOD
        '
        Me.STKKOD.Caption = "Ürün Kodu"
        Me.STKKOD.FieldName = "STKKOD"
        Me.STKKOD.Name = "STKKOD"
        Me.STKKOD.Visible = True
        Me.STKKOD.VisibleIndex = 1
        '
        'STKCINSI
        '
        Me.STKCINSI.Caption = "Ürün Cinsi"
        Me.STKCINSI.FieldName = "STKCINSI"
        Me.STKCINSI.Name = "STKCINSI"
        Me.STKCINSI.Visible = True
        Me.STKCINSI.VisibleIndex = 2
        '
        'STKBAKIYE
        '
        Me.STKBAKIYE.Caption = "Bakiye"
        Me.STKBAKIYE.DisplayFormat.FormatString = "n2"
        Me.STKBAKIYE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.STKBAKIYE.FieldName = "STKBAKIYE"
        Me.STKBAKIYE.Name = "STKBAKIYE"
        Me.STKBAKIYE.Visible = True
        Me.STKBAKIYE.VisibleIndex = 3
        '
        'STKBIRIM
        '
        Me.STKBIRIM.Caption = "Birim"
        Me.STKBIRIM.FieldName = "STKBIRIM"
        Me.STKBIRIM.Name = "STKBIRIM"
        Me.STKBIRIM.Visible = True
        Me.STKBIRIM.VisibleIndex = 4
        '
        'colSTKOZKOD1
        '
        Me.colSTKOZKOD1.Caption = "Özel Kod 1"
        Me.colSTKOZKOD1.FieldName = "STKOZKOD1"
        Me.colSTKOZKOD1.Name = "colSTKOZKOD1"
        Me.colSTKOZKOD1.Visible = True
        Me.colSTKOZKOD1.VisibleIndex = 5
        '
        'colSTKOZKOD2
        '
        Me.colSTKOZKOD2.Caption = "Özel Kod 2"
        Me.colSTKOZKOD2.FieldName = "STKOZKOD2"
        Me.colSTKOZKOD2.Name = "colSTKOZKOD2"
        Me.colSTKOZKOD2.Visible = True
        Me.colSTKOZKOD2.VisibleIndex = 6
        '
        'colSTKOZKOD3
        '
        Me.colSTKOZKOD3.Caption = "Özel Kod 3"
        Me.colSTKOZKOD3.FieldName = "STKOZKOD3"
        Me.colSTKOZKOD3.Name = "colSTKOZKOD3"
        Me.colSTKOZKOD3.Visible = True
        Me.colSTKOZKOD3.VisibleIndex = 7
        '
        'colSTKOZKOD4
        '
        Me.colSTKOZKOD4.Caption = "Özel Kod 4"
        Me.colSTKOZKOD4.FieldName = "STKOZKOD4"
        Me.colSTKOZKOD4.Name = "colSTKOZKOD4"
        Me.colSTKOZKOD4.Visible = True
        Me.colSTKOZKOD4.VisibleIndex = 8
        '
        'colSTKOZKOD5
        '
        Me.colSTKOZKOD5.Caption = "Özel Kod 5"
        Me.colSTKOZKOD5.FieldName = "STKOZKOD5"
        Me.colSTKOZKOD5.Name = "colSTKOZKOD5"
        Me.colSTKOZKOD5.Visible = True
        Me.colSTKOZKOD5.VisibleIndex = 9
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BtnListele, Me.BtnKapat, Me.BtnKriterTemizle, Me.BtnBaslat, Me.btnTumSec, Me.btnTumKaldir})
        Me.BarManager1.MaxItemId = 10
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.FloatLocation = New System.Drawing.Point(93, 133)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnBaslat, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnTumSec, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnTumKaldir, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnListele, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnKriterTemizle, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnKapat, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawBorder = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.Text = "Tools"
        '
        'BtnBaslat
        '
        Me.BtnBaslat.Caption = "Başlat"
        Me.BtnBaslat.Id = 7
        Me.BtnBaslat.Name = "BtnBaslat"
        Me.BtnBaslat.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BtnBaslat.VisibleInSearchMenu = False
        '
        'btnTumSec
        '
        Me.btnTumSec.Caption = "Tümünü Seç"
        Me.btnTumSec.Id = 8
        Me.btnTumSec.Name = "btnTumSec"
        Me.btnTumSec.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnTumKaldir
        '
        Me.btnTumKaldir.Caption = "Tümünü Kaldır"
        Me.btnTumKaldir.Id = 9
        Me.btnTumKaldir.Name = "btnTumKaldir"
        Me.btnTumKaldir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BtnListele
        '
        Me.BtnListele.Caption = "Listele"
        Me.BtnListele.Id = 4
        Me.BtnListele.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.BtnListele.Name = "BtnListele"
        '
        'BtnKriterTemizle
        '
        Me.BtnKriterTemizle.Caption = "Kriterleri Temizle"
        Me.BtnKriterTemizle.Id = 6
        Me.BtnKriterTemizle.Name = "BtnKriterTemizle"
        '
        'BtnKapat
        '
        Me.BtnKapat.Caption = "Kapat"
        Me.BtnKapat.Id = 5
        Me.BtnKapat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.BtnKapat.Name = "BtnKapat"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(875, 20)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 415)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(875, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 20)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 395)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(875, 20)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 395)
        '
        'FrmUrunBakiyeSifirlama
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(875, 415)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.LargeImage = CType(resources.GetObject("FrmUrunBakiyeSifirlama.IconOptions.LargeImage"), System.Drawing.Image)
        Me.MaximizeBox = False
        Me.Name = "FrmUrunBakiyeSifirlama"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ürün Bakiye Sıfırlama"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtStkCins.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStkKod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtStkCins2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod52.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod42.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod32.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOzKod12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStkKod2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.TabPageKriterler.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.txtDepoKod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageListe.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtStkCins As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOzkod5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOzkod4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOzkod3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOzkod2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblozkod1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOzKod5 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtOzKod4 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtOzKod3 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtOzKod2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtOzKod1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtStkKod As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtStkCins2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOzkod25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOzkod24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOzkod23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOzkod22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOzkod21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOzKod52 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtOzKod42 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtOzKod32 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtOzKod22 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtOzKod12 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtStkKod2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabPageKriterler As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPageListe As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents STKKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents STKCINSI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents STKBAKIYE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents STKBIRIM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDepoKod As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BtnListele As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnKapat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnKriterTemizle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnBaslat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents colSTKOZKOD1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTKOZKOD2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTKOZKOD3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTKOZKOD4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTKOZKOD5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnTumSec As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTumKaldir As DevExpress.XtraBars.BarButtonItem
End Class
