' Fills a stock-entry form's pick lists from an OLE DB database and resets it for a new entry. On
' load, AcilistaYukle opens the shared connection con, binds the personnel, category and
' subcategory combo boxes, and closes con. The New menu puts the form into add mode through yenimi
' and the menu states.
Imports System.Data.OleDb

Partial Public Class FRM02_ENVANTER
    Inherits System.Windows.Forms.Form

    Private Sub FRM02_ENVANTER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        alan = ""
        AcilistaYukle()
        ' Runs after AcilistaYukle has blanked cbPERS_ADI, so it stores whatever name and TC show
        ' then, in the form "A(1)".
        ilkkisi = cbPERS_ADI.Text + "(" + txtPERS_TC.Text + ")"
    End Sub

    Private Sub AcilistaYukle()
        Dim ADAPTER, ADAPTER1, ADAPTER2 As OleDbDataAdapter
        ADAPTER = Nothing
        Dim DS As DataSet
        DS = Nothing
        Dim SorguPERS As OleDbCommand
        Dim SORGU, SORGU1 As OleDbCommand
        ' FormatDateTime yields a date-only string, so the picker gets today with no time part.
        dtpTESLIM.Value = FormatDateTime(Now, DateFormat.ShortDate)
        ' Must open con before the fills below; con is closed at the end, so each call reconnects.
        VeritabaninaBaglan()
        SorguPERS = New OleDbCommand("SELECT * FROM tbl03PERSONEL ORDER BY ADI_SOYADI ASC", con)

        ADAPTER = New OleDbDataAdapter(SorguPERS)
        DS = New DataSet
        ADAPTER.Fill(DS, "tbl03PERSONEL")
        Me.cbPERS_ADI.DataSource = DS.Tables("tbl03PERSONEL")
        Me.cbPERS_ADI.DisplayMember = "ADI_SOYADI"
        ' Blanked after binding so no person looks chosen, although the first row is current.
        cbPERS_ADI.Text = ""

        SorguPERS = Nothing
        ADAPTER = Nothing
        DS = Nothing
        REM BU SORGU TÜR ÖNERMEK İÇİN
        cbKATEGORI.DataSource = Nothing
        SORGU = New OleDbCommand("SELECT * FROM tbl00SECKATEGORI  ORDER BY KATEGORI", con)
        ADAPTER1 = New OleDbDataAdapter(SORGU)
        DS = New DataSet
        ADAPTER1.Fill(DS, "tbl00SECKATEGORI")
        cbKATEGORI.DataSource = DS.Tables("tbl00SECKATEGORI").DefaultView
        cbKATEGORI.Refresh()
        cbKATEGORI.DisplayMember = "KATEGORI"
        cbKATEGORI.ValueMember = "KATEGORI"
        cbKATEGORI.Text = ""
        SORGU = Nothing
        ADAPTER1 = Nothing
        DS = Nothing
        REM BU SORGU ALTKATEGORI lER İÇİN

        cbALTKATEGORI.DataSource = Nothing
        SORGU1 = New OleDbCommand("SELECT * FROM tbl00SECALTKAT ORDER BY ALTKATEGORI", con)
        ADAPTER2 = New OleDbDataAdapter(SORGU1)
        DS = New DataSet
        ADAPTER2.Fill(DS, "tbl00SECALTKAT")
        cbALTKATEGORI.DataSource = DS.Tables("tbl00SECALTKAT").DefaultView
        cbALTKATEGORI.Refresh()
        cbALTKATEGORI.DisplayMember = "ALTKATEGORI"
        cbALTKATEGORI.ValueMember = "ALTKATEGORI"
        cbALTKATEGORI.Text = ""
        SORGU1 = Nothing
        ADAPTER2 = Nothing
        DS = Nothing
        ' Every fill above needs con open, so it is closed only here.
        con.Close()
    End Sub

    Private Sub menuYENI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuYENI.Click
        yenimi = True
        menuDEGISTIR.Enabled = False
        menuCOGALT.Enabled = False
        menuSIL.Enabled = False
        menuEKLE.Enabled = True
        TemizleURUN()
        txtARA.Text = ""
        cbARANANALAN.Text = "" 'SONRASINDA OLAY TETIKLENIR 
        cbPERS_ADI.Text = "DEPO-YENİ"
        cbPERS_ADI.Select()
        ' The second Select leaves focus on the barcode box.
        cbBARKOD.Select()
        lstURUNLER.DataSource = Nothing

    End Sub
End Class
