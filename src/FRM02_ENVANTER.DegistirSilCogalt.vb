' Edits, deletes and bulk-copies rows of tbl02ASSET using the values in the form's controls, opens
' a product's invoice file, and fills the firm, brand, model and definition combo boxes with the
' distinct values already stored in the table. Edit and copy bind positional OleDb parameters on
' the shared connection con, which VeritabaninaBaglan prepares, while delete runs a built
' statement through rs and cn after BAGLAN. Every write is gated by a permission flag, where only
' the text "Hayır" blocks it, and is followed by closing the connection. After a write, the form
' is either cleared or the search is rerun through cmdARAA.PerformClick, so the list matches the
' table.
Imports System.IO
Partial Public Class FRM02_ENVANTER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Overwrites every column of the row whose ID is in lblID with the current control values,
    ''' then closes the connection, logs and clears the product fields. If lblID is empty, CDbl
    ''' raises at the ID parameter, and control goes to hata before anything is executed.
    ''' </summary>
    Private Sub menuDEGISTIR_Click(sender As Object, e As EventArgs) Handles menuDEGISTIR.Click
        '///SQL->KAYIT DEĞİŞTİR (UPDATE)
        If yetkienvanterkaydet = "Hayır" Then
            '///YETKİ YOKSA
            MsgBox("Yetkiniz yok!", vbExclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        '//////////////////////////////////////////////////////////////////////////////////////////////////////DEĞİŞTİRİLECEK ÜRÜN SEÇİLİ!
        '///ÜRÜN DEĞİŞTİRMEK MI İSTİYORSUN?
        Dim valCEVAP As Object
        valCEVAP = MsgBox("Seçili ürünü değiştirmek istediğinize emin misiniz?", vbQuestion + vbYesNo, cbSERINO.Text & " seri nolu ürün seçili!")
        ' The box offers only Yes and No, so anything other than No goes on to the update.
        If valCEVAP = vbNo Then Exit Sub

        '////////////////////////////////////////////////////////////////////////////////////////////değiştirme başlıyor...
        '//TARİH FORMATLARINI KISALT..
        Dim VALfaturatarihi As Date = FormatDateTime(dtpFATURA.Value, vbShortDate)
        Dim VALgarantibitissatarihi As Date = FormatDateTime(dtpGARANTI.Value, vbShortDate)
        '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        Dim VALteslimtarihi As Date = FormatDateTime(dtpTESLIM.Value, vbShortDate)
        Dim VALsonkullanmatarihi As Date = FormatDateTime(dtpSONKULLANMA.Value, vbShortDate)

        Dim sSQL As String
        On Error GoTo hata
        ' OleDb binds "?" placeholders by position, not by the names given to AddWithValue, so the
        ' order of the calls below must match this column list, with ID added last for the WHERE
        ' clause.
        sSQL = "UPDATE tbl02ASSET SET BARKOD=?, SERI_NO=?, ALINDIGI_FIRMA=?, FATURA_NO=?, FATURA_TARIHI=?, GARANTI_BITIS_TARIHI=?, URUN_BEDELI=?, FATURA_LINKI=?, MARKA=?, MODEL=?, KATEGORI=?, ALTKATEGORI=?, TANIM=?, ACIKLAMA=?, GORSEL_LINKI=?, KISI_ID=?, ADI=?, TC_NO=?, TESLIM_TARIHI=?, SONKULLANMA_TARIHI=?, ZIMMET_TURU=?, ISLEM_YAPAN=?, ISLEM_SAATI=? WHERE ID=?"
        VeritabaninaBaglan()
        Dim cmdDEGISTIR As New OleDb.OleDbCommand(sSQL, con)
        cmdDEGISTIR.Parameters.AddWithValue("@BARKOD", cbBARKOD.Text)
        cmdDEGISTIR.Parameters.AddWithValue("@SERI_NO", cbSERINO.Text)
        cmdDEGISTIR.Parameters.AddWithValue("@ALINDIGI_FIRMA", cmFIRMA.Text)
        cmdDEGISTIR.Parameters.AddWithValue("@FATURA_NO", txtFATURA.Text)
        ' CStr turns the date into text in the current culture's short format, so that text is
        ' what reaches the column.
        cmdDEGISTIR.Parameters.AddWithValue("@FATURA_TARIHI", CStr(VALfaturatarihi))
        cmdDEGISTIR.Parameters.AddWithValue("@GARANTI_BITIS_TARIHI", CStr(VALgarantibitissatarihi))
        cmdDEGISTIR.Parameters.AddWithValue("@URUN_BEDELI", txtURUNBEDELI.Text)
        cmdDEGISTIR.Parameters.AddWithValue("@FATURA_LINKI", txtFATURALINKI.Text)
        cmdDEGISTIR.Parameters.AddWithValue("@MARKA", cbMARKA.Text)
        cmdDEGISTIR.Parameters.AddWithValue("@MODEL", cbMODEL.Text)
        cmdDEGISTIR.Parameters.AddWithValue("@KATEGORI", cbKATEGORI.Text)
        cmdDEGISTIR.Parameters.AddWithValue("@ALTKATEGORI", cbALTKATEGORI.Text)
        cmdDEGISTIR.Parameters.AddWithValue("@TANIM", cbURUNTANIM.Text)
        ' Single quotes in the note are stored as backticks.
        cmdDEGISTIR.Parameters.AddWithValue("@ACIKLAMA", Replace(txtACIKLAMA.Text, "'", "`"))
        cmdDEGISTIR.Parameters.AddWithValue("@GORSEL_LINKI", txtRESIMLINKI.Text)
        ' An empty label, a name that is no personnel record, is stored as Null.
        cmdDEGISTIR.Parameters.AddWithValue("@KISI_ID", IIf(lblKISIID.Text = "", DBNull.Value, Val(lblKISIID.Text)))
        cmdDEGISTIR.Parameters.AddWithValue("@ADI", cbPERS_ADI.Text)
        cmdDEGISTIR.Parameters.AddWithValue("@TC_NO", txtPERS_TC.Text)
        cmdDEGISTIR.Parameters.AddWithValue("@TESLIM_TARIHI", CStr(VALteslimtarihi))
        cmdDEGISTIR.Parameters.AddWithValue("@SONKULLANMA_TARIHI", CStr(VALsonkullanmatarihi))
        cmdDEGISTIR.Parameters.AddWithValue("@ZIMMET_TURU", cbZIMMETTUR.Text)
        ' The editor is recorded as Windows user name and computer name joined by a slash, and the
        ' edit time as general-date text from Now.
        cmdDEGISTIR.Parameters.AddWithValue("@ISLEM_YAPAN", Environ("username") & "/" & Environ("COMPUTERNAME"))
        cmdDEGISTIR.Parameters.AddWithValue("@ISLEM_SAATI", FormatDateTime(Now, vbGeneralDate))
        cmdDEGISTIR.Parameters.AddWithValue("@ID", CDbl(lblID.Text))
        ' Opens con only when VeritabaninaBaglan left it closed, because calling Open on an
        ' already open OleDbConnection throws.
        If con.State <> ConnectionState.Open Then con.Open()
        cmdDEGISTIR.ExecuteNonQuery()
        MsgBox("Kayıt değiştirildi.", vbInformation, "İşlem tamam.")
        ' Jumps over the error block, so LogKaydet and TemizleURUN run only after a successful
        ' update; the error path just reports and closes.
        GoTo tamam
hata:
        ' Err.Number goes into the title and Err.Description into the body; the form keeps its
        ' values so the user can retry.
        MsgBox(Err.Description, vbExclamation, "Hata:" & Err.Number & " - envanter kayıt değiştirme sorunu oluştu:")
        On Error Resume Next
        con.Close()
        Exit Sub
tamam:
        On Error Resume Next
        cmdDEGISTIR = Nothing
        con.Close()
        LogKaydet()
        TemizleURUN()
    End Sub
    ''' <summary>
    ''' Deletes the row whose ID is in lblID after a permission check, a selection check and a
    ''' Yes/No confirmation that names the holder and the serial number. It then resets every field
    ''' by hand and reruns the search.
    ''' </summary>
    Private Sub menuSIL_Click(sender As Object, e As EventArgs) Handles menuSIL.Click
        '///SQL->KAYIT SİL (DELETE * FROM)
        If yetkienvantersil = "Hayır" Then
            '///YETKİ YOKSA
            MsgBox("Yetkiniz yok!", vbExclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        '//////////////////////////////////////////////////////////////////////////////////////////////////////SİLİNECEK ÜRÜN SEÇİLİ!
        If lblID.Text = "" Then
            '///SİLİNECEK ÜRÜN SEÇİLMEMİŞSE
            MsgBox("Silinecek kayıt seçilmedi!", vbExclamation, "Silme işlemi yapılamıyor!")
            Exit Sub
        End If
        '//////////////////////////////////////////////////////////////////////////////////////////////////////ÜRÜN SİLMEK MI İSTİYORSUN?
        Dim valCEVAP As Object
        valCEVAP = MsgBox(cbPERS_ADI.Text & " adına kayıtlı görünen, " & vbCrLf & cbSERINO.Text & " seri nolu ürünü silmek istediğinize emin misiniz?", vbQuestion + vbYesNo, "Ürün silinecek!")
        If valCEVAP = vbNo Then Exit Sub

        '////////////////////////////////////////////////////////////////////////////////////////////silme başlıyor...
        Dim sSQL As Object
        BAGLAN()
        '///önce data kısmını
        sSQL = "DELETE * FROM tbl02ASSET WHERE ID=" & CDbl(lblID.Text)
        rs.open(sSQL, cn)

        ' From here on, cleanup errors are ignored so the success message and the form reset
        ' always run.
        On Error Resume Next
        '///sonra tablodaki connect kısmını
        rs = Nothing
        cn.close()
        cn = Nothing

        MsgBox("Ürün silindi.", vbInformation, "İşlem tamam.")
        '////////////////////////////////////////////////////////////////////////////////////////////silme işlemi tamamlandı...

        lblID.Text = ""
        '//ÜRÜN ŞASİSİ
        cbBARKOD.Text = ""
        cbSERINO.Text = ""
        cmFIRMA.Text = ""
        txtFATURA.Text = ""
        ' Date pickers with no real value are reset to 1 January 1900, while the delivery picker
        ' below resets to today.
        dtpFATURA.Value = FormatDateTime("01.01.1900", vbShortDate)
        dtpGARANTI.Value = FormatDateTime("01.01.1900", vbShortDate)
        txtURUNBEDELI.Text = ""
        txtFATURALINKI.Text = ""
        '//ÜRÜNÜN TIPI KARTLARI
        cbMARKA.Text = ""
        cbMODEL.Text = ""
        cbKATEGORI.Text = ""
        cbALTKATEGORI.Text = ""
        cbURUNTANIM.Text = ""
        txtACIKLAMA.Text = ""
        txtRESIMLINKI.Text = ""
        '///ÜRÜNÜN KULLANICI BİLGİLERİ
        cbPERS_ADI.Text = ""
        txtPERS_TC.Text = ""
        dtpTESLIM.Value = FormatDateTime(Now, vbShortDate)
        dtpSONKULLANMA.Value = FormatDateTime("01.01.1900", vbShortDate)
        cbZIMMETTUR.Text = ""
        txtDEPARTMAN.Text = ""
        txtUNVAN.Text = ""
        '///KAYIT İŞLEMLERİ
        lblUSER.Text = ""
        lblISLEMSAATI.Text = ""

        ' The image is cleared last; the search that follows rebuilds the list without the deleted
        ' row.
        PictureBox1.Image = Nothing

        '/////ARAMA İŞLEMİ...
        cmdARAA.PerformClick()
    End Sub
    ''' <summary>
    ''' Opens the product's invoice with the program the shell associates with its file type.
    ''' </summary>
    Private Sub lblFATURAAC_Click(sender As Object, e As EventArgs) Handles lblFATURAAC.Click
        '///ÜRÜN FATURASINI AÇICAK!
        If txtFATURALINKI.Text = "" Then
            MsgBox("Bu ürün için geçerli bir FATURA linki girilmemiş!", vbExclamation, "Fatura bulunamadı!")
            Exit Sub
        End If
        Dim sPATH
        ' The invoice link is a full path, or a file name under this fixed folder.
        sPATH = DosyaYolu("C:\IXRIZA\_FATURALAR\", txtFATURALINKI.Text)

        ' A link that resolves to a missing file gets the same message as an empty link.
        If File.Exists(sPATH) Then
            Process.Start(sPATH)
        Else
            MsgBox("Bu ürün için geçerli bir FATURA linki girilmemiş!", vbExclamation, "Fatura bulunamadı!")
        End If
    End Sub
    ''' <summary>
    ''' Pressing Enter in the search box runs the same search as the button.
    ''' </summary>
    Private Sub txtARA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtARA.KeyPress
        '//////////////////////////////////////////////////////////////////////////////////////////////////////////enterHARFİ
        If e.KeyChar = ControlChars.Cr Then
            cmdARAA.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Loads the distinct purchase firms into cmFIRMA; GROUP BY on the single column yields one row
    ''' per value. DataAdapter.Fill opens the connection itself when it is closed and closes it
    ''' again, and the Close at the end covers the case where it was already open.
    ''' </summary>
    Private Sub lblFIRMAYUKLE_Click(sender As Object, e As EventArgs) Handles lblFIRMAYUKLE.Click
        VeritabaninaBaglan()
        Dim veriKomutu As New OleDb.OleDbCommand("SELECT ALINDIGI_FIRMA FROM tbl02ASSET GROUP BY ALINDIGI_FIRMA", con)
        Dim data_Adaptoru As New OleDb.OleDbDataAdapter(veriKomutu)
        Dim dtset As New DataSet
        data_Adaptoru.Fill(dtset, "tblASSET")
        cmFIRMA.DataSource = dtset.Tables("tblASSET")
        cmFIRMA.DisplayMember = "ALINDIGI_FIRMA"
        On Error Resume Next
        veriKomutu = Nothing
        data_Adaptoru = Nothing
        dtset = Nothing
        con.Close()
    End Sub
    ''' <summary>
    ''' Same pattern as the firm loader, for distinct brands in cbMARKA.
    ''' </summary>
    Private Sub lblMARKAYUKLE_Click(sender As Object, e As EventArgs) Handles lblMARKAYUKLE.Click
        VeritabaninaBaglan()
        Dim veriKomutu As New OleDb.OleDbCommand("SELECT MARKA FROM tbl02ASSET GROUP BY MARKA", con)
        Dim data_Adaptoru As New OleDb.OleDbDataAdapter(veriKomutu)
        Dim dtset As New DataSet
        data_Adaptoru.Fill(dtset, "tblASSET")
        cbMARKA.DataSource = dtset.Tables("tblASSET")
        cbMARKA.DisplayMember = "MARKA"
        On Error Resume Next
        veriKomutu = Nothing
        data_Adaptoru = Nothing
        dtset = Nothing
        con.Close()
    End Sub
    ''' <summary>
    ''' Same pattern, for distinct models in cbMODEL.
    ''' </summary>
    Private Sub lblMODELYUKLE_Click(sender As Object, e As EventArgs) Handles lblMODELYUKLE.Click
        VeritabaninaBaglan()
        Dim veriKomutu As New OleDb.OleDbCommand("SELECT MODEL FROM tbl02ASSET GROUP BY MODEL", con)
        Dim data_Adaptoru As New OleDb.OleDbDataAdapter(veriKomutu)
        Dim dtset As New DataSet
        data_Adaptoru.Fill(dtset, "tblASSET")
        cbMODEL.DataSource = dtset.Tables("tblASSET")
        cbMODEL.DisplayMember = "MODEL"
        On Error Resume Next
        veriKomutu = Nothing
        data_Adaptoru = Nothing
        dtset = Nothing
        con.Close()
    End Sub
    ''' <summary>
    ''' Same pattern, for distinct product definitions in cbURUNTANIM.
    ''' </summary>
    Private Sub lblTANIMYUKLE_Click(sender As Object, e As EventArgs) Handles lblTANIMYUKLE.Click
        VeritabaninaBaglan()
        Dim veriKomutu As New OleDb.OleDbCommand("SELECT TANIM FROM tbl02ASSET GROUP BY TANIM", con)
        Dim data_Adaptoru As New OleDb.OleDbDataAdapter(veriKomutu)
        Dim dtset As New DataSet
        data_Adaptoru.Fill(dtset, "tblASSET")
        cbURUNTANIM.DataSource = dtset.Tables("tblASSET")
        cbURUNTANIM.DisplayMember = "TANIM"
        On Error Resume Next
        veriKomutu = Nothing
        data_Adaptoru = Nothing
        dtset = Nothing
        con.Close()
    End Sub
    ''' <summary>
    ''' Inserts a user-chosen number of copies of the shown product as depot stock. The checks run
    ''' in this order: the demo account is refused first, then missing permission, then an empty
    ''' serial or definition. Each rejection ends the handler before any database work.
    ''' </summary>
    Private Sub menuCOGALT_Click(sender As Object, e As EventArgs) Handles menuCOGALT.Click
        '/////////DEMO KONTROLÜ
        If FRM00.StatusUSER.Text = "Demo" Then
            MsgBox("Ücretsiz kullanımda aktif değildir.", vbInformation, "Demo")
            Exit Sub
        End If
        '/////////////////////////////////////////////////////////////////////////////DEMO KONTROLÜ
        If yetkienvanterkaydet = "Hayır" Then
            '///YETKİ YOKSA
            MsgBox("Yetkiniz yok!", vbExclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        ' The serial is required because each copy's serial is built from it.
        If cbSERINO.Text = "" Then
            MsgBox("Seri no boş olamaz!", vbExclamation, "Kayıt yapılamaz!")
            cbSERINO.Select()
            Exit Sub
        End If
        If cbURUNTANIM.Text = "" Then
            MsgBox("Ürün tanım bilgisi boş olamaz!", vbExclamation, "Kayıt yapılamaz!")
            cbURUNTANIM.Select()
            Exit Sub
        End If

        Dim indDEGER As Integer
        Dim sDEGER As String
        ' The box starts at 0; Cancel returns an empty string, which IsNumeric rejects, so the
        ' operation is cancelled.
        sDEGER = InputBox("Kaç adet çoğaltılsın?", "Seçilen ürün DEPO stoğu olarak çoğaltılacak...", 0)
        If Not IsNumeric(sDEGER) Then
            MsgBox("İşlem iptal edildi.", vbExclamation, "İşlem iptal edildi.")
            Exit Sub
        End If
        ' Assigning the text to an Integer rounds fractions, so 2.5 becomes 2. Zero or a negative
        ' number cancels.
        indDEGER = sDEGER
        If indDEGER <= 0 Then
            MsgBox("İşlem iptal edildi.", vbExclamation, "İşlem iptal edildi.")
            Exit Sub
        End If
        If Not IsNumeric(indDEGER) Then
            MsgBox("İşlem iptal edildi.", vbExclamation, "İşlem iptal edildi.")
            Exit Sub
        End If

        Dim VALfaturatarihi As Date
        Dim VALgarantibitissatarihi As Date
        Dim VALteslimtarihi As Date
        Dim VALsonkullanmatarihi As Date
        Dim VALISLEMYAPAN As String

        Dim Sayac As Integer
        Dim sSQL As String
        ' Errors in any INSERT jump to hata.
        On Error GoTo hata
        VeritabaninaBaglan()
        ' One connection is opened before the loop and shared by every insert, then closed once at
        ' the end or in hata.
        If con.State <> ConnectionState.Open Then con.Open()
        ' Copy numbers start at 1, so for serial ABC and 3 copies the serials are ABC-Copy1,
        ' ABC-Copy2 and ABC-Copy3, and the barcodes get the same suffixes. Running the copy again
        ' on the same product produces the same suffixes again.
        For Sayac = 1 To indDEGER
            '//TARİH FORMATLARINI KISALT..
            VALfaturatarihi = FormatDateTime(dtpFATURA.Value, vbShortDate)
            VALgarantibitissatarihi = FormatDateTime(dtpGARANTI.Value, vbShortDate)
            VALteslimtarihi = FormatDateTime(dtpTESLIM.Value, vbShortDate)
            VALsonkullanmatarihi = FormatDateTime(dtpSONKULLANMA.Value, vbShortDate)
            VALISLEMYAPAN = Environ("username") & "/" & Environ("COMPUTERNAME")

            sSQL = "INSERT INTO tbl02ASSET (BARKOD" _
                 & ",SERI_NO" _
                 & ",ALINDIGI_FIRMA" _
                 & ",FATURA_NO" _
                 & ",FATURA_TARIHI" _
                 & ",GARANTI_BITIS_TARIHI" _
                 & ",URUN_BEDELI" _
                 & ",FATURA_LINKI" _
                 & ",MARKA" _
                 & ",MODEL" _
                 & ",KATEGORI" _
                 & ",ALTKATEGORI" _
                 & ",TANIM" _
                 & ",ACIKLAMA" _
                 & ",GORSEL_LINKI" _
                 & ",KISI_ID" _
                 & ",ADI" _
                 & ",TC_NO" _
                 & ",TESLIM_TARIHI" _
                 & ",SONKULLANMA_TARIHI" _
                 & ",ZIMMET_TURU" _
                 & ",ISLEM_YAPAN" _
                 & ",ISLEM_SAATI) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            ' A new command is built for each copy and disposed at the end of the pass, so
            ' parameters never pile up across iterations.
            Dim cmdCOGALT As New OleDb.OleDbCommand(sSQL, con)
            cmdCOGALT.Parameters.AddWithValue("@BARKOD", cbBARKOD.Text & "-Copy" & Sayac)
            cmdCOGALT.Parameters.AddWithValue("@SERI_NO", cbSERINO.Text & "-Copy" & Sayac)
            cmdCOGALT.Parameters.AddWithValue("@ALINDIGI_FIRMA", cmFIRMA.Text)
            cmdCOGALT.Parameters.AddWithValue("@FATURA_NO", txtFATURA.Text)
            cmdCOGALT.Parameters.AddWithValue("@FATURA_TARIHI", CStr(VALfaturatarihi))
            cmdCOGALT.Parameters.AddWithValue("@GARANTI_BITIS_TARIHI", CStr(VALgarantibitissatarihi))
            cmdCOGALT.Parameters.AddWithValue("@URUN_BEDELI", txtURUNBEDELI.Text)
            cmdCOGALT.Parameters.AddWithValue("@FATURA_LINKI", txtFATURALINKI.Text)
            cmdCOGALT.Parameters.AddWithValue("@MARKA", cbMARKA.Text)
            cmdCOGALT.Parameters.AddWithValue("@MODEL", cbMODEL.Text)
            cmdCOGALT.Parameters.AddWithValue("@KATEGORI", cbKATEGORI.Text)
            cmdCOGALT.Parameters.AddWithValue("@ALTKATEGORI", cbALTKATEGORI.Text)
            cmdCOGALT.Parameters.AddWithValue("@TANIM", cbURUNTANIM.Text)
            cmdCOGALT.Parameters.AddWithValue("@ACIKLAMA", Replace(txtACIKLAMA.Text, "'", "`"))
            cmdCOGALT.Parameters.AddWithValue("@GORSEL_LINKI", txtRESIMLINKI.Text)
            ' Copies are always assigned to the depot, whatever person the form shows: KISI_ID 1,
            ' "DEPO-YENİ" as name and TC_NO, and "DEPO" as assignment type.
            cmdCOGALT.Parameters.AddWithValue("@KISI_ID", CDbl(1))
            cmdCOGALT.Parameters.AddWithValue("@ADI", "DEPO-YENİ")
            cmdCOGALT.Parameters.AddWithValue("@TC_NO", "DEPO-YENİ")
            cmdCOGALT.Parameters.AddWithValue("@TESLIM_TARIHI", CStr(VALteslimtarihi))
            cmdCOGALT.Parameters.AddWithValue("@SONKULLANMA_TARIHI", CStr(VALsonkullanmatarihi))
            cmdCOGALT.Parameters.AddWithValue("@ZIMMET_TURU", "DEPO")
            cmdCOGALT.Parameters.AddWithValue("@ISLEM_YAPAN", VALISLEMYAPAN)
            cmdCOGALT.Parameters.AddWithValue("@ISLEM_SAATI", FormatDateTime(Now, vbGeneralDate))
            ' Each insert is committed on its own; if copy k fails, copies 1 to k-1 stay in the
            ' table and hata reports the error.
            cmdCOGALT.ExecuteNonQuery()
            ' Errors from Dispose are ignored, and the jump to hata is restored before the next
            ' insert.
            On Error Resume Next
            cmdCOGALT.Dispose()
            On Error GoTo hata
        Next
        On Error Resume Next
        con.Close()
        ' On success, the search is not rerun and the fields keep their values.
        MsgBox("Ürün çoğaltma işlemi tamamlandı.", vbInformation, "İşlem tamam.")
        Exit Sub
' After a failure, the handler closes the connection and reruns the search, so any copies already
' inserted show up in the list.
hata:
        MsgBox("Ürün kaydetme işlemi yapılamadı!" & vbNewLine & Err.Description, vbExclamation, "Hata : " & Err.Number)
        On Error Resume Next
        con.Close()
        cmdARAA.PerformClick()
    End Sub
    Private Sub lstURUNLER_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstURUNLER.SelectedIndexChanged

    End Sub
End Class
