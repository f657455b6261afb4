Partial Public Class FRM02_ENVANTER
    Inherits System.Windows.Forms.Form

#Region "FORM EVENTS"

    ''' <summary>
    ''' Blanks every product field so the form is ready for a new entry. menuDEGISTIR and menuEKLE
    ''' call it only after a successful save and log. Invoice, warranty and expiry dates get the
    ''' 1900-01-01 blank value, while the delivery date resets to today.
    ''' </summary>
    Private Sub TemizleURUN()
        lblID.Text = ""

        cbBARKOD.Text = ""
        cbSERINO.Text = ""
        cmFIRMA.Text = ""
        txtFATURA.Text = ""
        dtpFATURA.Value = FormatDateTime("01.01.1900", DateFormat.ShortDate)
        dtpGARANTI.Value = FormatDateTime("01.01.1900", DateFormat.ShortDate)
        txtURUNBEDELI.Text = ""
        txtFATURALINKI.Text = ""
        cbMARKA.Text = ""
        cbMODEL.Text = ""
        cbKATEGORI.Text = ""
        cbALTKATEGORI.Text = ""
        cbURUNTANIM.Text = ""
        txtACIKLAMA.Text = ""
        txtRESIMLINKI.Text = ""
        cbPERS_ADI.Text = ""
        txtPERS_TC.Text = ""
        dtpTESLIM.Value = FormatDateTime(Now(), DateFormat.ShortDate)
        dtpSONKULLANMA.Value = FormatDateTime("01.01.1900", DateFormat.ShortDate)
        cbZIMMETTUR.Text = ""
        txtDEPARTMAN.Text = ""
        txtUNVAN.Text = ""
        lblUSER.Text = ""
        lblISLEMSAATI.Text = ""
        PictureBox1.Image = Nothing
    End Sub

    Private Sub cbPERS_ADI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPERS_ADI.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Fills the personnel fields from tbl03PERSONEL by an exact full-name match, then picks the
    ''' assignment type from the name. An empty name leaves every field as it was.
    ''' </summary>
    Private Sub cbPERS_ADI_LostFocus(sender As Object, e As EventArgs) Handles cbPERS_ADI.LostFocus
        If cbPERS_ADI.Text = "" Then Exit Sub
        ' Errors are ignored from here on, so the closing steps and the type mapping below run
        ' even if the lookup fails.
        On Error Resume Next
        lblKISIID.Text = "" 'LABEL
        BAGLAN()
        ' Doubling apostrophes keeps a name inside one SQL literal, so O'Neil is sent as
        ' 'O''Neil'.
        rs.Open("SELECT KISI_ID,ADI_SOYADI,TC_NO,DEPARTMAN,UNVAN FROM tbl03PERSONEL WHERE ADI_SOYADI='" & Replace(cbPERS_ADI.Text, "'", "''") & "'", cn)

        If rs("ADI_SOYADI").value = Nothing Then
            txtPERS_TC.Text = "" 'TEXTBOX
            txtDEPARTMAN.Text = "" 'TEXTBOX
            txtUNVAN.Text = "" 'TEXTBOX
            lblKISIID.Text = "" 'LABEL
        Else
            txtPERS_TC.Text = rs("TC_NO").value 'TEXTBOX
            txtDEPARTMAN.Text = rs("DEPARTMAN").value 'TEXTBOX
            txtUNVAN.Text = rs("UNVAN").value 'TEXTBOX
            ' lblKISIID feeds KISI_ID in the insert, the update and the log. When it is empty,
            ' those statements store Null.
            lblKISIID.Text = rs("KISI_ID").value 'LABEL
        End If
        On Error Resume Next
        rs.Close()
        rs = Nothing
        cn.Close()
        cn = Nothing

        ' Placeholder holder names imply a fixed type. For example, DEPO-HURDA gives DEPO and
        ' SERVİSTE gives SERVİSTE. Any other name clears cbZIMMETTUR, and menuEKLE then refuses to
        ' save until a type is chosen.
        Select Case cbPERS_ADI.Text
            Case "DEPO-YENİ"
                cbZIMMETTUR.Text = "DEPO"
            Case "DEPO-KULLANILMIŞ"
                cbZIMMETTUR.Text = "DEPO"
            Case "DEPO-ARIZALI"
                cbZIMMETTUR.Text = "DEPO"
            Case "DEPO-HURDA"
                cbZIMMETTUR.Text = "DEPO"
            Case "BAĞIŞ YAPILDI"
                cbZIMMETTUR.Text = "BAĞIŞ"
            Case "ENVANTERDEN SİLİNDİ"
                cbZIMMETTUR.Text = "SİLİNDİ"
            Case "SATIŞ YAPILDI"
                cbZIMMETTUR.Text = "SATIŞ"
            Case "YEDEK PARÇA"
                cbZIMMETTUR.Text = "YEDEK PARÇA"
            Case "SERVİSTE"
                cbZIMMETTUR.Text = "SERVİSTE"
            Case Else : cbZIMMETTUR.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Insert order: demo row limit, permission, required fields, expiry rule, barcode and serial
    ''' duplicate checks, the INSERT, then LogKaydet and TemizleURUN. Any failed check exits before
    ''' anything is written.
    ''' </summary>
    Private Sub menuEKLE_Click(sender As Object, e As EventArgs) Handles menuEKLE.Click
        If FRM00.StatusUSER.Text = "Demo" Then
            BAGLAN()
            rs.Open("SELECT * FROM tbl02ASSET", cn, 1)
            ' In demo use the whole asset table is counted, and at 100 or more rows the new record
            ' is refused.
            If rs.recordcount >= 100 Then
                MsgBox("Ücretsiz kayıt sınırındasınız. Tam sürüm program için destek@program.example ile iletişime geçebilirsiniz. Teşekkürler.", vbExclamation, "Kişi ekleme işlemi yapılamaz!")
                On Error Resume Next
                rs.Close()
                rs = Nothing
                cn.Close()
                cn = Nothing
                Exit Sub
            End If
            On Error Resume Next
            rs.Close()
            rs = Nothing
            cn.Close()
            cn = Nothing
        End If

        ' The permission check runs after the demo limit, so a demo user at the limit sees the
        ' limit message first.
        If yetkienvanterkaydet = "Hayır" Then MsgBox("Yetkiniz yok!", vbExclamation, "İşlem yapılamaz!") : Exit Sub

        If cbSERINO.Text = "" Then MsgBox("Seri no boş olamaz!", vbExclamation, "Kayıt yapılamaz!") : cbSERINO.Select() : Exit Sub
        If cbURUNTANIM.Text = "" Then MsgBox("Ürün tanım bilgisi boş olamaz!", vbExclamation, "Kayıt yapılamaz!") : cbURUNTANIM.Select() : Exit Sub
        If cbZIMMETTUR.Text = "" Then MsgBox("Zimmet türü boş olamaz!", vbExclamation, "Kayıt yapılamaz!") : cbZIMMETTUR.Select() : Exit Sub

        Dim FMFATURATARIHI As Date
        Dim GARANTISONTARIH As Date
        Dim SONKULLANMA As Date
        Dim TESTARIH As Date
        'kayıt türünün son kullanmalı olmasına göre
        FMFATURATARIHI = FormatDateTime(dtpFATURA.Value, DateFormat.ShortDate)
        GARANTISONTARIH = FormatDateTime(dtpGARANTI.Value, DateFormat.ShortDate)
        TESTARIH = FormatDateTime(dtpTESLIM.Value, DateFormat.ShortDate)
        SONKULLANMA = FormatDateTime(dtpSONKULLANMA.Value, DateFormat.ShortDate)
        ' This overrides the line above. Only the expiry type keeps the picker date, and every
        ' other type stores the far-future date 01/01/9999, which is 1 January 9999 in VB's
        ' month-first literal.
        If cbZIMMETTUR.Text = "Son kullanma tarihli" Then SONKULLANMA = FormatDateTime(dtpSONKULLANMA.Value, DateFormat.ShortDate) Else SONKULLANMA = #01/01/9999#
        If cbZIMMETTUR.Text = "Son kullanma tarihli" Then
            ' An expiry date earlier than the delivery date cancels the save. An equal date is
            ' accepted.
            If dtpSONKULLANMA.Value < dtpTESLIM.Value Then MsgBox("Son kullanma tarihi, teslim tarihinden küçük olamaz!", vbExclamation, "Dikkat! İşlem yapılmayacak!") : Exit Sub
        End If

        ' Turns off the Resume Next set in the demo branch, so errors in the duplicate lookups are
        ' raised instead of skipped.
        On Error GoTo 0
        Dim sql As String
        Dim user As String
        user = Environ("username") & "/" & Environ("COMPUTERNAME")

        BAGLAN()
        ' An empty barcode is looked up as well, so it is refused whenever a stored row already
        ' has an empty barcode.
        rs.Open("SELECT BARKOD FROM tbl02ASSET WHERE BARKOD='" & Replace(cbBARKOD.Text, "'", "''") & "'", cn, 1)
        If rs.recordcount > 0 Then
            MsgBox("Bu Barkod numaralı ürün zaten kayıtlıdır!", vbExclamation, "Ürün ekleme işlemi yapılamaz!")
            On Error Resume Next
            rs.Close()
            rs = Nothing
            cn.Close()
            cn = Nothing
            Exit Sub
        End If
        ' Resume Next stays in force until hatavar is set below, so only close errors are meant to
        ' be skipped here.
        On Error Resume Next
        rs.Close()
        rs = Nothing
        cn.Close()
        cn = Nothing

        BAGLAN()
        rs.Open("SELECT SERI_NO FROM tbl02ASSET WHERE SERI_NO='" & Replace(cbSERINO.Text, "'", "''") & "'", cn, 1)
        If rs.recordcount > 0 Then
            MsgBox("Bu Seri numaralı ürün zaten kayıtlıdır!", vbExclamation, "Ürün ekleme işlemi yapılamaz!")
            On Error Resume Next
            rs.Close()
            rs = Nothing
            cn.Close()
            cn = Nothing
            Exit Sub
        End If
        On Error Resume Next
        rs.Close()
        rs = Nothing
        cn.Close()
        cn = Nothing

        BAGLAN()
        On Error GoTo hatavar
        ' Values are built into the SQL text, not passed as parameters. Apostrophes are doubled,
        ' except in the description, where they become backticks as in the update. Dates are
        ' turned into text in the current culture, and KISI_ID is either an unquoted number or
        ' Null.
        sql = "INSERT INTO tbl02ASSET " _
            & "(BARKOD,SERI_NO,ALINDIGI_FIRMA,FATURA_NO,FATURA_TARIHI,GARANTI_BITIS_TARIHI,URUN_BEDELI,FATURA_LINKI,MARKA,MODEL,KATEGORI,ALTKATEGORI,TANIM,ACIKLAMA,GORSEL_LINKI,KISI_ID,ADI,TC_NO,TESLIM_TARIHI,SONKULLANMA_TARIHI,ZIMMET_TURU,ISLEM_YAPAN,ISLEM_SAATI) " _
            & "VALUES (" _
            & "'" & Replace(cbBARKOD.Text, "'", "''") _
            & "','" & Replace(cbSERINO.Text, "'", "''") _
            & "','" & Replace(cmFIRMA.Text, "'", "''") _
            & "','" & Replace(txtFATURA.Text, "'", "''") _
            & "','" & FMFATURATARIHI _
            & "','" & GARANTISONTARIH _
            & "','" & Replace(txtURUNBEDELI.Text, "'", "''") _
            & "','" & Replace(txtFATURALINKI.Text, "'", "''") _
            & "','" & Replace(cbMARKA.Text, "'", "''") _
            & "','" & Replace(cbMODEL.Text, "'", "''") _
            & "','" & Replace(cbKATEGORI.Text, "'", "''") _
            & "','" & Replace(cbALTKATEGORI.Text, "'", "''") _
            & "','" & Replace(cbURUNTANIM.Text, "'", "''") _
            & "','" & Replace(txtACIKLAMA.Text, "'", "`") _
            & "','" & Replace(txtRESIMLINKI.Text, "'", "''") _
            & "'," & IIf(lblKISIID.Text = "", "Null", lblKISIID.Text) _
            & ",'" & Replace(cbPERS_ADI.Text, "'", "''") _
            & "','" & Replace(txtPERS_TC.Text, "'", "''") _
            & "','" & TESTARIH _
            & "','" & SONKULLANMA _
            & "','" & Replace(cbZIMMETTUR.Text, "'", "''") _
            & "','" & Replace(user, "'", "''") _
            & "','" & FormatDateTime(Now(), DateFormat.GeneralDate) _
            & "')"

        ' Running the INSERT through rs.Open means a failure jumps to hatavar, which skips logging
        ' and clearing.
        rs.Open(sql, cn)
        MsgBox("Kayıt eklendi.", vbInformation, "İşlem tamam.")

        On Error Resume Next
        rs.Close()
        rs = Nothing
        cn.Close()
        cn = Nothing

        ' The log must be written before TemizleURUN because it reads the same form fields. It
        ' opens its own connection through BAGLAN, so the one above is closed first.
        LogKaydet()
        TemizleURUN()
        Exit Sub

