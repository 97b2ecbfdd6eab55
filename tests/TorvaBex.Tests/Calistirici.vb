Imports System.Reflection

''' <summary>
''' Runs each test class's public methods on this one UI thread, in the order they are written,
''' and ends with a "N passed, N failed" line. Dialogs are answered through Yanitla; a dialog that
''' nobody answers is closed after a few seconds so no test hangs.
''' </summary>
Module Calistirici
    Dim Acilis As New Dictionary(Of Form, Date)
    Public YanitHatasi As Exception

    <STAThread>
    Function Main(args As String()) As Integer
        TorvaBex.Baslat.Baglan()
        ' An exception while a window paints or handles a message fails the running test.
        AddHandler Application.ThreadException, Sub(s, e) YanitHatasi = e.Exception
        Dim Bekci As New Timer With {.Interval = 500}
        AddHandler Bekci.Tick, AddressOf Kapatici
        Bekci.Start()
        Dim Gecen = 0, Kalan = 0
        For Each Sinif In GetType(Calistirici).Assembly.GetTypes().Where(Function(t) t.Name.EndsWith("Testleri")).OrderBy(Function(t) t.Name)
            For Each Yontem In Sinif.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).OrderBy(Function(m) m.MetadataToken)
                Dim Ad = Sinif.Name & "." & Yontem.Name
                If args.Length > 0 AndAlso Not args.Any(Function(a) Ad.Contains(a)) Then Continue For
                Try
                    YanitHatasi = Nothing
                    Yontem.Invoke(Activator.CreateInstance(Sinif), Nothing)
                    If YanitHatasi IsNot Nothing Then Throw New TargetInvocationException(YanitHatasi)
                    Gecen += 1
                    Console.WriteLine("PASS " & Ad)
                Catch ex As TargetInvocationException
                    Kalan += 1
                    Console.WriteLine("FAIL " & Ad & ": " & ex.InnerException.ToString)
                End Try
                Temizle()
            Next
        Next
        Console.WriteLine(Gecen & " passed, " & Kalan & " failed")
        Return If(Kalan = 0, 0, 1)
    End Function

    Sub Temizle()
        For Each F In Application.OpenForms.Cast(Of Form).ToList
            F.Close()
            F.Dispose()
        Next
        Application.DoEvents()
    End Sub

    Sub Kapatici(sender As Object, e As EventArgs)
        For Each F In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList
            If Not Acilis.ContainsKey(F) Then Acilis(F) = Now
            If (Now - Acilis(F)).TotalSeconds > 5 Then
                Console.WriteLine("  yanıtsız pencere kapatıldı: " & F.Text & " / " & ObredexCommon.Obredex.Editors.Messages.SonMesaj)
                F.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    ''' <summary>Answers the next dialog of type T once it shows.</summary>
    Public Sub Yanitla(Of T As Form)(Islem As Action(Of T), Optional Uyan As Func(Of T, Boolean) = Nothing)
        Dim Zaman As New Timer With {.Interval = 50}
        AddHandler Zaman.Tick, Sub()
                                   Dim F = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible AndAlso (Uyan Is Nothing OrElse Uyan(x)))
                                   If F Is Nothing Then Exit Sub
                                   Zaman.Stop()
                                   Zaman.Dispose()
                                   F.BeginInvoke(New Action(Sub()
                                                                Try
                                                                    Islem(F)
                                                                Catch ex As Exception
                                                                    YanitHatasi = ex
                                                                End Try
                                                            End Sub))
                               End Sub
        Zaman.Start()
    End Sub

    ''' <summary>Answers the next message box; its text is then Mesaj.</summary>
    Public Sub MesajiYanitla(Optional Tamam As Boolean = True)
        MesajlariYanitla(Tamam)
    End Sub

    Public ReadOnly Property Mesaj As String
        Get
            Return Mesajlar.LastOrDefault
        End Get
    End Property

    ''' <summary>Answers the next message boxes in turn (True: OK); their texts land in Mesajlar.</summary>
    Public Mesajlar As New List(Of String)
    Public Sub MesajlariYanitla(ParamArray Cevaplar As Boolean())
        Mesajlar.Clear()
        Dim Sira = 0
        Dim Sonraki As Action = Nothing
        Sonraki = Sub() Yanitla(Of ObredexCommon.Obredex.Editors.FrmMesaj)(Sub(f)
                                                                              Mesajlar.Add(f.lblMesaj.Text)
                                                                              Sira += 1
                                                                              If Sira < Cevaplar.Length Then Sonraki()
                                                                              If Cevaplar(Sira - 1) Then f.btnTamam.PerformClick() Else f.btnIptal.PerformClick()
                                                                          End Sub)
        Sonraki()
    End Sub

    ''' <summary>Picks Deger (Nothing: cancels) in the list a box's ellipsis opens; returns the listed codes.</summary>
    Public Function Sec(Of T As Form)(Kutu As DevExpress.XtraEditors.ButtonEdit, Deger As String) As List(Of String)
        Dim Kodlar As New List(Of String)
        Yanitla(Of T)(Sub(F)
                          Dim L As Object = F
                          For Each Satir As DataGridViewRow In L.Liste.Rows
                              Kodlar.Add(Satir.Cells(0).Value.ToString)
                              If Satir.Cells(0).Value.ToString = Deger Then L.Liste.CurrentCell = Satir.Cells(0)
                          Next
                          If Deger Is Nothing Then L.btnIptal.PerformClick() Else L.btnTamam.PerformClick()
                      End Sub)
        Kutu.PerformClick(Kutu.Properties.Buttons(0))
        Return Kodlar
    End Function

    ''' <summary>The listed values of one field, in the grid's order, joined with commas.</summary>
    Public Function Degerler(V As DevExpress.XtraGrid.Views.Grid.GridView, Alan As String) As String
        Return String.Join(",", Enumerable.Range(0, V.DataRowCount).Select(Function(i) V.GetRowCellValue(i, Alan).ToString))
    End Function

    ''' <summary>The values the grid shows in one field's column, row by row, joined with commas.</summary>
    Public Function Hucreler(G As DevExpress.XtraGrid.GridControl, Alan As String) As String
        Dim Kolon = G.Izgara.Columns.Cast(Of DataGridViewColumn).First(Function(k) k.DataPropertyName = Alan)
        Return String.Join(",", G.Izgara.Rows.Cast(Of DataGridViewRow).Select(Function(r) If(r.Cells(Kolon.Index).Value, "").ToString))
    End Function

    ''' <summary>Presses a Dışa Ver button and saves the export to a new file; returns its lines.</summary>
    Public Function DisaVer(Dugme As DevExpress.XtraBars.BarItem) As String()
        Dim Dosya = IO.Path.GetTempFileName()
        Yanitla(Of ObredexForms.FrmExport)(Sub(E)
                                              E.txtDosya.Text = Dosya
                                              MesajiYanitla()
                                              E.btnKaydet.PerformClick()
                                          End Sub)
        Dugme.PerformClick()
        Return IO.File.ReadAllLines(Dosya)
    End Function

    ''' <summary>Presses a Yazdır button; returns what the label dialog was handed.</summary>
    Public Function YazdirBilgisi(Dugme As DevExpress.XtraBars.BarItem) As String
        Dim Bilgi As String = Nothing
        Yanitla(Of ObredexForms.FrmListDizaynTip)(Sub(D)
                                                     Bilgi = D.lblBilgi.Text
                                                     D.btnKapat.PerformClick()
                                                 End Sub)
        Dugme.PerformClick()
        Return Bilgi
    End Function

    Public Function Ac(Of T As Form)(F As T) As T
        F.Show()
        Application.DoEvents()
        Return F
    End Function

    Public Sub Bekle(Kosul As Func(Of Boolean), Optional Saniye As Integer = 20)
        Dim Son = Now.AddSeconds(Saniye)
        Do Until Kosul()
            If Now > Son Then Throw New Exception("beklenen durum gelmedi")
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>Reads the database as the SQL Server stand-in holds it now.</summary>
    Public Function Sorgula(Sql As String) As DataTable
        Dim Dt As New DataTable
        Using Da As New SqlClient.SqlDataAdapter(Sql, ObredexCommon.Islemler.Command.Connection.ConnectionString)
            Da.Fill(Dt)
        End Using
        Return Dt
    End Function

    Public Sub Esit(Beklenen As Object, Gercek As Object, Optional Neden As String = "")
        If Not Object.Equals(Beklenen, Gercek) Then Throw New Exception(Neden & " beklenen <" & If(Beklenen, "Nothing").ToString & "> gelen <" & If(Gercek, "Nothing").ToString & ">")
    End Sub

    Public Sub Dogru(Kosul As Boolean, Optional Neden As String = "")
        If Not Kosul Then Throw New Exception("doğru değil: " & Neden)
    End Sub
End Module

''' <summary>Key presses as WinForms hands them to a control and to the form's shortcuts.</summary>
Module Klavye
    Public Sub Tus(Ctl As Control, Tus As Keys)
        Ctl.Focus()
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Ctl, {New KeyEventArgs(Tus)})
        Application.DoEvents()
    End Sub
End Module
