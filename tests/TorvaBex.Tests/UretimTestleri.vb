''' <summary>Üretim etiket (FrmUretimMenu): U1-U5.</summary>
Public Class UretimTestleri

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

    Public Sub U5_Temizle_HerSeyiSifirlar()
        Dim F = Ac(New FrmUretimMenu)
        F.txtOzKod1.Text = "A"
        F.txtUrtRecKod.Text = "R001"
        F.txtUrtParti1.Text = "P"
        F.txtUrtTar1.EditValue = New Date(2020, 1, 1)
        F.ChkUrtMiktar.Checked = True
        F.TabPageListe.PageVisible = True
        F.BtnDisaVer.Enabled = True
        F.BtnTemizle.PerformClick()
        Esit("", F.txtOzKod1.Text)
        Esit("", F.txtUrtRecKod.Text)
        Esit("", F.txtUrtParti1.Text)
        Esit(Today, CDate(F.txtUrtTar1.EditValue).Date)
        Esit("1", F.txtUrtEtiketAdet.Text)
        Dogru(Not F.TabPageListe.PageVisible)
        Dogru(Not F.BtnDisaVer.Enabled And Not F.BtnYazdir.Enabled)
    End Sub
End Class
