' Saves a person to tbl03PERSONEL and lists people by name or TC number. The save handler
' validates the form and then either inserts a new row or updates the row whose KISI_ID is in
' txtID_USER. An empty txtID_USER means a new record; a filled one means an edit. Writes build SQL
' text and use the shared rs and cn objects opened by BAGLAN. Reads use positional OleDb
' parameters on con, opened by VeritabaninaBaglan, and bind a DataSet view to dgPERSONEL.
Imports System.Data.OleDb
Partial Public Class FRM02_KISILER
    Inherits System.Windows.Forms.Form
#Region "Kişi EKLE"

    ''' <summary>
    ''' Steps run in a fixed order: demo limit, permission, required fields, duplicate TC (new
    ''' records only), the write, and then the relist and reset. Every early exit closes rs and cn
    ''' before leaving.
    ''' </summary>
    Private Sub menuKAYDET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuKAYDET.Click
        ' The row limit applies only when the status label reads "Demo" and no ID is loaded, so
        ' editing an existing person is never blocked by the count.
        If FRM00.StatusUSER.Text = "Demo" And txtID_USER.Text = "" Then
            BAGLAN()
            'KAYIT SAYISI 50 KİŞİYİ AŞMIŞSA ****************************
            Dim tbl As Object
            tbl = "SELECT * FROM tbl03PERSONEL"
            rs.Open(tbl, cn, 1)
            ' The table is counted before the new row exists. For example, 49 rows let the save go
            ' on, while 50 or more stop it.
            If rs.recordcount >= 50 Then
                MsgBox("Ücretsiz kayıt sınırındasınız. Tam sürüm program için destek@ornek.example ile iletişime geçebilirsiniz. Teşekkürler.", vbExclamation, "Kişi ekleme işlemi yapılamaz!")
                ' Resume Next makes a failing close silent, so Exit Sub is still reached.
                On Error Resume Next
                rs.Close()
                cn.close
                Exit Sub
            End If
            ' Under the limit, this connection is closed because BAGLAN opens a fresh one further
            ' down.
            On Error Resume Next
            rs.Close()
            cn.CLOSE
        End If

        'KULLANICI İZNİ VARMI?
        If yetkiperskaydet = "Hayır" Then
            ' A "Hayır" permission value blocks inserts and updates alike, before any field is
            ' checked.
            MsgBox("Yetkiniz yok!", vbExclamation, "İşlem yapılamaz!")
            Exit Sub
        End If

        'GİRDİLER KONTROL EDİLİYOR***************************************************************************************
        If cbSTATU.Text = "" Or cbSTATU.Text = "(Seçiniz)" Then
            ' Checks run as status, then name, then TC. Each failure focuses the offending control
            ' and leaves before a connection is opened.
            MsgBox("Lütfen STATÜ seçiniz!", vbExclamation, "Kayıt yapılamaz!")
            cbSTATU.Select() : Exit Sub
        End If
        If cbPERS_ADI.Text = "" Then
            MsgBox("Personel adı boş olamaz!", vbExclamation, "Kayıt yapılamaz!")
            cbPERS_ADI.Select() : Exit Sub
        End If
        If txtPERS_TC.Text = "" Then
            MsgBox("Personel TC no olamaz!", vbExclamation, "Kayıt yapılamaz!")
            txtPERS_TC.Select() : Exit Sub
        End If
        'GİRDİLER KONTROL EDİLDİ******************************************************************************************

        On Error GoTo LogError
        ' FormatDateTime keeps only the short date, so the time of day from the pickers is
        ' dropped. Assigning its string back to a Date variable, and later concatenating that Date
        ' into SQL, both convert through the current culture's date format.
        Dim DogumTarih As Date
        Dim CikisTarih As Date
        Dim GirisTarih As Date
        GirisTarih = FormatDateTime(dtpGIRIS.Value, vbShortDate)
        CikisTarih = FormatDateTime(dtpCIKIS.Value, vbShortDate)
        DogumTarih = FormatDateTime(dtpDOGUM.Value, vbShortDate)
        Dim msg As String
        Dim SQL As String
        ' This connection serves both branches. In the edit branch, answering No closes it.
        BAGLAN()
        'EĞER KAYIT YENİ KİŞİ KAYDI İSE KONTROL YAPILIYOR
        If txtID_USER.Text = "" Then
            'AYNI TC NO VARMI?******************************************************************************************************
            SQL = ("SELECT TC_NO FROM tbl03PERSONEL WHERE TC_NO='" + Replace(txtPERS_TC.Text, "'", "''") + "'")
            ' Only new records get the duplicate TC check. The update branch writes TC_NO without
            ' it.
            rs.Open(SQL, cn, 1)
            ' Any existing row with the same TC number stops the insert, and nothing is written.
            If rs.recordcount > 0 Then
                MsgBox("Bu TC numaralı kişi zaten kayıtlıdır!", vbExclamation, "Kişi ekleme işlemi yapılamaz!")
                On Error Resume Next
                rs.Close()
                cn.close
                Exit Sub
            End If
            ' After a passed check, Resume Next stays active until LogError is re-armed two lines
            ' below. The connection is reopened in between.
            On Error Resume Next
            rs.Close()
            cn.CLOSE
            'AYNI TC NO VARMI?******************************************************************************************************

            BAGLAN()
            On Error GoTo LogError
            ' Values are matched to the column list by position, so adding a column means adding a
            ' value at the same place. Most fields double a single quote, but name, home address
            ' and NOT1 turn it into a backtick, so O'Neil is stored as O`Neil.
            SQL = "INSERT INTO tbl03PERSONEL (TC_NO,SICIL_NO,ADI_SOYADI,STATU,DEPARTMAN,UNVAN,KURUM_MAILI,KISISEL_MAILI,IS_TEL,GSM_TEL,FAX,LOKASYON,ISBASI_TARIHI,CIKIS_TARIHI,DOGUM_TARIHI,CINSIYET,EV_TEL,EV_ADRES,NOT1,RESIM_YOLU,DURUM,EGITIM_DURUMU,OKUL,BOLUM,SABIKA_DURUMU,ASKERLIK_DURUMU,EHLIYET,SRC_BELGESI,MESLEKI_YETERLILIK,KAN_GRUBU,ACIL_DURUMDA_ARA_ADI,ACIL_DURUMDA_ARA_TEL,ACIL_DURUMDA_ARA_YAKINLIK,ACIL_DURUMDA_ARA_ADI2,ACIL_DURUMDA_ARA_TEL2,ACIL_DURUMDA_ARA_YAKINLIK2,NOTLAR,ACIKLAMALAR) VALUES ('" + Replace(txtPERS_TC.Text, "'", "''") + "','" + Replace(txtPERS_SICIL.Text, "'", "''") + "','" + Replace(cbPERS_ADI.Text, "'", "`") + "','" + Replace(cbSTATU.Text, "'", "''") + "','" + Replace(cbPERS_DEPART.Text, "'", "''") + "','" + Replace(cbPERS_GOREV.Text, "'", "''") + "','" + Replace(txtPERS_MAIL.Text, "'", "''") + "','" + Replace(txtKISISEL_MAIL.Text, "'", "''") + "','" + Replace(txtPERS_TEL.Text, "'", "''") + "','" + Replace(txtPERS_CEP.Text, "'", "''") + "','" + Replace(txtPERS_FAX.Text, "'", "''") + "','" + Replace(cbPERS_LOKASYON.Text, "'", "''") + "','" & GirisTarih & "','" & CikisTarih & "','" & DogumTarih & "','" + Replace(cbCINSIYET.Text, "'", "''") + "','" + Replace(txtEVTEL.Text, "'", "''") + "','" + Replace(txtEVADRES.Text, "'", "`") + "','" + Replace(txtNOT1.Text, "'", "`") + "','" + Replace(txtPERS_RESIM.Text, "'", "''") + "','" + Replace(cbPERS_DURUM.Text, "'", "''") + "','" + Replace(cbEGITIM.Text, "'", "''") + "','" + Replace(txtOKUL.Text, "'", "''") + "','" + Replace(txtBOLUM.Text, "'", "''") + "','" + Replace(cbSABIKA.Text, "'", "''") + "','" + Replace(cbASKERLIK.Text, "'", "''") + "','" + Replace(cbEHLIYET.Text, "'", "''") + "','" + Replace(cbSRC.Text, "'", "''") + "','" + Replace(cbMESLEKIYETER.Text, "'", "''") + "','" + Replace(cbKANGRUBU.Text, "'", "''") + "','" + Replace(txtACIL_ADI.Text, "'", "''") + "','" + Replace(txtACIL_TEL.Text, "'", "''") + "','" + Replace(txtACIL_YAKINI.Text, "'", "''") + "','" + Replace(txtACIL_ADI2.Text, "'", "''") + "','" + Replace(txtACIL_TEL2.Text, "'", "''") + "','" + Replace(txtACIL_YAKINI2.Text, "'", "''") + "','" + Replace(txtNOTLAR.Text, "'", "''") + "','" + Replace(txtACIKLAMALAR.Text, "'", "''") + "')"
            ' Opening rs with a statement that returns no rows simply runs it. No cursor argument
            ' is passed here.
            rs.Open(SQL, cn)
            MsgBox("Kayıt eklendi.", vbInformation, "İşlem tamam.")
            ' Jumps straight to LogEnd2, skipping the error block.
            GoTo LogEnd2
        Else
            'EĞER DEĞİŞTİ İSE KONTROL YAPILDI
            msg = cbPERS_ADI.Text + " isimli kayıt seçili!"
            Dim Cevap As Integer
            ' The dialog caption names the selected person, taken from the name box.
            Cevap = MsgBox("Seçili kaydı değiştirmek istediğinize emin misiniz?", vbQuestion + vbYesNo, msg)
            ' Answering No closes the connection opened above and leaves.
            If Cevap = vbNo Then cn.close : Exit Sub
            ' The update keys on KISI_ID from txtID_USER and overwrites every listed column, TC_NO
            ' included, with the current form values.
            BAGLAN()
            ' CDbl throws on a non-numeric ID, and LogError catches that.
            SQL = "UPDATE tbl03PERSONEL SET TC_NO='" + Replace(txtPERS_TC.Text, "'", "''") + "', SICIL_NO='" + Replace(txtPERS_SICIL.Text, "'", "''") + "', ADI_SOYADI='" + Replace(cbPERS_ADI.Text, "'", "`") + "', STATU='" + Replace(cbSTATU.Text, "'", "''") + "', DEPARTMAN='" + Replace(cbPERS_DEPART.Text, "'", "''") + "', UNVAN='" + Replace(cbPERS_GOREV.Text, "'", "''") + "', KURUM_MAILI='" + Replace(txtPERS_MAIL.Text, "'", "''") + "', KISISEL_MAILI='" + Replace(txtKISISEL_MAIL.Text, "'", "''") + "', IS_TEL='" + Replace(txtPERS_TEL.Text, "'", "''") + "', GSM_TEL='" + Replace(txtPERS_CEP.Text, "'", "''") + "', FAX='" + Replace(txtPERS_FAX.Text, "'", "''") + "', LOKASYON='" + Replace(cbPERS_LOKASYON.Text, "'", "''") + "', ISBASI_TARIHI='" & GirisTarih & "', CIKIS_TARIHI='" & CikisTarih & "', DOGUM_TARIHI='" & DogumTarih & "', CINSIYET='" + Replace(cbCINSIYET.Text, "'", "''") + "', EV_TEL='" + Replace(txtEVTEL.Text, "'", "''") + "', EV_ADRES='" + Replace(txtEVADRES.Text, "'", "`") + "', NOT1='" + Replace(txtNOT1.Text, "'", "`") + "', RESIM_YOLU='" + Replace(txtPERS_RESIM.Text, "'", "''") + "', DURUM='" + Replace(cbPERS_DURUM.Text, "'", "''") + "', EGITIM_DURUMU='" + Replace(cbEGITIM.Text, "'", "''") + "', OKUL='" + Replace(txtOKUL.Text, "'", "''") + "', BOLUM='" + Replace(txtBOLUM.Text, "'", "''") + "', SABIKA_DURUMU='" + Replace(cbSABIKA.Text, "'", "''") + "', ASKERLIK_DURUMU='" + Replace(cbASKERLIK.Text, "'", "''") + "', EHLIYET='" + Replace(cbEHLIYET.Text, "'", "''") + "', SRC_BELGESI='" + Replace(cbSRC.Text, "'", "''") + "', MESLEKI_YETERLILIK='" + Replace(cbMESLEKIYETER.Text, "'", "''") + "', KAN_GRUBU='" + Replace(cbKANGRUBU.Text, "'", "''") + "', ACIL_DURUMDA_ARA_ADI='" + Replace(txtACIL_ADI.Text, "'", "''") + "', ACIL_DURUMDA_ARA_TEL='" + Replace(txtACIL_TEL.Text, "'", "''") + "', ACIL_DURUMDA_ARA_YAKINLIK='" + Replace(txtACIL_YAKINI.Text, "'", "''") + "', ACIL_DURUMDA_ARA_ADI2='" + Replace(txtACIL_ADI2.Text, "'", "''") + "', ACIL_DURUMDA_ARA_TEL2='" + Replace(txtACIL_TEL2.Text, "'", "''") + "', ACIL_DURUMDA_ARA_YAKINLIK2='" + Replace(txtACIL_YAKINI2.Text, "'", "''") + "', NOTLAR='" + Replace(txtNOTLAR.Text, "'", "''") + "', ACIKLAMALAR='" + Replace(txtACIKLAMALAR.Text, "'", "''") + "' WHERE KISI_ID=" & CDbl(txtID_USER.Text)
            rs.Open(SQL, cn)
            MsgBox("Kayıt değiştirildi.", vbInformation, "İşlem tamam.")
        End If
        ' Both successful branches reach LogEnd2, which is the only path that relists and clears
        ' the form.
        GoTo LogEnd2
' Any runtime error after the validations lands here. It shows the error number and description,
' closes the objects and leaves, so the form keeps what was typed.
LogError:
        MsgBox(Err.Description, vbExclamation, "Hata:" & Err.Number & " - Kişi kayıt sorunu oluştu:")
        On Error Resume Next
        rs.Close()
        cn.close
        Exit Sub
' rs and cn are closed and set to Nothing. The listing below uses the separate con connection
' instead.
LogEnd2:
        On Error Resume Next
        rs.Close() : rs = Nothing
        cn.close : cn = Nothing
        'KAYITLARI LİSTELE ************************************************************************************************
        Dim strSQL As Object
        Dim myCommand As OleDbCommand
        Dim myAdapter As OleDbDataAdapter
        Dim myDataSet As DataSet
        ' An exact match on the saved name shows just that person's rows. OleDb binds ?
        ' placeholders by position, so the name passed to AddWithValue fills the only slot.
        strSQL = "SELECT * FROM tbl03PERSONEL WHERE ADI_SOYADI=?"
        dgPERSONEL.DataSource = Nothing
        VeritabaninaBaglan()
        myCommand = New OleDbCommand(strSQL, con)
        myCommand.Parameters.AddWithValue("?", cbPERS_ADI.Text)
        myAdapter = New OleDbDataAdapter(myCommand)
        myDataSet = New DataSet()
        myAdapter.Fill(myDataSet, "tbl03PERSONEL")
        dgPERSONEL.DataSource = myDataSet.Tables("tbl03PERSONEL").DefaultView
        dgPERSONEL.Refresh()
        myCommand = Nothing
        myAdapter = Nothing
        myDataSet = Nothing
        con.Close()
        dgPERSONEL.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        ' The first column of the result is hidden, as in the other listings here.
        dgPERSONEL.Columns(0).Visible = False
        'KAYITLARI LİSTELE ************************************************************************************************
        Call KaydettiktenSonraTemizle() 'KAYIT YAPTIKTAN SONRA TEMİZLENİYOR
        Me.Text = "KİŞİ BİLGİLERİ"
        ' KisileriYukle runs last, after the form has been reset.
        KisileriYukle()
    End Sub
    ''' <summary>
    ''' Returns the form to its empty new-record state. Text inputs become empty, the entry date
    ''' becomes today, exit and birth dates get a fixed early date, the photo is removed, both grids
    ''' are unbound, and focus moves to the name box.
    ''' </summary>
    Public Sub KaydettiktenSonraTemizle()
        txtID_USER.Text = ""
        txtPERS_TC.Text = ""
        txtPERS_SICIL.Text = ""
        cbPERS_ADI.Text = ""
        cbSTATU.Text = ""
        cbPERS_DEPART.Text = ""
        cbPERS_GOREV.Text = ""
        txtPERS_MAIL.Text = ""
        txtKISISEL_MAIL.Text = ""
        txtPERS_TEL.Text = ""
        txtPERS_CEP.Text = ""
        txtPERS_FAX.Text = ""
        cbPERS_LOKASYON.Text = ""
        dtpGIRIS.Value = FormatDateTime(Now, vbShortDate)
        ' The dotted day.month.year string is parsed under the current culture before it reaches
        ' the picker.
        dtpCIKIS.Value = FormatDateTime("01.01.1900", vbShortDate)
        dtpDOGUM.Value = FormatDateTime("01.01.1900", vbShortDate)
        cbCINSIYET.Text = ""
        txtEVTEL.Text = ""
        txtEVADRES.Text = ""
        txtNOT1.Text = ""
        PicPERSONEL.Image = Nothing
        cbPERS_DURUM.Text = ""
        cbEGITIM.Text = ""
        txtOKUL.Text = ""
        txtBOLUM.Text = ""
        cbSABIKA.Text = ""
        cbASKERLIK.Text = ""
        cbEHLIYET.Text = ""
        cbSRC.Text = ""
        cbMESLEKIYETER.Text = ""
        cbKANGRUBU.Text = ""
        txtACIL_ADI.Text = ""
        txtACIL_TEL.Text = ""
        txtACIL_YAKINI.Text = ""
        txtACIL_ADI2.Text = ""
        txtACIL_TEL2.Text = ""
        txtACIL_YAKINI2.Text = ""
        txtNOTLAR.Text = ""
        txtACIKLAMALAR.Text = ""
        dgPERSONEL.DataSource = Nothing : dgZIMMET.DataSource = Nothing : cbPERS_ADI.Select()
    End Sub

#End Region

#Region "Kişiyi listele"

    ''' <summary>
    ''' Clears every field except the name box, whose text becomes the search term, and also clears
    ''' the education fields. It then lists names containing that text in name order.
    ''' </summary>
    Private Sub lblPERSONEL_ADI_LISTELE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPERSONEL_ADI_LISTELE.Click
        txtID_USER.Text = ""
        txtPERS_TC.Text = ""
        txtPERS_SICIL.Text = ""
        cbSTATU.Text = ""
        cbPERS_DEPART.Text = ""
        cbPERS_GOREV.Text = ""
        txtPERS_MAIL.Text = ""
        txtKISISEL_MAIL.Text = ""
        txtPERS_TEL.Text = ""
        txtPERS_CEP.Text = ""
        txtPERS_FAX.Text = ""
        cbPERS_LOKASYON.Text = ""
        dtpGIRIS.Value = FormatDateTime(Now, vbShortDate)
        dtpCIKIS.Value = FormatDateTime("01.01.1900", vbShortDate)
        dtpDOGUM.Value = FormatDateTime("01.01.1900", vbShortDate)
        cbCINSIYET.Text = ""
        txtEVTEL.Text = ""
        txtEVADRES.Text = ""
        txtNOT1.Text = ""
        PicPERSONEL.Image = Nothing
        cbPERS_DURUM.Text = ""
        cbEGITIM.Text = ""
        txtOKUL.Text = ""
        txtBOLUM.Text = ""
        cbSABIKA.Text = ""
        cbASKERLIK.Text = ""
        cbEHLIYET.Text = ""
        cbSRC.Text = ""
        cbMESLEKIYETER.Text = ""
        cbKANGRUBU.Text = ""
        txtACIL_ADI.Text = ""
        txtACIL_TEL.Text = ""
        txtACIL_YAKINI.Text = ""
        txtACIL_ADI2.Text = ""
        txtACIL_TEL2.Text = ""
        txtACIL_YAKINI2.Text = ""
        txtNOTLAR.Text = ""
        txtACIKLAMALAR.Text = ""
        dgPERSONEL.DataSource = Nothing : dgZIMMET.DataSource = Nothing
        ' EgitimBilgileriTemizle clears the education fields on top of the personal fields cleared
        ' above.
        EgitimBilgileriTemizle()
        'BUL ******************************************************************************************
        dgPERSONEL.DataSource = Nothing
        VeritabaninaBaglan()
        Dim myCommand As OleDbCommand
        myCommand = New OleDbCommand("SELECT * FROM tbl03PERSONEL WHERE ADI_SOYADI Like ? ORDER BY ADI_SOYADI ASC", con)
        ' The value is wrapped in % wildcards, so "Ali" matches any name containing Ali. An empty
        ' name box gives %%, which matches every non-null name.
        myCommand.Parameters.AddWithValue("?", "%" & cbPERS_ADI.Text & "%")
        Dim myAdapter As OleDbDataAdapter
        myAdapter = New OleDbDataAdapter(myCommand)
        Dim myDataSet As DataSet
        myDataSet = New DataSet()
        myAdapter.Fill(myDataSet, "tbl03PERSONEL")
        dgPERSONEL.DataSource = myDataSet.Tables("tbl03PERSONEL").DefaultView
        dgPERSONEL.Refresh()
        myCommand = Nothing
        myAdapter = Nothing
        myDataSet = Nothing
        con.Close()
        dgPERSONEL.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        ' The column is hidden only after binding, since Columns(0) exists only once the data
        ' source is set.
        dgPERSONEL.Columns(0).Visible = False
        dgPERSONEL.Select()
        ' When the grid shows exactly one row, KisiDetayGetir loads that person straight into the
        ' form.
        If dgPERSONEL.RowCount = 1 Then
            KisiDetayGetir()
        End If
    End Sub

#End Region

#Region "Tc'ye göre listele"

    ''' <summary>
    ''' Searches TC numbers containing the typed digits, sorted by TC. Unlike the name search, it
    ''' neither clears the form nor loads a single match automatically.
    ''' </summary>
    Private Sub lblPERS_TC_LISTELE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPERS_TC_LISTELE.Click
        'BUL ******************************************************************************************
        dgPERSONEL.DataSource = Nothing
        VeritabaninaBaglan()
        Dim myCommand As OleDbCommand
        myCommand = New OleDbCommand("SELECT * FROM tbl03PERSONEL WHERE TC_NO Like ? ORDER BY TC_NO ASC", con)
        ' The value is wrapped in % wildcards, so "123" matches any TC number with those digits
        ' anywhere in it.
        myCommand.Parameters.AddWithValue("?", "%" & txtPERS_TC.Text & "%")
        Dim myAdapter As OleDbDataAdapter
        myAdapter = New OleDbDataAdapter(myCommand)
        Dim myDataSet As DataSet
        myDataSet = New DataSet()
        myAdapter.Fill(myDataSet, "tbl03PERSONEL")
        dgPERSONEL.DataSource = myDataSet.Tables("tbl03PERSONEL").DefaultView
        dgPERSONEL.Refresh()
        myCommand = Nothing
        myAdapter = Nothing
        myDataSet = Nothing
        con.Close()
        dgPERSONEL.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        dgPERSONEL.Columns(0).Visible = False
    End Sub


#End Region


End Class
