' Stand-in for Microsoft Excel (Microsoft.Office.Interop.Excel), a host program that can't be had
' here: only the members the program's exports call. Each sheet keeps its cells in a grid, shown
' in a plain window once the Application is made visible, filling as the cells are written.
' Calls that only change the look do nothing.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Namespace Global.Microsoft.Office.Interop.Excel

    <Guid("00024500-0000-0000-C000-000000000046")>
    Public Class Application
        Friend ReadOnly Sayfalar As New List(Of Worksheet)
        Private secili As Range
        Private gorunur As Boolean

        Public ReadOnly Property Workbooks As New Workbooks(Me)

        Public Property Visible As Boolean
            Get
                Return gorunur
            End Get
            Set(value As Boolean)
                gorunur = value
                For Each sayfa As Worksheet In Sayfalar
                    sayfa.Pencere.Visible = value
                Next
            End Set
        End Property

        ' As in Excel, a new sheet's selection is its first cell.
        Public Property Selection As Range
            Get
                If secili Is Nothing Then Return Sayfalar(Sayfalar.Count - 1).Cells(1, 1)
                Return secili
            End Get
            Friend Set(value As Range)
                secili = value
            End Set
        End Property
    End Class

    Public Class Workbooks
        Private ReadOnly uygulama As Application

        Friend Sub New(application As Application)
            uygulama = application
        End Sub

        ''' <summary>
        ''' Template is ignored and each workbook gets one sheet. Worksheets takes only index 1,
        ''' where Excel also takes other indexes and sheet names.
        ''' </summary>
        Public Function Add(Optional Template As Object = Nothing) As Workbook
            Return New Workbook(uygulama)
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly sayfa As Worksheet

        Friend Sub New(application As Application)
            sayfa = New Worksheet(application, "Sayfa1")
        End Sub

        Public ReadOnly Property Worksheets(Index As Object) As Worksheet
            Get
                If CInt(Index) <> 1 Then Throw New COMException("Invalid index.")
                Return sayfa
            End Get
        End Property
    End Class

    Public Class Worksheet
        Friend ReadOnly Uygulama As Application
        Friend ReadOnly Pencere As New Form
        Friend ReadOnly Izgara As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .ReadOnly = True}

        Friend Sub New(application As Application, ad As String)
            Uygulama = application
            Pencere.Text = "Excel - " & ad
            Pencere.Size = New Drawing.Size(800, 500)
            Pencere.Controls.Add(Izgara)
            Uygulama.Sayfalar.Add(Me)
            If Uygulama.Visible Then Pencere.Show()
        End Sub

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, True)
            End Get
        End Property

        ''' <summary>
        ''' For a spec such as "3:5", only the first number is used, and the result is marked as the
        ''' whole sheet. Delete on it therefore empties the entire grid, unlike Excel, which removes
        ''' only those rows.
        ''' </summary>
        Public ReadOnly Property Rows(Optional Index As Object = Nothing) As Range
            Get
                If Index Is Nothing Then Return Cells
                Return New Range(Me, CInt(Split(CStr(Index), ":")(0)), 1, True)
            End Get
        End Property

        Friend Sub Yaz(satir As Integer, sutun As Integer, deger As Object)
            While Izgara.ColumnCount < sutun
                Izgara.Columns.Add("C" & Izgara.ColumnCount, SutunAdi(Izgara.ColumnCount + 1))
            End While
            If Izgara.RowCount < satir Then Izgara.Rows.Add(satir - Izgara.RowCount)
            Izgara(sutun - 1, satir - 1).Value = deger
            Izgara.Update()
        End Sub

        Private Shared Function SutunAdi(sutun As Integer) As String
            Dim ad As String = ""
            While sutun > 0
                ad = Chr(65 + (sutun - 1) Mod 26) & ad
                sutun = (sutun - 1) \ 26
            End While
            Return ad
        End Function
    End Class

    Public Class Range
        Private ReadOnly sayfa As Worksheet
        Private ReadOnly satir, sutun As Integer
        Private ReadOnly butun As Boolean

        Friend Sub New(sheet As Worksheet, row As Integer, column As Integer, whole As Boolean)
            sayfa = sheet
            satir = row
            sutun = column
            butun = whole
        End Sub

        Default Public ReadOnly Property Item(RowIndex As Object, Optional ColumnIndex As Object = Nothing) As Range
            Get
                Return New Range(sayfa, satir + CInt(RowIndex) - 1, sutun + CInt(If(ColumnIndex, 1)) - 1, False)
            End Get
        End Property

        ''' <summary>
        ''' Excel can read Value and fills every cell of a multi-cell range. Here it can only be
        ''' set, and only the range's first cell is written.
        ''' </summary>
        Public WriteOnly Property Value As Object
            Set(value As Object)
                sayfa.Yaz(satir, sutun, value)
            End Set
        End Property

        Public ReadOnly Property Font As New Font

        Public ReadOnly Property Columns As Range
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property EntireColumn As Range
            Get
                Return Me
            End Get
        End Property

        ''' <summary>
        ''' This is always the whole sheet, not the block of filled cells around the range as in
        ''' Excel.
        ''' </summary>
        Public ReadOnly Property CurrentRegion As Range
            Get
                Return sayfa.Cells
            End Get
        End Property

        Public Function [Select]() As Object
            sayfa.Uygulama.Selection = Me
            Return True
        End Function

        ''' <summary>
        ''' A single cell is only blanked, without shifting the cells after it as Excel does.
        ''' </summary>
        Public Function Delete() As Object
            If butun Then
                sayfa.Izgara.Rows.Clear()
                sayfa.Izgara.Columns.Clear()
            Else
                sayfa.Yaz(satir, sutun, Nothing)
            End If
            Return True
        End Function

        Public Function AutoFit() As Object
            sayfa.Izgara.AutoResizeColumns()
            Return True
        End Function

        ''' <summary>Writes the recordset's rows from its current row on, from this cell.</summary>
        Public Function CopyFromRecordset(Data As Object) As Integer
            Dim sayi As Integer = 0
            While Not Data.EOF
                For i As Integer = 0 To Data.Fields.Count - 1
                    sayfa.Yaz(satir + sayi, sutun + i, Data.Fields(i).Value)
                Next
                sayi += 1
                Data.MoveNext()
            End While
            Return sayi
        End Function
    End Class

    Public Class Font
        Public Property FontStyle As Object
        Public Property Size As Object
    End Class

End Namespace
