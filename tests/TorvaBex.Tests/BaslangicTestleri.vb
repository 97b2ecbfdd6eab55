''' <summary>The start and the main menu: S1.</summary>
Public Class BaslangicTestleri

    Public Sub S1_AnaMenu_BagliAcilirHerEkraniAcar()
        ' The saved connection setting must match the connection the shared command layer uses, so
        ' every screen opened below reads the same database.
        Esit(Global.TorvaBex.My.MySettings.Default.baglan, ObredexCommon.Islemler.Command.Connection.ConnectionString)
        Dim F = Ac(New FrmAnaMenu)
        For Each Dugme In {F.BtnCari, F.BtnFatura, F.BtnUretim, F.BtnBakiye, F.BtnDizayn}
            Dugme.PerformClick()
            ' This lets each clicked menu's form appear before the next button is pressed.
            Application.DoEvents()
        Next
        Dim Acik = Application.OpenForms.Cast(Of Form).Select(Function(x) x.GetType.Name).ToList
        For Each Ad In {"FrmCariMenu", "FrmFaturaMenu", "FrmUretimMenu", "FrmUrunBakiyeSifirlama", "FrmSorgu"}
            Dogru(Acik.Contains(Ad), Ad)
        Next
    End Sub
End Class
