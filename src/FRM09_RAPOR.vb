Imports System.Data.OleDb

Partial Public Class FRM09_RAPOR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads both saved-report lists first, then starts both date ranges at today; FormatDateTime
    ''' yields a short-date string, which converts back to a Date with no time part, so each picker
    ''' holds today at midnight.
    ''' </summary>
    Private Sub FRM09_RAPOR_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'envanter raporlarını topla
        Call KayitliEnvanterRaporlariniGetir()

        'kişi raporlarını topla
        Call KayitliKisiRaporlariniGetir()

        'tarihleri ayarla
        dtpTESLIM1.Value = FormatDateTime(Now, DateFormat.ShortDate)
        dtpTESLIM2.Value = FormatDateTime(Now, DateFormat.ShortDate)

        dtpSONKULLANMA1.Value = FormatDateTime(Now, DateFormat.ShortDate)
        dtpSONKULLANMA2.Value = FormatDateTime(Now, DateFormat.ShortDate)

    End Sub

    ''' <summary>
    ''' Fills the inventory report combo with rows from tbl09RAPOR owned by the user shown in
    ''' FRM00.StatusUSER or marked 'Herkese açık', sorted by RAPORADI; it uses the shared connection
    ''' con opened by VeritabaninaBaglan.
    ''' </summary>
    Private Sub KayitliEnvanterRaporlariniGetir()

        ' Unbinding first lets the new table replace the previous list when the method runs again.
        cbENVRAPORLARI.DataSource = Nothing

        Dim xSQL_GetirMEMO = "SELECT * FROM tbl09RAPOR WHERE KULLANICI=? OR PAYLASIM='Herkese açık' ORDER BY RAPORADI"

        Call VeritabaninaBaglan()
        Dim komRKImin As New OleDbCommand(xSQL_GetirMEMO, con)
        ' OleDb binds ? placeholders by position, so the parameter name is ignored and only this
        ' single value fills the one ?.
        komRKImin.Parameters.AddWithValue("@KULLANICI", FRM00.StatusUSER.Text)
        Dim GetirRAPOR As New OleDbDataAdapter(komRKImin)
        Dim VeriSeti1 As New DataSet
        GetirRAPOR.Fill(VeriSeti1, "tbl09RAPOR")

        cbENVRAPORLARI.DataSource = VeriSeti1.Tables("tbl09RAPOR")
        cbENVRAPORLARI.DisplayMember = "RAPORADI"
        ' Clears the text after binding so no saved report looks selected at start.
        cbENVRAPORLARI.Text = ""

        ' From here on, errors while releasing objects and closing con are ignored.
        On Error Resume Next
        komRKImin = Nothing
        GetirRAPOR = Nothing
        VeriSeti1 = Nothing
        con.Close()
        '---------------------------------------------------------------------------------------------------------------

    End Sub
    ''' <summary>
    ''' Same steps as KayitliEnvanterRaporlariniGetir, but it reads tbl09RAPORKISI into
    ''' cbENVRAPORLARI2.
    ''' </summary>
    Private Sub KayitliKisiRaporlariniGetir()

        cbENVRAPORLARI2.DataSource = Nothing


        Dim xSQL_GetirMEMO = "SELECT * FROM tbl09RAPORKISI WHERE KULLANICI=? OR PAYLASIM='Herkese açık' ORDER BY RAPORADI"

        Call VeritabaninaBaglan()
        Dim komRKImin As New OleDbCommand(xSQL_GetirMEMO, con)
        komRKImin.Parameters.AddWithValue("@KULLANICI", FRM00.StatusUSER.Text)
        Dim GetirRAPOR As New OleDbDataAdapter(komRKImin)
        Dim VeriSeti1 As New DataSet
        GetirRAPOR.Fill(VeriSeti1, "tbl09RAPORKISI")


        cbENVRAPORLARI2.DataSource = VeriSeti1.Tables("tbl09RAPORKISI")
        cbENVRAPORLARI2.DisplayMember = "RAPORADI"
        cbENVRAPORLARI2.Text = ""

        On Error Resume Next
        komRKImin = Nothing
        GetirRAPOR = Nothing
        VeriSeti1 = Nothing
        con.Close()
        '---------------------------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' Adds one condition in two forms: readable text to lstENVANTERRAPx and an SQL fragment to
    ''' lstENVANTERRAPOR, always at the same index, which cmdSIL_Click depends on.
    ''' </summary>
    Private Sub cmdEKLE_Click(sender As System.Object, e As System.EventArgs) Handles cmdEKLE.Click

        If cbRAP_ALAN.Text = "" Then MsgBox("Sorgulanacak alan seçiniz!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!") : cbRAP_ALAN.Select() : Exit Sub
        ' Rejects a typed field name that is not in the list, since the field text goes straight
        ' into the SQL fragment.
        If cbRAP_ALAN.FindStringExact(cbRAP_ALAN.Text) = -1 Then MsgBox("Sorgulanacak alan seçiniz!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!") : cbRAP_ALAN.Select() : Exit Sub
        If cbRAP_KOSUL.Text = "" Then MsgBox("Sorgulanacak koşul seçiniz!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!") : cbRAP_KOSUL.Select() : Exit Sub
        If txtRAP_KRITER.Text = "" Then MsgBox("Sorgulanacak kriter yazın!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!") : txtRAP_KRITER.Select() : Exit Sub

        ' Any field whose name contains TARIH needs a value that IsDate accepts; And evaluates
        ' both sides.
        If InStr(cbRAP_ALAN.Text, "TARIH") > 0 And IsDate(txtRAP_KRITER.Text) = False Then
            MsgBox("Tarih sorgusu için tarih olmayan bir değer girdiniz!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If

        ' If the condition text matches no case, RKOSUL stays empty and the fragment has no
        ' operator.
        Dim RKOSUL As Object = ""

        Select Case cbRAP_KOSUL.Text
            Case "eşit"
                RKOSUL = "="
            Case "eşit değil"
                RKOSUL = "<>"
            Case "içerir"
                RKOSUL = " Like "
            Case "içermez"
                RKOSUL = " not Like "
            Case "büyük"
                RKOSUL = ">"
            Case "küçük"
                RKOSUL = "<"
            Case "büyük eşit"
                RKOSUL = ">="
            Case "küçük eşit"
                RKOSUL = "<="
        End Select


        Dim SQLKriter As Object
        ' Like conditions wrap the criterion in % with quotes doubled, e.g. MARKA, içerir, O'K
        ' gives MARKA Like '%O''K%'.
        If InStr(RKOSUL, "Like") > 0 Then
            SQLKriter = cbRAP_ALAN.Text & RKOSUL & "'%" & Replace(txtRAP_KRITER.Text, "'", "''") & "%'"
        ElseIf RKOSUL = "=" Or RKOSUL = "<>" Then
            ' Equal and not equal always compare as quoted text, date fields included, because
            ' this branch is tested before the TARIH branch.
            SQLKriter = cbRAP_ALAN.Text & RKOSUL & "'" & Replace(txtRAP_KRITER.Text, "'", "''") & "'"
        ElseIf InStr(cbRAP_ALAN.Text, "TARIH") > 0 Then
            '(tarihsel değerleri oAdate ifadeye çevirip ona göre işlem yapıyoruz...
            SQLKriter = cbRAP_ALAN.Text & RKOSUL & CDate(txtRAP_KRITER.Text).ToOADate
            ' Swaps the field name for a numeric cast of it, e.g. FATURA_TARIHI with büyük and a
            ' criterion whose OA date is 45000 becomes CDbl(CDate(FATURA_TARIHI))>45000.
            SQLKriter = Replace(SQLKriter, cbRAP_ALAN.Text, "CDbl(CDate(" & cbRAP_ALAN.Text & "))")

        Else
            ' Reached for ordering operators on fields without TARIH; CDbl raises an error for
            ' non-numeric text. Example: URUN_BEDELI, büyük eşit, 100 gives
            ' CDbl(URUN_BEDELI)>=100.
            SQLKriter = cbRAP_ALAN.Text & RKOSUL & CDbl(txtRAP_KRITER.Text)
            SQLKriter = Replace(SQLKriter, cbRAP_ALAN.Text, "CDbl(" & cbRAP_ALAN.Text & ")")
        End If

        lstENVANTERRAPx.Items.Add(cbRAP_ALAN.Text & " " & RKOSUL & " " & txtRAP_KRITER.Text)
        lstENVANTERRAPOR.Items.Add(SQLKriter)

    End Sub

    ''' <summary>
    ''' Rebuilds the operator choices for the chosen field; only the two date fields get ordering
    ''' operators, and the first case and Case Else give the same text operators.
    ''' </summary>
    Private Sub cbRAP_ALAN_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbRAP_ALAN.SelectedIndexChanged
        cbRAP_KOSUL.Items.Clear()
        cbRAP_KOSUL.Text = ""

        Select Case cbRAP_ALAN.Text
            Case "BARKOD", "SERI_NO", "ALINDIGI_FIRMA", "FATURA_NO", "URUN_BEDELI", "MARKA", "MODEL", "KATEGORI", "ALTKATEGORI", "TANIM", "ACIKLAMA", "ADI"
                cbRAP_KOSUL.Items.Add("")
                cbRAP_KOSUL.Items.Add("eşit")
                cbRAP_KOSUL.Items.Add("eşit değil")
                cbRAP_KOSUL.Items.Add("içerir")
                cbRAP_KOSUL.Items.Add("içermez")

            Case "FATURA_TARIHI", "GARANTI_BITIS_TARIHI"
                cbRAP_KOSUL.Items.Add("")
                cbRAP_KOSUL.Items.Add("eşit")
                cbRAP_KOSUL.Items.Add("eşit değil")
                cbRAP_KOSUL.Items.Add("büyük")
                cbRAP_KOSUL.Items.Add("küçük")
                cbRAP_KOSUL.Items.Add("büyük eşit")
                cbRAP_KOSUL.Items.Add("küçük eşit")

            Case Else
                cbRAP_KOSUL.Items.Add("")
                cbRAP_KOSUL.Items.Add("eşit")
                cbRAP_KOSUL.Items.Add("eşit değil")
                cbRAP_KOSUL.Items.Add("içerir")
                cbRAP_KOSUL.Items.Add("içermez")

        End Select
    End Sub

    ''' <summary>
    ''' Stops when yetkiraporgor is "Hayır", then joins every stored fragment into one SELECT over
    ''' tbl02ASSET.
    ''' </summary>
    Private Sub cmdENVRAPORLA_Click(sender As System.Object, e As System.EventArgs) Handles cmdENVRAPORLA.Click

        If yetkiraporgor = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        lblSQL.Text = ""

        If lstENVANTERRAPOR.Items.Count = 0 Then
            MsgBox("Rapor kriterleri önce listeye eklemeli, sonra sorgulamalısınız!", MsgBoxStyle.Information, "Sorgulama yapılamaz!") : Exit Sub
        End If

        Dim SQLKodu As Object

        If lstENVANTERRAPOR.Items.Count = 1 Then 'tek kriter girilmişse
            SQLKodu = "SELECT * FROM tbl02ASSET WHERE " & Me.lstENVANTERRAPOR.Items.Item(0).ToString
        Else
            'birden fazla kriter girilmişse
            Dim RPKriter As String = ""
            For t As Integer = 0 To Me.lstENVANTERRAPOR.Items.Count - 1
                ' Each fragment is put in front of the rest, so fragments A then B give "B AND A
                ' AND ", in reverse order and with a trailing AND.
                RPKriter = Me.lstENVANTERRAPOR.Items(t) & " AND " & RPKriter
            Next
            SQLKodu = "SELECT * FROM tbl02ASSET WHERE " & RPKriter
            ' Removing four characters drops "AND " from the end and leaves one trailing space,
            ' which the query accepts.
            SQLKodu = Strings.Left(SQLKodu, Len(SQLKodu) - 4)
        End If

        dgENVRAPOR.DataSource = Nothing

        ' Any error in the query or binding jumps to HATA, which shows Err details and closes con;
        ' lblSQL then stays empty.
        On Error GoTo HATA
        Call VeritabaninaBaglan()
        Dim komRAPOR As New OleDbCommand(SQLKodu, con)
        Dim GetirRAPOR As New OleDbDataAdapter(komRAPOR)
        Dim VeriSetiRAPOR As New DataSet
        GetirRAPOR.Fill(VeriSetiRAPOR, "tbl02ASSET")

        '************************************************************************************
        'Bileşen (DataGridView) ismi: dgENVRAPOR
        dgENVRAPOR.DataSource = VeriSetiRAPOR.Tables("tbl02ASSET").DefaultView
        dgENVRAPOR.Refresh()
        '************************************************************************************

        komRAPOR = Nothing
        GetirRAPOR = Nothing
        VeriSetiRAPOR = Nothing
        con.Close()

        ' Column widths are fitted only after the new data is bound.
        dgENVRAPOR.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)


        ' The SQL is shown only after a successful run.
        lblSQL.Text = SQLKodu
        Exit Sub
