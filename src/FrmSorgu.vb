''' <summary>
''' Keeps one label query per module in query_list.xml and lists the chosen module's label designs
''' from its designs file.
''' </summary>
Public Class FrmSorgu
    Dim isl As New islemler
    Public Msg As New ObredexCommon.Obredex.Editors.Messages(ObredexCommon.Islemler.ApplicationName)

    Private Sub FrmSorgu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The saved list of module queries is loaded first, so that modules already in the
            ' file keep their query text.
            isl.xmloku("query_list", GridControl1)
            ' A missing file leaves no table, so an empty one is made; each module gets its row.
            Dim Sorgular As DataTable = TryCast(GridControl1.DataSource, DataTable)
            If Sorgular Is Nothing Then
                Sorgular = New DataTable
                Sorgular.Columns.Add("modul")
                Sorgular.Columns.Add("sorgu")
            End If
            ' The grid gets one row for each module in cmbModul: a module with no saved row gets
            ' an empty query, and rows that are already there stay as they are. For example,
            ' Select("modul='Fatura'") finding nothing adds ("Fatura", "").
            For Each Modul As String In cmbModul.Properties.Items
                If Sorgular.Select("modul='" & Modul & "'").Length = 0 Then Sorgular.Rows.Add(Modul, "")
            Next
            GridControl1.DataSource = Sorgular
            ' Choosing the first module raises SelectedIndexChanged when the index was not already
            ' 0, and that loads the module's designs into GridControl2. cmbModul must hold at
            ' least one item here.
            cmbModul.SelectedIndex = 0
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub cmbModul_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbModul.SelectedIndexChanged
        Try
            ' The designs file name is the module text followed by "designs", so "Fatura" reads
            ' "Faturadesigns".
            isl.xmloku(cmbModul.Text & "designs", GridControl2)
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the trimmed query of the first grid row whose trimmed modul equals the module chosen
    ''' in cmbModul, or "" if there is no such row.
    ''' </summary>
    Function Sorgu() As String
        For i As Integer = 0 To GridView1.DataRowCount - 1
            If GridView1.GetRowCellValue(i, "modul").ToString.Trim = cmbModul.Text Then Return GridView1.GetRowCellValue(i, "sorgu").ToString.Trim
        Next
        Return ""
    End Function

    Private Sub BtnKaydet_Click(sender As Object, e As EventArgs) Handles BtnKaydet.Click
        Try
            ' Writes the rows of GridView1, including queries edited in the grid, back to
            ' query_list.
            isl.xmlyaz(GridView1, "query_list")
            Msg.Mesaj(Msg.Saved, False)
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Hands the design form the designs table of the chosen module and this form, and fills in the
    ''' module and its query. Both BtnYeni and BtnDuzenle start from this.
    ''' </summary>
    Function DizaynEkrani() As FrmDizaynTanim
        Dim Frm As New FrmDizaynTanim(GridControl2.DataSource, Me)
        Frm.txtmodul.Text = cmbModul.Text
        Frm.txtsorgu.Text = Sorgu()
        Return Frm
    End Function

    Private Sub BtnYeni_Click(sender As Object, e As EventArgs) Handles BtnYeni.Click
        Try
            DizaynEkrani.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub BtnDuzenle_Click(sender As Object, e As EventArgs) Handles BtnDuzenle.Click
        Try
            ' With no design rows there is no focused row to edit.
            If GridView2.DataRowCount = 0 Then Exit Sub
            Dim Frm = DizaynEkrani()
            ' The file name of the design fills both the id box and the name box.
            Frm.txtdizaynid.Text = GridView2.GetFocusedRowCellValue("DOSYAADI").ToString.Trim
            Frm.txtdizaynadi.Text = Frm.txtdizaynid.Text
            Frm.txtetiketname.Text = GridView2.GetFocusedRowCellValue("ETIKETADI").ToString.Trim
            ' If a DURUM or VARSAYILAN cell holds DBNull, CBool throws, and Msg.Hata reports it
            ' without opening the form.
            Frm.chkaktif.Checked = CBool(GridView2.GetFocusedRowCellValue("DURUM"))
            Frm.chkvarsayilan.Checked = CBool(GridView2.GetFocusedRowCellValue("VARSAYILAN"))
            Frm.ShowDialog()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
End Class
