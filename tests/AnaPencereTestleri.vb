''' <summary>
''' Checks the main window: each permission flag the session reads from the user's row, each menu
''' either opening its form or refusing with Yetkiniz yok!, and the close, clock, support and
''' licence items. Permission rows are changed with SQL and then loaded again by calling Oturum,
''' which reruns YetkiBak. Every step on the window runs on the UI thread through Calistir, and Acik
''' checks the open-form list there too.
''' </summary>
Public Class AnaPencereTestleri
    Implements IDisposable

    Public Sub New()
        YeniVeritabani()
        Oturum("Admin")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Kapat()
    End Sub

    Private Shared Function Ana() As FRM00
        Return IXRIZA.My.MyProject.Forms.FRM00
    End Function

    Private Shared Function Acik(Of T As Form)() As Boolean
        Return Al(Function() Application.OpenForms.OfType(Of T)().Any())
    End Function

    <Fact>
    Public Sub YetkilerVeritabanindanOkunur()
        ' Only PERSONELSIL and RAPORKAYDET are turned off; the flags still asserted as Evet show
        ' that each column is read on its own.
        Sorgu("UPDATE tbl99YETKI SET PERSONELSIL='Hayır', RAPORKAYDET='Hayır' WHERE KULLANICI='Admin'")
        Oturum("Admin")
        Assert.Equal("Evet", modBAGLAN.yetkilogin)
        Assert.Equal("Hayır", modBAGLAN.yetkiperssil)
        Assert.Equal("Hayır", modBAGLAN.yetkiraporkaydet)
        Assert.Equal("Evet", modBAGLAN.yillikizinsil)
        Assert.Equal("Evet", modBAGLAN.yetkikullanicisil)
    End Sub

    <Fact>
    Public Sub MenulerFormlariniAcar()
        Calistir(Sub()
                     Ana().menuKISILER.PerformClick()
                     Ana().menuENVANTERLER.PerformClick()
                     Ana().menuRAPOR.PerformClick()
                     Ana().menuOTOCOMBOLAR.PerformClick()
                     Ana().menuKULLANICIYETKI.PerformClick()
                     Ana().menuGENELAYAR.PerformClick()
                 End Sub)
        ' And, not AndAlso, so all six lookups run; none of the menus shows a message.
        Assert.True(Acik(Of FRM02_KISILER)() And Acik(Of FRM02_ENVANTER)() And Acik(Of FRM09_RAPOR)() And Acik(Of FRM00_ALANAYAR)() And Acik(Of FRM99_YETKI)() And Acik(Of FRM01_AYAR)())
        Assert.Empty(Mesajlar)
    End Sub

    <Fact>
    Public Sub YetkisizMenulerReddedilir()
        Sorgu("UPDATE tbl99YETKI SET PERSONELGOR='Hayır', ENVANTERGOR='Hayır', AYARGOR='Hayır', AYAROTOALANGOR='Hayır', AYARKULLANICIGOR='Hayır' WHERE KULLANICI='Admin'")
        Oturum("Admin")
        Calistir(Sub()
                     Ana().menuKISILER.PerformClick()
                     Ana().menuENVANTERLER.PerformClick()
                     Ana().menuOTOCOMBOLAR.PerformClick()
                     Ana().menuKULLANICIYETKI.PerformClick()
                 End Sub)
        Assert.Equal(Enumerable.Repeat("Yetkiniz yok!", 4), Mesajlar)
        ' Not even the main window counts as open, since Oturum only sets its label and never
        ' shows it.
        Assert.Equal(0, Al(Function() Application.OpenForms.Count))
        ' The pick lists follow their own permission, not the settings one.
        Sorgu("UPDATE tbl99YETKI SET AYAROTOALANGOR='Evet' WHERE KULLANICI='Admin'")
        Oturum("Admin")
        Calistir(Sub() Ana().menuOTOCOMBOLAR.PerformClick())
        Assert.True(Acik(Of FRM00_ALANAYAR)())
        ' Still four: the menu that now opens adds no refusal.
        Assert.Equal(4, Mesajlar.Count)
    End Sub

    <Fact>
    Public Sub KapatOnceSorar_SaatIsler_DestekVeLisans()
        ' No declines the close question, so the window stays undisposed.
        Cevapla(DialogResult.No)
        Calistir(Sub()
                     Ana().menuKAPAT.PerformClick()
                     Assert.False(Ana().IsDisposed)
                     Olay(Ana(), "Timer1_Tick")
                     Assert.Equal(FormatDateTime(Now, DateFormat.LongDate), Ana().StatusDate.Text)
                     Ana().statusTASARLAYAN.PerformClick()
                     ' Olay needs arguments of the handler's type; a link argument of Nothing is
                     ' enough here.
                     Olay(Ana(), "lblLisans2_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
                     Ana().statusLISANS.PerformClick()
                 End Sub)
        Assert.Equal("Program kapatılsın mı?", Mesajlar(0))
        ' Where nothing handles mailto, as here, the support address is shown instead.
        Assert.EndsWith("destek@mail.example", Mesajlar(1))
        Assert.EndsWith("destek@mail.example", Mesajlar(2))
        ' The licence item leaves FRML open.
        Assert.True(Acik(Of FRML)())
    End Sub
End Class
