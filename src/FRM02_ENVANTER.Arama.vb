Imports System.Data.OleDb
Partial Public Class FRM02_ENVANTER
    Inherits System.Windows.Forms.Form

    Private Sub cmdARAA_Click(sender As Object, e As EventArgs) _
  Handles cmdARAA.Click
        'arama yaparken her zaman yapılacak birşey seçilmiş mi kontrolü yapılmalı, yoksa arama yapmayınız
        If cbARANANALAN.Text = "Tüm Demirbaşları Listele" Then
            'herşeyi listele içinbir kontrol yapmaya gerek yok
        Else
            If cbARANANALAN.Text = "" Then
                MsgBox _
                    ("Arama yapılacak alanı seçiniz...", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
                cbARANANALAN.Select()
                Exit Sub
            End If
            ' Only an empty box is rejected; spaces alone pass as a search word.
            If txtARA.Text = "" Then
                MsgBox _
                    ("Arama yapılacak kelime yazınız...", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
                txtARA.Select()
                Exit Sub
            End If
        End If
        lstURUNLER.Enabled = True
        'listboxı temizle
        On Error Resume Next
        lstURUNLER.Items.Clear()
        Dim cmdKATARA As OleDbCommand
        Dim datKATARA As OleDbDataAdapter
        Dim dsKATARA As DataSet
        Dim sql As String 'if içinde alacak sql değeri
        Dim basilacakKolon As String
        Dim MesajGoster As String
        '-----------------------------------DİKKAT DİKKAT DİKKAT--------------------------------
        'üstteki değişkenler aşağı doğru olabildiğince benzer isimlerle gidiyor bir if'teki sql
        'aşağıdaki datadapterin arama yapması için olan değer, onun içindeki sonuç sayısının ise 
        'sınıfları belli edilir, herhangi birinin içindeki listboxa basılacak kolon ise displaymember
        'olarak belli edilir. böylece işe yarar kolon dışındaki kolonlar gizlenmiş olur
        'üstteki değişkenlerle kullanıcının arama yaptığı tablodan çekilecek kolon ve filtrelenecek kolon
        'belirlenir. Sonra temizleme amacıyla kullandığımız ds listboxa gösterildi (display member
        'edilir ve datasource yapılır).
        'FARKLI DURUMLAR İÇİN FARKLI SQL KOMUTU KULLANIMI
        sql = ""
        basilacakKolon = ""
        MesajGoster = ""
        ' The query is picked from alan, not from the cbARANANALAN text checked above. If alan
        ' matches no case, sql stays empty.
        Select Case alan 'hangi kutucuğa göre arama yapılacak belirlenir
            Case "Barkoda göre"
                sql = "SELECT BARKOD,SERI_NO FROM tbl02ASSET WHERE BARKOD like ?  " _
                      & "ORDER BY BARKOD"
                basilacakKolon = "SERI_NO"
                MesajGoster = "> içeren barkoda ait bir seri no bulunamadı."
            Case "Seri no ya göre"
                sql = "SELECT SERI_NO FROM tbl02ASSET WHERE SERI_NO like " _
                      & "? " & "ORDER BY SERI_NO"
                basilacakKolon = "SERI_NO"
                MesajGoster = "> içeren seri no bulunamadı."
            Case "Envanter türüne göre"
                sql = "SELECT SERI_NO,KATEGORI FROM tbl02ASSET WHERE KATEGORI like " _
                      & "? " & "ORDER BY KATEGORI"
                basilacakKolon = "SERI_NO"
                MesajGoster = "> içeren envanter türüne ait bir seri no bulunamadı."
            Case "Zimmetli kişiye göre"
                sql = "SELECT SERI_NO,ADI FROM tbl02ASSET WHERE ADI like " _
                      & "? " & "ORDER BY ADI"
                basilacakKolon = "SERI_NO"
                MesajGoster = "> içeren zimmetli kişi adına ait bir seri no bulunamadı."
            Case "Markaya göre"
                sql = "SELECT SERI_NO,ADI FROM tbl02ASSET WHERE MARKA like " _
                      & "? " & "ORDER BY MARKA"
                basilacakKolon = "SERI_NO"
                MesajGoster = "> içeren üretici firmaya  ait bir seri no bulunamadı."
            Case "Tüm Demirbaşları Listele"
                sql = "SELECT SERI_NO, MODEL FROM tbl02ASSET ORDER BY SERI_NO"
                basilacakKolon = "SERI_NO"
                MesajGoster = "Kayıtlı hiç envanter bulunamadı.>"
        End Select 'select case kapandı, aramayı yapacak sorgu ve sonuçlandıracak diğer değişkenler belirlendi

        'listboxı temizleyip yeni arama sonuçlarını göstermek için datasource ile yapıyoruz
        lstURUNLER.DataSource = Nothing
        VeritabaninaBaglan() 'tarihin en başına almak lazım, bağlantı emri yoksa hata verir
        cmdKATARA = New OleDbCommand(sql, con)
        ' Only the filtered queries have a ? placeholder. OleDb binds by position, so the name
        ' @ARA is not used for matching. "%AB%" matches any value containing AB, such as "XAB1".
        If sql.Contains("?") Then
            cmdKATARA.Parameters.AddWithValue("@ARA", "%" & txtARA.Text & "%")
        End If
        datKATARA = New OleDbDataAdapter(cmdKATARA)
        dsKATARA = New DataSet
        ' The table name given here must match the one read back on the next lines.
        datKATARA.Fill(dsKATARA, "tbl02ASSET")
        lstURUNLER.DataSource = dsKATARA.Tables("tbl02ASSET")
        ' Only SERI_NO is shown; the other selected columns stay in the bound rows.
        lstURUNLER.DisplayMember = basilacakKolon
        'bağlantıyı kapatmak yararlı veya gerekli olabilir
        cmdKATARA = Nothing
        datKATARA = Nothing
        dsKATARA = Nothing
        con.Close()
        'eğer sonuç yoksa uyarı ver
        If lstURUNLER.Items.Count = 0 Then ' doğru çalışıyor
            ' MesajGoster starts with ">", so searching AB shows "<AB> içeren seri no
            ' bulunamadı.". When listing everything, txtARA may be empty, giving "<Kayıtlı hiç
            ' envanter bulunamadı.>".
            MsgBox("<" & txtARA.Text & MesajGoster, MsgBoxStyle.Exclamation, "Arama tamamlandı")
        End If
    End Sub


    Private Sub cbZIMMETTUR_SelectedIndexChanged(sender As Object, e As EventArgs) _
Handles cbZIMMETTUR.SelectedIndexChanged
        ' This is an exact text match. Any other choice hides both the date picker and its label.
        If cbZIMMETTUR.Text = "Son kullanma tarihli" Then
            dtpSONKULLANMA.Visible = True
            lblSonKullanmatarihi.Visible = True
        Else
            dtpSONKULLANMA.Visible = False
            lblSonKullanmatarihi.Visible = False
        End If
    End Sub
End Class
