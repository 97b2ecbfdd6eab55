' Filters production recipe cards and lists the matching rows in a grid, which can then be
' exported or printed. Each filter is a pair of boxes holding a lower and an upper bound.
' Pick-list buttons open selection dialogs, and Ctrl with the keypad plus copies one bound into
' its partner. The list command checks the required ranges, then sends every bound as a parameter
' to one SELECT over URTRECKART through the shared connection field. It fills a fresh table bound
' to the grid. Clearing resets the filters, hides the list tab and disables export and print until
' the next listing.
Imports ObredexCommon
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Enums
Imports ObredexForms
Imports ObredexStokForms
Imports ObredexUretimForms
Public Class FrmUretimMenu
    ''' <summary>
    ''' Created with the form from the connection string in settings. Each listing reuses this one
    ''' connection, so its state carries over between clicks.
    ''' </summary>
    Public Baglan As New SqlClient.SqlConnection(My.Settings.baglan)
    ''' <summary>
    ''' Shows the validation messages and the caught errors of this form under the application name.
    ''' </summary>
    Public Msg As New Messages(ObredexCommon.Islemler.ApplicationName)


    ''' <summary>
    ''' Handles both the lower and the upper box of special-code pair 1, so either end of the range
    ''' opens the same list.
    ''' </summary>
    Private Sub txturtrecozkod1_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtOzKod1.ButtonClick, txtOzKod12.ButtonClick
        Try
            ' The first argument matches the number of the special-code pair whose button was
            ' pressed. Handlers for pairs 2 to 5 differ only in this number and their boxes.
            Dim f As New FrmListOzkod(1, Moduller.EtiketUretim)

            f.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txturtrecozkod2_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtOzKod2.ButtonClick, txtOzKod22.ButtonClick
        Try
            Dim f As New FrmListOzkod(2, Moduller.EtiketUretim)

            f.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by both batch boxes. Any error from opening the list is reported through Msg.
    ''' </summary>
    Private Sub txturtparti1_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUrtParti1.ButtonClick, txturtparti2.ButtonClick
        Try

            Dim Islem As New ObredexStokForms.FrmListParti(False)
            Islem.ShowDialog()

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txturtrecozkod3_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtOzKod3.ButtonClick, txtOzKod32.ButtonClick
        Try
            Dim f As New FrmListOzkod(3, Moduller.EtiketUretim)

            f.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txturtrecozkod4_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtOzKod4.ButtonClick, txtOzKod42.ButtonClick
        Try
            Dim f As New FrmListOzkod(4, Moduller.EtiketUretim)

            f.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txturtrecozkod5_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtOzKod5.ButtonClick, txtOzKod52.ButtonClick
        Try
            Dim f As New FrmListOzkod(5, Moduller.EtiketUretim)

            f.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Ctrl with the keypad plus copies the trimmed lower bound into the upper box. For example,
    ''' typing K01 and pressing the keys sets both ends to K01, so the range matches that one code.
    ''' Errors here are ignored silently.
    ''' </summary>
    Private Sub txturtrecozkod1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOzKod1.KeyDown
        Try
            If e.KeyCode = Keys.Add AndAlso e.Control = True Then
                txtOzKod12.Text = txtOzKod1.Text.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The reverse copy runs from the upper box into the lower box, so a range can be collapsed
    ''' from either end.
    ''' </summary>
    Private Sub txturtrecozkod12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOzKod12.KeyDown
        Try
            If e.KeyCode = Keys.Add AndAlso e.Control = True Then
                txtOzKod1.Text = txtOzKod12.Text.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txturtrecozkod2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOzKod2.KeyDown
        Try
            If e.KeyCode = Keys.Add AndAlso e.Control = True Then
                txtOzKod22.Text = txtOzKod2.Text.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txturtrecozkod22_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOzKod22.KeyDown
        Try
            If e.KeyCode = Keys.Add AndAlso e.Control = True Then
                txtOzKod2.Text = txtOzKod22.Text.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txturtrecozkod3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOzKod3.KeyDown
        Try
            If e.KeyCode = Keys.Add AndAlso e.Control = True Then
                txtOzKod32.Text = txtOzKod3.Text.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txturtrecozkod32_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOzKod32.KeyDown
        Try
            If e.KeyCode = Keys.Add AndAlso e.Control = True Then
                txtOzKod3.Text = txtOzKod32.Text.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txturtrecozkod4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOzKod4.KeyDown
        Try
            If e.KeyCode = Keys.Add AndAlso e.Control = True Then
                txtOzKod42.Text = txtOzKod4.Text.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txturtrecozkod42_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOzKod42.KeyDown
        Try
            If e.KeyCode = Keys.Add AndAlso e.Control = True Then
                txtOzKod4.Text = txtOzKod42.Text.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txturtrecozkod5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOzKod5.KeyDown
        Try
            If e.KeyCode = Keys.Add AndAlso e.Control = True Then
                txtOzKod52.Text = txtOzKod5.Text.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txturtrecozkod52_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOzKod52.KeyDown
        Try
            If e.KeyCode = Keys.Add AndAlso e.Control = True Then
                txtOzKod5.Text = txtOzKod52.Text.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The recipe code boxes follow the same copy rule. The list command requires both of these
    ''' boxes to be filled.
    ''' </summary>
    Private Sub txturtreckod1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUrtRecKod.KeyDown
        Try
            If e.KeyCode = Keys.Add AndAlso e.Control = True Then
                txtUrtRecKod2.Text = txtUrtRecKod.Text.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txturtreckod2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUrtRecKod2.KeyDown
        Try
            If e.KeyCode = Keys.Add AndAlso e.Control = True Then
                txtUrtRecKod.Text = txtUrtRecKod2.Text.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The description boxes copy only from lower to upper.
    ''' </summary>
    Private Sub txturtrecaciklama1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUrtRecAciklama.KeyDown
        Try
            If e.KeyCode = Keys.Add AndAlso e.Control = True Then
                txtUrtRecAciklama2.Text = txtUrtRecAciklama.Text.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both recipe code boxes open the same production order list. Errors are shown through Msg.
    ''' </summary>
    Private Sub txturtreckod_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUrtRecKod.ButtonClick, txtUrtRecKod2.ButtonClick
        Try
            Dim secim As New FrmUretimEmirList(False)
            secim.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the same list as the recipe code buttons, but any error is ignored silently instead of
    ''' being shown.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs)
        Try
            Dim secim As New FrmUretimEmirList(False)
            secim.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The batch boxes copy only from lower to upper. The list query does not use these boxes.
    ''' </summary>
    Private Sub txturtparti1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUrtParti1.KeyDown
        Try
            If e.KeyCode = Keys.Add AndAlso e.Control = True Then
                txturtparti2.Text = txtUrtParti1.Text.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Checking the box locks the label count box. Unchecking it unlocks the box and resets the
    ''' count to 1.
    ''' </summary>
    Private Sub CHKURTMIKTAR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkUrtMiktar.CheckedChanged
        Try
            If ChkUrtMiktar.Checked = True Then
                txtUrtEtiketAdet.Enabled = False
            Else
                txtUrtEtiketAdet.Enabled = True
                txtUrtEtiketAdet.Text = "1"
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets every filter, sets both dates to now, and hides the result tab. Export and print stay
    ''' disabled until a listing succeeds. Errors are ignored.
    ''' </summary>
    Sub temizle()
        Try
            txtOzKod1.Text = ""
            txtOzKod12.Text = ""
            txtOzKod2.Text = ""
            txtOzKod22.Text = ""
            txtOzKod3.Text = ""
            txtOzKod32.Text = ""
            txtOzKod4.Text = ""
            txtOzKod42.Text = ""
            txtOzKod5.Text = ""
            txtOzKod52.Text = ""
            ' The label count is blanked here, but the box can end as 1. If the check box was
            ' checked, the line below fires CheckedChanged, and its handler writes 1. If the box
            ' was already unchecked, no event fires and the count stays empty.
            txtUrtEtiketAdet.Text = ""
            txtUrtParti1.Text = ""
            txturtparti2.Text = ""
            txtUrtRecAciklama.Text = ""
            txtUrtRecAciklama2.Text = ""
            txtUrtRecKod.Text = ""
            txtUrtRecKod2.Text = ""
            txtUrtTar1.EditValue = Now
            txtUrtTar2.EditValue = Now
            ChkUrtMiktar.Checked = False
            TabPageListe.PageVisible = False
            BtnDisaVer.Enabled = False
            BtnYazdir.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnTemizle_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnTemizle.ItemClick
        Try
            Call temizle()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Passes the grid view itself with a title, so the export uses the grid's current view of the
    ''' rows.
    ''' </summary>
    Private Sub BtnDisaVer_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnDisaVer.ItemClick
        Try
            Dim Islem As New FrmExport(GridViewUrtEtiket, "Üretim Etiket Listesi")
            Islem.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs the filtered query. Only the first failing rule shows its message before the method
    ''' returns. For example, with both dates set and only the upper recipe code empty, the recipe
    ''' code message appears.
    ''' </summary>
    Private Sub BtnListele_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnListele.ItemClick
        Try
            If txtUrtTar1.Text = "" Or txtUrtTar2.Text = "" Then
                Msg.Mesaj("Tarih Alanları Boş Olamaz ...", True)
                Exit Sub
            ElseIf txtUrtRecKod.Text = "" Or txtUrtRecKod2.Text = "" Then
                Msg.Mesaj("Reçete Kodu Alanları Boş Olamaz ...", True)
                Exit Sub
            ElseIf txtUrtRecAciklama.Text = "" Or txtUrtRecAciklama2.Text = "" Then
                Msg.Mesaj("Reçete Açıklaması Alanları Boş Olamaz ...", True)
                Exit Sub
            End If

            ' The connection is a field shared across clicks. Closing it first stops Open from
            ' throwing when an earlier run left it open.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim sorgu As New SqlClient.SqlCommand
            sorgu.Connection = Baglan

            ' Code, description and date filters are always applied as inclusive ranges. VARCHAR
            ' bounds compare as text, so A1999 falls between A100 and A200. A special-code filter
            ' applies only when both of its bounds are non-null. When both are set, a row whose
            ' code column is NULL makes BETWEEN unknown, and that row is left out.
            sorgu.CommandText = "DECLARE 
    @URTRECKOD VARCHAR(20),
    @URTRECACIKLAMA VARCHAR(80),
    @URTRECILKTAR1 DATETIME,  
    @URTRECILKTAR2 DATETIME,  
    @URTRECOZKOD1 VARCHAR(20), 
    @URTRECOZKOD2 VARCHAR(20), 
    @URTRECOZKOD3 VARCHAR(20), 
    @URTRECOZKOD4 VARCHAR(20), 
    @URTRECOZKOD5 VARCHAR(20),

    @URTRECKOD2 VARCHAR(20),
    @URTRECACIKLAMA2 VARCHAR(80),
    @URTRECOZKOD12 VARCHAR(20), 
    @URTRECOZKOD22 VARCHAR(20), 
    @URTRECOZKOD32 VARCHAR(20), 
    @URTRECOZKOD42 VARCHAR(20), 
    @URTRECOZKOD52 VARCHAR(20)


