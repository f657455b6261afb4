' Loads a form's history and date-range lookups from the database into grids and can copy one grid
' to Excel. Each query handler clears its grid, calls VeritabaninaBaglan before building a command
' on con, fills a new DataSet, binds the table's DefaultView, and closes con. The delivery-date
' and expiry-date searches both bind to dgTESLIM. The Excel export therefore copies the results of
' whichever of those two ran last. Date filters compare OLE Automation day numbers, so the query
' text holds plain numbers instead of date literals.
Imports Microsoft.Office.Interop

Partial Public Class FRM09_RAPOR
    Inherits System.Windows.Forms.Form

    Private Sub lstENVGEC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstENVGEC.DoubleClick
        ' Only the exact text "BARKOD" picks the barcode column. Any other combo text, including
        ' empty, searches SERI_NO.
        Dim SORGULA As Object
        If cbENVGECALAN.Text = "BARKOD" Then
            SORGULA = "SELECT * FROM tbl02ZIMMETLOG WHERE BARKOD=? ORDER BY ID"
        Else
            SORGULA = "SELECT * FROM tbl02ZIMMETLOG WHERE SERI_NO=? ORDER BY ID"
        End If

        dgENVGEC.DataSource = Nothing
        VeritabaninaBaglan()
        Dim veriKomutu As New OleDb.OleDbCommand(SORGULA, con)
        ' OleDb placeholders are positional, so this single value fills the one "?" whatever name
        ' it is given.
        veriKomutu.Parameters.AddWithValue("?", lstENVGEC.Text)
        Dim veriAdaptoru As New OleDb.OleDbDataAdapter(veriKomutu)

        Dim veriKumesi As New DataSet
        veriAdaptoru.Fill(veriKumesi, "tbl02ZIMMETLOG")
        dgENVGEC.DataSource = veriKumesi.Tables("tbl02ZIMMETLOG").DefaultView
        dgENVGEC.Refresh()
        veriKomutu = Nothing
        veriAdaptoru = Nothing
        veriKumesi = Nothing
        con.Close()
        ' Columns exist only once the grid is bound, so sizing and hiding column 0 must follow the
        ' DataSource assignment.
        dgENVGEC.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        dgENVGEC.Columns(0).Visible = False
    End Sub

    Private Sub cbENVGECALAN_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbENVGECALAN.SelectedIndexChanged
        ' Texts other than the two known values leave the label as it was.
        If cbENVGECALAN.Text = "BARKOD" Then
            Label15.Text = "Barkod:"
        End If
        If cbENVGECALAN.Text = "SERI_NO" Then
            Label15.Text = "Seri no:"
        End If
    End Sub

    ''' <summary>
    ''' Clears both grids' sources and the three criteria fields so a new history search starts from
    ''' empty lists and text.
    ''' </summary>
    Private Sub cmdENVGECTEMIZLE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdENVGECTEMIZLE.Click
        dgENVGEC.DataSource = Nothing
        lstENVGEC.DataSource = Nothing
        cbENVGECALAN.Text = ""
        cbENVGECKOSUL.Text = ""
        txtENVGECKRITER.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim kosulText As Object = ""
        Dim SORGULA As Object

        ' The combo texts must match these strings exactly. Any other text leaves kosulText empty,
        ' and the query is not run.
        Select Case cbRAP_KOSUL2.Text
            Case "eşit" : kosulText = "="
            Case "eşit değil" : kosulText = "<>"
            Case "içerir" : kosulText = " Like "
            Case "içermez" : kosulText = " not Like "
            Case "büyük" : kosulText = ">"
            Case "küçük" : kosulText = "<"
            Case "büyük eşit" : kosulText = ">="
            Case "küçük eşit" : kosulText = "<="
        End Select
        If kosulText = "" Then MsgBox("Sorgulanacak koşul seçiniz!", MsgBoxStyle.Exclamation, "İşlem yapılamaz!") : Exit Sub

        ' ToOADate turns the criterion into days since 30.12.1899. For example, 15.03.2020 becomes
        ' 43905, giving "...ISBASI_TARIHI))>=43905" for "büyük eşit". The column is converted the
        ' same way in SQL so both sides are numbers. CDate throws if the criterion text is not a
        ' date.
        SORGULA = "SELECT * FROM tbl03PERSONEL WHERE CDbl(CDate(ISBASI_TARIHI))" & kosulText & CDate(txtRAP_KRITER2.Text).ToOADate

        dgENVRAPOR2.DataSource = Nothing
        VeritabaninaBaglan()
        Dim veriKomutu As New OleDb.OleDbCommand(SORGULA, con)
        Dim veriAdaptoru As New OleDb.OleDbDataAdapter(veriKomutu)

        Dim veriKumesi As New DataSet
        veriAdaptoru.Fill(veriKumesi, "tbl03PERSONEL")
        dgENVRAPOR2.DataSource = veriKumesi.Tables("tbl03PERSONEL").DefaultView
        dgENVRAPOR2.Refresh()
        veriKomutu = Nothing
        veriAdaptoru = Nothing
        veriKumesi = Nothing
        con.Close()
    End Sub

    Private Sub cmdSORGUTESLIMTAR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSORGUTESLIMTAR.Click
        Dim sql1 As String
        Dim sql2 As String
        Dim sql3 As String
        Dim SORGULA As Object

        sql1 = "SELECT * FROM tbl02ASSET WHERE CDbl(CDate(TESLIM_TARIHI)) BETWEEN "
        ' Formatting to a short date and parsing it back drops the picker's time of day. The bound
        ' is then a whole day number. For example, 01.03.2024 becomes 45352, so it prints without
        ' a decimal separator.
        sql2 = CStr(CDate(FormatDateTime(dtpTESLIM1.Value, DateFormat.ShortDate)).ToOADate)
        sql3 = " and "

        Dim TARIH2 As Date = CDate(FormatDateTime(dtpTESLIM2.Value, DateFormat.ShortDate))

        ' BETWEEN includes both ends, so records dated on either picked day match.
        SORGULA = sql1 & sql2 & sql3 & CStr(TARIH2.ToOADate)

        dgTESLIM.DataSource = Nothing
        VeritabaninaBaglan()
        Dim veriKomutu As New OleDb.OleDbCommand(SORGULA, con)
        Dim veriAdaptoru As New OleDb.OleDbDataAdapter(veriKomutu)

        Dim veriKumesi As New DataSet
        veriAdaptoru.Fill(veriKumesi, "tbl02ASSET")
        dgTESLIM.DataSource = veriKumesi.Tables("tbl02ASSET").DefaultView
        dgTESLIM.Refresh()
        veriKomutu = Nothing
        veriAdaptoru = Nothing
        veriKumesi = Nothing
        con.Close()
    End Sub

    Private Sub cmdSORGUIADETAR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSORGUIADETAR.Click
        Dim sql1 As String
        Dim sql2 As String
        Dim sql3 As String
        Dim SORGULA As Object

        ' Same range search as the delivery query, on the expiry date column, with results placed
        ' in the same grid.
        sql1 = "SELECT * FROM tbl02ASSET WHERE CDbl(CDate(SONKULLANMA_TARIHI)) BETWEEN "
        sql2 = CStr(CDate(FormatDateTime(dtpSONKULLANMA1.Value, DateFormat.ShortDate)).ToOADate)
        sql3 = " and "

        Dim TARIH2 As Date = CDate(FormatDateTime(dtpSONKULLANMA2.Value, DateFormat.ShortDate))

        SORGULA = sql1 & sql2 & sql3 & CStr(TARIH2.ToOADate)

        ' Sharing dgTESLIM means the export button sends these rows when this search ran last.
        dgTESLIM.DataSource = Nothing
        VeritabaninaBaglan()
        Dim veriKomutu As New OleDb.OleDbCommand(SORGULA, con)
        Dim veriAdaptoru As New OleDb.OleDbDataAdapter(veriKomutu)

        Dim veriKumesi As New DataSet
        veriAdaptoru.Fill(veriKumesi, "tbl02ASSET")
        dgTESLIM.DataSource = veriKumesi.Tables("tbl02ASSET").DefaultView
        dgTESLIM.Refresh()
        veriKomutu = Nothing
        veriAdaptoru = Nothing
        veriKumesi = Nothing
        con.Close()
    End Sub

    Private Sub cmdEXCELEATTESLIM_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEXCELEATTESLIM.Click

        ' Nothing to copy until one of the two date searches has filled the grid.
        If dgTESLIM.RowCount = 0 Then
            MsgBox("Excel'e atılacak bilgi sorgulanmamış!", MsgBoxStyle.Exclamation, "Excel'e atılamadı")
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        Dim I As Integer
        Dim J As Integer
        Dim s As Integer

        Dim xlApp As New Excel.Application()

        Try
            Dim xlWorkbook As Excel.Workbook
            Dim xlWorksheet As Excel.Worksheet
            Dim ColCount As Integer, RowCount As Integer
            xlWorkbook = xlApp.Workbooks.Add
            xlWorksheet = xlWorkbook.Worksheets(1)
            ' Excel is shown before the copy starts, so cells appear as they are written, and the
            ' workbook stays open for the user afterwards.
            xlApp.Visible = True

            ' These are zero-based upper bounds, matching the grid's row and column indexes.
            RowCount = dgTESLIM.RowCount - 1
            ColCount = dgTESLIM.Columns.Count - 1

            With xlWorksheet

                .Cells.Select()
                .Cells.Delete()

                For s = 0 To ColCount
                    ' Excel cells are one-based, so headers go to row 1 and column s+1.
                    .Cells(1, s + 1).Value = dgTESLIM.Columns(s).HeaderText

                Next

                For I = 0 To RowCount
                    For J = 0 To ColCount
                        .Cells(I + 2, J + 1).value = dgTESLIM.Rows(I).Cells(J).Value

                    Next J
                Next I

                .Rows("1:1").Font.FontStyle = "Bold"
                .Rows("1:1").Font.Size = 10

                .Cells.Columns.AutoFit()
                .Cells.Select()
                .Cells.EntireColumn.AutoFit() 'sütün genişliklerini otomatik ayarla
                .Cells(1, 1).Select()
            End With
            MsgBox("Bilgiler Excel'e aktarıldı.", MsgBoxStyle.Information, "İşlem tamam.")

        Catch ex As Exception
            MsgBox("Export Excel Error " & ex.Message)
        Finally

            Cursor.Current = Cursors.Default
            ' Only the reference is dropped. Excel and the workbook stay open, whether or not the
            ' copy succeeded.
            xlApp = Nothing


        End Try

    End Sub

End Class
