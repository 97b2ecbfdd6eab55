' Stand-in (replacement) for the maker's common library, written for this project: only what the project's callers need.
Imports System.Data.SqlClient

Namespace ObredexCommon
    Public Class Islemler
        Public Shared Command As New SqlCommand
        Public Shared ApplicationName As String = Application.ProductName
        Public Shared KulKod As String = Environment.UserName
        Public Shared LayoutPath As String = Klasor("layouts")
        Public Shared DizaynPath As String = Path.DizaynPath & "\"

        Public Shared ReadOnly Property SirketName As String
            Get
                Dim db = Command.Connection.Database
                If String.IsNullOrEmpty(db) Then db = New SqlConnectionStringBuilder(Command.Connection.ConnectionString).InitialCatalog
                Return db
            End Get
        End Property

        Public Class Path
            Public Shared DizaynPath As String = Klasor("designs")
        End Class

        Friend Shared Function Klasor(ad As String) As String
            Dim yol = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ad)
            IO.Directory.CreateDirectory(yol)
            Return yol
        End Function
    End Class
End Namespace

Namespace ObredexCommon.Obredex.Enums
    Public Enum Moduller
        Cari
        Stok
        EtiketUretim
    End Enum
End Namespace

Namespace ObredexCommon.Obredex.Enums.Design
    Public Enum Moduller
        EtiketCari
        FaturaEtiket
        EtiketUretim
    End Enum
End Namespace

Namespace ObredexCommon.Obredex.Data.Eta
    Public Class Titles
        Public Enum Type
            Liste
            GetTitles
        End Enum

        Public Class IResult
            Public Saha1, Saha2, Saha3, Saha4, Saha5 As String
        End Class

        Dim Baglanti As String, Modul As Enums.Moduller

        Public Sub New(command As SqlCommand, modul As Enums.Moduller)
            Baglanti = command.Connection.ConnectionString
            Me.Modul = modul
        End Sub

        Public Function Islem(tip As Type) As IResult
            Dim r As New IResult With {.Saha1 = "", .Saha2 = "", .Saha3 = "", .Saha4 = "", .Saha5 = ""}
            Using c As New SqlConnection(Baglanti), k As New SqlCommand("SELECT SAHA1,SAHA2,SAHA3,SAHA4,SAHA5 FROM OZKODBASLIK WHERE MODUL=@MODUL", c)
                k.Parameters.AddWithValue("@MODUL", Modul.ToString)
                c.Open()
                Using rd = k.ExecuteReader
                    If rd.Read Then
                        r.Saha1 = rd(0).ToString : r.Saha2 = rd(1).ToString : r.Saha3 = rd(2).ToString
                        r.Saha4 = rd(3).ToString : r.Saha5 = rd(4).ToString
                    End If
                End Using
            End Using
            Return r
        End Function
    End Class

    Public Class Mizan
        Dim Komut As SqlCommand

        Public Sub New(command As SqlCommand)
            Komut = command
        End Sub

        ' Recomputes the product's balance from its movement lines on the caller's command (and transaction).
        Public Sub Stok(kod As String)
            Komut.Parameters.Clear()
            Komut.Parameters.AddWithValue("@KOD", kod)
            Komut.CommandText = "UPDATE STKKART SET STKBAKIYE=(SELECT ISNULL(SUM(CASE WHEN STKHARGCFLAG=1 THEN STKHARMIKTAR ELSE -STKHARMIKTAR END),0) FROM STKHAR WHERE STKHARSTKKOD=@KOD) WHERE STKKOD=@KOD"
            Komut.ExecuteNonQuery()
            Komut.Parameters.Clear()
        End Sub
    End Class
End Namespace
