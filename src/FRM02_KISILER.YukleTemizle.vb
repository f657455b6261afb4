' Fills the form's lookup combo boxes from the OleDb database when the form opens, and resets
' every input so a new person can be entered. Each loader runs the same steps: connect, run one
' SELECT, fill a new DataSet, bind the resulting table to one combo box, blank its text, then
' close the shared connection. The load handler runs the five loaders in turn and then focuses the
' name box. The New menu item and FormuTemizle share the reset path, which clears fields, unbinds
' both grids and clears the education details.
Imports System.Data.OleDb

Partial Public Class FRM02_KISILER
    Inherits System.Windows.Forms.Form

#Region " LOAD EVENT "

    ''' <summary>
    ''' All lists are bound before focus moves to the name box, so the user can type or pick from a
    ''' filled list straight away.
    ''' </summary>
    Private Sub FRM02_KISILER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call StatuYukle()
        Call KisileriYukle()
        Call DepartmanYukle()
        Call UnvanYukle()
        Call LokasyonYukle()
        cbPERS_ADI.Select()
    End Sub

    Private Sub StatuYukle()
        Call VeritabaninaBaglan()

        ' The command uses the shared con, which VeritabaninaBaglan is called just before to
        ' prepare; each loader reopens it and closes it at the end.
        Dim cmd As New OleDbCommand("SELECT STATU FROM tbl00SECSTATU ORDER BY ID", con)
        Dim dat As New OleDbDataAdapter(cmd)
        Dim xtable As New DataSet()
        dat.Fill(xtable, "tbl00SECSTATU") 'Adaptörü dat DataAdaptöründeki tbl00SECSTATU tablosunu doldur
        cbSTATU.DataSource = xtable.Tables("tbl00SECSTATU")
        cbSTATU.DisplayMember = "STATU"
        ' Binding a DataSource selects the first row, so the text is cleared afterwards to leave
        ' the box empty until the user chooses.
        cbSTATU.Text = ""

        ' On Error Resume Next takes effect only from here, so an error in the query or Fill above
        ' still reaches the caller; only the cleanup and close run with errors ignored.
        On Error Resume Next : cmd = Nothing : dat = Nothing : xtable = Nothing : con.Close() 'bu sub ya kullanılmıştır.
    End Sub

    Private Sub KisileriYukle()
        Call VeritabaninaBaglan()

        ' Names are listed alphabetically, one per personnel row, so duplicate names appear more
        ' than once.
        Dim cmd As New OleDbCommand("SELECT ADI_SOYADI FROM tbl03PERSONEL ORDER BY ADI_SOYADI", con)
        Dim dat As New OleDbDataAdapter(cmd)
        Dim xtable As New DataSet()
        dat.Fill(xtable, "tbl03PERSONEL") 'Adaptörü dat DataAdaptöründeki tbl03PERSONEL tablosunu doldur
        cbPERS_ADI.DataSource = xtable.Tables("tbl03PERSONEL")
        cbPERS_ADI.DisplayMember = "ADI_SOYADI"
        cbPERS_ADI.Text = ""

        On Error Resume Next : cmd = Nothing : dat = Nothing : xtable = Nothing : con.Close() 'bu sub ya kullanılmıştır.
    End Sub

    Private Sub DepartmanYukle()
        Call VeritabaninaBaglan()

        ' DISTINCT builds the department list from values already stored on personnel rows, so a
        ' department shows up only once someone has it.
        Dim cmd As New OleDbCommand("SELECT DISTINCT(DEPARTMAN) FROM tbl03PERSONEL ORDER BY DEPARTMAN", con)
        Dim dat As New OleDbDataAdapter(cmd)
        Dim xtable As New DataSet()
        dat.Fill(xtable, "tbl03PERSONEL") 'Adaptörü dat DataAdaptöründeki tbl03PERSONEL tablosunu doldur
        cbPERS_DEPART.DataSource = xtable.Tables("tbl03PERSONEL")
        cbPERS_DEPART.DisplayMember = "DEPARTMAN"
        cbPERS_DEPART.Text = ""

        On Error Resume Next : cmd = Nothing : dat = Nothing : xtable = Nothing : con.Close() 'bu sub ya kullanılmıştır.
    End Sub

    Private Sub UnvanYukle()
        Call VeritabaninaBaglan()

        ' Titles are drawn the same way, one entry per distinct UNVAN value in personnel.
        Dim cmd As New OleDbCommand("SELECT DISTINCT(UNVAN) FROM tbl03PERSONEL ORDER BY UNVAN", con)
        Dim dat As New OleDbDataAdapter(cmd)
        Dim xtable As New DataSet()
        dat.Fill(xtable, "tbl03PERSONEL") 'Adaptörü dat DataAdaptöründeki tbl03PERSONEL tablosunu doldur
        cbPERS_GOREV.DataSource = xtable.Tables("tbl03PERSONEL")
        cbPERS_GOREV.DisplayMember = "UNVAN"
        cbPERS_GOREV.Text = ""

        On Error Resume Next : cmd = Nothing : dat = Nothing : xtable = Nothing : con.Close() 'bu sub ya kullanılmıştır.
    End Sub

    Private Sub LokasyonYukle()
        Call VeritabaninaBaglan()

        Dim cmd As New OleDbCommand("SELECT DISTINCT(LOKASYON) FROM tbl03PERSONEL ORDER BY LOKASYON", con)
        Dim dat As New OleDbDataAdapter(cmd)
        Dim xtable As New DataSet()
        dat.Fill(xtable, "tbl03PERSONEL") 'Adaptörü dat DataAdaptöründeki tbl03PERSONEL tablosunu doldur
        cbPERS_LOKASYON.DataSource = xtable.Tables("tbl03PERSONEL")
        cbPERS_LOKASYON.DisplayMember = "LOKASYON"
        cbPERS_LOKASYON.Text = ""

        On Error Resume Next : cmd = Nothing : dat = Nothing : xtable = Nothing : con.Close() 'bu sub ya kullanılmıştır.
    End Sub

#End Region

#Region " FORM MENÜSÜ "

    Private Sub menuYENI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles menuYENI.Click
        FormuTemizle()
        ' Restores the plain title after the fields are cleared.
        Me.Text = "KİŞİ BİLGİLERİ"
    End Sub

#End Region

#Region " Form Temizleme "

    Private Sub FormuTemizle()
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
        ' FormatDateTime drops the time part; the resulting string is converted back to a Date for
        ' the picker, giving today at midnight.
        dtpGIRIS.Value = FormatDateTime(Now, DateFormat.ShortDate)
        ' Exit and birth dates are reset to 1 January 1900; with day and month both 01, the value
        ' is the same under either order.
        dtpCIKIS.Value = FormatDateTime("01.01.1900", DateFormat.ShortDate)
        dtpDOGUM.Value = FormatDateTime("01.01.1900", DateFormat.ShortDate)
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

        ' Unbinding the grids removes the rows shown for the previously loaded person.
        dgPERSONEL.DataSource = Nothing
        dgZIMMET.DataSource = Nothing

        Call EgitimBilgileriTemizle()

        ' Returns focus to the name box so entry can start at once.
        cbPERS_ADI.Select()
    End Sub

#End Region

End Class
