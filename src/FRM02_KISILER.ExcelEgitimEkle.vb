' Copies grid contents and asset query results into new, visible Excel workbooks through COM
' interop, reloads the assignment grid from the assignment log, and inserts training rows. Each
' action first checks a shared permission string and stops when it equals "Hayır". Two data paths
' are used: OleDb through `con`, opened by VeritabaninaBaglan, and `rs`/`cn` opened by BAGLAN.
' Every handler opens its connection, uses it and closes it itself. The two training handlers
' differ only in their source controls and in the DURUM value they write, and both refresh the
' list through cmdEGITIMGOSTER.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data.OleDb
Partial Public Class FRM02_KISILER
    Inherits System.Windows.Forms.Form

    Private Sub cmdZIMMETIEXCELEAT_Click(sender As Object, e As EventArgs) Handles cmdZIMMETIEXCELEAT.Click
        ' Only the exact string "Hayır" blocks the action; any other value, including empty, lets
        ' the export run.
        If yetkikisizimmetgor = "Hayır" Then MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!") : Exit Sub

        Cursor.Current = Cursors.WaitCursor
        Dim i, j, k, row, col As Integer
        Dim xlApp As New Excel.Application
        Dim xlWorkbook As Excel.Workbook
        Dim xlWorksheet As Excel.Worksheet
        Try
            xlWorkbook = xlApp.Workbooks.Add
            xlWorksheet = xlWorkbook.Worksheets(1)
            xlApp.Visible = True

            ' row and col are last indices, not counts, so the inclusive loops below cover every
            ' row and column; a grid with 5 rows and 3 columns gives row=4 and col=2.
            row = dgZIMMET.RowCount - 1
            col = dgZIMMET.Columns.Count - 1

            With xlWorksheet
                .Cells.Select()
                .Cells.Delete()
                For j = 0 To col
                    ' Excel cells are 1-based, so grid column j goes to sheet column j+1, and
                    ' headers fill row 1.
                    .Cells(1, j + 1).Value = dgZIMMET.Columns(j).HeaderText
                    'Eğer yalnızca kolon başlığı alınmak istenirse aşağıdaki satırlar iptal edilmelidir.
                Next
                For i = 0 To row
                    For k = 0 To col
                        ' Data starts under the header row, so grid row i lands on sheet row i+2;
                        ' row 0 goes to sheet row 2.
                        .Cells(i + 2, k + 1).value = dgZIMMET.Rows(i).Cells(k).Value
                    Next k
                Next
                .Rows("1:1").Font.FontStyle = "Bold"
                .Rows("1:1").Font.Size = 10
                .Cells.Columns.AutoFit()
                .Cells.Select()
                .Cells.EntireColumn.AutoFit()
                .Cells(1, 1).Select()
            End With
            MsgBox("Bilgiler Excel'e aktarıldı.", MsgBoxStyle.Information, "İşlem tamam.")
        Catch ex As Exception
            MsgBox("Export Excel Error " & ex.Message)
        Finally
            Cursor.Current = Cursors.Default
            ' Only the reference is dropped; the workbook stays open for the user because Visible
            ' was set to True.
            xlApp = Nothing
        End Try
    End Sub
    Private Sub cmdGECMISZIMMET_Click(sender As Object, e As EventArgs) Handles cmdGECMISZIMMET.Click
        If yetkikisizimmetgor = "Hayır" Then MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!") : Exit Sub
        If cbPERS_ADI.Text = "" Then MsgBox("Kişi seçilmediği için işlem yapılamamaktadır!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!") : Exit Sub
        If txtPERS_TC.Text = "" Then MsgBox("Kişi TC boş olduğu için işlem yapılamamaktadır!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!") : Exit Sub

        dgZIMMET.DataSource = Nothing
        VeritabaninaBaglan()
        ' Matching is by substring, so every log entry whose ZIMMET_LOG text contains the TC
        ' number is listed, newest first. OleDb binds the ? placeholders by position, not by name.
        Dim cmd As OleDbCommand = New OleDbCommand("SELECT * FROM tbl02ZIMMETLOG WHERE ZIMMET_LOG like ? ORDER BY ISLEM_SAATI DESC", con)
        cmd.Parameters.AddWithValue("?", "%" & txtPERS_TC.Text & "%")
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(cmd)
        Dim ds As DataSet = New DataSet
        da.Fill(ds, "tbl02ZIMMETLOG")
        ' Binding to DefaultView keeps the table alive through the grid even after ds is set to
        ' Nothing below.
        dgZIMMET.DataSource = ds.Tables("tbl02ZIMMETLOG").DefaultView
        dgZIMMET.Refresh()

        cmd = Nothing
        da = Nothing
        ds = Nothing
        con.Close()

        dgZIMMET.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        dgZIMMET.ClearSelection()
    End Sub
    ''' <summary>
    ''' No Handles clause here; the body performs only the payroll permission check.
    ''' </summary>
    Private Sub cmdBORDROGETIR_Click(sender As Object, e As EventArgs)
        If yetkikisibordrogor = "Hayır" Then MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!") : Exit Sub

    End Sub
    ''' <summary>
    ''' No Handles clause here; the body performs only the annual-leave permission check.
    ''' </summary>
    Private Sub cmdIZINGETIR_Click(sender As Object, e As EventArgs)
        If yillikizingor = "Hayır" Then MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!") : Exit Sub

    End Sub
    Private Sub menuKisiyiExceleAt_Click(sender As Object, e As EventArgs) Handles menuKisiyiExceleAt.Click
        Dim xlWorkbook As Excel.Workbook
        Dim xlWorksheet As Excel.Worksheet
        Dim cols, i As Object
        If txtID_USER.Text = "" Then MsgBox("Kişi seçilmediği için işlem yapılamaz!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!") : Exit Sub
        ' CDbl throws on non-numeric text; empty text is already rejected on the line above.
        Dim SQL As Object = "SELECT * FROM tbl02ASSET where KISI_ID=" & CDbl(txtID_USER.Text)
        BAGLAN()
        ' The third argument is the cursor type passed to the recordset's Open.
        rs.open(SQL, cn, 1)
        Cursor.Current = Cursors.WaitCursor
        Dim MyApp As New Excel.Application
        xlWorkbook = MyApp.Workbooks.Add
        xlWorksheet = xlWorkbook.Worksheets(1)
        MyApp.Visible = True

        cols = rs.Fields.Count

        ' Recordset fields are 0-based while cells are 1-based, hence i - 1.
        For i = 1 To cols
            xlWorksheet.Cells(1, i).Value = rs.Fields(i - 1).Name
        Next

        ' Writes every remaining record starting at A2, directly under the header row.
        xlWorksheet.Cells(2, 1).CopyFromRecordset(rs)
        ' On a fresh sheet the selection is A1, so CurrentRegion spans the contiguous block of
        ' headers and data.
        MyApp.Selection.CurrentRegion.Columns.AutoFit()
        MyApp.Selection.CurrentRegion.Rows.AutoFit()
        ' From here on, errors during cleanup are ignored so the success message is still shown.
        On Error Resume Next
        rs.close()
        cn.Close()
        rs = Nothing
        cn = Nothing

        MsgBox("Bilgiler Excel'e aktarılmıştır.", MsgBoxStyle.Information, "İşlem tamam")
    End Sub
    Private Sub menuListelenenKisileriExceleAt_Click(sender As Object, e As EventArgs) Handles menuListelenenKisileriExceleAt.Click

        Dim xlWorkbook As Excel.Workbook
        Dim xlWorksheet As Excel.Worksheet
        Dim cols, i, SQL As Object
        Dim DevamSQL As Object = ""
        Dim j As Object
        If dgPERSONEL.RowCount = 0 Then MsgBox("Excel'e atılacak bilgi sorgulanmamış!", MsgBoxStyle.Exclamation, "Excel'e atılamadı") : Exit Sub
        For j = 0 To dgPERSONEL.RowCount - 1
            ' Column 0 of each listed row is read as the person ID, and each ID gets its own
            ' SELECT.
            SQL = "SELECT * FROM tbl02ASSET where KISI_ID=" & CDbl(dgPERSONEL(0, j).Value)
            DevamSQL = DevamSQL & " UNION " & SQL
        Next

        ' Each piece was prefixed with " UNION ", so starting at character 7 drops the first "
        ' UNION" and keeps a leading space. For example, " UNION A UNION B" becomes " A UNION B".
        ' UNION also removes duplicate rows across the persons.
        SQL = Mid(DevamSQL, 7)

        BAGLAN()
        rs.open(SQL, cn, 1)

        Cursor.Current = Cursors.WaitCursor
        Dim MyApp As New Excel.Application
        xlWorkbook = MyApp.Workbooks.Add
        xlWorksheet = xlWorkbook.Worksheets(1)
        MyApp.Visible = True

        cols = rs.Fields.Count

        For i = 1 To cols
            xlWorksheet.Cells(1, i).Value = rs.Fields(i - 1).Name
        Next

        xlWorksheet.Cells(2, 1).CopyFromRecordset(rs)
        MyApp.Selection.CurrentRegion.Columns.AutoFit()
        MyApp.Selection.CurrentRegion.Rows.AutoFit()
        On Error Resume Next
        rs.close()
        cn.Close()
        rs = Nothing
        cn = Nothing

    End Sub
    Private Sub cmdKAYDET_Click(sender As Object, e As EventArgs) Handles cmdKAYDET.Click
        ' Saving goes through the menu item's handler, so both entry points share the same logic.
        menuKAYDET.PerformClick()
    End Sub
    Private Sub cmdEGITIMEKLE1_Click(sender As Object, e As EventArgs) Handles cmdEGITIMEKLE1.Click
        If yetkiperskaydet = "Hayır" Then MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!") : Exit Sub
        If txtEGITIM1.Text = "" Then
            MsgBox("Eğitim adı yazılmadı!", MsgBoxStyle.Exclamation, "Kayıt yapılamaz!")
            txtEGITIM1.Select()
            Exit Sub
        End If
        ' Any failure from here jumps to errorhandler, which closes the connection but keeps the
        ' typed text and skips the refresh.
        On Error GoTo errorhandler
        BAGLAN()
        Dim sql As String
        ' Quotes in the person name are doubled, and quotes in the training name become backticks.
        ' The date text follows the current culture's short date format. The status is written as
        ' 'Alınacak'.
        sql = "INSERT INTO tbl03EGITIM (PERS_ID,ADI,EGITIM_TARIHI,EGITIM_ADI, DURUM) VALUES ('" & CDbl(txtID_USER.Text) & "','" & Replace(cbPERS_ADI.Text, "'", "''") & "','" & FormatDateTime(dtpEGITIM1.Value, vbShortDate) & "','" & Replace(txtEGITIM1.Text, "'", "`") & "','Alınacak')"
        rs.Open(sql, cn)
        MsgBox("Eğitim eklendi.", MsgBoxStyle.Information, "İşlem tamam.")
        GoTo son
