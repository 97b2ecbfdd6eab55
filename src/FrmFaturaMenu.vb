' Builds a filtered list of invoice records from the FATFIS table for printing or exporting as
' invoice labels. The user sets ranges for date, customer code, customer title and, when
' CheckEdit1 is ticked, invoice number. BtnListele validates those ranges, runs one of two
' parameterised SELECTs and binds the result to the grid, which BtnDisaVer exports and BtnYazdir
' prints. The customer-code boxes fill in the matching title from FATFIS or from a picker form.
' One SqlConnection field is shared by every handler that queries.
Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexCommon.Obredex.Editors
Public Class FrmFaturaMenu
    ''' <summary>
    ''' Shared by the list and key-lookup handlers. Each one closes it if it is open before calling
    ''' Open, because calling Open on an already open SqlConnection throws.
    ''' </summary>
    Dim Baglan As New SqlConnection(ObredexCommon.Islemler.Command.Connection.ConnectionString)
    ''' <summary>
    ''' Every handler sends caught exceptions to Msg.Hata. Validation warnings go through Msg.Mesaj.
    ''' </summary>
    Public Msg As New Messages(ObredexCommon.Islemler.ApplicationName)

    Private Sub BtnKapat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnKapat.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BtnDisaVer_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnDisaVer.ItemClick
        Try
            ' The export dialog works on the grid view itself, so it exports whatever the last
            ' listing put into the grid.
            Dim DisaAktar As New ObredexForms.FrmExport(GridViewFaturaEtiket, "Fatura Etiketleri")
            DisaAktar.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BtnYazdir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnYazdir.ItemClick
        Try
            ' Only the first customer title is passed to the design dialog, along with the
            ' invoice-label module.
            Dim Yazdir As New ObredexForms.FrmListDizaynTip(ObredexCommon.Obredex.Enums.Design.Moduller.FaturaEtiket, txtCarUnvan1.Text, "", "")
            Yazdir.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BtnListele_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnListele.ItemClick
        Try
            ' Both ends of the title range and both ends of the code range are required, but the
            ' dates may be blank. Each field is checked before trimming, so a value of only spaces
            ' passes here and is trimmed to empty in the parameters below.
            If txtCarUnvan1.Text = "" Or txtCarUnvan2.Text = "" Then
                Msg.Mesaj("Cari Ünvanı Bilgilerini Tam Doldurunuz ...", True)
                Exit Sub
            End If
            If txtFatCarKod1.Text = "" Or txtFatCarKod2.Text = "" Then
                Msg.Mesaj("Cari Kod Bilgilerini Tam Doldurunuz ...", True)
                Exit Sub
            End If

            ' This close-then-open makes the handler work whatever state an earlier handler left
            ' the connection in.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()

            Dim sqlCmd As New SqlCommand
            sqlCmd.Connection = Baglan
            ' Dates go in as yyyyMMdd text, which converts the same way under any SQL Server
            ' language or DATEFORMAT setting; the end date reaches the last moment of its day. In
            ' the SQL an empty date becomes NULL and is widened to 1900-01-01 or 9999-12-31, so a
            ' blank end leaves that side of the range open.
            sqlCmd.Parameters.AddWithValue("@PTARIH1", If(txtFatTar1.Text.Trim() = "", "", CDate(txtFatTar1.EditValue).ToString("yyyyMMdd")))
            sqlCmd.Parameters.AddWithValue("@PTARIH2", If(txtFatTar2.Text.Trim() = "", "", CDate(txtFatTar2.EditValue).ToString("yyyyMMdd") & " 23:59:59.997"))
            sqlCmd.Parameters.AddWithValue("@PCARKOD1", txtFatCarKod1.Text.Trim)
            sqlCmd.Parameters.AddWithValue("@PCARKOD2", txtFatCarKod2.Text.Trim)
            sqlCmd.Parameters.AddWithValue("@PCARUNVAN1", txtCarUnvan1.Text.Trim)
            sqlCmd.Parameters.AddWithValue("@PCARUNVAN2", txtCarUnvan2.Text.Trim)

            ' When unchecked, any text in the invoice-number boxes is ignored and the first query
            ' has no invoice-number condition.
            If CheckEdit1.Checked = False Then
                sqlCmd.CommandText =
                    "
DECLARE @FATFISTAR DATETIME, @FATFISCARKOD VARCHAR(40), @FATFISCARUNVAN VARCHAR(80),
        @FATFISTAR2 DATETIME, @FATFISCARKOD2 VARCHAR(40), @FATFISCARUNVAN2 VARCHAR(80)

SET @FATFISTAR = CASE WHEN @PTARIH1 = '' THEN NULL ELSE @PTARIH1 END
SET @FATFISTAR2 = CASE WHEN @PTARIH2 = '' THEN NULL ELSE @PTARIH2 END

SET @FATFISCARKOD = @PCARKOD1
SET @FATFISCARKOD2 = @PCARKOD2
SET @FATFISCARUNVAN = @PCARUNVAN1
SET @FATFISCARUNVAN2 = @PCARUNVAN2

SELECT FATFISTAR, FATFISCARKOD, FATFISCARUNVAN, FATFISEVRAKNO1 
FROM FATFIS
WHERE 
    (FATFISTAR BETWEEN ISNULL(@FATFISTAR, '1900-01-01') AND ISNULL(@FATFISTAR2, '9999-12-31'))
    AND FATFISCARKOD BETWEEN @FATFISCARKOD AND @FATFISCARKOD2
    AND FATFISCARUNVAN BETWEEN @FATFISCARUNVAN AND @FATFISCARUNVAN2"
            Else
                ' This check runs after the shared parameters are added but before anything
                ' executes, so returning here leaves nothing half done except the open connection.
                If txtFatNo1.Text = "" Or txtFatNo2.Text = "" Then
                    Msg.Mesaj("Lütfen Fatura No Bilgilerini Tam Doldurunuz", True)
                    txtFatNo1.Focus()
                    Exit Sub
                End If
                ' These two parameters exist only in this branch, so only this SQL text refers to
                ' @PEVRAKNO1 and @PEVRAKNO2.
                sqlCmd.Parameters.AddWithValue("@PEVRAKNO1", txtFatNo1.Text.Trim)
                sqlCmd.Parameters.AddWithValue("@PEVRAKNO2", txtFatNo2.Text.Trim)
                sqlCmd.CommandText =
                    "Declare @FATFISTAR DATETIME, @FATFISCARKOD VARCHAR(40), @FATFISCARUNVAN VARCHAR(80), @FATFISEVRAKNO VARCHAR(40),
        @FATFISTAR2 DATETIME, @FATFISCARKOD2 VARCHAR(40), @FATFISCARUNVAN2 VARCHAR(80), @FATFISEVRAKNO2 VARCHAR(40)

SET @FATFISTAR = CASE WHEN @PTARIH1 = '' THEN NULL ELSE @PTARIH1 END
SET @FATFISTAR2 = CASE WHEN @PTARIH2 = '' THEN NULL ELSE @PTARIH2 END

SET @FATFISCARKOD = @PCARKOD1
SET @FATFISCARKOD2 = @PCARKOD2
SET @FATFISCARUNVAN = @PCARUNVAN1
SET @FATFISCARUNVAN2 = @PCARUNVAN2
SET @FATFISEVRAKNO = @PEVRAKNO1
SET @FATFISEVRAKNO2 = @PEVRAKNO2

SELECT FATFISTAR, FATFISCARKOD, FATFISCARUNVAN, FATFISEVRAKNO1 
FROM FATFIS
WHERE 
    (FATFISTAR BETWEEN ISNULL(@FATFISTAR, '1900-01-01') AND ISNULL(@FATFISTAR2, '9999-12-31'))
    AND FATFISCARKOD BETWEEN @FATFISCARKOD AND @FATFISCARKOD2
    AND FATFISCARUNVAN BETWEEN @FATFISCARUNVAN AND @FATFISCARUNVAN2
    AND FATFISEVRAKNO1 BETWEEN @FATFISEVRAKNO AND @FATFISEVRAKNO2"
            End If
            sqlCmd.ExecuteNonQuery()
            Baglan.Close()

            ' The adapter reuses sqlCmd with the same text and parameters. The connection was
            ' closed just above, so Fill opens it and closes it again itself.
            Dim sqlAdp As New SqlDataAdapter(sqlCmd)
            Dim DTblFatura As New DataTable
            sqlAdp.Fill(DTblFatura)

            ' The BETWEEN tests on codes and titles compare strings under the column collation,
            ' not as numbers. For example, codes from "120" to "129" also match "1205", because
            ' "1205" sorts after "120" and before "129".
            If Baglan.State = ConnectionState.Open Then Baglan.Close()

            ' Export and print stay usable only after a listing completes; any exception before
            ' this point leaves them as they were.
            GridControlFaturaEtiket.DataSource = DTblFatura

            BtnDisaVer.Enabled = True
            BtnYazdir.Enabled = True
            TabPageList.PageVisible = True
            XtraTabControl1.SelectedTabPage = TabPageList
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txtFatCarKod1_KeyDown(sender As Object, e As KeyEventArgs) Handles txtFatCarKod1.KeyDown
        Try
            ' Ctrl with the numeric keypad plus key copies every start value into its end field,
            ' which makes the range a single value, such as one customer. Dates are copied as
            ' display text.
            If e.KeyCode = Keys.Add And e.Control = True Then
                txtFatCarKod2.Text = txtFatCarKod1.Text
                txtCarUnvan2.Text = txtCarUnvan1.Text
                txtFatTar2.Text = txtFatTar1.Text
                txtCarUnvan2.Text = txtCarUnvan1.Text
                txtFatNo2.Text = txtFatNo1.Text
            End If

            ' Enter looks up the typed code in FATFIS of the company database named by SirketName.
            ' Only the first returned row is used. If no row matches, both boxes keep their
            ' current text.
            If e.KeyCode = Keys.Enter Then
                Try
                    If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    Baglan.Open()
                    Dim sqlCmd As New SqlCommand
                    sqlCmd.Connection = Baglan
                    ' WITH(NOLOCK) lets this lookup read without waiting on locks held by other
                    ' transactions.
                    sqlCmd.CommandText = "Select FATFISCARKOD, FATFISCARUNVAN FROM " & ObredexCommon.Islemler.SirketName & "..FATFIS WITH(NOLOCK) WHERE FATFISCARKOD=@PCARKOD"
                    sqlCmd.Parameters.AddWithValue("@PCARKOD", txtFatCarKod1.Text)
                    Dim DtRead As SqlDataReader = sqlCmd.ExecuteReader()
                    If DtRead.Read Then
                        txtFatCarKod1.Text = DtRead("FATFISCARKOD")
                        txtCarUnvan1.Text = DtRead("FATFISCARUNVAN")
                        DtRead.Close()
                    Else
                        DtRead.Close()
                    End If

                Catch ex As Exception
                    Msg.Hata(ex)
                End Try
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txtFatCarKod2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtFatCarKod2.KeyDown
        Try
            ' This is the same lookup as for the start code, but it fills the end-of-range code
            ' and title.
            If e.KeyCode = Keys.Enter Then
                Try
                    If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    Baglan.Open()
                    Dim sqlCmd As New SqlCommand
                    sqlCmd.Connection = Baglan
                    sqlCmd.CommandText = "SELECT FATFISCARKOD,FATFISCARUNVAN FROM " & ObredexCommon.Islemler.SirketName & "..FATFIS WITH(NOLOCK) WHERE FATFISCARKOD=@PCARKOD"
                    sqlCmd.Parameters.AddWithValue("@PCARKOD", txtFatCarKod2.Text)
                    Dim dtRead As SqlDataReader = sqlCmd.ExecuteReader
                    If dtRead.Read Then
                        txtFatCarKod2.Text = dtRead("FATFISCARKOD")
                        txtCarUnvan2.Text = dtRead("FATFISCARUNVAN")
                        dtRead.Close()
                    Else
                        dtRead.Close()
                    End If
                    dtRead.Close()
                Catch ex As Exception
                    Msg.Hata(ex)
                End Try
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txtFatCarKod1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtFatCarKod1.ButtonClick
        Try
            ' A search in the customer-card picker starts from the current code. On OK, the first
            ' entry of Result supplies both the code and the first title line.
            Dim CariListe As New ObredexCariForms.FrmListCarKart(True)
            CariListe.txtAra.Text = txtFatCarKod1.Text.Trim
            If CariListe.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtFatCarKod1.Text = CariListe.Result(0).CarKod
                txtCarUnvan1.Text = CariListe.Result(0).Unvan1
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' This mirrors the start-code picker for the end of the range. The picker's search text starts
    ''' from the end code.
    ''' </summary>
    Private Sub txtFatCarKod2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtFatCarKod2.ButtonClick
        Try
            Dim CariListe As New ObredexCariForms.FrmListCarKart(True)
            CariListe.txtAra.Text = txtFatCarKod2.Text.Trim
            If CariListe.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtFatCarKod2.Text = CariListe.Result(0).CarKod
                txtCarUnvan2.Text = CariListe.Result(0).Unvan1
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' These boxes are editable only while the box is ticked. BtnListele also reads the box to
    ''' decide whether the invoice-number range is part of the query.
    ''' </summary>
    Private Sub CheckEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles CheckEdit1.EditValueChanged
        Try
            If CheckEdit1.Checked = True Then
                txtFatNo1.Enabled = True
                txtFatNo2.Enabled = True

            Else
                txtFatNo1.Enabled = False
                txtFatNo2.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' After clearing, both dates are today. A listing then turns them into today's yyyyMMdd at the
    ''' start and today at 23:59:59.997 at the end, so it covers just the current day.
    ''' </summary>
    Private Sub BtnKriterTemizle_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnKriterTemizle.ItemClick
        Try
            txtCarUnvan1.Text = ""
            txtCarUnvan2.Text = ""
            txtFatCarKod1.Text = ""
            txtFatCarKod2.Text = ""
            ' txtFatEtiketAdet is cleared here but is not read anywhere else in this class.
            txtFatEtiketAdet.Text = ""
            txtFatNo1.Text = ""
            txtFatNo2.Text = ""
            txtFatTar1.EditValue = Now()
            txtFatTar2.EditValue = Now()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
End Class
