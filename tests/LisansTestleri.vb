Imports System.Text.RegularExpressions

Public Class LisansTestleri
    Implements IDisposable

    ''' <summary>
    ''' Registry key and value name under which the license code is kept. The constructor blanks the
    ''' value before each test.
    ''' </summary>
    Private Const Anahtar As String = "HKEY_CURRENT_USER\Software\KisiZimmetTakip"

    Public Sub New()
        YeniVeritabani()
        Oturum("Demo")
        Kayit().SetValue(Anahtar, "KisiZimmetTakip", "")
        ' Each test starts in a Demo session with the license form opened through the main
        ' window's status-bar item.
        Calistir(Sub() IXRIZA.My.MyProject.Forms.FRM00.statusLISANS.PerformClick())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Kapat()
    End Sub

    Private Shared Function Kayit() As Microsoft.VisualBasic.MyServices.RegistryProxy
        Return New Microsoft.VisualBasic.Devices.Computer().Registry
    End Function

    <Fact>
    Public Sub TalepNumarasiDiskBiosVeGunSayisidir()
        Dim numara As String = Al(Function() IXRIZA.My.MyProject.Forms.FRML.TextBox1.Text)
        ' The expected shape is two dash-joined parts, then "@", then a number that may have a
        ' comma decimal. The number's whole part must equal today's OLE Automation day.
        Dim parca As Match = Regex.Match(numara, "^([^@]*)-([^@]*)@(\d+(,\d+)?)$")
        Assert.True(parca.Success, numara)
        Assert.Equal(Math.Floor(Today.ToOADate()), Math.Floor(CDbl(parca.Groups(3).Value)))
    End Sub

    <Fact>
    Public Sub LisansKoduSaklanir_BosKodReddedilir()
        Calistir(Sub()
                     Dim f = IXRIZA.My.MyProject.Forms.FRML
                     f.cmdLISANS.PerformClick()
                     ' An empty code is refused and leaves the stored value blank.
                     Assert.Equal("", Kayit().GetValue(Anahtar, "KisiZimmetTakip", Nothing))
                     f.TextBox2.Text = "ABC-123"
                     f.cmdLISANS.PerformClick()
                     ' A non-empty code is stored and closes the form.
                     Assert.True(f.IsDisposed)
                 End Sub)
        Assert.Equal({"Lütfen geçerli bir lisans kodu girin!", "Lisans kodu girildi, programı kapatıp tekrar açın."}, Mesajlar)
        Assert.Equal("ABC-123", Kayit().GetValue(Anahtar, "KisiZimmetTakip", Nothing))
    End Sub

    <Fact>
    Public Sub DestekPostasiYoksaAdresGosterilir()
        Calistir(Sub() Olay(IXRIZA.My.MyProject.Forms.FRML, "LinkLabel1_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing)))
        ' The link click ends in a message whose last part is the support address.
        Assert.EndsWith("destek@mail.example", Mesajlar.Single())
    End Sub
End Class
