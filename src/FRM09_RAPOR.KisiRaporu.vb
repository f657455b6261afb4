Partial Public Class FRM09_RAPOR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a SELECT on tbl03PERSONEL from the SQL conditions in lstENVANTERRAPOR2, runs it into
    ''' dgENVRAPOR2 and keeps the query text in lblSQL2 for saving. lblSQL2 is cleared first and set
    ''' only after the query succeeds, so a query built here reaches save and change only if it ran.
    ''' </summary>
    Private Sub cmdENVRAPORLA2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdENVRAPORLA2.Click
        If yetkiraporgor = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        lblSQL2.Text = ""
        If lstENVANTERRAPOR2.Items.Count = 0 Then : MsgBox("Rapor kriterleri önce listeye eklemeli, sonra sorgulamalısınız!", MsgBoxStyle.Information, "Sorgulama yapılamaz!") : Exit Sub
        End If
        Dim TB As String
        ' A single condition is appended directly; two or more are joined with AND below.
        If lstENVANTERRAPOR2.Items.Count = 1 Then
            TB = "SELECT * FROM tbl03PERSONEL WHERE " & lstENVANTERRAPOR2.Items(0).ToString
        Else
            Dim i As Integer
            Dim ek As String = ""
            For i = 0 To lstENVANTERRAPOR2.Items.Count - 1
                ' Each item is put in front of the text built so far, so the conditions end up in
                ' reverse order: items A and B give "B AND A AND ".
                ek = lstENVANTERRAPOR2.Items(i) & " AND " & ek
            Next
            TB = "SELECT * FROM tbl03PERSONEL WHERE " & ek
            ' Cutting 4 characters removes the trailing "AND " and leaves a space, so the example
            ' becomes "SELECT * FROM tbl03PERSONEL WHERE B AND A ".
            TB = Microsoft.VisualBasic.Strings.Left(TB, Len(TB) - 4)
        End If
        dgENVRAPOR2.DataSource = Nothing

        ' From here, a failed connection, query or bind shows the error and closes con, and
        ' lblSQL2 stays empty.
        On Error GoTo hata
        VeritabaninaBaglan()

        Dim cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand(TB, con)
        'use a DataAdapter (similar to "rs" that was used in classic asp)
        Dim ADR As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(cmd)
        'create a DataSet (temporarily stores records)
        Dim DST As DataSet = New DataSet
        'put the DataAdapter's relevant records into DataSet (use name as mentioned in Dim above)
        ADR.Fill(DST, "tbl03PERSONEL")
        'take the values from the DataSet (based on "Fill" command above) and fill the datagrid
        dgENVRAPOR2.DataSource = DST.Tables("tbl03PERSONEL").DefaultView
        dgENVRAPOR2.Refresh()
        cmd = Nothing : ADR = Nothing : DST = Nothing
        con.Close()
        dgENVRAPOR2.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        lblSQL2.Text = TB
        Exit Sub
hata:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata:" & Err.Number & " - Rapor sorgulama sorunu oluştu:")
        On Error Resume Next
        con.Close()
    End Sub
    ''' <summary>
    ''' Removes the selected criterion from both lists. The displayed list and the SQL list hold
    ''' matching entries at the same index, so one index serves both.
    ''' </summary>
    Private Sub cmdSIL2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSIL2.Click
        If lstENVANTERRAPx2.SelectedIndex = -1 Then : MsgBox("Silinecek kriter seçilmedi!", MsgBoxStyle.Exclamation, "Silme işlemi yapılamaz!") : Exit Sub
        End If
        Dim slc As Integer : slc = lstENVANTERRAPx2.SelectedIndex
        lstENVANTERRAPOR2.Items.RemoveAt(slc)
        lstENVANTERRAPx2.Items.RemoveAt(slc)

    End Sub

    ''' <summary>
    ''' Loads the saved person report with the chosen name into lblID2, lblSQL2, lblOLUSTURAN2 and
    ''' cbENVRAPORKIMIN2. The fields are cleared first. When no row is found, reading rs fails, the
    ''' handler only closes the connection, and the fields stay empty with no message.
    ''' </summary>
    Private Sub cbENVRAPORLARI2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbENVRAPORLARI2.SelectedIndexChanged
        On Error GoTo hata
        lblSQL2.Text = ""
        cbENVRAPORKIMIN2.Text = ""
        lblID2.Text = "" : lblOLUSTURAN2.Text = ""
        Dim SEC As Object
        SEC = "SELECT * FROM tbl09RAPORKISI WHERE RAPORADI='" & Replace(cbENVRAPORLARI2.Text, "'", "''") & "'"
        BAGLAN() : rs.Open(SEC, cn)
        lblID2.Text = rs("ID").value
        lblSQL2.Text = rs("RAPORKODU").value
        ' Saving turned each ' in the query into a backtick, so this turns them back to get
        ' runnable SQL.
        lblSQL2.Text = Replace(lblSQL2.Text, "`", "'")
        lblOLUSTURAN2.Text = rs("KULLANICI").value
        cbENVRAPORKIMIN2.Text = rs("PAYLASIM").value
        ' On both paths, errors while closing are ignored, and rs and cn are released.
        On Error Resume Next
        rs.close : rs = Nothing
        cn.close : cn = Nothing
        Exit Sub
