' Stand-in (replacement) for the DevExpress XtraGrid, written for this project: a GridControl over a
' DataGridView (reachable as GridControl.Izgara) and a GridView with the row, cell, selection and
' layout calls its forms use. Row handles are positions in the view's DataView (the shown order).
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits Panel
        Implements ISupportInitialize
        Private kaynak As Object
        Private anaGorunum As BaseView
        ''' <summary>The DataGridView that shows the main view.</summary>
        Public ReadOnly Property Izgara As DataGridView = New TasinirIzgara With {.Dock = DockStyle.Fill, .AutoGenerateColumns = False, .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False, .BackgroundColor = SystemColors.Window}
        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public Property MenuManager As Object

        Public Sub New()
            Controls.Add(Izgara)
            AddHandler Izgara.CellClick, Sub(s, e) Gorunum?.HucreTiklandi(e.RowIndex, e.ColumnIndex)
            AddHandler Izgara.DataBindingComplete, Sub(s, e) Gorunum?.SecimiGoster()
            AddHandler Izgara.RowPrePaint, Sub(s, e) Gorunum?.SatirBoya(e.RowIndex)
            AddHandler Izgara.ColumnWidthChanged, Sub(s, e) Gorunum?.GenislikDegisti(e.Column)
        End Sub

        Private ReadOnly Property Gorunum As GridView
            Get
                Return TryCast(anaGorunum, GridView)
            End Get
        End Property

        ''' <summary>A DataTable or DataView; anything else (such as "") shows no data.</summary>
        Public Property DataSource As Object
            Get
                Return kaynak
            End Get
            Set(value As Object)
                ' Only a DataTable or a DataView shows rows in this stub, whereas the real
                ' GridControl also binds lists and other IList, IListSource or IBindingList
                ' sources.
                kaynak = value
                Gorunum?.Bagla()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return anaGorunum
            End Get
            Set(value As BaseView)
                anaGorunum = value
                If value IsNot Nothing AndAlso value.GridControl IsNot Me Then value.GridControl = Me
                Gorunum?.Bagla()
            End Set
        End Property

        ''' <summary>
        ''' Empty in this stub, so each property set between BeginInit and EndInit rebuilds the grid
        ''' at once, whereas the real GridControl holds back its updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A DataGridView whose column headers the user can drag to another place; a header dropped on another header takes its place.</summary>
    Friend Class TasinirIzgara
        Inherits DataGridView
        Private tasinan As DataGridViewColumn

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            Dim h = HitTest(e.X, e.Y)
            tasinan = Nothing
            If h.Type = DataGridViewHitTestType.ColumnHeader Then
                ' A press near a header's edge resizes the column and moves nothing.
                Dim r = GetColumnDisplayRectangle(h.ColumnIndex, False)
                If e.X > r.Left + 5 AndAlso e.X < r.Right - 5 Then tasinan = Columns(h.ColumnIndex)
            End If
            MyBase.OnMouseDown(e)
        End Sub

        ' Released on another header, the press is a drop, not a click that sorts.
        Protected Overrides Sub OnColumnHeaderMouseClick(e As DataGridViewCellMouseEventArgs)
            Dim k = TryCast(tasinan?.Tag, GridColumn), hedef = TryCast(Columns(e.ColumnIndex).Tag, GridColumn)
            If k Is Nothing OrElse hedef Is Nothing OrElse k Is hedef Then
                MyBase.OnColumnHeaderMouseClick(e)
            Else
                BeginInvoke(Sub() k.View.KolonTasi(k, hedef))
            End If
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Private kontrol As GridControl
        Public Property Name As String

        Public Property GridControl As GridControl
            Get
                Return kontrol
            End Get
            Set(value As GridControl)
                kontrol = value
                If value IsNot Nothing AndAlso value.MainView Is Nothing Then value.MainView = Me
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Friend Sahip As GridColumn
        Private duzenle As Boolean = True
        Public Property AllowEdit As Boolean
            Get
                Return duzenle
            End Get
            Set(value As Boolean)
                duzenle = value
                Sahip?.Bildir()
            End Set
        End Property
    End Class

    Public Class GridColumn
        Inherits Component
        Friend View As GridView
        Private baslik, alan As String
        Private gorunur As Boolean
        Friend sira As Integer = -1
        Friend genislik As Integer = 75
        Private duzenleyici As RepositoryItem
        Public Property Name As String
        ''' <summary>
        ''' Of these, only AppearanceHeader.TextOptions.HAlignment and DisplayFormat.FormatString
        ''' reach the DataGridView, and ImageOptions is never read, whereas the real GridColumn
        ''' applies its fonts, colors, format types and images.
        ''' </summary>
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property ImageOptions As New ImageOptions
        Public ReadOnly Property OptionsColumn As New OptionsColumn

        Public Sub New()
            OptionsColumn.Sahip = Me
        End Sub

        Friend Sub Bildir()
            View?.KolonlariKur()
        End Sub

        Public Property Caption As String
            Get
                Return baslik
            End Get
            Set(value As String)
                baslik = value
                View?.BaslikYaz(Me)
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return alan
            End Get
            Set(value As String)
                alan = value
                Bildir()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return gorunur
            End Get
            Set(value As Boolean)
                gorunur = value
                Bildir()
            End Set
        End Property

        ''' <summary>
        ''' Visible and VisibleIndex are kept apart in this stub: a visible column whose index is -1
        ''' is still shown, after the indexed ones. In the real GridColumn, an index of -1 hides the
        ''' column and Visible follows the index.
        ''' </summary>
        Public Property VisibleIndex As Integer
            Get
                Return sira
            End Get
            Set(value As Integer)
                sira = value
                Bildir()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return genislik
            End Get
            Set(value As Integer)
                genislik = value
                Bildir()
            End Set
        End Property

        Public Property ColumnEdit As RepositoryItem
            Get
                Return duzenleyici
            End Get
            Set(value As RepositoryItem)
                duzenleyici = value
                Bildir()
            End Set
        End Property

        Friend ReadOnly Property GorunenBaslik As String
            Get
                Return If(String.IsNullOrEmpty(baslik), alan, baslik)
            End Get
        End Property
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)
        Friend View As GridView

        Public Sub AddRange(kolonlar As GridColumn())
            For Each k In kolonlar
                Add(k)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return Me.FirstOrDefault(Function(k) k.FieldName = fieldName)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = View
            View.KolonlariKur()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            View.KolonlariKur()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum GridMultiSelectMode
        RowSelect
        CheckBoxRowSelect
    End Enum

    Public Class GridOptionsView
        ''' <summary>
        ''' Of these options, only ShowIndicator and ColumnAutoWidth take effect in this stub.
        ''' ShowGroupPanel, ColumnHeaderAutoHeight and ShowFooter are stored but never read, whereas
        ''' the real view shows its group panel and footer from them.
        ''' </summary>
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowIndicator As Boolean = True
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ColumnHeaderAutoHeight As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowFooter As Boolean
    End Class

    Public Class GridOptionsSelection
        ''' <summary>
        ''' MultiSelect counts only together with CheckBoxRowSelect, where it adds the check box
        ''' column. In RowSelect mode the DataGridView keeps MultiSelect off, so Ctrl or Shift
        ''' clicks select one row, unlike the real view.
        ''' </summary>
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
        Public Property CheckBoxSelectorColumnWidth As Integer
    End Class

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property HeaderPanel As New AppearanceObject
    End Class

    Public Class RowStyleEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property HighPriority As Boolean
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
    End Class

    Public Delegate Sub RowStyleEventHandler(sender As Object, e As RowStyleEventArgs)

    Public Class GridView
        Inherits BaseView
        Private Const SecimKolonu As String = "__secim"
        Private otomatik As Boolean
        Private odak As Integer = -1
        Private bagliTablo As DataTable
        Private ReadOnly secililer As New HashSet(Of DataRow)
        ''' <summary>The rows the view shows, in their shown order; Nothing when there is no data.</summary>
        Public ReadOnly Property Gorunum As DataView
        Public ReadOnly Property Columns As New GridColumnCollection
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public Event RowStyle As RowStyleEventHandler

        Public Sub New()
            Columns.View = Me
        End Sub

        Private ReadOnly Property Izgara As DataGridView
            Get
                Return If(GridControl?.MainView Is Me, GridControl.Izgara, Nothing)
            End Get
        End Property

        Friend Sub Bagla()
            Dim ds = GridControl?.DataSource
            _Gorunum = If(TypeOf ds Is DataTable, New DataView(DirectCast(ds, DataTable)), TryCast(ds, DataView))
            secililer.Clear()
            odak = If(DataRowCount > 0, 0, -1)
            ' The view follows the columns its table gains after binding, as a Fill into a bound table adds them.
            If bagliTablo IsNot Nothing Then RemoveHandler bagliTablo.Columns.CollectionChanged, AddressOf TabloKolonlariDegisti
            bagliTablo = Gorunum?.Table
            If bagliTablo IsNot Nothing Then AddHandler bagliTablo.Columns.CollectionChanged, AddressOf TabloKolonlariDegisti
            If Gorunum IsNot Nothing AndAlso (otomatik OrElse Columns.Count = 0) Then
                otomatik = True
                Columns.Clear()
                For Each c As DataColumn In Gorunum.Table.Columns
                    Columns.Add(New GridColumn With {.Name = "col" & c.ColumnName, .FieldName = c.ColumnName, .Caption = c.ColumnName, .Visible = True, .VisibleIndex = c.Ordinal})
                Next
            End If
            Goster()
        End Sub

        ''' <summary>Binds the DataGridView anew to the columns and the rows of the view.</summary>
        Private Sub Goster()
            Dim iz = Izgara
            If iz Is Nothing Then Return
            iz.DataSource = Nothing
            KolonlariKur()
            iz.DataSource = Gorunum
            SecimiGoster()
        End Sub

        Private Sub TabloKolonlariDegisti(sender As Object, e As CollectionChangeEventArgs)
            Bagla()
        End Sub

        ''' <summary>Rebuilds the DataGridView's columns from Columns and the options.</summary>
        Friend Sub KolonlariKur()
            Dim iz = Izgara
            If iz Is Nothing Then Return
            iz.Columns.Clear()
            iz.RowHeadersVisible = OptionsView.ShowIndicator
            iz.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            iz.ColumnHeadersDefaultCellStyle.Alignment = AppearanceObject.Hizala(Appearance.HeaderPanel.TextOptions.HAlignment)
            If KutuSecimi Then
                iz.Columns.Add(New DataGridViewCheckBoxColumn With {.Name = SecimKolonu, .HeaderText = "", .ReadOnly = True, .AutoSizeMode = DataGridViewAutoSizeColumnMode.None,
                               .Width = If(OptionsSelection.CheckBoxSelectorColumnWidth > 0, OptionsSelection.CheckBoxSelectorColumnWidth, 30)})
            End If
            For Each k In Columns.Where(Function(c) c.Visible).OrderBy(Function(c) If(c.VisibleIndex < 0, Integer.MaxValue, c.VisibleIndex)).ToList
                Dim dc As DataGridViewColumn
                Dim dugme = TryCast(k.ColumnEdit, RepositoryItemButtonEdit)
                If dugme IsNot Nothing Then
                    dc = New DataGridViewButtonColumn With {.UseColumnTextForButtonValue = True, .Text = If(dugme.Buttons.Count > 0, dugme.Buttons(0).Yazi, "...")}
                ElseIf Gorunum IsNot Nothing AndAlso Gorunum.Table.Columns.Contains(If(k.FieldName, "")) AndAlso Gorunum.Table.Columns(k.FieldName).DataType Is GetType(Boolean) Then
                    dc = New DataGridViewCheckBoxColumn With {.DataPropertyName = k.FieldName}
                Else
                    dc = New DataGridViewTextBoxColumn With {.DataPropertyName = k.FieldName}
                End If
                dc.Name = If(k.Name, k.FieldName)
                dc.HeaderText = k.GorunenBaslik
                dc.Width = Math.Max(k.Width, 5)
                dc.FillWeight = Math.Max(k.Width, 1)
                dc.ReadOnly = dugme IsNot Nothing OrElse Not (k.OptionsColumn.AllowEdit AndAlso OptionsBehavior.Editable)
                dc.Tag = k
                dc.DefaultCellStyle.Format = k.DisplayFormat.FormatString
                dc.HeaderCell.Style.Alignment = AppearanceObject.Hizala(k.AppearanceHeader.TextOptions.HAlignment)
                iz.Columns.Add(dc)
            Next
            SecimiGoster()
        End Sub

        ''' <summary>Puts a visible column at another's place (as VisibleIndex) and shows the new order.</summary>
        Friend Sub KolonTasi(k As GridColumn, hedef As GridColumn)
            Dim sira = Columns.Where(Function(c) c.Visible).OrderBy(Function(c) If(c.VisibleIndex < 0, Integer.MaxValue, c.VisibleIndex)).ToList
            Dim yer = sira.IndexOf(hedef)
            sira.Remove(k)
            sira.Insert(yer, k)
            For i = 0 To sira.Count - 1
                sira(i).sira = i
            Next
            Goster()
        End Sub

        Private ReadOnly Property KutuSecimi As Boolean
            Get
                Return OptionsSelection.MultiSelect AndAlso OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
            End Get
        End Property

        Friend Sub BaslikYaz(k As GridColumn)
            Dim iz = Izgara
            If iz Is Nothing Then Return
            For Each dc As DataGridViewColumn In iz.Columns
                If dc.Tag Is k Then dc.HeaderText = k.GorunenBaslik
            Next
        End Sub

        Friend Sub HucreTiklandi(satir As Integer, kolon As Integer)
            If satir < 0 OrElse kolon < 0 Then Return
            Dim dc = Izgara.Columns(kolon)
            If dc.Name = SecimKolonu Then
                If IsRowSelected(satir) Then UnselectRow(satir) Else SelectRow(satir)
            ElseIf TypeOf DirectCast(dc.Tag, GridColumn).ColumnEdit Is RepositoryItemButtonEdit Then
                HucreDugmesiTikla(satir, DirectCast(dc.Tag, GridColumn))
            End If
        End Sub

        ''' <summary>Clicks a button cell: focuses the row and raises the column's RepositoryItemButtonEdit.ButtonClick.</summary>
        Public Sub HucreDugmesiTikla(rowHandle As Integer, kolon As GridColumn, Optional dugmeNo As Integer = 0)
            FocusedRowHandle = rowHandle
            Dim r = DirectCast(kolon.ColumnEdit, RepositoryItemButtonEdit)
            r.PerformClick(r.Buttons(dugmeNo))
        End Sub

        ''' <summary>Puts each row's selection into the check box column.</summary>
        Friend Sub SecimiGoster()
            Dim iz = Izgara
            If iz Is Nothing OrElse Not iz.Columns.Contains(SecimKolonu) Then Return
            For Each r As DataGridViewRow In iz.Rows
                r.Cells(SecimKolonu).Value = IsRowSelected(r.Index)
            Next
        End Sub

        Friend Sub SatirBoya(satir As Integer)
            If satir < 0 Then Return
            Dim a As New RowStyleEventArgs(satir)
            RaiseEvent RowStyle(Me, a)
            Dim stil = Izgara.Rows(satir).DefaultCellStyle
            If Not a.Appearance.BackColor.IsEmpty AndAlso stil.BackColor <> a.Appearance.BackColor Then stil.BackColor = a.Appearance.BackColor
            If Not a.Appearance.ForeColor.IsEmpty AndAlso stil.ForeColor <> a.Appearance.ForeColor Then stil.ForeColor = a.Appearance.ForeColor
        End Sub

        Friend Sub GenislikDegisti(dc As DataGridViewColumn)
            If Izgara.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None AndAlso TypeOf dc.Tag Is GridColumn Then DirectCast(dc.Tag, GridColumn).genislik = dc.Width
        End Sub

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return If(Gorunum Is Nothing, 0, Gorunum.Count)
            End Get
        End Property

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            If rowHandle < 0 OrElse rowHandle >= DataRowCount Then Return Nothing
            Return Gorunum(rowHandle).Row
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim r = GetDataRow(rowHandle)
            If r Is Nothing OrElse Not r.Table.Columns.Contains(If(fieldName, "")) Then Return Nothing
            Return r(fieldName)
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim r = GetDataRow(rowHandle)
            If r IsNot Nothing AndAlso r.Table.Columns.Contains(fieldName) Then r(fieldName) = If(value, DBNull.Value)
        End Sub

        Public Property FocusedRowHandle As Integer
            Get
                Dim iz = Izgara
                Return If(iz?.CurrentCell IsNot Nothing, iz.CurrentCell.RowIndex, odak)
            End Get
            Set(value As Integer)
                odak = value
                Dim iz = Izgara
                If iz Is Nothing OrElse value < 0 OrElse value >= iz.Rows.Count Then Return
                Try
                    Dim dc = iz.Columns.Cast(Of DataGridViewColumn).FirstOrDefault(Function(c) c.Visible)
                    If dc IsNot Nothing Then iz.CurrentCell = iz.Rows(value).Cells(dc.Index)
                Catch ex As Exception
                End Try
            End Set
        End Property

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Function IsRowSelected(rowHandle As Integer) As Boolean
            Dim r = GetDataRow(rowHandle)
            Return r IsNot Nothing AndAlso secililer.Contains(r)
        End Function

        Public Sub SelectRow(rowHandle As Integer)
            Dim r = GetDataRow(rowHandle)
            If r IsNot Nothing Then secililer.Add(r)
            SecimiGoster()
        End Sub

        Public Sub UnselectRow(rowHandle As Integer)
            Dim r = GetDataRow(rowHandle)
            If r IsNot Nothing Then secililer.Remove(r)
            SecimiGoster()
        End Sub

        Public Sub SelectAll()
            For i = 0 To DataRowCount - 1
                secililer.Add(GetDataRow(i))
            Next
            SecimiGoster()
        End Sub

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return Enumerable.Range(0, DataRowCount).Count(Function(i) IsRowSelected(i))
            End Get
        End Property

        ''' <summary>Writes each column's Name, FieldName, Visible, VisibleIndex and Width as XML.</summary>
        Public Sub SaveLayoutToXml(path As String)
            ' The file uses this stub's own Layout and Column elements, not the serializer format
            ' the real GridView writes. Only this stub's RestoreLayoutFromXml reads it, and it
            ' carries just the five column values.
            Dim sira As New Dictionary(Of GridColumn, Integer)
            If Izgara IsNot Nothing Then
                For Each dc In Izgara.Columns.Cast(Of DataGridViewColumn).Where(Function(c) TypeOf c.Tag Is GridColumn).OrderBy(Function(c) c.DisplayIndex)
                    sira(DirectCast(dc.Tag, GridColumn)) = sira.Count
                Next
            End If
            Dim kok As New XElement("Layout")
            For Each k In Columns
                kok.Add(New XElement("Column", New XAttribute("Name", If(k.Name, "")), New XAttribute("FieldName", If(k.FieldName, "")), New XAttribute("Visible", k.Visible),
                                     New XAttribute("VisibleIndex", If(sira.ContainsKey(k), sira(k), k.VisibleIndex)), New XAttribute("Width", k.Width)))
            Next
            kok.Save(path)
        End Sub

        ''' <summary>Reads a file written by SaveLayoutToXml and applies it to the columns of the same Name (or FieldName).</summary>
        Public Sub RestoreLayoutFromXml(path As String)
            For Each x In XElement.Load(path).Elements("Column")
                Dim k = Columns.FirstOrDefault(Function(c) c.Name <> "" AndAlso c.Name = CStr(x.@Name))
                If k Is Nothing Then k = Columns(CStr(x.@FieldName))
                If k Is Nothing Then Continue For
                k.VisibleIndex = CInt(x.@VisibleIndex)
                k.Width = CInt(x.@Width)
                k.Visible = CBool(x.@Visible)
            Next
        End Sub
    End Class
End Namespace
