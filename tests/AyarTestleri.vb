''' <summary>
''' Adds a row to the annual-leave entitlement table from the settings form, then checks that the
''' grid is reloaded and that the save is refused without the settings-save permission.
''' </summary>
Public Class AyarTestleri
    Implements IDisposable

    Public Sub New()
        YeniVeritabani()
        Oturum("Admin")
        Sorgu("INSERT INTO tbl01YILLIKIZINHAK (CALISMA_SURESI, HAKEDILEN_GUN) VALUES (5, 20)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Kapat()
    End Sub

    <Fact>
    Public Sub IzinHakkiKaydedilirVeTabloYenidenListelenir()
        Calistir(Sub()
                     IXRIZA.My.MyProject.Forms.FRM00.menuGENELAYAR.PerformClick()
                     Dim f = IXRIZA.My.MyProject.Forms.FRM01_AYAR
                     Assert.Equal(1, f.dgYILLIKIZIN.RowCount)
                     f.ComboBox1.SelectedItem = "1"
                     f.TextBox3.Text = "14"
                     ' Tikla brings the button's tab page forward first; the new row, 1 year and
                     ' 14 days, is read back as Long from row 0, columns 1 and 2.
                     Tikla(f.cmdYILLIKIZINHAKEDIS)
                     Assert.Equal(2, f.dgYILLIKIZIN.RowCount)
                     Assert.Equal(1L, f.dgYILLIKIZIN(1, 0).Value)
                     Assert.Equal(14L, f.dgYILLIKIZIN(2, 0).Value)
                     modBAGLAN.yetkiayarkaydet = "Hayır"
                     Tikla(f.cmdYILLIKIZINHAKEDIS)
                 End Sub)
        Assert.Equal({"Yetkiniz yok!"}, Mesajlar)
        Assert.Equal(2L, Deger("SELECT COUNT(*) FROM tbl01YILLIKIZINHAK"))
    End Sub
End Class
