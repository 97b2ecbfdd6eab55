' Stand-in (replacement) for Microsoft SQL Server, written for this project: a TDS 7.4 listener that
' runs the callers' T-SQL on SQLite. It does only what the project's callers need.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Mono.Data.Sqlite

''' <summary>
''' Unlike SQL Server, this listens only on the loopback address and starts each run from a new
''' temporary SQLite file filled by the script named in the second argument. Each accepted client
''' gets its own thread and its own SQLite connection. All sessions share that one file, so SQLite's
''' file-level locking, not SQL Server's, decides when sessions wait for each other.
''' </summary>
Module Program
    Public DbYolu As String

    ' Kullanım: SqlServer.exe <port> <şema ve veri .sql dosyası>
    Sub Main(args As String())
        SqliteFunction.RegisterFunction(GetType(Harmanlama))
        DbYolu = Path.Combine(Path.GetTempPath(), "sqlserver_" & Guid.NewGuid.ToString("N") & ".db")
        Using c As New SqliteConnection("Data Source=" & DbYolu)
            c.Open()
            Using k = c.CreateCommand()
                k.CommandText = "PRAGMA journal_mode=WAL;" & File.ReadAllText(args(1), Encoding.UTF8)
                k.ExecuteNonQuery()
            End Using
        End Using
        Dim d As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        d.Start()
        Console.WriteLine("SqlServer listening on 127.0.0.1:" & args(0) & " (" & DbYolu & ")")
        Do
            Dim o As New Oturum(d.AcceptTcpClient())
        Loop
    End Sub
End Module

