''' <summary>
''' Lists the annual leave entitlement table in a grid, ordered by working period, and lets a
''' permitted user add a row of working period and earned days. Loading the form fills the grid. The
''' save button inserts the row through the shared connection con, closes it, and then reloads the
''' grid so the new row appears in order.
''' </summary>
Public Class FRM01_AYAR

    Private Sub FRM01_AYAR_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        YillikIzınYukle()
    End Sub

#Region "YILLIK İZİN HAK TABLOSU"
    'YILLIK İZİN HAKEDİŞ BİLGİLERİNİ LİSTELEME İÇİN DATAGRİDVİEW'E YÜKLER ...
    Private Sub YillikIzınYukle()
        dgYILLIKIZIN.DataSource = Nothing

        VeritabaninaBaglan()

        Dim vt_sorgu As New OleDb.OleDbCommand("SELECT * FROM tbl01YILLIKIZINHAK ORDER BY CALISMA_SURESI ASC", con)
        Dim vt_adaptor As New OleDb.OleDbDataAdapter(vt_sorgu)
        Dim vt_datase As New DataSet
        vt_adaptor.Fill(vt_datase, "tbl01YILLIKIZINHAK")
        dgYILLIKIZIN.DataSource = vt_datase.Tables("tbl01YILLIKIZINHAK").DefaultView
        dgYILLIKIZIN.Refresh()

        vt_sorgu = Nothing
        vt_adaptor = Nothing
        vt_datase = Nothing

        con.Close()
        dgYILLIKIZIN.AutoResizeColumns(System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells)
        ' Column 0 is hidden. With SELECT * this is whichever column the table lists first.
        dgYILLIKIZIN.Columns(0).Visible = False
        dgYILLIKIZIN.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dgYILLIKIZIN.ClearSelection()
    End Sub

    Private Sub cmdYILLIKIZINHAKEDIS_Click(sender As System.Object, e As System.EventArgs) Handles cmdYILLIKIZINHAKEDIS.Click
        ' Only the exact text "Hayır" blocks the insert. Any other value, empty included, lets it
        ' through.
        If yetkiayarkaydet = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If

        'ÇALIŞMA SÜRESİ VE HAKEDİLEN GÜN KAYDEDİLİR, TABLO YENİDEN LİSTELENİR ...
        VeritabaninaBaglan()

        Dim vt_kaydet As New OleDb.OleDbCommand("INSERT INTO tbl01YILLIKIZINHAK (CALISMA_SURESI, HAKEDILEN_GUN) VALUES (?, ?)", con)
        ' OleDb binds ? placeholders by position, so the order of these calls must match the
        ' column list; the names are ignored. Values go in as the raw combo box and text box
        ' strings.
        vt_kaydet.Parameters.AddWithValue("@CALISMA_SURESI", ComboBox1.Text)
        vt_kaydet.Parameters.AddWithValue("@HAKEDILEN_GUN", TextBox3.Text)
        con.Open()
        vt_kaydet.ExecuteNonQuery()
        vt_kaydet = Nothing
        con.Close()

        YillikIzınYukle()
    End Sub
#End Region

End Class
