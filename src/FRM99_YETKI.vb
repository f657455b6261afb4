Imports System.Data.OleDb


Public Class FRM99_YETKI
    Private Sub FRM99_YETKI_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call AcilistaYukle()

    End Sub

    ''' <summary>
    ''' Rebinds cbADI to the KULLANICI values of tbl99YETKI, sorted ascending. Clearing DataSource
    ''' first lets the new table replace the earlier binding, which matters because this runs again
    ''' after adds and deletes. SelectedIndex -1 leaves no name selected after each refill.
    ''' </summary>
    Private Sub AcilistaYukle()

        cbADI.DataSource = Nothing

        ' Runs before the command is built because the command is handed con, which is closed
        ' again at the end of this method.
        Call VeritabaninaBaglan()

        Dim SQL As New OleDbCommand("SELECT KULLANICI FROM tbl99YETKI ORDER BY KULLANICI ASC", con)

        Dim dapPers As New OleDbDataAdapter(SQL)
        Dim dtsPers As New DataSet

        ' Fill loads the rows into a table named tbl99YETKI inside the DataSet, the same name used
        ' to look it up for the binding.
        dapPers.Fill(dtsPers, "tbl99YETKI")
        With cbADI
            .DataSource = dtsPers.Tables("tbl99YETKI")
            .DisplayMember = "KULLANICI"
            .SelectedIndex = -1
        End With
        ' From here on, errors are skipped statement by statement, so releasing the objects and
        ' closing con still happen if one step fails.
        On Error Resume Next

        SQL = Nothing
        dapPers = Nothing
        dtsPers = Nothing
        con.Close()

    End Sub

    ''' <summary>
    ''' Prepares entry of a new user. DropDown style lets a name be typed instead of only picked
    ''' from the list, and the permission fields are cleared so nothing from a previously shown user
    ''' stays on screen. The add, update and delete handlers switch cbADI back to DropDownList on
    ''' success.
    ''' </summary>
    Private Sub menuYENI_Click(sender As Object, e As EventArgs) Handles menuYENI.Click

        cbADI.DropDownStyle = ComboBoxStyle.DropDown

        Call YetkiFormunuTemizle()

        cbADI.Text = ""
        cbADI.SelectedIndex = -1
        cbADI.Select()

    End Sub

    ''' <summary>
    ''' Blanks the password and every permission combo. Each combo is reset through both Text and
    ''' SelectedIndex, so typed values and list selections are both removed. cbGETIR_Click calls
    ''' this before loading, so a column that fails to read stays blank instead of keeping the
    ''' previous user's value.
    ''' </summary>
    Private Sub YetkiFormunuTemizle()

        txtSIFRE.Text = ""
        cbYETKIgiris.Text = ""
        cbYETKIgiris.SelectedIndex = -1

        cbENVANTERG.Text = ""
        cbENVANTERG.SelectedIndex = -1
        cbENVANTERK.Text = ""
        cbENVANTERK.SelectedIndex = -1
        cbENVANTERS.Text = ""
        cbENVANTERS.SelectedIndex = -1

        cbKISIZIMMETG.Text = ""
        cbKISIZIMMETG.SelectedIndex = -1
        cbKISIZIMMETK.Text = ""
        cbKISIZIMMETK.SelectedIndex = -1
        cbKISIZIMMETS.Text = ""
        cbKISIZIMMETS.SelectedIndex = -1

        cbKISIBORDROG.Text = ""
        cbKISIBORDROG.SelectedIndex = -1
        cbKISIBORDROK.Text = ""
        cbKISIBORDROK.SelectedIndex = -1
        cbKISIBORDROS.Text = ""
        cbKISIBORDROS.SelectedIndex = -1

        cbPERSONELG.Text = ""
        cbPERSONELG.SelectedIndex = -1
        cbPERSONELK.Text = ""
        cbPERSONELK.SelectedIndex = -1
        cbPERSONELS.Text = ""
        cbPERSONELS.SelectedIndex = -1

        cbYILLIKIZING.Text = ""
        cbYILLIKIZING.SelectedIndex = -1
        cbYILLIKIZINK.Text = ""
        cbYILLIKIZINK.SelectedIndex = -1
        cbYILLIKIZINS.Text = ""
        cbYILLIKIZINS.SelectedIndex = -1

        cbAYARG.Text = ""
        cbAYARG.SelectedIndex = -1
        cbAYARK.Text = ""
        cbAYARK.SelectedIndex = -1
        cbAYARS.Text = ""
        cbAYARS.SelectedIndex = -1

        cbOTOCOMBOG.Text = ""
        cbOTOCOMBOG.SelectedIndex = -1
        cbOTOCOMBOK.Text = ""
        cbOTOCOMBOK.SelectedIndex = -1
        cbOTOCOMBOS.Text = ""
        cbOTOCOMBOS.SelectedIndex = -1

        cbOTOCOMBOG.Text = ""
        cbOTOCOMBOG.SelectedIndex = -1
        cbOTOCOMBOK.Text = ""
        cbOTOCOMBOK.SelectedIndex = -1
        cbOTOCOMBOS.Text = ""
        cbOTOCOMBOS.SelectedIndex = -1

        cbKULLANICIG.Text = ""
        cbKULLANICIG.SelectedIndex = -1
        cbKULLANICIK.Text = ""
        cbKULLANICIK.SelectedIndex = -1
        cbKULLANICIS.Text = ""
        cbKULLANICIS.SelectedIndex = -1

        cbRAPORG.Text = ""
        cbRAPORG.SelectedIndex = -1
        cbRAPORK.Text = ""
        cbRAPORK.SelectedIndex = -1
        cbRAPORS.Text = ""
        cbRAPORS.SelectedIndex = -1

    End Sub

    ''' <summary>
    ''' Adds a user with only a name and password; no permission columns are written here, so they
    ''' are set afterwards through menuDEGISTIR. The checks run in a fixed order: Demo session,
    ''' permission flag, apostrophes, empty fields, then the reserved name Demo. Each failing check
    ''' shows a message and leaves before any connection is made.
    ''' </summary>
    Private Sub menuEKLE_Click(sender As Object, e As EventArgs) Handles menuEKLE.Click

        If FRM00.StatusUSER.Text = "Demo" Then
            MsgBox("Ücretsiz kullanımda aktif değildir.", MsgBoxStyle.Information, "Demo")
            Exit Sub
        End If


        If yetkikullanicikaydet = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If

        ' Names containing an apostrophe are refused here, and passwords a few lines below. As a
        ' result, the Replace calls in the INSERT never find an apostrophe to change.
        If InStr(cbADI.Text, "'") > 0 Then
            MsgBox("Geçersiz karakter kullandınız!", MsgBoxStyle.Exclamation, "Hata!")
            cbADI.Select()
            Exit Sub
        End If


        If InStr(txtSIFRE.Text, "'") > 0 Then
            MsgBox("Geçersiz karakter kullandınız!", MsgBoxStyle.Exclamation, "Hata!")
            txtSIFRE.Select()
            Exit Sub
        End If

        If cbADI.Text = "" Then
            MsgBox("Kullanıcı adı boş olamaz!", MsgBoxStyle.Exclamation, "Kayıt yapılamaz!")
            cbADI.Select()
            Exit Sub
        End If

        If txtSIFRE.Text = "" Then
            MsgBox("Kullanıcı şifresi boş olamaz!", MsgBoxStyle.Exclamation, "Kayıt yapılamaz!")
            txtSIFRE.Select()
            Exit Sub
        End If

        If cbADI.Text = "Demo" Then
            MsgBox("Kullanıcı adı Demo olamaz!", MsgBoxStyle.Exclamation, "Kayıt yapılamaz!")
            cbADI.Select()
            Exit Sub
        End If

        Dim sq As Object
        Dim YETKIEKLE As String

        Dim XADI As Object

        ' From here on, any runtime error jumps to Yetki_Hatavar, which reports Err.Number and
        ' Err.Description and closes rs and cn.
        On Error GoTo Yetki_Hatavar

        ' Keeps the typed name, because AcilistaYukle later rebinds cbADI and resets its
        ' selection; the saved name is written back after the refill.
        XADI = cbADI.Text

        Call BAGLAN()

        sq = "SELECT KULLANICI FROM tbl99YETKI WHERE KULLANICI='" & cbADI.Text & "'"
        ' A nonzero record count means the name already exists. That path closes rs and cn itself
        ' and exits before the INSERT.
        rs.open(sq, cn, 1)

        If rs.recordcount > 0 Then
            MsgBox("Bu Kullanıcı zaten kayıtlıdır! Farklı bir isim yazıp tekrar deneyin." + vbCrLf + "Yetki ayarları için Değiştir menüsünü kullanın.", MsgBoxStyle.Exclamation, "Kayıt ekleme işlemi yapılamaz!")
            On Error Resume Next

            rs.close()
            cn.close()
            Exit Sub
        End If
        ' The recordset is closed so it can be opened again to run the INSERT.
        rs.close()

        YETKIEKLE = "INSERT INTO tbl99YETKI (KULLANICI,SIFRE) VALUES (" + "'" + Replace(cbADI.Text, "'", "`") + "','" +
            Replace(txtSIFRE.Text, "'", "`") + "')"
        ' Opening the recordset with an INSERT statement executes it; no rows come back.
        rs.Open(YETKIEKLE, cn)

        MsgBox("Kayıt eklendi." + vbCrLf + "Lütfen kullancıyı seçip, yetki ayarlarını yapınız.", MsgBoxStyle.Information, "İşlem tamam.")

        ' Success jumps over the error block to the normal cleanup.
        GoTo Yetki_Hatagec
' The error path only reports and closes. It leaves cbADI in DropDown style and does not refresh
' the list.
Yetki_Hatavar:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata:" + CStr(Err.Number) + " - kayıt sorunu oluştu:")
        On Error Resume Next
        rs.close()
        cn.close()

        Exit Sub
' After rs and cn are closed and released, the form is cleared and the list rebuilt so the new
' name appears. The saved name is then put back, and DropDownList again limits cbADI to names in
' the list.
Yetki_Hatagec:
        On Error Resume Next
        rs.close()
        rs = Nothing
        cn.close()
        cn = Nothing

        Call YetkiFormunuTemizle()

        Call AcilistaYukle()

        cbADI.Text = XADI
        cbADI.DropDownStyle = ComboBoxStyle.DropDownList

    End Sub

    ''' <summary>
    ''' Loads the selected user's row and copies each permission column into its combo. The form is
    ''' cleared first, and On Error Resume Next is set before the reads. Any read that fails, such
    ''' as a missing column, a null value or no matching row, therefore only skips that one field
    ''' and leaves it blank.
    ''' </summary>
    Private Sub cbGETIR_Click(sender As Object, e As EventArgs) Handles cbGETIR.Click

        If yetkikullanicigor = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If


        If cbADI.Text = "" Then
            MsgBox("Kullanıcı seçilmedi.", MsgBoxStyle.Exclamation, "Yetki gösterilemiyor.")
            Exit Sub
        End If

        Call YetkiFormunuTemizle()


        Call BAGLAN()

        Dim YETKIGETIR As Object

        ' Apostrophes in the name are doubled so the SQL literal stays whole; for example, a'b
        ' becomes 'a''b'.
        YETKIGETIR = "SELECT * FROM tbl99YETKI WHERE KULLANICI='" & Replace(cbADI.Text, "'", "''") & "'"
        rs.Open(YETKIGETIR, cn)

        On Error Resume Next
        cbYETKIgiris.Text = rs("LOGIN").value
        cbENVANTERG.Text = rs("ENVANTERGOR").value
        cbENVANTERK.Text = rs("ENVANTERKAYDET").value
        cbENVANTERS.Text = rs("ENVANTERSIL").value
        cbKISIZIMMETG.Text = rs("KISIZIMMETGOR").value
        cbKISIZIMMETK.Text = rs("KISIZIMMETKAYDET").value
        cbKISIZIMMETS.Text = rs("KISIZIMMETSIL").value

        cbKISIBORDROG.Text = rs("KISIBORDROGOR").value
        cbKISIBORDROK.Text = rs("KISIBORDROKAYDET").value
        cbKISIBORDROS.Text = rs("KISIBORDROSIL").value

        cbPERSONELG.Text = rs("PERSONELGOR").value
        cbPERSONELK.Text = rs("PERSONELKAYDET").value
        cbPERSONELS.Text = rs("PERSONELSIL").value

        cbYILLIKIZING.Text = rs("YILLIKIZINGOR").value
        cbYILLIKIZINK.Text = rs("YILLIKIZINKAYDET").value
        cbYILLIKIZINS.Text = rs("YILLIKIZINSIL").value

        cbAYARG.Text = rs("AYARGOR").value
        cbAYARK.Text = rs("AYARKAYDET").value
        cbAYARS.Text = rs("AYARSIL").value

        cbOTOCOMBOG.Text = rs("AYAROTOALANGOR").value
        cbOTOCOMBOK.Text = rs("AYAROTOALANKAYDET").value
        cbOTOCOMBOS.Text = rs("AYAROTOALANSIL").value

        cbKULLANICIG.Text = rs("AYARKULLANICIGOR").value
        cbKULLANICIK.Text = rs("AYARKULLANICIKAYDET").value
        cbKULLANICIS.Text = rs("AYARKULLANICISIL").value

        cbRAPORG.Text = rs("RAPORGOR").value
        cbRAPORK.Text = rs("RAPORKAYDET").value
        cbRAPORS.Text = rs("RAPORSIL").value

        rs = Nothing
        cn.close()
        cn = Nothing
    End Sub

    ''' <summary>
    ''' Writes every permission combo to the selected user's row in a single UPDATE. The Admin
    ''' account is refused regardless of letter case, so "ADMIN" and "admin" are both stopped.
    ''' Answering No to the confirmation ends the handler before BAGLAN runs.
    ''' </summary>
    Private Sub menuDEGISTIR_Click(sender As Object, e As EventArgs) Handles menuDEGISTIR.Click

        If FRM00.StatusUSER.Text = "Demo" Then
            MsgBox("Ücretsiz kullanımda aktif değildir.", MsgBoxStyle.Information, "Demo")
            Exit Sub
        End If


        If yetkikullanicikaydet = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If


        If cbADI.Text = "" Then
            MsgBox("Yetki ayarı için kullanıcı seçilmedi!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If

        If cbADI.Text.Equals("Admin", StringComparison.OrdinalIgnoreCase) Then
            MsgBox("Admin yetkileri değiştirilemez!", MsgBoxStyle.Critical, "Admin yetkileri değiştirilemez!")
            Exit Sub
        End If

        If MsgBox(cbADI.Text + " adlı kullanıcının yetkilerini aşağıdaki gibi değiştirmek istiyor musunuz?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Yetki değişikliği?") = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim YETKIDEGISTIR As Object

        On Error GoTo Yetki_Hatavar
        Call BAGLAN()

        ' Each column takes its combo's current Text, including empty ones, so a field left blank
        ' is stored as an empty string. Loading the user with cbGETIR first keeps the existing
        ' values in place.
        YETKIDEGISTIR = "UPDATE tbl99YETKI SET LOGIN='" &
                        cbYETKIgiris.Text & "', ENVANTERGOR='" & cbENVANTERG.Text & "', ENVANTERKAYDET='" &
                        cbENVANTERK.Text &
                        "', ENVANTERSIL='" & cbENVANTERS.Text & "', KISIZIMMETGOR='" & cbKISIZIMMETG.Text &
                        "', KISIZIMMETKAYDET='" & cbKISIZIMMETK.Text & "', KISIZIMMETSIL='" & cbKISIZIMMETS.Text &
                        "', KISIBORDROGOR='" & cbKISIBORDROG.Text & "', KISIBORDROKAYDET='" & cbKISIBORDROK.Text &
                        "', KISIBORDROSIL='" &
                        cbKISIBORDROS.Text & "', PERSONELGOR='" & cbPERSONELG.Text & "', PERSONELKAYDET='" &
                        cbPERSONELK.Text & "', PERSONELSIL='" & cbPERSONELS.Text & "', YILLIKIZINGOR='" &
                        cbYILLIKIZING.Text & "', YILLIKIZINKAYDET='" & cbYILLIKIZINK.Text & "', YILLIKIZINSIL='" &
                        cbYILLIKIZINS.Text & "', AYARGOR='" & cbAYARG.Text & "', AYARKAYDET='" & cbAYARK.Text &
                        "', AYARSIL='" & cbAYARS.Text &
                        "', AYAROTOALANGOR='" & cbOTOCOMBOG.Text & "', AYAROTOALANKAYDET='" & cbOTOCOMBOK.Text &
                        "', AYAROTOALANSIL='" & cbOTOCOMBOS.Text &
                        "', AYARKULLANICIGOR='" & cbKULLANICIG.Text & "', AYARKULLANICIKAYDET='" & cbKULLANICIK.Text &
                        "', AYARKULLANICISIL='" & cbKULLANICIS.Text & "', RAPORGOR='" & cbRAPORG.Text &
                        "', RAPORKAYDET='" &
                        cbRAPORK.Text & "', RAPORSIL='" & cbRAPORS.Text & "' WHERE KULLANICI='" & Replace(cbADI.Text, "'", "''") & "'"

        ' Opening the recordset with the UPDATE statement executes it.
        rs.Open(YETKIDEGISTIR, cn)

        MsgBox("Yetkiler değiştirildi. Programdan çıkıp tekrar giriş yapılması gereklidir.", MsgBoxStyle.Information,
               "İşlem tamam.")

        ' Success skips the error block; only this path restores DropDownList on cbADI.
        GoTo Yetki_Hatagec
Yetki_Hatavar:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata:" + CStr(Err.Number) + " - Kişi yetki değiştirme sorunu oluştu:")
        On Error Resume Next
        rs.close()
        cn.close()

        Exit Sub
Yetki_Hatagec:
        On Error Resume Next
        rs.close()
        rs = Nothing
        cn.close()
        cn = Nothing

        cbADI.DropDownStyle = ComboBoxStyle.DropDownList

    End Sub

    ''' <summary>
    ''' Dispose closes the form and releases its controls, so this instance cannot be shown again.
    ''' </summary>
    Private Sub menuEXIT_Click(sender As Object, e As EventArgs) Handles menuEXIT.Click

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Deletes the selected user after confirmation. The Admin check, ignoring case, comes before
    ''' the empty-name check, and both come before any connection is made.
    ''' </summary>
    Private Sub menuSIL_Click(sender As Object, e As EventArgs) Handles menuSIL.Click

        If FRM00.StatusUSER.Text = "Demo" Then
            MsgBox("Ücretsiz kullanımda aktif değildir.", MsgBoxStyle.Information, "Demo")
            Exit Sub
        End If


        If yetkikullanicisil = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If


        If cbADI.Text.Equals("Admin", StringComparison.OrdinalIgnoreCase) Then
            MsgBox("Bu kullanıcı silinemez!", MsgBoxStyle.Critical, "Admin kullanıcısı silinemez!")
            Exit Sub
        End If

        If cbADI.Text = "" Then
            MsgBox("Silinecek kayıt seçilmedi!", MsgBoxStyle.Exclamation, "Silme işlemi yapılamıyor!")
            Exit Sub
        End If

        If MsgBox(cbADI.Text + " isimli kullanıcıyı silmek istediğinize emin misiniz?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Kayıt silinecek!") = MsgBoxResult.No Then
            Exit Sub
        End If


        Dim YETKISIL As Object

        Call BAGLAN()
        On Error GoTo Yetki_Hatavar

        YETKISIL = "DELETE * FROM tbl99YETKI WHERE KULLANICI='" & Replace(cbADI.Text, "'", "''") & "'"
        rs.Open(YETKISIL, cn)

        ' Once the DELETE has run, errors during cleanup are skipped. The list is then rebuilt so
        ' the deleted name disappears, and the fields are cleared.
        On Error Resume Next
        rs = Nothing
        cn.close()
        cn = Nothing

        MsgBox("Kullanıcı silindi.", MsgBoxStyle.Information, "İşlem tamam.")

        Call AcilistaYukle()
        Call YetkiFormunuTemizle()

        cbADI.DropDownStyle = ComboBoxStyle.DropDownList
        Exit Sub
' Reached only through errors raised after On Error GoTo is set; the list and fields are left as
' they were.
Yetki_Hatavar:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata:" + CStr(Err.Number) + " - Kullanıcı silme sorunu oluştu:")
        On Error Resume Next
        rs.close()
        cn.close()

    End Sub

    ''' <summary>
    ''' Changes the password of the name in cbADI. Only the user shown as signed in on FRM00 as
    ''' Admin, or the same user as cbADI.Text, may do this. Passwords with an apostrophe are
    ''' refused, so the password is placed into the statement unchanged.
    ''' </summary>
    Private Sub cmdSIFREDEGIS_Click(sender As Object, e As EventArgs) Handles cmdSIFREDEGIS.Click

        If FRM00.StatusUSER.Text = "Demo" Then
            MsgBox("Ücretsiz kullanımda aktif değildir.", MsgBoxStyle.Information, "Demo")
            Exit Sub
        End If


        If yetkikullanicikaydet = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If


        If txtSIFRE.Text = "" Then
            MsgBox("Şifre boş olamaz!", MsgBoxStyle.Exclamation, "Şifre değiştirme yapılamaz!")
            Exit Sub
        End If

        If InStr(txtSIFRE.Text, "'") > 0 Then
            MsgBox("Şifrede yasaklı karakter kullandınız. Lütfen farklı bir şifre deneyin!", MsgBoxStyle.Exclamation, "Dikkat!")
            Exit Sub
        End If


        ' The Then branch is empty, so passing either comparison continues; any other signed-in
        ' user gets a message and the handler exits.
        If FRM00.StatusUSER.Text = "Admin" Or FRM00.StatusUSER.Text = cbADI.Text Then
        Else
            MsgBox("Bu kullanıcı için şifre değiştirme yetkiniz yoktur.", MsgBoxStyle.Exclamation, "Lütfen yöneticiniz ile görüşün!")
            Exit Sub
        End If

        If MsgBox(cbADI.Text + " adlı kullanıcının şifresini değiştirmek istiyor musunuz?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Şifre değişikliği?") = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim SIFREDEGISTIR As Object

        On Error GoTo Yetki_Hatavar
        Call BAGLAN()

        ' Only the name in WHERE gets its apostrophes doubled, because the password cannot contain
        ' one after the check above.
        SIFREDEGISTIR = "UPDATE tbl99YETKI SET SIFRE='" &
                        txtSIFRE.Text & "' WHERE KULLANICI='" & Replace(cbADI.Text, "'", "''") & "'"
        rs.Open(SIFREDEGISTIR, cn)

        MsgBox("Şifre değiştirildi.", MsgBoxStyle.Information, "İşlem tamam.")

        GoTo Yetki_Hatagec
Yetki_Hatavar:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata:" + CStr(Err.Number) + " - Kullanıcı şifre değiştirme sorunu oluştu:")
        On Error Resume Next
        rs.close()
        cn.close()

        Exit Sub
' Normal cleanup after a successful change; the combo style and list are left as they were.
Yetki_Hatagec:
        On Error Resume Next
        rs.close()
        rs = Nothing
        cn.close()
        cn = Nothing

    End Sub
End Class
