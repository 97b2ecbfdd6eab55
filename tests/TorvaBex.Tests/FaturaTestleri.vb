''' <summary>Fatura etiket (FrmFaturaMenu): F1-F4.</summary>
Public Class FaturaTestleri

    Public Sub F1_Enter_CtrlArti_VeHesapListesi()
        Dim F = Ac(New FrmFaturaMenu)
        F.txtFatCarKod1.Text = "C004"
        Tus(F.txtFatCarKod1, Keys.Enter)
        Esit("Deniz Tekstil", F.txtCarUnvan1.Text)
        F.txtFatTar1.EditValue = New Date(2026, 2, 1)
        F.txtFatNo1.Text = "F0004"
        ' Ctrl plus Add copies code, title, date and number into the second row. The dates are
        ' compared by their displayed text.
        Tus(F.txtFatCarKod1, Keys.Control Or Keys.Add)
        Esit("C004", F.txtFatCarKod2.Text)
        Esit("Deniz Tekstil", F.txtCarUnvan2.Text)
        Esit(F.txtFatTar1.Text, F.txtFatTar2.Text)
        Esit("F0004", F.txtFatNo2.Text)
        F.txtFatCarKod2.Text = "Bere"
        ' After a title fragment in the code box, C002 is picked from the list, and the second
        ' title must follow the chosen code.
        Sec(Of ObredexCariForms.FrmListCarKart)(F.txtFatCarKod2, "C002")
        Esit("C002", F.txtFatCarKod2.Text)
        Esit("Bereket Market", F.txtCarUnvan2.Text)
    End Sub

    ''' <summary>Runs with day-first dates on the screen (en-GB); the server reads month-first.</summary>
    Public Sub F3_Listele_TarihVeNumaraAraliklari()
        Dim Kultur = Threading.Thread.CurrentThread.CurrentCulture
        ' en-GB makes the date boxes day-first. The ranges below only match if dates reach the
        ' server in the form it reads, not the screen's format.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            Dim F = Ac(New FrmFaturaMenu)
            F.txtCarUnvan1.Text = "A"
            F.txtCarUnvan2.Text = "Z"
            F.txtFatCarKod1.Text = "C001"
            F.txtFatCarKod2.Text = "C005"
            ' With the number box unticked, only the dates limit the list, and an empty end date
            ' leaves that side open.
            F.CheckEdit1.Checked = False
            F.txtFatTar1.EditValue = New Date(2026, 2, 1)
            F.txtFatTar2.EditValue = Nothing
            F.BtnListele.PerformClick()
            Esit("F0003,F0004,F0005,F0006", Degerler(F.GridViewFaturaEtiket, "FATFISEVRAKNO1"))
            Dogru(F.TabPageList.PageVisible And F.BtnDisaVer.Enabled And F.BtnYazdir.Enabled)
            F.txtFatTar1.EditValue = Nothing
            ' With only an end date, invoices on that day count in full, so F0004 is still listed.
            F.txtFatTar2.EditValue = New Date(2026, 2, 14)
            F.BtnListele.PerformClick()
            Esit("F0001,F0002,F0003,F0004", Degerler(F.GridViewFaturaEtiket, "FATFISEVRAKNO1"), "bitiş günü bütünüyle")
            F.txtFatTar2.EditValue = Nothing
            ' With both dates empty and the box ticked, the number range alone limits the list,
            ' inclusive at both ends.
            F.CheckEdit1.Checked = True
            F.txtFatNo1.Text = "F0002"
            F.txtFatNo2.Text = "F0003"
            F.BtnListele.PerformClick()
            Esit("F0002,F0003", Degerler(F.GridViewFaturaEtiket, "FATFISEVRAKNO1"))
        Finally
            ' The culture is restored in Finally because every test shares this one UI thread.
            Threading.Thread.CurrentThread.CurrentCulture = Kultur
        End Try
    End Sub

    Public Sub F4_KriterTemizle_TarihleriBugüneAlir()
        Dim F = Ac(New FrmFaturaMenu)
        F.txtCarUnvan1.Text = "A"
        F.txtFatCarKod2.Text = "C005"
        F.txtFatNo1.Text = "F1"
        F.txtFatTar1.EditValue = Nothing
        ' Clearing empties the text criteria but puts both dates back to today instead of leaving
        ' them blank.
        F.BtnKriterTemizle.PerformClick()
        Esit("", F.txtCarUnvan1.Text & F.txtFatCarKod2.Text & F.txtFatNo1.Text)
        Esit(Today, CDate(F.txtFatTar1.EditValue).Date)
        Esit(Today, CDate(F.txtFatTar2.EditValue).Date)
        F.txtCarUnvan1.Text = "Akın"
        ' Printing works straight after clearing, with no listing first. The label dialog gets the
        ' FaturaEtiket name and the typed title.
        Dim Bilgi = YazdirBilgisi(F.BtnYazdir)
        Dogru(Bilgi.Contains("FaturaEtiket") And Bilgi.Contains("Akın"), Bilgi)
        Tus(F, Keys.Escape)
        Dogru(F.IsDisposed Or Not F.Visible, "Esc kapatır")
    End Sub

    Public Sub F2_FaturaNoKutusu_NumaralariAcarKapatir()
        Dim F = Ac(New FrmFaturaMenu)
        F.CheckEdit1.Checked = False
        Dogru(Not F.txtFatNo1.Enabled And Not F.txtFatNo2.Enabled)
        F.CheckEdit1.Checked = True
        Dogru(F.txtFatNo1.Enabled And F.txtFatNo2.Enabled)
    End Sub

    Public Sub F3_BosAlanlar_MesajVerir()
        Dim F = Ac(New FrmFaturaMenu)
        F.txtCarUnvan1.Text = "A"
        MesajiYanitla()
        F.BtnListele.PerformClick()
        Esit("Cari Ünvanı Bilgilerini Tam Doldurunuz ...", Mesaj)
        F.txtCarUnvan2.Text = "Z"
        F.txtFatCarKod1.Text = "C001"
        MesajiYanitla()
        F.BtnListele.PerformClick()
        Esit("Cari Kod Bilgilerini Tam Doldurunuz ...", Mesaj)
        ' With C009 the code range is complete. A ticked number box with only the first number is
        ' then refused, and printing stays off.
        F.txtFatCarKod2.Text = "C009"
        F.CheckEdit1.Checked = True
        F.txtFatNo1.Text = "F0001"
        MesajiYanitla()
        F.BtnListele.PerformClick()
        Esit("Lütfen Fatura No Bilgilerini Tam Doldurunuz", Mesaj)
        Dogru(Not F.BtnYazdir.Enabled, "yazdır kapalı kalır")
    End Sub
End Class
