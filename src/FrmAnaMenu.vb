''' <summary>
''' The main menu; each button opens one screen.
''' </summary>
Public Class FrmAnaMenu
    Public Msg As New ObredexCommon.Obredex.Editors.Messages(ObredexCommon.Islemler.ApplicationName)

    ''' <summary>
    ''' Shows the screen without waiting, so the menu stays usable and several screens can be open
    ''' at once; an exception thrown by Show is reported through Msg.Hata instead of ending the
    ''' program.
    ''' </summary>
    Private Sub Ac(Frm As Form)
        Try
            Frm.Show()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each handler builds its form before calling Ac, so an exception from a form's constructor is
    ''' raised here, outside Ac's Try.
    ''' </summary>
    Private Sub BtnCari_Click(sender As Object, e As EventArgs) Handles BtnCari.Click
        Ac(New FrmCariMenu)
    End Sub

    Private Sub BtnFatura_Click(sender As Object, e As EventArgs) Handles BtnFatura.Click
        Ac(New FrmFaturaMenu)
    End Sub

    Private Sub BtnUretim_Click(sender As Object, e As EventArgs) Handles BtnUretim.Click
        Ac(New FrmUretimMenu)
    End Sub

    Private Sub BtnBakiye_Click(sender As Object, e As EventArgs) Handles BtnBakiye.Click
        Ac(New FrmUrunBakiyeSifirlama)
    End Sub

    Private Sub BtnDizayn_Click(sender As Object, e As EventArgs) Handles BtnDizayn.Click
        Ac(New FrmSorgu)
    End Sub
End Class
