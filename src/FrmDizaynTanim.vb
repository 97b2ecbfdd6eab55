' Defines report design entries: the user picks a .repx layout file, previews it in a designer
' against sample columns or live query data, and saves the entry into a designs table. The table
' and the query form come from the constructor and are kept in fields. Saving adds a row to that
' table or replaces one, rebinds the caller's GridControl2, and writes the table through
' isl.xmlyaz2 under the module text plus "designs". txtdizaynid holds the name of the entry last
' saved, and that decides whether the next save adds or replaces.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI
Imports ObredexCariForms
Imports ObredexCommon.Islemler
Imports ObredexForms

Public Class FrmDizaynTanim
    Dim dt As DataTable
    Dim frm As FrmSorgu
    Dim isl As New islemler
    ''' <summary>
    ''' One connection serves every preview click; it is opened before each query and closed after
    ''' it.
    ''' </summary>
    Dim Baglan As New SqlConnection(Command.Connection.ConnectionString)
    Public Msg As New ObredexCommon.Obredex.Editors.Messages(ApplicationName)
    Dim komut As New SqlCommand
    Public Sub New(fdatatable As DataTable, ffrm As FrmSorgu)
        ' Bu çağrı Windows Form Tasarımcısı için gereklidir.
        InitializeComponent()
        dt = fdatatable
        frm = ffrm
    End Sub
    ''' <summary>
    ''' Preview button. The "Kullanıcı Tanımlı" module gets ten empty text columns as its field
    ''' list, and any other module runs the text of txtsorgu as SQL.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' DevExpress blocks DataTable deserialization by default, so the type is registered
            ' before LoadLayout reads a saved layout.
            DevExpress.Utils.DeserializationSettings.RegisterTrustedClass(GetType(DataTable))
            If txtmodul.Text.Trim = "Kullanıcı Tanımlı" Then
                Dim tb As New DataTable
                tb.Columns.Add("Açıklama 01")
                tb.Columns.Add("Açıklama 02")
                tb.Columns.Add("Açıklama 03")
                tb.Columns.Add("Açıklama 04")
                tb.Columns.Add("Açıklama 05")
                tb.Columns.Add("Açıklama 06")
                tb.Columns.Add("Açıklama 07")
                tb.Columns.Add("Açıklama 08")
                tb.Columns.Add("Açıklama 09")
                tb.Columns.Add("Açıklama 10")
                Dim rpr As New Rapor
                rpr.DataSource = tb
                If txtetiketname.Text.Trim <> "" Then
                    ' The label is a bare file name joined to DizaynPath; if it is empty, the
                    ' designer opens a blank report.
                    rpr.LoadLayout(DizaynPath & txtetiketname.Text.Trim)
                    rpr.DisplayName = txtetiketname.Text.Trim
                End If
                Dim pv As New FrmReport
                pv.ReportDesigner1.OpenReport(rpr)
                pv.ShowDialog()
            Else
                ' Closing first keeps Open from throwing when a connection was left open.
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                komut.Connection = Baglan
                komut.CommandText = txtsorgu.Text.Trim
                ' This local table shadows the designs table field, which is not touched by a
                ' preview.
                Dim dt As New DataTable
                Dim da As New SqlDataAdapter(komut)
                da.Fill(dt)
                ' The table name becomes the data member name in the designer, for example "Tablo"
                ' when the entry has not been saved yet.
                If txtdizaynid.Text.Trim <> "" Then
                    dt.TableName = txtdizaynid.Text.Trim
                Else
                    dt.TableName = "Tablo"
                End If
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Dim rpr As New Rapor
                rpr.DataSource = dt
                If txtetiketname.Text.Trim <> "" Then
                    rpr.LoadLayout(DizaynPath & txtetiketname.Text.Trim)
                    rpr.DisplayName = txtetiketname.Text.Trim
                End If
                Dim pv As New FrmReport
                pv.ReportDesigner1.OpenReport(rpr)
                pv.ShowDialog()
            End If
        Catch ex As Exception
            ' If the query or the fill fails, the connection is closed here.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Only SafeFileName is kept, so the chosen file must sit in DizaynPath for preview and save to
    ''' find it. Any error is ignored.
    ''' </summary>
    Private Sub txtetiketname_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtetiketname.ButtonClick
        Try
            Dim filepath As New OpenFileDialog

            filepath.Filter = "Rapor dosyaları (*.repx)|*.repx"
            filepath.Title = "Rapor Dizaynını Seçiniz ..."
            ' This path is relative to the process's current directory.
            filepath.InitialDirectory = ".\designs"
            If txtetiketname.Text.Trim <> "" Then filepath.FileName = txtetiketname.Text.Trim
            If filepath.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtetiketname.Text = filepath.SafeFileName.Trim
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FrmDizaynTanim_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Save button. The name, the label and the label file's existence are checked in that order,
    ''' and a message stops the save at the first failure.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            If txtdizaynadi.Text.Trim = "" Then
                Msg.Mesaj("Lütfen Dizayn Adı Belirtiniz ...", True)
                Exit Sub
            End If
            If txtetiketname.Text.Trim = "" Then
                Msg.Mesaj("Lütfen Etiket Seçimi Yapınız ...", True)
                Exit Sub
            End If
            If My.Computer.FileSystem.FileExists(DizaynPath & txtetiketname.Text.Trim) Then

            Else
                Msg.Mesaj("Etiket Dizaynı Bulunamadı ...", True)
                Exit Sub
            End If
            If txtdizaynid.Text.Trim = "" Then
                ' A table with no columns is replaced by a five-column one. The Rows.Add calls
                ' below depend on this column order.
                If dt.Columns.Count = 0 Then
                    Dim dt As New DataTable
                    dt.Columns.Add("modul")
                    dt.Columns.Add("DURUM", GetType(Boolean))
                    dt.Columns.Add("VARSAYILAN", GetType(Boolean))
                    dt.Columns.Add("DOSYAADI")
                    dt.Columns.Add("ETIKETADI")
                    dt.Rows.Add(txtmodul.Text.Trim, chkaktif.Checked, chkvarsayilan.Checked, txtdizaynadi.Text.Trim, txtetiketname.Text.Trim)
                    ' Assigning the table to the field lets later saves and the grid use it.
                    Me.dt = dt
                Else
                    dt.Rows.Add(txtmodul.Text.Trim, chkaktif.Checked, chkvarsayilan.Checked, txtdizaynadi.Text.Trim, txtetiketname.Text.Trim)
                End If
                frm.GridControl2.DataSource = dt
                txtdizaynid.Text = txtdizaynadi.Text.Trim
                isl.xmlyaz2(dt, txtmodul.Text.Trim & "designs")
            Else
                ' Only the first row whose DOSYAADI equals the previously saved name is removed,
                ' and the edited row is appended at the end.
                For i = 0 To dt.Rows.Count - 1
                    If dt.Rows(i)("DOSYAADI").ToString.Trim = txtdizaynid.Text.Trim Then
                        dt.Rows(i).Delete()
                        Exit For
                    End If
                Next
                dt.Rows.Add(txtmodul.Text.Trim, chkaktif.Checked, chkvarsayilan.Checked, txtdizaynadi.Text.Trim, txtetiketname.Text.Trim)
                frm.GridControl2.DataSource = dt
                isl.xmlyaz2(dt, txtmodul.Text.Trim & "designs")
                ' Example: save "A" and the id becomes "A"; rename it to "B" and save, then row
                ' "A" is deleted, "B" is added and the id becomes "B".
                txtdizaynid.Text = txtdizaynadi.Text.Trim
            End If
            Msg.Mesaj(Msg.Saved, False)
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
End Class
