' Stand-in (replacement) for the DevExpress XtraEditors controls, written for this project on plain
' WinForms controls: only the editors, buttons and repository items its forms use.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph
        Ellipsis
        Combo
        Delete
        Clear
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Class EditorButtonImageOptions
        Inherits ImageOptions
    End Class

    Public Class EditorButton
        Friend sira As Integer
        Public Property Kind As ButtonPredefines = ButtonPredefines.Ellipsis
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property IsLeft As Boolean
        Public Property ImageOptions As New EditorButtonImageOptions
        Public Property Shortcut As KeyShortcut
        Public ReadOnly Property Index As Integer
            Get
                Return sira
            End Get
        End Property

        Public Sub New()
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        ''' <summary>
        ''' The appearance, toolTip, tag, superTip and toolTipAnchor arguments are dropped, whereas
        ''' DevExpress keeps them on the button (for example its Tag and ToolTip).
        ''' </summary>
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageOptions As EditorButtonImageOptions, shortcut As KeyShortcut, appearance As AppearanceObject, appearanceHovered As AppearanceObject,
                       appearancePressed As AppearanceObject, appearanceDisabled As AppearanceObject, toolTip As String, tag As Object,
                       superTip As SuperToolTip, toolTipAnchor As ToolTipAnchor)
            Me.Kind = kind : Me.Caption = caption : Me.Width = width : Me.Enabled = enabled : Me.Visible = visible : Me.IsLeft = isLeft
            If imageOptions IsNot Nothing Then Me.ImageOptions = imageOptions
            Me.Shortcut = shortcut
        End Sub

        ''' <summary>
        ''' Predefined kinds are drawn here as short text such as "X", "v" or "C", whereas
        ''' DevExpress draws a skin glyph for them.
        ''' </summary>
        Friend Function Yazi() As String
            If Caption <> "" Then Return Caption
            Select Case Kind
                Case ButtonPredefines.Delete : Return "X"
                Case ButtonPredefines.Combo : Return "v"
                Case ButtonPredefines.Clear : Return "C"
            End Select
            Return "..."
        End Function
    End Class

    Public Class EditorButtonCollection
        Inherits Collection(Of EditorButton)
        Friend Sahip As RepositoryItem

        Public Sub AddRange(dugmeler As EditorButton())
            For Each d In dugmeler
                Add(d)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            For i = 0 To Count - 1
                Me(i).sira = i
            Next
            Sahip?.Bildir()
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As EditorButton
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)
End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Friend Degisince As Action
        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject

        Friend Sub Bildir()
            Degisince?.Invoke()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private stil As TextEditStyles
        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public Event ButtonClick As ButtonPressedEventHandler

        Public Sub New()
            Buttons.Sahip = Me
        End Sub

        Public Property TextEditStyle As TextEditStyles
            Get
                Return stil
            End Get
            Set(value As TextEditStyles)
                stil = value
                Bildir()
            End Set
        End Property

        ''' <summary>Raises ButtonClick for the given button, as a click on it in a grid cell does.</summary>
        Public Sub PerformClick(button As EditorButton)
            RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(button))
        End Sub
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
        Friend Kutu As ComboBox
        ''' <summary>
        ''' Returns Nothing unless a ComboBoxEdit owns this item, for example a
        ''' RepositoryItemComboBox made for a grid column. DevExpress always gives a collection.
        ''' </summary>
        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return Kutu?.Items
            End Get
        End Property
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private baslik As String = ""
        Private hiza As HorzAlignment
        Public Property Caption As String
            Get
                Return baslik
            End Get
            Set(value As String)
                baslik = value
                Bildir()
            End Set
        End Property
        Public Property GlyphAlignment As HorzAlignment
            Get
                Return hiza
            End Get
            Set(value As HorzAlignment)
                hiza = value
                Bildir()
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors

    Public Class FormIconOptions
        Friend Sahip As Form
        Private simge As Icon
        Public Property Image As Image
        Public Property LargeImage As Image
        Public Property Icon As Icon
            Get
                Return simge
            End Get
            Set(value As Icon)
                simge = value
                ' Only Icon reaches the form. Image and LargeImage are stored but never shown,
                ' whereas DevExpress uses IconOptions.Image as the form's icon.
                If Sahip IsNot Nothing AndAlso value IsNot Nothing Then Sahip.Icon = value
            End Set
        End Property
    End Class

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property IconOptions As New FormIconOptions
        Public Sub New()
            IconOptions.Sahip = Me
        End Sub
    End Class

    ''' <summary>A text box inside a control; MaskBox is the inner TextBox.</summary>
    Public Class TextEdit
        Inherits Control
        Protected Friend ReadOnly Kutu As New TextBox With {.Dock = DockStyle.Fill}
        Protected ReadOnly oz As RepositoryItemTextEdit
        Private yaziliyor As Boolean
        Public Event EditValueChanged As EventHandler
        Public Property EnterMoveNextControl As Boolean
        Public Property MenuManager As Object

        Public Sub New()
            oz = OzellikOlustur()
            oz.Degisince = AddressOf OzellikUygula
            Controls.Add(Kutu)
            Size = New Size(100, 20)
            AddHandler Kutu.TextChanged, Sub(s, e) OnTextChanged(e)
            AddHandler Kutu.KeyDown, Sub(s, e) TusBasildi(e)
            AddHandler Kutu.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler Kutu.KeyPress, Sub(s, e)
                                          ' A key pressed with Ctrl (without Alt) types no character, as in a Windows edit box.
                                          e.Handled = (ModifierKeys And (Keys.Control Or Keys.Alt)) = Keys.Control
                                          OnKeyPress(e)
                                      End Sub
        End Sub

        Protected Overridable Function OzellikOlustur() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit
        End Function

        Protected Overridable Sub OzellikUygula()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return oz
            End Get
        End Property

        Public ReadOnly Property MaskBox As TextBox
            Get
                Return Kutu
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                Return If(Kutu Is Nothing, MyBase.Text, Kutu.Text)
            End Get
            Set(value As String)
                If Kutu Is Nothing Then MyBase.Text = value Else Kutu.Text = value
            End Set
        End Property

        Public Overridable Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                ' The value is kept only as its text, so the getter gives back a String, for
                ' example 5 gives "5". DevExpress TextEdit returns the object that was assigned.
                Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If yaziliyor OrElse Kutu Is Nothing Then Return
            MetinDegisti()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overridable Sub MetinDegisti()
        End Sub

        ''' <summary>Shows a value's text without parsing it back, then raises EditValueChanged.</summary>
        Protected Sub Yaz(s As String)
            yaziliyor = True
            Try
                Kutu.Text = s
            Finally
                yaziliyor = False
            End Try
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overridable Sub TusBasildi(e As KeyEventArgs)
            OnKeyDown(e)
            If Not e.Handled AndAlso e.KeyCode = Keys.Enter AndAlso EnterMoveNextControl AndAlso Parent IsNot Nothing Then
                Parent.SelectNextControl(Me, True, True, True, True)
                e.Handled = True
            End If
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Kutu.Focus()
        End Sub
    End Class

    Public Class ButtonEdit
        Inherits TextEdit
        Private ReadOnly dugmeler As New List(Of Button)
        Public Event ButtonClick As ButtonPressedEventHandler

        Protected Overrides Function OzellikOlustur() As RepositoryItemTextEdit
            Return New RepositoryItemButtonEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(oz, RepositoryItemButtonEdit)
            End Get
        End Property

        Protected Overrides Sub OzellikUygula()
            ' A style other than Standard only makes the box read-only. HideTextEditor leaves the
            ' text visible here, whereas DevExpress hides the text area.
            Kutu.ReadOnly = Properties.TextEditStyle <> TextEditStyles.Standard
            For Each d In dugmeler
                Controls.Remove(d)
                d.Dispose()
            Next
            dugmeler.Clear()
            For Each b In Properties.Buttons.Where(Function(x) x.Visible)
                Dim eb = b
                Dim d As New Button With {.Width = If(b.Width > 0, b.Width, 20), .Dock = If(b.IsLeft, DockStyle.Left, DockStyle.Right),
                    .TabStop = False, .Font = New Font(Font.FontFamily, 6), .Enabled = b.Enabled, .Image = b.ImageOptions.Image, .Text = If(b.ImageOptions.Image Is Nothing, b.Yazi, "")}
                AddHandler d.Click, Sub(s, e) DugmeBasildi(eb)
                dugmeler.Add(d)
                Controls.Add(d)
            Next
        End Sub

        ''' <summary>What a click on the button does on screen.</summary>
        Protected Overridable Sub DugmeBasildi(b As EditorButton)
            PerformClick(b)
        End Sub

        ''' <summary>Raises ButtonClick for the given button (e.g. Properties.Buttons(0)).</summary>
        Public Sub PerformClick(button As EditorButton)
            RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(button))
        End Sub

        Protected Overrides Sub TusBasildi(e As KeyEventArgs)
            Dim b = Properties.Buttons.FirstOrDefault(Function(x) x.Enabled AndAlso x.Shortcut IsNot Nothing AndAlso x.Shortcut.Key <> Keys.None AndAlso x.Shortcut.Key = e.KeyData)
            If b IsNot Nothing Then
                DugmeBasildi(b)
                e.Handled = True
            Else
                MyBase.TusBasildi(e)
            End If
        End Sub
    End Class

    ''' <summary>EditValue is a Date or Nothing; Text is the date in the culture's short date pattern.</summary>
    Public Class DateEdit
        Inherits ButtonEdit
        Private deger As Object

        Protected Overrides Function OzellikOlustur() As RepositoryItemTextEdit
            Return New RepositoryItemDateEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(oz, RepositoryItemDateEdit)
            End Get
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return deger
            End Get
            Set(value As Object)
                If TypeOf value Is String Then
                    Text = CStr(value)
                Else
                    deger = If(TypeOf value Is Date, value, Nothing)
                    Yaz(Bicim())
                End If
            End Set
        End Property

        Private Function Bicim() As String
            Return If(deger Is Nothing, "", CDate(deger).ToString("d"))
        End Function

        Protected Overrides Sub MetinDegisti()
            Dim d As Date
            deger = If(Date.TryParse(Text, d), CObj(d), Nothing)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            If Text <> Bicim() Then Yaz(Bicim())
        End Sub

        Protected Overrides Sub DugmeBasildi(b As EditorButton)
            Dim takvim As New MonthCalendar With {.MaxSelectionCount = 1}
            If deger IsNot Nothing Then takvim.SetDate(CDate(deger))
            Dim acilir As New ToolStripDropDown
            acilir.Items.Add(New ToolStripControlHost(takvim))
            AddHandler takvim.DateSelected, Sub(s, e)
                                                EditValue = e.Start
                                                acilir.Close()
                                            End Sub
            acilir.Show(Me, New Point(0, Height))
        End Sub
    End Class

    ''' <summary>EditValue is a Decimal (0 by default); Up and Down keys step it.</summary>
    Public Class SpinEdit
        Inherits TextEdit
        Private deger As Decimal

        Public Sub New()
            Yaz("0")
        End Sub

        Protected Overrides Function OzellikOlustur() As RepositoryItemTextEdit
            Return New RepositoryItemSpinEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(oz, RepositoryItemSpinEdit)
            End Get
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return deger
            End Get
            Set(value As Object)
                Try
                    deger = CDec(value)
                Catch
                    deger = 0
                End Try
                Yaz(deger.ToString)
            End Set
        End Property

        Protected Overrides Sub MetinDegisti()
            If Not Decimal.TryParse(Text, deger) Then deger = 0
        End Sub

        Protected Overrides Sub TusBasildi(e As KeyEventArgs)
            If e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down Then
                ' Up and Down always step by 1, and there are no minimum or maximum limits.
                ' DevExpress steps by Properties.Increment and clamps to MinValue and MaxValue.
                EditValue = deger + If(e.KeyCode = Keys.Up, 1, -1)
                e.Handled = True
            Else
                MyBase.TusBasildi(e)
            End If
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            If Text <> deger.ToString Then Yaz(deger.ToString)
        End Sub
    End Class

    ''' <summary>A CheckBox; EditValue is Checked, EditValueChanged follows CheckedChanged.</summary>
    Public Class CheckEdit
        Inherits CheckBox
        Public ReadOnly Property Properties As New RepositoryItemCheckEdit
        Public Event EditValueChanged As EventHandler
        Public Property EnterMoveNextControl As Boolean
        Public Property MenuManager As Object

        Public Sub New()
            Properties.Degisince = Sub()
                                       Text = Properties.Caption
                                       CheckAlign = If(Properties.GlyphAlignment = HorzAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft)
                                   End Sub
        End Sub

        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent EditValueChanged(Me, e)
        End Sub
    End Class

    Public Class ComboBoxEdit
        Inherits ComboBox
        Public ReadOnly Property Properties As New RepositoryItemComboBox
        Public Property EnterMoveNextControl As Boolean
        Public Property MenuManager As Object

        Public Sub New()
            Properties.Kutu = Me
            Properties.Degisince = Sub() DropDownStyle = If(Properties.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label
        Public Sub New()
            AutoSize = True
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        ''' <summary>
        ''' CaptionImageOptions is stored but never drawn, so the group shows only its text.
        ''' DevExpress draws the caption image.
        ''' </summary>
        Public ReadOnly Property CaptionImageOptions As New ImageOptions

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button
        Public ReadOnly Property ImageOptions As New ImageOptions

        Public Sub New()
            ImageOptions.Degisince = Sub()
                                         Image = ImageOptions.Image
                                         TextImageRelation = TextImageRelation.ImageBeforeText
                                     End Sub
        End Sub
    End Class
End Namespace