errorhandler:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata:" & Err.Number & " - eğitim kayıt sorunu oluştu:")
        On Error Resume Next
        rs.Close()
        cn.Close()
        Exit Sub
' Reached only on success: the input is cleared and the training list is reloaded through
' cmdEGITIMGOSTER.
son:
        On Error Resume Next
        rs.Close()
        rs = Nothing
        cn.Close()
        cn = Nothing
        txtEGITIM1.Text = ""
        cmdEGITIMGOSTER.PerformClick()
    End Sub
    Private Sub cmdEGITIMEKLE2_Click(sender As Object, e As EventArgs) Handles cmdEGITIMEKLE2.Click
        If yetkiperskaydet = "Hayır" Then MsgBox("Yetkiniz yok!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!") : Exit Sub
        If txtEGITIM2.Text = "" Then
            MsgBox("Eğitim adı yazılmadı!", MsgBoxStyle.Exclamation, "Kayıt yapılamaz!")
            txtEGITIM2.Select()
            Exit Sub
        End If
        On Error GoTo errorhandler
        BAGLAN()
        Dim sql As String
        ' Same insert as the first training handler, but it reads the second set of controls and
        ' writes the status 'Alındı'.
        sql = "INSERT INTO tbl03EGITIM (PERS_ID,ADI,EGITIM_TARIHI,EGITIM_ADI, DURUM) VALUES ('" & CDbl(txtID_USER.Text) & "','" & Replace(cbPERS_ADI.Text, "'", "''") & "','" & FormatDateTime(dtpEGITIM2.Value, vbShortDate) & "','" & Replace(txtEGITIM2.Text, "'", "`") & "','Alındı')"
        rs.Open(sql, cn)
        MsgBox("Eğitim eklendi.", MsgBoxStyle.Information, "İşlem tamam.")
        GoTo son
errorhandler:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Hata:" & Err.Number & " - eğitim kayıt sorunu oluştu:")
        On Error Resume Next
        rs.Close()
        cn.Close()
        Exit Sub
' Reached only on success: the second input is cleared and the shared training list is refreshed.
son:
        On Error Resume Next
        rs.Close()
        rs = Nothing
        cn.Close()
        cn = Nothing
        txtEGITIM2.Text = ""
        cmdEGITIMGOSTER.PerformClick()
    End Sub
End Class
