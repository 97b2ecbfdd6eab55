''' <summary>
''' The program's start: connects ObredexCommon.Islemler to the database named by the setting
''' baglan before any form is made, then shows the main menu.
''' </summary>
Public Module Baslat

    <STAThread>
    Public Sub Main()
        Application.EnableVisualStyles()
        Baglan()
        Application.Run(New FrmAnaMenu)
    End Sub

    Public Sub Baglan()
        ObredexCommon.Islemler.Command.Connection = New SqlClient.SqlConnection(My.Settings.baglan)
    End Sub
End Module
