''' <summary>Ürün bakiye sıfırlama (FrmUrunBakiyeSifirlama): B1-B7. B6 posts, so it runs last.</summary>
Public Class BakiyeTestleri

    Public Sub B1_Acilis_StokBasliklariniGosterir()
        Dim F = Ac(New FrmUrunBakiyeSifirlama)
        Esit("Ürün Grubu", F.lblozkod1.Text)
        Esit("Sezon", F.lblOzkod25.Text)
        Esit("Renk", F.colSTKOZKOD3.Caption)
    End Sub

    Public Sub B2_KolonDuzeni_KapanistaSaklanirAcilistaGelir()
        Dim Dosya = IO.Path.Combine(ObredexCommon.Islemler.LayoutPath, ObredexCommon.Islemler.KulKod, "FrmUrunBakiyeSifirlama.xml")
        ' The layout file is deleted first, so finding it after Close proves that closing wrote it
        ' rather than an earlier run. The 321 width set before closing must then come back on a
        ' fresh form.
        If IO.File.Exists(Dosya) Then IO.File.Delete(Dosya)
        Dim F = Ac(New FrmUrunBakiyeSifirlama)
        F.STKCINSI.Width = 321
        F.Close()
        Dogru(IO.File.Exists(Dosya), Dosya)
        F = Ac(New FrmUrunBakiyeSifirlama)
        Esit(321, F.STKCINSI.Width)
    End Sub

    Public Sub B3_Enter_CtrlArti_VeListeler()
        Dim F = Ac(New FrmUrunBakiyeSifirlama)
        F.txtStkKod.Text = "S002"
        Tus(F.txtStkKod, Keys.Enter)
        Esit("Şeker 1 kg", F.txtStkCins.Text)
        F.txtOzKod3.Text = "BEYAZ"
        ' Ctrl with the keypad plus key on the first code box copies the code, name and third
        ' special code into the second set of boxes, as the next three checks show.
        Tus(F.txtStkKod, Keys.Control Or Keys.Add)
        Esit("S002", F.txtStkKod2.Text)
        Esit("Şeker 1 kg", F.txtStkCins2.Text)
        Esit("BEYAZ", F.txtOzKod32.Text)
        F.txtStkKod2.Text = "S004"
        Tus(F.txtStkKod2, Keys.Enter)
        Esit("Pamuk İplik", F.txtStkCins2.Text, "ikinci kutuda Enter")
        Esit("S002 Şeker 1 kg", F.txtStkKod.Text & " " & F.txtStkCins.Text, "ilk kutu değişmez")
        F.txtStkKod2.Text = "S00"
        Sec(Of ObredexStokForms.FrmListStk)(F.txtStkKod2, "S001")
        Esit("Un 50 kg", F.txtStkCins2.Text)
        ' What Sec returns for the colour list is sorted before joining, so only the set BEYAZ,
        ' MAVI, SIYAH is checked, not its display order.
        Esit("BEYAZ,MAVI,SIYAH", String.Join(",", Sec(Of ObredexForms.FrmListOzkod)(F.txtOzKod3, "MAVI").OrderBy(Function(k) k)))
        Esit("MAVI", F.txtOzKod3.Text)
        Sec(Of ObredexStokForms.FrmListDepo)(F.txtDepoKod, "D02")
        Esit("D02", F.txtDepoKod.Text)
    End Sub

    Public Sub B4_Listele_SifirOlmayanBakiyeler()
        Dim F = Ac(New FrmUrunBakiyeSifirlama)
        F.BtnListele.PerformClick()
        ' With no criteria S003 is left out of the list. A lower bound of S004 with an empty upper
        ' box then lists S004 and everything after it.
        Esit("S001,S002,S004,S005", Degerler(F.GridView1, "STKKOD"))
        Dogru(F.TabPageListe.PageVisible And F.BtnBaslat.Visibility = DevExpress.XtraBars.BarItemVisibility.Always)
        F.txtStkKod.Text = "S004"
        F.BtnListele.PerformClick()
        Esit("S004,S005", Degerler(F.GridView1, "STKKOD"), "boş üst sınır açık")
    End Sub

    Public Sub B5_TumunuSec_TumunuKaldir()
        Dim F = Ac(New FrmUrunBakiyeSifirlama)
        F.BtnListele.PerformClick()
        F.btnTumSec.PerformClick()
        Esit(4, F.GridView1.SelectedRowsCount)
        F.btnTumKaldir.PerformClick()
        Esit(0, F.GridView1.SelectedRowsCount)
    End Sub

    Public Sub B6_Baslat_HatadaHepsiniGeriAlir()
        Dim F = Ac(New FrmUrunBakiyeSifirlama)
        F.BtnListele.PerformClick()
        F.btnTumSec.PerformClick()
        ' While the question is open the line table goes away, so the slip's lines fail to post.
        Yanitla(Of ObredexCommon.Obredex.Editors.FrmMesaj)(Sub(S)
                                                              Sorgula("ALTER TABLE STKHAR RENAME TO STKHAR_YOK")
                                                              MesajiYanitla()
                                                              S.btnTamam.PerformClick()
                                                          End Sub)
        Try
            F.BtnBaslat.PerformClick()
        Finally
            ' The rename back sits in Finally so later tests find STKHAR even when the click
            ' throws.
            Sorgula("ALTER TABLE STKHAR_YOK RENAME TO STKHAR")
        End Try
        ' After the failure nothing the run wrote may remain: still four slips, the counter back
        ' at 8, one lock row and S001's balance still 40. Header, counter and balance changes are
        ' undone together with the lines.
        Dogru(Mesaj.Contains("STKHAR"), Mesaj)
        Esit(4, Sorgula("SELECT * FROM STKFIS").Rows.Count, "fiş geri alınır")
        Esit(8, CInt(Sorgula("SELECT HARREFDEGER FROM HARREFNO").Rows(0)(0)), "sayaç geri gelir")
        Esit(1, Sorgula("SELECT * FROM LOCKTABLE").Rows.Count)
        Esit(40, CInt(Sorgula("SELECT STKBAKIYE FROM STKKART WHERE STKKOD='S001'").Rows(0)(0)))
    End Sub

    Public Sub B6_Baslat_SeciliBakiyeleriSifirlar()
        ' Fractional balances: S001 40.25, S002 -12.5.
        Sorgula("UPDATE STKHAR SET STKHARMIKTAR=50.25 WHERE STKHARREFNO=1 AND STKHARSTKKOD='S001'")
        Sorgula("UPDATE STKHAR SET STKHARMIKTAR=12.5 WHERE STKHARREFNO=2 AND STKHARSTKKOD='S002'")
        Sorgula("UPDATE STKKART SET STKBAKIYE=40.25 WHERE STKKOD='S001'")
        Sorgula("UPDATE STKKART SET STKBAKIYE=-12.5 WHERE STKKOD='S002'")
        ' Invariant culture keeps the decimal point a dot, so 40.25 and 12.5 compare the same
        ' under any machine culture.
        Dim Inv = Globalization.CultureInfo.InvariantCulture
        Dim F = Ac(New FrmUrunBakiyeSifirlama)
        F.BtnListele.PerformClick()
        ' The first start has no row selected and must only warn. The second, with all rows
        ' selected, is answered No and must write no slip.
        MesajiYanitla()
        F.BtnBaslat.PerformClick()
        Esit("Hiçbir Ürün Seçili Değil" & vbNewLine & " Lütfen Ürün Seçiniz ...", Mesaj)
        F.btnTumSec.PerformClick()
        MesajiYanitla(False)
        F.BtnBaslat.PerformClick()
        Esit(4, Sorgula("SELECT * FROM STKFIS").Rows.Count, "vazgeçilince yazılmaz")
        F.btnTumKaldir.PerformClick()
        ' Rows 0, 1 and 3 of the S001,S002,S004,S005 list are S001, S002 and S005, which leaves
        ' S004 at 25.
        For Each i In {0, 1, 3}
            F.GridView1.SelectRow(i)
        Next
        F.GridControl1.Izgara.Focus()
        F.txtDepoKod.Text = "D01"
        MesajlariYanitla(True, True)
        F.BtnBaslat.PerformClick()
        Esit("İşlem Başarıyla Tamamlandı ...", Mesajlar(1))
        F.Refresh()
        Dim Fisler = Sorgula("SELECT STKFISREFNO, STKFISTIPI, STKFISGCFLAG, STKFISANADEPO FROM STKFIS WHERE STKFISREFNO > 4 ORDER BY STKFISREFNO")
        ' S001's positive 40.25 goes on slip 8 (type 7, flag 2). S002's -12.5 and S005's balance
        ' go on slip 9 (type 6, flag 1) as 12.5 and 3, all in depot D01. Positive and negative
        ' balances thus get separate slips with the sign dropped.
        Esit("8/7/2/D01 9/6/1/D01", String.Join(" ", Fisler.AsEnumerable.Select(Function(r) r(0) & "/" & r(1) & "/" & r(2) & "/" & r(3))))
        Dim Satirlar = Sorgula("SELECT STKHARREFNO, STKHARSTKKOD, STKHARMIKTAR, STKHARGCFLAG, STKHARANADEPO FROM STKHAR WHERE STKHARREFNO > 4 ORDER BY STKHARREFNO, STKHARSIRANO")
        Esit("8 S001 40.25 2 D01,9 S002 12.5 1 D01,9 S005 3 1 D01", String.Join(",", Satirlar.AsEnumerable.Select(Function(r) String.Format(Inv, "{0} {1} {2:0.##} {3} {4}", r.ItemArray))))
        Dim Bakiyeler = Sorgula("SELECT STKKOD, STKBAKIYE FROM STKKART ORDER BY STKKOD")
        Esit("S001 0,S002 0,S003 0,S004 25,S005 0", String.Join(",", Bakiyeler.AsEnumerable.Select(Function(r) String.Format(Inv, "{0} {1:0.##}", r.ItemArray))))
        Esit(10, CInt(Sorgula("SELECT HARREFDEGER FROM HARREFNO WHERE HARREFMODUL=1 AND HARREFKONU=1").Rows(0)(0)))
        Esit(1, Sorgula("SELECT * FROM LOCKTABLE WHERE LOCKMODUL=1").Rows.Count)
        Dogru(Not F.TabPageListe.PageVisible And F.BtnBaslat.Visibility = DevExpress.XtraBars.BarItemVisibility.Never)
        ' Without a counter row the next slip follows the highest slip number.
        Sorgula("DELETE FROM HARREFNO")
        ' Only S004 still has a balance, so row 0 is S004. With the counter row gone, its slip
        ' takes 10, one above the highest slip 9, and the counter row is written back as 11.
        F.BtnListele.PerformClick()
        F.GridView1.SelectRow(0)
        MesajlariYanitla(True, True)
        F.BtnBaslat.PerformClick()
        Esit(10, CInt(Sorgula("SELECT MAX(STKFISREFNO) FROM STKFIS").Rows(0)(0)))
        Esit(11, CInt(Sorgula("SELECT HARREFDEGER FROM HARREFNO").Rows(0)(0)))
    End Sub

    Public Sub B7_KriterTemizle_VeKapat()
        Dim F = Ac(New FrmUrunBakiyeSifirlama)
        F.txtStkKod.Text = "S001"
        F.txtOzKod52.Text = "2026"
        F.txtDepoKod.Text = "D01"
        ' Clearing the criteria empties all three text boxes, so their joined text must be empty.
        F.BtnKriterTemizle.PerformClick()
        Esit("", F.txtStkKod.Text & F.txtOzKod52.Text & F.txtDepoKod.Text)
        F.BtnKapat.PerformClick()
        Dogru(F.IsDisposed Or Not F.Visible, "Kapat kapatır")
    End Sub
End Class
