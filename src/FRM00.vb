''' <summary>
''' Main window that gates the application's menus by user permissions and keeps a status-bar clock
''' running. On load it stops the program after a fixed cutoff date and closes the login form. For
''' the "Demo" user it opens most menus directly. For any other user it calls YetkiBak, which reads
''' that user's row from tbl99YETKI into shared "Evet"/"Hayır" flags, and then shows or hides each
''' menu from those flags. The flags must be filled before the menu checks run. Several click
''' handlers check the same flags again before opening their child forms.
''' </summary>
Public Class FRM00
    Private Sub FRM00_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Today's date and the cutoff literal both go through FormatDateTime and CDate, so how the
        ' literal is parsed depends on the system's current date format.
        If CDate(FormatDateTime(Now, DateFormat.ShortDate)) > CDate(FormatDateTime("31.12.2020", DateFormat.ShortDate)) Then
            ' End stops the whole application at once, before the login form is closed or any menu
            ' is set up.
            MsgBox("Lütfen kullandığınız işletim sistemini belirterek program tasarımcısından destek alınız!" & vbNewLine &
             "destek@mail.example", vbCritical, "Bir hata oluştu...")
            End
        End If
        FRM00_LOGIN.Close()
        ' The Demo path never calls YetkiBak, so the permission variables keep whatever values
        ' they held before this form loaded.
        If StatusUSER.Text = "Demo" Then
            ' The license status item stays visible only when demomu is exactly "Evet".
            If demomu <> "Evet" Then
                statusLISANS.Visible = False
            End If
            menuENVANTERLER.Enabled = True : menuENVANTERLER.Visible = True
            menuKISILER.Enabled = True : menuKISILER.Visible = True
            menuRAPOR.Enabled = True : menuRAPOR.Visible = True
            menuOTOCOMBOLAR.Enabled = True : menuOTOCOMBOLAR.Visible = True
            menuKULLANICIYETKI.Enabled = True : menuKULLANICIYETKI.Visible = True
            menuGENELAYAR.Visible = False
            lblLisans2.Visible = True
        Else
            ' YetkiBak must run first because every check below reads the variables it fills.
            Call YetkiBak()
            statusLISANS.Visible = False
            ' Any value other than "Evet" ends the program. If no row was read for this user, the
            ' flag keeps its earlier value.
            If yetkilogin <> "Evet" Then
                MsgBox("Programı kullanma yetkiniz yok!", vbInformation, "Lütfen yöneticiniz ile görüşün!")
                End
            End If
            ' Each permission follows the same rule: "Evet" enables the menu, and any other value
            ' disables it and hides it.
            If yetkienvantergor = "Evet" Then
                menuENVANTERLER.Enabled = True
            Else
                menuENVANTERLER.Enabled = False : menuENVANTERLER.Visible = False
            End If
            If yetkipersgor = "Evet" Then
                menuKISILER.Enabled = True
            Else
                menuKISILER.Enabled = False : menuKISILER.Visible = False
            End If
            If yetkiraporgor = "Evet" Then
                menuRAPOR.Enabled = True
            Else
                menuRAPOR.Enabled = False : menuRAPOR.Visible = False
            End If
            If yetkiotoalangor = "Evet" Then
                menuOTOCOMBOLAR.Enabled = True
            Else
                menuOTOCOMBOLAR.Enabled = False : menuOTOCOMBOLAR.Visible = False
            End If
            If yetkikullanicigor = "Evet" Then
                menuKULLANICIYETKI.Enabled = True
            Else
                menuKULLANICIYETKI.Enabled = False : menuKULLANICIYETKI.Visible = False
            End If
            If yetkiayargor = "Evet" Then
                menuGENELAYAR.Enabled = True
            Else
                menuGENELAYAR.Enabled = False : menuGENELAYAR.Visible = False
            End If
            ' The parent settings menu is disabled only when all three flags are exactly "Hayır".
            ' A flag holding any other value, such as an empty one, hides its submenu but leaves
            ' this parent menu enabled.
            If yetkiotoalangor = "Hayır" And yetkikullanicigor = "Hayır" And yetkiayargor = "Hayır" Then
                menuAYARLAR.Enabled = False
            End If
        End If
        Timer1.Start()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick rewrites the date and time in the current culture's long formats.
        StatusDate.Text = FormatDateTime(Now, DateFormat.LongDate)
        StatusTime.Text = FormatDateTime(Now, DateFormat.LongTime)
    End Sub
    Public Sub YetkiBak()
        ' BAGLAN sets up the shared connection cn, which is used in the query below and then
        ' closed and cleared.
        Call BAGLAN()
        ' Apostrophes are doubled so the name can sit inside the quoted literal. For example,
        ' O'Neil becomes 'O''Neil'.
        rs.Open("SELECT * FROM tbl99YETKI WHERE KULLANICI='" & Replace(StatusUSER.Text, "'", "''") & "'", cn)
        ' Only the column reads below are covered, not the Open above. If the query returns no
        ' row, each read fails and is skipped, so every variable keeps its previous value.
        On Error Resume Next
        yetkilogin = rs("LOGIN").Value
        yetkienvantergor = rs("ENVANTERGOR").Value
        yetkienvanterkaydet = rs("ENVANTERKAYDET").Value
        yetkienvantersil = rs("ENVANTERSIL").Value
        yetkikisizimmetgor = rs("KISIZIMMETGOR").Value
        yetkikisizimmetkaydet = rs("KISIZIMMETKAYDET").Value
        yetkikisizimmetsil = rs("KISIZIMMETSIL").Value
        yetkikisibordrogor = rs("KISIBORDROGOR").Value
        yetkikisibordrokaydet = rs("KISIBORDROKAYDET").Value
        yetkikisibordrosil = rs("KISIBORDROSIL").Value
        yetkipersgor = rs("PERSONELGOR").Value
        yetkiperskaydet = rs("PERSONELKAYDET").Value
        yetkiperssil = rs("PERSONELSIL").Value
        yetkiayargor = rs("AYARGOR").Value
        yetkiayarkaydet = rs("AYARKAYDET").Value
        yetkiayarsil = rs("AYARSIL").Value
        yillikizingor = rs("YILLIKIZINGOR").Value
        yillikizinkaydet = rs("YILLIKIZINKAYDET").Value
        yillikizinsil = rs("YILLIKIZINSIL").Value
        yetkiotoalangor = rs("AYAROTOALANGOR").Value
        yetkiotoalankaydet = rs("AYAROTOALANKAYDET").Value
        yetkiotoalansil = rs("AYAROTOALANSIL").Value
        yetkikullanicigor = rs("AYARKULLANICIGOR").Value
        yetkikullanicikaydet = rs("AYARKULLANICIKAYDET").Value
        yetkikullanicisil = rs("AYARKULLANICISIL").Value
        yetkiraporgor = rs("RAPORGOR").Value
        yetkiraporkaydet = rs("RAPORKAYDET").Value
        yetkiraporsil = rs("RAPORSIL").Value
        rs = Nothing
        cn.close
        cn = Nothing
    End Sub
    Private Sub menuKISILER_Click(sender As Object, e As EventArgs) Handles menuKISILER.Click
        ' These handlers refuse only the exact value "Hayır". Any other value opens the form, so
        ' they also depend on Load having hidden the menu.
        If yetkipersgor = "Hayır" Then
            MsgBox("Yetkiniz yok!", vbExclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        FRM02_KISILER.Show()
    End Sub
    Private Sub menuENVANTERLER_Click(sender As Object, e As EventArgs) Handles menuENVANTERLER.Click
        If yetkienvantergor = "Hayır" Then
            MsgBox("Yetkiniz yok!", vbExclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        FRM02_ENVANTER.Show()
    End Sub
    Private Sub menuKAPAT_Click(sender As Object, e As EventArgs) Handles menuKAPAT.Click
        On Error Resume Next
        ' Answering No keeps the program running. Answering Yes disposes this form and then ends
        ' the application.
        If MsgBox("Program kapatılsın mı?", vbQuestion + vbYesNo, "Emin misiniz?") = vbNo Then
            Exit Sub
        End If
        Dispose()
        End
    End Sub
    Private Sub menuOTOCOMBOLAR_Click(sender As Object, e As EventArgs) Handles menuOTOCOMBOLAR.Click
        If yetkiotoalangor = "Hayır" Then
            MsgBox("Yetkiniz yok!", vbExclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        FRM00_ALANAYAR.Show()
    End Sub
    Private Sub menuKULLANICIYETKI_Click(sender As Object, e As EventArgs) Handles menuKULLANICIYETKI.Click
        If yetkikullanicigor = "Hayır" Then
            MsgBox("Yetkiniz yok!", vbExclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        FRM99_YETKI.Show()
    End Sub
    Private Sub menuGENELAYAR_Click(sender As Object, e As EventArgs) Handles menuGENELAYAR.Click
        ' This handler and the report handler below open their forms with no flag check of their
        ' own. They rely on the menu visibility set during Load.
        FRM01_AYAR.Show()
    End Sub
    Private Sub menuRAPOR_Click(sender As Object, e As EventArgs) Handles menuRAPOR.Click
        FRM09_RAPOR.Show()
    End Sub
    Private Sub statusTASARLAYAN_Click(sender As Object, e As EventArgs) Handles statusTASARLAYAN.Click
        On Error GoTo L0
        ' Process.Start with a mailto link hands it to the default mail client. If that fails,
        ' control jumps to L0, which shows the address in a message box.
        System.Diagnostics.Process.Start("mailto:destek@mail.example?subject=IXRIZA_Programı_Hakkında&body=Mesajınız?")
        Exit Sub
L0:
        MsgBox("Sorun hakkında aşağıdaki mail adresine bilgi verebilir misiniz? " & vbNewLine & "destek@mail.example", vbQuestion, "Bağlantı açılamadı. ")
    End Sub
    Private Sub statusLISANS_Click(sender As Object, e As EventArgs) Handles statusLISANS.Click
        ' Opens the form behind the license status item, which Load may have hidden.
        FRML.Show()
    End Sub
    Private Sub lblLisans2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblLisans2.LinkClicked
        On Error GoTo L0
        ' Same mailto pattern as the designer link, with its own fallback message when no mail
        ' client opens.
        System.Diagnostics.Process.Start("mailto:destek@mail.example?subject=IXRIZA_Programı_Hakkında&body=Mesajınız?")
        Exit Sub
L0:
        MsgBox("Detaylı bilgi için iletişime geçebilirsiniz: " & vbNewLine & "destek@mail.example", vbQuestion, "Yardım")
    End Sub
End Class
