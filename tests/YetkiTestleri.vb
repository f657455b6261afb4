''' <summary>
''' Drives the user-permission form through its menu and buttons, then checks both the full sequence
''' of messages collected in Mesajlar and the rows left in tbl99YETKI. The constructor prepares a
''' fresh database and an Admin session for each test, and Dispose calls Kapat afterwards. Form work
''' runs inside Calistir, and Cevapla is called before any step that asks a Yes/No question. Each
''' expected message list is compared whole, so adding or reordering a step changes what must be
''' asserted.
''' </summary>
Public Class YetkiTestleri
    Implements IDisposable

    Public Sub New()
        YeniVeritabani()
        Oturum("Admin")
    End Sub

    Private Shared Sub Ac()
        ' Opens the form through the main form's menu, so Form() afterwards refers to the instance
        ' that click showed.
        Calistir(Sub() IXRIZA.My.MyProject.Forms.FRM00.menuKULLANICIYETKI.PerformClick())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Kapat()
    End Sub

    Private Shared Function Form() As FRM99_YETKI
        Return IXRIZA.My.MyProject.Forms.FRM99_YETKI
    End Function

    Private Shared Sub Ekle(ad As String, sifre As String)
        ' New is clicked first to clear the form into add mode before the name and password are
        ' typed and Add is clicked.
        Calistir(Sub()
                     Form().menuYENI.PerformClick()
                     Form().cbADI.Text = ad
                     Form().txtSIFRE.Text = sifre
                     Form().menuEKLE.PerformClick()
                 End Sub)
    End Sub

    <Fact>
    Public Sub KullaniciEklenir_KurallarVeDemo()
        Ac()
        ' The six calls match the six expected messages in order: empty name, empty password,
        ' apostrophe, the reserved name Demo, the existing Admin, and finally a valid add.
        Ekle("", "x")
        Ekle("Veli", "")
        Ekle("Ve'li", "x")
        Ekle("Demo", "x")
        Ekle("Admin", "x")
        Ekle("Veli", "1234")
        Assert.Equal({"Kullanıcı adı boş olamaz!", "Kullanıcı şifresi boş olamaz!", "Geçersiz karakter kullandınız!", "Kullanıcı adı Demo olamaz!", "Bu Kullanıcı zaten kayıtlıdır! Farklı bir isim yazıp tekrar deneyin." & vbCrLf & "Yetki ayarları için Değiştir menüsünü kullanın.", "Kayıt eklendi." & vbCrLf & "Lütfen kullancıyı seçip, yetki ayarlarını yapınız."}, Mesajlar)
        Assert.Equal("1234", Deger("SELECT SIFRE FROM tbl99YETKI WHERE KULLANICI='Veli'"))
        ' Two items means Admin plus Veli, so none of the five rejected attempts stored a row.
        Assert.Equal(2, Al(Function() Form().cbADI.Items.Count))
        Mesajlar.Clear()
        ' Under a Demo session the add is refused outright, so only one message appears and no
        ' validation message does.
        Oturum("Demo")
        Ekle("Ali", "1")
        Assert.Equal({"Ücretsiz kullanımda aktif değildir."}, Mesajlar)
    End Sub

    <Fact>
    Public Sub YetkilerGosterilirDegisirAdminDegismez()
        Sorgu("INSERT INTO tbl99YETKI (KULLANICI, SIFRE) VALUES ('Veli', '1')")
        Ac()
        Calistir(Sub()
                     ' Index 0 is Admin, whose report permission reads Evet.
                     Form().cbADI.SelectedIndex = 0
                     Form().cbGETIR.PerformClick()
                     Assert.Equal("Evet", Form().cbRAPORS.Text)
                     Form().menuDEGISTIR.PerformClick()
                     Form().cbADI.SelectedIndex = 1
                     Form().cbGETIR.PerformClick()
                     ' Veli was inserted with only a name and password, so its login permission
                     ' shows empty.
                     Assert.Equal("", Form().cbYETKIgiris.Text)
                     Form().cbYETKIgiris.SelectedItem = "Evet"
                     Form().cbPERSONELG.SelectedItem = "Hayır"
                 End Sub)
        ' Queued before the click so the confirmation for Veli is answered Yes.
        Cevapla(DialogResult.Yes)
        Calistir(Sub() Form().menuDEGISTIR.PerformClick())
        Assert.Equal({"Admin yetkileri değiştirilemez!", "Veli adlı kullanıcının yetkilerini aşağıdaki gibi değiştirmek istiyor musunuz?", "Yetkiler değiştirildi. Programdan çıkıp tekrar giriş yapılması gereklidir."}, Mesajlar)
        Assert.Equal("Evet", Deger("SELECT LOGIN FROM tbl99YETKI WHERE KULLANICI='Veli'"))
        Assert.Equal("Hayır", Deger("SELECT PERSONELGOR FROM tbl99YETKI WHERE KULLANICI='Veli'"))
        ' The database matches names whatever their case, and so does the guard.
        Mesajlar.Clear()
        Calistir(Sub()
                     Form().menuYENI.PerformClick()
                     Form().cbADI.Text = "ADMIN"
                     Form().menuDEGISTIR.PerformClick()
                 End Sub)
        Assert.Equal({"Admin yetkileri değiştirilemez!"}, Mesajlar)
        ' The uppercase ADMIN attempt left Admin's stored permission at Evet.
        Assert.Equal("Evet", Deger("SELECT PERSONELGOR FROM tbl99YETKI WHERE KULLANICI='Admin'"))
    End Sub

    <Fact>
    Public Sub KullaniciSilinirAdminSilinmez()
        Sorgu("INSERT INTO tbl99YETKI (KULLANICI, SIFRE) VALUES ('Veli', '1')")
        Ac()
        ' One Yes is enough, because Admin at index 0 is refused before any question is asked.
        Cevapla(DialogResult.Yes)
        Calistir(Sub()
                     Form().cbADI.SelectedIndex = 0
                     Form().menuSIL.PerformClick()
                     Form().cbADI.SelectedIndex = 1
                     Form().menuSIL.PerformClick()
                     ' Only Admin is left after Veli is deleted.
                     Assert.Equal(1, Form().cbADI.Items.Count)
                 End Sub)
        Calistir(Sub()
                     Form().menuYENI.PerformClick()
                     Form().cbADI.Text = "ADMIN"
                     Form().menuSIL.PerformClick()
                 End Sub)
        Assert.Equal({"Bu kullanıcı silinemez!", "Veli isimli kullanıcıyı silmek istediğinize emin misiniz?", "Kullanıcı silindi.", "Bu kullanıcı silinemez!"}, Mesajlar)
        Assert.Equal(1L, Deger("SELECT COUNT(*) FROM tbl99YETKI"))
    End Sub

    <Fact>
    Public Sub SifreYalnizAdminYaDaKendisiDegistirir_CikisKapatir()
        ' Veli gets the settings permission and is logged in, so the test checks a non-Admin user
        ' changing a password.
        Sorgu("INSERT INTO tbl99YETKI (KULLANICI, SIFRE, AYARKULLANICIKAYDET) VALUES ('Veli', '1', 'Evet')")
        Oturum("Veli")
        Ac()
        Calistir(Sub()
                     ' Index 0 is Admin, which Veli may not change, giving the first message.
                     Form().cbADI.SelectedIndex = 0
                     Form().txtSIFRE.Text = "yeni"
                     Form().cmdSIFREDEGIS.PerformClick()
                     Form().cbADI.SelectedIndex = 1
                 End Sub)
        Cevapla(DialogResult.Yes)
        Calistir(Sub()
                     Form().cmdSIFREDEGIS.PerformClick()
                     ' The instance is kept before exit so IsDisposed is checked on the closed
                     ' form rather than on whatever Form() returns afterwards.
                     Dim f = Form()
                     f.menuEXIT.PerformClick()
                     Assert.True(f.IsDisposed)
                 End Sub)
        Assert.Equal({"Bu kullanıcı için şifre değiştirme yetkiniz yoktur.", "Veli adlı kullanıcının şifresini değiştirmek istiyor musunuz?", "Şifre değiştirildi."}, Mesajlar)
        Assert.Equal("yeni", Deger("SELECT SIFRE FROM tbl99YETKI WHERE KULLANICI='Veli'"))
        ' Admin's password is still the original value, so only Veli's row changed.
        Assert.Equal("admin", Deger("SELECT SIFRE FROM tbl99YETKI WHERE KULLANICI='Admin'"))
    End Sub
End Class
