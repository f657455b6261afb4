''' <summary>
''' Works the pick-list form for statuses, categories and subcategories through its buttons and list
''' double-clicks, and checks what each list shows, what stays in the database and the text of every
''' message box. Each test starts from a fresh database and an Admin session. The status Kadrolu is
''' inserted before the main menu opens the form, so it is listed on load. Steps on the form run on
''' the UI thread through Calistir, and reads go through Al; Dispose closes every window.
''' </summary>
Public Class AlanAyarTestleri
    Implements IDisposable

    Public Sub New()
        YeniVeritabani()
        Oturum("Admin")
        Sorgu("INSERT INTO tbl00SECSTATU (STATU) VALUES ('Kadrolu')")
        Calistir(Sub() IXRIZA.My.MyProject.Forms.FRM00.menuOTOCOMBOLAR.PerformClick())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Kapat()
    End Sub

    Private Shared Function Form() As FRM00_ALANAYAR
        Return IXRIZA.My.MyProject.Forms.FRM00_ALANAYAR
    End Function

    ''' <summary>
    ''' The second column (index 1) of each bound row, in list order.
    ''' </summary>
    Private Shared Function Liste(kutu As ListBox) As List(Of String)
        Return kutu.Items.Cast(Of DataRowView).Select(Function(r) r(1).ToString()).ToList()
    End Function

    <Fact>
    Public Sub StatuEklenirAdiDegisirSilinir()
        Calistir(Sub()
                     Dim f = Form()
                     Assert.Equal({"Kadrolu"}, Liste(f.lstSTATU))
                     f.txtSTATU.Text = "Sözleşmeli"
                     f.KaydetSTATU.PerformClick()
                     Assert.Equal({"Kadrolu", "Sözleşmeli"}, Liste(f.lstSTATU))
                     f.lstSTATU.SelectedIndex = 0
                     ' Setting SelectedIndex raises no double-click, so Olay runs the handler,
                     ' which loads the row for editing; the save below then asks to change it
                     ' rather than add it.
                     Olay(f, "lstSTATU_DoubleClick")
                     f.txtSTATU.Text = "Kadrolu'lar"
                 End Sub)
        Cevapla(DialogResult.Yes)
        Calistir(Sub() Form().KaydetSTATU.PerformClick())
        Assert.Equal({"Kadrolu'lar", "Sözleşmeli"}, Al(Function() Liste(Form().lstSTATU)))
        Cevapla(DialogResult.Yes)
        Calistir(Sub()
                     ' No row counts as selected after the change, so this first click only
                     ' reports that nothing was chosen; the second click, on Sözleşmeli at index
                     ' 1, asks and then deletes.
                     Form().SilSTATU.PerformClick()
                     Form().lstSTATU.SelectedIndex = 1
                     Form().SilSTATU.PerformClick()
                 End Sub)
        Assert.Equal({"Kadrolu'lar"}, Al(Function() Liste(Form().lstSTATU)))
        ' The information boxes are recorded too, so these six texts are every box the test
        ' raised, in order.
        Assert.Equal({"Kayıt eklendi.", "Seçili kaydı değiştirmek istediğinize emin misiniz?", "Kayıt değiştirildi.", "Silinecek kayıt seçilmedi!", "Sözleşmeli isimli kaydı silmek istediğinize emin misiniz?", "Kayıt silindi."}, Mesajlar)
    End Sub

    <Fact>
    Public Sub KategoriVeAltKategoriEklenirDegisirSilinir()
        Cevapla(DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes)
        Calistir(Sub()
                     Dim f = Form()
                     f.txtKATEGORI.Text = "Bilgisayar"
                     f.KaydetKAT.PerformClick()
                     f.lstKATEGORI.SelectedIndex = 0
                     Olay(f, "lstKATEGORI_DoubleClick")
                     f.txtKATEGORI.Text = "Donanım"
                     f.KaydetKAT.PerformClick()
                     Assert.Equal({"Donanım"}, Liste(f.lstKATEGORI))
                     f.lstKATEGORI.SelectedIndex = 0
                     f.SilKAT.PerformClick()
                     Assert.Empty(Liste(f.lstKATEGORI))
                     f.txtALTKATEGORI.Text = "Dizüstü"
                     f.KaydetALTKAT.PerformClick()
                     ' The subcategory is only selected, not double-clicked, before the second
                     ' save; the list check shows it was changed all the same, not added.
                     f.lstALTKATEGORI.SelectedIndex = 0
                     f.txtALTKATEGORI.Text = "Masaüstü"
                     f.KaydetALTKAT.PerformClick()
                     Assert.Equal({"Masaüstü"}, Liste(f.lstALTKATEGORI))
                     f.lstALTKATEGORI.SelectedIndex = 0
                     f.SilALTKAT.PerformClick()
                     Assert.Empty(Liste(f.lstALTKATEGORI))
                 End Sub)
        ' Both counts come back as Long; a sum of 0 means nothing added here is left in either
        ' table.
        Assert.Equal(0L, Deger("SELECT COUNT(*) FROM tbl00SECKATEGORI") + Deger("SELECT COUNT(*) FROM tbl00SECALTKAT"))
    End Sub

    ' A change or delete that the database refuses is reported, and the list stays as it was.
    <Fact>
    Public Sub ReddedilenDegisiklikVeSilmeBildirilir()
        Sorgu("INSERT INTO tbl00SECKATEGORI (KATEGORI) VALUES ('Bilgisayar')")
        Sorgu("INSERT INTO tbl00SECALTKAT (ALTKATEGORI) VALUES ('Dizüstü')")
        ' Three tables times two statements make six triggers, one for each action below, such as
        ' UPDATEtbl00SECSTATU, BEFORE UPDATE ON tbl00SECSTATU; RAISE(ABORT, ...) makes SQLite fail
        ' that statement with the text Kayıt kilitli.
        For Each tablo As String In {"tbl00SECSTATU", "tbl00SECKATEGORI", "tbl00SECALTKAT"}
            For Each islem As String In {"UPDATE", "DELETE"}
                Sorgu("CREATE TRIGGER " & islem & tablo & " BEFORE " & islem & " ON " & tablo & " BEGIN SELECT RAISE(ABORT, 'Kayıt kilitli'); END")
            Next
        Next
        Cevapla(DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes)
        Calistir(Sub()
                     Dim f = Form()
                     ' The category and subcategory were inserted after the constructor opened the
                     ' form, so Load runs again to list them; SelectedIndex = 0 on an empty list
                     ' would throw.
                     Olay(f, "FRM00_ALANAYAR_Load")
                     f.lstSTATU.SelectedIndex = 0
                     f.txtSTATU.Text = "Geçici"
                     f.KaydetSTATU.PerformClick()
                     f.SilSTATU.PerformClick()
                     f.lstKATEGORI.SelectedIndex = 0
                     f.txtKATEGORI.Text = "Donanım"
                     f.KaydetKAT.PerformClick()
                     f.SilKAT.PerformClick()
                     f.lstALTKATEGORI.SelectedIndex = 0
                     f.txtALTKATEGORI.Text = "Masaüstü"
                     f.KaydetALTKAT.PerformClick()
                     f.SilALTKAT.PerformClick()
                 End Sub)
        Assert.Equal(6, Mesajlar.Where(Function(m) m.Contains("Kayıt kilitli")).Count())
        Assert.Equal(12, Mesajlar.Count)
        Assert.Equal("Kadrolu", Deger("SELECT STATU FROM tbl00SECSTATU"))
        Assert.Equal("Bilgisayar", Deger("SELECT KATEGORI FROM tbl00SECKATEGORI"))
        Assert.Equal("Dizüstü", Deger("SELECT ALTKATEGORI FROM tbl00SECALTKAT"))
    End Sub

    <Fact>
    Public Sub YardimVeYetkiler()
        ' Set after the constructor's session, since Oturum would read them back from the
        ' database; they stop the save and the delete below.
        modBAGLAN.yetkiotoalankaydet = "Hayır"
        modBAGLAN.yetkiotoalansil = "Hayır"
        Calistir(Sub()
                     Form().cmdYARDIM.PerformClick()
                     Form().txtSTATU.Text = "Yeni"
                     Form().KaydetSTATU.PerformClick()
                     Form().lstSTATU.SelectedIndex = 0
                     Form().SilSTATU.PerformClick()
                 End Sub)
        Assert.StartsWith("Personel formundaki STATÜ", Mesajlar(0))
        Assert.Equal({"Yetkiniz yok!", "Yetkiniz yok!"}, Mesajlar.Skip(1))
        Assert.Equal(1L, Deger("SELECT COUNT(*) FROM tbl00SECSTATU"))
    End Sub
End Class
