Imports System.IO

''' <summary>
''' Works the inventory form against a fresh database holding one category, one subcategory and one
''' person, Ayşe Yılmaz with TC 111. Items are either typed in through the form, as a user would, or
''' inserted directly with UrunEkle, which bypasses the form and writes no assignment log. Message
''' answers are queued with Cevapla ahead of the step that needs them.
''' </summary>
Public Class EnvanterTestleri
    Implements IDisposable

    Public Sub New()
        YeniVeritabani()
        Oturum("Admin")
        Sorgu("INSERT INTO tbl00SECKATEGORI (KATEGORI) VALUES ('Bilgisayar')")
        Sorgu("INSERT INTO tbl00SECALTKAT (ALTKATEGORI) VALUES ('Dizüstü')")
        ' The name list later counts ten and this row's ID is read back as 10, so the fresh
        ' database already supplies nine other names, among them DEPO-ARIZALI with ID 3 and YEDEK
        ' PARÇA with ID 8.
        Sorgu("INSERT INTO tbl03PERSONEL (TC_NO, ADI_SOYADI, DEPARTMAN, UNVAN) VALUES ('111', 'Ayşe Yılmaz', 'Muhasebe', 'Uzman')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Kapat()
    End Sub

    ''' <summary>
    ''' The My.Forms default instance, so every call reaches the same open form until Dispose closes
    ''' it.
    ''' </summary>
    Private Shared Function Form() As FRM02_ENVANTER
        Return IXRIZA.My.MyProject.Forms.FRM02_ENVANTER
    End Function

    Private Shared Sub Ac()
        Calistir(Sub() IXRIZA.My.MyProject.Forms.FRM00.menuENVANTERLER.PerformClick())
    End Sub

    Private Shared Sub UrunEkle(seri As String, Optional barkod As String = "", Optional marka As String = "Marka", Optional kisi As String = "Ayşe Yılmaz", Optional tc As String = "111")
        ' The values fill the ? marks in order: barkod, seri, marka, kisi, tc. KISI_ID is 10
        ' whatever name is passed, and the dates are day.month.year text, which the form reads
        ' back as 5 and 1 June 2020.
        Sorgu("INSERT INTO tbl02ASSET (BARKOD, SERI_NO, ALINDIGI_FIRMA, MARKA, MODEL, KATEGORI, TANIM, KISI_ID, ADI, TC_NO, TESLIM_TARIHI, FATURA_TARIHI, ZIMMET_TURU, FATURA_LINKI) VALUES (?, ?, 'Firma', ?, 'Model', 'Bilgisayar', 'Tanım', 10, ?, ?, '05.06.2020', '01.06.2020', 'Çalışma süresi boyunca', 'fatura.pdf')", barkod, seri, marka, kisi, tc)
    End Sub

    ' A new item as a user enters it: New, then its fields, the person chosen and left.
    Private Shared Sub YeniUrunDoldur(seri As String, Optional barkod As String = "")
        ' Setting Text raises no focus event, so Olay runs the LostFocus handler, which looks the
        ' name up and fills in TC, department, title and ID.
        Calistir(Sub()
                     Dim f = Form()
                     f.menuYENI.PerformClick()
                     f.cbBARKOD.Text = barkod
                     f.cbSERINO.Text = seri
                     f.cbURUNTANIM.Text = "Dizüstü bilgisayar"
                     f.cbPERS_ADI.Text = "Ayşe Yılmaz"
                     Olay(f, "cbPERS_ADI_LostFocus")
                     f.cbZIMMETTUR.Text = "Çalışma süresi boyunca"
                 End Sub)
    End Sub

    Private Shared Sub Ara(alan As String, Optional kelime As String = "")
        Calistir(Sub()
                     Form().cbARANANALAN.SelectedItem = alan
                     Form().txtARA.Text = kelime
                     ' Tikla brings the search tab forward before clicking.
                     Tikla(Form().cmdARAA)
                 End Sub)
    End Sub

    Private Shared Function Sonuclar() As List(Of String)
        Return Al(Function() Form().lstURUNLER.Items.Cast(Of DataRowView).Select(Function(r) r("SERI_NO").ToString()).ToList())
    End Function

    <Fact>
    Public Sub AcilistaListelerDolar()
        Ac()
        Calistir(Sub()
                     Assert.Equal(10, Form().cbPERS_ADI.Items.Count)
                     Assert.Equal(1, Form().cbKATEGORI.Items.Count)
                     Assert.Equal(1, Form().cbALTKATEGORI.Items.Count)
                     Assert.Equal("", Form().cbPERS_ADI.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub YeniUrunDepoYeniyleBaslarVeEklenirLogYazilir()
        Ac()
        Calistir(Sub()
                     Form().menuYENI.PerformClick()
                     ' New puts the DEPO-YENİ holder in place and leaves only Add enabled.
                     Assert.Equal("DEPO-YENİ", Form().cbPERS_ADI.Text)
                     Assert.True(Form().menuEKLE.Enabled)
                     Assert.False(Form().menuDEGISTIR.Enabled Or Form().menuSIL.Enabled Or Form().menuCOGALT.Enabled)
                 End Sub)
        YeniUrunDoldur("SN1", "B1")
        Calistir(Sub() Form().menuEKLE.PerformClick())
        Assert.Equal({"Kayıt eklendi."}, Mesajlar)
        Assert.Equal(10L, Deger("SELECT KISI_ID FROM tbl02ASSET WHERE SERI_NO='SN1'"))
        ' The item had no earlier holder, so the log opens with empty parentheses; the user
        ' recorded is the one Oturum set.
        Assert.Equal("() adına kayıtlı iken Ayşe Yılmaz(111) kişisine Çalışma süresi boyunca zimmetlenmiştir.", Deger("SELECT ZIMMET_LOG FROM tbl02ZIMMETLOG WHERE SERI_NO='SN1'"))
        Assert.Equal("Admin", Deger("SELECT ISLEM_YAPAN FROM tbl02ZIMMETLOG"))
        ' A successful add clears the serial box.
        Assert.Equal("", Al(Function() Form().cbSERINO.Text))
        ' A name that is no personnel record leaves the person's ID empty; the item is saved all the same.
        YeniUrunDoldur("SN2")
        Calistir(Sub()
                     Form().cbPERS_ADI.Text = "Kayıtsız Kişi"
                     Olay(Form(), "cbPERS_ADI_LostFocus")
                     Form().cbZIMMETTUR.Text = "Kalıcı olarak verildi"
                     Form().menuEKLE.PerformClick()
                 End Sub)
        Assert.Equal({"Kayıt eklendi.", "Kayıt eklendi."}, Mesajlar)
        Assert.Equal("Kayıtsız Kişi", Deger("SELECT ADI FROM tbl02ZIMMETLOG WHERE SERI_NO='SN2'"))
        ' With Kalıcı olarak verildi the end date is stored as 1 January 9999.
        Assert.Equal(New Date(9999, 1, 1), CDate(Deger("SELECT SONKULLANMA_TARIHI FROM tbl02ASSET WHERE SERI_NO='SN2'")))
    End Sub

    <Fact>
    Public Sub EklemeKurallari()
        UrunEkle("SN1", "B1")
        Ac()
        Calistir(Sub()
                     ' Each click fails on one unmet field, and each step then fills in just that
                     ' field, giving one message per click: serial, description, zimmet type,
                     ' dates.
                     Form().menuYENI.PerformClick()
                     Form().menuEKLE.PerformClick()
                     Form().cbSERINO.Text = "SN2"
                     Form().menuEKLE.PerformClick()
                     Form().cbURUNTANIM.Text = "Tanım"
                     Form().cbZIMMETTUR.Text = ""
                     Form().menuEKLE.PerformClick()
                     Form().cbZIMMETTUR.Text = "Son kullanma tarihli"
                     Form().dtpTESLIM.Value = New Date(2020, 6, 10)
                     ' The end date, 9 June, is a day before delivery on 10 June, which is
                     ' refused.
                     Form().dtpSONKULLANMA.Value = New Date(2020, 6, 9)
                     Form().menuEKLE.PerformClick()
                 End Sub)
        ' A new serial with the taken barcode B1, then the taken serial SN1 with a new barcode:
        ' both are refused, and the table keeps only its seeded row.
        YeniUrunDoldur("SN2", "B1")
        Calistir(Sub() Form().menuEKLE.PerformClick())
        YeniUrunDoldur("SN1", "B2")
        Calistir(Sub() Form().menuEKLE.PerformClick())
        Assert.Equal({"Seri no boş olamaz!", "Ürün tanım bilgisi boş olamaz!", "Zimmet türü boş olamaz!", "Son kullanma tarihi, teslim tarihinden küçük olamaz!", "Bu Barkod numaralı ürün zaten kayıtlıdır!", "Bu Seri numaralı ürün zaten kayıtlıdır!"}, Mesajlar)
        Assert.Equal(1L, Deger("SELECT COUNT(*) FROM tbl02ASSET"))
    End Sub

    <Fact>
    Public Sub SonKullanmaTarihliUrunTarihiyleKaydedilir()
        Ac()
        YeniUrunDoldur("SN1")
        Calistir(Sub()
                     ' Choosing this type shows the end-date picker; choosing DEPO afterwards
                     ' hides it again.
                     Form().cbZIMMETTUR.SelectedItem = "Son kullanma tarihli"
                     Assert.True(Form().dtpSONKULLANMA.Visible)
                     Form().dtpTESLIM.Value = New Date(2020, 6, 10)
                     Form().dtpSONKULLANMA.Value = New Date(2021, 6, 10)
                     Form().menuEKLE.PerformClick()
                     Form().cbZIMMETTUR.SelectedItem = "DEPO"
                     Assert.False(Form().dtpSONKULLANMA.Visible)
                 End Sub)
        Assert.Equal(New Date(2021, 6, 10), CDate(Deger("SELECT SONKULLANMA_TARIHI FROM tbl02ASSET")))
    End Sub

    <Fact>
    Public Sub DemoOturumunda101UrunReddedilir()
        ' For Demo, Oturum only sets demomu and skips YetkiBak, so the Admin permissions loaded
        ' earlier stay.
        Oturum("Demo")
        ' A hundred rows inserted directly put the session at the free limit, so the form's add is
        ' the 101st.
        For i As Integer = 1 To 100
            UrunEkle("S" & i)
        Next
        Ac()
        YeniUrunDoldur("SN101")
        Calistir(Sub() Form().menuEKLE.PerformClick())
        ' Single also shows that no other box appeared.
        Assert.StartsWith("Ücretsiz kayıt sınırındasınız.", Mesajlar.Single())
        Assert.Equal(100L, Deger("SELECT COUNT(*) FROM tbl02ASSET"))
    End Sub

    <Fact>
    Public Sub KisiSecilinceBilgileriVeSabitKisininZimmetTuruGelir()
        Ac()
        YeniUrunDoldur("SN1")
        Calistir(Sub()
                     Assert.Equal("111", Form().txtPERS_TC.Text)
                     Assert.Equal("Muhasebe", Form().txtDEPARTMAN.Text)
                     Assert.Equal("Uzman", Form().txtUNVAN.Text)
                     Assert.Equal("10", Form().lblKISIID.Text)
                     ' Choosing the fixed holder YEDEK PARÇA copies its name into the zimmet type
                     ' and gives ID 8.
                     Form().cbPERS_ADI.Text = "YEDEK PARÇA"
                     Olay(Form(), "cbPERS_ADI_LostFocus")
                     Assert.Equal("YEDEK PARÇA", Form().cbZIMMETTUR.Text)
                     Assert.Equal("8", Form().lblKISIID.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub AramaAlanaGoreBulurBosSonucuSoylerCiftTiklamaYukler()
        ' SN1 is Ayşe's Lenovo with barcode B100. SN2 is a Dell held by DEPO-YENİ in both name and
        ' TC, though its KISI_ID is still 10.
        UrunEkle("SN1", "B100", "Lenovo")
        UrunEkle("SN2", "B200", "Dell", "DEPO-YENİ", "DEPO-YENİ")
        Ac()
        ' B1 matches B100 but not B200; later, SN matches both serials and Bilgi matches the
        ' shared category Bilgisayar.
        Ara("Barkoda göre", "B1")
        Assert.Equal({"SN1"}, Sonuclar())
        Ara("Seri no ya göre", "SN")
        Assert.Equal({"SN1", "SN2"}, Sonuclar())
        Ara("Envanter türüne göre", "Bilgi")
        Assert.Equal(2, Sonuclar().Count)
        Ara("Zimmetli kişiye göre", "Ayşe")
        Assert.Equal({"SN1"}, Sonuclar())
        Ara("Markaya göre", "Dell")
        Assert.Equal({"SN2"}, Sonuclar())
        Ara("Seri no ya göre", "YOK")
        ' A search with no hit reports the term between angle brackets; it is the only message
        ' here.
        Assert.Equal({"<YOK> içeren seri no bulunamadı."}, Mesajlar)
        Calistir(Sub()
                     Form().cbARANANALAN.SelectedItem = "Tüm Demirbaşları Listele"
                     ' Enter (character 13) in the search box also runs the search; with this
                     ' choice it lists both items.
                     Olay(Form(), "txtARA_KeyPress", New KeyPressEventArgs(ChrW(13)))
                     Assert.Equal(2, Form().lstURUNLER.Items.Count)
                     Form().lstURUNLER.SelectedIndex = 0
                     Olay(Form(), "lstURUNLER_DoubleClick")
                     Dim f = Form()
                     Assert.Equal("B100", f.cbBARKOD.Text)
                     Assert.Equal("Lenovo", f.cbMARKA.Text)
                     ' The day.month.year text from UrunEkle comes back as 5 June and 1 June 2020.
                     Assert.Equal(New Date(2020, 6, 5), f.dtpTESLIM.Value)
                     Assert.Equal(New Date(2020, 6, 1), f.dtpFATURA.Value)
                     Assert.Equal("Muhasebe", f.txtDEPARTMAN.Text)
                     Assert.Equal("Uzman", f.txtUNVAN.Text)
                     Assert.True(f.menuDEGISTIR.Enabled And f.menuSIL.Enabled And Not f.menuEKLE.Enabled)
                 End Sub)
    End Sub

    <Fact>
    Public Sub YukluUrunDegistirilirLogluSilinirVeAramaYenilenir()
        UrunEkle("SN1")
        UrunEkle("SN2")
        Ac()
        Ara("Seri no ya göre", "SN1")
        Cevapla(DialogResult.Yes)
        Calistir(Sub()
                     Form().lstURUNLER.SelectedIndex = 0
                     Olay(Form(), "lstURUNLER_DoubleClick")
                     Form().cbPERS_ADI.Text = "DEPO-ARIZALI"
                     ' Choosing DEPO-ARIZALI gives ID 3, its name as the TC and the type DEPO, as
                     ' the log below shows.
                     Olay(Form(), "cbPERS_ADI_LostFocus")
                     Form().cbMARKA.Text = "Yeni marka"
                     Form().menuDEGISTIR.PerformClick()
                 End Sub)
        Assert.Equal("Yeni marka", Deger("SELECT MARKA FROM tbl02ASSET WHERE SERI_NO='SN1'"))
        Assert.Equal(3L, Deger("SELECT KISI_ID FROM tbl02ASSET WHERE SERI_NO='SN1'"))
        ' The delivery date loaded by the double-click is saved back unchanged.
        Assert.Equal(New Date(2020, 6, 5), CDate(Deger("SELECT TESLIM_TARIHI FROM tbl02ASSET WHERE SERI_NO='SN1'")))
        ' Read without a WHERE: UrunEkle wrote no log, so this change's row is the only one.
        Assert.Equal("Ayşe Yılmaz(111) adına kayıtlı iken DEPO-ARIZALI(DEPO-ARIZALI) kişisine DEPO zimmetlenmiştir.", Deger("SELECT ZIMMET_LOG FROM tbl02ZIMMETLOG"))
        Cevapla(DialogResult.Yes)
        Calistir(Sub()
                     Form().lstURUNLER.SelectedIndex = 0
                     Olay(Form(), "lstURUNLER_DoubleClick")
                     Form().cbPERS_ADI.Text = "Kayıtsız Kişi"
                     Olay(Form(), "cbPERS_ADI_LostFocus")
                     Form().menuDEGISTIR.PerformClick()
                 End Sub)
        Assert.Equal("Kayıtsız Kişi", Deger("SELECT ADI FROM tbl02ASSET WHERE SERI_NO='SN1'"))
        ' Searching again lists SN1 and then SN2, so index 1 below is SN2.
        Ara("Seri no ya göre", "SN")
        Cevapla(DialogResult.Yes)
        Calistir(Sub()
                     Form().lstURUNLER.SelectedIndex = 1
                     Olay(Form(), "lstURUNLER_DoubleClick")
                     Form().menuSIL.PerformClick()
                 End Sub)
        Assert.Equal(0L, Deger("SELECT COUNT(*) FROM tbl02ASSET WHERE SERI_NO='SN2'"))
        Assert.Equal({"SN1"}, Sonuclar())
    End Sub

    <Fact>
    Public Sub CogaltmaDepoStoguOlarakKopyalar_DemodaKapali()
        UrunEkle("SN1", "B1")
        Ac()
        Ara("Seri no ya göre", "SN1")
        Calistir(Sub()
                     Form().lstURUNLER.SelectedIndex = 0
                     Olay(Form(), "lstURUNLER_DoubleClick")
                 End Sub)
        ' A String answer goes to the InputBox that asks how many copies to make.
        Cevapla("2")
        Calistir(Sub() Form().menuCOGALT.PerformClick())
        Assert.Equal({"Kaç adet çoğaltılsın?", "Ürün çoğaltma işlemi tamamlandı."}, Mesajlar)
        ' Copy i takes the source's serial and barcode with -Copy and i appended, for example
        ' SN1-Copy1 with B1-Copy1.
        Assert.Equal({"SN1-Copy1", "SN1-Copy2"}, Enumerable.Range(1, 2).Select(Function(i) CStr(Deger("SELECT SERI_NO FROM tbl02ASSET WHERE BARKOD=?", "B1-Copy" & i))))
        ' Each copy goes to the depot holder with ID 1 and the type DEPO, not to the source's
        ' holder.
        Assert.Equal(2L, Deger("SELECT COUNT(*) FROM tbl02ASSET WHERE KISI_ID=1 AND TC_NO='DEPO-YENİ' AND ZIMMET_TURU='DEPO'"))
        ' A copy that the database refuses stops the run, and no success is reported.
        Sorgu("CREATE UNIQUE INDEX TEKSERI ON tbl02ASSET (SERI_NO)")
        ' With the unique index in place and SN1-Copy1 gone, a run of three writes SN1-Copy1
        ' again, is refused at SN1-Copy2, which still exists, and never reaches SN1-Copy3.
        Sorgu("DELETE FROM tbl02ASSET WHERE SERI_NO='SN1-Copy1'")
        ' Cleared so that this run's messages start at index 0: the count question, then the
        ' failure.
        Mesajlar.Clear()
        Cevapla("3")
        Calistir(Sub() Form().menuCOGALT.PerformClick())
        Assert.StartsWith("Ürün kaydetme işlemi yapılamadı!", Mesajlar(1))
        Assert.Equal(2, Mesajlar.Count)
        Assert.Equal(0L, Deger("SELECT COUNT(*) FROM tbl02ASSET WHERE SERI_NO='SN1-Copy3'"))
        Mesajlar.Clear()
        Oturum("Demo")
        ' In a demo session the copy is refused at once, with no count question.
        Calistir(Sub() Form().menuCOGALT.PerformClick())
        Assert.Equal({"Ücretsiz kullanımda aktif değildir."}, Mesajlar)
    End Sub

    <Fact>
    Public Sub OneriListeleriKayitliDegerlerdenGelir()
        UrunEkle("SN1", "", "Lenovo")
        UrunEkle("SN2", "", "Lenovo")
        UrunEkle("SN3", "", "Dell")
        Ac()
        Calistir(Sub()
                     Olay(Form(), "lblMARKAYUKLE_Click")
                     ' Each list holds distinct stored values: Lenovo twice plus Dell gives two
                     ' brands, and the fixed Firma, Model and Tanım give one entry each.
                     Assert.Equal(2, Form().cbMARKA.Items.Count)
                     Olay(Form(), "lblFIRMAYUKLE_Click")
                     Assert.Equal(1, Form().cmFIRMA.Items.Count)
                     Olay(Form(), "lblMODELYUKLE_Click")
                     Assert.Equal(1, Form().cbMODEL.Items.Count)
                     Olay(Form(), "lblTANIMYUKLE_Click")
                     Assert.Equal(1, Form().cbURUNTANIM.Items.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ResimVeFaturaSecilirResimGosterilirEksikFaturaSoylenir_CikisKapatir()
        ' The same image is written under the form's image folder, for the bare-name lookup below.
        File.WriteAllBytes("C:\IXRIZA\_FOTO_ENV\urun.png", KisilerTestleri.Resim())
        Dim secilen As String = Path.Combine(Path.GetTempPath(), "secilen-urun.png")
        File.WriteAllBytes(secilen, KisilerTestleri.Resim())
        Ac()
        ' A String answer is typed into the file dialog's name box, and then Open is clicked.
        Cevapla(secilen)
        Calistir(Sub() Tikla(Form().cmdSECURUNRESMI))
        ' Queued before the step that opens the invoice dialog, for that dialog.
        Cevapla(secilen)
        Calistir(Sub()
                     ' A file picked from another folder keeps its path; a bare name is in the folder.
                     Assert.Equal(secilen, Form().txtRESIMLINKI.Text)
                     Assert.NotNull(Form().PictureBox1.Image)
                     Form().txtRESIMLINKI.Text = "urun.png"
                     Assert.NotNull(Form().PictureBox1.Image)
                     Tikla(Form().cmdSECFATURA)
                     Assert.Equal(secilen, Form().txtFATURALINKI.Text)
                     Form().txtFATURALINKI.Text = "fatura.pdf"
                     ' Both the name fatura.pdf and the empty link bring the same message about a
                     ' missing invoice link.
                     Olay(Form(), "lblFATURAAC_Click")
                     Form().txtFATURALINKI.Text = ""
                     Olay(Form(), "lblFATURAAC_Click")
                     Dim f = Form()
                     ' f keeps the reference because, once the form is disposed, Form() would
                     ' return a new instance.
                     f.menuEXIT.PerformClick()
                     Assert.True(f.IsDisposed)
                 End Sub)
        Assert.Equal({"Bu ürün için geçerli bir FATURA linki girilmemiş!", "Bu ürün için geçerli bir FATURA linki girilmemiş!"}, Mesajlar)
    End Sub
End Class
