Partial Public Class FRM09_RAPOR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the current report query under a new name in tbl09RAPOR, with the current user as
    ''' owner and the chosen sharing value. It checks the save permission, the sharing choice and
    ''' the name, then looks for an existing row with that name before inserting, and after a
    ''' successful insert it reloads the saved report list through KayitliEnvanterRaporlariniGetir.
    ''' </summary>
    Private Sub cmdENVRAPORKAYDET_Click(sender As Object, e As EventArgs) Handles cmdENVRAPORKAYDET.Click
        If yetkiraporkaydet = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If

        If cbENVRAPORKIMIN.Text = "" Then
            MsgBox("Raporu kimlerin görüp kullanabileceğini seçiniz!", MsgBoxStyle.Exclamation, "Rapor kaydedilemedi!")
            Exit Sub
        End If

        Dim s As String = ""
        ' InputBox returns an empty string when the user cancels, so a cancel and an empty name
        ' fall into the same check below.
        s = InputBox("Rapor adı yazın...", "Yeni rapor ekle:", "")
        If s = "" Then
            MsgBox("Rapor adı girilmedi!", MsgBoxStyle.Exclamation, "Rapor kaydedilmedi!")
            Exit Sub
        End If
        ' A name equal to the prompt text itself is refused, as if nothing had been typed.
        If s = "Rapor adı yazın..." Then
            MsgBox("Rapor adı girilmedi!", MsgBoxStyle.Exclamation, "Rapor kaydedilmedi!")
            Exit Sub
        End If

        'ayni adli rapor var mı kontrol edelim
        BAGLAN()
        Dim SORGU1 As String = "SELECT RAPORADI FROM tbl09RAPOR WHERE RAPORADI=" + "'" + Replace(s, "'", "''") + "'"
        ' Cursor type 1 (keyset) is passed so that RecordCount gives a real count. Any count above
        ' zero means the name is taken, and the exact-match WHERE compares the name with its
        ' embedded quotes doubled.
        rs.Open(SORGU1, cn, 1)
        If rs.recordcount > 0 Then
            MsgBox("Bu rapor adı zaten kayıtlıdır!", MsgBoxStyle.Exclamation, "Rapor ekleme işlemi yapılmadı!")
            On Error Resume Next
            rs.close()
            cn.close()
            Exit Sub
        End If
        On Error Resume Next
        rs.close()
        cn.close()

        ' The connection was closed after the duplicate check, so it is opened again for the
        ' insert. From here on, errors go to HATA instead of being skipped.
        BAGLAN()
        On Error GoTo HATA

        ' Single quotes are doubled in the name, user and sharing values, but in the report query
        ' each ' is turned into a backtick. For example, NAME='A' is stored as NAME=`A`, and the
        ' loader for saved person reports turns backticks back into quotes.
        Dim SORGU2 As String = "INSERT INTO tbl09RAPOR (RAPORADI,RAPORKODU,KULLANICI,PAYLASIM) VALUES ('" + Replace(s, "'", "''") + "','" + Replace(lblSQL.Text, "'", "`") + "','" + Replace(FRM00.StatusUSER.Text, "'", "''") + "','" + Replace(cbENVRAPORKIMIN.Text, "'", "''") + "')"
        rs.Open(SORGU2, cn)
        MsgBox("Rapor eklendi.", MsgBoxStyle.Information, "İşlem tamam.")
        GoTo Devam
' On the error path the error is shown, the recordset and connection are closed while later errors
' are ignored, and the method returns without refreshing the list.
HATA:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata:" & Err.Number & " - Rapor kayıt sorunu oluştu:")
        On Error Resume Next
        rs.close()
        cn.close()
        Exit Sub
