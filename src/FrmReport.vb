''' <summary>
''' Holds the report designer that Tasarla opens; layouts are saved into the designs folder.
''' </summary>
Public Class FrmReport
    Private Sub FrmReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReportDesigner1.KayitKlasoru = ObredexCommon.Islemler.Path.DizaynPath
    End Sub
End Class
