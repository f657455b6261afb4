Imports System.Data.OleDb

Partial Public Class FRM02_KISILER
    Inherits System.Windows.Forms.Form

#Region "EĞİTIM BILGILERI"

    ''' <summary>
    ''' Saves edits to one planned-training row, using the ID that dgEGITIM1_DoubleClick put in
    ''' txtID_EGIT1. The status is written too, so changing it from 'Alınacak' to 'Alındı' moves the
    ''' row from the first grid to the second on reload.
    ''' </summary>
    Private Sub cmdEGITIMDEGIS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEGITIMDEGIS1.Click

        ' Editing and deleting trainings all check yetkiperskaydet. Only the exact value "Hayır"
        ' stops them.
        If yetkiperskaydet = "Hayır" Then MsgBox("Yetkiniz yok!", vbExclamation + vbOKOnly + vbDefaultButton1, "İşlem yapılamaz!") : Exit Sub
        ' A training name is required. Select puts the caret back in the empty box.
        If txtEGITIM1.Text = "" Then MsgBox("Eğitim adı yazılmadı!", vbExclamation + vbOKOnly + vbDefaultButton1, "Kayıt yapılamaz!") : txtEGITIM1.Select() : Exit Sub
        ' From here any error jumps to hata. That includes CDbl on an empty txtID_EGIT1 when no
        ' row was double-clicked.
        On Error GoTo hata

        BAGLAN()

        Dim sqll As Object
        ' Single quotes in the name and status become backticks so they cannot close the SQL
        ' literal; a name typed as A'B is saved as A`B. The date goes in as a string in the
        ' current culture's short date format.
        sqll = "UPDATE tbl03EGITIM SET EGITIM_TARIHI='" & FormatDateTime(dtpEGITIM1.Value, vbShortDate) & "', EGITIM_ADI='" & Replace(txtEGITIM1.Text, "'", "`") & "', DURUM='" & Replace(cbDURUM1.Text, "'", "`") & "' WHERE ID=" & CDbl(txtID_EGIT1.Text) & ""

        rs.Open(sqll, cn)
        MsgBox("Eğitim bilgisi değiştirildi.", vbInformation + vbOKOnly + vbDefaultButton1, "İşlem tamam.")
        ' Jumping past hata keeps the success path from also showing the error box.
        GoTo sil

hata:
        ' The error path closes rs and cn but leaves the edit fields filled, so the user can
        ' correct them and save again.
        MsgBox(Err.Description, vbExclamation + vbOKOnly + vbDefaultButton1, "Hata:" & Err.Number & " - Eğitim bilgisi değiştirme sorunu oluştu:")
        On Error Resume Next
        rs.close()
        cn.close()
        Exit Sub

' Cleanup errors are ignored so a failing Close cannot stop the grid reload below.
sil:
        On Error Resume Next
        rs.close()
        rs = Nothing
        cn.close()
        cn = Nothing

        txtEGITIM1.Text = ""
        ' The click runs EgitimBilgileriGetir, which refills both grids for txtID_USER so the
        ' saved change shows at once.
        cmdEGITIMGOSTER.PerformClick()
    End Sub

    Private Sub dgEGITIM1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgEGITIM1.CellContentClick

    End Sub

    ''' <summary>
    ''' Copies the double-clicked planned training into the first edit area. An empty or unbound
    ''' grid has no CurrentRow and is skipped.
    ''' </summary>
    Private Sub dgEGITIM1_DoubleClick(sender As Object, e As EventArgs) Handles dgEGITIM1.DoubleClick
        If dgEGITIM1.CurrentRow Is Nothing Then Exit Sub
        txtID_EGIT1.Text = ""
        dtpEGITIM1.Value = "01.01.1900"
        txtEGITIM1.Text = ""
        cbDURUM1.Text = ""

        Dim A As Object
        A = dgEGITIM1.CurrentRow.Index

        ' Columns 0 to 2 are hidden in the grid but still readable. Column 0 is the row ID used by
        ' update and delete, and columns 3 to 5 hold date, name and status.
        txtID_EGIT1.Text = CStr(dgEGITIM1(0, A).Value)
        dtpEGITIM1.Value = CDate(dgEGITIM1(3, A).Value)
        txtEGITIM1.Text = CStr(dgEGITIM1(4, A).Value)
        cbDURUM1.Text = CStr(dgEGITIM1(5, A).Value)
    End Sub

    Private Sub dgEGITIM2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgEGITIM2.CellContentClick

    End Sub

    ''' <summary>
    ''' Mirrors dgEGITIM1_DoubleClick for completed trainings, filling the second edit area that
    ''' cmdEGITIMDEGIS2 and cmdEGITIMSIL2 use.
    ''' </summary>
    Private Sub dgEGITIM2_DoubleClick(sender As Object, e As EventArgs) Handles dgEGITIM2.DoubleClick
        If dgEGITIM2.CurrentRow Is Nothing Then Exit Sub
        txtID_EGIT2.Text = ""
        dtpEGITIM2.Value = "01.01.1900"
        txtEGITIM2.Text = ""
        cbDURUM2.Text = ""

        Dim A As Object
        A = dgEGITIM2.CurrentRow.Index

        txtID_EGIT2.Text = CStr(dgEGITIM2(0, A).Value)
        dtpEGITIM2.Value = CDate(dgEGITIM2(3, A).Value)
        txtEGITIM2.Text = CStr(dgEGITIM2(4, A).Value)
        cbDURUM2.Text = CStr(dgEGITIM2(5, A).Value)
    End Sub

    ''' <summary>
    ''' Same steps as cmdEGITIMDEGIS1_Click, but reads the second edit area, whose ID comes from
    ''' dgEGITIM2.
    ''' </summary>
    Private Sub cmdEGITIMDEGIS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEGITIMDEGIS2.Click
        If yetkiperskaydet = "Hayır" Then MsgBox("Yetkiniz yok!", vbExclamation + vbOKOnly + vbDefaultButton1, "İşlem yapılamaz!") : Exit Sub
        If txtEGITIM2.Text = "" Then MsgBox("Eğitim adı yazılmadı!", vbExclamation + vbOKOnly + vbDefaultButton1, "Kayıt yapılamaz!") : txtEGITIM2.Select() : Exit Sub
        On Error GoTo hata

        BAGLAN()

        Dim sqll As Object
        ' A status changed back to 'Alınacak' moves the row to the first grid. Any status other
        ' than 'Alınacak' or 'Alındı' leaves it in neither grid after reload.
        sqll = "UPDATE tbl03EGITIM SET EGITIM_TARIHI='" & FormatDateTime(dtpEGITIM2.Value, vbShortDate) & "', EGITIM_ADI='" & Replace(txtEGITIM2.Text, "'", "`") & "', DURUM='" & Replace(cbDURUM2.Text, "'", "`") & "' WHERE ID=" & CDbl(txtID_EGIT2.Text) & ""

        rs.Open(sqll, cn)
        MsgBox("Eğitim bilgisi değiştirildi.", vbInformation + vbOKOnly + vbDefaultButton1, "İşlem tamam.")
        GoTo sil

hata:
        MsgBox(Err.Description, vbExclamation + vbOKOnly + vbDefaultButton1, "Hata:" & Err.Number & " - Eğitim bilgisi değiştirme sorunu oluştu:")
        On Error Resume Next
        rs.close()
        cn.close()
        Exit Sub

sil:
        On Error Resume Next
        rs.close()
        rs = Nothing
        cn.close()
        cn = Nothing

        txtEGITIM2.Text = ""
        cmdEGITIMGOSTER.PerformClick()
    End Sub

    ''' <summary>
    ''' Deletes the training whose ID came from the first grid. Answering No returns before any
    ''' connection is opened.
    ''' </summary>
    Private Sub cmdEGITIMSIL1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEGITIMSIL1.Click
        If yetkiperskaydet = "Hayır" Then MsgBox("Yetkiniz yok!", vbExclamation + vbOKOnly + vbDefaultButton1, "İşlem yapılamaz!") : Exit Sub
        If txtID_EGIT1.Text = "" Then MsgBox("Silinecek kayıt seçilmedi!", vbExclamation + vbOKOnly + vbDefaultButton1, "Silme işlemi yapılamıyor!") : Exit Sub
        If MsgBox("" & txtEGITIM1.Text & " isimli eğitim bilgisini silmek istediğinize emin misiniz?", _
        vbQuestion + vbYesNo, "Kayıt silinecek!") = vbNo Then Exit Sub

        ' BAGLAN runs before the handler is set, so only errors from building or running the
        ' DELETE reach hata.
        BAGLAN()
        On Error GoTo hata

        Dim sqll As Object
        ' CDbl turns the ID text into a number, so "15" gives WHERE ID=15 with no quotes.
        sqll = "DELETE * FROM tbl03EGITIM WHERE ID=" & CDbl(txtID_EGIT1.Text) & ""

        rs.Open(sqll, cn)

        On Error Resume Next
        rs = Nothing
        cn.close()
        cn = Nothing

        MsgBox("Eğitim bilgisi silindi.", vbInformation + vbOKOnly + vbDefaultButton1, "İşlem tamam.")

        ' Both grids and both edit areas are cleared rather than reloaded. The remaining rows show
        ' again only after cmdEGITIMGOSTER is pressed.
        EgitimBilgileriTemizle()
        Exit Sub

hata:
        MsgBox(Err.Description, vbExclamation + vbOKOnly + vbDefaultButton1, "Hata:" & Err.Number & " - Eğitim bilgisi silme sorunu oluştu:")
        On Error Resume Next
        rs.close()
        cn.close()

    End Sub

    ''' <summary>
    ''' Same as cmdEGITIMSIL1_Click for the completed-training area, and it also ends by clearing
    ''' both grids.
    ''' </summary>
    Private Sub cmdEGITIMSIL2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEGITIMSIL2.Click
        If yetkiperskaydet = "Hayır" Then MsgBox("Yetkiniz yok!", vbExclamation + vbOKOnly + vbDefaultButton1, "İşlem yapılamaz!") : Exit Sub
        If txtID_EGIT2.Text = "" Then MsgBox("Silinecek kayıt seçilmedi!", vbExclamation + vbOKOnly + vbDefaultButton1, "Silme işlemi yapılamıyor!") : Exit Sub
        If MsgBox("" & txtEGITIM2.Text & " isimli eğitim bilgisini silmek istediğinize emin misiniz?", _
        vbQuestion + vbYesNo, "Kayıt silinecek!") = vbNo Then Exit Sub

        BAGLAN()
        On Error GoTo hata

        Dim sqll As Object
        sqll = "DELETE * FROM tbl03EGITIM WHERE ID=" & CDbl(txtID_EGIT2.Text) & ""

        rs.Open(sqll, cn)

        On Error Resume Next
        rs = Nothing
        cn.close()
        cn = Nothing

        MsgBox("Eğitim bilgisi silindi.", vbInformation + vbOKOnly + vbDefaultButton1, "İşlem tamam.")

        EgitimBilgileriTemizle()
        Exit Sub

hata:
        MsgBox(Err.Description, vbExclamation + vbOKOnly + vbDefaultButton1, "Hata:" & Err.Number & " - Eğitim bilgisi silme sorunu oluştu:")
        On Error Resume Next
        rs.close()
        cn.close()
    End Sub

#End Region

#Region "PERSONEL BILGILERI"

    ''' <summary>
    ''' Opening the list on focus lets a user who tabs or clicks into the combo pick a value without
    ''' pressing the arrow. The five handlers below do the same for their combos.
    ''' </summary>
    Private Sub cbCINSIYET_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCINSIYET.GotFocus
        cbCINSIYET.DroppedDown = True
    End Sub

    Private Sub cbSTATU_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSTATU.GotFocus
        cbSTATU.DroppedDown = True
    End Sub

    Private Sub cbPERS_DEPART_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbPERS_DEPART.GotFocus
        cbPERS_DEPART.DroppedDown = True
    End Sub

    Private Sub cbPERS_GOREV_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbPERS_GOREV.GotFocus
        cbPERS_GOREV.DroppedDown = True
    End Sub

    Private Sub cbPERS_DURUM_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbPERS_DURUM.GotFocus
        cbPERS_DURUM.DroppedDown = True
    End Sub

    Private Sub cbPERS_LOKASYON_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbPERS_LOKASYON.GotFocus
        cbPERS_LOKASYON.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Clicking the label filters the person grid by the status text as a substring. An empty box
    ''' gives "%%", which matches every row whose STATU is not null.
    ''' </summary>
    Private Sub lblSTATU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSTATU.Click
        dgPERSONEL.DataSource = Nothing

        VeritabaninaBaglan()

        ' Rows come back ordered by KISI_ID, unlike the name and sicil searches, which sort by the
        ' searched field.
        Dim KomutPERSONEL As OleDbCommand = New OleDbCommand("SELECT * FROM tbl03PERSONEL WHERE STATU Like ? ORDER BY KISI_ID ASC", con)
        ' OLE DB binds by the position of ?, so the name "@STATU" has no effect.
        KomutPERSONEL.Parameters.AddWithValue("@STATU", "%" & cbSTATU.Text & "%")

        Dim VeriPERSONEL As OleDbDataAdapter
        Dim OzetPERSONEL As DataSet
        VeriPERSONEL = New OleDbDataAdapter(KomutPERSONEL)
        OzetPERSONEL = New DataSet()
        VeriPERSONEL.Fill(OzetPERSONEL, "tbl03PERSONEL")
        dgPERSONEL.DataSource = OzetPERSONEL.Tables("tbl03PERSONEL").DefaultView
        dgPERSONEL.Refresh()

        KomutPERSONEL = Nothing
        VeriPERSONEL = Nothing
        OzetPERSONEL = Nothing

        ' Closing right after Fill is fine because the DataSet keeps the rows, and the grid binds
        ' to its DefaultView without the connection.
        con.Close()

        dgPERSONEL.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)

        ' Column 0, the ID, is hidden but kept, since KisiDetayGetir and the person delete read it
        ' by index.
        dgPERSONEL.Columns(0).Visible = False
    End Sub

    ''' <summary>
    ''' Same search by gender, taking cbCINSIYET as a substring. Typing "A" lists everyone whose
    ''' CINSIYET contains an A.
    ''' </summary>
    Private Sub lblCINSIYET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCINSIYET.Click
        dgPERSONEL.DataSource = Nothing

        VeritabaninaBaglan()

        Dim KomutPERSONEL As OleDbCommand = New OleDbCommand("SELECT * FROM tbl03PERSONEL WHERE CINSIYET Like ? ORDER BY KISI_ID ASC", con)
        KomutPERSONEL.Parameters.AddWithValue("@CINSIYET", "%" & cbCINSIYET.Text & "%")

        Dim VeriPERSONEL As OleDbDataAdapter
        Dim OzetPERSONEL As DataSet
        VeriPERSONEL = New OleDbDataAdapter(KomutPERSONEL)
        OzetPERSONEL = New DataSet()
        VeriPERSONEL.Fill(OzetPERSONEL, "tbl03PERSONEL")
        dgPERSONEL.DataSource = OzetPERSONEL.Tables("tbl03PERSONEL").DefaultView
        dgPERSONEL.Refresh()

        KomutPERSONEL = Nothing
        VeriPERSONEL = Nothing
        OzetPERSONEL = Nothing

        con.Close()

        dgPERSONEL.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)

        dgPERSONEL.Columns(0).Visible = False
    End Sub

    ''' <summary>
    ''' Same search by department. It reads cbPERS_DEPART, the combo that KisiDetayGetir fills from
    ''' column 5.
    ''' </summary>
    Private Sub lblDEPARTMAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDEPARTMAN.Click
        dgPERSONEL.DataSource = Nothing

        VeritabaninaBaglan()

        Dim KomutPERSONEL As OleDbCommand = New OleDbCommand("SELECT * FROM tbl03PERSONEL WHERE DEPARTMAN Like ? ORDER BY KISI_ID ASC", con)
        KomutPERSONEL.Parameters.AddWithValue("@DEPARTMAN", "%" & cbPERS_DEPART.Text & "%")

        Dim VeriPERSONEL As OleDbDataAdapter
        Dim OzetPERSONEL As DataSet
        VeriPERSONEL = New OleDbDataAdapter(KomutPERSONEL)
        OzetPERSONEL = New DataSet()
        VeriPERSONEL.Fill(OzetPERSONEL, "tbl03PERSONEL")
        dgPERSONEL.DataSource = OzetPERSONEL.Tables("tbl03PERSONEL").DefaultView
        dgPERSONEL.Refresh()

        KomutPERSONEL = Nothing
        VeriPERSONEL = Nothing
        OzetPERSONEL = Nothing

        con.Close()

        dgPERSONEL.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)

        dgPERSONEL.Columns(0).Visible = False
    End Sub

    ''' <summary>
    ''' Same search on the DURUM column, fed from cbPERS_DURUM. Its exact value "AYRILDI" also
    ''' drives the exit-date display below.
    ''' </summary>
    Private Sub lblDURUM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDURUM.Click
        dgPERSONEL.DataSource = Nothing

        VeritabaninaBaglan()

        Dim KomutPERSONEL As OleDbCommand = New OleDbCommand("SELECT * FROM tbl03PERSONEL WHERE DURUM Like ? ORDER BY KISI_ID ASC", con)
        KomutPERSONEL.Parameters.AddWithValue("@DURUM", "%" & cbPERS_DURUM.Text & "%")

        Dim VeriPERSONEL As OleDbDataAdapter
        Dim OzetPERSONEL As DataSet
        VeriPERSONEL = New OleDbDataAdapter(KomutPERSONEL)
        OzetPERSONEL = New DataSet()
        VeriPERSONEL.Fill(OzetPERSONEL, "tbl03PERSONEL")
        dgPERSONEL.DataSource = OzetPERSONEL.Tables("tbl03PERSONEL").DefaultView
        dgPERSONEL.Refresh()

        KomutPERSONEL = Nothing
        VeriPERSONEL = Nothing
        OzetPERSONEL = Nothing

        con.Close()

        dgPERSONEL.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)

        dgPERSONEL.Columns(0).Visible = False
    End Sub

    ''' <summary>
    ''' The exit date and its label show only when the status is exactly "AYRILDI". For any other
    ''' status they are hidden, but dtpCIKIS keeps its value.
    ''' </summary>
    Private Sub cbPERS_DURUM_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPERS_DURUM.SelectedIndexChanged
        If cbPERS_DURUM.Text = "AYRILDI" Then
            lblISTENCIKISTAR.Visible = True
            dtpCIKIS.Visible = True
        Else
            lblISTENCIKISTAR.Visible = False
            dtpCIKIS.Visible = False
        End If
    End Sub

#End Region

End Class
