<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCariMenu
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCariMenu))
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
        Me.txtCarGrup = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtCarBolge = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtCarSektor = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtCarMusSat = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtCarBakiyesiz = New DevExpress.XtraEditors.CheckEdit()
        Me.txtCarAlacakBakiye = New DevExpress.XtraEditors.CheckEdit()
        Me.txtCarBorcBakiye = New DevExpress.XtraEditors.CheckEdit()
        Me.txtCarOzKod52 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtCarOzKod42 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtCarKod2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtCarOzKod32 = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtCarOzKod22 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtCarOzKod12 = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtCarOzKod5 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtCarOzKod4 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtCarKod1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtCarOzKod3 = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtCarOzKod2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtCarOzKod1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.TabPageFiltre = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCarEtiketAdet = New DevExpress.XtraEditors.SpinEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BtnListele = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnKriterTemizle = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnDisaVer = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnYazdir = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKapat = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCarUnvan1 = New DevExpress.XtraEditors.TextEdit()
        Me.lblOzkod5 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOzkod4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOzkod3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblozkod1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOzkod2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCarUnvan2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblOzkod25 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOzkod24 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOzkod23 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOzkod22 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOzkod21 = New DevExpress.XtraEditors.LabelControl()
        Me.TabPageListe = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControlCarKart = New DevExpress.XtraGrid.GridControl()
        Me.GridViewCarKart = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCARUNVAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOZKOD1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOZKOD2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOZKOD3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOZKOD4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOZKOD5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.txtCarGrup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarBolge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarSektor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarMusSat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarBakiyesiz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarAlacakBakiye.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarBorcBakiye.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarOzKod52.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarOzKod42.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarKod2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarOzKod32.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarOzKod22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarOzKod12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarOzKod5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarOzKod4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarKod1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarOzKod3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarOzKod2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarOzKod1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.TabPageFiltre.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtCarEtiketAdet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtCarUnvan1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtCarUnvan2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageListe.SuspendLayout()
        CType(Me.GridControlCarKart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewCarKart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCarGrup
        '
        Me.txtCarGrup.EnterMoveNextControl = True
        Me.txtCarGrup.Location = New System.Drawing.Point(123, 105)
        Me.txtCarGrup.Name = "txtCarGrup"
        Me.txtCarGrup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtCarGrup.Size = New System.Drawing.Size(173, 20)
        Me.txtCarGrup.TabIndex = 18
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(5, 108)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(57, 13)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "Grup Kodu"
        '
        'txtCarBolge
        '
        Me.txtCarBolge.EnterMoveNextControl = True
        Me.txtCarBolge.Location = New System.Drawing.Point(123, 79)
        Me.txtCarBolge.Name = "txtCarBolge"
        Me.txtCarBolge.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtCarBolge.Size = New System.Drawing.Size(173, 20)
        Me.txtCarBolge.TabIndex = 17
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(5, 82)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(86, 13)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "Bölge Grup Kodu"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(5, 56)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(91, 13)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Sektör Grup Kodu"
        '
        'txtCarSektor
        '
        Me.txtCarSektor.EnterMoveNextControl = True
        Me.txtCarSektor.Location = New System.Drawing.Point(123, 53)
        Me.txtCarSektor.Name = "txtCarSektor"
        Me.txtCarSektor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtCarSektor.Size = New System.Drawing.Size(173, 20)
        Me.txtCarSektor.TabIndex = 16
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(5, 30)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(99, 13)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Müş/Sat Grup Kodu"
        '
        'txtCarMusSat
        '
        Me.txtCarMusSat.EnterMoveNextControl = True
        Me.txtCarMusSat.Location = New System.Drawing.Point(123, 27)
        Me.txtCarMusSat.Name = "txtCarMusSat"
        Me.txtCarMusSat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtCarMusSat.Size = New System.Drawing.Size(173, 20)
        Me.txtCarMusSat.TabIndex = 15
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 30)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(110, 13)
        Me.Label35.TabIndex = 38
        Me.Label35.Text = "Basılacak Etiket Adedi"
        '
        'txtCarBakiyesiz
        '
        Me.txtCarBakiyesiz.EditValue = True
        Me.txtCarBakiyesiz.Location = New System.Drawing.Point(8, 103)
        Me.txtCarBakiyesiz.Name = "txtCarBakiyesiz"
        Me.txtCarBakiyesiz.Properties.Caption = "Bakiyesiz Olanlar"
        Me.txtCarBakiyesiz.Size = New System.Drawing.Size(144, 20)
        Me.txtCarBakiyesiz.TabIndex = 43
        '
        'txtCarAlacakBakiye
        '
        Me.txtCarAlacakBakiye.EditValue = True
        Me.txtCarAlacakBakiye.Location = New System.Drawing.Point(8, 79)
        Me.txtCarAlacakBakiye.Name = "txtCarAlacakBakiye"
        Me.txtCarAlacakBakiye.Properties.Caption = "Alacak Bakiyesi Olanlar"
        Me.txtCarAlacakBakiye.Size = New System.Drawing.Size(144, 20)
        Me.txtCarAlacakBakiye.TabIndex = 42
        '
        'txtCarBorcBakiye
        '
        Me.txtCarBorcBakiye.EditValue = True
        Me.txtCarBorcBakiye.Location = New System.Drawing.Point(8, 53)
        Me.txtCarBorcBakiye.Name = "txtCarBorcBakiye"
        Me.txtCarBorcBakiye.Properties.Caption = "Borç Bakiyesi Olanlar"
        Me.txtCarBorcBakiye.Size = New System.Drawing.Size(144, 20)
        Me.txtCarBorcBakiye.TabIndex = 41
        '
        'txtCarOzKod52
        '
        Me.txtCarOzKod52.EnterMoveNextControl = True
        Me.txtCarOzKod52.Location = New System.Drawing.Point(123, 187)
        Me.txtCarOzKod52.Name = "txtCarOzKod52"
        Me.txtCarOzKod52.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtCarOzKod52.Size = New System.Drawing.Size(173, 20)
        Me.txtCarOzKod52.TabIndex = 14
        Me.txtCarOzKod52.Tag = "5"
        '
        'txtCarOzKod42
        '
        Me.txtCarOzKod42.EnterMoveNextControl = True
        Me.txtCarOzKod42.Location = New System.Drawing.Point(123, 161)
        Me.txtCarOzKod42.Name = "txtCarOzKod42"
        Me.txtCarOzKod42.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtCarOzKod42.Size = New System.Drawing.Size(173, 20)
        Me.txtCarOzKod42.TabIndex = 13
        Me.txtCarOzKod42.Tag = "4"
        '
        'txtCarKod2
        '
        Me.txtCarKod2.EnterMoveNextControl = True
        Me.txtCarKod2.Location = New System.Drawing.Point(123, 31)
        Me.txtCarKod2.Name = "txtCarKod2"
        Me.txtCarKod2.Properties.AutoHeight = False
        EditorButtonImageOptions7.Image = CType(resources.GetObject("EditorButtonImageOptions7.Image"), System.Drawing.Image)
        Me.txtCarKod2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtCarKod2.Size = New System.Drawing.Size(173, 20)
        Me.txtCarKod2.TabIndex = 2
        '
        'txtCarOzKod32
        '
        Me.txtCarOzKod32.EnterMoveNextControl = True
        Me.txtCarOzKod32.Location = New System.Drawing.Point(123, 135)
        Me.txtCarOzKod32.Name = "txtCarOzKod32"
        Me.txtCarOzKod32.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, SerializableAppearanceObject32, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtCarOzKod32.Size = New System.Drawing.Size(173, 20)
        Me.txtCarOzKod32.TabIndex = 12
        Me.txtCarOzKod32.Tag = "3"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(5, 60)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(62, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Cari Ünvanı"
        '
        'txtCarOzKod22
        '
        Me.txtCarOzKod22.EnterMoveNextControl = True
        Me.txtCarOzKod22.Location = New System.Drawing.Point(123, 109)
        Me.txtCarOzKod22.Name = "txtCarOzKod22"
        Me.txtCarOzKod22.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject33, SerializableAppearanceObject34, SerializableAppearanceObject35, SerializableAppearanceObject36, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtCarOzKod22.Size = New System.Drawing.Size(173, 20)
        Me.txtCarOzKod22.TabIndex = 11
        Me.txtCarOzKod22.Tag = "2"
        '
        'txtCarOzKod12
        '
        Me.txtCarOzKod12.EnterMoveNextControl = True
        Me.txtCarOzKod12.Location = New System.Drawing.Point(123, 83)
        Me.txtCarOzKod12.Name = "txtCarOzKod12"
        Me.txtCarOzKod12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions10, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject37, SerializableAppearanceObject38, SerializableAppearanceObject39, SerializableAppearanceObject40, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtCarOzKod12.Size = New System.Drawing.Size(173, 20)
        Me.txtCarOzKod12.TabIndex = 10
        Me.txtCarOzKod12.Tag = "1"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 34)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(53, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Cari Kodu"
        '
        'txtCarOzKod5
        '
        Me.txtCarOzKod5.EnterMoveNextControl = True
        Me.txtCarOzKod5.Location = New System.Drawing.Point(123, 187)
        Me.txtCarOzKod5.Name = "txtCarOzKod5"
        Me.txtCarOzKod5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions11, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject41, SerializableAppearanceObject42, SerializableAppearanceObject43, SerializableAppearanceObject44, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtCarOzKod5.Size = New System.Drawing.Size(173, 20)
        Me.txtCarOzKod5.TabIndex = 9
        Me.txtCarOzKod5.Tag = "5"
        '
        'txtCarOzKod4
        '
        Me.txtCarOzKod4.EnterMoveNextControl = True
        Me.txtCarOzKod4.Location = New System.Drawing.Point(123, 161)
        Me.txtCarOzKod4.Name = "txtCarOzKod4"
        Me.txtCarOzKod4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions12, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject45, SerializableAppearanceObject46, SerializableAppearanceObject47, SerializableAppearanceObject48, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtCarOzKod4.Size = New System.Drawing.Size(173, 20)
        Me.txtCarOzKod4.TabIndex = 8
        Me.txtCarOzKod4.Tag = "4"
        '
        'txtCarKod1
        '
        Me.txtCarKod1.EnterMoveNextControl = True
        Me.txtCarKod1.Location = New System.Drawing.Point(123, 31)
        Me.txtCarKod1.Name = "txtCarKod1"
        Me.txtCarKod1.Properties.AutoHeight = False
        EditorButtonImageOptions13.Image = CType(resources.GetObject("EditorButtonImageOptions13.Image"), System.Drawing.Image)
        Me.txtCarKod1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions13, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject49, SerializableAppearanceObject50, SerializableAppearanceObject51, SerializableAppearanceObject52, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtCarKod1.Size = New System.Drawing.Size(173, 20)
        Me.txtCarKod1.TabIndex = 1
        '
        'txtCarOzKod3
        '
        Me.txtCarOzKod3.EnterMoveNextControl = True
        Me.txtCarOzKod3.Location = New System.Drawing.Point(123, 135)
        Me.txtCarOzKod3.Name = "txtCarOzKod3"
        Me.txtCarOzKod3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions14, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject53, SerializableAppearanceObject54, SerializableAppearanceObject55, SerializableAppearanceObject56, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtCarOzKod3.Size = New System.Drawing.Size(173, 20)
        Me.txtCarOzKod3.TabIndex = 7
        Me.txtCarOzKod3.Tag = "3"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 58)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(62, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Cari Ünvanı"
        '
        'txtCarOzKod2
        '
        Me.txtCarOzKod2.EnterMoveNextControl = True
        Me.txtCarOzKod2.Location = New System.Drawing.Point(123, 109)
        Me.txtCarOzKod2.Name = "txtCarOzKod2"
        Me.txtCarOzKod2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions15, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject57, SerializableAppearanceObject58, SerializableAppearanceObject59, SerializableAppearanceObject60, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtCarOzKod2.Size = New System.Drawing.Size(173, 20)
        Me.txtCarOzKod2.TabIndex = 6
        Me.txtCarOzKod2.Tag = "2"
        '
        'txtCarOzKod1
        '
        Me.txtCarOzKod1.EnterMoveNextControl = True
        Me.txtCarOzKod1.Location = New System.Drawing.Point(123, 83)
        Me.txtCarOzKod1.Name = "txtCarOzKod1"
        Me.txtCarOzKod1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions16, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), SerializableAppearanceObject61, SerializableAppearanceObject62, SerializableAppearanceObject63, SerializableAppearanceObject64, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtCarOzKod1.Size = New System.Drawing.Size(173, 20)
        Me.txtCarOzKod1.TabIndex = 5
        Me.txtCarOzKod1.Tag = "1"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(5, 34)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Cari Kodu"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 24)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.TabPageFiltre
        Me.XtraTabControl1.Size = New System.Drawing.Size(624, 395)
        Me.XtraTabControl1.TabIndex = 45
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPageFiltre, Me.TabPageListe})
        '
        'TabPageFiltre
        '
        Me.TabPageFiltre.Controls.Add(Me.GroupControl3)
        Me.TabPageFiltre.Controls.Add(Me.GroupControl4)
        Me.TabPageFiltre.Controls.Add(Me.GroupControl1)
        Me.TabPageFiltre.Controls.Add(Me.GroupControl2)
        Me.TabPageFiltre.ImageOptions.Image = CType(resources.GetObject("TabPageFiltre.ImageOptions.Image"), System.Drawing.Image)
        Me.TabPageFiltre.Name = "TabPageFiltre"
        Me.TabPageFiltre.Size = New System.Drawing.Size(622, 367)
        Me.TabPageFiltre.Text = "Kriterler"
        '
        'GroupControl3
        '
        Me.GroupControl3.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl3.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl3.Controls.Add(Me.txtCarGrup)
        Me.GroupControl3.Controls.Add(Me.Label36)
        Me.GroupControl3.Controls.Add(Me.Label39)
        Me.GroupControl3.Controls.Add(Me.txtCarMusSat)
        Me.GroupControl3.Controls.Add(Me.txtCarBolge)
        Me.GroupControl3.Controls.Add(Me.txtCarSektor)
        Me.GroupControl3.Controls.Add(Me.Label38)
        Me.GroupControl3.Controls.Add(Me.Label37)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 225)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(301, 137)
        Me.GroupControl3.TabIndex = 47
        Me.GroupControl3.Text = "Grup Kodları"
        '
        'GroupControl4
        '
        Me.GroupControl4.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl4.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl4.Controls.Add(Me.txtCarEtiketAdet)
        Me.GroupControl4.Controls.Add(Me.txtCarBorcBakiye)
        Me.GroupControl4.Controls.Add(Me.txtCarAlacakBakiye)
        Me.GroupControl4.Controls.Add(Me.txtCarBakiyesiz)
        Me.GroupControl4.Controls.Add(Me.Label35)
        Me.GroupControl4.Location = New System.Drawing.Point(312, 225)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(306, 137)
        Me.GroupControl4.TabIndex = 48
        Me.GroupControl4.Text = "Etiket Kontrolleri"
        '
        'txtCarEtiketAdet
        '
        Me.txtCarEtiketAdet.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCarEtiketAdet.Location = New System.Drawing.Point(123, 27)
        Me.txtCarEtiketAdet.MenuManager = Me.BarManager1
        Me.txtCarEtiketAdet.Name = "txtCarEtiketAdet"
        Me.txtCarEtiketAdet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCarEtiketAdet.Size = New System.Drawing.Size(173, 20)
        Me.txtCarEtiketAdet.TabIndex = 44
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BtnListele, Me.BtnKriterTemizle, Me.btnKapat, Me.BtnYazdir, Me.BtnDisaVer})
        Me.BarManager1.MaxItemId = 10
        '
        'Bar2
        '
        Me.Bar2.BarName = "Custom 2"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnListele, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnKriterTemizle, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnDisaVer, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BtnYazdir, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKapat, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawBorder = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.Text = "Custom 2"
        '
        'BtnListele
        '
        Me.BtnListele.Caption = "Listele"
        Me.BtnListele.Id = 4
        Me.BtnListele.ImageOptions.Image = CType(resources.GetObject("BtnListele.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnListele.ImageOptions.LargeImage = CType(resources.GetObject("BtnListele.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnListele.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.BtnListele.Name = "BtnListele"
        '
        'BtnKriterTemizle
        '
        Me.BtnKriterTemizle.Caption = "Kriterleri Temizle"
        Me.BtnKriterTemizle.Id = 5
        Me.BtnKriterTemizle.ImageOptions.Image = CType(resources.GetObject("BtnKriterTemizle.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnKriterTemizle.ImageOptions.LargeImage = CType(resources.GetObject("BtnKriterTemizle.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnKriterTemizle.Name = "BtnKriterTemizle"
        '
        'BtnDisaVer
        '
        Me.BtnDisaVer.Caption = "Dışa Ver"
        Me.BtnDisaVer.Enabled = False
        Me.BtnDisaVer.Id = 9
        Me.BtnDisaVer.ImageOptions.Image = CType(resources.GetObject("BtnDisaVer.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnDisaVer.ImageOptions.LargeImage = CType(resources.GetObject("BtnDisaVer.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnDisaVer.Name = "BtnDisaVer"
        '
        'BtnYazdir
        '
        Me.BtnYazdir.Caption = "Yazdır"
        Me.BtnYazdir.Enabled = False
        Me.BtnYazdir.Id = 8
        Me.BtnYazdir.ImageOptions.Image = CType(resources.GetObject("BtnYazdir.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnYazdir.ImageOptions.LargeImage = CType(resources.GetObject("BtnYazdir.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnYazdir.Name = "BtnYazdir"
        '
        'btnKapat
        '
        Me.btnKapat.Caption = "Kapat"
        Me.btnKapat.Id = 6
        Me.btnKapat.ImageOptions.Image = CType(resources.GetObject("btnKapat.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKapat.ImageOptions.LargeImage = CType(resources.GetObject("btnKapat.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnKapat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.btnKapat.Name = "btnKapat"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(624, 24)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 419)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(624, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 24)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 395)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(624, 24)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 395)
        '
        'GroupControl1
        '
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.txtCarUnvan1)
        Me.GroupControl1.Controls.Add(Me.lblOzkod5)
        Me.GroupControl1.Controls.Add(Me.txtCarOzKod5)
        Me.GroupControl1.Controls.Add(Me.lblOzkod4)
        Me.GroupControl1.Controls.Add(Me.Label16)
        Me.GroupControl1.Controls.Add(Me.lblOzkod3)
        Me.GroupControl1.Controls.Add(Me.lblozkod1)
        Me.GroupControl1.Controls.Add(Me.lblOzkod2)
        Me.GroupControl1.Controls.Add(Me.txtCarOzKod4)
        Me.GroupControl1.Controls.Add(Me.txtCarKod1)
        Me.GroupControl1.Controls.Add(Me.txtCarOzKod3)
        Me.GroupControl1.Controls.Add(Me.Label20)
        Me.GroupControl1.Controls.Add(Me.txtCarOzKod2)
        Me.GroupControl1.Controls.Add(Me.txtCarOzKod1)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(301, 216)
        Me.GroupControl1.TabIndex = 45
        Me.GroupControl1.Text = "1. Kriter"
        '
        'txtCarUnvan1
        '
        Me.txtCarUnvan1.Location = New System.Drawing.Point(123, 57)
        Me.txtCarUnvan1.MenuManager = Me.BarManager1
        Me.txtCarUnvan1.Name = "txtCarUnvan1"
        Me.txtCarUnvan1.Size = New System.Drawing.Size(173, 20)
        Me.txtCarUnvan1.TabIndex = 45
        '
        'lblOzkod5
        '
        Me.lblOzkod5.Location = New System.Drawing.Point(9, 188)
        Me.lblOzkod5.Name = "lblOzkod5"
        Me.lblOzkod5.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod5.TabIndex = 49
        Me.lblOzkod5.Text = "Özel Kod 5"
        '
        'lblOzkod4
        '
        Me.lblOzkod4.Location = New System.Drawing.Point(9, 162)
        Me.lblOzkod4.Name = "lblOzkod4"
        Me.lblOzkod4.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod4.TabIndex = 50
        Me.lblOzkod4.Text = "Özel Kod 4"
        '
        'lblOzkod3
        '
        Me.lblOzkod3.Location = New System.Drawing.Point(9, 136)
        Me.lblOzkod3.Name = "lblOzkod3"
        Me.lblOzkod3.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod3.TabIndex = 51
        Me.lblOzkod3.Text = "Özel Kod 3"
        '
        'lblozkod1
        '
        Me.lblozkod1.Location = New System.Drawing.Point(9, 84)
        Me.lblozkod1.Name = "lblozkod1"
        Me.lblozkod1.Size = New System.Drawing.Size(51, 13)
        Me.lblozkod1.TabIndex = 52
        Me.lblozkod1.Text = "Özel Kod 1"
        '
        'lblOzkod2
        '
        Me.lblOzkod2.Location = New System.Drawing.Point(9, 110)
        Me.lblOzkod2.Name = "lblOzkod2"
        Me.lblOzkod2.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod2.TabIndex = 53
        Me.lblOzkod2.Text = "Özel Kod 2"
        '
        'GroupControl2
        '
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.txtCarUnvan2)
        Me.GroupControl2.Controls.Add(Me.lblOzkod25)
        Me.GroupControl2.Controls.Add(Me.lblOzkod24)
        Me.GroupControl2.Controls.Add(Me.lblOzkod23)
        Me.GroupControl2.Controls.Add(Me.lblOzkod22)
        Me.GroupControl2.Controls.Add(Me.lblOzkod21)
        Me.GroupControl2.Controls.Add(Me.txtCarOzKod52)
        Me.GroupControl2.Controls.Add(Me.Label23)
        Me.GroupControl2.Controls.Add(Me.txtCarOzKod42)
        Me.GroupControl2.Controls.Add(Me.txtCarKod2)
        Me.GroupControl2.Controls.Add(Me.txtCarOzKod32)
        Me.GroupControl2.Controls.Add(Me.Label22)
        Me.GroupControl2.Controls.Add(Me.txtCarOzKod22)
        Me.GroupControl2.Controls.Add(Me.txtCarOzKod12)
        Me.GroupControl2.Location = New System.Drawing.Point(312, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(306, 216)
        Me.GroupControl2.TabIndex = 46
        Me.GroupControl2.Text = "2. Kriter"
        '
        'txtCarUnvan2
        '
        Me.txtCarUnvan2.Location = New System.Drawing.Point(123, 57)
        Me.txtCarUnvan2.Name = "txtCarUnvan2"
        Me.txtCarUnvan2.Size = New System.Drawing.Size(173, 20)
        Me.txtCarUnvan2.TabIndex = 45
        '
        'lblOzkod25
        '
        Me.lblOzkod25.Location = New System.Drawing.Point(8, 190)
        Me.lblOzkod25.Name = "lblOzkod25"
        Me.lblOzkod25.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod25.TabIndex = 15
        Me.lblOzkod25.Text = "Özel Kod 5"
        '
        'lblOzkod24
        '
        Me.lblOzkod24.Location = New System.Drawing.Point(8, 164)
        Me.lblOzkod24.Name = "lblOzkod24"
        Me.lblOzkod24.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod24.TabIndex = 16
        Me.lblOzkod24.Text = "Özel Kod 4"
        '
        'lblOzkod23
        '
        Me.lblOzkod23.Location = New System.Drawing.Point(8, 138)
        Me.lblOzkod23.Name = "lblOzkod23"
        Me.lblOzkod23.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod23.TabIndex = 17
        Me.lblOzkod23.Text = "Özel Kod 3"
        '
        'lblOzkod22
        '
        Me.lblOzkod22.Location = New System.Drawing.Point(8, 112)
        Me.lblOzkod22.Name = "lblOzkod22"
        Me.lblOzkod22.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod22.TabIndex = 18
        Me.lblOzkod22.Text = "Özel Kod 2"
        '
        'lblOzkod21
        '
        Me.lblOzkod21.Location = New System.Drawing.Point(8, 86)
        Me.lblOzkod21.Name = "lblOzkod21"
        Me.lblOzkod21.Size = New System.Drawing.Size(51, 13)
        Me.lblOzkod21.TabIndex = 19
        Me.lblOzkod21.Text = "Özel Kod 1"
        '
        'TabPageListe
        '
        Me.TabPageListe.Controls.Add(Me.GridControlCarKart)
        Me.TabPageListe.ImageOptions.Image = CType(resources.GetObject("TabPageListe.ImageOptions.Image"), System.Drawing.Image)
        Me.TabPageListe.Name = "TabPageListe"
        Me.TabPageListe.PageVisible = False
        Me.TabPageListe.Size = New System.Drawing.Size(622, 367)
        Me.TabPageListe.Text = "Liste"
        '
        'GridControlCarKart
        '
        Me.GridControlCarKart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlCarKart.Location = New System.Drawing.Point(0, 0)
        Me.GridControlCarKart.MainView = Me.GridViewCarKart
        Me.GridControlCarKart.MenuManager = Me.BarManager1
        Me.GridControlCarKart.Name = "GridControlCarKart"
        Me.GridControlCarKart.Size = New System.Drawing.Size(622, 367)
        Me.GridControlCarKart.TabIndex = 0
        Me.GridControlCarKart.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewCarKart})
        '
        'GridViewCarKart
        '
        Me.GridViewCarKart.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCARKOD, Me.colCARUNVAN, Me.colOZKOD1, Me.colOZKOD2, Me.colOZKOD3, Me.colOZKOD4, Me.colOZKOD5, Me.GridColumn1})
        Me.GridViewCarKart.GridControl = Me.GridControlCarKart
        Me.GridViewCarKart.Name = "GridViewCarKart"
        Me.GridViewCarKart.OptionsView.ShowGroupPanel = False
        '
        'colCARKOD
        '
        Me.colCARKOD.Caption = "Cari Kod"
        Me.colCARKOD.FieldName = "CARKOD"
        Me.colCARKOD.Name = "colCARKOD"
        Me.colCARKOD.OptionsColumn.AllowEdit = False
        Me.colCARKOD.Visible = True
        Me.colCARKOD.VisibleIndex = 0
        '
        'colCARUNVAN
        '
        Me.colCARUNVAN.Caption = "Cari Ünvan"
        Me.colCARUNVAN.FieldName = "CARUNVAN"
        Me.colCARUNVAN.Name = "colCARUNVAN"
        Me.colCARUNVAN.OptionsColumn.AllowEdit = False
        Me.colCARUNVAN.Visible = True
        Me.colCARUNVAN.VisibleIndex = 1
        '
        'colOZKOD1
        '
        Me.colOZKOD1.Caption = "Özel Kod 1"
        Me.colOZKOD1.FieldName = "CAROZKOD1"
        Me.colOZKOD1.Name = "colOZKOD1"
        Me.colOZKOD1.OptionsColumn.AllowEdit = False
        Me.colOZKOD1.Visible = True
        Me.colOZKOD1.VisibleIndex = 2
        '
        'colOZKOD2
        '
        Me.colOZKOD2.Caption = "Özel Kod 2"
        Me.colOZKOD2.FieldName = "CAROZKOD2"
        Me.colOZKOD2.Name = "colOZKOD2"
        Me.colOZKOD2.OptionsColumn.AllowEdit = False
        Me.colOZKOD2.Visible = True
        Me.colOZKOD2.VisibleIndex = 3
        '
        'colOZKOD3
        '
        Me.colOZKOD3.Caption = "Özel Kod 3"
        Me.colOZKOD3.FieldName = "CAROZKOD3"
        Me.colOZKOD3.Name = "colOZKOD3"
        Me.colOZKOD3.OptionsColumn.AllowEdit = False
        Me.colOZKOD3.Visible = True
        Me.colOZKOD3.VisibleIndex = 4
        '
        'colOZKOD4
        '
        Me.colOZKOD4.Caption = "Özel Kod 4"
        Me.colOZKOD4.FieldName = "CAROZKOD4"
        Me.colOZKOD4.Name = "colOZKOD4"
        Me.colOZKOD4.OptionsColumn.AllowEdit = False
        Me.colOZKOD4.Visible = True
        Me.colOZKOD4.VisibleIndex = 5
        '
        'colOZKOD5
        '
        Me.colOZKOD5.Caption = "Özel Kod 5"
        Me.colOZKOD5.FieldName = "CAROZKOD5"
        Me.colOZKOD5.Name = "colOZKOD5"
        Me.colOZKOD5.OptionsColumn.AllowEdit = False
        Me.colOZKOD5.Visible = True
        Me.colOZKOD5.VisibleIndex = 6
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnKapat), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnKriterTemizle), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnListele), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnYazdir)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawBorder = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.Text = "Tools"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Etiket Miktarı"
        Me.GridColumn1.FieldName = "ETIKETMIK"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 7
        '
        'FrmCariMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 419)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Image = CType(resources.GetObject("FrmCariMenu.IconOptions.Image"), System.Drawing.Image)
        Me.MaximizeBox = False
        Me.Name = "FrmCariMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cari Kart Etiket Yazdırma"
        CType(Me.txtCarGrup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarBolge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarSektor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarMusSat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarBakiyesiz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarAlacakBakiye.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarBorcBakiye.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarOzKod52.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarOzKod42.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarKod2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarOzKod32.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarOzKod22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarOzKod12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarOzKod5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarOzKod4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarKod1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarOzKod3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarOzKod2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarOzKod1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.TabPageFiltre.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.txtCarEtiketAdet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtCarUnvan1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtCarUnvan2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageListe.ResumeLayout(False)
        CType(Me.GridControlCarKart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewCarKart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCarGrup As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtCarBolge As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtCarSektor As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtCarMusSat As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtCarBakiyesiz As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtCarAlacakBakiye As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtCarBorcBakiye As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtCarOzKod52 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtCarOzKod42 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtCarKod2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtCarOzKod32 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtCarOzKod22 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtCarOzKod12 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtCarOzKod5 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtCarOzKod4 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtCarKod1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtCarOzKod3 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtCarOzKod2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtCarOzKod1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabPageFiltre As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TabPageListe As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnListele As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnKriterTemizle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKapat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControlCarKart As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewCarKart As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BtnYazdir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblOzkod5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOzkod4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOzkod3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblozkod1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOzkod2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOzkod25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOzkod24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOzkod23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOzkod22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOzkod21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colCARKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCARUNVAN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOZKOD1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOZKOD2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOZKOD3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOZKOD4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOZKOD5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BtnDisaVer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtCarUnvan1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCarUnvan2 As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtCarEtiketAdet As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
End Class