' One TDS session: its own thread and its own SQLite connection.
Class Oturum
    ReadOnly tcp As TcpClient, ag As NetworkStream
    ReadOnly cikti As New MemoryStream
    ReadOnly w As New BinaryWriter(cikti)
    ReadOnly Harmanlama As Byte() = {9, 4, &HD0, 0, &H34}
    Dim paket As Integer = 4096, paketNo As Byte = 1
    Dim motor As Motor, islemNo As Long, islemde As Boolean

    Sub New(t As TcpClient)
        tcp = t : ag = t.GetStream()
        Dim th As New Thread(AddressOf Calis) With {.IsBackground = True}
        th.Start()
    End Sub

    Sub Calis()
        Dim db As New SqliteConnection("Data Source=" & DbYolu & ";Default Timeout=60")
        Try
            db.Open()
            motor = New Motor(db)
            motor.Tek("PRAGMA busy_timeout=60000")
            Dim tip, durum As Byte
            Do
                Dim v = Oku(tip, durum)
                If v Is Nothing Then Exit Do
                ' RESETCONNECTION (0x08) without RESETCONNECTIONSKIPTRAN (0x10): drop an open transaction.
                If (durum And 8) <> 0 AndAlso (durum And &H10) = 0 AndAlso islemde Then motor.Tek("ROLLBACK") : islemde = False
                Dim r As New BinaryReader(New MemoryStream(v), Encoding.Unicode)
                If tip = 1 OrElse tip = 3 OrElse tip = &HE Then r.ReadBytes(r.ReadInt32() - 4) ' ALL_HEADERS
                Select Case tip
                    Case &H12 : w.Write(New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF, 12, 0, 7, &HD0, 0, 0, 2, 0, 0})
                    Case &H10 : Giris(v)
                    Case 1 : Sonuclar(motor.Calistir(Encoding.Unicode.GetString(r.ReadBytes(v.Length)), Nothing), False)
                    Case 3 : Rpc(r)
                    Case &HE : Islem(r)
                    Case 6 : Done(&HFD, &H20, 0, 0)
                    Case Else : Exit Do
                End Select
                Gonder()
            Loop
        Catch ex As Exception
            Console.WriteLine("session: " & ex.Message)
        Finally
            Try
                If islemde Then motor.Tek("ROLLBACK")
                db.Close()
            Catch
            End Try
            tcp.Close()
        End Try
    End Sub

    Function Oku(ByRef tip As Byte, ByRef durum As Byte) As Byte()
        Dim m As New MemoryStream, ilk = True
        Do
            Dim h = Tam(8)
            If h Is Nothing Then Return Nothing
            If ilk Then tip = h(0) : durum = h(1) : ilk = False
            Dim g = Tam(h(2) * 256 + h(3) - 8)
            If g Is Nothing Then Return Nothing
            m.Write(g, 0, g.Length)
            If (h(1) And 1) <> 0 Then Return m.ToArray()
        Loop
    End Function

    Function Tam(n As Integer) As Byte()
        Dim b(n - 1) As Byte, i = 0
        While i < n
            Dim k = ag.Read(b, i, n - i)
            If k <= 0 Then Return Nothing
            i += k
        End While
        Return b
    End Function

    Sub Gonder()
        w.Flush()
        Dim v = cikti.ToArray(), i = 0
        cikti.SetLength(0)
        Do
            Dim n = Math.Min(paket - 8, v.Length - i)
            Dim h As Byte() = {4, CByte(If(i + n >= v.Length, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 51, paketNo, 0}
            paketNo = CByte((paketNo + 1) And 255)
            ag.Write(h, 0, 8) : ag.Write(v, i, n)
            i += n
        Loop Until i >= v.Length
    End Sub

    ' LOGIN7: any user and password; the login's database becomes the current one.
    Sub Giris(v As Byte())
        Dim p = BitConverter.ToInt32(v, 8)
        Dim ofs = BitConverter.ToUInt16(v, 68), n = BitConverter.ToUInt16(v, 70)
        Env(1, If(n > 0, Encoding.Unicode.GetString(v, ofs, n * 2), "master"), "master")
        EnvB(7, Harmanlama, {})
        Env(2, "us_english", "")
        Dim ad = Encoding.Unicode.GetBytes("Microsoft SQL Server")
        w.Write(CByte(&HAD)) : w.Write(CUShort(10 + ad.Length))
        w.Write(New Byte() {1, &H74, 0, 0, 4, CByte(ad.Length \ 2)}) : w.Write(ad) : w.Write(New Byte() {12, 0, 7, &HD0})
        If p >= 512 AndAlso p <= 32767 Then paket = p
        Env(4, paket.ToString, "4096")
        Done(&HFD, 0, 0, 0)
    End Sub

    Sub Env(tip As Byte, yeni As String, eski As String)
        Dim a = Encoding.Unicode.GetBytes(yeni), b = Encoding.Unicode.GetBytes(eski)
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + a.Length + b.Length)) : w.Write(tip)
        w.Write(CByte(yeni.Length)) : w.Write(a) : w.Write(CByte(eski.Length)) : w.Write(b)
    End Sub

    Sub EnvB(tip As Byte, yeni As Byte(), eski As Byte())
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + yeni.Length + eski.Length)) : w.Write(tip)
        w.Write(CByte(yeni.Length)) : w.Write(yeni) : w.Write(CByte(eski.Length)) : w.Write(eski)
    End Sub

    Sub Done(tok As Byte, durum As Integer, komut As Integer, sayi As Long)
        w.Write(tok) : w.Write(CUShort(durum)) : w.Write(CUShort(komut)) : w.Write(sayi)
    End Sub

    Sub Hata(mesaj As String)
        Dim m = Encoding.Unicode.GetBytes(mesaj), s = Encoding.Unicode.GetBytes("SQLSERVER")
        w.Write(CByte(&HAA)) : w.Write(CUShort(15 + m.Length + s.Length))
        w.Write(50000) : w.Write(CByte(1)) : w.Write(CByte(16))
        w.Write(CUShort(mesaj.Length)) : w.Write(m) : w.Write(CByte(s.Length \ 2)) : w.Write(s) : w.Write(CByte(0)) : w.Write(1)
    End Sub

    ' TM_BEGIN_XACT (5), TM_COMMIT_XACT (7), TM_ROLLBACK_XACT (8).
    Sub Islem(r As BinaryReader)
        Dim tur = r.ReadUInt16()
        Try
            If tur = 5 Then
                ' Beginning a transaction takes SQLite's database-wide write lock at once. A
                ' second session's transaction therefore waits, up to the 60-second busy timeout,
                ' where SQL Server would lock only the rows it touches.
                motor.Tek("BEGIN IMMEDIATE") : islemNo += 1 : islemde = True
                EnvB(8, BitConverter.GetBytes(islemNo), {})
            ElseIf tur = 7 OrElse tur = 8 Then
                If islemde Then motor.Tek(If(tur = 7, "COMMIT", "ROLLBACK"))
                islemde = False
                EnvB(CByte(If(tur = 7, 9, 10)), {}, BitConverter.GetBytes(islemNo))
            End If
            Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            Hata(Motor.Mesaj(ex)) : Done(&HFD, 2, 0, 0)
        End Try
    End Sub

    Sub Rpc(r As BinaryReader)
        Dim n = r.ReadUInt16(), ad As String
        ad = If(n = &HFFFF, "#" & r.ReadUInt16(), Encoding.Unicode.GetString(r.ReadBytes(n * 2)).ToLowerInvariant())
        r.ReadUInt16()
        Dim p As New Dictionary(Of String, Degisken)(StringComparer.OrdinalIgnoreCase), sira As New List(Of Object)
        Dim l As New List(Of Sonuc)
        Try
            While r.BaseStream.Position < r.BaseStream.Length
                Dim pad = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
                r.ReadByte()
                Dim d As New Degisken
                d.Deger = Parametre(r, d.Tip)
                sira.Add(d.Deger)
                If pad <> "" Then p(pad) = d
            End While
            ' Only sp_executesql, by name or by procedure id 10, runs anything.
            ' sp_reset_connection is accepted and does nothing, and every other procedure fails
            ' with a not-found error. SQL Server would run any procedure that exists.
            If ad = "#10" OrElse ad = "sp_executesql" Then
                l = motor.Calistir(CStr(sira(0)), p)
            ElseIf ad <> "sp_reset_connection" Then
                l.Add(New Sonuc With {.Hata = "Could not find stored procedure '" & ad & "'."})
            End If
        Catch ex As Exception
            l.Add(New Sonuc With {.Hata = Motor.Mesaj(ex)})
        End Try
        Sonuclar(l, True)
    End Sub

    ' Reads one RPC parameter value (TYPE_INFO then the value) and names its SQL type.
    Function Parametre(r As BinaryReader, ByRef tip As String) As Object
        Dim t = r.ReadByte()
        Select Case t
            Case &H26, &H68, &H6D, &H6F, &H24
                Dim ml = r.ReadByte(), l = r.ReadByte()
                tip = If(t = &H26, If(ml = 8, "BIGINT", "INT"), If(t = &H68, "BIT", If(t = &H6D, "FLOAT", If(t = &H6F, "DATETIME", "NVARCHAR"))))
                If l = 0 Then Return DBNull.Value
                Select Case t
                    Case &H26 : Return If(l = 8, r.ReadInt64(), If(l = 4, r.ReadInt32(), If(l = 2, CLng(r.ReadInt16()), CLng(r.ReadByte()))))
                    Case &H68 : Return r.ReadByte() <> 0
                    Case &H6D : Return If(l = 4, CDbl(r.ReadSingle()), r.ReadDouble())
                    Case &H6F
                        If l = 4 Then Return New Date(1900, 1, 1).AddDays(r.ReadUInt16()).AddMinutes(r.ReadUInt16())
                        Return New Date(1900, 1, 1).AddDays(r.ReadInt32()).AddMilliseconds(Math.Round(r.ReadUInt32() / 0.3))
                    Case Else : Return New Guid(r.ReadBytes(16)).ToString()
                End Select
            Case &H6A, &H6C
                r.ReadByte()
                Dim hs = r.ReadByte(), ol = r.ReadByte(), l = r.ReadByte()
                tip = "DECIMAL(" & hs & "," & ol & ")"
                If l = 0 Then Return DBNull.Value
                Dim isaret = r.ReadByte(), b(15) As Byte
                r.ReadBytes(l - 1).CopyTo(b, 0)
                Return New Decimal(BitConverter.ToInt32(b, 0), BitConverter.ToInt32(b, 4), BitConverter.ToInt32(b, 8), isaret = 0, ol)
            Case &HE7, &HA7, &HEF, &HAF, &HA5, &HAD, &H63, &H23, &H22
                Dim uzun = t = &H63 OrElse t = &H23 OrElse t = &H22
                Dim ml = If(uzun, r.ReadInt32(), r.ReadUInt16())
                If t <> &HA5 AndAlso t <> &HAD AndAlso t <> &H22 Then r.ReadBytes(5)
                Dim b As Byte() = Nothing
                If ml = &HFFFF AndAlso Not uzun Then
                    If r.ReadUInt64() <> ULong.MaxValue Then
                        Dim m As New MemoryStream, c = r.ReadInt32()
                        While c > 0
                            m.Write(r.ReadBytes(c), 0, c) : c = r.ReadInt32()
                        End While
                        b = m.ToArray()
                    End If
                Else
                    Dim l = If(uzun, r.ReadInt32(), CInt(r.ReadUInt16()))
                    If l <> -1 AndAlso l <> &HFFFF Then b = r.ReadBytes(l)
                End If
                tip = If(t = &HA5 OrElse t = &HAD OrElse t = &H22, "VARBINARY", "NVARCHAR")
                If b Is Nothing Then Return DBNull.Value
                If tip = "VARBINARY" Then Return b
                Return If(t = &HE7 OrElse t = &HEF OrElse t = &H63, Encoding.Unicode.GetString(b), Encoding.GetEncoding(1252).GetString(b))
        End Select
        ' Any TDS parameter type not handled above ends the request with this error, where SQL
        ' Server would accept it.
        Throw New Exception("Unsupported parameter type 0x" & Hex(t))
    End Function

    Sub Sonuclar(l As List(Of Sonuc), rpc As Boolean)
        Dim tok As Byte = If(rpc, &HFF, &HFD), hataVar = False
        For i = 0 To l.Count - 1
            Dim s = l(i), devam = If(rpc OrElse i < l.Count - 1, 1, 0)
            If s.Hata IsNot Nothing Then
                Hata(s.Hata) : hataVar = True
                Done(tok, 2 Or devam, 0, 0)
            Else
                If s.Kolonlar IsNot Nothing Then Tablo(s)
                Done(tok, &H10 Or devam, s.Komut, s.Sayi)
            End If
        Next
        If rpc Then
            w.Write(CByte(&H79)) : w.Write(0)
            Done(&HFE, If(hataVar, 2, 0), 0, 0)
        ElseIf l.Count = 0 Then
            Done(&HFD, 0, 0, 0)
        End If
    End Sub

    ' COLMETADATA and ROW tokens.
    Sub Tablo(s As Sonuc)
        w.Write(CByte(&H81)) : w.Write(CUShort(s.Kolonlar.Count))
        For Each k In s.Kolonlar
            w.Write(0) : w.Write(CUShort(9))
            Select Case k.Tur
                Case "I"c : w.Write(New Byte() {&H26, 4})
                Case "L"c : w.Write(New Byte() {&H26, 8})
                Case "D"c : w.Write(New Byte() {&H6A, 17, 38, CByte(k.Olcek)})
                Case "F"c : w.Write(New Byte() {&H6D, 8})
                Case "B"c : w.Write(New Byte() {&H68, 1})
                Case "T"c : w.Write(New Byte() {&H6F, 8})
                Case Else : w.Write(CByte(&HE7)) : w.Write(CUShort(8000)) : w.Write(Harmanlama)
            End Select
            Dim ad = If(k.Ad.Length > 128, k.Ad.Substring(0, 128), k.Ad)
            w.Write(CByte(ad.Length)) : w.Write(Encoding.Unicode.GetBytes(ad))
        Next
        For Each satir In s.Satirlar
            w.Write(CByte(&HD1))
            For j = 0 To satir.Length - 1
                Dim k = s.Kolonlar(j), v = satir(j)
                If TypeOf v Is DBNull Then
                    If k.Tur = "S"c Then w.Write(UShort.MaxValue) Else w.Write(CByte(0))
                    Continue For
                End If
                Select Case k.Tur
                    Case "I"c : w.Write(CByte(4)) : w.Write(CInt(v))
                    Case "L"c : w.Write(CByte(8)) : w.Write(CLng(v))
                    Case "F"c : w.Write(CByte(8)) : w.Write(CDbl(v))
                    Case "B"c : w.Write(CByte(1)) : w.Write(CByte(If(CBool(v), 1, 0)))
                    Case "T"c
                        Dim d = CDate(v)
                        w.Write(CByte(8)) : w.Write((d.Date - New Date(1900, 1, 1)).Days) : w.Write(CInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                    Case "D"c
                        Dim d = Decimal.Round(CDec(v), k.Olcek), bits = Decimal.GetBits(Decimal.Truncate(Math.Abs(d) * CDec(10 ^ k.Olcek)))
                        w.Write(CByte(17)) : w.Write(CByte(If(d < 0, 0, 1))) : w.Write(bits(0)) : w.Write(bits(1)) : w.Write(bits(2)) : w.Write(0)
                    Case Else
                        Dim b = Encoding.Unicode.GetBytes(CStr(v))
                        ' Each string value is cut to 8000 bytes (4000 UTF-16 code units) to fit
                        ' the NVARCHAR(4000) column declared in the metadata. Longer text
                        ' therefore comes back shortened without any error, where SQL Server would
                        ' return it whole.
                        If b.Length > 8000 Then ReDim Preserve b(7999)
                        w.Write(CUShort(b.Length)) : w.Write(b)
                End Select
            Next
        Next
    End Sub
End Class