SET @URTRECILKTAR1 = @pIlkTar1
SET @URTRECKOD = @pRecKod
SET @URTRECACIKLAMA = @pRecAciklama
SET @URTRECOZKOD1 = @pOzKod1
SET @URTRECOZKOD2 = @pOzKod2
SET @URTRECOZKOD3 = @pOzKod3
SET @URTRECOZKOD4 = @pOzKod4
SET @URTRECOZKOD5 = @pOzKod5

SET @URTRECILKTAR2 = @pIlkTar2
SET @URTRECKOD2 = @pRecKod2
SET @URTRECACIKLAMA2 = @pRecAciklama2
SET @URTRECOZKOD12 = @pOzKod12
SET @URTRECOZKOD22 = @pOzKod22
SET @URTRECOZKOD32 = @pOzKod32
SET @URTRECOZKOD42 = @pOzKod42
SET @URTRECOZKOD52 = @pOzKod52

SELECT 
URTRECKOD, URTRECACIKLAMA, URTRECILKTAR, URTRECOZKOD1, URTRECOZKOD2, URTRECOZKOD3, URTRECOZKOD4, URTRECOZKOD5
FROM URTRECKART WHERE 
    (URTRECKOD BETWEEN @URTRECKOD AND @URTRECKOD2)
    AND (URTRECACIKLAMA BETWEEN @URTRECACIKLAMA AND @URTRECACIKLAMA2)
    AND (URTRECILKTAR BETWEEN @URTRECILKTAR1 AND @URTRECILKTAR2)
    AND (URTRECOZKOD1 BETWEEN @URTRECOZKOD1 AND @URTRECOZKOD12 OR @URTRECOZKOD1 IS NULL OR @URTRECOZKOD12 IS NULL)
    AND (URTRECOZKOD2 BETWEEN @URTRECOZKOD2 AND @URTRECOZKOD22 OR @URTRECOZKOD2 IS NULL OR @URTRECOZKOD22 IS NULL)
    AND (URTRECOZKOD3 BETWEEN @URTRECOZKOD3 AND @URTRECOZKOD32 OR @URTRECOZKOD3 IS NULL OR @URTRECOZKOD32 IS NULL)
    AND (URTRECOZKOD4 BETWEEN @URTRECOZKOD4 AND @URTRECOZKOD42 OR @URTRECOZKOD4 IS NULL OR @URTRECOZKOD42 IS NULL)
    AND (URTRECOZKOD5 BETWEEN @URTRECOZKOD5 AND @URTRECOZKOD52 OR @URTRECOZKOD5 IS NULL OR @URTRECOZKOD52 IS NULL)"
            ' A yyyyMMdd string converts to DATETIME the same way under any SQL Server language or
            ' DATEFORMAT setting. The time of day is dropped: the lower bound is midnight of its
            ' date and the upper bound the last moment of its date, so a row stamped at 15:00 on
            ' the end date is listed.
            sorgu.Parameters.AddWithValue("@pIlkTar1", CDate(txtUrtTar1.EditValue).ToString("yyyyMMdd"))
            ' Recipe codes and descriptions are never sent as NULL. The validation above rejects
            ' empty boxes, so both ends of these ranges are always real strings.
            sorgu.Parameters.AddWithValue("@pRecKod", txtUrtRecKod.Text.Trim)
            sorgu.Parameters.AddWithValue("@pRecAciklama", txtUrtRecAciklama.Text.Trim)
            ' Boxes are sent trimmed, exactly as typed. An empty special-code box is sent as NULL,
            ' so the query's IS NULL branch leaves that code unfiltered.
            Dim OzKod = Function(Kutu As DevExpress.XtraEditors.ButtonEdit) If(Kutu.Text.Trim = "", CObj(DBNull.Value), Kutu.Text.Trim)
            sorgu.Parameters.AddWithValue("@pOzKod1", OzKod(txtOzKod1))
            sorgu.Parameters.AddWithValue("@pOzKod2", OzKod(txtOzKod2))
            sorgu.Parameters.AddWithValue("@pOzKod3", OzKod(txtOzKod3))
            sorgu.Parameters.AddWithValue("@pOzKod4", OzKod(txtOzKod4))
            sorgu.Parameters.AddWithValue("@pOzKod5", OzKod(txtOzKod5))
            sorgu.Parameters.AddWithValue("@pIlkTar2", CDate(txtUrtTar2.EditValue).ToString("yyyyMMdd") & " 23:59:59.997")
            sorgu.Parameters.AddWithValue("@pRecKod2", txtUrtRecKod2.Text.Trim)
            sorgu.Parameters.AddWithValue("@pRecAciklama2", txtUrtRecAciklama2.Text.Trim)
            ' Each upper bound is converted on its own. For example, if only the lower box of pair
            ' 1 holds X, the upper bound goes as NULL and pair 1 stays unfiltered.
            sorgu.Parameters.AddWithValue("@pOzKod12", OzKod(txtOzKod12))
            sorgu.Parameters.AddWithValue("@pOzKod22", OzKod(txtOzKod22))
            sorgu.Parameters.AddWithValue("@pOzKod32", OzKod(txtOzKod32))
            sorgu.Parameters.AddWithValue("@pOzKod42", OzKod(txtOzKod42))
            sorgu.Parameters.AddWithValue("@pOzKod52", OzKod(txtOzKod52))


            sorgu.ExecuteNonQuery()
            ' The connection is closed at this point. SqlDataAdapter.Fill opens a closed
            ' connection itself and returns it to the closed state when it finishes.
            Baglan.Close()
            ' The result tab, export and print become available once the command has run. Only
            ' temizle turns them off again.
            BtnDisaVer.Enabled = True
            BtnYazdir.Enabled = True
            TabPageListe.PageVisible = True

            Dim sa As New SqlClient.SqlDataAdapter(sorgu)
            Dim dt As New DataTable
            ' A new table replaces any earlier result, so the grid never mixes rows from two
            ' listings. The rows appear as Fill adds them to the bound table.
            GridControlUrtEtiket.DataSource = dt
            sa.Fill(dt)
            If Baglan.State = ConnectionState.Open Then Baglan.Close()

        Catch ex As Exception
            ' Closing on any failure keeps the shared connection from staying open after an error.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BtnKapat_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnKapat.ItemClick
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The print dialog receives the label module and the lower description text as its only filter
    ''' value.
    ''' </summary>
    Private Sub BtnYazdir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnYazdir.ItemClick
        Try
            Dim Islem As New FrmListDizaynTip(Obredex.Enums.Design.Moduller.EtiketUretim, txtUrtRecAciklama.Text, "", "")
            Islem.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
End Class
