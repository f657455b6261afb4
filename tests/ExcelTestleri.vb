''' <summary>
''' Reads back what an export put on screen: it takes the newest open form whose title starts with
''' "Excel" and returns that form's single grid as rows of cell values.
''' </summary>
Public Class ExcelTestleri
    ''' <summary>What the Excel stand-in's last window shows, row by row.</summary>
    Friend Shared Function Sayfa() As List(Of List(Of Object))
        Return Al(Function()
                      Dim pencere As Form = Application.OpenForms.Cast(Of Form).Last(Function(f) f.Text.StartsWith("Excel"))
                      Dim izgara As DataGridView = pencere.Controls.OfType(Of DataGridView).Single()
                      Return izgara.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value).ToList()).ToList()
                  End Function)
    End Function
End Class
