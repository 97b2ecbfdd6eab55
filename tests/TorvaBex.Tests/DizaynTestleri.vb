''' <summary>Label queries, designs and printing (FrmSorgu, FrmDizaynTanim, FrmReport, FrmDizaynList): D1-D5.</summary>
Public Class DizaynTestleri
    ''' <summary>
    ''' This is the design folder the label screens read and write. Every file these tests create
    ''' goes here.
    ''' </summary>
    Dim Klasor As String = ObredexCommon.Islemler.Path.DizaynPath

    ''' <summary>
    ''' The runner makes a new instance for each test method, so this empties the design folder
    ''' before every D test. It removes files only, not directories.
    ''' </summary>
    Public Sub New()
        For Each Dosya In IO.Directory.GetFiles(Klasor)
            IO.File.Delete(Dosya)
        Next
    End Sub

    Public Sub D1_Sorgu_KaydedilirGeriOkunur()
        Dim F = Ac(New FrmSorgu)
        ' The query grid holds four rows even when the folder has no saved files.
        Esit(4, F.GridView1.DataRowCount)
        F.GridView1.SetRowCellValue(0, "sorgu", "SELECT * FROM FATHAR WHERE 1=1")
        MesajiYanitla()
        F.BtnKaydet.PerformClick()
        Esit("Kaydedildi ...", Mesaj)
        F.Close()
        ' A Fatura designs file is written by hand in the nested Kolonlar layout, so the design
        ' grid can be checked after the screen reopens.
        IO.File.WriteAllText(IO.Path.Combine(Klasor, "Faturadesigns.xml"), "<Kolonlar><Kolonlar><modul>Fatura</modul><DURUM>True</DURUM><VARSAYILAN>False</VARSAYILAN><DOSYAADI>Kutu</DOSYAADI><ETIKETADI>kutu.repx</ETIKETADI></Kolonlar></Kolonlar>")
        F = Ac(New FrmSorgu)
        Esit(4, F.GridView1.DataRowCount)
        ' A fresh form must read back the edited query for row 0, so the save reached disk.
        Esit("SELECT * FROM FATHAR WHERE 1=1", F.Sorgu())
        Esit("Kutu", F.GridView2.GetRowCellValue(0, "DOSYAADI"))
        F.cmbModul.SelectedIndex = 1
        ' Index 1 is the Stok module. Its design grid is empty because only Fatura designs were
        ' written.
        Esit(0, F.GridView2.DataRowCount, "Stok dizaynı yok")
        ' A file that can't be written gives its error, not "saved".
        IO.File.Delete(IO.Path.Combine(Klasor, "query_list.xml"))
        ' The earlier save left query_list.xml as a file, so it is deleted before a directory
        ' takes that name and makes the next write fail.
        IO.Directory.CreateDirectory(IO.Path.Combine(Klasor, "query_list.xml"))
        MesajiYanitla()
        F.BtnKaydet.PerformClick()
        ' The directory is removed before asserting because the constructor's cleanup deletes
        ' files only, and a leftover directory would break later saves.
        IO.Directory.Delete(IO.Path.Combine(Klasor, "query_list.xml"))
        Dogru(Mesaj.Contains("query_list.xml"), Mesaj)
    End Sub

    Public Sub D2_YeniDizayn_KaydetVeAdinaGoreDegistir()
        ' Two label files whose contents are field names. stok1 is saved first, and stok2 replaces
        ' it later through editing.
        IO.File.WriteAllText(IO.Path.Combine(Klasor, "stok1.repx"), "STKKOD")
        IO.File.WriteAllText(IO.Path.Combine(Klasor, "stok2.repx"), "STKCINSI")
        Dim F = Ac(New FrmSorgu)
        F.cmbModul.SelectedIndex = 1
        Yanitla(Of FrmDizaynTanim)(Sub(D)
                                      Esit("Stok", D.txtmodul.Text)
                                      ' Five OK answers are queued for the five Kaydet presses
                                      ' that follow. The presses step through no name, no label, a
                                      ' missing label file, then two valid saves.
                                      MesajlariYanitla(True, True, True, True, True)
                                      D.SimpleButton2.PerformClick()
                                      D.txtdizaynadi.Text = "Kutu"
                                      D.SimpleButton2.PerformClick()
                                      D.txtetiketname.Text = "yok.repx"
                                      D.SimpleButton2.PerformClick()
                                      D.txtetiketname.Text = "stok1.repx"
                                      D.SimpleButton2.PerformClick()
                                      ' A second save of the same design must update it rather
                                      ' than add a copy, which leaves one grid row.
                                      D.SimpleButton2.PerformClick()
                                      D.Close()
                                  End Sub)
        F.BtnYeni.PerformClick()
        ' Mesajlar is read after BtnYeni returns, because the design dialog is modal and all five
        ' answers happen inside it.
        Esit("Lütfen Dizayn Adı Belirtiniz ...|Lütfen Etiket Seçimi Yapınız ...|Etiket Dizaynı Bulunamadı ...|Kaydedildi ...|Kaydedildi ...", String.Join("|", Mesajlar))
        Esit(1, F.GridView2.DataRowCount, "ikinci Kaydet çoğaltmaz")
        F.Close()
        F = Ac(New FrmSorgu)
        F.cmbModul.SelectedIndex = 1
        Yanitla(Of FrmDizaynTanim)(Sub(D)
                                      ' Editing opens the saved design with its name in the id box
                                      ' and the active box unticked.
                                      Esit("Kutu", D.txtdizaynid.Text)
                                      Dogru(D.chkaktif.Checked = False)
                                      D.txtetiketname.Text = "stok2.repx"
                                      MesajiYanitla()
                                      D.SimpleButton2.PerformClick()
                                      D.Close()
                                  End Sub)
        F.BtnDuzenle.PerformClick()
        F.Close()
        F = Ac(New FrmSorgu)
        F.cmbModul.SelectedIndex = 1
        Esit(1, F.GridView2.DataRowCount)
        Esit("stok2.repx", F.GridView2.GetRowCellValue(0, "ETIKETADI"))
        IO.File.Delete(IO.Path.Combine(Klasor, "Stokdesigns.xml"))
        ' A directory with the designs file's name makes the dialog's save fail, and the message
        ' must then name that file.
        IO.Directory.CreateDirectory(IO.Path.Combine(Klasor, "Stokdesigns.xml"))
        Yanitla(Of FrmDizaynTanim)(Sub(D)
                                      D.txtdizaynadi.Text = "Yeni"
                                      D.txtetiketname.Text = "stok1.repx"
                                      MesajiYanitla()
                                      D.SimpleButton2.PerformClick()
                                      D.Close()
                                  End Sub)
        F.BtnYeni.PerformClick()
        IO.Directory.Delete(IO.Path.Combine(Klasor, "Stokdesigns.xml"))
        Dogru(Mesaj.Contains("Stokdesigns.xml"), Mesaj)
    End Sub

    Public Sub D3_EtiketDosyasi_SecilenDosyaninAdiKalir()
        Dim Dosya = IO.Path.Combine(Klasor, "secilen.repx")
        IO.File.WriteAllText(Dosya, "STKKOD")
        Dim F = Ac(New FrmSorgu)
        Dim Etiket As String = Nothing
        Yanitla(Of FrmDizaynTanim)(Sub(D)
                                      ' This is a nested answer: the label box's ellipsis opens a
                                      ' file dialog, matched here by its type name DialogForm and
                                      ' checked by its caption.
                                      Yanitla(Of Form)(Sub(Secici)
                                                           Esit("Rapor Dizaynını Seçiniz ...", Secici.Text)
                                                           Dim Kutular = Secici.Controls.OfType(Of ComboBox).ToList
                                                           ' The empty combo is taken as the file-name box. A
                                                           ' full path is typed, yet only the bare file name
                                                           ' must remain in the label box.
                                                           Kutular.First(Function(k) k.Text = "").Text = Dosya
                                                           Secici.Controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                                                       End Sub, Function(x) x.GetType.Name = "DialogForm")
                                      D.txtetiketname.PerformClick(D.txtetiketname.Properties.Buttons(0))
                                      Etiket = D.txtetiketname.Text
                                      D.Close()
                                  End Sub)
        F.BtnYeni.PerformClick()
        Esit("secilen.repx", Etiket)
    End Sub

    Public Sub D4_Tasarla_SorguAlanlariylaDuzenKaydeder()
        Dim F = Ac(New FrmSorgu)
        ' Row 1's query feeds the Stok design, so the designer is expected to list exactly these
        ' two fields.
        F.GridView1.SetRowCellValue(1, "sorgu", "SELECT STKKOD, STKCINSI FROM STKKART")
        F.cmbModul.SelectedIndex = 1
        Dim Alanlar As New List(Of String)
        ' Tasarla arms the designer answer before pressing the design button because FrmReport
        ' opens modally. Each run records the field list it saw and saves with the first field
        ' ticked.
        Dim Tasarla = Sub(D As FrmDizaynTanim)
                          Yanitla(Of FrmReport)(Sub(R)
                                                    Alanlar.Add(String.Join(",", R.ReportDesigner1.AlanListesi.Items.Cast(Of Object)))
                                                    R.ReportDesigner1.AlanListesi.SetItemChecked(0, True)
                                                    R.ReportDesigner1.KaydetDugmesi.PerformClick()
                                                    R.Close()
                                                End Sub)
                          D.SimpleButton1.PerformClick()
                      End Sub
        Yanitla(Of FrmDizaynTanim)(Sub(D)
                                      D.txtetiketname.Text = "kutu.repx"
                                      Tasarla(D)
                                      ' A Kullanıcı Tanımlı design with no label name lists
                                      ' description fields and saves to etiket.repx, as the
                                      ' asserts below show.
                                      D.txtmodul.Text = "Kullanıcı Tanımlı"
                                      D.txtetiketname.Text = ""
                                      Tasarla(D)
                                      D.txtmodul.Text = "Stok"
                                      ' A query on a missing table must give an error that names
                                      ' YOK.
                                      D.txtsorgu.Text = "SELECT * FROM YOK"
                                      MesajiYanitla()
                                      D.SimpleButton1.PerformClick()
                                      D.Close()
                                  End Sub)
        F.BtnYeni.PerformClick()
        Esit("STKKOD,STKCINSI", Alanlar(0))
        ' A saved design holds the ticked field names, so kutu.repx contains STKKOD.
        Esit("STKKOD", IO.File.ReadAllText(IO.Path.Combine(Klasor, "kutu.repx")).Trim)
        Dogru(Alanlar(1).StartsWith("Açıklama 01,Açıklama 02") And Alanlar(1).EndsWith("Açıklama 10"), Alanlar(1))
        Dogru(Mesaj.Contains("YOK"), Mesaj)
        Esit("Açıklama 01", IO.File.ReadAllText(IO.Path.Combine(Klasor, "etiket.repx")).Trim)
    End Sub

    Public Sub D5_Yazdir_SatirlariKopyalariylaPdfYazicisinaBasar()
        IO.File.WriteAllText(IO.Path.Combine(Klasor, "query_list.xml"), "<Kolonlar><Kolonlar><modul>Fatura</modul><sorgu>SELECT * FROM FATHAR WHERE 1=1</sorgu></Kolonlar></Kolonlar>")
        IO.File.WriteAllText(IO.Path.Combine(Klasor, "fatura.repx"), "FATHARSTKKOD" & vbLf & "FATHARMIKTAR")
        Dim Tasarimlar As New DataTable
        For Each Kolon In {"modul", "DURUM", "VARSAYILAN", "DOSYAADI", "ETIKETADI"}
            Tasarimlar.Columns.Add(Kolon)
        Next
        ' Row 0 is incomplete and points at a missing label. Row 1 is active and default, with a
        ' real label file.
        Tasarimlar.Rows.Add("Fatura", "", False, "Eksik", "yok.repx")
        Tasarimlar.Rows.Add("Fatura", True, True, "Etiket", "fatura.repx")
        ' xmlyaz2 writes the table under the Faturadesigns name, which the list screen then reads
        ' for the Fatura module.
        Call New islemler().xmlyaz2(Tasarimlar, "Faturadesigns")
        Dim F As New FrmDizaynList("Fatura")
        F.dt.Columns.Add("KOD1")
        F.dt.Columns.Add("KOD2")
        F.dt.Columns.Add("ETIKETMIK")
        ' Two pending rows: the first asks for 2 copies and the second for 0.
        F.dt.Rows.Add("1", "2", 2)
        F.dt.Rows.Add("4", "1", 0)
        Ac(F)
        Esit(2, F.GridView1.DataRowCount)
        Dogru(F.ComboBoxEdit1.Properties.Items.Contains("PDF"), "PDF yazıcısı listede")
        MesajiYanitla()
        F.GridView1.HucreDugmesiTikla(1, F.GridColumn3)
        Esit("Lütfen Yazıcı Seçimi Yapınız", Mesaj)
        F.ComboBoxEdit1.SelectedItem = "PDF"
        MesajiYanitla()
        F.GridView1.HucreDugmesiTikla(0, F.GridColumn3)
        Esit("Etiket Dizaynı Bulunamadı ...", Mesaj)
        Dim PdfKlasoru = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        IO.Directory.CreateDirectory(PdfKlasoru)
        Dim Onceki = IO.Directory.GetFiles(PdfKlasoru)
        ' With PDF chosen, row 1's valid design prints. New output is found by comparing the
        ' user's PDF folder with its earlier listing.
        F.GridView1.HucreDugmesiTikla(1, F.GridColumn3)
        Dim Yeniler = Function() IO.Directory.GetFiles(PdfKlasoru).Except(Onceki).ToList
        Bekle(Function() Yeniler().Count > 0, 60)
        ' The extra wait lets printing finish and any further file appear before files are
        ' counted.
        Threading.Thread.Sleep(3000)
        Esit(1, Yeniler().Count, "0 adetli satır basılmaz")
        Dim Pdf = IO.File.ReadAllText(Yeniler()(0), Text.Encoding.ASCII)
        ' This counts page objects, and the non-s character after Page excludes the /Pages tree.
        ' ETIKETMIK 2 gives two pages, and the 0-count row adds no file.
        Esit(2, Text.RegularExpressions.Regex.Matches(Pdf, "/Type\s*/Page[^s]").Count, "iki kopya")
        ' Kullanıcı Tanımlı: each pending row prints its own label, ETIKETMIK times.
        Tasarimlar.Rows.Clear()
        Tasarimlar.Rows.Add("Kullanıcı Tanımlı", True, True, "Serbest", "fatura.repx")
        Call New islemler().xmlyaz2(Tasarimlar, "Kullanıcı Tanımlıdesigns")
        Dim K As New FrmDizaynList("Kullanıcı Tanımlı")
        K.dt.Columns.Add("Açıklama 01")
        K.dt.Columns.Add("ETIKETMIK")
        K.dt.Rows.Add("Birinci", 1)
        K.dt.Rows.Add("İkinci", 1)
        Ac(K)
        K.ComboBoxEdit1.SelectedItem = "PDF"
        Onceki = IO.Directory.GetFiles(PdfKlasoru)
        K.GridView1.HucreDugmesiTikla(0, K.GridColumn3)
        ' Two rows, each with count 1, must produce two files of one page each.
        Bekle(Function() Yeniler().Count >= 2, 60)
        Threading.Thread.Sleep(3000)
        Esit("1,1", String.Join(",", Yeniler().Select(Function(d) Text.RegularExpressions.Regex.Matches(IO.File.ReadAllText(d, Text.Encoding.ASCII), "/Type\s*/Page[^s]").Count)), "satır başına bir etiket")
    End Sub
End Class
