' Stand-in (replacement) for the DevExpress XtraTab control, written for this project: a TabControl
' whose pages can be hidden with PageVisible (the tab leaves the TabControl and comes back in order).
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Class XtraTabPage
        Inherits TabPage
        Friend Sahip As XtraTabControl
        Private gorunur As Boolean = True
        Public ReadOnly Property ImageOptions As New ImageOptions

        ''' <summary>The owning tab control, also while the page is hidden.</summary>
        Public ReadOnly Property TabControl As XtraTabControl
            Get
                Return Sahip
            End Get
        End Property

        Public Property PageVisible As Boolean
            Get
                Return gorunur
            End Get
            Set(value As Boolean)
                gorunur = value
                Sahip?.Esitle()
            End Set
        End Property
    End Class

    Public Class XtraTabPageCollection
        Inherits Collection(Of XtraTabPage)
        Private ReadOnly sahip As XtraTabControl

        Friend Sub New(sahip As XtraTabControl)
            Me.sahip = sahip
        End Sub

        Public Sub AddRange(sayfalar As XtraTabPage())
            For Each s In sayfalar
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            MyBase.InsertItem(index, item)
            item.Sahip = sahip
            sahip.Esitle()
        End Sub
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Private istenen As XtraTabPage
        ''' <summary>All pages, shown or hidden, in order.</summary>
        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection

        Public Sub New()
            TabPages = New XtraTabPageCollection(Me)
        End Sub

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                istenen = value
                If value IsNot Nothing AndAlso MyBase.TabPages.Contains(value) Then SelectedTab = value
            End Set
        End Property

        ''' <summary>Makes the TabControl hold exactly the visible pages, in collection order.</summary>
        Friend Sub Esitle()
            Dim secili = SelectedTab
            Dim gorunenler = TabPages.Where(Function(p) p.PageVisible).ToList
            ' A selected page about to be hidden first hands the selection to a page that stays.
            If secili IsNot Nothing AndAlso Not gorunenler.Contains(secili) Then
                secili = MyBase.TabPages.Cast(Of TabPage).FirstOrDefault(Function(p) gorunenler.Contains(p))
                If secili IsNot Nothing Then SelectedTab = secili
            End If
            For Each p In MyBase.TabPages.Cast(Of TabPage).ToList
                If Not gorunenler.Contains(p) Then MyBase.TabPages.Remove(p)
            Next
            For i = 0 To gorunenler.Count - 1
                If MyBase.TabPages.Count <= i OrElse MyBase.TabPages(i) IsNot gorunenler(i) Then MyBase.TabPages.Insert(i, gorunenler(i))
            Next
            If istenen IsNot Nothing AndAlso MyBase.TabPages.Contains(istenen) AndAlso (secili Is Nothing OrElse Not MyBase.TabPages.Contains(secili)) Then
                SelectedTab = istenen
            ElseIf secili IsNot Nothing AndAlso MyBase.TabPages.Contains(secili) Then
                SelectedTab = secili
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If istenen IsNot Nothing AndAlso MyBase.TabPages.Contains(istenen) Then SelectedTab = istenen
        End Sub
    End Class
End Namespace
