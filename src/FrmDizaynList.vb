' Prints labels for one module. On load, it fills a grid of label designs and a grid of per-module
' queries from XML, and it lists the installed printers. On print, it checks that the focused
' design file exists and takes the first query whose module matches. Then, for each row of the
' public dt table, it fetches that row's data and prints a Rapor with that design. The caller sets
' the module and fills dt before printing. The copies field carries each row's count to the
' StartPrint handler.
Imports ObredexCommon.Islemler
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Columns
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Classes
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.Design
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Public Class FrmDizaynList
    Public Sub New(ByVal fmodul As String)


        InitializeComponent()
        ' The module name picks the design list (modul & "designs", e.g. "Stokdesigns"), the query
        ' row and the key clause used when printing.
        modul = fmodul

    End Sub
    Private modul As String
    ''' <summary>
    ''' The caller fills this table, and each row prints its own labels. Every module needs KOD1 and
    ''' ETIKETMIK, and Fatura and Üretim also need KOD2.
    ''' </summary>
    Public dt As New DataTable
    ''' <summary>
    ''' Shared with ReportOnStartPrint, which receives only event args and so reads the current
    ''' row's count from here.
    ''' </summary>
    Public copies As Integer
    Dim isl As New islemler
    Public Baglan As New SqlConnection(ObredexCommon.Islemler.Command.Connection.ConnectionString)
    Public Msg As New Messages(ObredexCommon.Islemler.ApplicationName)
    Private Sub FrmDizaynList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            isl.xmloku(modul & "designs", Me.GridControl1)
            isl.xmloku("query_list", Me.GridControl2)
            Dim printer As String
            For i As Integer = 0 To System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
                printer = System.Drawing.Printing.PrinterSettings.InstalledPrinters(i)
                Me.ComboBoxEdit1.Properties.Items.Add(printer)
            Next
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Runs when printing starts and copies whatever copies holds at that moment onto the print
    ''' document.
    ''' </summary>
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        Try
            e.PrintDocument.PrinterSettings.Copies = copies
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub BtnYazdir_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles BtnYazdir.ButtonClick
        Try
            DevExpress.Utils.DeserializationSettings.RegisterTrustedClass(GetType(System.Data.DataTable))
            ' Only the first button prints, and any other button does nothing.
            If e.Button.Index = 0 Then
                If Me.ComboBoxEdit1.Text = "" Then
                    Msg.Mesaj("Lütfen Yazıcı Seçimi Yapınız", True)
                    Exit Sub
                Else
                    Try
                        Dim dizaynfile As String = Me.GridView1.GetFocusedRowCellValue("ETIKETADI").ToString.Trim
                        If My.Computer.FileSystem.FileExists(ObredexCommon.Islemler.Path.DizaynPath & "\" & dizaynfile) Then

                        Else
                            Msg.Mesaj("Etiket Dizaynı Bulunamadı ...", True)
                            Exit Sub
                        End If
                        Dim sorgu As String = ""
                        Dim s As Integer

                        ' The first query row whose modul matches wins. If none matches, sorgu
                        ' stays empty and only the key clause is sent.
                        For s = 0 To Me.GridView2.DataRowCount - 1
                            If Me.GridView2.GetRowCellValue(s, "modul").ToString.Trim = modul Then
                                sorgu = GridView2.GetRowCellValue(s, "sorgu").ToString.Trim
                                Exit For
                            End If
                        Next s
                        Dim i As Integer
                        For i = 0 To dt.Rows.Count - 1

                            ' Calling Open on a connection that is already open throws, so a
                            ' connection left open by an earlier row is closed first.
                            If Baglan.State = ConnectionState.Open Then
                                Baglan.Close()
                            End If

                            Baglan.Open()
                            Dim cmd As New SqlCommand
                            cmd.Connection = Baglan

                            ' The stored query has to fit the appended text. Fatura and Üretim
                            ' append AND, so their query must already contain a WHERE, while the
                            ' Stok query must contain none.
                            If modul = "Fatura" Then
                                cmd.CommandText = sorgu & " AND FATHARREFNO=@KOD1 AND FATHARSIRANO=@KOD2"
                                cmd.Parameters.AddWithValue("@KOD1", Me.dt.Rows(i)("KOD1").ToString.Trim)
                                cmd.Parameters.AddWithValue("@KOD2", Me.dt.Rows(i)("KOD2").ToString.Trim)
                            ElseIf modul = "Stok" Then
                                cmd.CommandText = sorgu & " WHERE STKKOD=@KOD1"
                                cmd.Parameters.AddWithValue("@KOD1", Me.dt.Rows(i)("KOD1").ToString.Trim)
                            ElseIf modul = "Üretim" Then
                                cmd.CommandText = sorgu & " AND URTHARREFNO=@KOD1
AND URTHARSIRANO=@KOD2"
                                cmd.Parameters.AddWithValue("@KOD1", Me.dt.Rows(i)("KOD1").ToString.Trim)
                                cmd.Parameters.AddWithValue("@KOD2", Me.dt.Rows(i)("KOD2").ToString.Trim)
                            ElseIf modul = "Kullanıcı Tanımlı" Then

                            End If

                            Dim rprt As New Rapor
                            Dim prt As New ReportPrintTool(rprt, False)
                            ' This module runs no SQL, so the command built above goes unused.
                            If modul = "Kullanıcı Tanımlı" Then
                                ' The report is bound to the pending row alone, so each row prints
                                ' its own label.
                                Dim Satir As DataTable = dt.Clone
                                Satir.ImportRow(dt.Rows(i))
                                rprt.DataSource = Satir
                            Else
                                Dim da As New SqlDataAdapter(cmd)
                                Dim dt As New DataTable
                                da.Fill(dt)
                                If Baglan.State = ConnectionState.Open Then
                                    Baglan.Close()
                                End If
                                rprt.DataSource = dt
                            End If
                            ' For example, a value of 3 prints three copies, while 0 or a negative
                            ' value skips the row. A non-numeric value throws and stops the whole
                            ' loop, so later rows are not printed.
                            Dim EtiketMik As Integer = CInt(dt.Rows(i)("ETIKETMIK").ToString.Trim)
                            rprt.LoadLayoutFromXml(ObredexCommon.Islemler.Path.DizaynPath & "\" & dizaynfile)
                            ' Each row builds a new report, so the handler is attached once per
                            ' report.
                            AddHandler rprt.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint
                            If EtiketMik > 0 Then
                                copies = EtiketMik
                                prt.PrinterSettings.PrinterName = Me.ComboBoxEdit1.SelectedItem.ToString.Trim
                                prt.PrinterSettings.Copies = copies
                                prt.Report.Print()

                            End If

                        Next i

                    Catch ex As Exception
                        Msg.Hata(ex)
                    Finally
                        ' Runs even when a row fails, so the shared connection is left closed.
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    End Try
                End If
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub
End Class
