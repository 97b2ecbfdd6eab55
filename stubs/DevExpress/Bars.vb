' Stand-in (replacement) for the DevExpress XtraBars toolbar, written for this project: the
' BarManager puts each of its bars as a ToolStrip at the top of its form and runs the items'
' shortcut keys through the form's KeyDown (KeyPreview).
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always
        Never
    End Enum

    Public Enum BarDockStyle
        None
        Top
    End Enum

    Public Enum BarLinkUserDefines
        None
        PaintStyle
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        CaptionGlyph
    End Enum

    Public Class BarShortcut
        Public ReadOnly Property Key As Keys
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As Object
        Public Sub New(item As BarItem, link As Object)
            Me.Item = item
            Me.Link = link
        End Sub
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class BarItem
        Inherits Component
        Friend Manager As BarManager
        Friend ReadOnly Dugmeler As New List(Of ToolStripButton)
        Private baslik As String = ""
        Private etkin As Boolean = True
        Private gorunurluk As BarItemVisibility
        Public Property Id As Integer
        Public Property Name As String
        Public Property ItemShortcut As BarShortcut
        Public Property VisibleInSearchMenu As Boolean = True
        Public Property SuperTip As SuperToolTip
        Public ReadOnly Property ImageOptions As New ImageOptions
        Public Event ItemClick As ItemClickEventHandler

        Public Sub New()
            ImageOptions.Degisince = AddressOf Guncelle
        End Sub

        Public Property Caption As String
            Get
                Return baslik
            End Get
            Set(value As String)
                baslik = value
                Guncelle()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return etkin
            End Get
            Set(value As Boolean)
                etkin = value
                Guncelle()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return gorunurluk
            End Get
            Set(value As BarItemVisibility)
                gorunurluk = value
                Guncelle()
            End Set
        End Property

        Friend Sub Guncelle()
            For Each d In Dugmeler
                d.Text = baslik
                d.Image = If(ImageOptions.Image, ImageOptions.LargeImage)
                d.Enabled = etkin
                d.Available = gorunurluk <> BarItemVisibility.Never
                d.Owner?.PerformLayout()
            Next
        End Sub

        ''' <summary>Raises ItemClick, as a click on the toolbar button does.</summary>
        Public Sub PerformClick()
            RaiseEvent ItemClick(If(CObj(Manager), Me), New ItemClickEventArgs(Me, Nothing))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        ''' <summary>
        ''' userDefine and paintStyle are ignored. Every link is shown as image and text, whereas
        ''' DevExpress applies a PaintStyle user define to the link.
        ''' </summary>
        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, paintStyle As BarItemPaintStyle)
            Me.Item = item
        End Sub

        ''' <summary>
        ''' Only the item and BeginGroup are kept. The caption, visible and width arguments are
        ''' ignored, whereas DevExpress applies those that the userDefine flags name.
        ''' </summary>
        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, caption As String, beginGroup As Boolean, mostRecentlyUsed As Boolean,
                       visible As Boolean, width As Integer, keyTip As Object, paintStyle As BarItemPaintStyle)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
    End Class

    Public Class OptionsBar
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawBorder As Boolean = True
        Public Property DrawDragBorder As Boolean = True
    End Class

    Public Class Bar
        Public Property BarName As String
        Public Property Text As String
        ''' <summary>
        ''' DockCol, DockRow and FloatLocation are stored but never read. Every bar is docked at the
        ''' top in the order of Bars, whereas DevExpress places bars by these values.
        ''' </summary>
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property FloatLocation As Point
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public ReadOnly Property OptionsBar As New OptionsBar
        ''' <summary>The ToolStrip that shows this bar, once its manager has built it.</summary>
        Public Property ToolStrip As ToolStrip
    End Class

    Public Class BarDockControl
        Inherits Panel
        Public Property Manager As BarManager
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Private formu As Control
        Private kuruldu As Boolean
        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public Property MaxItemId As Integer

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public Property Form As Control
            Get
                Return formu
            End Get
            Set(value As Control)
                formu = value
                Dim f = TryCast(value, Form)
                If f IsNot Nothing Then
                    f.KeyPreview = True
                    AddHandler f.KeyDown, AddressOf TusBasildi
                End If
                If value IsNot Nothing Then AddHandler value.HandleCreated, Sub(s, e) Kur()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Kur()
        End Sub

        Private Sub Kur()
            ' Bars are built only once, when the form's handle is created or at EndInit. Bars,
            ' links or items added after that get no ToolStrip, whereas DevExpress shows them as
            ' they are added.
            If kuruldu OrElse formu Is Nothing Then Return
            kuruldu = True
            For Each it In Items
                it.Manager = Me
            Next
            Dim yer As Control = DockControls.FirstOrDefault(Function(d) d.Dock = DockStyle.Top)
            For Each b In Bars
                Dim ts As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Top, .Text = b.Text}
                For Each l In b.LinksPersistInfo
                    If l.BeginGroup AndAlso ts.Items.Count > 0 Then ts.Items.Add(New ToolStripSeparator)
                    Dim it = l.Item
                    Dim d As New ToolStripButton With {.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText, .Name = it.Name}
                    AddHandler d.Click, Sub(s, e) it.PerformClick()
                    it.Manager = Me
                    it.Dugmeler.Add(d)
                    it.Guncelle()
                    ts.Items.Add(d)
                Next
                b.ToolStrip = ts
                If yer IsNot Nothing Then
                    yer.Controls.Add(ts)
                    yer.Height = yer.Controls.Cast(Of Control).Sum(Function(c) c.Height)
                Else
                    formu.Controls.Add(ts)
                End If
            Next
        End Sub

        Private Sub TusBasildi(sender As Object, e As KeyEventArgs)
            Dim it = Items.FirstOrDefault(Function(x) x.ItemShortcut IsNot Nothing AndAlso x.ItemShortcut.Key <> Keys.None AndAlso x.ItemShortcut.Key = e.KeyData _
                                              AndAlso x.Enabled AndAlso x.Visibility <> BarItemVisibility.Never)
            If it Is Nothing Then Return
            e.Handled = True
            e.SuppressKeyPress = True
            it.PerformClick()
        End Sub
    End Class
End Namespace
