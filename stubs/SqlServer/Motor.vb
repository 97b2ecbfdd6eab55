' Stand-in (replacement) for Microsoft SQL Server, written for this project: translates the callers'
' T-SQL to SQLite and runs it. It does only what the project's callers need.
Imports System.Globalization
Imports System.Text
Imports Mono.Data.Sqlite

Class Degisken
    Public Tip As String, Deger As Object = DBNull.Value
End Class

Class Kolon
    Public Ad As String, Tur As Char = "?"c, Olcek As Integer = 4
End Class

Class Sonuc
    Public Kolonlar As List(Of Kolon), Satirlar As New List(Of Object()), Sayi As Long, Komut As Integer, Hata As String
End Class

' SQL Server's case-insensitive comparison (trailing spaces ignored) in place of SQLite's NOCASE.
<SqliteFunction(Name:="NOCASE", FuncType:=FunctionType.Collation)>
Class Harmanlama
    Inherits SqliteFunction
    Public Overrides Function Compare(a As String, b As String) As Integer
        Return String.Compare(a.TrimEnd(), b.TrimEnd(), CultureInfo.InvariantCulture, CompareOptions.IgnoreCase)
    End Function
End Class

Class Jeton
    Public Tur As Char, Metin As String, U As String
End Class

Class Motor
    Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Shared ReadOnly Bicimler As String() = {"yyyy-MM-dd", "yyyy-MM-dd HH:mm", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd'T'HH:mm:ss", "yyyy-MM-dd'T'HH:mm:ss.FFFFFFF",
        "yyyyMMdd", "yyyyMMdd HH:mm:ss.FFF", "d.M.yyyy", "d.M.yyyy H:mm", "d.M.yyyy H:mm:ss", "M/d/yyyy", "M/d/yyyy H:mm", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm:ss tt", "M/d/yyyy h:mm tt"}
    Shared ReadOnly Ipuclari As String() = {"NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "READUNCOMMITTED", "TABLOCK", "TABLOCKX", "XLOCK", "PAGLOCK", "NOWAIT"}
    ReadOnly db As SqliteConnection
    Dim vars As Dictionary(Of String, Degisken)

    Sub New(c As SqliteConnection)
        db = c
    End Sub

    Sub Tek(sql As String)
        Using k As New SqliteCommand(sql, db)
            k.ExecuteNonQuery()
        End Using
    End Sub

    Shared Function Mesaj(ex As Exception) As String
        Dim s = ex.Message.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Return If(s.Length = 0, ex.GetType.Name, s(s.Length - 1))
    End Function

    ' Runs a batch; variables (and the RPC parameters) live for this batch only. Stops at the first error.
    Function Calistir(sql As String, prm As Dictionary(Of String, Degisken)) As List(Of Sonuc)
        vars = If(prm, New Dictionary(Of String, Degisken)(StringComparer.OrdinalIgnoreCase))
        Dim l As New List(Of Sonuc)
        Try
            For Each c In Bol(Jetonla(sql))
                If c(0).U = "DECLARE" Then
                    Tanimla(c)
                ElseIf c(0).U = "SET" Then
                    If c.Count > 3 AndAlso c(1).Tur = "V"c AndAlso c(2).U = "=" Then
                        Dim v = Degiskeni(c(1).Metin)
                        v.Deger = Uydur(Hesapla(c.GetRange(3, c.Count - 3)), v.Tip)
                    End If
                Else
                    l.Add(Yurut(c))
                End If
            Next
        Catch ex As Exception
            l.Add(New Sonuc With {.Hata = Mesaj(ex)})
        End Try
        Return l
    End Function

    Function Degiskeni(ad As String) As Degisken
        If Not vars.ContainsKey(ad) Then Throw New Exception("Must declare the scalar variable """ & ad & """.")
        Return vars(ad)
    End Function

    Shared Function Jetonla(s As String) As List(Of Jeton)
        Dim l As New List(Of Jeton), i = 0, n = s.Length
        While i < n
            Dim c = s(i), bas = i, tur = "P"c, metin As String = Nothing
            If Char.IsWhiteSpace(c) Then
                i += 1 : Continue While
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso s(i + 1) = "-"c Then
                While i < n AndAlso s(i) <> vbLf : i += 1 : End While
                Continue While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso s(i + 1) = "*"c Then
                i = s.IndexOf("*/", i + 2) : i = If(i < 0, n, i + 2)
                Continue While
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso s(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder : i += 1
                While i < n
                    If s(i) = "'"c Then
                        If i + 1 < n AndAlso s(i + 1) = "'"c Then sb.Append("'"c) : i += 2 : Continue While
                        Exit While
                    End If
                    sb.Append(s(i)) : i += 1
                End While
                i += 1 : tur = "S"c : metin = sb.ToString()
            ElseIf c = "@"c OrElse Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(s(i)) OrElse "_@#$".IndexOf(s(i)) >= 0) : i += 1 : End While
                tur = If(c = "@"c, "V"c, "W"c)
            ElseIf c = "["c OrElse c = """"c Then
                ' A doubled ]] inside a bracketed name ends the name here, unlike SQL Server,
                ' which reads it as one ].
                i = s.IndexOf(If(c = "["c, "]"c, """"c), i + 1) + 1 : If i = 0 Then i = n
                tur = "W"c
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(s(i + 1))) Then
                ' Exponent literals are not read: 1E5 becomes the number 1 followed by the word
                ' E5, unlike SQL Server's float literal.
                While i < n AndAlso (Char.IsDigit(s(i)) OrElse s(i) = "."c) : i += 1 : End While
                tur = "N"c
            ElseIf i + 1 < n AndAlso {"<=", ">=", "<>", "!=", "||"}.Contains(s.Substring(i, 2)) Then
                i += 2
            Else
                i += 1
            End If
            If metin Is Nothing Then metin = s.Substring(bas, i - bas)
            l.Add(New Jeton With {.Tur = tur, .Metin = metin, .U = If(tur = "S"c, "", metin.ToUpperInvariant())})
        End While
        Return l
    End Function

    Shared Function Derinlik(t As Jeton) As Integer
        Return If(t.Tur <> "P"c, 0, If(t.U = "(", 1, If(t.U = ")", -1, 0)))
    End Function

    Shared Function Eslesen(c As List(Of Jeton), i As Integer) As Integer
        Dim d = 0
        For j = i To c.Count - 1
            d += Derinlik(c(j))
            If d = 0 Then Return j
        Next
        Return c.Count - 1
    End Function

    ' Splits a batch into statements: at ';' and where a new statement keyword starts at depth 0.
    Shared Function Bol(j As List(Of Jeton)) As List(Of List(Of Jeton))
        Dim l As New List(Of List(Of Jeton)), c As New List(Of Jeton), d = 0
        For Each t In j
            d += Derinlik(t)
            Dim yeni = t.U = ";" AndAlso t.Tur = "P"c
            If d = 0 AndAlso c.Count > 0 AndAlso t.Tur = "W"c Then
                Select Case t.U
                    Case "DECLARE", "INSERT", "DELETE", "UPDATE" : yeni = True
                    Case "SET" : yeni = c(0).U <> "UPDATE"
                    Case "SELECT"
                        yeni = Not ({"UNION", "ALL", "EXCEPT", "INTERSECT"}.Contains(c(c.Count - 1).U) OrElse
                            (c(0).U = "INSERT" AndAlso Not c.Any(Function(x) x.U = "VALUES")))
                End Select
            End If
            If yeni AndAlso c.Count > 0 Then l.Add(c) : c = New List(Of Jeton)
            If Not (t.U = ";" AndAlso t.Tur = "P"c) Then c.Add(t)
        Next
        If c.Count > 0 Then l.Add(c)
        Return l
    End Function

    Sub Tanimla(c As List(Of Jeton))
        Dim i = 1
        While i < c.Count
            Dim v As New Degisken With {.Tip = ""}
            vars(c(i).Metin) = v
            i += 1
            If i < c.Count AndAlso c(i).U = "AS" Then i += 1
            Dim d = 0
            While i < c.Count AndAlso Not (d = 0 AndAlso (c(i).U = "," OrElse c(i).U = "="))
                d += Derinlik(c(i)) : v.Tip &= c(i).U : i += 1
            End While
            If i < c.Count AndAlso c(i).U = "=" Then
                Dim s = i + 1
                i = s
                While i < c.Count AndAlso Not (d = 0 AndAlso c(i).U = ",")
                    d += Derinlik(c(i)) : i += 1
                End While
                v.Deger = Uydur(Hesapla(c.GetRange(s, i - s)), v.Tip)
            End If
            i += 1
        End While
    End Sub

    Function Hesapla(ifade As List(Of Jeton)) As Object
        Dim ps As New List(Of SqliteParameter)
        Using k As New SqliteCommand("SELECT " & Cevir(ifade, ps), db)
            For Each p In ps : k.Parameters.Add(p) : Next
            Return k.ExecuteScalar()
        End Using
    End Function

    ' Column kind from a declared SQL type: I int, L bigint, D decimal, F float, B bit, T datetime, S nvarchar, ? unknown.
    Shared Function Turu(t As String) As Kolon
        Dim u = If(t, "").ToUpperInvariant(), k As New Kolon
        If u.Contains("BIGINT") Then
            k.Tur = "L"c
        ElseIf u.Contains("INT") Then
            k.Tur = "I"c
        ElseIf u.StartsWith("DECIMAL") OrElse u.StartsWith("NUMERIC") OrElse u.Contains("MONEY") Then
            k.Tur = "D"c
            Dim p = u.Split("(,)".ToCharArray())
            If p.Length > 2 Then k.Olcek = CInt(p(2))
        ElseIf u.Contains("FLOAT") OrElse u.Contains("REAL") OrElse u.Contains("DOUBLE") Then
            k.Tur = "F"c
        ElseIf u.StartsWith("BIT") OrElse u.StartsWith("BOOL") Then
            k.Tur = "B"c
        ElseIf u.Contains("DATE") OrElse u.Contains("TIME") Then
            k.Tur = "T"c
        ElseIf u <> "" Then
            k.Tur = "S"c
        End If
        Return k
    End Function

    Shared Function Metin(v As Object) As String
        If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss", Inv)
        Return Convert.ToString(v, Inv)
    End Function

    Shared Function Tarih(v As Object) As Date
        If TypeOf v Is Date Then Return CDate(v)
        Dim s = Metin(v).Trim(), d As Date
        If s = "" Then Return New Date(1900, 1, 1)
        ' Only the fixed formats in Bicimler parse, whatever SET DATEFORMAT or the session
        ' language says, unlike SQL Server, whose string-to-date conversion follows them.
        If Date.TryParseExact(s, Bicimler, Inv, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        Throw New Exception("Conversion failed when converting date and/or time from character string.")
    End Function

    ' Converts a value to the .NET type of a declared SQL type (variables) or column kind (results).
    Shared Function Uydur(v As Object, tip As String, Optional k As Kolon = Nothing) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If k Is Nothing Then k = Turu(tip)
        Select Case k.Tur
            ' Convert.ToInt32 rounds to even, so 1.7 becomes 2 here, while SQL Server truncates a
            ' numeric cast to int and gives 1.
            Case "I"c : Return Convert.ToInt32(v, Inv)
            Case "L"c : Return Convert.ToInt64(v, Inv)
            ' The declared scale in Olcek is not applied, so a DECIMAL(18,2) set to 1.234 keeps
            ' 1.234 here, while SQL Server stores 1.23.
            Case "D"c : Return Convert.ToDecimal(v, Inv)
            Case "F"c : Return Convert.ToDouble(v, Inv)
            ' The strings 'TRUE' and 'FALSE' throw here, unlike SQL Server, which converts them to
            ' bit 1 and 0.
            Case "B"c : Return Convert.ToDecimal(v, Inv) <> 0
            Case "T"c : Return Tarih(v)
        End Select
        Dim s = Metin(v), p = If(tip, "").Split("()".ToCharArray()), n As Integer
        ' A type with no length, such as NVARCHAR, keeps the whole text here, while SQL Server
        ' gives such a variable length 1.
        If p.Length > 1 AndAlso Integer.TryParse(p(1), n) AndAlso s.Length > n Then s = s.Substring(0, n)
        Return s
    End Function

    ' Value as bound to SQLite: dates as ISO text, booleans as 0/1.
    Shared Function Bagla(v As Object) As Object
        If TypeOf v Is Date Then Return Metin(v)
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        ' Fractional decimals reach SQLite as Double, so sums on them are binary floating point
        ' rather than SQL Server's exact decimal arithmetic.
        If TypeOf v Is Decimal Then Return If(CDec(v) = Decimal.Truncate(CDec(v)), CObj(CLng(v)), CObj(CDbl(v)))
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return Convert.ToInt64(v)
        Return v
    End Function

    ' T-SQL tokens to SQLite text; variables become SQLite parameters holding their values.
    Function Cevir(c As List(Of Jeton), ps As List(Of SqliteParameter)) As String
        Dim sb As New StringBuilder, d = 0, i = 0, onceki = ""
        Dim limit As New Dictionary(Of Integer, String), adlar As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim sonraki = Function(k As Integer) If(i + k < c.Count, c(i + k).U, "")
        While i < c.Count
            Dim t = c(i), u = t.U, s As String = Nothing
            If t.Tur = "W"c AndAlso sonraki(1) = "." AndAlso (sonraki(2) = "." OrElse (sonraki(2) = "DBO" AndAlso sonraki(3) = ".")) Then
                i += If(sonraki(2) = ".", 3, 4) : Continue While
            End If
            If u = "DBO" AndAlso sonraki(1) = "." AndAlso onceki <> "." Then i += 2 : Continue While
            If (u = "WITH" AndAlso sonraki(1) = "(" AndAlso Ipuclari.Contains(sonraki(2))) OrElse (u = "(" AndAlso Ipuclari.Contains(sonraki(1))) Then
                i = Eslesen(c, If(u = "(", i, i + 1)) + 1 : Continue While
            End If
            Select Case t.Tur
                Case "S"c : s = "'" & t.Metin.Replace("'", "''") & "'"
                Case "V"c
                    If Not adlar.ContainsKey(t.Metin) Then
                        adlar(t.Metin) = "@p" & adlar.Count
                        ps.Add(New SqliteParameter(adlar(t.Metin), Bagla(Degiskeni(t.Metin).Deger)))
                    End If
                    s = adlar(t.Metin)
                Case "W"c
                    Select Case u
                        Case "ISNULL" : s = "IFNULL"
                        ' LENGTH counts trailing spaces, so LEN('ab  ') gives 4 here and 2 in SQL
                        ' Server.
                        Case "LEN" : s = "LENGTH"
                        ' SQLite's datetime yields text to the whole second, while SQL Server's
                        ' GETDATE carries milliseconds.
                        Case "GETDATE" : s = "datetime('now','localtime')" : i += 2
                        Case "TOP"
                            If sonraki(1) = "(" Then limit(d) = c(i + 2).Metin : i += 4 Else limit(d) = c(i + 1).Metin : i += 2
                            Continue While
                    End Select
                ' A + between strings is passed on unchanged, so SQLite adds them as numbers ('a'
                ' + 'b' gives 0), while SQL Server joins them into 'ab'.
                Case "P"c
                    If u = "(" Then d += 1
                    If u = ")" Then
                        If limit.ContainsKey(d) Then sb.Append(" LIMIT " & limit(d)) : limit.Remove(d)
                        d -= 1
                    End If
            End Select
            If sb.Length > 0 AndAlso u <> "." AndAlso onceki <> "." Then sb.Append(" "c)
            sb.Append(If(s, t.Metin)) : onceki = u : i += 1
        End While
        If limit.ContainsKey(0) Then sb.Append(" LIMIT " & limit(0))
        Return sb.ToString()
    End Function

    ' Declared types of the top-level select list items that are CAST(... AS type) or a bare variable.
    Function SecimTipleri(c As List(Of Jeton)) As List(Of String)
        Dim l As New List(Of String), i = 1
        If c(0).U <> "SELECT" Then Return l
        If i < c.Count AndAlso (c(i).U = "DISTINCT" OrElse c(i).U = "ALL") Then i += 1
        If i < c.Count AndAlso c(i).U = "TOP" Then i += If(c(i + 1).U = "(", 4, 2)
        Do
            Dim s = i, d = 0
            While i < c.Count AndAlso Not (d = 0 AndAlso (c(i).U = "," OrElse c(i).U = "FROM"))
                d += Derinlik(c(i)) : i += 1
            End While
            Dim k = c.GetRange(s, i - s), tip As String = Nothing
            If k.Count > 0 AndAlso k(0).Tur = "V"c AndAlso (k.Count = 1 OrElse k.Count = 2 OrElse k(1).U = "AS") AndAlso vars.ContainsKey(k(0).Metin) Then
                tip = vars(k(0).Metin).Tip
            ElseIf k.Count > 3 AndAlso k(0).U = "CAST" AndAlso k(1).U = "(" Then
                Dim e = Eslesen(k, 1)
                For j = e - 1 To 2 Step -1
                    If k(j).U = "AS" Then tip = String.Concat(k.GetRange(j + 1, e - j - 1).Select(Function(x) x.U)) : Exit For
                Next
            End If
            l.Add(tip)
            If i >= c.Count OrElse c(i).U <> "," Then Exit Do
            i += 1
        Loop
        Return l
    End Function

    Function Yurut(c As List(Of Jeton)) As Sonuc
        While c.Count > 1 AndAlso c(0).U = "(" AndAlso Eslesen(c, 0) = c.Count - 1
            c = c.GetRange(1, c.Count - 2)
        End While
        Dim ps As New List(Of SqliteParameter), s As New Sonuc
        Dim komutlar = {"SELECT", "INSERT", "DELETE", "UPDATE"}
        If komutlar.Contains(c(0).U) Then s.Komut = {&HC1, &HC3, &HC4, &HC5}(Array.IndexOf(komutlar, c(0).U))
        Using k As New SqliteCommand(Cevir(c, ps), db)
            For Each p In ps : k.Parameters.Add(p) : Next
            Using r = k.ExecuteReader()
                If r.FieldCount = 0 Then
                    s.Sayi = Math.Max(r.RecordsAffected, 0)
                    Return s
                End If
                Dim acik = SecimTipleri(c)
                s.Kolonlar = New List(Of Kolon)
                For i = 0 To r.FieldCount - 1
                    Dim kl = Turu(If(acik.Count = r.FieldCount AndAlso acik(i) IsNot Nothing, acik(i), r.GetDataTypeName(i)))
                    kl.Ad = r.GetName(i) : s.Kolonlar.Add(kl)
                Next
                While r.Read()
                    Dim a(r.FieldCount - 1) As Object
                    For i = 0 To a.Length - 1 : a(i) = r.GetValue(i) : Next
                    s.Satirlar.Add(a)
                End While
            End Using
        End Using
        For i = 0 To s.Kolonlar.Count - 1
            Dim kl = s.Kolonlar(i), n = i
            If kl.Tur = "?"c Then kl.Tur = Cikar(s.Satirlar.Select(Function(x) x(n)))
            For Each a In s.Satirlar : a(i) = Uydur(a(i), Nothing, kl) : Next
        Next
        s.Sayi = s.Satirlar.Count
        Return s
    End Function

    ' Kind of an expression column, from its values.
    Shared Function Cikar(degerler As IEnumerable(Of Object)) As Char
        Dim t = "?"c
        For Each v In degerler
            If TypeOf v Is String OrElse TypeOf v Is Byte() Then Return "S"c
            If TypeOf v Is Date Then t = "T"c
            If TypeOf v Is Boolean Then t = "B"c
            If TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal Then t = "D"c
            If (TypeOf v Is Long OrElse TypeOf v Is Integer) AndAlso t <> "D"c Then
                t = If(t = "L"c OrElse CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue, "L"c, "I"c)
            End If
        Next
        Return If(t = "?"c, "S"c, t)
    End Function
End Class
