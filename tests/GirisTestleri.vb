Imports System.Diagnostics
Imports System.IO

Public Class GirisTestleri
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test starts on a fresh database from
    ''' YeniVeritabani, and Dispose calls Kapat after it.
    ''' </summary>
    Public Sub New()
        YeniVeritabani()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Kapat()
    End Sub

    ''' <summary>
    ''' Runs the xdotool tool and returns its trimmed output. Arguments are joined with spaces, so a
    ''' value with spaces must carry its own quotes, as the window-title patterns do.
    ''' </summary>
    Private Shared Function Xdotool(ParamArray argumanlar() As String) As String
        Using islem As Process = Process.Start(New ProcessStartInfo("xdotool", String.Join(" ", argumanlar)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim cikti As String = islem.StandardOutput.ReadToEnd()
            islem.WaitForExit()
            Return cikti.Trim()
        End Using
    End Function

    ''' <summary>
    ''' Checks the condition every 300 ms for up to 40 seconds. A timeout comes back as False
    ''' instead of an exception, so the caller's assert supplies the failure message.
    ''' </summary>
    Private Shared Function Bekle(kosul As Func(Of Boolean)) As Boolean
        Dim sinir As Date = Now.AddSeconds(40)
        While Now < sinir
            If kosul() Then Return True
            Threading.Thread.Sleep(300)
        End While
        Return False
    End Function

    ' The built program, started as a user starts it: the login is typed in, the main window
    ' checks its expiry date, shows its message and ends the program.
    <Theory>
    <InlineData("Admin", "admin")>
    <InlineData("Demo", "")>
    Public Sub GirisAnaPencerenin_SonKullanmaMesajiylaProgramiBitirir(kullanici As String, sifre As String)
        Dim klasor As String = Path.Combine(Path.GetTempPath(), "ixriza-program")
        Directory.CreateDirectory(klasor)
        Dim program As String = Path.Combine(klasor, "IXRIZA.exe")
        ' The copied program is the assembly that holds modBAGLAN. Removing any leftover
        ' IXRIZA.accdb beside it makes each run start without a database file.
        File.Copy(GetType(modBAGLAN).Assembly.Location, program, True)
        File.Delete(Path.Combine(klasor, "IXRIZA.accdb"))
        Using islem As Process = Process.Start(New ProcessStartInfo("mono", """" & program & """") With {.UseShellExecute = False, .WorkingDirectory = klasor, .RedirectStandardError = True})
            ' Stderr is drained in the background and never awaited, so the child cannot block on
            ' a full error pipe.
            islem.StandardError.ReadToEndAsync()
            Try
                Assert.True(Bekle(Function() Xdotool("search", "--name", """^IXRIZA - Giri""") <> ""), "giriş penceresi açılmadı")
                Threading.Thread.Sleep(1000)
                Xdotool("type", "--delay", "50", kullanici)
                Xdotool("key", "Tab")
                ' In the Demo case nothing is typed after Tab, so the password stays empty.
                If sifre <> "" Then Xdotool("type", "--delay", "50", sifre)
                Xdotool("key", "Return")
                Assert.True(Bekle(Function() Xdotool("search", "--name", """^Bir hata olu""") <> ""), "son kullanma mesajı görülmedi")
                Xdotool("key", "Return")
                Assert.True(islem.WaitForExit(30000), "program kendiliğinden bitmedi")
            Finally
                ' Killing in Finally keeps a failed assert from leaving the program running.
                If Not islem.HasExited Then islem.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub YanlisSifreGiristeKalir()
        Calistir(Sub()
                     Dim giris = IXRIZA.My.MyProject.Forms.FRM00_LOGIN
                     giris.Show()
                     giris.cmdGIRIS.PerformClick()
                     giris.txtKULLANICI.Text = "Admin"
                     giris.txtSIFRE.Text = "yanlis"
                     giris.cmdGIRIS.PerformClick()
                 End Sub)
        ' The first click, with both fields empty, gives the empty-name message. The second, with
        ' a wrong password, gives the mismatch message.
        Assert.Equal({"Kullanıcı adı boş olamaz!", "Kullanıcı adı veya şifre hatalı!"}, Mesajlar)
        Assert.True(Al(Function() IXRIZA.My.MyProject.Forms.FRM00_LOGIN.Visible))
        Assert.False(Al(Function() Application.OpenForms.OfType(Of FRM00).Any()))
    End Sub
End Class
