''' <summary>Fatura etiket (FrmFaturaMenu): F1-F4.</summary>
Public Class FaturaTestleri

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
        F.txtFatCarKod2.Text = "C009"
        F.CheckEdit1.Checked = True
        F.txtFatNo1.Text = "F0001"
        MesajiYanitla()
        F.BtnListele.PerformClick()
        Esit("Lütfen Fatura No Bilgilerini Tam Doldurunuz", Mesaj)
        Dogru(Not F.BtnYazdir.Enabled, "yazdır kapalı kalır")
    End Sub
End Class