hatavar:
        MsgBox(Err.Description, vbExclamation, "Hata:" & Err.Number & " - envanter kayıt sorunu oluştu:")
        On Error Resume Next
        rs.Close()
        cn.Close()
        Exit Sub

    End Sub

    ''' <summary>
    ''' Appends one history row to tbl02ZIMMETLOG from the current form values. For example, ilkkisi
    ''' A, name B, TC 123 and type DEPO give "A adına kayıtlı iken B(123) kişisine DEPO
    ''' zimmetlenmiştir."
    ''' </summary>
    Private Sub LogKaydet()
        Dim sql As String
        Dim LOG As String
        LOG = ilkkisi & " adına kayıtlı iken " & cbPERS_ADI.Text & "(" & txtPERS_TC.Text & ") kişisine " & cbZIMMETTUR.Text & " zimmetlenmiştir."

        BAGLAN()
        On Error GoTo hatavar
        sql = "INSERT INTO tbl02ZIMMETLOG " _
            & "(BARKOD,SERI_NO,TANIM,KISI_ID,ADI,TC_NO,TESLIM_TARIHI,ZIMMET_TURU,ZIMMET_LOG,ISLEM_YAPAN,ISLEM_SAATI) " _
            & "VALUES ('" & Replace(cbBARKOD.Text, "'", "''") _
            & "','" & Replace(cbSERINO.Text, "'", "''") _
            & "','" & Replace(cbURUNTANIM.Text, "'", "''") _
            & "'," & IIf(lblKISIID.Text = "", "Null", lblKISIID.Text) _
            & ",'" & Replace(cbPERS_ADI.Text, "'", "''") _
            & "','" & Replace(txtPERS_TC.Text, "'", "''") _
            & "','" & FormatDateTime(dtpTESLIM.Value, DateFormat.ShortDate) _
            & "','" & Replace(cbZIMMETTUR.Text, "'", "''") _
            & "','" & Replace(LOG, "'", "''") _
            & "','" & Replace(kullanici2, "'", "''") _
            & "','" & Now _
            & "')"

        rs.Open(sql, cn)
        On Error Resume Next
        rs.Close()
        rs = Nothing
        cn.Close()
        cn = Nothing

        Exit Sub
' The error is handled here, so the caller still goes on to clear the form after a failed log
' write.
hatavar:
        MsgBox(Err.Description, vbExclamation, "Hata:" & Err.Number & " - envanter log kayıt sorunu oluştu:")
        On Error Resume Next
        rs.Close()
        rs = Nothing
        cn.Close()
        cn = Nothing
        Exit Sub


    End Sub

    Private Sub menuEXIT_Click(sender As Object, e As EventArgs) Handles menuEXIT.Click
        ' Disposing the form closes it and releases its controls.
        Me.Dispose()
    End Sub

#End Region

End Class