hata:
        On Error Resume Next
        rs.close : rs = Nothing
        cn.close : cn = Nothing

    End Sub

    ''' <summary>
    ''' Saves the query in lblSQL2 as a new row of tbl09RAPORKISI. The steps are the same as for the
    ''' inventory report save: permission, sharing value, name, duplicate check, then insert and
    ''' list reload.
    ''' </summary>
    Private Sub cmdENVRAPORKAYDET2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdENVRAPORKAYDET2.Click

        If yetkiraporkaydet = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        If cbENVRAPORKIMIN2.Text = "" Then
            MsgBox("Raporu kimlerin görüp kullanabileceğini seçiniz!", MsgBoxStyle.Exclamation, "Rapor kaydedilemedi!")
            Exit Sub
        End If
        Dim RAPORADI As String = ""
        ' Cancel returns an empty string, and the prompt text itself is also rejected as a name.
        RAPORADI = InputBox("Rapor adı yazın...", "Yeni rapor ekle:")
        If RAPORADI = "" Then
            MsgBox("Rapor adı girilmedi!", MsgBoxStyle.Exclamation, "Rapor kaydedilmedi!")
            Exit Sub
        ElseIf RAPORADI = "Rapor adı yazın..." Then
            MsgBox("Rapor adı girilmedi!", MsgBoxStyle.Exclamation, "Rapor kaydedilmedi!")
            Exit Sub
        End If
        'AYNI ADDA RAPOR VAR İSE EKLEME
        BAGLAN()
        Dim SEC As Object
        SEC = "SELECT RAPORADI FROM tbl09RAPORKISI WHERE RAPORADI='" & Replace(RAPORADI, "'", "''") & "'"
        ' Keyset cursor (1) is used so that RecordCount returns the real number of rows with this
        ' name.
        rs.open(SEC, cn, 1)
        If rs.recordcount > 0 Then
            MsgBox("Bu rapor adı zaten kayıtlıdır!", MsgBoxStyle.Exclamation, "Rapor ekleme işlemi yapılmadı!")
            On Error Resume Next
            rs.close : cn.close()
            Exit Sub
        End If
        On Error Resume Next
        ' The connection used for the duplicate check is closed, and a new one is opened for the
        ' insert.
        rs.close : cn.CLOSE()
        BAGLAN()
        On Error GoTo hata
        'EĞER RAPOR YOK İSE YENİ RAPOR EKLE
        Dim eklekayit As Object
        ' The query keeps its quotes as backticks, which cbENVRAPORLARI2_SelectedIndexChanged
        ' reverses on load. The other values have their quotes doubled.
        eklekayit = "INSERT INTO tbl09RAPORKISI (RAPORADI,RAPORKODU,KULLANICI,PAYLASIM) VALUES ('" & Replace(RAPORADI, "'", "''") & "','" & Replace(lblSQL2.Text, "'", "`") & "','" & Replace(FRM00.StatusUSER.Text, "'", "''") & "','" & Replace(cbENVRAPORKIMIN2.Text, "'", "''") & "')"
        rs.Open(eklekayit, cn)
        MsgBox("Rapor eklendi.", MsgBoxStyle.Information, "İşlem tamam.")
        GoTo kapat
' On failure, the report list is not reloaded.
hata:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata:" & Err.Number & " - Rapor kayıt sorunu oluştu:")
        On Error Resume Next
        rs.close() : cn.close()
        Exit Sub
kapat:
        On Error Resume Next
        rs.close : rs = Nothing
        cn.close : cn = Nothing
        ' KayitliKisiRaporlariniGetir runs only after a successful insert, so the new name shows
        ' up in the list at that point.
        KayitliKisiRaporlariniGetir()
    End Sub

    ''' <summary>
    ''' Runs the loaded or last built query in lblSQL2, as it stands, and binds the rows to
    ''' dgENVRAPOR2. The grid is cleared first, so an error leaves it empty.
    ''' </summary>
    Private Sub cmdENVHAZIRRAPORLA2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdENVHAZIRRAPORLA2.Click
        If yetkiraporgor = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        If lblSQL2.Text = "" Then
            MsgBox("Sorgulanacak rapor seçilmemiş!", MsgBoxStyle.Exclamation, "İşlem yapılamıyor!")
            Exit Sub
        End If
        dgENVRAPOR2.DataSource = Nothing

        On Error GoTo hata
        VeritabaninaBaglan()

        Dim cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand(lblSQL2.Text, con)
        'use a DataAdapter (similar to "rs" that was used in classic asp)
        Dim ADR As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(cmd)
        'create a DataSet (temporarily stores records)
        Dim DST As DataSet = New DataSet
        'put the DataAdapter's relevant records into DataSet (use name as mentioned in Dim above)
        ADR.Fill(DST, "tbl03PERSONEL")
        'take the values from the DataSet (based on "Fill" command above) and fill the datagrid
        dgENVRAPOR2.DataSource = DST.Tables("tbl03PERSONEL").DefaultView
        dgENVRAPOR2.Refresh()
        cmd = Nothing : ADR = Nothing : DST = Nothing
        con.Close()
        dgENVRAPOR2.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        Exit Sub
hata:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata:" & Err.Number & " - Rapor sorgulama sorunu oluştu:")
        On Error Resume Next
        con.Close()
    End Sub

    ''' <summary>
    ''' Overwrites the saved person report whose ID is in lblID2 with the current query and sharing
    ''' value. This happens only when the current user is the one shown in lblOLUSTURAN2.
    ''' </summary>
    Private Sub cmdENVRAPORDEGISTIR2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdENVRAPORDEGISTIR2.Click
        If yetkiraporkaydet = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If
        If cbENVRAPORKIMIN2.Text = "" Then
            MsgBox("Raporu kimlerin görüp kullanabileceğini seçiniz!", MsgBoxStyle.Exclamation, "Rapor kaydedilemedi!")
            Exit Sub
        End If
        If lblSQL2.Text = "" Then
            MsgBox("Sorgu için geçerli kriterler girilmemiş!", MsgBoxStyle.Exclamation, "İşlem yapılamıyor!")
            Exit Sub
        End If
        If lblOLUSTURAN2.Text <> FRM00.StatusUSER.Text Then
            MsgBox("Başkasının oluşturduğu raporu değiştiremezsiniz!", MsgBoxStyle.Exclamation, "İşlem yapılamıyor!")
            Exit Sub
        End If
        On Error GoTo hata
        'aynı  raporu değiştir
        BAGLAN()
        Dim updatedegistir As Object
        ' CDbl(lblID2.Text) raises when lblID2 is empty because no saved report is loaded. That
        ' error goes to hata, since the handler is set above.
        updatedegistir = "UPDATE tbl09RAPORKISI SET RAPORKODU='" & Replace(lblSQL2.Text, "'", "`") & "', KULLANICI='" & Replace(FRM00.StatusUSER.Text, "'", "''") & "', PAYLASIM='" & Replace(cbENVRAPORKIMIN2.Text, "'", "''") & "' WHERE ID=" & CDbl(lblID2.Text)
        rs.Open(updatedegistir, cn)
        MsgBox("Rapor değiştirildi.", MsgBoxStyle.Information, "İşlem tamam.")
        GoTo kapat
hata:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata:" & Err.Number & " - Rapor değiştirme sorunu oluştu:")
        On Error Resume Next
        rs.close() : cn.close()
        Exit Sub
kapat:
        On Error Resume Next
        rs.close : rs = Nothing
        cn.close : cn = Nothing
    End Sub

    ''' <summary>
    ''' Exports dgENVRAPOR2 to a new, visible Excel workbook, with headers in row 1 and each grid
    ''' row one sheet row lower. Excel stays open afterwards because only the local reference is
    ''' dropped.
    ''' </summary>
    Private Sub cmdRAPORUEXCELEAT2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRAPORUEXCELEAT2.Click
        If dgENVRAPOR2.RowCount = 0 Then
            MsgBox("Excel'e atılacak bilgi sorgulanmamış!", MsgBoxStyle.Exclamation, "Excel'e atılamadı")
            Exit Sub
        End If
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim i, j, k, col, row As Integer
        Dim xlap As Microsoft.Office.Interop.Excel.Application
        ' Excel is created from its COM class id rather than with New, and the created object is
        ' cast to the Excel Application interface. This creation runs before Try, so an exception
        ' here is not caught by the Catch below.
        Dim CLID As New System.Guid("00024500-0000-0000-C000-000000000046")
        Dim objApp_Late As Type = System.Runtime.InteropServices.Marshal.GetTypeFromCLSID(CLID)
        xlap = CType(Activator.CreateInstance(objApp_Late), Microsoft.Office.Interop.Excel.Application)
        Try
            With xlap
                Dim xlwb As Microsoft.Office.Interop.Excel.Workbook = Nothing
                Dim xlws As Microsoft.Office.Interop.Excel.Worksheet = Nothing
                xlwb = xlap.Workbooks.Add
                xlws = xlwb.Worksheets(1)

                .Visible = True

                ' These are last zero-based indexes; with the +1 and +2 offsets, grid cell (0,0)
                ' lands in sheet cell (2,1).
                row = Me.dgENVRAPOR2.RowCount - 1
                col = Me.dgENVRAPOR2.Columns.Count - 1
                With xlws
                    .Cells.Select()
                    .Cells.Delete()
                    For j = 0 To col
                        .Cells(1, j + 1).Value = dgENVRAPOR2.Columns(j).HeaderText
                    Next
                    For i = 0 To row
                        For k = 0 To col
                            .Cells(i + 2, k + 1).value = dgENVRAPOR2.Rows(i).Cells(k).Value
                        Next
                    Next
                    'FONT AYARLARI
                    .Rows("1:1").Font.FontStyle = "Bold"
                    .Rows("1:1").Font.Size = 10

                    .Cells.Columns.AutoFit()
                    .Cells.Select()
                    .Cells.EntireColumn.AutoFit()
                    .Cells(1, 1).Select()

                End With
            End With
            MsgBox("Bilgiler Excel'e aktarıldı.", MsgBoxStyle.Information, "İşlem tamam.")
        Catch ex As Exception
            MsgBox("Export Excel Error " & ex.Message)
        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
            xlap = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Clears the criteria, both criterion lists, the loaded report fields and the grid of the
    ''' person report. Running and changing are then refused until a report is built or loaded
    ''' again.
    ''' </summary>
    Private Sub cmdRAPORTEMIZLE2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRAPORTEMIZLE2.Click
        cbENVRAPORKIMIN2.Text = ""
        cbENVRAPORLARI2.Text = ""
        cbRAP_ALAN2.Text = ""
        cbRAP_KOSUL2.Text = ""
        txtRAP_KRITER2.Text = ""
        lstENVANTERRAPOR2.Items.Clear()
        lstENVANTERRAPx2.Items.Clear()
        lblID2.Text = ""
        lblOLUSTURAN2.Text = ""
        lblSQL2.Text = ""
        dgENVRAPOR2.DataSource = Nothing
    End Sub

    ''' <summary>
    ''' Lists the distinct barcodes or serial numbers in tbl02ZIMMETLOG that contain the typed text.
    ''' Double-clicking one of them then shows its full history through lstENVGEC_DoubleClick.
    ''' </summary>
    Private Sub cmdENVGECLISTELE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdENVGECLISTELE.Click
        If yetkiraporgor = "Hayır" Then
            MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            Exit Sub
        End If

        ' All three inputs must be filled in, and the first empty one gets the focus.
        If cbENVGECALAN.Text = "" Then
            MsgBox("Sorgulanacak alan seçiniz!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            cbENVGECALAN.Select()
            Exit Sub
        ElseIf cbENVGECKOSUL.Text = "" Then
            MsgBox("Sorgulanacak koşul seçiniz!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            cbENVGECKOSUL.Select()
            Exit Sub
        ElseIf txtENVGECKRITER.Text = "" Then
            MsgBox("Sorgulanacak kriter yazın!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!")
            txtENVGECKRITER.Select()
            Exit Sub
        End If
        lstENVGEC.DataSource = Nothing
        Dim aranacak As Object = cbENVGECALAN.Text
        Dim cmd As OleDb.OleDbCommand
        Dim adp As OleDb.OleDbDataAdapter
        Dim dst As DataSet
        Dim Sgl As String = ""
        Dim Fld As String = ""
        ' Only BARKOD and SERI_NO set a query. Any other field text leaves Sgl empty, and the
        ' command then fails at Fill, with no error handler in this method.
        Select Case aranacak
            Case "BARKOD"
                Sgl = "SELECT DISTINCT(BARKOD) FROM tbl02ZIMMETLOG WHERE BARKOD like ? ORDER BY BARKOD"
                Fld = "BARKOD"
            Case "SERI_NO"
                Sgl = "SELECT DISTINCT(SERI_NO) FROM tbl02ZIMMETLOG WHERE SERI_NO like ? ORDER BY SERI_NO"
                Fld = "SERI_NO"

        End Select

        lstENVGEC.DataSource = Nothing
        VeritabaninaBaglan()

        cmd = New OleDb.OleDbCommand(Sgl, con)
        ' OLE DB binds parameters by position, so this name is never matched against the SQL. The
        ' % on both sides turns like into a contains match, so "12" matches "A123".
        cmd.Parameters.AddWithValue("@KRITER", "%" & txtENVGECKRITER.Text & "%")
        adp = New OleDb.OleDbDataAdapter(cmd)
        dst = New DataSet
        adp.Fill(dst, "tbl02ZIMMETLOG")

        ' The list is bound to the result table and shows the column chosen above, which is the
        ' only column the DISTINCT query returns.
        lstENVGEC.DataSource = dst.Tables("tbl02ZIMMETLOG")
        lstENVGEC.DisplayMember = Fld

        cmd = Nothing : adp = Nothing : dst = Nothing : con.Close()
        ' The count is read from the bound list, so an empty result gives a message instead of a
        ' silent empty list.
        If lstENVGEC.Items.Count = 0 Then
            MsgBox("Aradığınız kriterde sonuç bulunamadı.", MsgBoxStyle.Information, "Arama tamamlandı")
        End If

    End Sub

    Private Sub lstENVGEC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstENVGEC.SelectedIndexChanged

    End Sub

End Class
