' Maintains three single-column lookup tables of statuses, categories and subcategories, each
' shown in its own list box. Lists are read through the shared connection con into a DataSet and
' bound to the list, while writes go through cn and rs opened by BAGLAN, with each SQL statement
' built as a string. Every save or delete runs in the same order: check the permission flag, run
' the statement, close and release rs and cn, reopen con with VeritabaninaBaglan, reload only the
' affected list, then close con. A save inserts a new value when nothing is selected in the list,
' and otherwise renames the selected value.
Imports System.Data.OleDb
Imports IXRIZA.modBAGLAN

Public Class FRM00_ALANAYAR
    ''' <summary>
    ''' Opens con once, fills all three lists from it, then closes it, so the connection is not held
    ''' open while the form is idle.
    ''' </summary>
    Private Sub FRM00_ALANAYAR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        modBAGLAN.VeritabaninaBaglan()
        Call ListeyeStatuYukle()
        Call ListeyeKategoriYukle()
        Call ListeyeAltKategoriYukle()

        ' On Error Resume Next takes effect only from this line, so a failing query in the loaders
        ' above still raises; only an error from closing is swallowed.
        On Error Resume Next
        con.Close()

    End Sub

    ''' <summary>
    ''' Clearing DataSource first lets the list be rebound to a fresh DataSet after every change.
    ''' Display and value members are the same single column, so the list's Text is the stored value
    ''' itself, which the save and delete handlers use as the WHERE key. Unlike the other two
    ''' loaders there is no ORDER BY, so rows come in whatever order the database returns.
    ''' </summary>
    Private Sub ListeyeStatuYukle()

        lstSTATU.DataSource = Nothing
        Dim drp As New OleDb.OleDbCommand("SELECT * FROM tbl00SECSTATU", con)

        Dim drp1 As New OleDb.OleDbDataAdapter(drp)
        Dim ds As New DataSet
        drp1.Fill(ds, "tbl00SECSTATU")
        lstSTATU.DataSource = ds.Tables("tbl00SECSTATU").DefaultView
        lstSTATU.Refresh()
        lstSTATU.DisplayMember = "STATU"
        lstSTATU.ValueMember = "STATU"
        drp = Nothing
        drp1 = Nothing
        ds = Nothing

        txtSTATU.Text = ""
        ' Leaving no row selected makes the next save an insert; selecting a row turns the next
        ' save into an update of that row.
        lstSTATU.SelectedIndex = -1

    End Sub
    Private Sub ListeyeKategoriYukle()

        lstKATEGORI.DataSource = Nothing
        ' Sorted by name, so after a save or delete the list is reordered and the edited value may
        ' move.
        Dim drp As New OleDb.OleDbCommand("SELECT * FROM tbl00SECKATEGORI  ORDER BY KATEGORI", con)

        Dim drp1 As New OleDb.OleDbDataAdapter(drp)
        Dim ds As New DataSet
        drp1.Fill(ds, "tbl00SECKATEGORI")
        lstKATEGORI.DataSource = ds.Tables("tbl00SECKATEGORI").DefaultView
        lstKATEGORI.Refresh()
        lstKATEGORI.DisplayMember = "KATEGORI"
        lstKATEGORI.ValueMember = "KATEGORI"
        drp = Nothing
        drp1 = Nothing
        ds = Nothing

        txtKATEGORI.Text = ""
        lstKATEGORI.SelectedIndex = -1

    End Sub
    Private Sub ListeyeAltKategoriYukle()

        lstALTKATEGORI.DataSource = Nothing
        Dim drp As New OleDb.OleDbCommand("SELECT * FROM tbl00SECALTKAT ORDER BY ALTKATEGORI", con)

        Dim drp1 As New OleDb.OleDbDataAdapter(drp)
        Dim ds As New DataSet
        drp1.Fill(ds, "tbl00SECALTKAT")
        lstALTKATEGORI.DataSource = ds.Tables("tbl00SECALTKAT").DefaultView
        lstALTKATEGORI.Refresh()
        lstALTKATEGORI.DisplayMember = "ALTKATEGORI"
        lstALTKATEGORI.ValueMember = "ALTKATEGORI"
        drp = Nothing
        drp1 = Nothing
        ds = Nothing

        txtALTKATEGORI.Text = ""
        lstALTKATEGORI.SelectedIndex = -1

    End Sub
    ''' <summary>
    ''' Clearing the selection is how the user goes back from edit mode to insert mode, because the
    ''' save handlers branch on SelectedIndex.
    ''' </summary>
    Private Sub TemizleSTATU_Click(sender As Object, e As EventArgs) Handles TemizleSTATU.Click
        txtSTATU.Text = ""
        lstSTATU.SelectedIndex = -1
    End Sub
    Private Sub TemizleKAT_Click(sender As Object, e As EventArgs) Handles TemizleKAT.Click
        txtKATEGORI.Text = ""
        lstKATEGORI.SelectedIndex = -1
    End Sub
    Private Sub TemizleALTKAT_Click(sender As Object, e As EventArgs) Handles TemizleALTKAT.Click
        txtALTKATEGORI.Text = ""
        lstALTKATEGORI.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Copies the selected value into the text box for editing; the row stays selected, so the next
    ''' save renames it.
    ''' </summary>
    Private Sub lstSTATU_DoubleClick(sender As Object, e As EventArgs) Handles lstSTATU.DoubleClick
        txtSTATU.Text = lstSTATU.Text
    End Sub

    Private Sub lstKATEGORI_DoubleClick(sender As Object, e As EventArgs) Handles lstKATEGORI.DoubleClick
        txtKATEGORI.Text = lstKATEGORI.Text
    End Sub

    ''' <summary>
    ''' Unlike the other two lists, this copies on every selection change rather than on
    ''' double-click, so any click that selects a row also fills the text box.
    ''' </summary>
    Private Sub lstALTKATEGORI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstALTKATEGORI.SelectedIndexChanged
        txtALTKATEGORI.Text = lstALTKATEGORI.Text
    End Sub

    Private Sub KaydetSTATU_Click(sender As Object, e As EventArgs) Handles KaydetSTATU.Click
        ' The permission flag is a string; only the exact value "Hayır" blocks the save, and any
        ' other value, including an empty one, lets it continue.
        If yetkiotoalankaydet = "Hayır" Then
            MsgBox("Yetkiniz yok!", vbExclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        If lstSTATU.SelectedIndex < 0 Then
            BAGLAN()
            On Error GoTo hata1
            Dim yaz As Object
            ' Single quotes are doubled so that a value like O'Neil becomes 'O''Neil' inside the
            ' SQL literal; an empty text box inserts an empty string.
            yaz = "INSERT INTO tbl00SECSTATU (STATU) " _
                  & "VALUES ('" & Replace(txtSTATU.Text, "'", "''") & "')"
            rs.Open(yaz, cn)
            MsgBox("Kayıt eklendi.", vbInformation, "İşlem tamam.")
            GoTo hemenson

        Else

            ' Answering No exits before any connection is opened, so nothing needs cleaning up.
            If MsgBox("Seçili kaydı değiştirmek istediğinize emin misiniz?", vbYesNo + vbQuestion, lstSTATU.Text & " isimli kayıt seçili!") = vbNo Then Exit Sub

            BAGLAN()
            On Error GoTo hata1
            Dim degistir As Object
            ' The WHERE clause matches the old value from the list, so every row holding that
            ' exact text is renamed; selecting "A" and typing "B" gives SET STATU='B' WHERE
            ' STATU='A'.
            degistir = "UPDATE tbl00SECSTATU SET STATU='" & Replace(txtSTATU.Text, "'", "''") & _
                       "' WHERE STATU='" & Replace(lstSTATU.Text, "'", "''") & "'"
            rs.Open(degistir, cn)
            MsgBox("Kayıt değiştirildi.", vbInformation, "İşlem tamam.")


        End If
        ' The update branch falls through to here, while the insert branch has already jumped, so
        ' both end at the same cleanup and reload.
        GoTo hemenson

' On failure the caption shows Err.Number and the message shows its description; rs and cn are
' closed and the handler exits without reloading, so the list keeps its old contents and
' selection.
hata1:
        MsgBox(Err.Description, vbExclamation, "Hata:" & Err.Number & " - Statü kayıt sorunu oluştu:")
        On Error Resume Next
        rs.close()
        cn.close()
        Exit Sub

' Cleanup errors are ignored. cn is released, and the reload goes through con after
' VeritabaninaBaglan, which also clears the text box and the selection.
hemenson:
        On Error Resume Next
        rs.close()
        rs = Nothing
        cn.close()
        cn = Nothing


        Call VeritabaninaBaglan()
        Call ListeyeStatuYukle()
        On Error Resume Next
        con.Close()

    End Sub

    ''' <summary>
    ''' Same flow as KaydetSTATU_Click, applied to the category table and its list.
    ''' </summary>
    Private Sub KaydetKAT_Click(sender As Object, e As EventArgs) Handles KaydetKAT.Click
        If yetkiotoalankaydet = "Hayır" Then
            MsgBox("Yetkiniz yok!", vbExclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        If lstKATEGORI.SelectedIndex < 0 Then
            BAGLAN()
            On Error GoTo hata1
            Dim yaz As Object
            yaz = "INSERT INTO tbl00SECKATEGORI (KATEGORI) " _
                  & "VALUES ('" & Replace(txtKATEGORI.Text, "'", "''") & "')"
            rs.Open(yaz, cn)
            MsgBox("Kayıt eklendi.", vbInformation, "İşlem tamam.")
            GoTo hemenson

        Else

            If MsgBox("Seçili kaydı değiştirmek istediğinize emin misiniz?", vbYesNo + vbQuestion, lstKATEGORI.Text & " isimli kayıt seçili!") = vbNo Then Exit Sub

            BAGLAN()
            On Error GoTo hata1
            Dim degistir As Object
            degistir = "UPDATE tbl00SECKATEGORI SET KATEGORI='" & Replace(txtKATEGORI.Text, "'", "''") & _
                       "' WHERE KATEGORI='" & Replace(lstKATEGORI.Text, "'", "''") & "'"
            rs.Open(degistir, cn)
            MsgBox("Kayıt değiştirildi.", vbInformation, "İşlem tamam.")


        End If
        GoTo hemenson

hata1:
        MsgBox(Err.Description, vbExclamation, "Hata:" & Err.Number & " - Kategori kayıt sorunu oluştu:")
        On Error Resume Next
        rs.close()
        cn.close()
        Exit Sub

hemenson:
        On Error Resume Next
        rs.close()
        rs = Nothing
        cn.close()
        cn = Nothing

        Call VeritabaninaBaglan()
        Call ListeyeKategoriYukle()
        On Error Resume Next
        con.Close()

    End Sub

    ''' <summary>
    ''' Same flow as KaydetSTATU_Click for the subcategory table; its error caption reuses the
    ''' category wording.
    ''' </summary>
    Private Sub KaydetALTKAT_Click(sender As Object, e As EventArgs) Handles KaydetALTKAT.Click
        If yetkiotoalankaydet = "Hayır" Then
            MsgBox("Yetkiniz yok!", vbExclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        If lstALTKATEGORI.SelectedIndex < 0 Then
            BAGLAN()
            On Error GoTo hata1
            Dim yaz As Object
            yaz = "INSERT INTO tbl00SECALTKAT (ALTKATEGORI) " _
                  & "VALUES ('" & Replace(txtALTKATEGORI.Text, "'", "''") & "')"
            rs.Open(yaz, cn)
            MsgBox("Kayıt eklendi.", vbInformation, "İşlem tamam.")
            GoTo hemenson

        Else

            If MsgBox("Seçili kaydı değiştirmek istediğinize emin misiniz?", vbYesNo + vbQuestion, lstALTKATEGORI.Text & " isimli kayıt seçili!") = vbNo Then Exit Sub

            BAGLAN()
            On Error GoTo hata1
            Dim degistir As Object
            degistir = "UPDATE tbl00SECALTKAT SET ALTKATEGORI='" & Replace(txtALTKATEGORI.Text, "'", "''") & _
                       "' WHERE ALTKATEGORI='" & Replace(lstALTKATEGORI.Text, "'", "''") & "'"
            rs.Open(degistir, cn)
            MsgBox("Kayıt değiştirildi.", vbInformation, "İşlem tamam.")


        End If
        GoTo hemenson

hata1:
        MsgBox(Err.Description, vbExclamation, "Hata:" & Err.Number & " - Kategori kayıt sorunu oluştu:")
        On Error Resume Next
        rs.close()
        cn.close()
        Exit Sub

hemenson:
        On Error Resume Next
        rs.close()
        rs = Nothing
        cn.close()
        cn = Nothing

        Call VeritabaninaBaglan()
        Call ListeyeAltKategoriYukle()
        On Error Resume Next
        con.Close()

    End Sub

    Private Sub cmdYARDIM_Click(sender As Object, e As EventArgs) Handles cmdYARDIM.Click
        MsgBox("Personel formundaki STATÜ, Envanter formundaki KATEGORİ ve ALTKATEGORİ seçimlik alanlarını bu ekranda düzenleyebilirsiniz." _
               & vbNewLine & "Yeni kayıt eklemek için ilgili metin kutusuna istediğinizi yazıp kaydet düşmesine basın." _
               & vbNewLine & "Mevcut kaydı değiştirmek için listesinden çift tıklayp seçin, metin kutusunda değişikliği yapıp, kaydet düğmesine basın." _
               & vbNewLine & "Not: Değişen bilgiler geçmişe dönük güncelleme yapmaz!", vbQuestion, "Yardım")
    End Sub

    ''' <summary>
    ''' Deleting is checked against its own permission flag, separate from the one used for saving.
    ''' </summary>
    Private Sub SilSTATU_Click(sender As Object, e As EventArgs) Handles SilSTATU.Click
        If yetkiotoalansil = "Hayır" Then
            MsgBox("Yetkiniz yok!", vbExclamation, "İşlem yapılamaz!")
            Exit Sub
        End If

        ' Tests the list's Text rather than SelectedIndex to decide whether there is anything to
        ' delete.
        If lstSTATU.Text = "" Then
            MsgBox("Silinecek kayıt seçilmedi!", vbExclamation, "Silme işlemi yapılamıyor!")
            Exit Sub
        End If

        If MsgBox(lstSTATU.Text & " isimli kaydı silmek istediğinize emin misiniz?", vbYesNo + vbQuestion, "Kayıt silinecek!") = vbNo Then Exit Sub
        'kayıt silme başlangıç
        BAGLAN()
        On Error GoTo hata1
        Dim sil As Object
        ' Removes every row whose value equals the selected text, with quotes doubled as in the
        ' save handlers.
        sil = "DELETE * FROM tbl00SECSTATU WHERE STATU='" & Replace(lstSTATU.Text, "'", "''") & "'"
        rs.Open(sil, cn)

        On Error Resume Next
        rs = Nothing
        cn.close()
        cn = Nothing


        Call VeritabaninaBaglan()
        Call ListeyeStatuYukle()
        On Error Resume Next
        con.Close()
        MsgBox("Kayıt silindi.", vbInformation, "İşlem tamam.")
        Exit Sub

' After an error the list is not reloaded, so it still shows the value that was not deleted.
hata1:
        MsgBox(Err.Description, vbExclamation, "Hata:" & Err.Number & " - Statü silme sorunu oluştu:")
        On Error Resume Next
        rs.close()
        cn.close()

    End Sub

    ''' <summary>
    ''' Same flow as SilSTATU_Click, applied to the category table and its list.
    ''' </summary>
    Private Sub SilKAT_Click(sender As Object, e As EventArgs) Handles SilKAT.Click
        If yetkiotoalansil = "Hayır" Then
            MsgBox("Yetkiniz yok!", vbExclamation, "İşlem yapılamaz!")
            Exit Sub
        End If

        If lstKATEGORI.Text = "" Then
            MsgBox("Silinecek kayıt seçilmedi!", vbExclamation, "Silme işlemi yapılamıyor!")
            Exit Sub
        End If

        If MsgBox(lstKATEGORI.Text & " isimli kaydı silmek istediğinize emin misiniz?", vbYesNo + vbQuestion, "Kayıt silinecek!") = vbNo Then Exit Sub
        'kayıt silme başlangıç
        BAGLAN()
        On Error GoTo hata1
        Dim sil As Object
        sil = "DELETE * FROM tbl00SECKATEGORI WHERE KATEGORI='" & Replace(lstKATEGORI.Text, "'", "''") & "'"
        rs.Open(sil, cn)

        On Error Resume Next
        rs = Nothing
        cn.close()
        cn = Nothing


        Call VeritabaninaBaglan()
        Call ListeyeKategoriYukle()
        On Error Resume Next
        con.Close()
        MsgBox("Kayıt silindi.", vbInformation, "İşlem tamam.")
        Exit Sub

hata1:
        MsgBox(Err.Description, vbExclamation, "Hata:" & Err.Number & " - Kategori silme sorunu oluştu:")
        On Error Resume Next
        rs.close()
        cn.close()
    End Sub

    ''' <summary>
    ''' Same flow as SilSTATU_Click for the subcategory table; its error caption reuses the category
    ''' wording.
    ''' </summary>
    Private Sub SilALTKAT_Click(sender As Object, e As EventArgs) Handles SilALTKAT.Click
        If yetkiotoalansil = "Hayır" Then
            MsgBox("Yetkiniz yok!", vbExclamation, "İşlem yapılamaz!")
            Exit Sub
        End If

        If lstALTKATEGORI.Text = "" Then
            MsgBox("Silinecek kayıt seçilmedi!", vbExclamation, "Silme işlemi yapılamıyor!")
            Exit Sub
        End If

        If MsgBox(lstALTKATEGORI.Text & " isimli kaydı silmek istediğinize emin misiniz?", vbYesNo + vbQuestion, "Kayıt silinecek!") = vbNo Then Exit Sub
        'kayıt silme başlangıç
        BAGLAN()
        On Error GoTo hata1
        Dim sil As Object
        sil = "DELETE * FROM tbl00SECALTKAT WHERE ALTKATEGORI='" & Replace(lstALTKATEGORI.Text, "'", "''") & "'"
        rs.Open(sil, cn)

        On Error Resume Next
        rs = Nothing
        cn.close()
        cn = Nothing

        Call VeritabaninaBaglan()
        Call ListeyeAltKategoriYukle()
        On Error Resume Next
        con.Close()
        MsgBox("Kayıt silindi.", vbInformation, "İşlem tamam.")
        Exit Sub

hata1:
        MsgBox(Err.Description, vbExclamation, "Hata:" & Err.Number & " - Kategori silme sorunu oluştu:")
        On Error Resume Next
        rs.close()
        cn.close()
    End Sub
End Class
