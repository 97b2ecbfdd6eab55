' Lets the user pick stock cards by ranges of code, name and five custom codes, list those with a
' nonzero balance, and post stock slips that bring the selected balances to zero. Listing fills
' GridView1 from STKKART. The start action splits the selected rows by sign. Then, in one
' transaction, it takes the next slip number, writes a slip with lines for positive balances and
' another for negative ones, calls MizanStk.Stok for each product code on them, and stores the
' next number back. The handlers that query share the Baglan connection. The start buttons appear
' only after a listing and are hidden again after a successful post.
Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexCommon.Obredex
Imports ObredexForms
Imports ObredexStokForms
Imports DevExpress.XtraEditors.Controls
Imports ObredexCommon.Obredex.Enums

Public Class FrmUrunBakiyeSifirlama
    ''' <summary>
    ''' Shared by the lookup, listing and posting handlers, each of which closes it if it is still
    ''' open before calling Open, since Open on an already open connection throws.
    ''' </summary>
    Public Baglan As New SqlConnection(ObredexCommon.Islemler.Command.Connection.ConnectionString)
    Public Msg As New Editors.Messages(ObredexCommon.Islemler.ApplicationName)

    ''' <summary>
    ''' Reads the stock module's custom-code titles once and puts the same five titles on the
    ''' start-range labels, the end-range labels and the grid columns, so all three show matching
    ''' names.
    ''' </summary>
    Sub BaslikGetir()
        Dim Baslik As New Data.Eta.Titles(ObredexCommon.Islemler.Command, Moduller.Stok)
        Dim Result As Data.Eta.Titles.IResult
        Result = Baslik.Islem(Data.Eta.Titles.Type.GetTitles)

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
        colSTKOZKOD1.Caption = Result.Saha1
        colSTKOZKOD2.Caption = Result.Saha2
        colSTKOZKOD3.Caption = Result.Saha3
        colSTKOZKOD4.Caption = Result.Saha4
        colSTKOZKOD5.Caption = Result.Saha5
    End Sub
    Private Sub FrmUrunBakiyeSifirlama_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            BaslikGetir()
            ' Registers GridView1 with SaveRestore, keyed by the layout path, the user code and
            ' this form's name.
            Dim Duzen As New Editors.SaveRestore(ObredexCommon.Islemler.LayoutPath, ObredexCommon.Islemler.KulKod)
            Duzen.EventObject(Me.GridView1, Me.Name)
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' This handler is attached to both product-code boxes. Enter looks up the text of the box it
    ''' was pressed in and fills that box and its own name box.
    ''' </summary>
    Private Sub txtStkKod_KeyDown(sender As Object, e As KeyEventArgs) Handles txtStkKod2.KeyDown, txtStkKod.KeyDown
        Try
            ' Ctrl with the keypad plus key copies every start-range criterion to its end-range
            ' box, so one code, name or custom code can serve as both ends of its range.
            If e.KeyCode = Keys.Add And e.Control Then
                txtStkKod2.Text = txtStkKod.Text

                txtStkCins2.Text = txtStkCins.Text

                txtOzKod12.Text = txtOzKod1.Text

                txtOzKod22.Text = txtOzKod2.Text

                txtOzKod32.Text = txtOzKod3.Text

                txtOzKod42.Text = txtOzKod4.Text

                txtOzKod52.Text = txtOzKod5.Text


            End If
            If e.KeyCode = Keys.Enter Then
                ' sender picks the pair of boxes; any sender other than txtStkKod2 falls back to
                ' the first code and name pair.
                Dim Kod = If(sender Is txtStkKod2, txtStkKod2, txtStkKod)
                Dim Cins = If(sender Is txtStkKod2, txtStkCins2, txtStkCins)
                Try
                    If Baglan.State = ConnectionState.Open Then
                        Baglan.Close()
                    End If
                    Baglan.Open()
                    Dim Komut As New SqlCommand
                    Komut.Connection = Baglan
                    Komut.CommandText = "SELECT STKKOD,STKCINSI FROM " & ObredexCommon.Islemler.SirketName & "..STKKART WITH(NOLOCK) WHERE STKKOD=@STKKOD"
                    Komut.Parameters.AddWithValue("@STKKOD", Kod.Text)

                    Dim oku = Komut.ExecuteReader
                    ' A match replaces the typed text with the stored code and name; with no match
                    ' both boxes keep what they had.
                    If oku.Read Then
                        Kod.Text = oku.Item("STKKOD")
                        Cins.Text = oku.Item("STKCINSI")
                        oku.Close()
                    Else
                        oku.Close()
                        Exit Sub
                    End If

                Catch ex As Exception
                    Msg.Hata(ex)
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtOzKod_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtOzKod52.ButtonClick, txtOzKod4.ButtonClick, txtOzKod42.ButtonClick, txtOzKod32.ButtonClick, txtOzKod3.ButtonClick, txtOzKod22.ButtonClick, txtOzKod2.ButtonClick, txtOzKod12.ButtonClick, txtOzKod1.ButtonClick, txtOzKod5.ButtonClick
        Try
            Dim OzelKod As Integer
            ' The Tag of each custom-code box holds its number, 1 to 5, which selects the list to
            ' open. A box without a Tag gives 0 in CInt.
            OzelKod = CInt(TryCast(sender, DevExpress.XtraEditors.ButtonEdit).Tag)
            Dim FormTanim As New FrmListOzkod(OzelKod, Moduller.Stok)
            If FormTanim.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Only the first chosen item is used, and its code goes into the box whose button
                ' was clicked.
                CType(sender, DevExpress.XtraEditors.ButtonEdit).Text = FormTanim.Result(0).OzKod
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub txtStkKod_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtStkKod.ButtonClick
        Try
            Dim stk As New FrmListStk(True)
            ' The trimmed current text becomes the search text of the product list, and only the
            ' first chosen row is used.
            stk.txtAra.Text = txtStkKod.Text.Trim
            If stk.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtStkKod.Text = stk.Result(0).StkKod
                txtStkCins.Text = stk.Result(0).StkCinsi1
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub txtStkKod2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtStkKod2.ButtonClick
        Try
            Dim stk As New FrmListStk(True)
            ' Same as the start-box picker, but fills the end-range code and name boxes.
            stk.txtAra.Text = txtStkKod2.Text.Trim
            If stk.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtStkKod2.Text = stk.Result(0).StkKod
                txtStkCins2.Text = stk.Result(0).StkCinsi1
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub BtnKapat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnKapat.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Blanks every criterion box, both range ends and the warehouse, but leaves the grid as it is;
    ''' it also runs after a successful post.
    ''' </summary>
    Sub temizle()
        Try
            txtStkKod.Text = ""
            txtStkCins.Text = ""
            txtOzKod1.Text = ""
            txtOzKod2.Text = ""
            txtOzKod3.Text = ""
            txtOzKod4.Text = ""
            txtOzKod5.Text = ""
            txtStkKod2.Text = ""
            txtStkCins2.Text = ""
            txtOzKod12.Text = ""
            txtOzKod22.Text = ""
            txtOzKod32.Text = ""
            txtOzKod42.Text = ""
            txtOzKod52.Text = ""
            txtDepoKod.Text = ""

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub BtnKriterTemizle_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnKriterTemizle.ItemClick
        Try
            temizle()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub BtnListele_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnListele.ItemClick
        Try
            ' Shows the result tab and the select-all, unselect-all and start buttons, which stay
            ' visible until a post succeeds.
            TabPageListe.PageVisible = True
            XtraTabControl1.SelectedTabPage = TabPageListe
            BtnBaslat.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnTumKaldir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnTumSec.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

            If Baglan.State = ConnectionState.Open Then
                Baglan.Close()
            End If
            Baglan.Open()

            Dim Komut As New SqlCommand
            Komut.Connection = Baglan
            ' An empty criterion is replaced by the column itself, so that end of the range drops
            ' out: with @KOD 'A100' and @KOD2 empty the test is STKKOD BETWEEN 'A100' AND STKKOD,
            ' giving codes from A100 up. A row whose column is NULL never passes a BETWEEN. Only
            ' cards with a nonzero balance are listed.
            Komut.CommandText = "DECLARE @KOD VARCHAR(40),@KOD2 VARCHAR(40),
@CINS VARCHAR(40),@CINS2 VARCHAR(40),
@OZKOD1 VARCHAR(20),@OZKOD2 VARCHAR(20),@OZKOD3 VARCHAR(20),@OZKOD4 VARCHAR(20),@OZKOD5 VARCHAR(20),
@OZKOD12 VARCHAR(20),@OZKOD22 VARCHAR(20),@OZKOD32 VARCHAR(20),@OZKOD42 VARCHAR(20),@OZKOD52 VARCHAR(20),@FIYNO VARCHAR(40),@RESIMFLAG INT,@FIYFLAG INT

SET @KOD=@P_KOD
SET @KOD2=@P_KOD2
SET @CINS=@P_CINS
SET @CINS2=@P_CINS2

SET @OZKOD1=@P_OZKOD1
SET @OZKOD2=@P_OZKOD2
SET @OZKOD3=@P_OZKOD3
SET @OZKOD4=@P_OZKOD4
SET @OZKOD5=@P_OZKOD5

SET @OZKOD12=@P_OZKOD12
SET @OZKOD22=@P_OZKOD22
SET @OZKOD32=@P_OZKOD32
SET @OZKOD42=@P_OZKOD42
SET @OZKOD52=@P_OZKOD52

select STKKOD,STKCINSI,STKBAKIYE,STKBIRIM,STKOZKOD1,STKOZKOD2,STKOZKOD3,STKOZKOD4,STKOZKOD5
 from STKKART WHERE (STKKOD BETWEEN  CASE WHEN @KOD='' THEN STKKOD ELSE @KOD END AND CASE WHEN @KOD2='' THEN STKKOD ELSE @KOD2 END)
AND (STKCINSI BETWEEN  CASE WHEN @CINS='' THEN STKCINSI ELSE @CINS END AND CASE WHEN @CINS2='' THEN STKCINSI ELSE @CINS2 END)
AND (STKOZKOD1 BETWEEN  CASE WHEN @OZKOD1='' THEN STKOZKOD1 ELSE @OZKOD1 END AND CASE WHEN @OZKOD12='' THEN STKOZKOD1 ELSE @OZKOD12 END)
AND (STKOZKOD2 BETWEEN  CASE WHEN @OZKOD2='' THEN STKOZKOD2 ELSE @OZKOD2 END AND CASE WHEN @OZKOD22='' THEN STKOZKOD2 ELSE @OZKOD22 END)
AND (STKOZKOD3 BETWEEN  CASE WHEN @OZKOD3='' THEN STKOZKOD3 ELSE @OZKOD3 END AND CASE WHEN @OZKOD32='' THEN STKOZKOD3 ELSE @OZKOD32 END)
AND (STKOZKOD4 BETWEEN  CASE WHEN @OZKOD4='' THEN STKOZKOD4 ELSE @OZKOD4 END AND CASE WHEN @OZKOD42='' THEN STKOZKOD4 ELSE @OZKOD42 END)
AND (STKOZKOD5 BETWEEN  CASE WHEN @OZKOD5='' THEN STKOZKOD5 ELSE @OZKOD5 END AND CASE WHEN @OZKOD52='' THEN STKOZKOD5 ELSE @OZKOD52 END)
and STKBAKIYE<>0"
            ' Every criterion is trimmed, so a box holding only spaces counts as empty in the
            ' query.
            Komut.Parameters.AddWithValue("@P_KOD", txtStkKod.Text.Trim)
            Komut.Parameters.AddWithValue("@P_KOD2", txtStkKod2.Text.Trim)
            Komut.Parameters.AddWithValue("@P_CINS", txtStkCins.Text.Trim)
            Komut.Parameters.AddWithValue("@P_CINS2", txtStkCins2.Text.Trim)
            Komut.Parameters.AddWithValue("@P_OZKOD1", txtOzKod1.Text.Trim)
            Komut.Parameters.AddWithValue("@P_OZKOD2", txtOzKod2.Text.Trim)
            Komut.Parameters.AddWithValue("@P_OZKOD3", txtOzKod3.Text.Trim)
            Komut.Parameters.AddWithValue("@P_OZKOD4", txtOzKod4.Text.Trim)
            Komut.Parameters.AddWithValue("@P_OZKOD5", txtOzKod5.Text.Trim)
            Komut.Parameters.AddWithValue("@P_OZKOD12", txtOzKod12.Text.Trim)
            Komut.Parameters.AddWithValue("@P_OZKOD22", txtOzKod22.Text.Trim)
            Komut.Parameters.AddWithValue("@P_OZKOD32", txtOzKod32.Text.Trim)
            Komut.Parameters.AddWithValue("@P_OZKOD42", txtOzKod42.Text.Trim)
            Komut.Parameters.AddWithValue("@P_OZKOD52", txtOzKod52.Text.Trim)
            Dim Da As New SqlDataAdapter(Komut)
            Dim Dt As New DataTable
            Da.Fill(Dt)

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            GridControl1.DataSource = Dt
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub BtnBaslat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnBaslat.ItemClick
        Try
            ' Nothing is built, asked or written when no row is selected.
            If GridView1.SelectedRowsCount = 0 Then
                Msg.Mesaj("Hiçbir Ürün Seçili Değil" & vbNewLine & " Lütfen Ürün Seçiniz ...", True)
                Exit Sub
            End If
            ' Selected rows are split by sign before the confirmation, and all four columns, the
            ' balance included, are kept as text.
            Dim _DtEksi As New DataTable
            Dim _DtArti As New DataTable
            _DtEksi.Columns.Add("STKKOD", GetType(String))
            _DtEksi.Columns.Add("STKCINSI", GetType(String))
            _DtEksi.Columns.Add("STKBIRIM", GetType(String))
            _DtEksi.Columns.Add("STKBAKIYE", GetType(String))


            _DtArti.Columns.Add("STKKOD", GetType(String))
            _DtArti.Columns.Add("STKCINSI", GetType(String))
            _DtArti.Columns.Add("STKBIRIM", GetType(String))
            _DtArti.Columns.Add("STKBAKIYE", GetType(String))

            ' Scans data row handles 0 to DataRowCount-1 and keeps only the selected ones. The
            ' listing excludes zero balances; a zero, if present, would go to _DtArti.
            For i = 0 To GridView1.DataRowCount - 1
                Dim Row As DataRow = GridView1.GetDataRow(i)
                If GridView1.IsRowSelected(i) = True Then
                    Dim Miktar As Decimal
                    Miktar = Row("STKBAKIYE")
                    If Miktar < 0 Then
                        _DtEksi.Rows.Add(Row("STKKOD").ToString.Trim, Row("STKCINSI").ToString.Trim, Row("STKBIRIM").ToString.Trim, Row("STKBAKIYE").ToString.Trim)

                    Else
                        _DtArti.Rows.Add(Row("STKKOD").ToString.Trim, Row("STKCINSI").ToString.Trim, Row("STKBIRIM").ToString.Trim, Row("STKBAKIYE").ToString.Trim)
                    End If

                End If
            Next

            ' On refusal nothing has been written yet; the method just closes the connection and
            ' leaves.
            If Msg.Sor("Seçili Ürünlere Sıfırlama İşlemi Yapmak İstediğinizden Emin misiniz ...", False) = Windows.Forms.DialogResult.OK Then
            Else
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Exit Sub
            End If
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()

            Dim SQL As New SqlCommand
            SQL.Connection = Baglan
            Dim trans As SqlTransaction
            ' Every write from here to the commit runs in this one transaction, so a failure
            ' anywhere undoes the counter, the slips, the lines and the lock row together.
            trans = Baglan.BeginTransaction

            SQL.Transaction = trans
            Try
                Dim No As Integer = 0

                ' The LOCKMODUL 1 row is deleted at the start and inserted again just before the
                ' commit. The delete keeps its lock on that row until the transaction ends, so
                ' another session that tries to change the same row waits for this one.
                SQL.CommandText = "SELECT * FROM LOCKTABLE WHERE LOCKMODUL='1'"
                SQL.ExecuteNonQuery()
                SQL.CommandText = "DELETE FROM LOCKTABLE WHERE LOCKMODUL='1'"
                SQL.ExecuteNonQuery()
                ' The next number is the larger of the stored counter and the highest slip number
                ' plus one. For example, a counter of 40 with a highest slip of 52 gives 53. With
                ' no counter row MAX gives NULL, so the highest slip number plus one is used.
                SQL.CommandText = "(SELECT CASE WHEN A.HARREFDEGER>A.NOTREFNO+1 THEN A.HARREFDEGER ELSE A.NOTREFNO+1 END as NO  
FROM (SELECT ISNULL(MAX(HARREFDEGER),0) AS HARREFDEGER,ISNULL((SELECT MAX(STKFISREFNO) FROM STKFIS),0) AS NOTREFNO FROM HARREFNO 
WHERE HARREFMODUL=1 AND HARREFKONU=1)A)"
                ' No is the first slip number this run uses; each posted slip takes one number and
                ' then increments it.
                No = CInt(SQL.ExecuteScalar)

                ' The counter row is removed here and written back with the next free number near
                ' the end.
                SQL.CommandText = "DELETE FROM HARREFNO WHERE HARREFMODUL='1' AND HARREFKONU=1"
                SQL.ExecuteNonQuery()

                ' Positive balances use type 7 with flag 2, negative ones type 6 with flag 1.
                Dim StkFisTipiEksi As Integer = 6
                Dim StkFisTipiArti As Integer = 7

                ' The slips and their lines go to the warehouse chosen in the criteria, if any.
                Dim ANADEPO As String = txtDepoKod.Text.Trim
                Dim NoArti As String = ""
                ' Positive balances go on one slip whose lines carry the balance as it is; the
                ' slip is skipped when no selected row is positive.
                If _DtArti.Rows.Count = 0 Then
                Else
                    Dim StkFisGcFlag As Integer = 2

                    ' @ANADEPO is added for the header insert; the Parameters.Clear at the top of
                    ' each line iteration removes it before the line parameters, @ANADEPO among
                    ' them, are added again.
                    SQL.Parameters.AddWithValue("@ANADEPO", ANADEPO)
                    SQL.CommandText = "INSERT INTO STKFIS(STKFISTIPI,STKFISREFNO,STKFISGCFLAG,STKFISKAYNAK," & vbNewLine &
                                    "STKFISKAYONC,STKFISDEPO,STKFISANADEPO,STKFISEVRAKNO1,STKFISSEVNO)" & vbNewLine &
                                    "VALUES('" & StkFisTipiArti & "','" & No & "','" & StkFisGcFlag & "',1,1,0,@ANADEPO,'" & No & "',5)"
                    SQL.ExecuteNonQuery()

                    For w = 0 To _DtArti.Rows.Count - 1
                        Dim Satir = _DtArti.Rows(w)
                        Dim Miktar As Decimal
                        ' The balance was stored as text in _DtArti and is converted back to
                        ' Decimal here under the current culture.
                        Miktar = Satir("STKBAKIYE")

                        SQL.Parameters.Clear()
                        SQL.Parameters.AddWithValue("@STKKOD", Satir("STKKOD").ToString)
                        SQL.Parameters.AddWithValue("@STKCINS", Satir("STKCINSI").ToString)
                        SQL.Parameters.AddWithValue("@STKBRM", Satir("STKBIRIM").ToString)
                        SQL.Parameters.AddWithValue("@ANADEPO", ANADEPO)
                        SQL.Parameters.AddWithValue("@MIKTAR", Miktar)
                        ' Each line carries the slip number No and a sequence number w + 1,
                        ' starting at 1 within its slip.
                        SQL.CommandText = "INSERT INTO STKHAR(STKHARREFNO,STKHARTIPI,STKHARGCFLAG," & vbNewLine &
                                       "STKHARANADEPO,STKHARKAYNAK,STKHARKAYONC,STKHARSTKKOD,STKHARSTKCINS,STKHARSTKBRM,STKHARMIKTAR,STKHARSIRANO)" & vbNewLine &
                                       "VALUES('" & No & "','" & StkFisTipiArti & "','" & StkFisGcFlag & "'," & vbNewLine &
                                       "@ANADEPO,'1',1,@STKKOD,@STKCINS,@STKBRM," & vbNewLine &
                                       "@MIKTAR,'" & (w + 1) & "')"
                        SQL.ExecuteNonQuery()
                        SQL.Parameters.Clear()
                    Next

                    No = No + 1
                    ' No - 1 is the number just used. NoArti collects the numbers of the posted
                    ' slips, for example "53" or "53,54".
                    NoArti = (No - 1).ToString


                End If
                ' Negative balances get their own slip, numbered after the positive one when both
                ' exist: starting from 53, positives get 53 and negatives 54.
                If _DtEksi.Rows.Count = 0 Then
                Else
                    Dim StkFisGcFlag As Integer = 1
                    ' The parameter list is empty here, either untouched or cleared after the last
                    ' positive line, so @ANADEPO is not added twice.
                    SQL.Parameters.AddWithValue("@ANADEPO", ANADEPO)
                    SQL.CommandText = "INSERT INTO STKFIS(STKFISTIPI,STKFISREFNO,STKFISGCFLAG,STKFISKAYNAK," & vbNewLine &
                                    "STKFISKAYONC,STKFISDEPO,STKFISANADEPO,STKFISEVRAKNO1,STKFISSEVNO)" & vbNewLine &
                                    "VALUES('" & StkFisTipiEksi & "','" & No & "','" & StkFisGcFlag & "',1,1,0," & vbNewLine &
                                    "@ANADEPO,'" & No & "',5)"
                    SQL.ExecuteNonQuery()

                    For w = 0 To _DtEksi.Rows.Count - 1
                        Dim Satir = _DtEksi.Rows(w)
                        Dim Miktar As Decimal
                        Miktar = Satir("STKBAKIYE")
                        ' The sign is flipped so the line quantity is positive: a balance of -12
                        ' posts 12 on the type 6 slip.
                        Miktar = Miktar * -1

                        SQL.Parameters.Clear()
                        SQL.Parameters.AddWithValue("@STKKOD", Satir("STKKOD").ToString)
                        SQL.Parameters.AddWithValue("@STKCINS", Satir("STKCINSI").ToString)
                        SQL.Parameters.AddWithValue("@STKBRM", Satir("STKBIRIM").ToString)
                        SQL.Parameters.AddWithValue("@ANADEPO", ANADEPO)
                        SQL.Parameters.AddWithValue("@MIKTAR", Miktar)
                        SQL.CommandText = "INSERT INTO STKHAR(STKHARREFNO,STKHARTIPI,STKHARGCFLAG," & vbNewLine &
                                       "STKHARANADEPO,STKHARKAYNAK,STKHARKAYONC,STKHARSTKKOD,STKHARSTKCINS,STKHARSTKBRM,STKHARMIKTAR,STKHARSIRANO)" & vbNewLine &
                                       "VALUES('" & No & "','" & StkFisTipiEksi & "','" & StkFisGcFlag & "'," & vbNewLine &
                                       "@ANADEPO,1,1,@STKKOD,@STKCINS,@STKBRM," & vbNewLine &
                                       "@MIKTAR,'" & (w + 1) & "')"
                        SQL.ExecuteNonQuery()
                        SQL.Parameters.Clear()
                    Next

                    No = No + 1
                    ' Appends this slip's number after the positive one, or starts the list when
                    ' no positive slip was written.
                    NoArti = If(NoArti = "", (No - 1).ToString, NoArti & "," & (No - 1))

                End If

                ' The numbers in NoArti are joined into the IN list, and grouping gives each
                ' product code on this run's slips once.
                SQL.CommandText = "SELECT STKHARSTKKOD FROM STKHAR WITH(NOLOCK) WHERE STKHARREFNO IN (" & NoArti & ") group by STKHARSTKKOD"
                Dim DtStk As New DataTable
                Dim DaStk As New SqlDataAdapter(SQL)
                DaStk.Fill(DtStk)
                ' MizanStk is given the same command object, which carries the open transaction;
                ' Stok is then called once per product code.
                Dim MizanStk As New Data.Eta.Mizan(SQL)

                For i = 0 To DtStk.Rows.Count - 1
                    Dim Kod As String = DtStk.Rows(i).Item(0)
                    MizanStk.Stok(Kod)
                Next

                ' Stores No, which is now one past the last slip written: after slips 53 and 54 it
                ' is 55, the value the next run's MAX check starts from.
                SQL.CommandText = "INSERT INTO HARREFNO(HARREFMODUL,HARREFDEGER,HARREFKONU) VALUES(1,'" & No & "',1)"
                SQL.ExecuteNonQuery()

                SQL.CommandText = "INSERT INTO LOCKTABLE(LOCKMODUL,LOCKDEGER) VALUES(1,0)"
                SQL.ExecuteNonQuery()
                ' The form is reset only after the commit; on failure the list and its selection
                ' stay as they were.
                trans.Commit()
                If Baglan.State = ConnectionState.Open Then Baglan.Close()

                Msg.Mesaj("İşlem Başarıyla Tamamlandı ...", False)
                TabPageListe.PageVisible = False
                BtnBaslat.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnTumKaldir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnTumSec.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

                temizle()

            Catch ex As Exception
                Try
                    ' A failing rollback is swallowed, and the original error is still shown.
                    trans.Rollback()
                Catch f As Exception
                End Try
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Msg.Hata(ex)
            End Try
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub btnTumSec_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTumSec.ItemClick
        Try
            GridView1.SelectAll()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnTumKaldir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTumKaldir.ItemClick
        Try
            ' Unselects by data row handle, one row at a time, over the same range the start
            ' action scans.
            For i = 0 To GridView1.DataRowCount - 1
                GridView1.UnselectRow(i)
            Next
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txtDepoKod_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtDepoKod.ButtonClick
        Try
            Dim DepoListe As New FrmListDepo(True)
            If DepoListe.ShowDialog = DialogResult.OK Then
                ' Only the first chosen warehouse is used, trimmed; the posting reads this box
                ' when the start action runs.
                txtDepoKod.Text = DepoListe.Result(0).DepKod.ToString.Trim
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

End Class
