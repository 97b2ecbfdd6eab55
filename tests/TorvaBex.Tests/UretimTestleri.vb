''' <summary>Üretim etiket (FrmUretimMenu): U1-U5.</summary>
Public Class UretimTestleri

    ''' <summary>
    ''' Each lookup box opens its own picker form, and the expected strings are the codes that
    ''' picker lists, joined with commas in display order.
    ''' </summary>
    Public Sub U1_Listeler_Acilir()
        Dim F = Ac(New FrmUretimMenu)
        Esit("HAT1,HAT2", String.Join(",", Sec(Of ObredexForms.FrmListOzkod)(F.txtOzKod12, Nothing)))
        Esit("P2601,P2602,P2603", String.Join(",", Sec(Of ObredexStokForms.FrmListParti)(F.txturtparti2, Nothing)))
        Esit("REC001,REC002,REC003,REC004", String.Join(",", Sec(Of ObredexUretimForms.FrmUretimEmirList)(F.txtUrtRecKod, Nothing)))
    End Sub

    ''' <summary>Lists REC001-REC004, A-Z over 2026 with every special-code box empty, and shows the list.</summary>
    Private Function Listele() As FrmUretimMenu
        Dim F = Ac(New FrmUretimMenu)
        F.txtUrtTar1.EditValue = New Date(2026, 1, 1)
        F.txtUrtTar2.EditValue = New Date(2026, 12, 31)
        F.txtUrtRecKod.Text = "REC001"
        F.txtUrtRecKod2.Text = "REC004"
        F.txtUrtRecAciklama.Text = "A"
        F.txtUrtRecAciklama2.Text = "Z"
        ' The list tab is selected and queued UI messages are processed before returning, so
        ' callers read a grid that has already been filled.
        F.BtnListele.PerformClick()
        F.XtraTabControl1.SelectedTabPage = F.TabPageListe
        Application.DoEvents()
        Return F
    End Function

    Public Sub U4_Listele_AraliktakiReceteler()
        Dim F = Listele()
        Dim G = F.GridControlUrtEtiket
        ' With all special-code boxes blank, the listing keeps every recipe in the REC001-REC004
        ' and A-Z range.
        Esit("REC001,REC002,REC003,REC004", Hucreler(G, "URTRECKOD"), "boş özel kodlar süzmez")
        Dogru(F.TabPageListe.PageVisible And F.BtnDisaVer.Enabled And F.BtnYazdir.Enabled)
        ' Setting special code 1 to HAT2..HAT2 narrows the same grid to the two HAT2 recipes.
        F.txtOzKod1.Text = "HAT2"
        F.txtOzKod12.Text = "HAT2"
        F.BtnListele.PerformClick()
        Esit("REC003,REC004", Hucreler(G, "URTRECKOD"), "ikinci listeleme")
        ' Codes 1-4 are opened to A..Z, replacing the HAT2 bounds, so only the code 5 range P1..P2
        ' and the dates still filter.
        For Each K In {F.txtOzKod1, F.txtOzKod2, F.txtOzKod3, F.txtOzKod4}
            K.Text = "A"
        Next
        For Each K In {F.txtOzKod12, F.txtOzKod22, F.txtOzKod32, F.txtOzKod42}
            K.Text = "Z"
        Next
        F.txtOzKod5.Text = "P1"
        F.txtOzKod52.Text = "P2"
        ' The end bound works on whole days: the end time is 10:00 on 20 Feb, yet a record at
        ' 14:30 that day is still listed. Moving the end to 19 Feb drops REC003.
        F.txtUrtTar2.EditValue = New Date(2026, 2, 20, 10, 0, 0)
        F.BtnListele.PerformClick()
        Esit("REC001,REC002,REC003", Hucreler(G, "URTRECKOD"), "Özel Kod 5 aralığı; 14:30 kaydı bitiş gününün içinde")
        F.txtUrtTar2.EditValue = New Date(2026, 2, 19)
        F.BtnListele.PerformClick()
        Esit("REC001,REC002", Hucreler(G, "URTRECKOD"))
        Esit("HAT1,HAT1", Hucreler(G, "URTRECOZKOD1"))
    End Sub

    ''' <summary>
    ''' Ctrl+Add copies a box into its pair in either direction, from first to second or from second
    ''' to first, and trims the text, so " A1 " arrives as "A1". Add without Ctrl leaves the pair
    ''' empty.
    ''' </summary>
    Public Sub U2_CtrlArti_CiftleriKopyalar()
        Dim F = Ac(New FrmUretimMenu)
        F.txtOzKod1.Text = " A1 "
        Tus(F.txtOzKod1, Keys.Control Or Keys.Add)
        Esit("A1", F.txtOzKod12.Text)
        F.txtOzKod52.Text = "E9"
        Tus(F.txtOzKod52, Keys.Control Or Keys.Add)
        Esit("E9", F.txtOzKod5.Text)
        F.txtUrtRecKod.Text = "R001"
        Tus(F.txtUrtRecKod, Keys.Control Or Keys.Add)
        Esit("R001", F.txtUrtRecKod2.Text)
        F.txtUrtRecAciklama.Text = "Kek"
        Tus(F.txtUrtRecAciklama, Keys.Add)
        Esit("", F.txtUrtRecAciklama2.Text, "Ctrl olmadan kopyalanmaz")
        F.txtUrtParti1.Text = "P1"
        Tus(F.txtUrtParti1, Keys.Control Or Keys.Add)
        Esit("P1", F.txturtparti2.Text)
    End Sub

    ''' <summary>
    ''' Checking the quantity box disables the count and keeps its text. Unchecking it enables the
    ''' count again and resets it to "1".
    ''' </summary>
    Public Sub U3_MiktarKutusu_AdetiKapatirAcar()
        Dim F = Ac(New FrmUretimMenu)
        F.txtUrtEtiketAdet.Text = "5"
        F.ChkUrtMiktar.Checked = True
        Dogru(Not F.txtUrtEtiketAdet.Enabled)
        Esit("5", F.txtUrtEtiketAdet.Text)
        F.ChkUrtMiktar.Checked = False
        Dogru(F.txtUrtEtiketAdet.Enabled)
        Esit("1", F.txtUrtEtiketAdet.Text)
    End Sub

    ''' <summary>
    ''' Validation runs in this order: dates, then both recipe codes, then both recipe descriptions.
    ''' Each failing click reports only the first gap it finds and leaves the list tab hidden.
    ''' </summary>
    Public Sub U4_BosAlanlar_MesajVerir()
        Dim F = Ac(New FrmUretimMenu)
        F.txtUrtTar1.EditValue = Nothing
        MesajiYanitla()
        F.BtnListele.PerformClick()
        Esit("Tarih Alanları Boş Olamaz ...", Mesaj)
        F.txtUrtTar1.EditValue = Now
        F.txtUrtTar2.EditValue = Now
        F.txtUrtRecKod.Text = "R001"
        MesajiYanitla()
        F.BtnListele.PerformClick()
        Esit("Reçete Kodu Alanları Boş Olamaz ...", Mesaj)
        F.txtUrtRecKod2.Text = "R009"
        F.txtUrtRecAciklama2.Text = "Z"
        MesajiYanitla()
        F.BtnListele.PerformClick()
        Esit("Reçete Açıklaması Alanları Boş Olamaz ...", Mesaj)
        Dogru(Not F.TabPageListe.PageVisible, "liste gösterilmez")
    End Sub

    Public Sub U5_DisaVer_Temizle_HerSeyiSifirlar()
        Dim F = Listele()
        ' The export has a header line plus one line per recipe. Index 4 is REC004, whose fields
        ' are separated by semicolons and end with the party P3 and an empty last field.
        Dim Satirlar = DisaVer(F.BtnDisaVer)
        Esit(5, Satirlar.Length, "başlık ve dört reçete")
        Dogru(Satirlar(4).StartsWith("REC004;Börek Reçetesi;") And Satirlar(4).EndsWith(";P3;"), Satirlar(4))
        F.txtOzKod1.Text = "A"
        F.txtUrtParti1.Text = "P"
        F.ChkUrtMiktar.Checked = True
        ' Clearing empties the filters, resets the start date to today and the count to "1", hides
        ' the list and disables export and print.
        F.BtnTemizle.PerformClick()
        F.Refresh()
        Esit("", F.txtOzKod1.Text)
        Esit("", F.txtUrtRecKod.Text)
        Esit("", F.txtUrtParti1.Text)
        Esit(Today, CDate(F.txtUrtTar1.EditValue).Date)
        Esit("1", F.txtUrtEtiketAdet.Text)
        Dogru(Not F.TabPageListe.PageVisible)
        Dogru(Not F.BtnDisaVer.Enabled And Not F.BtnYazdir.Enabled)
        F.txtUrtRecAciklama.Text = "Kek"
        ' Print information is still built after clearing, and it carries the description typed
        ' afterwards.
        Dim Bilgi = YazdirBilgisi(F.BtnYazdir)
        Dogru(Bilgi.Contains("EtiketUretim") And Bilgi.Contains("Kek"), Bilgi)
        F.BtnKapat.PerformClick()
        Dogru(F.IsDisposed Or Not F.Visible, "Kapat kapatır")
    End Sub
End Class
