Imports System.Data.OleDb

''' <summary>
''' Shared state of every form: the ADO connection and recordset (rs, cn), the OleDb connection
''' (con), the user's permissions that FRM00.YetkiBak fills, and the session.
''' </summary>
Public Module modBAGLAN

    ' The program's Access database.
    Public Baglanti As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & IO.Path.Combine(Application.StartupPath, "IXRIZA.accdb")

    Public rs As Object
    Public cn As Object
    Public con As OleDbConnection

    Public demomu As String
    Public kullanici2 As String

    Public yetkilogin, yetkienvantergor, yetkienvanterkaydet, yetkienvantersil As String
    Public yetkikisizimmetgor, yetkikisizimmetkaydet, yetkikisizimmetsil As String
    Public yetkikisibordrogor, yetkikisibordrokaydet, yetkikisibordrosil As String
    Public yetkipersgor, yetkiperskaydet, yetkiperssil As String
    Public yetkiayargor, yetkiayarkaydet, yetkiayarsil As String
    Public yillikizingor, yillikizinkaydet, yillikizinsil As String
    Public yetkiotoalangor, yetkiotoalankaydet, yetkiotoalansil As String
    Public yetkikullanicigor, yetkikullanicikaydet, yetkikullanicisil As String
    Public yetkiraporgor, yetkiraporkaydet, yetkiraporsil As String

    Public Sub BAGLAN()
        cn = CreateObject("ADODB.Connection")
        cn.Open(Baglanti)
        rs = CreateObject("ADODB.Recordset")
    End Sub

    Public Sub VeritabaninaBaglan()
        con = New OleDbConnection(Baglanti)
    End Sub

    ''' <summary>A stored file link: a full path as it is, a bare name under its folder.</summary>
    Public Function DosyaYolu(klasor As String, ad As String) As String
        Return If(IO.Path.IsPathRooted(ad), ad, klasor & ad)
    End Function

End Module
