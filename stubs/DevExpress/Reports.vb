' Stand-in (replacement) for DevExpress XtraReports and XtraPrinting, written for this project. It is
' not the vendor's renderer: a report's layout is a plain text file naming one data field per line,
' and Print() prints one label page per data row with a "FIELD: value" line for each layout field.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.Drawing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraPrinting.Drawing
    Public Class Watermark
    End Class
End Namespace

Namespace DevExpress.XtraPrinting

    Public Class PrintDocumentEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrintDocument As PrintDocument
        Public Sub New(belge As PrintDocument)
            PrintDocument = belge
        End Sub
    End Class

    Public Delegate Sub PrintDocumentEventHandler(sender As Object, e As PrintDocumentEventArgs)

    Public Class PrintingSystemBase
        Public Event StartPrint As PrintDocumentEventHandler
        Friend Sub Baslat(belge As PrintDocument)
            RaiseEvent StartPrint(Me, New PrintDocumentEventArgs(belge))
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraReports.UI

    Public Class Band
        Inherits Component
        Public Property Name As String
        Public Property HeightF As Single
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class XRWatermark
        Inherits Watermark
        Public Property Id As String
    End Class

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize
        Private ayarlar As PrinterSettings
        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property Watermarks As New List(Of Watermark)
        Public Property Font As New DXFont("Arial", 9.75F)
        Public Property Margins As New DXMargins(100, 100, 100, 100)
        Public Property Version As String
        Public Property DataSource As Object
        Public Property DisplayName As String = ""
        Public ReadOnly Property PrintingSystem As New PrintingSystemBase
        ''' <summary>The layout: the data fields printed on each label, in order.</summary>
        Public ReadOnly Property Alanlar As New List(Of String)

        ''' <summary>The printer settings Print() uses (shared with ReportPrintTool.PrinterSettings).</summary>
        Public ReadOnly Property PrinterSettings As PrinterSettings
            Get
                If ayarlar Is Nothing Then ayarlar = New PrinterSettings
                Return ayarlar
            End Get
        End Property

        Friend ReadOnly Property Tablo As DataTable
            Get
                Return If(TryCast(DataSource, DataTable), TryCast(DataSource, DataView)?.ToTable)
            End Get
        End Property

        ''' <summary>Reads a layout file: one field name per line. A missing file leaves the layout empty.</summary>
        Public Sub LoadLayout(path As String)
            Alanlar.Clear()
            If Not IO.File.Exists(path) Then Return
            Alanlar.AddRange(IO.File.ReadAllLines(path).Select(Function(s) s.Trim).Where(Function(s) s <> ""))
        End Sub

        Public Sub LoadLayoutFromXml(path As String)
            LoadLayout(path)
        End Sub

        Public Sub SaveLayout(path As String)
            IO.File.WriteAllLines(path, Alanlar)
        End Sub

        ''' <summary>
        ''' Raises PrintingSystem.StartPrint with the PrintDocument, then prints each data row's label
        ''' as many times as that document's PrinterSettings.Copies (the pages are repeated here, and
        ''' the printer is asked for one copy).
        ''' </summary>
        Public Sub Print(Optional printerName As String = "")
            If printerName <> "" Then PrinterSettings.PrinterName = printerName
            Dim belge As New PrintDocument With {.PrinterSettings = PrinterSettings, .DocumentName = If(DisplayName <> "", DisplayName, "Rapor"),
                .PrintController = New StandardPrintController}
            belge.DefaultPageSettings.Margins = New Margins(CInt(Margins.Left), CInt(Margins.Right), CInt(Margins.Top), CInt(Margins.Bottom))
            PrintingSystem.Baslat(belge)
            Dim kopya = Math.Max(1, CInt(belge.PrinterSettings.Copies))
            Dim tek = DirectCast(belge.PrinterSettings.Clone(), PrinterSettings)
            tek.Copies = 1
            belge.PrinterSettings = tek
            Dim sayfalar As New List(Of DataRow)
            If Tablo IsNot Nothing Then
                For Each r As DataRow In Tablo.Rows
                    sayfalar.AddRange(Enumerable.Repeat(r, kopya))
                Next
            End If
            If sayfalar.Count = 0 Then Return
            Dim i = 0
            AddHandler belge.PrintPage, Sub(s, e)
                                            Dim r = sayfalar(i)
                                            Using yazi As New Font(Font.Name, Font.Size)
                                                Dim y As Single = e.MarginBounds.Top
                                                For Each alan In Alanlar
                                                    Dim deger = If(r.Table.Columns.Contains(alan), r(alan).ToString, "")
                                                    e.Graphics.DrawString(alan & ": " & deger, yazi, Brushes.Black, e.MarginBounds.Left, y)
                                                    y += yazi.GetHeight(e.Graphics)
                                                Next
                                            End Using
                                            i += 1
                                            e.HasMorePages = i < sayfalar.Count
                                        End Sub
            belge.Print()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ReportPrintTool
        Public ReadOnly Property Report As XtraReport
        Public Sub New(report As XtraReport, Optional ownReport As Boolean = True)
            Me.Report = report
        End Sub
        Public ReadOnly Property PrinterSettings As PrinterSettings
            Get
                Return Report.PrinterSettings
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraReports.UserDesigner

    ''' <summary>
    ''' The label designer: the report's data fields as a checked list, and a Kaydet button that saves
    ''' the checked fields as the layout into KayitKlasoru, named after the report's DisplayName.
    ''' </summary>
    Public Class XRDesignPanel
        Inherits Panel
        Public ReadOnly Property AlanListesi As New CheckedListBox With {.Dock = DockStyle.Fill, .CheckOnClick = True}
        Public ReadOnly Property KaydetDugmesi As New Button With {.Text = "Kaydet", .Dock = DockStyle.Bottom}
        Public Property KayitKlasoru As String = ""
        Public ReadOnly Property Report As XtraReport

        Public Sub New()
            Controls.Add(AlanListesi)
            Controls.Add(KaydetDugmesi)
            AddHandler KaydetDugmesi.Click, Sub(s, e) Kaydet()
        End Sub

        Public Sub OpenReport(report As XtraReport)
            _Report = report
            AlanListesi.Items.Clear()
            Dim adlar As New List(Of String)
            If report.Tablo IsNot Nothing Then adlar.AddRange(report.Tablo.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
            For Each ad In adlar.Union(report.Alanlar)
                AlanListesi.Items.Add(ad, report.Alanlar.Contains(ad))
            Next
        End Sub

        ''' <summary>Saves the checked fields as the report's layout and returns the file's path.</summary>
        Public Function Kaydet() As String
            If Report Is Nothing Then Return Nothing
            Report.Alanlar.Clear()
            Report.Alanlar.AddRange(AlanListesi.CheckedItems.Cast(Of Object).Select(Function(x) x.ToString))
            Dim yol = IO.Path.Combine(If(KayitKlasoru, ""), If(String.IsNullOrEmpty(Report.DisplayName), "etiket.repx", Report.DisplayName))
            Report.SaveLayout(yol)
            Return yol
        End Function
    End Class
End Namespace
