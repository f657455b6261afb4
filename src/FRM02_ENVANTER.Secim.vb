' Lets the inventory form pick a product photo or invoice file through file dialogs, and loads a
' selected asset record with its personnel details into the form's controls. A photo path chosen
' in the dialog goes into txtRESIMLINKI, whose TextChanged handler reloads PictureBox1. The
' search-field choice is stored in the shared alan variable when cbARANANALAN changes, and the
' lstURUNLER double-click handler reads it back to build its query. The double-click handler
' relies on BAGLAN to set up the shared cn connection before it opens the rs recordset, and it
' closes and releases both when it ends.
Partial Public Class FRM02_ENVANTER
    Inherits System.Windows.Forms.Form

    Private Sub cmdSECURUNRESMI_Click(sender As Object, e As EventArgs) Handles cmdSECURUNRESMI.Click
        Dim fs As System.IO.Stream = Nothing
        Dim op As New OpenFileDialog()

        op.InitialDirectory = "C:\IXRIZA\_FOTO_ENV\"
        op.Filter = "JPG Files (*.jpg)|*.jpg|PNG Files (*.PNG)|*.PNG|All files (*.*)|*.*"
        ' Index 3 selects the third filter pair, "All files", so the dialog opens showing every
        ' file rather than only JPG or PNG.
        op.FilterIndex = 3
        ' RestoreDirectory puts the process's current directory back after the dialog closes, so
        ' browsing elsewhere does not change later relative paths.
        op.RestoreDirectory = True

        If op.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Try
                ' The stream is opened only to confirm the file is readable. It is closed in
                ' Finally, and the file's full path is kept.
                fs = op.OpenFile
                If fs IsNot Nothing Then
                    ' The preview is cleared here and reloaded by the txtRESIMLINKI TextChanged
                    ' handler, which resolves a bare file name against _FOTO_ENV.
                    Me.PictureBox1.Image = Nothing
                    Me.txtRESIMLINKI.Text = op.FileName
                End If
            Catch Ex As Exception
                MessageBox.Show("Seçilen dosya yüklenemedi. Hata: " & Ex.Message)
            Finally
                If fs IsNot Nothing Then
                    fs.Close()
                End If
            End Try
        End If
    End Sub

    Private Sub txtRESIMLINKI_TextChanged(sender As Object, e As EventArgs) Handles txtRESIMLINKI.TextChanged
        On Error Resume Next
        ' Image.FromFile keeps the file open while the image exists, so the old image is disposed
        ' before a new one is loaded to release that file and its handle.
        If Me.PictureBox1.Image IsNot Nothing Then Me.PictureBox1.Image.Dispose()
        Me.PictureBox1.Image = Nothing
        ' With On Error Resume Next active, an empty, missing or non-image path makes this call
        ' fail silently and leaves the preview blank.
        Me.PictureBox1.Image = Image.FromFile(DosyaYolu("C:\IXRIZA\_FOTO_ENV\", Me.txtRESIMLINKI.Text))
    End Sub

    Private Sub cmdSECFATURA_Click(sender As Object, e As EventArgs) Handles cmdSECFATURA.Click
        Dim fs As System.IO.Stream = Nothing
        Dim op As New OpenFileDialog()

        op.InitialDirectory = "C:\IXRIZA\_FATURALAR\"
        op.Filter = "All files (*.*)|*.*"
        op.FilterIndex = 1
        op.RestoreDirectory = True

        If op.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Try
                ' As with the photo, the stream only confirms the file can be opened, and the full
                ' path is stored in txtFATURALINKI.
                fs = op.OpenFile
                If fs IsNot Nothing Then
                    Me.txtFATURALINKI.Text = op.FileName
                End If
            Catch Ex As Exception
                MessageBox.Show("Seçilen dosya yüklenemedi. Hata: " & Ex.Message)
            Finally
                If fs IsNot Nothing Then
                    fs.Close()
                End If
            End Try
        End If
    End Sub

    Private Sub cbARANANALAN_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbARANANALAN.SelectedIndexChanged

        ' The chosen label is saved for the double-click handler. Clearing DataSource empties the
        ' result list so entries found under the previous field are not shown.
        alan = cbARANANALAN.Text

        lstURUNLER.DataSource = Nothing

    End Sub

    Private Sub cmdARA_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub lstURUNLER_DoubleClick(sender As Object, e As EventArgs) Handles lstURUNLER.DoubleClick

        ' Once an existing record is loaded, Add is disabled and Change, Copy and Delete are
        ' enabled.
        menuDEGISTIR.Enabled = True
        menuEKLE.Enabled = False
        menuCOGALT.Enabled = True
        menuSIL.Enabled = True

        ' Every field is cleared first because each read below runs under On Error Resume Next. A
        ' column that fails to read then stays blank instead of keeping the previous record's
        ' value.
        lblID.Text = ""
        cbBARKOD.Text = ""
        cbSERINO.Text = ""
        cmFIRMA.Text = ""
        txtFATURA.Text = ""
        dtpFATURA.Value = FormatDateTime(CDate("01.01.1900"), DateFormat.ShortDate)
        dtpGARANTI.Value = FormatDateTime(CDate("01.01.1900"), DateFormat.ShortDate)
        txtURUNBEDELI.Text = ""
        txtFATURALINKI.Text = ""
        cbMARKA.Text = ""
        cbMODEL.Text = ""
        cbKATEGORI.Text = ""
        cbALTKATEGORI.Text = ""
        cbURUNTANIM.Text = ""
        txtACIKLAMA.Text = ""
        txtRESIMLINKI.Text = ""

        lblKISIID.Text = ""
        cbPERS_ADI.Text = ""
        txtPERS_TC.Text = ""
        dtpTESLIM.Value = FormatDateTime(CDate("01.01.1900"), DateFormat.ShortDate)
        dtpSONKULLANMA.Value = FormatDateTime(CDate("01.01.1900"), DateFormat.ShortDate)
        cbZIMMETTUR.Text = ""
        txtDEPARTMAN.Text = ""
        txtUNVAN.Text = ""
        lblUSER.Text = ""
        lblISLEMSAATI.Text = ""

        yenimi = False

        Dim sql
        sql = ""
        ' Each listed choice builds the same query, matching SERI_NO to the selected list text
        ' with single quotes doubled. A value of alan not listed here leaves sql empty.
        Select Case alan
            Case "Barkoda göre"
                sql = "SELECT * FROM tbl02ASSET WHERE SERI_NO='" + Replace(lstURUNLER.Text, "'", "''") + "'"
            Case "Seri no ya göre"
                sql = "SELECT * FROM tbl02ASSET WHERE SERI_NO='" + Replace(lstURUNLER.Text, "'", "''") + "'"
            Case "Envanter türüne göre"
                sql = "SELECT * FROM tbl02ASSET WHERE SERI_NO='" + Replace(lstURUNLER.Text, "'", "''") + "'"
            Case "Zimmetli kişiye göre"
                sql = "SELECT * FROM tbl02ASSET WHERE SERI_NO='" + Replace(lstURUNLER.Text, "'", "''") + "'"
            Case "Markaya göre"
                sql = "SELECT * FROM tbl02ASSET WHERE SERI_NO='" + Replace(lstURUNLER.Text, "'", "''") + "'"
            Case "Tüm Demirbaşları Listele"
                sql = "SELECT * FROM tbl02ASSET WHERE SERI_NO='" + Replace(lstURUNLER.Text, "'", "''") + "'"
        End Select

        BAGLAN()
        rs.Open(sql, cn)

        ' This On Error Resume Next stays in effect for the rest of the procedure, so any failing
        ' assignment is skipped and the next line runs.
        On Error Resume Next
        lblID.Text = rs("ID").value
        cbBARKOD.Text = rs("BARKOD").value
        cbSERINO.Text = rs("SERI_NO").value
        cmFIRMA.Text = rs("ALINDIGI_FIRMA").value
        txtFATURA.Text = rs("FATURA_NO").value
        dtpFATURA.Value = rs("FATURA_TARIHI").value
        dtpGARANTI.Value = rs("GARANTI_BITIS_TARIHI").value
        txtURUNBEDELI.Text = rs("URUN_BEDELI").value
        txtFATURALINKI.Text = rs("FATURA_LINKI").value
        cbMARKA.Text = rs("MARKA").value
        cbMODEL.Text = rs("MODEL").value
        cbKATEGORI.Text = rs("KATEGORI").value
        cbALTKATEGORI.Text = rs("ALTKATEGORI").value
        cbURUNTANIM.Text = rs("TANIM").value
        txtACIKLAMA.Text = rs("ACIKLAMA").value
        txtRESIMLINKI.Text = rs("GORSEL_LINKI").value

        lblKISIID.Text = rs("KISI_ID").value
        cbPERS_ADI.Text = rs("ADI").value
        txtPERS_TC.Text = rs("TC_NO").value
        dtpTESLIM.Value = rs("TESLIM_TARIHI").value
        dtpSONKULLANMA.Value = rs("SONKULLANMA_TARIHI").value
        cbZIMMETTUR.Text = rs("ZIMMET_TURU").value
        lblUSER.Text = rs("ISLEM_YAPAN").value
        lblISLEMSAATI.Text = rs("ISLEM_SAATI").value

        On Error Resume Next
        rs.close()
        rs = Nothing

        ' The person loaded with the record is kept as name plus TC number. For example, name "A"
        ' and TC "1" give "A(1)".
        ilkkisi = cbPERS_ADI.Text + "(" + txtPERS_TC.Text + ")"

        'PERSONEL TABLOSUNDAN GELEBİLECEK BİLGİLER
        Dim PERSONEL_rs, PERSONEL_SQL
        PERSONEL_rs = CreateObject("ADODB.Recordset")

        ' Department and title are looked up in the personnel table by the TC number just read
        ' from the asset record.
        PERSONEL_SQL = "SELECT ADI_SOYADI,TC_NO,DEPARTMAN,UNVAN FROM tbl03PERSONEL WHERE TC_NO='" + Replace(txtPERS_TC.Text, "'", "''") + "'"

        PERSONEL_rs.Open(PERSONEL_SQL, cn)
        If PERSONEL_rs("DEPARTMAN").value = Nothing Then
            txtDEPARTMAN.Text = ""
            txtUNVAN.Text = ""
        Else
            txtDEPARTMAN.Text = PERSONEL_rs("DEPARTMAN").value
            txtUNVAN.Text = PERSONEL_rs("UNVAN").value
        End If

        On Error Resume Next
        PERSONEL_rs.close()
        PERSONEL_rs = Nothing

        ' The connection is closed and released after both recordsets, so the next call depends on
        ' BAGLAN supplying cn again.
        cn.close()
        cn = Nothing

    End Sub

End Class
