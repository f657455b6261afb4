''' <summary>
''' Exercises the report form against three assets and two people seeded for each test. Asset
''' criteria are added one at a time through Kriter, collected into the SQL shown in lblSQL, and run
''' by Raporla, which returns the SERI_NO column; TekKriter clears first so a criterion runs alone.
''' Saved reports live in tbl09RAPOR and tbl09RAPORKISI with an owner and a sharing choice, and
''' exports are read back with ExcelTestleri.Sayfa. Ac has to open the form before any of these
''' helpers touch it.
''' </summary>
Public Class RaporTestleri
    Implements IDisposable

    Public Sub New()
        YeniVeritabani()
        Oturum("Admin")
        ' Invoice dates of 1, 15 and 30 June 2020 put one asset before, on and after the 15 June
        ' pivot used later. SN3 is delivered on its invoice day.
        Urun("SN1", "Dell", "01.06.2020", "05.06.2020", "01.01.2021")
        Urun("SN2", "Lenovo", "15.06.2020", "20.06.2020", "10.01.2021")
        Urun("SN3", "Dell", "30.06.2020", "30.06.2020", "01.03.2021")
        ' Start dates in 2015 and 2018 fall on either side of the 2016 criterion in the
        ' person-report tests.
        Sorgu("INSERT INTO tbl03PERSONEL (TC_NO, ADI_SOYADI, ISBASI_TARIHI) VALUES ('111', 'Ayşe Yılmaz', '01.02.2015')")
        Sorgu("INSERT INTO tbl03PERSONEL (TC_NO, ADI_SOYADI, ISBASI_TARIHI) VALUES ('222', 'Mehmet Kaya', '01.02.2018')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Kapat()
    End Sub

    ''' <summary>
    ''' Each asset's barcode is "B" plus its serial, so SN1 gets BSN1.
    ''' </summary>
    Private Shared Sub Urun(seri As String, marka As String, fatura As String, teslim As String, sonKullanma As String)
        Sorgu("INSERT INTO tbl02ASSET (BARKOD, SERI_NO, MARKA, FATURA_TARIHI, TESLIM_TARIHI, SONKULLANMA_TARIHI) VALUES (?, ?, ?, ?, ?, ?)", "B" & seri, seri, marka, fatura, teslim, sonKullanma)
    End Sub

    Private Shared Function Form() As FRM09_RAPOR
        Return IXRIZA.My.MyProject.Forms.FRM09_RAPOR
    End Function

    Private Shared Sub Ac()
        Calistir(Sub() IXRIZA.My.MyProject.Forms.FRM00.menuRAPOR.PerformClick())
    End Sub

    Private Shared Sub Kriter(alan As String, kosul As String, deger As String)
        Calistir(Sub()
                     Form().cbRAP_ALAN.SelectedItem = alan
                     Form().cbRAP_KOSUL.SelectedItem = kosul
                     Form().txtRAP_KRITER.Text = deger
                     Tikla(Form().cmdEKLE)
                 End Sub)
    End Sub

    ''' <summary>
    ''' Runs the asset report and returns each grid row's SERI_NO in grid order.
    ''' </summary>
    Private Shared Function Raporla() As List(Of String)
        Return Al(Function()
                      Tikla(Form().cmdENVRAPORLA)
                      Return Form().dgENVRAPOR.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("SERI_NO").Value)).ToList()
                  End Function)
    End Function

    ''' <summary>
    ''' Clears earlier criteria so the given one is the only filter.
    ''' </summary>
    Private Shared Function TekKriter(alan As String, kosul As String, deger As String) As List(Of String)
        Calistir(Sub() Tikla(Form().cmdRAPORTEMIZLE))
        Kriter(alan, kosul, deger)
        Return Raporla()
    End Function

    <Fact>
    Public Sub AcilistaGorulebilenRaporlarVeBugununTarihi()
        Sorgu("INSERT INTO tbl09RAPOR (RAPORADI, RAPORKODU, KULLANICI, PAYLASIM) VALUES ('Benim', 'x', 'Admin', 'Bana özel'), ('Ortak', 'x', 'Veli', 'Herkese açık'), ('Gizli', 'x', 'Veli', 'Bana özel')")
        Sorgu("INSERT INTO tbl09RAPORKISI (RAPORADI, RAPORKODU, KULLANICI, PAYLASIM) VALUES ('Kişi', 'x', 'Veli', 'Herkese açık')")
        Ac()
        Calistir(Sub()
                     ' Admin sees its own private report and Veli's public one, but not Veli's
                     ' private one.
                     Assert.Equal({"Benim", "Ortak"}, Form().cbENVRAPORLARI.Items.Cast(Of DataRowView).Select(Function(r) r("RAPORADI").ToString()))
                     ' The person-report list likewise holds Veli's single public report.
                     Assert.Equal(1, Form().cbENVRAPORLARI2.Items.Count)
                     Assert.Equal(Today, Form().dtpTESLIM1.Value)
                     Assert.Equal(Today, Form().dtpSONKULLANMA2.Value)
                 End Sub)
    End Sub

    <Fact>
    Public Sub AlanKosullariBelirlerKriterKurallariVeSilme()
        Ac()
        Calistir(Sub()
                     Form().cbRAP_ALAN.SelectedItem = "MARKA"
                     ' A text field offers five conditions and a date field seven.
                     Assert.Equal(5, Form().cbRAP_KOSUL.Items.Count)
                     Form().cbRAP_ALAN.SelectedItem = "FATURA_TARIHI"
                     Assert.Equal(7, Form().cbRAP_KOSUL.Items.Count)
                     Form().cbRAP_ALAN.SelectedItem = ""
                     ' Clicking Add with no field chosen gives the first message.
                     Tikla(Form().cmdEKLE)
                 End Sub)
        ' An empty condition, an empty value and a non-date value for a date field fail in turn.
        ' The last two calls add valid criteria.
        Kriter("MARKA", "", "Dell")
        Kriter("MARKA", "eşit", "")
        Kriter("FATURA_TARIHI", "büyük", "dün")
        Kriter("MARKA", "eşit", "Dell")
        Kriter("SERI_NO", "içermez", "3")
        Assert.Equal({"Sorgulanacak alan seçiniz!", "Sorgulanacak koşul seçiniz!", "Sorgulanacak kriter yazın!", "Tarih sorgusu için tarih olmayan bir değer girdiniz!"}, Mesajlar)
        Assert.Equal({"SN1"}, Raporla())
        ' The SERI_NO criterion, added last, comes first in the WHERE clause, joined with AND and
        ' ending in a space. Of the Dell assets SN1 and SN3, only SN1 lacks a 3.
        Assert.Equal("SELECT * FROM tbl02ASSET WHERE SERI_NO not Like '%3%' AND MARKA='Dell' ", Al(Function() Form().lblSQL.Text))
        Calistir(Sub()
                     ' Index 1 of lstENVANTERRAPx is the second criterion added, so deleting it
                     ' leaves only MARKA='Dell', and the report returns both Dell assets.
                     Form().lstENVANTERRAPx.SelectedIndex = 1
                     Tikla(Form().cmdSIL)
                     Assert.Equal({"MARKA='Dell'"}, Form().lstENVANTERRAPOR.Items.Cast(Of String))
                 End Sub)
        Assert.Equal({"SN1", "SN3"}, Raporla())
    End Sub

    <Fact>
    Public Sub MetinVeTarihKosullariDogruSatirlariVerir()
        Ac()
        Assert.Equal({"SN2"}, TekKriter("MARKA", "eşit değil", "Dell"))
        Assert.Equal({"SN2"}, TekKriter("MARKA", "içerir", "nov"))
        ' Against 15 June 2020 the invoice dates fall as SN1 before, SN2 on and SN3 after, which
        ' fixes each expected set.
        Assert.Equal({"SN2"}, TekKriter("FATURA_TARIHI", "eşit", "15.06.2020"))
        Assert.Equal({"SN1", "SN3"}, TekKriter("FATURA_TARIHI", "eşit değil", "15.06.2020"))
        Assert.Equal({"SN3"}, TekKriter("FATURA_TARIHI", "büyük", "15.06.2020"))
        Assert.Equal({"SN1"}, TekKriter("FATURA_TARIHI", "küçük", "15.06.2020"))
        Assert.Equal({"SN2", "SN3"}, TekKriter("FATURA_TARIHI", "büyük eşit", "15.06.2020"))
        Assert.Equal({"SN1", "SN2"}, TekKriter("FATURA_TARIHI", "küçük eşit", "15.06.2020"))
        ' Dates are compared as OLE Automation day numbers. 15 June 2020 is 43997 (1 January 2020
        ' is 43831, plus 166 days), and CDbl(CDate(...)) converts each stored text the same way.
        Assert.Equal("SELECT * FROM tbl02ASSET WHERE CDbl(CDate(FATURA_TARIHI))<=43997", Al(Function() Form().lblSQL.Text))
    End Sub

    ' A criterion or a stored report that the database refuses is reported on both tabs.
    <Fact>
    Public Sub ReddedilenSorgularBildirilir()
        ' Both stored reports name a YOK column, which the database refuses.
        Sorgu("INSERT INTO tbl09RAPOR (RAPORADI, RAPORKODU, KULLANICI, PAYLASIM) VALUES ('Eski', 'SELECT * FROM tbl02ASSET WHERE YOK=1', 'Admin', 'Bana özel')")
        Sorgu("INSERT INTO tbl09RAPORKISI (RAPORADI, RAPORKODU, KULLANICI, PAYLASIM) VALUES ('Eski', 'SELECT * FROM tbl03PERSONEL WHERE YOK=1', 'Admin', 'Bana özel')")
        Ac()
        ' A date with a time passes the criterion check; the query built from it is what the
        ' database rejects.
        Kriter("FATURA_TARIHI", "büyük", "01.01.2020 12:00")
        Calistir(Sub()
                     Dim f = Form()
                     Tikla(f.cmdENVRAPORLA)
                     f.cbRAP_ALAN2.SelectedItem = "ISBASI_TARIHI"
                     f.cbRAP_KOSUL2.SelectedItem = "büyük"
                     f.txtRAP_KRITER2.Text = "01.01.2016 12:00"
                     Tikla(f.cmdEKLE2)
                     Tikla(f.cmdENVRAPORLA2)
                     ' After both rejections the two SQL labels are blank.
                     Assert.Equal("", f.lblSQL.Text & f.lblSQL2.Text)
                     ' Going through -1 makes selecting index 0 a real change, so the selection
                     ' handler runs and loads the stored SQL.
                     f.cbENVRAPORLARI.SelectedIndex = -1
                     f.cbENVRAPORLARI.SelectedIndex = 0
                     Tikla(f.cmdENVHAZIRRAPORLA)
                     f.cbENVRAPORLARI2.SelectedIndex = -1
                     f.cbENVRAPORLARI2.SelectedIndex = 0
                     Tikla(f.cmdENVHAZIRRAPORLA2)
                 End Sub)
        Assert.Equal(4, Mesajlar.Count)
        ' The two criterion runs fail with a syntax error, and the two stored reports fail with an
        ' error naming YOK.
        Assert.All(Mesajlar.Take(2), Sub(m) Assert.Contains("syntax error", m))
        Assert.All(Mesajlar.Skip(2), Sub(m) Assert.Contains("YOK", m))
    End Sub

    <Fact>
    Public Sub RaporKaydedilirSecilirCalisirDegisirTemizlenirVeExceleAktarilir()
        Sorgu("INSERT INTO tbl09RAPOR (RAPORADI, RAPORKODU, KULLANICI, PAYLASIM) VALUES ('A raporu', 'x', 'Admin', 'Bana özel')")
        Ac()
        Kriter("MARKA", "eşit", "Dell")
        Raporla()
        ' The first save has no sharing choice. The second, with no name given, is refused after
        ' the name prompt. The third, named, is added, and the fourth repeats the name.
        Calistir(Sub() Tikla(Form().cmdENVRAPORKAYDET))
        Calistir(Sub() Form().cbENVRAPORKIMIN.SelectedItem = "Herkese açık")
        Calistir(Sub() Tikla(Form().cmdENVRAPORKAYDET))
        Cevapla("Dell raporu")
        Calistir(Sub() Tikla(Form().cmdENVRAPORKAYDET))
        Cevapla("Dell raporu")
        Calistir(Sub()
                     Form().cbENVRAPORKIMIN.SelectedItem = "Herkese açık"
                     Tikla(Form().cmdENVRAPORKAYDET)
                 End Sub)
        Assert.Equal({"Raporu kimlerin görüp kullanabileceğini seçiniz!", "Rapor adı yazın...", "Rapor adı girilmedi!", "Rapor adı yazın...", "Rapor eklendi.", "Rapor adı yazın...", "Bu rapor adı zaten kayıtlıdır!"}, Mesajlar)
        ' Single quotes are stored as backticks. Selecting the report later turns them back, as
        ' lblSQL shows.
        Assert.Equal("SELECT * FROM tbl02ASSET WHERE MARKA=`Dell`", Deger("SELECT RAPORKODU FROM tbl09RAPOR WHERE RAPORADI='Dell raporu'"))
        Mesajlar.Clear()
        Calistir(Sub()
                     Tikla(Form().cmdRAPORTEMIZLE)
                     Assert.Equal(0, Form().dgENVRAPOR.RowCount)
                     ' Index 1 is the newly saved Dell report, and running it gives SN1 and SN3.
                     Form().cbENVRAPORLARI.SelectedIndex = 1
                     Assert.Equal("SELECT * FROM tbl02ASSET WHERE MARKA='Dell'", Form().lblSQL.Text)
                     Tikla(Form().cmdENVHAZIRRAPORLA)
                     Assert.Equal(2, Form().dgENVRAPOR.RowCount)
                     Form().lblSQL.Text = "SELECT * FROM tbl02ASSET WHERE MARKA='Lenovo'"
                     ' Changing stores the edited label text, again with backticks, without
                     ' rerunning the grid.
                     Tikla(Form().cmdENVRAPORDEGISTIR)
                     ' The export takes the grid as it stands, so the sheet still lists the Dell
                     ' rows, with SERI_NO in column 2.
                     Tikla(Form().cmdRAPORUEXCELEAT)
                 End Sub)
        Assert.Equal("SELECT * FROM tbl02ASSET WHERE MARKA=`Lenovo`", Deger("SELECT RAPORKODU FROM tbl09RAPOR WHERE RAPORADI='Dell raporu'"))
        Assert.Equal("SERI_NO", ExcelTestleri.Sayfa()(0)(2))
        Assert.Equal({"SN1", "SN3"}, ExcelTestleri.Sayfa().Skip(1).Select(Function(r) r(2)))
        Oturum("Veli")
        ' Under Veli, changing Admin's report is refused.
        Calistir(Sub() Tikla(Form().cmdENVRAPORDEGISTIR))
        Assert.Equal({"Rapor değiştirildi.", "Bilgiler Excel'e aktarıldı.", "Başkasının oluşturduğu raporu değiştiremezsiniz!"}, Mesajlar)
    End Sub

    <Fact>
    Public Sub KisiRaporuAyniIslerleCalisir()
        Sorgu("INSERT INTO tbl09RAPORKISI (RAPORADI, RAPORKODU, KULLANICI, PAYLASIM) VALUES ('A raporu', 'x', 'Admin', 'Bana özel')")
        Ac()
        Calistir(Sub()
                     Dim f = Form()
                     f.cbRAP_ALAN2.SelectedItem = "ISBASI_TARIHI"
                     ' The person report's date field also has seven conditions.
                     Assert.Equal(7, f.cbRAP_KOSUL2.Items.Count)
                     f.cbRAP_KOSUL2.SelectedItem = "büyük"
                     f.txtRAP_KRITER2.Text = "01.01.2016"
                     Tikla(f.cmdEKLE2)
                     f.cbRAP_ALAN2.SelectedItem = "ADI_SOYADI"
                     f.cbRAP_KOSUL2.SelectedItem = "içerir"
                     f.txtRAP_KRITER2.Text = "a"
                     Tikla(f.cmdEKLE2)
                     f.cbRAP_ALAN2.SelectedItem = "STATU"
                     f.cbRAP_KOSUL2.SelectedItem = "eşit"
                     f.txtRAP_KRITER2.Text = "x"
                     Tikla(f.cmdEKLE2)
                     ' Deleting index 2 drops the STATU criterion, leaving a start date after 2016
                     ' and a name containing "a". Only Mehmet Kaya, who started in 2018, passes.
                     f.lstENVANTERRAPx2.SelectedIndex = 2
                     Tikla(f.cmdSIL2)
                     Tikla(f.cmdENVRAPORLA2)
                     Assert.Equal(1, f.dgENVRAPOR2.RowCount)
                     Assert.Equal("Mehmet Kaya", f.dgENVRAPOR2.Rows(0).Cells("ADI_SOYADI").Value)
                     f.cbENVRAPORKIMIN2.SelectedItem = "Bana özel"
                 End Sub)
        Cevapla("Yeniler")
        Calistir(Sub()
                     Dim f = Form()
                     Tikla(f.cmdENVRAPORKAYDET2)
                     Tikla(f.cmdRAPORTEMIZLE2)
                     Assert.Equal(0, f.dgENVRAPOR2.RowCount)
                     ' Index 1 is the just-saved "Yeniler".
                     f.cbENVRAPORLARI2.SelectedIndex = 1
                     Tikla(f.cmdENVHAZIRRAPORLA2)
                     Assert.Equal(1, f.dgENVRAPOR2.RowCount)
                     f.lblSQL2.Text = "SELECT * FROM tbl03PERSONEL WHERE ADI_SOYADI Like '%Ayşe%'"
                     Tikla(f.cmdENVRAPORDEGISTIR2)
                     Tikla(f.cmdRAPORUEXCELEAT2)
                 End Sub)
        Assert.Equal("SELECT * FROM tbl03PERSONEL WHERE ADI_SOYADI Like `%Ayşe%`", Deger("SELECT RAPORKODU FROM tbl09RAPORKISI WHERE RAPORADI='Yeniler'"))
        ' The export still shows the run's Mehmet Kaya row, with the name in column 3.
        Assert.Equal("Mehmet Kaya", ExcelTestleri.Sayfa()(1)(3))
        Assert.Equal({"Rapor adı yazın...", "Rapor eklendi.", "Rapor değiştirildi.", "Bilgiler Excel'e aktarıldı."}, Mesajlar)
    End Sub

    <Fact>
    Public Sub ZimmetGecmisiBulunurCiftTiklamaylaGosterilirTemizlenir()
        ' There are three log rows under two barcodes. The barcode list shows each barcode once,
        ' so "B" finds two entries.
        Sorgu("INSERT INTO tbl02ZIMMETLOG (BARKOD, SERI_NO, ZIMMET_LOG) VALUES ('B1', 'SN1', 'ilk'), ('B1', 'SN1', 'ikinci'), ('B2', 'SN2', 'başka')")
        Ac()
        Calistir(Sub()
                     Dim f = Form()
                     f.cbENVGECALAN.SelectedItem = "BARKOD"
                     f.cbENVGECKOSUL.SelectedItem = "içerir"
                     f.txtENVGECKRITER.Text = "B"
                     Tikla(f.cmdENVGECLISTELE)
                     Assert.Equal(2, f.lstENVGEC.Items.Count)
                     f.lstENVGEC.SelectedIndex = 0
                     ' Double-clicking B1 brings its two log rows in the order they were inserted.
                     Olay(f, "lstENVGEC_DoubleClick")
                     Assert.Equal({"ilk", "ikinci"}, f.dgENVGEC.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("ZIMMET_LOG").Value))
                     f.txtENVGECKRITER.Text = "X"
                     ' A criterion that matches nothing gives the only message. Clearing then
                     ' empties the grid and the criterion box.
                     Tikla(f.cmdENVGECLISTELE)
                     Tikla(f.cmdENVGECTEMIZLE)
                     Assert.Null(f.dgENVGEC.DataSource)
                     Assert.Equal("", f.txtENVGECKRITER.Text)
                 End Sub)
        Assert.Equal({"Aradığınız kriterde sonuç bulunamadı."}, Mesajlar)
    End Sub

    <Fact>
    Public Sub TarihAraliklariUclarDahilVeExceleAktarilir()
        Ac()
        Calistir(Sub()
                     Dim f = Form()
                     ' Exporting before any date query is refused with the first message.
                     Tikla(f.cmdEXCELEATTESLIM)
                     f.dtpTESLIM1.Value = New Date(2020, 6, 5)
                     f.dtpTESLIM2.Value = New Date(2020, 6, 20)
                     Tikla(f.cmdSORGUTESLIMTAR)
                     ' Both ends are included: 5 and 20 June match SN1 and SN2, while SN3 on 30
                     ' June is left out.
                     Assert.Equal({"SN1", "SN2"}, f.dgTESLIM.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("SERI_NO").Value))
                     f.dtpSONKULLANMA1.Value = New Date(2021, 1, 10)
                     f.dtpSONKULLANMA2.Value = New Date(2021, 3, 1)
                     Tikla(f.cmdSORGUIADETAR)
                     ' The expiry range of 10 January to 1 March 2021 again keeps both ends, SN2
                     ' and SN3, and leaves out SN1 at 1 January. It reuses dgTESLIM.
                     Assert.Equal({"SN2", "SN3"}, f.dgTESLIM.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("SERI_NO").Value))
                 End Sub)
        ' No Excel window exists yet, since the first export was refused.
        Assert.False(Al(Function() Application.OpenForms.Cast(Of Form).Any(Function(p) p.Text.StartsWith("Excel"))))
        Calistir(Sub() Tikla(Form().cmdEXCELEATTESLIM))
        ' The export takes the last query shown, the expiry one.
        Assert.Equal({"SN2", "SN3"}, ExcelTestleri.Sayfa().Skip(1).Select(Function(r) r(2)))
        Assert.Equal({"Excel'e atılacak bilgi sorgulanmamış!", "Bilgiler Excel'e aktarıldı."}, Mesajlar)
    End Sub
End Class
