''' <summary>
''' A caller's part for the label printing dialog: connects as the program's start does, hands the
''' dialog two pending Fatura rows (invoice line keys and label counts) and shows it.
''' </summary>
Module EtiketYazdir
    <STAThread>
    Sub Main()
        TorvaBex.Baslat.Baglan()
        Dim Frm As New TorvaBex.FrmDizaynList("Fatura")
        Frm.dt.Columns.Add("KOD1")
        Frm.dt.Columns.Add("KOD2")
        Frm.dt.Columns.Add("ETIKETMIK")
        Frm.dt.Rows.Add("1", "1", 2)
        Frm.dt.Rows.Add("2", "1", 1)
        Application.Run(Frm)
    End Sub
End Module
