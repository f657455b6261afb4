' Stand-in for the Access database engine (Jet/ACE) behind the OleDb and ADO stand-ins: the
' database is a SQLite file, reached through Mono.Data.Sqlite. It takes the program's Access SQL
' as written: DELETE * FROM, dates written as text in the current culture, and the Access
' functions CDbl and CDate, which compute as Visual Basic does.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Friend Module AccessVeritabani

    ' How a date is kept in the file: it sorts and compares as text.
    Friend Const TarihBicimi As String = "yyyy-MM-dd HH:mm:ss"

    Private ReadOnly Kural As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.CultureInvariant

    Sub New()
        SqliteFunction.RegisterFunction(GetType(AccessCDbl))
        SqliteFunction.RegisterFunction(GetType(AccessCDate))
    End Sub

    ''' <summary>Opens the file named by Data Source, made from the program's schema if missing.</summary>
    Friend Function Ac(baglanti As String) As SqliteConnection
        Dim dosya As String = Regex.Match(baglanti, "Data Source\s*=\s*([^;]+)", Kural).Groups(1).Value.Trim()
        Dim yeni As Boolean = Not IO.File.Exists(dosya)
        Dim con As New SqliteConnection("Data Source=" & dosya & ";Version=3")
        con.Open()
        If yeni Then
            Using okuyucu As New IO.StreamReader(GetType(AccessVeritabani).Assembly.GetManifestResourceStream("IXRIZA.sql"), Encoding.UTF8)
                Using cmd As New SqliteCommand(okuyucu.ReadToEnd(), con)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End If
        Return con
    End Function

    ''' <summary>Access SQL to SQLite: DELETE * FROM, and date literals in the stored form.</summary>
    Friend Function Cevir(sql As String) As String
        sql = Regex.Replace(sql, "^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", Kural)
        ' Each quoted literal ('' inside it is one quote), as stored.
        Return Regex.Replace(sql, "'((?:[^']|'')*)'", Function(m) "'" & CStr(Deger(m.Groups(1).Value.Replace("''", "'"))).Replace("'", "''") & "'")
    End Function

    ''' <summary>A value as stored: a date, or text that is a date in the current culture, in
    ''' the stored form; Nothing as Null.</summary>
    Friend Function Deger(yazilan As Object) As Object
        If yazilan Is Nothing Then Return DBNull.Value
        If TypeOf yazilan Is Date Then Return CDate(yazilan).ToString(TarihBicimi, CultureInfo.InvariantCulture)
        If TypeOf yazilan Is String Then
            Dim tarih As Date
            Dim k As DateTimeFormatInfo = CultureInfo.CurrentCulture.DateTimeFormat
            Dim bicimler() As String = {k.ShortDatePattern, k.ShortDatePattern & " " & k.LongTimePattern, k.ShortDatePattern & " " & k.ShortTimePattern}
            If Date.TryParseExact(CStr(yazilan), bicimler, CultureInfo.CurrentCulture, DateTimeStyles.None, tarih) Then
                Return tarih.ToString(TarihBicimi, CultureInfo.InvariantCulture)
            End If
        End If
        Return yazilan
    End Function

    Friend Function SqlKomutu(sql As String, con As SqliteConnection, degerler As IEnumerable(Of Object)) As SqliteCommand
        Dim cmd As New SqliteCommand(Cevir(sql), con)
        For Each d As Object In degerler
            cmd.Parameters.Add(New SqliteParameter() With {.Value = Deger(d)})
        Next
        Return cmd
    End Function

    Friend Function SecimMi(sql As String) As Boolean
        Return sql.TrimStart().StartsWith("SELECT", StringComparison.OrdinalIgnoreCase)
    End Function

    ' Whether the text is a date in the stored form.
    Friend Function SaklananTarih(metin As String, ByRef tarih As Date) As Boolean
        Return Date.TryParseExact(metin, TarihBicimi, CultureInfo.InvariantCulture, DateTimeStyles.None, tarih)
    End Function

    ' A stored value as a date: the stored form, a date in the current culture, or a day number.
    Friend Function TarihOlarak(deger As Object) As Date
        If TypeOf deger Is Double OrElse TypeOf deger Is Long Then Return Date.FromOADate(CDbl(deger))
        Dim tarih As Date
        If SaklananTarih(CStr(deger), tarih) Then Return tarih
        Return CDate(CStr(deger))
    End Function

End Module

''' <summary>Access's CDbl: a number, or a date's day number.</summary>
<SqliteFunction(Name:="CDbl", Arguments:=1, FuncType:=FunctionType.Scalar)>
Friend Class AccessCDbl
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        Dim deger As Object = args(0)
        If deger Is Nothing OrElse IsDBNull(deger) Then Return DBNull.Value
        If TypeOf deger Is Double OrElse TypeOf deger Is Long Then Return CDbl(deger)
        Dim tarih As Date
        If AccessVeritabani.SaklananTarih(CStr(deger), tarih) Then Return tarih.ToOADate()
        Return CDbl(CStr(deger))
    End Function
End Class

''' <summary>Access's CDate: the value as a date, in the stored form.</summary>
<SqliteFunction(Name:="CDate", Arguments:=1, FuncType:=FunctionType.Scalar)>
Friend Class AccessCDate
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        If args(0) Is Nothing OrElse IsDBNull(args(0)) Then Return DBNull.Value
        Return AccessVeritabani.TarihOlarak(args(0)).ToString(AccessVeritabani.TarihBicimi, Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
