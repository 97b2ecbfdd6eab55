''' <summary>Cari etiket (FrmCariMenu): C1-C10.</summary>
Public Class CariTestleri

    Public Sub C1_Acilis_OzelKodBasliklariniGosterir()
        Dim F = Ac(New FrmCariMenu)
        ' As soon as the form opens, two labels and one grid column are expected to carry these
        ' special-code titles.
        Esit("Bölge Kodu", F.lblozkod1.Text)
        Esit("Kategori Kodu", F.lblOzkod25.Text)
        Esit("Sınıf Kodu", F.colOZKOD3.Caption)
    End Sub

    Public Sub C2_Enter_KoduBulurBilinmeyeniBirakir()
        Dim F = Ac(New FrmCariMenu)
        F.txtCarKod1.Text = "C002"
        ' Enter on a known code fills in its title. On an unknown code, both the typed code and
        ' the hand-typed title stay as they were.
        Tus(F.txtCarKod1, Keys.Enter)
        Esit("Bereket Market", F.txtCarUnvan1.Text)
        F.txtCarKod2.Text = "X99"
        F.txtCarUnvan2.Text = "elle"
        Tus(F.txtCarKod2, Keys.Enter)
        Esit("X99", F.txtCarKod2.Text)
        Esit("elle", F.txtCarUnvan2.Text)
    End Sub

    Public Sub C3_KodListesi_SecileniDoldurur()
        Dim F = Ac(New FrmCariMenu)
        F.txtCarKod2.Text = "Ege"
        Dim Ara As String = Nothing
        ' The answer is armed before the ellipsis click because the list opens modally and
        ' PerformClick returns only after it closes. The handler records the search text the list
        ' received and picks the list's first row.
        Yanitla(Of ObredexCariForms.FrmListCarKart)(Sub(L)
                                                       Ara = L.txtAra.Text
                                                       L.Liste.CurrentCell = L.Liste.Rows(0).Cells(0)
                                                       L.btnTamam.PerformClick()
                                                   End Sub)
        F.txtCarKod2.PerformClick(F.txtCarKod2.Properties.Buttons(0))
        ' The fragment typed in the code box reaches the list as its search text, and the first
        ' row the list offers is C005.
        Esit("Ege", Ara)
        Esit("C005", F.txtCarKod2.Text)
        Esit("Ege Kimya", F.txtCarUnvan2.Text)
    End Sub

    Public Sub C4_OzelKodListeleri_SecileniDoldurur()
        Dim F = Ac(New FrmCariMenu)
        ' Sec returns every code the list showed, so sorting makes the check independent of the
        ' list's order.
        Dim Kodlar = Sec(Of ObredexForms.FrmListOzkod)(F.txtCarOzKod32, "B")
        Esit("A,B,C", String.Join(",", Kodlar.OrderBy(Function(k) k)))
        Esit("B", F.txtCarOzKod32.Text)
        Kodlar = Sec(Of ObredexForms.FrmListOzkod)(F.txtCarSektor, "KIMYA")
        ' The sector box's list must offer TEKSTIL but not MARMARA, so each box opens its own set
        ' of codes.
        Dogru(Kodlar.Contains("TEKSTIL") And Not Kodlar.Contains("MARMARA"), "sektör kodları")
        Esit("KIMYA", F.txtCarSektor.Text)
        Sec(Of ObredexForms.FrmListCarGrup)(F.txtCarGrup, "G2")
        Esit("G2", F.txtCarGrup.Text)
    End Sub

    ''' <summary>
    ''' Shared setup for the listing tests: the code range C001 to C006, the three balance filters
    ''' as given and a label count of 3, then Listele is pressed.
    ''' </summary>
    Private Function Listele(Borc As Boolean, Sifir As Boolean, Alacak As Boolean) As FrmCariMenu
        Dim F = Ac(New FrmCariMenu)
        F.txtCarKod1.Text = "C001"
        F.txtCarKod2.Text = "C006"
        F.txtCarBorcBakiye.Checked = Borc
        F.txtCarBakiyesiz.Checked = Sifir
        F.txtCarAlacakBakiye.Checked = Alacak
        F.txtCarEtiketAdet.EditValue = 3D
        F.BtnListele.PerformClick()
        Return F
    End Function

    Public Sub C6_Listele_AraliktaBakiyeIsaretiyle()
        Dim F = Listele(True, False, False)
        Esit("C001,C004", Degerler(F.GridViewCarKart, "CARKOD"))
        Esit(3, CInt(F.GridViewCarKart.GetRowCellValue(1, "ETIKETMIK")))
        Dogru(F.TabPageListe.PageVisible And F.XtraTabControl1.SelectedTabPage Is F.TabPageListe)
        Dogru(F.BtnDisaVer.Enabled And F.BtnYazdir.Enabled)
        ' The filters combine as a union. Debit alone gives C001,C004, and debit with credit adds
        ' C002,C005. So C003 and C006 are what the zero-balance filter contributes here.
        F = Listele(False, True, True)
        Esit("C002,C003,C005,C006", Degerler(F.GridViewCarKart, "CARKOD"))
        F = Listele(True, False, True)
        Esit("C001,C002,C004,C005", Degerler(F.GridViewCarKart, "CARKOD"))
    End Sub

    Public Sub C8_DisaVer_SatirlariYazar()
        Dim F = Listele(True, False, False)
        Dim Satirlar = DisaVer(F.BtnDisaVer)
        ' Two listed rows give three lines, so one line comes before the rows. The last line is
        ' C004's row, with fields split by semicolons and ending in the label count.
        Esit(3, Satirlar.Length)
        Dogru(Satirlar(2).StartsWith("C004;Deniz Tekstil") And Satirlar(2).EndsWith(";3"), Satirlar(2))
    End Sub

    Public Sub C9_Yazdir_EtiketEkraninaKodlariVerir()
        Dim F = Listele(True, False, False)
        Dim Bilgi = YazdirBilgisi(F.BtnYazdir)
        ' The label dialog's text must name EtiketCari, both ends of the code range and the count
        ' line "3: 3".
        Dogru(Bilgi.Contains("EtiketCari") And Bilgi.Contains("C001") And Bilgi.Contains("C006") And Bilgi.Contains("3: 3"), Bilgi)
    End Sub

    Public Sub C5_CtrlArti_IlkKriterleriIkinciyeKopyalar()
        Dim F = Ac(New FrmCariMenu)
        F.txtCarKod1.Text = "C001"
        F.txtCarUnvan1.Text = "Ali"
        F.txtCarOzKod1.Text = "O1"
        F.txtCarOzKod5.Text = "O5"
        ' Tus calls OnKeyDown directly, so Ctrl plus numpad Add reaches the form's shortcut
        ' handling and copies the first criteria row into the second.
        Tus(F.txtCarKod1, Keys.Control Or Keys.Add)
        Esit("C001", F.txtCarKod2.Text)
        Esit("Ali", F.txtCarUnvan2.Text)
        Esit("O1", F.txtCarOzKod12.Text)
        Esit("O5", F.txtCarOzKod52.Text)
    End Sub

    Public Sub C6_KodlarBos_ListelemezMesajVerir()
        Dim F = Ac(New FrmCariMenu)
        F.txtCarKod1.Text = "C001"
        MesajiYanitla()
        F.BtnListele.PerformClick()
        Esit("Lütfen Listelemeden Önce Cari Bilgilerini Giriniz ...", Mesaj)
        ' With only one end of the code range filled, listing is refused and neither the result
        ' tab nor printing is turned on.
        Dogru(Not F.TabPageListe.PageVisible And Not F.BtnYazdir.Enabled)
    End Sub

    Public Sub C7_KriterTemizle_HerSeyiSiler()
        Dim F = Listele(True, False, False)
        F.txtCarOzKod32.Text = "X"
        F.txtCarSektor.Text = "S"
        F.GridControlCarKart.Izgara.Focus()
        F.BtnKriterTemizle.PerformClick()
        F.Refresh()
        Esit("", F.txtCarKod1.Text)
        Esit("", F.txtCarOzKod32.Text)
        Esit("", F.txtCarSektor.Text)
        Dogru(Not F.txtCarBorcBakiye.Checked)
        Dogru(Not F.TabPageListe.PageVisible And Not F.BtnDisaVer.Enabled And Not F.BtnYazdir.Enabled)
    End Sub

    Public Sub C10_Esc_Kapatir()
        Dim F = Ac(New FrmCariMenu)
        ' Escape goes to the form itself, and either disposal or hiding counts as closed.
        Tus(F, Keys.Escape)
        Dogru(F.IsDisposed Or Not F.Visible)
    End Sub
End Class