' On the success path rs and cn are released before the list is reloaded.
Devam:
        On Error Resume Next
        rs.close()
        rs = Nothing
        cn.close()
        cn = Nothing

        KayitliEnvanterRaporlariniGetir()

    End Sub

    ''' <summary>
    ''' Runs the query held in lblSQL, as it stands, against the OLE DB connection con and shows the
    ''' result in dgENVRAPOR. The grid is cleared first, so after a failed query it stays empty
    ''' while the error is shown.
    ''' </summary>
    Private Sub cmdENVHAZIRRAPORLA_Click(sender As Object, e As EventArgs) Handles cmdENVHAZIRRAPORLA.Click
        If yetkiraporgor = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        If lblSQL.Text = "" Then
            MsgBox("Sorgulanacak rapor seçilmemiş!", MsgBoxStyle.Exclamation, "İşlem yapılamıyor!")
            Exit Sub
        End If

        dgENVRAPOR.DataSource = Nothing
        On Error GoTo HATA
        VeritabaninaBaglan()

        Dim SORGUfrm091 As OleDb.OleDbCommand
        SORGUfrm091 = New OleDb.OleDbCommand(lblSQL.Text, con)
        Dim DataAdapter As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(SORGUfrm091)
        Dim KayitlarAfrm091 As New DataSet()
        ' "tbl02ASSET" is only the name of the DataTable inside the DataSet; the columns come from
        ' whatever lblSQL selects.
        DataAdapter.Fill(KayitlarAfrm091, "tbl02ASSET")
        dgENVRAPOR.DataSource = KayitlarAfrm091.Tables("tbl02ASSET").DefaultView
        dgENVRAPOR.Refresh()
        SORGUfrm091 = Nothing
        DataAdapter = Nothing
        KayitlarAfrm091 = Nothing
        con.Close()

        ' Column sizing runs after the connection is closed, since it only uses the rows already
        ' bound.
        dgENVRAPOR.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        Exit Sub
HATA:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata:" & Err.Number & " - Rapor sorgulama sorunu oluştu:")
        On Error Resume Next
        con.Close()
    End Sub

    ''' <summary>
    ''' Overwrites the saved report whose ID is in lblID with the current query and sharing value.
    ''' Only the user shown in lblOLUSTURAN may change it, so KULLANICI is rewritten with the same
    ''' name that passed the owner check.
    ''' </summary>
    Private Sub cmdENVRAPORDEGISTIR_Click(sender As Object, e As EventArgs) Handles cmdENVRAPORDEGISTIR.Click
        If yetkiraporkaydet = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If

        If cbENVRAPORKIMIN.Text = "" Then
            MsgBox("Raporu kimlerin görüp kullanabileceğini seçiniz!", MsgBoxStyle.Exclamation, "Rapor kaydedilemedi!")
            Exit Sub
        End If
        If lblSQL.Text = "" Then
            MsgBox("Sorgu için geçerli kriterler girilmemiş!", MsgBoxStyle.Exclamation, "İşlem yapılamıyor!")
            Exit Sub
        End If
        ' The owner comparison is on exact text, so an empty lblOLUSTURAN only matches an empty
        ' user name.
        If lblOLUSTURAN.Text <> FRM00.StatusUSER.Text Then
            MsgBox("Başkasının oluşturduğu raporu değiştiremezsiniz!", MsgBoxStyle.Exclamation, "İşlem yapılamıyor!")
            Exit Sub
        End If

        On Error GoTo HATA
        BAGLAN()
        ' The query text gets the same quote-to-backtick swap as on save. CDbl(lblID.Text) raises
        ' on an empty or non-numeric ID, and that error jumps to HATA because the handler is
        ' already set.
        Dim SORGUDEGISTIR As String = "UPDATE tbl09RAPOR SET RAPORKODU=" + "'" + Replace(lblSQL.Text, "'", "`") + "'" + ", KULLANICI='" + Replace(FRM00.StatusUSER.Text, "'", "''") + "', PAYLASIM='" + Replace(cbENVRAPORKIMIN.Text, "'", "''") + "' WHERE ID=" & CDbl(lblID.Text)
        rs.Open(SORGUDEGISTIR, cn)
        MsgBox("Rapor değiştirildi.", MsgBoxStyle.Information, "İşlem tamam.")
        GoTo Devam
HATA:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata:" & Err.Number & " - Rapor değiştirme sorunu oluştu:")
        On Error Resume Next
        rs.close()
        cn.close()
        Exit Sub
