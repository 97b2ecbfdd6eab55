' Lets the user set ranges and filters over the account cards in the company database's CARKART
' table, lists the matching cards in a grid with a per-row label count, and then opens label
' printing or grid export. On load the custom-code captions are read once and copied onto the
' criteria labels and grid columns. Lookup buttons and Enter-key lookups fill the criteria boxes.
' BtnListele_ItemClick turns the boxes into a parameterized WHERE clause and fills the grid. The
' print and export buttons are enabled only after a listing, and yeni turns them off again. Every
' database step shares the form-level connection Baglan and closes it first if it is still open.
Imports ObredexCommon
Imports ObredexCommon.Islemler
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports ObredexCommon.Obredex.Enums

Partial Public Class FrmCariMenu

    ''' <summary>
    ''' One connection for the whole form, built from the shared Command's connection string; the
    ''' listing and both Enter lookups reuse it, so each of them closes it before opening.
    ''' </summary>
    Dim Baglan As New SqlClient.SqlConnection(Command.Connection.ConnectionString)
    ''' <summary>
    ''' Message helper that every Catch in this form uses to report exceptions instead of letting
    ''' them escape an event handler.
    ''' </summary>
    Public Msg As New Obredex.Editors.Messages(ApplicationName)

    ''' <summary>
    ''' Captions must be in place before the user sees the criteria labels or the grid, so they are
    ''' loaded here, once per form.
    ''' </summary>
    Private Sub FrmCariMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BaslikGetir()
    End Sub

    ''' <summary>
    ''' Opens the account card picker, pre-searched with the current start code; on OK only the
    ''' first selected row is used, for both the code and the title.
    ''' </summary>
    Private Sub txtCarKod1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtCarKod1.ButtonClick
        Try

            Dim Frm As New ObredexCariForms.FrmListCarKart(True)
            Frm.txtAra.Text = txtCarKod1.Text.Trim
            If Frm.ShowDialog = DialogResult.OK Then
                txtCarKod1.Text = Frm.Result(0).CarKod
                txtCarUnvan1.Text = Frm.Result(0).Unvan1

            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

    ''' <summary>
    ''' With Ctrl held and the keypad Add key pressed, copies the trimmed start code into the end
    ''' code so the range covers a single code.
    ''' </summary>
    Private Sub txtcarkod1_KeyDown(sender As Object, e As KeyEventArgs)
        Try
            If e.KeyCode = Keys.Add Then
                If e.Control Then
                    txtCarKod2.Text = txtCarKod1.Text.Trim
                End If
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the five custom-code titles of the Cari module and shows each one in three places: the
    ''' start-range label, the end-range label and the matching grid column caption.
    ''' </summary>
    Sub BaslikGetir()
        Try
            Dim Basliklar As New Obredex.Data.Eta.Titles(Command, Obredex.Enums.Moduller.Cari)
            Dim Result As Obredex.Data.Eta.Titles.IResult = Basliklar.Islem(Obredex.Data.Eta.Titles.Type.Liste)
            lblozkod1.Text = Result.Saha1
            lblOzkod2.Text = Result.Saha2
            lblOzkod3.Text = Result.Saha3
            lblOzkod4.Text = Result.Saha4
            lblOzkod5.Text = Result.Saha5

            lblOzkod21.Text = Result.Saha1
            lblOzkod22.Text = Result.Saha2
            lblOzkod23.Text = Result.Saha3
            lblOzkod24.Text = Result.Saha4
            lblOzkod25.Text = Result.Saha5
            'Özel Kodların Adları getiriliyor
            colOZKOD1.Caption = Result.Saha1
            colOZKOD2.Caption = Result.Saha2
            colOZKOD3.Caption = Result.Saha3
            colOZKOD4.Caption = Result.Saha4
            colOZKOD5.Caption = Result.Saha5



        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Resets every criterion, sets the label count to 0 and clears all three balance boxes; it
    ''' also disables print and export and hides the list tab, so output needs a fresh listing.
    ''' </summary>
    Sub yeni()
        Try
            txtCarKod1.Text = ""
            txtCarUnvan1.Text = ""
            txtCarOzKod1.Text = ""
            txtCarOzKod2.Text = ""
            txtCarOzKod3.Text = ""
            txtCarOzKod4.Text = ""
            txtCarOzKod5.Text = ""
            txtCarKod2.Text = ""
            txtCarUnvan2.Text = ""
            txtCarOzKod12.Text = ""
            txtCarOzKod22.Text = ""
            txtCarOzKod32.Text = ""
            txtCarOzKod42.Text = ""
            txtCarOzKod52.Text = ""
            txtCarMusSat.Text = ""
            txtCarGrup.Text = ""
            txtCarSektor.Text = ""
            txtCarBolge.Text = ""
            txtCarGrup.Text = ""
            txtCarEtiketAdet.Text = 0
            txtCarBorcBakiye.Checked = False
            txtCarAlacakBakiye.Checked = False
            txtCarBakiyesiz.Checked = False
            BtnDisaVer.Enabled = False
            BtnYazdir.Enabled = False
            TabPageListe.PageVisible = False
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the query in three steps: validation, one WHERE fragment per criterion, and a fill of
    ''' a DataTable that gets an extra label-count column.
    ''' </summary>
    Private Sub BtnListele_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnListele.ItemClick
        Try
            Try
                'Kriterlerin kontrolu
                If txtCarKod1.Text = "" Or txtCarKod2.Text = "" Then
                    Msg.Mesaj("Lütfen Listelemeden Önce Cari Bilgilerini Giriniz ...", True)
                    txtCarKod1.Focus()
                    Exit Sub
                End If
                TabPageListe.PageVisible = True
                XtraTabControl1.SelectedTabPage = TabPageListe
                'Dataset Dolduralacak 
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()

                Dim Cmd As New SqlClient.SqlCommand
                Cmd.Connection = Baglan


                'Cari Kod
                Dim CarKod As String
                ' Each range gives ">=", "<=", both, or nothing depending on which side is filled;
                ' e.g. "100" to "199" gives " and CARKOD>=@CarKod1 and CARKOD<=@CarKod2".
                CarKod = If(txtCarKod1.Text.Trim = "" And txtCarKod2.Text.Trim = "", "",
                            If(txtCarKod1.Text.Trim <> "" And txtCarKod2.Text.Trim = "", " and CARKOD>=@CarKod1",
                            If(txtCarKod1.Text.Trim = "" And txtCarKod2.Text.Trim <> "", " and CARKOD<=@CarKod2",
                            " and CARKOD>=@CarKod1 and CARKOD<=@CarKod2")))
                ' Both parameters are added even when the fragment does not reference them, so the
                ' parameter list is the same on every run.
                Cmd.Parameters.AddWithValue("@CarKod1", txtCarKod1.Text.Trim)
                Cmd.Parameters.AddWithValue("@CarKod2", txtCarKod2.Text.Trim)
                'Cari unvan
                Dim CarUnvan As String
                ' Title ranges compare strings, so "A" to "C" admits "B..." but not a title
                ' starting with "C" followed by more characters, since those sort after "C".
                CarUnvan = If(txtCarUnvan1.Text.Trim = "" And txtCarUnvan2.Text.Trim = "", "",
                            If(txtCarUnvan1.Text.Trim <> "" And txtCarUnvan2.Text.Trim = "", " and CARUNVAN>=@CarUnvan1",
                            If(txtCarUnvan1.Text.Trim = "" And txtCarUnvan2.Text.Trim <> "", " and CARUNVAN<=@CarUnvan2",
                            " and CARUNVAN>=@CarUnvan1 and CARUNVAN<=@CarUnvan2")))
                Cmd.Parameters.AddWithValue("@CarUnvan1", txtCarUnvan1.Text.Trim)
                Cmd.Parameters.AddWithValue("@CarUnvan2", txtCarUnvan2.Text.Trim)


                'Filtre1 İçin Özel Kod İşlemleri
                Dim FiltreOzel1, FiltreOzel2, FiltreOzel3, FiltreOzel4, FiltreOzel5, FiltreMusteri, FiltreSektor, FiltreBolge, FiltreGrup As String
                Dim FiltreBakiye1, FiltreBakiye2, FiltreBakiye3, FiltreBakiye4, FiltreBakiye5, FiltreBakiye6, FiltreBakiye7, FiltreBakiye8 As String

                ' Custom code 1 range, with the same four cases as the code range; e.g. only "X"
                ' at the start gives " and CAROZKOD1>=@OzKod1".
                FiltreOzel1 = If(txtCarOzKod1.Text.Trim = "" And txtCarOzKod12.Text.Trim = "", "",
                            If(txtCarOzKod1.Text.Trim <> "" And txtCarOzKod12.Text.Trim = "", " and CAROZKOD1>=@OzKod1",
                            If(txtCarOzKod1.Text.Trim = "" And txtCarOzKod12.Text.Trim <> "", " and CAROZKOD1<=@OzKod12",
                            " and CAROZKOD1>=@OzKod1 and CAROZKOD1<=@OzKod12")))
                Cmd.Parameters.AddWithValue("@OzKod1", txtCarOzKod1.Text.Trim)
                Cmd.Parameters.AddWithValue("@OzKod12", txtCarOzKod12.Text.Trim)


                FiltreOzel2 = If(txtCarOzKod2.Text.Trim = "" And txtCarOzKod22.Text.Trim = "", "",
                            If(txtCarOzKod2.Text.Trim <> "" And txtCarOzKod22.Text.Trim = "", " and CAROZKOD2>=@OzKod2",
                            If(txtCarOzKod2.Text.Trim = "" And txtCarOzKod22.Text.Trim <> "", " and CAROZKOD2<=@OzKod22",
                            " and CAROZKOD2>=@OzKod2 and CAROZKOD2<=@OzKod22")))
                Cmd.Parameters.AddWithValue("@OzKod2", txtCarOzKod2.Text.Trim)
                Cmd.Parameters.AddWithValue("@OzKod22", txtCarOzKod22.Text.Trim)

                FiltreOzel3 = If(txtCarOzKod3.Text.Trim = "" And txtCarOzKod32.Text.Trim = "", "",
                            If(txtCarOzKod3.Text.Trim <> "" And txtCarOzKod32.Text.Trim = "", " and CAROZKOD3>=@OzKod3",
                            If(txtCarOzKod3.Text.Trim = "" And txtCarOzKod32.Text.Trim <> "", " and CAROZKOD3<=@OzKod32",
                            " and CAROZKOD3>=@OzKod3 and CAROZKOD3<=@OzKod32")))
                Cmd.Parameters.AddWithValue("@OzKod3", txtCarOzKod3.Text.Trim)
                Cmd.Parameters.AddWithValue("@OzKod32", txtCarOzKod32.Text.Trim)

                FiltreOzel4 = If(txtCarOzKod4.Text.Trim = "" And txtCarOzKod42.Text.Trim = "", "",
                            If(txtCarOzKod4.Text.Trim <> "" And txtCarOzKod42.Text.Trim = "", " and CAROZKOD4>=@OzKod4",
                            If(txtCarOzKod4.Text.Trim = "" And txtCarOzKod42.Text.Trim <> "", " and CAROZKOD4<=@OzKod42",
                            " and CAROZKOD4>=@OzKod4 and CAROZKOD4<=@OzKod42")))
                Cmd.Parameters.AddWithValue("@OzKod4", txtCarOzKod4.Text.Trim)
                Cmd.Parameters.AddWithValue("@OzKod42", txtCarOzKod42.Text.Trim)

                FiltreOzel5 = If(txtCarOzKod5.Text.Trim = "" And txtCarOzKod52.Text.Trim = "", "",
                            If(txtCarOzKod5.Text.Trim <> "" And txtCarOzKod52.Text.Trim = "", " and CAROZKOD5>=@OzKod5",
                            If(txtCarOzKod5.Text.Trim = "" And txtCarOzKod52.Text.Trim <> "", " and CAROZKOD5<=@OzKod52",
                            " and CAROZKOD5>=@OzKod5 and CAROZKOD5<=@OzKod52")))
                Cmd.Parameters.AddWithValue("@OzKod5", txtCarOzKod5.Text.Trim)
                Cmd.Parameters.AddWithValue("@OzKod52", txtCarOzKod52.Text.Trim)

                ' These four are equality filters, not ranges; an empty box adds no clause. The
                ' customer/seller box compares CARGRUPKODU, while the group box compares
                ' CARGRUPKOD.
                FiltreMusteri = If(txtCarMusSat.Text.Trim = "", "", " and CARGRUPKODU=@MusSat")
                FiltreSektor = If(txtCarSektor.Text.Trim = "", "", " and CARSEKTORKODU=@Sektor")
                FiltreBolge = If(txtCarBolge.Text.Trim = "", "", " and CARBOLGEKODU=@Bolge")
                FiltreGrup = If(txtCarGrup.Text.Trim = "", "", " and CARGRUPKOD=@Grup")
                Cmd.Parameters.AddWithValue("@MusSat", txtCarMusSat.Text.Trim)
                Cmd.Parameters.AddWithValue("@Sektor", txtCarSektor.Text.Trim)
                Cmd.Parameters.AddWithValue("@Bolge", txtCarBolge.Text.Trim)
                Cmd.Parameters.AddWithValue("@Grup", txtCarGrup.Text.Trim)

                ' The eight balance filters cover all eight check-box combinations and exclude
                ' each other, so at most one adds a clause; e.g. debt only gives CARBAKIYE>0,
                ' credit plus zero gives CARBAKIYE<=0, and all or none adds nothing.
                FiltreBakiye1 = If(txtCarBorcBakiye.Checked And txtCarBakiyesiz.Checked And txtCarAlacakBakiye.Checked = True, " ", " ")
                FiltreBakiye2 = If(txtCarBorcBakiye.Checked And txtCarBakiyesiz.Checked = True And txtCarAlacakBakiye.Checked = False, "AND CARBAKIYE>=0 ", " ")
                FiltreBakiye3 = If(txtCarBorcBakiye.Checked = True And txtCarBakiyesiz.Checked = False And txtCarAlacakBakiye.Checked = False, "AND CARBAKIYE>0 ", " ")
                FiltreBakiye4 = If(txtCarBorcBakiye.Checked = True And txtCarBakiyesiz.Checked = False And txtCarAlacakBakiye.Checked = True, "AND CARBAKIYE<>0 ", " ")
                FiltreBakiye5 = If(txtCarBorcBakiye.Checked = False And txtCarBakiyesiz.Checked = False And txtCarAlacakBakiye.Checked = False, " ", " ")
                FiltreBakiye6 = If(txtCarBorcBakiye.Checked = False And txtCarBakiyesiz.Checked = True And txtCarAlacakBakiye.Checked = False, "AND CARBAKIYE=0 ", " ")
                FiltreBakiye7 = If(txtCarBorcBakiye.Checked = False And txtCarBakiyesiz.Checked = True And txtCarAlacakBakiye.Checked = True, "AND CARBAKIYE<=0 ", " ")
                FiltreBakiye8 = If(txtCarBorcBakiye.Checked = False And txtCarBakiyesiz.Checked = False And txtCarAlacakBakiye.Checked = True, "AND CARBAKIYE<0 ", " ")

                ' Fragments start with " and" or are blank, and the extra spaces are harmless, so
                ' they can be appended after "WHERE 1=1" in any combination.
                Dim CommandText As String = CarKod & " " & CarUnvan & " " & FiltreOzel1 & " " & FiltreOzel2 & " " & FiltreOzel3 & " " & FiltreOzel4 & " " & FiltreOzel5 & " " & FiltreMusteri & " " & FiltreSektor & " " & FiltreBolge & " " & FiltreGrup & " " & FiltreBakiye1 & " " & FiltreBakiye2 & " " & FiltreBakiye3 & " " & FiltreBakiye4 & " " & FiltreBakiye5 & " " & FiltreBakiye6 & " " & FiltreBakiye7 & " " & FiltreBakiye8
                ' CARSEC is a BIT column that starts at 0 for every row; the database name comes
                ' from SirketName and is concatenated, not parameterized, and NOLOCK reads without
                ' taking shared locks.
                Dim SelectText As String = "Select CAST(0 AS BIT) AS CARSEC,CARKOD,CARUNVAN,CARBAKIYE,CAROZKOD1,CAROZKOD2,CAROZKOD3,CAROZKOD4,CAROZKOD5 from " & SirketName & "..CARKART WITH(NOLOCK) WHERE 1=1 "
                Cmd.CommandText = SelectText & CommandText


                Dim DataAdp As New SqlClient.SqlDataAdapter(Cmd)
                Dim ObjTable As New DataTable
                ' Fill leaves an already-open connection open, which is why Baglan is closed
                ' explicitly afterwards.
                DataAdp.Fill(ObjTable)
                ' ETIKETMIK is not in the query; it is added after the fill so each row can carry
                ' a label count that the query does not supply.
                ObjTable.Columns.Add("ETIKETMIK", GetType(Integer))
                GridControlCarKart.DataSource = ObjTable
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                ' Writes through the grid view, so every row shown in the view gets the same label
                ' count from the count editor.
                For i As Integer = 0 To GridViewCarKart.DataRowCount - 1
                    GridViewCarKart.SetRowCellValue(i, "ETIKETMIK", txtCarEtiketAdet.EditValue)
                Next

                'Çıktı alanı aktif edilecek
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                ' Rebinds the same table that was bound above.
                GridControlCarKart.DataSource = ObjTable

                BtnDisaVer.Enabled = True
                BtnYazdir.Enabled = True
                TabPageListe.PageVisible = True
                XtraTabControl1.SelectedTabPage = TabPageListe
            Catch ex As Exception
                Msg.Hata(ex)
            End Try
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BtnKriterTemizle_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnKriterTemizle.ItemClick
        Try
            yeni()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' On Enter, looks up the end code exactly; on a match the box is replaced with the stored code
    ''' and the title is filled, and on no match both boxes are left as typed.
    ''' </summary>
    Private Sub txtCarKod2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCarKod2.KeyDown
        Try

            If e.KeyCode = Keys.Enter Then
                Try
                    If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    Baglan.Open()
                    Dim Cmd As New SqlCommand

                    Cmd.Connection = Baglan
                    Cmd.CommandText = "SELECT CARKOD,CARUNVAN FROM " & SirketName & "..CARKART WITH(NOLOCK) WHERE CARKOD=@CarKod"
                    Cmd.Parameters.AddWithValue("@CarKod", txtCarKod2.Text)
                    ' The reader is closed on both branches, but the connection stays open until
                    ' the next operation closes it.
                    Dim SqlRed As SqlDataReader = Cmd.ExecuteReader
                    If SqlRed.Read Then
                        txtCarKod2.Text = SqlRed("CARKOD")
                        txtCarUnvan2.Text = SqlRed("CARUNVAN")
                        SqlRed.Close()
                    Else
                        SqlRed.Close()
                    End If

                Catch ex As Exception
                    Msg.Hata(ex)
                End Try
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Ctrl+Add copies each untrimmed start value (code, title and the five custom codes) into its
    ''' end box, turning every range into a single value; Enter runs the same exact lookup as the
    ''' end code box.
    ''' </summary>
    Private Sub txtCarKod1_KeyDown_1(sender As Object, e As KeyEventArgs) Handles txtCarKod1.KeyDown
        Try
            If e.KeyCode = Keys.Add And e.Control Then
                txtCarKod2.Text = txtCarKod1.Text
                txtCarUnvan2.Text = txtCarUnvan1.Text
                txtCarOzKod12.Text = txtCarOzKod1.Text
                txtCarOzKod22.Text = txtCarOzKod2.Text
                txtCarOzKod32.Text = txtCarOzKod3.Text
                txtCarOzKod42.Text = txtCarOzKod4.Text
                txtCarOzKod52.Text = txtCarOzKod5.Text
            End If
            If e.KeyCode = Keys.Enter Then
                Try
                    If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    Baglan.Open()
                    Dim Cmd As New SqlCommand

                    Cmd.Connection = Baglan
                    Cmd.CommandText = "SELECT CARKOD,CARUNVAN FROM " & SirketName & "..CARKART WITH(NOLOCK) WHERE CARKOD=@CarKod"
                    Cmd.Parameters.AddWithValue("@CarKod", txtCarKod1.Text)
                    Dim SqlRed As SqlDataReader = Cmd.ExecuteReader
                    If SqlRed.Read Then
                        txtCarKod1.Text = SqlRed("CARKOD")
                        txtCarUnvan1.Text = SqlRed("CARUNVAN")
                        SqlRed.Close()
                    Else
                        SqlRed.Close()
                    End If

                Catch ex As Exception
                    Msg.Hata(ex)
                End Try
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' All ten custom-code editors share this handler; each editor's Tag is converted to an Integer
    ''' and passed to the picker, and the chosen code is written back into whichever editor was
    ''' clicked.
    ''' </summary>
    Private Sub txtCarOzKod_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtCarOzKod1.ButtonClick, txtCarOzKod2.ButtonClick, txtCarOzKod3.ButtonClick, txtCarOzKod4.ButtonClick, txtCarOzKod5.ButtonClick, txtCarOzKod12.ButtonClick, txtCarOzKod22.ButtonClick, txtCarOzKod32.ButtonClick, txtCarOzKod42.ButtonClick, txtCarOzKod52.ButtonClick
        Try
            Dim OzelKod As Integer = TryCast(sender, ButtonEdit).Tag
            Dim FormTanim As New ObredexForms.FrmListOzkod(OzelKod, Moduller.Cari)
            If FormTanim.ShowDialog = DialogResult.OK Then
                CType(sender, ButtonEdit).Text = FormTanim.Result(0).OzKod
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Closes only this form; the shared connection is not touched here.
    ''' </summary>
    Private Sub btnKapat_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Passes only the trimmed code range and the label count to the design/output form; the other
    ''' criteria used to fill the grid are not passed on.
    ''' </summary>
    Private Sub BtnYazdir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnYazdir.ItemClick
        Try
            Dim CikisEkran = New ObredexForms.FrmListDizaynTip(Design.Moduller.EtiketCari, txtCarKod1.Text.Trim, txtCarKod2.Text.Trim, txtCarEtiketAdet.EditValue)
            CikisEkran.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Exports whatever the grid view currently shows, under the fixed title "Cari Etiket Listesi".
    ''' </summary>
    Private Sub BtnDisaVer_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnDisaVer.ItemClick
        Try
            Dim CikisEkran = New ObredexForms.FrmExport(GridViewCarKart, "Cari Etiket Listesi")
            CikisEkran.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same picker as the custom-code buttons, but with the fixed number 10 instead of an
    ''' editor Tag.
    ''' </summary>
    Private Sub txtCarMusSat_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtCarMusSat.ButtonClick
        Try
            Dim FormTanim As New ObredexForms.FrmListOzkod(10, Moduller.Cari)
            If FormTanim.ShowDialog = DialogResult.OK Then
                txtCarMusSat.Text = FormTanim.Result(0).OzKod
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same picker pattern with the fixed number 11; the chosen code feeds the CARSEKTORKODU
    ''' equality filter.
    ''' </summary>
    Private Sub txtCarSektor_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtCarSektor.ButtonClick
        Try
            Dim FormTanim As New ObredexForms.FrmListOzkod(11, Moduller.Cari)
            If FormTanim.ShowDialog = DialogResult.OK Then
                txtCarSektor.Text = FormTanim.Result(0).OzKod
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same picker pattern with the fixed number 12; the chosen code feeds the CARBOLGEKODU
    ''' equality filter.
    ''' </summary>
    Private Sub txtCarBolge_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtCarBolge.ButtonClick
        Try
            Dim FormTanim As New ObredexForms.FrmListOzkod(12, Moduller.Cari)
            If FormTanim.ShowDialog = DialogResult.OK Then
                txtCarBolge.Text = FormTanim.Result(0).OzKod
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The body is empty, so rows keep the view's default appearance.
    ''' </summary>
    Private Sub GridViewCarKart_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridViewCarKart.RowStyle

    End Sub

    ''' <summary>
    ''' Uses the group-list picker instead of the custom-code picker, and takes GrpKod from the
    ''' first selected row.
    ''' </summary>
    Private Sub txtCarGrup_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtCarGrup.ButtonClick

        Try
            Dim FormTanim As New ObredexForms.FrmListCarGrup
            If FormTanim.ShowDialog = DialogResult.OK Then
                txtCarGrup.Text = FormTanim.Result(0).GrpKod
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the start-code picker, filling the end code and end title.
    ''' </summary>
    Private Sub txtCarKod2_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtCarKod2.ButtonClick
        Try

            Dim Frm As New ObredexCariForms.FrmListCarKart(True)
            Frm.txtAra.Text = txtCarKod2.Text.Trim
            If Frm.ShowDialog = DialogResult.OK Then
                txtCarKod2.Text = Frm.Result(0).CarKod
                txtCarUnvan2.Text = Frm.Result(0).Unvan1

            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
End Class
