' Stand-in (replacement) for the maker's message and grid-layout helpers, written for this project: only what the project's callers need.
Namespace ObredexCommon.Obredex.Editors
    Public Class Messages
        Public Shared SonMesaj As String
        Dim Baslik As String

        Public Sub New(appName As String)
            Baslik = appName
        End Sub

        Public ReadOnly Property Saved As String
            Get
                Return "Kaydedildi ..."
            End Get
        End Property

        Public Sub Hata(ex As Exception)
            Goster(ex.Message, "Hata", SystemIcons.Error, False)
        End Sub

        Public Sub Mesaj(text As String, uyari As Boolean)
            Goster(text, If(uyari, "Uyarı", "Bilgi"), If(uyari, SystemIcons.Warning, SystemIcons.Information), False)
        End Sub

        Public Function Sor(text As String, flag As Boolean) As DialogResult
            Return Goster(text, "Onay", SystemIcons.Question, True)
        End Function

        Function Goster(text As String, tur As String, ikon As Icon, sor As Boolean) As DialogResult
            SonMesaj = text
            Using f As New FrmMesaj(text, Baslik & " - " & tur, sor)
                f.Icon = ikon
                Return f.ShowDialog()
            End Using
        End Function
    End Class

    Public Class FrmMesaj
        Inherits Form
        Public lblMesaj As New Label With {.Dock = DockStyle.Fill, .Padding = New Padding(12), .TextAlign = ContentAlignment.MiddleLeft}
        Public btnTamam As New Button With {.Text = "Tamam", .DialogResult = DialogResult.OK}
        Public btnIptal As New Button With {.Text = "İptal", .DialogResult = DialogResult.Cancel}

        Public Sub New(mesaj As String, baslik As String, sor As Boolean)
            Text = baslik
            lblMesaj.Text = mesaj
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            MinimizeBox = False : MaximizeBox = False
            Size = New Size(420, 180)
            Dim p As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
            If sor Then p.Controls.Add(btnIptal)
            p.Controls.Add(btnTamam)
            Controls.AddRange({lblMesaj, p})
            AcceptButton = btnTamam
            CancelButton = If(sor, btnIptal, btnTamam)
        End Sub
    End Class

    Public Class SaveRestore
        Dim Klasor As String

        Public Sub New(path As String, user As String)
            Klasor = IO.Path.Combine(path, user)
        End Sub

        ' Restores the grid's saved layout now and saves it again when its form closes.
        Public Sub EventObject(view As DevExpress.XtraGrid.Views.Grid.GridView, name As String)
            Dim dosya = IO.Path.Combine(Klasor, name & ".xml")
            If IO.File.Exists(dosya) Then view.RestoreLayoutFromXml(dosya)
            ' A grid on a hidden tab page has no parent, so the walk goes on through the page's tab control.
            Dim frm As Control = view.GridControl
            Do While frm IsNot Nothing AndAlso Not TypeOf frm Is Form
                frm = If(frm.Parent, TryCast(frm, DevExpress.XtraTab.XtraTabPage)?.TabControl)
            Loop
            If frm Is Nothing Then Return
            AddHandler CType(frm, Form).FormClosing, Sub()
                                            Try
                                                IO.Directory.CreateDirectory(Klasor)
                                                view.SaveLayoutToXml(dosya)
                                            Catch
                                            End Try
                                        End Sub
        End Sub
    End Class
End Namespace
