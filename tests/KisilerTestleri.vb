Imports System.IO

Public Class KisilerTestleri
    Implements IDisposable

    Public Sub New()
        YeniVeritabani()
        Oturum("Admin")
        ' Every test opens as Admin with one status, Kadrolu, in the status table, which is why
        ' the status list below holds exactly one item.
        Sorgu("INSERT INTO tbl00SECSTATU (STATU) VALUES ('Kadrolu')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Kapat()
    End Sub

    ''' <summary>
    ''' The form comes from the program's default-instance collection, so each call returns the same
    ''' open form until it is disposed.
    ''' </summary>
    Private Shared Function Form() As FRM02_KISILER
        Return IXRIZA.My.MyProject.Forms.FRM02_KISILER
    End Function

    ''' <summary>
    ''' Opens the person form through the main window's menu, the way a user reaches it.
    ''' </summary>
    Private Shared Sub Ac()
        Calistir(Sub() IXRIZA.My.MyProject.Forms.FRM00.menuKISILER.PerformClick())
    End Sub

    ''' <summary>
    ''' Inserts one person with fixed details. SICIL_NO becomes "S" plus the TC, so "111" gets
    ''' "S111", and the four ? markers take TC, sicil, name and department in that order. Dates are
    ''' written as day.month.year text, so '01.02.2015' reads back as 1 February 2015.
    ''' </summary>
    Private Shared Sub KisiEkle(tc As String, ad As String, Optional departman As String = "Muhasebe")
        Sorgu("INSERT INTO tbl03PERSONEL (TC_NO, SICIL_NO, ADI_SOYADI, STATU, DEPARTMAN, UNVAN, LOKASYON, ISBASI_TARIHI, CIKIS_TARIHI, DOGUM_TARIHI, CINSIYET, NOT1, RESIM_YOLU, DURUM, KAN_GRUBU, ACIKLAMALAR) VALUES (?, ?, ?, 'Kadrolu', ?, 'Uzman', 'Ankara', '01.02.2015', '01.01.1900', '03.04.1990', 'Kadın', 'not', 'foto.png', 'ÇALIŞIYOR', 'A+', 'açıklama')", tc, "S" & tc, ad, departman)
    End Sub

    ''' <summary>
    ''' Looks up the generated KISI_ID for a TC and turns the returned scalar into a Long.
    ''' </summary>
    Private Shared Function KisiId(tc As String) As Long
        Return CLng(Deger("SELECT KISI_ID FROM tbl03PERSONEL WHERE TC_NO=?", tc))
    End Function

    ' Loads the person as a user does: the name typed, then the name search, which loads a
    ' single match by itself.
    Private Shared Sub Yukle(ad As String)
        Calistir(Sub()
                     Form().cbPERS_ADI.Text = ad
                     Olay(Form(), "lblPERSONEL_ADI_LISTELE_Click")
                 End Sub)
    End Sub

    <Fact>
    Public Sub AcilistaListelerDolar()
        KisiEkle("111", "Ayşe Yılmaz")
        Ac()
        Calistir(Sub()
                     Assert.Equal(1, Form().cbSTATU.Items.Count)
                     ' The list holds ten names: the nine people the fresh database already has,
                     ' plus the one added here. The demo test below reaches 50 with 41 inserts,
                     ' which confirms the nine.
                     Assert.Equal(10, Form().cbPERS_ADI.Items.Count)
                     Assert.Contains("Muhasebe", Form().cbPERS_DEPART.Items.Cast(Of DataRowView).Select(Function(r) r("DEPARTMAN").ToString()))
                     Assert.Contains("Uzman", Form().cbPERS_GOREV.Items.Cast(Of DataRowView).Select(Function(r) r("UNVAN").ToString()))
                     Assert.Contains("Ankara", Form().cbPERS_LOKASYON.Items.Cast(Of DataRowView).Select(Function(r) r("LOKASYON").ToString()))
                     ' No status is preselected on opening, even though the list has one entry.
                     Assert.Equal("", Form().cbSTATU.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub YeniKisiKaydedilirListelenirVeFormTemizlenir()
        Ac()
        Calistir(Sub()
                     Form().cbSTATU.Text = "Kadrolu"
                     Form().cbPERS_ADI.Text = "Ali Veli"
                     Form().txtPERS_TC.Text = "12345"
                     Form().dtpDOGUM.Value = New Date(1985, 6, 7)
                     Tikla(Form().cmdKAYDET)
                 End Sub)
        Assert.Equal({"Kayıt eklendi."}, Mesajlar)
        ' Reading the date back shows that the picker's value is stored as the same calendar day.
        Assert.Equal(New Date(1985, 6, 7), CDate(Deger("SELECT DOGUM_TARIHI FROM tbl03PERSONEL WHERE TC_NO='12345'")))
        Calistir(Sub()
                     Assert.Contains("Ali Veli", Form().cbPERS_ADI.Items.Cast(Of DataRowView).Select(Function(r) r("ADI_SOYADI").ToString()))
                     ' A successful save lists the new name and empties the form's fields.
                     Assert.Equal("", Form().cbPERS_ADI.Text)
                     Assert.Equal("", Form().txtPERS_TC.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub KayitKurallari_ZorunluAlanlarVeAyniTc()
        KisiEkle("111", "Ayşe Yılmaz")
        Ac()
        Calistir(Sub()
                     ' Each save adds one missing field, so the checks fire in order: status,
                     ' name, TC, and finally the duplicate TC "111" already stored by KisiEkle.
                     Form().menuKAYDET.PerformClick()
                     Form().cbSTATU.Text = "Kadrolu"
                     Form().menuKAYDET.PerformClick()
                     Form().cbPERS_ADI.Text = "Başka Biri"
                     Form().menuKAYDET.PerformClick()
                     Form().txtPERS_TC.Text = "111"
                     Form().menuKAYDET.PerformClick()
                 End Sub)
        Assert.Equal({"Lütfen STATÜ seçiniz!", "Personel adı boş olamaz!", "Personel TC no olamaz!", "Bu TC numaralı kişi zaten kayıtlıdır!"}, Mesajlar)
        ' The count is still ten (nine seeded plus Ayşe), so none of the four attempts wrote
        ' anything.
        Assert.Equal(10L, Deger("SELECT COUNT(*) FROM tbl03PERSONEL"))
    End Sub

    <Fact>
    Public Sub DemoOturumunda51KisiReddedilir()
        ' This switches to Demo after the constructor's Admin session. The 41 inserts on top of
        ' the nine seeded people reach 50, the free limit, so the 51st save is refused.
        Oturum("Demo")
        For i As Integer = 1 To 41
            KisiEkle("T" & i, "Kişi " & i)
        Next
        Ac()
        Calistir(Sub()
                     Form().cbSTATU.Text = "Kadrolu"
                     Form().cbPERS_ADI.Text = "Elli birinci"
                     Form().txtPERS_TC.Text = "51"
                     Form().menuKAYDET.PerformClick()
                 End Sub)
        Assert.StartsWith("Ücretsiz kayıt sınırındasınız.", Mesajlar.Single())
        Assert.Equal(50L, Deger("SELECT COUNT(*) FROM tbl03PERSONEL"))
    End Sub

    <Fact>
    Public Sub YukluKisiOnaylaDegistirilir()
        KisiEkle("111", "Ayşe Yılmaz")
        Ac()
        Yukle("Ayşe")
        ' Yes is given as the answer to the confirmation that saving a loaded person raises.
        Cevapla(DialogResult.Yes)
        Calistir(Sub()
                     Form().cbPERS_DEPART.Text = "İnsan Kaynakları"
                     Form().menuKAYDET.PerformClick()
                 End Sub)
        Assert.Equal({"Seçili kaydı değiştirmek istediğinize emin misiniz?", "Kayıt değiştirildi."}, Mesajlar)
        Assert.Equal("İnsan Kaynakları", Deger("SELECT DEPARTMAN FROM tbl03PERSONEL WHERE TC_NO='111'"))
        ' The start date survives the edit unchanged, as 1 February 2015.
        Assert.Equal(New Date(2015, 2, 1), CDate(Deger("SELECT ISBASI_TARIHI FROM tbl03PERSONEL WHERE TC_NO='111'")))
    End Sub

    <Fact>
    Public Sub KisiAramalariKendiAlaninaGoreSuzer()
        KisiEkle("111", "Ayşe Yılmaz", "Muhasebe")
        KisiEkle("222", "Mehmet Kaya", "Satış")
        Ac()
        ' say runs one search handler and returns how many rows the person grid then shows.
        Dim say = Function(etiket As String) Al(Function()
                                                    Olay(Form(), etiket)
                                                    Return Form().dgPERSONEL.RowCount
                                                End Function)
        Calistir(Sub() Form().txtPERS_TC.Text = "22")
        ' TC "22" finds "222" alone, so the TC search matches part of the number.
        Assert.Equal(1, say("lblPERS_TC_LISTELE_Click"))
        Calistir(Sub() Form().txtPERS_SICIL.Text = "S11")
        ' Sicil "S11" matches Ayşe's S111 and not S222.
        Assert.Equal(1, say("lblSICIL_Click"))
        Calistir(Sub() Form().cbSTATU.Text = "Kadrolu")
        ' Both added people are Kadrolu, and none of the nine seeded rows come back for this
        ' status.
        Assert.Equal(2, say("lblSTATU_Click"))
        Calistir(Sub() Form().cbCINSIYET.Text = "Erkek")
        ' Both added people are 'Kadın', so an 'Erkek' search finds none.
        Assert.Equal(0, say("lblCINSIYET_Click"))
        Calistir(Sub() Form().cbPERS_DEPART.Text = "Satış")
        Assert.Equal(1, say("lblDEPARTMAN_Click"))
        Calistir(Sub() Form().cbPERS_DURUM.Text = "ÇALIŞIYOR")
        Assert.Equal(2, say("lblDURUM_Click"))
        Calistir(Sub()
                     Form().cbPERS_ADI.Text = "kaya"
                     ' Enter (character 13) in the name box runs the search, and lower-case "kaya"
                     ' still finds "Mehmet Kaya".
                     Olay(Form(), "cbPERS_ADI_KeyPress", New KeyPressEventArgs(ChrW(13)))
                     Assert.Equal(1, Form().dgPERSONEL.RowCount)
                 End Sub)
    End Sub

    <Fact>
    Public Sub TekEslesenAdKendiniYukler_TumAlanlarVeTarihler()
        KisiEkle("111", "Ayşe Yılmaz")
        ' The picture is written under the file name "foto.png" that KisiEkle stores in
        ' RESIM_YOLU, so the picture box has an image to load.
        File.WriteAllBytes("C:\IXRIZA\_FOTO_PERS\foto.png", Resim())
        Ac()
        Yukle("Ayşe")
        Calistir(Sub()
                     Dim f = Form()
                     Assert.Equal(CStr(KisiId("111")), f.txtID_USER.Text)
                     Assert.Equal("111", f.txtPERS_TC.Text)
                     Assert.Equal("S111", f.txtPERS_SICIL.Text)
                     Assert.Equal("Ayşe Yılmaz", f.cbPERS_ADI.Text)
                     Assert.Equal("Muhasebe", f.cbPERS_DEPART.Text)
                     ' The stored day.month.year texts land in the pickers as 1 February 2015 and
                     ' 3 April 1990.
                     Assert.Equal(New Date(2015, 2, 1), f.dtpGIRIS.Value)
                     Assert.Equal(New Date(1990, 4, 3), f.dtpDOGUM.Value)
                     Assert.Equal("not", f.txtNOT1.Text)
                     Assert.Equal("foto.png", f.txtPERS_RESIM.Text)
                     Assert.NotNull(f.PicPERSONEL.Image)
                     Assert.Equal("ÇALIŞIYOR", f.cbPERS_DURUM.Text)
                     Assert.Equal("A+", f.cbKANGRUBU.Text)
                     Assert.Equal("açıklama", f.txtACIKLAMALAR.Text)
                     ' The window title gains the loaded person's name in parentheses.
                     Assert.Equal("KİŞİ BİLGİLERİ (Ayşe Yılmaz)", f.Text)
                 End Sub)
    End Sub

    ''' <summary>
    ''' Returns the bytes of a blank 4×4 PNG, which is enough for the picture box to load an image.
    ''' </summary>
    Friend Shared Function Resim() As Byte()
        Using bmp As New Drawing.Bitmap(4, 4), akis As New MemoryStream()
            bmp.Save(akis, Drawing.Imaging.ImageFormat.Png)
            Return akis.ToArray()
        End Using
    End Function

    <Fact>
    Public Sub KisiSilme_YetkiSabitKayitZimmetVeOnay()
        KisiEkle("111", "Ayşe Yılmaz")
        Sorgu("INSERT INTO tbl02ASSET (SERI_NO, TC_NO, ADI, ZIMMET_TURU) VALUES ('SN1', '111', 'Ayşe Yılmaz', 'Çalışma süresi boyunca')")
        Ac()
        Yukle("Ayşe")
        ' The steps are ordered so each guard fires once: first no delete permission, then an
        ' asset still assigned to TC 111, then, with the asset row gone, the delete confirmed with
        ' Yes.
        modBAGLAN.yetkiperssil = "Hayır"
        Calistir(Sub() Form().menuSIL.PerformClick())
        modBAGLAN.yetkiperssil = "Evet"
        Calistir(Sub() Form().menuSIL.PerformClick())
        Sorgu("DELETE FROM tbl02ASSET")
        Cevapla(DialogResult.Yes)
        Calistir(Sub() Form().menuSIL.PerformClick())
        Assert.Equal({"Yetkiniz yok!", "Bu kişide zimmet vardır." & vbNewLine & "Kullanıcıyı silmeden önce zimmet sorunu çözülmelidir!", "Ayşe Yılmaz isimli kişiyi silmek istediğinize emin misiniz?", "Kayıt silindi."}, Mesajlar)
        Assert.Equal(0L, Deger("SELECT COUNT(*) FROM tbl03PERSONEL WHERE TC_NO='111'"))
        Mesajlar.Clear()
        ' DEPO-YENİ is a person the fresh database already has. It is refused as a fixed record
        ' even with permission on.
        Yukle("DEPO-YENİ")
        Calistir(Sub() Form().menuSIL.PerformClick())
        Assert.Equal({"Bu kayıtlar sabittir, silinemez!"}, Mesajlar)
    End Sub

    <Fact>
    Public Sub EgitimlerEklenirGosterilirDegisirVeSilinir()
        KisiEkle("111", "Ayşe Yılmaz")
        Ac()
        Yukle("Ayşe")
        Calistir(Sub()
                     Dim f = Form()
                     f.txtEGITIM1.Text = "İş güvenliği"
                     f.dtpEGITIM1.Value = New Date(2020, 5, 10)
                     ' There are two additions to the first grid and one to the second. Row 0,
                     ' column 4 of the first grid then holds the later addition, "İlk yardım".
                     Tikla(f.cmdEGITIMEKLE1)
                     f.txtEGITIM2.Text = "Yangın"
                     f.dtpEGITIM2.Value = New Date(2019, 3, 1)
                     Tikla(f.cmdEGITIMEKLE2)
                     f.txtEGITIM1.Text = "İlk yardım"
                     f.dtpEGITIM1.Value = New Date(2020, 1, 5)
                     Tikla(f.cmdEGITIMEKLE1)
                     Assert.Equal(2, f.dgEGITIM1.RowCount)
                     Assert.Equal("İlk yardım", f.dgEGITIM1(4, 0).Value)
                     Assert.Equal(1, f.dgEGITIM2.RowCount)
                     ' Column 3 of row 1 is the first addition. Double-clicking it loads its 10
                     ' May 2020 date back into the first picker.
                     f.dgEGITIM1.CurrentCell = f.dgEGITIM1(3, 1)
                     Olay(f, "dgEGITIM1_DoubleClick")
                     Assert.Equal(New Date(2020, 5, 10), f.dtpEGITIM1.Value)
                     f.cbDURUM1.Text = "Alındı"
                     ' Setting its state to "Alındı" and changing it moves the row from the first
                     ' grid to the second, giving counts of one and two.
                     Tikla(f.cmdEGITIMDEGIS1)
                     Assert.Equal(1, f.dgEGITIM1.RowCount)
                     Assert.Equal(2, f.dgEGITIM2.RowCount)
                     f.dgEGITIM2.CurrentCell = f.dgEGITIM2(3, 0)
                     Olay(f, "dgEGITIM2_DoubleClick")
                     Assert.Equal("Yangın", f.txtEGITIM2.Text)
                 End Sub)
        Cevapla(DialogResult.Yes)
        ' With Yes given, the delete removes Yangın, leaving two of the three trainings.
        Calistir(Sub() Tikla(Form().cmdEGITIMSIL2))
        Assert.Equal(2L, Deger("SELECT COUNT(*) FROM tbl03EGITIM"))
        Assert.Equal(0L, Deger("SELECT COUNT(*) FROM tbl03EGITIM WHERE EGITIM_ADI='Yangın'"))
        ' A training picked for one person is not deleted once another person is loaded.
        Calistir(Sub()
                     Tikla(Form().cmdEGITIMGOSTER)
                     Form().dgEGITIM1.CurrentCell = Form().dgEGITIM1(3, 0)
                     Olay(Form(), "dgEGITIM1_DoubleClick")
                 End Sub)
        KisiEkle("222", "Mehmet Kaya")
        Yukle("Mehmet")
        ' The earlier double-click picked a training while Ayşe was loaded. After Mehmet is
        ' loaded, the first delete button refuses and the count stays two.
        Calistir(Sub() Tikla(Form().cmdEGITIMSIL1))
        Assert.Equal("Silinecek kayıt seçilmedi!", Mesajlar.Last())
        Assert.Equal(2L, Deger("SELECT COUNT(*) FROM tbl03EGITIM"))
    End Sub

    ' After a clear, both training dates go back to 01.01.1900, the second as well as the first.
    <Fact>
    Public Sub EgitimTemizligiIkiTarihiDeSifirlar()
        KisiEkle("111", "Ayşe Yılmaz")
        Ac()
        ' The second picker gets a non-default date first, so only a reset during loading can
        ' bring it to 1900.
        Calistir(Sub() Form().dtpEGITIM2.Value = New Date(2021, 7, 8))
        Yukle("Ayşe")
        Calistir(Sub()
                     Assert.Equal(New Date(1900, 1, 1), Form().dtpEGITIM1.Value)
                     Assert.Equal(New Date(1900, 1, 1), Form().dtpEGITIM2.Value)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ZimmetVeGecmisListelenir_AdVeTcGerekir()
        KisiEkle("111", "Ayşe Yılmaz")
        Sorgu("INSERT INTO tbl02ASSET (SERI_NO, TC_NO, ADI, ZIMMET_TURU) VALUES ('SN1', '111', 'Ayşe Yılmaz', 'DEPO')")
        ' Of the two history rows, the log text naming (111) belongs to Ayşe and the one naming
        ' (999) to nobody here.
        Sorgu("INSERT INTO tbl02ZIMMETLOG (SERI_NO, ZIMMET_LOG, ISLEM_SAATI) VALUES ('SN1', 'x(111) kişisine', '01.01.2020 10:00:00')")
        Sorgu("INSERT INTO tbl02ZIMMETLOG (SERI_NO, ZIMMET_LOG, ISLEM_SAATI) VALUES ('SN2', 'y(999) kişisine', '02.01.2020 10:00:00')")
        Ac()
        ' Listing before anyone is loaded gives the no-person message.
        Calistir(Sub() Tikla(Form().cmdZIMMETLISTELE))
        Yukle("Ayşe")
        Calistir(Sub()
                     Tikla(Form().cmdZIMMETLISTELE)
                     Assert.Equal(1, Form().dgZIMMET.RowCount)
                     Tikla(Form().cmdGECMISZIMMET)
                     ' Only the SN1 row, whose log text names 111, appears in the history. Column
                     ' 2 holds the serial number.
                     Assert.Equal(1, Form().dgZIMMET.RowCount)
                     Assert.Equal("SN1", Form().dgZIMMET(2, 0).Value)
                     ' Emptying the TC box while a person is still loaded gives the separate
                     ' empty-TC message.
                     Form().txtPERS_TC.Text = ""
                     Tikla(Form().cmdGECMISZIMMET)
                 End Sub)
        Assert.Equal({"Kişi seçilmediği için işlem yapılamamaktadır!", "Kişi TC boş olduğu için işlem yapılamamaktadır!"}, Mesajlar)
    End Sub

    <Fact>
    Public Sub UcExcelAktarimi()
        KisiEkle("111", "Ayşe Yılmaz")
        Dim id As Long = KisiId("111")
        ' KISI_ID ties this asset to Ayşe's row by its generated id as well as by TC.
        Sorgu("INSERT INTO tbl02ASSET (SERI_NO, TC_NO, ADI, KISI_ID, ZIMMET_TURU) VALUES ('SN1', '111', 'Ayşe Yılmaz', ?, 'DEPO')", id)
        Ac()
        Calistir(Sub()
                     ' Both exports are tried with no person loaded. The first reports the missing
                     ' person; the second reports that nothing was queried.
                     Form().menuKisiyiExceleAt.PerformClick()
                     Form().menuListelenenKisileriExceleAt.PerformClick()
                 End Sub)
        Yukle("Ayşe")
        Calistir(Sub() Tikla(Form().cmdZIMMETLISTELE))
        Calistir(Sub() Tikla(Form().cmdZIMMETIEXCELEAT))
        ' The asset sheet's header begins ID, BARKOD, SERI_NO, and row 1, column 2 is SN1.
        Assert.Equal({"ID", "BARKOD", "SERI_NO"}, ExcelTestleri.Sayfa().First().Take(3))
        Assert.Equal("SN1", ExcelTestleri.Sayfa()(1)(2))
        Calistir(Sub() Form().menuKisiyiExceleAt.PerformClick())
        ' The person export also places SN1 at row 1, column 2.
        Assert.Equal("SN1", ExcelTestleri.Sayfa()(1)(2))
        Calistir(Sub() Form().menuListelenenKisileriExceleAt.PerformClick())
        ' Two rows: a header and one person row.
        Assert.Equal(2, ExcelTestleri.Sayfa().Count)
        Assert.Equal({"Kişi seçilmediği için işlem yapılamaz!", "Excel'e atılacak bilgi sorgulanmamış!", "Bilgiler Excel'e aktarıldı.", "Bilgiler Excel'e aktarılmıştır."}, Mesajlar)
    End Sub

    <Fact>
    Public Sub ResimBaskaKlasordenSecilirVeGosterilir()
        Dim secilen As String = Path.Combine(Path.GetTempPath(), "secilen.png")
        File.WriteAllBytes(secilen, Resim())
        Ac()
        ' The chosen path is given before the click. Afterwards the box shows that full path,
        ' taken from outside the picture folder.
        Cevapla(secilen)
        Calistir(Sub()
                     Tikla(Form().cmdRESIMBUL)
                     Assert.Equal(secilen, Form().txtPERS_RESIM.Text)
                     Assert.NotNull(Form().PicPERSONEL.Image)
                 End Sub)
    End Sub

    <Fact>
    Public Sub YeniTemizlerCikisKapatirAyrildiCikisTarihiniGosterir()
        KisiEkle("111", "Ayşe Yılmaz")
        Ac()
        Yukle("Ayşe")
        Calistir(Sub()
                     Dim f = Form()
                     ' Choosing AYRILDI shows the exit-date picker, and ÇALIŞIYOR hides it again.
                     f.cbPERS_DURUM.SelectedItem = "AYRILDI"
                     Assert.True(f.dtpCIKIS.Visible)
                     f.cbPERS_DURUM.SelectedItem = "ÇALIŞIYOR"
                     Assert.False(f.dtpCIKIS.Visible)
                     ' New clears the loaded person and returns the title to its plain form. Exit
                     ' disposes the form, so a later Form() call would get a new one.
                     f.menuYENI.PerformClick()
                     Assert.Equal("", f.txtID_USER.Text)
                     Assert.Equal("", f.cbPERS_ADI.Text)
                     Assert.Equal("KİŞİ BİLGİLERİ", f.Text)
                     f.menuEXIT.PerformClick()
                     Assert.True(f.IsDisposed)
                 End Sub)
    End Sub
End Class