HATA:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata:" & Err.Number & " - Rapor sorgulama sorunu oluştu:")
        On Error Resume Next
        con.Close()

    End Sub

    ''' <summary>
    ''' Both lists are always filled in pairs, so removing the selected index from each keeps the
    ''' text and SQL entries aligned.
    ''' </summary>
    Private Sub cmdSIL_Click(sender As System.Object, e As System.EventArgs) Handles cmdSIL.Click

        If lstENVANTERRAPx.SelectedIndex = -1 Then MsgBox("Silinecek kriter seçilmedi!", MsgBoxStyle.Exclamation, "Silme işlemi yapılamaz!") : Exit Sub
        Dim X As Integer = lstENVANTERRAPx.SelectedIndex
        lstENVANTERRAPOR.Items.RemoveAt(X)
        lstENVANTERRAPx.Items.RemoveAt(X)

    End Sub

    ''' <summary>
    ''' Shows details of the chosen inventory report through the recordset rs on cn from BAGLAN, not
    ''' con; it reads the first row whose RAPORADI matches the chosen name.
    ''' </summary>
    Private Sub cbENVRAPORLARI_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbENVRAPORLARI.SelectedIndexChanged

        On Error GoTo GERIDON
        lblSQL.Text = ""
        cbENVRAPORKIMIN.Text = ""
        lblID.Text = "" : lblOLUSTURAN.Text = ""


        Dim SQLKodu = "SELECT * FROM tbl09RAPOR WHERE RAPORADI='" & Replace(cbENVRAPORLARI.Text, "'", "''") & "'"
        Call BAGLAN()
        rs.Open(SQLKodu, cn)

        lblID.Text = rs("ID").value
        lblSQL.Text = rs("RAPORKODU").value
        ' Stored report code is shown with each backtick turned into an apostrophe.
        lblSQL.Text = Replace(lblSQL.Text, "`", "'")

        lblOLUSTURAN.Text = rs("KULLANICI").value
        cbENVRAPORKIMIN.Text = rs("PAYLASIM").value

        On Error Resume Next
        rs.Close()
        rs = Nothing
        cn.Close()
        cn = Nothing

        Exit Sub

' The error path does the same cleanup, and the labels cleared at the start stay empty.
GERIDON:
        On Error Resume Next
        rs.Close()
        rs = Nothing
        cn.Close()
        cn = Nothing

    End Sub

End Class