Devam:
        On Error Resume Next
        rs.close()
        rs = Nothing
        cn.close()
        cn = Nothing
    End Sub


    ''' <summary>
    ''' Copies every cell of dgENVRAPOR into the first sheet of a new Excel workbook, with headers
    ''' in row 1 and data from row 2. Excel is made visible before it is filled and Finally only
    ''' drops the local reference, so Excel stays open for the user. Any failure while filling is
    ''' shown, and the copy stops at that point.
    ''' </summary>
    Private Sub cmdRAPORUEXCELEAT_Click(sender As Object, e As EventArgs) Handles cmdRAPORUEXCELEAT.Click
        If dgENVRAPOR.RowCount = 0 Then
            MsgBox("Excel'e atılacak bilgi sorgulanmamış!", MsgBoxStyle.Exclamation, "Excel'e atılamadı")
            Exit Sub
        End If

        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim xlAp As New Microsoft.Office.Interop.Excel.Application
        Dim xlWb As Microsoft.Office.Interop.Excel.Workbook
        Dim xlWs As Microsoft.Office.Interop.Excel.Worksheet

        Try
            xlWb = xlAp.Workbooks.Add
            xlWs = xlWb.Worksheets(1)
            xlAp.Visible = True
            Dim i As Int32
            Dim j As Int32
            Dim c As Int32
            Dim rAktar As Int32
            ' Both values are last zero-based indexes, so grid cell (0,0) goes to sheet cell
            ' (2,1). A grid with 3 rows and 4 columns fills A1:D4.
            rAktar = dgENVRAPOR.RowCount - 1
            c = dgENVRAPOR.Columns.Count - 1
            With xlWs
                .Cells.Select()
                .Cells.Delete()
                For j = 0 To c
                    .Cells(1, j + 1).Value = dgENVRAPOR.Columns(j).HeaderText
                Next
                For i = 0 To rAktar
                    For j = 0 To c
                        .Cells(i + 2, j + 1).value = dgENVRAPOR.Rows(i).Cells(j).Value
                    Next j
                Next i
                .Rows("1:1").Font.FontStyle = "Bold"
                .Rows("1:1").Font.Size = 10
                .Cells.Columns.AutoFit()
                .Cells.Select()
                .Cells.EntireColumn.AutoFit()
                .Cells(1, 1).Select()
            End With
            MsgBox("Bilgiler Excel'e aktarıldı.", MsgBoxStyle.Information, "İşlem tamam.")
        Catch ex As Exception
            MsgBox("Export Excel Error " + ex.Message)
        Finally
            Cursor.Current = System.Windows.Forms.Cursors.Default
            xlAp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Resets the criteria, both criterion lists, the loaded report's ID, owner and query, and the
    ''' grid. With lblSQL empty, running and changing a report are refused until a new query or
    ''' saved report is loaded.
    ''' </summary>
    Private Sub cmdRAPORTEMIZLE_Click(sender As Object, e As EventArgs) Handles cmdRAPORTEMIZLE.Click
        cbENVRAPORKIMIN.Text = ""
        cbENVRAPORLARI.Text = ""
        cbRAP_ALAN.Text = ""
        cbRAP_KOSUL.Text = ""
        txtRAP_KRITER.Text = ""
        lstENVANTERRAPOR.Items.Clear()
        lstENVANTERRAPx.Items.Clear()
        lblID.Text = ""
        lblOLUSTURAN.Text = ""
        lblSQL.Text = ""
        dgENVRAPOR.DataSource = Nothing
    End Sub

    ''' <summary>
    ''' Turns the chosen field, condition and value into one SQL condition for the person report.
    ''' The readable form goes to lstENVANTERRAPx2 and the SQL form to lstENVANTERRAPOR2 at the same
    ''' index, which cmdSIL2 relies on when it removes an entry from both lists.
    ''' </summary>
    Private Sub cmdEKLE2_Click(sender As Object, e As EventArgs) Handles cmdEKLE2.Click
        If cbRAP_ALAN2.Text = "" Then
            MsgBox("Sorgulanacak alan seçiniz!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            cbRAP_ALAN2.Select()
            Exit Sub
        End If
        If cbRAP_KOSUL2.Text = "" Then
            MsgBox("Sorgulanacak koşul seçiniz!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            cbRAP_KOSUL2.Select()
            Exit Sub
        End If
        If txtRAP_KRITER2.Text = "" Then
            MsgBox("Sorgulanacak kriter yazın!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            txtRAP_KRITER2.Select()
            Exit Sub
        End If
        ' Any field whose name contains TARIH is treated as a date and needs a value that IsDate
        ' accepts.
        If InStr(cbRAP_ALAN2.Text, "TARIH") > 0 And IsDate(txtRAP_KRITER2.Text) = False Then
            MsgBox("Tarih sorgusu için tarih olmayan bir değer girdiniz!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If

        Dim s As Object = ""
        Dim sqlkosul As Object
        Select Case cbRAP_KOSUL2.Text
            Case "eşit"
                s = "="
            Case "eşit değil"
                s = "<>"
            Case "içerir"
                s = " Like "
            Case "içermez"
                s = " not Like "
            Case "büyük"
                s = ">"
            Case "küçük"
                s = "<"
            Case "büyük eşit"
                s = ">="
            Case "küçük eşit"
                s = "<="
        End Select

        ' Like conditions wrap the value in %, so it matches anywhere in the text. For example,
        ' içerir on ADI_SOYADI with "ali" gives ADI_SOYADI Like '%ali%'.
        If InStr(s, "Like") > 0 Then
            sqlkosul = cbRAP_ALAN2.Text & s & "'%" & Replace(txtRAP_KRITER2.Text, "'", "''") & "%'"
        ElseIf s = "=" Or s = "<>" Then
            sqlkosul = cbRAP_ALAN2.Text & s & "'" & Replace(txtRAP_KRITER2.Text, "'", "''") & "'"
        ElseIf InStr(cbRAP_ALAN2.Text, "TARIH") > 0 Then
            sqlkosul = cbRAP_ALAN2.Text & s & CDate(txtRAP_KRITER2.Text).ToOADate
            sqlkosul = Replace(sqlkosul, cbRAP_ALAN2.Text, "CDbl(" + "CDate(" + cbRAP_ALAN2.Text + ")" + ")")
        Else
            ' Ordering conditions on other fields compare numbers. CDbl raises on text that is not
            ' a number, and this method has no error handler for that.
            sqlkosul = cbRAP_ALAN2.Text & s & CDbl(txtRAP_KRITER2.Text)
            sqlkosul = Replace(sqlkosul, cbRAP_ALAN2.Text, "CDbl(" + cbRAP_ALAN2.Text + ")")
        End If

        lstENVANTERRAPx2.Items.Add(cbRAP_ALAN2.Text + " " & s & " " & txtRAP_KRITER2.Text)
        lstENVANTERRAPOR2.Items.Add(sqlkosul)

    End Sub

    ''' <summary>
    ''' Refills the condition list to fit the chosen field. Text fields get the equality and
    ''' contains conditions, the three date fields get the equality and ordering conditions, and any
    ''' other field gets no entries. The blank first item and the cleared text make the user pick a
    ''' condition again.
    ''' </summary>
    Private Sub cbRAP_ALAN2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbRAP_ALAN2.SelectedIndexChanged
        cbRAP_KOSUL2.Items.Clear()
        cbRAP_KOSUL2.Text = ""

        Select Case cbRAP_ALAN2.Text
            Case "SICIL_NO",
                "ADI_SOYADI",
                "STATU",
                "DEPARTMAN",
                "UNVAN",
                "LOKASYON",
                "CINSIYET",
                "EV_ADRES",
                "DURUM",
                "EGITIM_DURUMU",
                "OKUL",
                "SABIKA_DURUMU",
                "ASKERLIK_DURUMU",
                "EHLIYET",
                "SRC_BELGESI",
                "MESLEKI_YETERLILIK",
                "KAN_GRUBU"
                cbRAP_KOSUL2.Items.Add("")
                cbRAP_KOSUL2.Items.Add("eşit")
                cbRAP_KOSUL2.Items.Add("eşit değil")
                cbRAP_KOSUL2.Items.Add("içerir")
                cbRAP_KOSUL2.Items.Add("içermez")
            Case "ISBASI_TARIHI",
                "CIKIS_TARIHI",
                "DOGUM_TARIHI"
                cbRAP_KOSUL2.Items.Add("")
                cbRAP_KOSUL2.Items.Add("eşit")
                cbRAP_KOSUL2.Items.Add("eşit değil")
                cbRAP_KOSUL2.Items.Add("büyük")
                cbRAP_KOSUL2.Items.Add("küçük")
                cbRAP_KOSUL2.Items.Add("büyük eşit")
                cbRAP_KOSUL2.Items.Add("küçük eşit")
        End Select
    End Sub


End Class
