' Stand-in (replacement) for the maker's list, export and print forms, written for this project: only what the project's callers need.
Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexCommon.Obredex.Classes
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Enums
Imports DevExpress.XtraGrid.Views.Grid

Namespace ObredexCommon.Obredex.Classes
    Public Class CariSonuc
        Public CarKod, Unvan1 As String
    End Class
    Public Class OzKodSonuc
        Public OzKod As String
    End Class
    Public Class GrupSonuc
        Public GrpKod As String
    End Class
    Public Class StokSonuc
        Public StkKod, StkCinsi1 As String
    End Class
    Public Class DepoSonuc
        Public DepKod As String
    End Class

    ''' Shared picker: lists the rows of a query, filters them by txtAra and returns the picked rows in Result.
    Public Class FrmListe(Of T)
        Inherits Form
        Public WithEvents Liste As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
        Public WithEvents txtAra As New TextBox With {.Dock = DockStyle.Top}
        Public WithEvents btnTamam As New Button With {.Text = "Tamam"}
        Public btnIptal As New Button With {.Text = "İptal", .DialogResult = DialogResult.Cancel}
        Public Result As New List(Of T)
        Dim Tablo As New DataTable, Cevir As Func(Of DataRow, T)

        Public Sub New(baslik As String, sql As String, coklu As Boolean, cevir As Func(Of DataRow, T))
            Text = baslik
            Me.Cevir = cevir
            Size = New Size(600, 450)
            StartPosition = FormStartPosition.CenterScreen
            Using c As New SqlConnection(Islemler.Command.Connection.ConnectionString), da As New SqlDataAdapter(sql, c)
                da.Fill(Tablo)
            End Using
            Liste.MultiSelect = coklu
            Liste.DataSource = Tablo
            Dim p As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
            p.Controls.AddRange({btnIptal, btnTamam})
            Controls.AddRange({Liste, txtAra, p})
            AcceptButton = btnTamam
            CancelButton = btnIptal
        End Sub

        Private Sub txtAra_TextChanged(sender As Object, e As EventArgs) Handles txtAra.TextChanged
            Dim ara = txtAra.Text.Trim
            Dim v = Tablo.Clone
            For Each r As DataRow In Tablo.Rows
                If r.ItemArray.Any(Function(o) o.ToString.IndexOf(ara, StringComparison.CurrentCultureIgnoreCase) >= 0) Then v.ImportRow(r)
            Next
            Liste.DataSource = v
        End Sub

        Private Sub Liste_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Liste.CellDoubleClick
            If e.RowIndex >= 0 Then Tamam()
        End Sub

        Private Sub Tamam() Handles btnTamam.Click
            Dim satirlar = Liste.SelectedRows.Cast(Of DataGridViewRow).ToList
            If satirlar.Count = 0 AndAlso Liste.CurrentRow IsNot Nothing Then satirlar.Add(Liste.CurrentRow)
            Result = satirlar.OrderBy(Function(s) s.Index).Select(Function(s) Cevir(CType(s.DataBoundItem, DataRowView).Row)).ToList
            If Result.Count > 0 Then DialogResult = DialogResult.OK
        End Sub
    End Class
End Namespace

Namespace ObredexCariForms
    Public Class FrmListCarKart
        Inherits FrmListe(Of CariSonuc)
        Public Sub New(coklu As Boolean)
            MyBase.New("Cari Listesi", "SELECT CARKOD,CARUNVAN FROM CARKART ORDER BY CARKOD", coklu,
                       Function(r) New CariSonuc With {.CarKod = r(0).ToString, .Unvan1 = r(1).ToString})
        End Sub
    End Class
End Namespace

Namespace ObredexForms
    Public Class FrmListOzkod
        Inherits FrmListe(Of OzKodSonuc)
        Public Sub New(no As Integer, modul As Moduller)
            MyBase.New("Özel Kod Listesi", Sorgu(no, modul), False, Function(r) New OzKodSonuc With {.OzKod = r(0).ToString})
        End Sub

        Shared Function Sorgu(no As Integer, modul As Moduller) As String
            Dim saha = "URTRECOZKOD" & no, tablo = "URTRECKART"
            If modul = Moduller.Stok Then saha = "STKOZKOD" & no : tablo = "STKKART"
            If modul = Moduller.Cari Then saha = If(no >= 10, {"CARGRUPKODU", "CARSEKTORKODU", "CARBOLGEKODU"}(no - 10), "CAROZKOD" & no) : tablo = "CARKART"
            Return String.Format("SELECT DISTINCT {0} FROM {1} WHERE {0}<>'' ORDER BY {0}", saha, tablo)
        End Function
    End Class

    Public Class FrmListCarGrup
        Inherits FrmListe(Of GrupSonuc)
        Public Sub New()
            MyBase.New("Cari Grup Listesi", "SELECT DISTINCT CARGRUPKOD FROM CARKART WHERE CARGRUPKOD<>'' ORDER BY CARGRUPKOD", False,
                       Function(r) New GrupSonuc With {.GrpKod = r(0).ToString})
        End Sub
    End Class

    Public Class FrmExport
        Inherits Form
        Public txtDosya As New TextBox With {.Dock = DockStyle.Fill}
        Public WithEvents btnSec As New Button With {.Text = "...", .Dock = DockStyle.Right, .Width = 32}
        Public WithEvents btnKaydet As New Button With {.Text = "Kaydet"}
        Dim View As GridView, Baslik As String

        Public Sub New(view As GridView, baslik As String)
            Me.View = view
            Me.Baslik = baslik
            Text = baslik
            Size = New Size(480, 120)
            StartPosition = FormStartPosition.CenterScreen
            Dim ust As New Panel With {.Dock = DockStyle.Top, .Height = 28}
            ust.Controls.AddRange({txtDosya, btnSec})
            Dim alt As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
            alt.Controls.Add(btnKaydet)
            Controls.AddRange({ust, alt})
        End Sub

        Private Sub btnSec_Click(sender As Object, e As EventArgs) Handles btnSec.Click
            Using d As New SaveFileDialog With {.Filter = "CSV|*.csv", .FileName = Baslik & ".csv"}
                If d.ShowDialog = DialogResult.OK Then txtDosya.Text = d.FileName
            End Using
        End Sub

        Private Sub btnKaydet_Click(sender As Object, e As EventArgs) Handles btnKaydet.Click
            Dim Msg As New Messages(Islemler.ApplicationName)
            Try
                If txtDosya.Text.Trim = "" Then
                    Msg.Mesaj("Lütfen Dosya Seçiniz ...", True)
                    Return
                End If
                Dim kolonlar = View.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn).Where(Function(k) k.Visible).OrderBy(Function(k) k.VisibleIndex).ToList
                Dim satirlar As New List(Of String) From {String.Join(";", kolonlar.Select(Function(k) Hucre(If(String.IsNullOrEmpty(k.Caption), k.FieldName, k.Caption))))}
                For i = 0 To View.DataRowCount - 1
                    Dim n = i
                    satirlar.Add(String.Join(";", kolonlar.Select(Function(k) Hucre(View.GetRowCellValue(n, k.FieldName)))))
                Next
                IO.File.WriteAllLines(txtDosya.Text.Trim, satirlar, System.Text.Encoding.UTF8)
                Msg.Mesaj(Msg.Saved, False)
                DialogResult = DialogResult.OK
            Catch ex As Exception
                Msg.Hata(ex)
            End Try
        End Sub

        Shared Function Hucre(o As Object) As String
            Dim s = If(o Is Nothing, "", o.ToString)
            If s.IndexOfAny({";"c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then s = """" & s.Replace("""", """""") & """"
            Return s
        End Function
    End Class

    Public Class FrmListDizaynTip
        Inherits Form
        Public lblBilgi As New Label With {.Dock = DockStyle.Fill, .Padding = New Padding(12)}
        Public WithEvents btnKapat As New Button With {.Text = "Kapat", .DialogResult = DialogResult.Cancel}

        Public Sub New(modul As Design.Moduller, a As String, b As String, c As String)
            Text = "Etiket Yazdır"
            Size = New Size(400, 200)
            StartPosition = FormStartPosition.CenterScreen
            lblBilgi.Text = "Modül: " & modul.ToString & vbNewLine & "1: " & a & vbNewLine & "2: " & b & vbNewLine & "3: " & c
            Dim alt As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
            alt.Controls.Add(btnKapat)
            Controls.AddRange({lblBilgi, alt})
            CancelButton = btnKapat
        End Sub
    End Class
End Namespace

Namespace ObredexStokForms
    Public Class FrmListStk
        Inherits FrmListe(Of StokSonuc)
        Public Sub New(coklu As Boolean)
            MyBase.New("Stok Listesi", "SELECT STKKOD,STKCINSI FROM STKKART ORDER BY STKKOD", coklu,
                       Function(r) New StokSonuc With {.StkKod = r(0).ToString, .StkCinsi1 = r(1).ToString})
        End Sub
    End Class

    Public Class FrmListDepo
        Inherits FrmListe(Of DepoSonuc)
        Public Sub New(coklu As Boolean)
            MyBase.New("Depo Listesi", "SELECT DEPKOD,DEPADI FROM DEPOKART ORDER BY DEPKOD", coklu, Function(r) New DepoSonuc With {.DepKod = r(0).ToString})
        End Sub
    End Class

    Public Class FrmListParti
        Inherits FrmListe(Of DataRow)
        Public Sub New(coklu As Boolean)
            MyBase.New("Parti Listesi", "SELECT DISTINCT URTHARPARTI FROM URTHAR WHERE URTHARPARTI<>'' ORDER BY URTHARPARTI", coklu, Function(r) r)
        End Sub
    End Class
End Namespace

Namespace ObredexUretimForms
    Public Class FrmUretimEmirList
        Inherits FrmListe(Of DataRow)
        Public Sub New(coklu As Boolean)
            MyBase.New("Üretim Emri Listesi", "SELECT URTRECKOD,URTRECACIKLAMA FROM URTRECKART ORDER BY URTRECKOD", coklu, Function(r) r)
        End Sub
    End Class
End Namespace
