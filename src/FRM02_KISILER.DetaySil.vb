' Drives the personnel form's search, detail, photo, delete, equipment and training actions
' against tbl03PERSONEL, tbl02ASSET and tbl03EGITIM. A search fills dgPERSONEL, and a double-click
' on a row runs KisiDetayGetir, which copies that row's cells into the form's controls by column
' position. The delete, equipment and training actions then read txtID_USER and txtPERS_TC, so
' they act on whichever person was loaded last. Each grid load follows the same steps: unbind,
' open a connection, fill a DataSet, bind its DefaultView, close the connection, then size and
' hide columns.
Imports System.Data.OleDb
Partial Public Class FRM02_KISILER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Searches by registry number. The box text is wrapped in % on both sides, so "12" matches any
    ''' SICIL_NO containing 12, and an empty box lists every row.
    ''' </summary>
    Private Sub lblSICIL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSICIL.Click
        dgPERSONEL.DataSource = Nothing
        VeritabaninaBaglan()

        Dim KomutPERSONEL As New OleDbCommand("SELECT * FROM tbl03PERSONEL WHERE SICIL_NO Like ? ORDER BY SICIL_NO ASC", con)
        KomutPERSONEL.Parameters.AddWithValue("?", "%" & txtPERS_SICIL.Text & "%")
        Dim VeriPERSONEL As New OleDbDataAdapter(KomutPERSONEL)
        Dim OzetPERSONEL As New DataSet
        ' The table name given to Fill must match the name used with Tables() on the next line, or
        ' the lookup returns Nothing.
        VeriPERSONEL.Fill(OzetPERSONEL, "tbl03PERSONEL")
        dgPERSONEL.DataSource = OzetPERSONEL.Tables("tbl03PERSONEL").DefaultView
        dgPERSONEL.Refresh()
        KomutPERSONEL = Nothing
        VeriPERSONEL = Nothing
        OzetPERSONEL = Nothing
        con.Close()
        dgPERSONEL.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        ' The ID column is hidden only after binding, when the generated columns exist.
        ' KisiDetayGetir still reads it as cell 0.
        dgPERSONEL.Columns(0).Visible = False
    End Sub

    Private Sub menuEXIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuEXIT.Click
        Dispose()
    End Sub

    Private Sub txtPERS_RESIM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPERS_RESIM.TextChanged
        ' Any load failure is skipped silently, such as a missing file or a blank name. Because
        ' the image is cleared first, a failed load leaves the box empty rather than showing the
        ' previous person's photo.
        On Error Resume Next
        Me.PicPERSONEL.Image = Nothing
        Me.PicPERSONEL.Image = Image.FromFile(DosyaYolu("C:\IXRIZA\_FOTO_PERS\", txtPERS_RESIM.Text))
    End Sub

    Private Sub cmdRESIMBUL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRESIMBUL.Click
        Dim myStream As System.IO.Stream = Nothing
        Dim openFileDialog1 As New OpenFileDialog()
        'Try yapısıyla dene. Hata gelirse, hatayı göster.
        openFileDialog1.InitialDirectory = "C:\IXRIZA\_FOTO_PERS\"
        openFileDialog1.Filter = "JPG Files (*.jpg)|*.jpg|PNG Files (*.PNG)|*.PNG|All files (*.*)|*.*"
        ' FilterIndex is 1-based, so 3 preselects the "All files" entry.
        openFileDialog1.FilterIndex = 3
        ' Resets the process's current directory after the dialog closes, so later relative paths
        ' are unaffected.
        openFileDialog1.RestoreDirectory = True
        If openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Try
                myStream = openFileDialog1.OpenFile()
                If (myStream IsNot Nothing) Then
                    ' The stream is never read; opening it only proves the file is readable.
                    ' Setting txtPERS_RESIM.Text raises its TextChanged handler, and that handler
                    ' is what puts the picture on screen.
                    Me.PicPERSONEL.Image = Nothing
                    ' The full path is kept. The TextChanged handler loads a bare file name, as
                    ' older records hold, from C:\IXRIZA\_FOTO_PERS\.
                    txtPERS_RESIM.Text = openFileDialog1.FileName
                End If
            Catch Ex As Exception
                MessageBox.Show("Seçilen dosya yüklenemedi. Hata: " & Ex.Message)
            Finally
                If (myStream IsNot Nothing) Then
                    myStream.Close()
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Works like the registry search but matches and sorts on ADI_SOYADI, using the text in the
    ''' name combo.
    ''' </summary>
    Private Sub cbPERS_ADI_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbPERS_ADI.KeyPress
        ' The search runs only when Enter is pressed.
        If e.KeyChar = ControlChars.Cr Then
            dgPERSONEL.DataSource = Nothing
            VeritabaninaBaglan()

            Dim KomutPERSONEL As New OleDbCommand("SELECT * FROM tbl03PERSONEL WHERE ADI_SOYADI Like ? ORDER BY ADI_SOYADI ASC", con)
            KomutPERSONEL.Parameters.AddWithValue("?", "%" & cbPERS_ADI.Text & "%")
            Dim VeriPERSONEL As New OleDbDataAdapter(KomutPERSONEL)
            Dim OzetPERSONEL As New DataSet
            VeriPERSONEL.Fill(OzetPERSONEL, "tbl03PERSONEL")
            dgPERSONEL.DataSource = OzetPERSONEL.Tables("tbl03PERSONEL").DefaultView
            dgPERSONEL.Refresh()
            KomutPERSONEL = Nothing
            VeriPERSONEL = Nothing
            OzetPERSONEL = Nothing
            con.Close()
            dgPERSONEL.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
            dgPERSONEL.Columns(0).Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The checks run in this order: permission, then that a record is loaded, then that it is not
    ''' one of the fixed records. Only after all three does the database get touched.
    ''' </summary>
    Private Sub menuSIL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuSIL.Click
        If yetkiperssil = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        If txtID_USER.Text = "" Then
            MsgBox("Silinecek kayıt seçilmedi!", MsgBoxStyle.Exclamation, "Silme işlemi yapılamıyor!")
            Exit Sub
        End If
        ' The text is converted to a number for this comparison, so "9" is blocked and "12"
        ' passes.
        If txtID_USER.Text < 10 Then
            MsgBox("Bu kayıtlar sabittir, silinemez!", MsgBoxStyle.Exclamation, "Dikkat!")
            Exit Sub
        End If

        BAGLAN()
        Dim SilSQL
        Dim KontrolSQL
        ' Apostrophes are doubled so a TC value containing a quote stays inside the literal. Only
        ' equipment whose ZIMMET_TURU is 'Çalışma süresi boyunca' blocks the deletion; other
        ' assets under the same TC do not.
        KontrolSQL = "SELECT ADI,TC_NO,ZIMMET_TURU FROM tbl02ASSET WHERE TC_NO='" & Replace(txtPERS_TC.Text, "'", "''") & "' AND ZIMMET_TURU='Çalışma süresi boyunca'"
        rs.Open(KontrolSQL, cn)
        'Zimmet kontrolü
        On Error GoTo zimmetyok
        ' When the query finds no row, reading the first row's field raises an error, and the
        ' handler above sends control to zimmetyok. So a person with no matching equipment reaches
        ' the confirmation through the error path, not through this If.
        If rs("ADI").Value <> "" Then 'open olduğunda kayıtta ZİMMET var ise
            ' From here errors are ignored, so the cleanup and the warning still run.
            On Error Resume Next
            rs.Close()
            cn.Close()
            cn = Nothing
            MsgBox("Bu kişide zimmet vardır." & vbNewLine & "Kullanıcıyı silmeden önce zimmet sorunu çözülmelidir!", MsgBoxStyle.Exclamation, "DİKKAT!")
            Exit Sub
        End If
' Both paths arrive here: an empty ADI, or the error jump. Either way, nothing is deleted until
' the user answers Yes.
zimmetyok:
        If MsgBox(cbPERS_ADI.Text & " isimli kişiyi silmek istediğinize emin misiniz?", MsgBoxStyle.Question + vbYesNo, "Kayıt silinecek!") = vbNo Then
            rs.Close() : cn.Close()
            Exit Sub
        End If
        BAGLAN()
        ' CDbl turns the ID text into a number before it is put into the SQL, e.g. "15" gives
        ' KISI_ID=15. The DELETE * form is Access SQL syntax.
        SilSQL = "DELETE * FROM tbl03PERSONEL WHERE KISI_ID=" & CDbl(txtID_USER.Text)
        rs.Open(SilSQL, cn)
        On Error Resume Next
        rs = Nothing
        cn.Close()
        cn = Nothing

        MsgBox("Kayıt silindi.", MsgBoxStyle.Information, "İşlem tamam.")
        ' The grid is unbound so the deleted row no longer appears.
        dgPERSONEL.DataSource = Nothing

        KaydettiktenSonraTemizle()
        ' Drops the person's name that KisiDetayGetir put into the title.
        Me.Text = "KİŞİ BİLGİLERİ"


    End Sub

    Private Sub dgPERSONEL_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgPERSONEL.CellContentClick

    End Sub

    Private Sub dgPERSONEL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPERSONEL.DoubleClick
        KisiDetayGetir()
    End Sub
    ''' <summary>
    ''' Every field is cleared first and errors are skipped. A cell that cannot be assigned, such as
    ''' a DBNull value in a Text property, then leaves that field blank instead of holding the
    ''' previous person's value, and the remaining fields still load.
    ''' </summary>
    Public Sub KisiDetayGetir()
        On Error Resume Next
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
        ' 1900-01-01 stands for an empty date. Day and month are both 01, so the string parses to
        ' the same date whether the culture reads day first or month first.
        dtpGIRIS.Value = FormatDateTime("01.01.1900", DateFormat.ShortDate)
        dtpCIKIS.Value = FormatDateTime("01.01.1900", DateFormat.ShortDate)
        dtpDOGUM.Value = FormatDateTime("01.01.1900", DateFormat.ShortDate)
        cbCINSIYET.Text = ""
        txtEVTEL.Text = ""
        txtEVADRES.Text = ""
        txtNOT1.Text = ""
        Me.PicPERSONEL.Image = Nothing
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
        dgZIMMET.DataSource = Nothing
        dgEGITIM1.DataSource = Nothing
        dgEGITIM2.DataSource = Nothing


        Dim i
        ' Cells are read by position, so the column order that SELECT * returns from tbl03PERSONEL
        ' must match these indexes. For example, 0 is the ID, 1 the TC, 2 the registry number and
        ' 3 the name. Column 20 is not copied.
        i = dgPERSONEL.CurrentRow.Index
        Me.Text = "KİŞİ BİLGİLERİ (" & dgPERSONEL.Item(3, i).Value & ")"
        txtID_USER.Text = dgPERSONEL.Item(0, i).Value
        txtPERS_TC.Text = dgPERSONEL.Item(1, i).Value
        txtPERS_SICIL.Text = dgPERSONEL.Item(2, i).Value
        cbPERS_ADI.Text = dgPERSONEL.Item(3, i).Value
        cbSTATU.Text = dgPERSONEL.Item(4, i).Value
        cbPERS_DEPART.Text = dgPERSONEL.Item(5, i).Value
        cbPERS_GOREV.Text = dgPERSONEL.Item(6, i).Value
        txtPERS_MAIL.Text = dgPERSONEL.Item(7, i).Value
        txtKISISEL_MAIL.Text = dgPERSONEL.Item(8, i).Value
        txtPERS_TEL.Text = dgPERSONEL.Item(9, i).Value
        txtPERS_CEP.Text = dgPERSONEL.Item(10, i).Value
        txtPERS_FAX.Text = dgPERSONEL.Item(11, i).Value
        cbPERS_LOKASYON.Text = dgPERSONEL.Item(12, i).Value
        dtpGIRIS.Value = dgPERSONEL.Item(13, i).Value
        dtpCIKIS.Value = dgPERSONEL.Item(14, i).Value
        dtpDOGUM.Value = dgPERSONEL.Item(15, i).Value
        cbCINSIYET.Text = dgPERSONEL.Item(16, i).Value
        txtEVTEL.Text = dgPERSONEL.Item(17, i).Value
        txtEVADRES.Text = dgPERSONEL.Item(18, i).Value
        txtNOT1.Text = dgPERSONEL.Item(19, i).Value
        txtPERS_RESIM.Text = dgPERSONEL.Item(21, i).Value
        ' txtPERS_RESIM is not in the clearing list above. When the new value equals the old one,
        ' TextChanged does not fire, so the picture, cleared earlier, is loaded explicitly here.
        Me.PicPERSONEL.Image = Image.FromFile(DosyaYolu("C:\IXRIZA\_FOTO_PERS\", dgPERSONEL.Item(21, i).Value))
        cbPERS_DURUM.Text = dgPERSONEL.Item(22, i).Value
        cbEGITIM.Text = dgPERSONEL.Item(23, i).Value
        txtOKUL.Text = dgPERSONEL.Item(24, i).Value
        txtBOLUM.Text = dgPERSONEL.Item(25, i).Value
        cbSABIKA.Text = dgPERSONEL.Item(26, i).Value
        cbASKERLIK.Text = dgPERSONEL.Item(27, i).Value
        cbEHLIYET.Text = dgPERSONEL.Item(28, i).Value
        cbSRC.Text = dgPERSONEL.Item(29, i).Value
        cbMESLEKIYETER.Text = dgPERSONEL.Item(30, i).Value
        cbKANGRUBU.Text = dgPERSONEL.Item(31, i).Value
        txtACIL_ADI.Text = dgPERSONEL.Item(32, i).Value
        txtACIL_TEL.Text = dgPERSONEL.Item(33, i).Value
        txtACIL_YAKINI.Text = dgPERSONEL.Item(34, i).Value
        txtACIL_ADI2.Text = dgPERSONEL.Item(35, i).Value
        txtACIL_TEL2.Text = dgPERSONEL.Item(36, i).Value
        txtACIL_YAKINI2.Text = dgPERSONEL.Item(37, i).Value
        txtNOTLAR.Text = dgPERSONEL.Item(38, i).Value
        txtACIKLAMALAR.Text = dgPERSONEL.Item(39, i).Value

        dgZIMMET.ClearSelection()
        dgEGITIM1.ClearSelection()
        dgEGITIM2.ClearSelection()
        ' Training grids and entry fields are reset, so no training data is shown for the new
        ' person until cmdEGITIMGOSTER is pressed.
        EgitimBilgileriTemizle()
    End Sub

    Private Sub cmdEGITIMGOSTER_Click(sender As Object, e As EventArgs) Handles cmdEGITIMGOSTER.Click
        EgitimBilgileriGetir()
    End Sub
    Private Sub EgitimBilgileriTemizle()
        dtpEGITIM1.Value = FormatDateTime("01.01.1900", DateFormat.ShortDate)
        dtpEGITIM2.Value = FormatDateTime("01.01.1900", DateFormat.ShortDate)
        txtEGITIM1.Text = ""
        txtEGITIM2.Text = ""
        dgEGITIM1.DataSource = Nothing
        dgEGITIM2.DataSource = Nothing
        cbDURUM1.Text = ""
        cbDURUM2.Text = ""
        txtID_EGIT1.Text = ""
        txtID_EGIT2.Text = ""
    End Sub
    ''' <summary>
    ''' Fills two grids from tbl03EGITIM for the loaded person: DURUM 'Alınacak' goes to the first
    ''' and 'Alındı' to the second, both sorted by EGITIM_TARIHI. Rows with any other DURUM appear
    ''' in neither grid. The connection stays open across both fills and is closed only after the
    ''' second.
    ''' </summary>
    Private Sub EgitimBilgileriGetir()
        If txtID_USER.Text = "" Then
            MsgBox("Kişi seçilmediği için işlem yapılamaz!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        dgEGITIM1.DataSource = Nothing
        dgEGITIM2.DataSource = Nothing
        VeritabaninaBaglan()

        ' CDbl makes the ID numeric before it is concatenated, e.g. "15" gives PERS_ID=15.
        ' Non-numeric text raises an error here.
        Dim KomutEGITIM1 As New OleDbCommand("SELECT * FROM tbl03EGITIM WHERE PERS_ID=" & CDbl(txtID_USER.Text) & " AND DURUM='Alınacak' ORDER BY EGITIM_TARIHI", con)
        Dim VeriEGITIM1 As New OleDbDataAdapter(KomutEGITIM1)
        Dim OzetEGITIM1 As New DataSet
        VeriEGITIM1.Fill(OzetEGITIM1, "tbl03EGITIM")
        dgEGITIM1.DataSource = OzetEGITIM1.Tables("tbl03EGITIM").DefaultView
        dgEGITIM1.Refresh()
        KomutEGITIM1 = Nothing
        VeriEGITIM1 = Nothing
        OzetEGITIM1 = Nothing
        dgEGITIM1.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        dgEGITIM1.ClearSelection()
        ' The first three columns of tbl03EGITIM are hidden in both grids; the second grid repeats
        ' the same steps.
        dgEGITIM1.Columns(0).Visible = False
        dgEGITIM1.Columns(1).Visible = False
        dgEGITIM1.Columns(2).Visible = False

        Dim KomutEGITIM2 As New OleDbCommand("SELECT * FROM tbl03EGITIM WHERE PERS_ID=" & CDbl(txtID_USER.Text) & " AND DURUM='Alındı' ORDER BY EGITIM_TARIHI", con)
        Dim VeriEGITIM2 As New OleDbDataAdapter(KomutEGITIM2)
        Dim OzetEGITIM2 As New DataSet
        VeriEGITIM2.Fill(OzetEGITIM2, "tbl03EGITIM")
        dgEGITIM2.DataSource = OzetEGITIM2.Tables("tbl03EGITIM").DefaultView
        dgEGITIM2.Refresh()
        KomutEGITIM2 = Nothing
        VeriEGITIM2 = Nothing
        OzetEGITIM2 = Nothing
        dgEGITIM2.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        dgEGITIM2.ClearSelection()
        dgEGITIM2.Columns(0).Visible = False
        dgEGITIM2.Columns(1).Visible = False
        dgEGITIM2.Columns(2).Visible = False
        con.Close()

    End Sub
    ''' <summary>
    ''' Requires permission, a loaded name and a non-empty TC, in that order. It then lists every
    ''' asset under that TC, whatever its ZIMMET_TURU, unlike the narrower check in the delete
    ''' action.
    ''' </summary>
    Private Sub cmdZIMMETLISTELE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZIMMETLISTELE.Click
        If yetkikisizimmetgor = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        If cbPERS_ADI.Text = "" Then
            MsgBox("Kişi seçilmediği için işlem yapılamamaktadır!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        If txtPERS_TC.Text = "" Then
            MsgBox("Kişi TC boş olduğu için işlem yapılamamaktadır!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        dgZIMMET.DataSource = Nothing
        VeritabaninaBaglan()

        Dim KomutZIMMET As New OleDbCommand("SELECT * FROM tbl02ASSET WHERE TC_NO=? ORDER BY ADI ASC", con)
        ' The match is exact; no wildcards are added, unlike the person searches.
        KomutZIMMET.Parameters.AddWithValue("?", txtPERS_TC.Text)
        Dim VeriZIMMET As New OleDbDataAdapter(KomutZIMMET)
        Dim OzetZIMMET As New DataSet
        VeriZIMMET.Fill(OzetZIMMET, "tbl02ASSET")
        dgZIMMET.DataSource = OzetZIMMET.Tables("tbl02ASSET").DefaultView
        dgZIMMET.Refresh()
        KomutZIMMET = Nothing
        VeriZIMMET = Nothing
        OzetZIMMET = Nothing
        con.Close()
        dgZIMMET.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        dgZIMMET.ClearSelection()
    End Sub

End Class
