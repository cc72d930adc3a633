' Builds an Excel worksheet through late-bound COM automation when Button4 is clicked, from the
' rows of DataGridView1 and the institution details in row 0 of Form1's KurumDataGridView. The
' sheet holds a header table with one row per grid item, followed by signature blocks and a
' numbered report grid labelled "Kabul" and "Red". A single running row counter, x, carries the
' layout downward, so each section's position depends on how many rows the sections above it used.
' ExcelBekle is shown while the sheet is built and hidden just before Excel is made visible.
Imports System.Management
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class Form13
    Inherits System.Windows.Forms.Form


    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' An empty grid exits before Excel is started, so no empty workbook is created.
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim i, j, n As Integer
        Dim xlapp As Object, xlBook As Object, xlSheet As Object
        Dim x As Integer = 7
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        xlapp = CreateObject("Excel.Application")
        xlBook = xlapp.Workbooks.Add
        xlSheet = xlBook.Worksheets(1)
        ' These 18 narrow columns, A through R, are the grid that every merged range below spans.
        For i = 1 To 18 ' column
            xlapp.Columns(i).columnwidth = 4
        Next
        xlapp.Cells(2, 1).horizontalAlignment = 3
        xlapp.Range(xlapp.Cells(2, 1), xlapp.Cells(2, 18)).Merge()
        xlapp.Range("A2:A2").Select()
        xlapp.Selection.Font.Bold = True
        xlapp.Cells(2, 1).Value = "MUAYENE HEYETINE YAZILACAK IHBARNAME"
        xlapp.Cells(3, 15).Value = "SAYI:"
        xlapp.Range(xlapp.Cells(4, 1), xlapp.Cells(4, 4)).Merge()
        xlapp.Cells(4, 1).Value = "Maddenin Adı"
        xlapp.Range(xlapp.Cells(4, 5), xlapp.Cells(4, 7)).Merge()
        xlapp.Cells(4, 5).Value = "Miktarı"
        xlapp.Range(xlapp.Cells(4, 8), xlapp.Cells(4, 10)).Merge()
        xlapp.Cells(4, 8).Value = "Geldiği Tarih"
        xlapp.Range(xlapp.Cells(4, 11), xlapp.Cells(4, 14)).Merge()
        xlapp.Cells(4, 11).Value = "Satanın Adı"
        xlapp.Range(xlapp.Cells(4, 15), xlapp.Cells(4, 18)).Merge()
        xlapp.Cells(4, 15).Value = "Muayene Edilecek Yer"
        xlapp.Range(xlapp.Cells(4, 1), xlapp.Cells(4, 18)).Select()
        xlapp.Selection.horizontalAlignment = 3
        xlapp.Selection.WrapText = True
        xlapp.Rows(4).RowHeight = 29
        x = 5
        ' Each grid row becomes one sheet row, starting at row 5, with five merged blocks: columns
        ' 1-4, 5-7, 8-10, 11-14 and 15-18. For example, three grid rows fill sheet rows 5-7 and
        ' leave x at 8.
        For i = 0 To DataGridView1.Rows.Count - 1 ' printing it into the cell
            xlapp.Cells(x, 1).Value = i + 1 & "-" & Trim(DataGridView1.Rows(i).Cells(1).Value)
            xlapp.Range(xlapp.Cells(x, 1), xlapp.Cells(x, 4)).Merge()

            ' The text format "@" stores the quantity exactly as it appears in the grid, so Excel
            ' does not reinterpret it as a number or date.
            xlapp.Cells(x, 5).NumberFormat = "@"
            xlapp.Cells(x, 5).Value = Trim(DataGridView1.Rows(i).Cells(4).Value)
            xlapp.Range(xlapp.Cells(x, 5), xlapp.Cells(x, 7)).Merge()
            ' Every row gets the same date from DateTimePicker3 and the same seller from
            ' UnvaniTextBox.
            xlapp.Cells(x, 8).Value = CDate((DateTimePicker3.Text))
            xlapp.Range(xlapp.Cells(x, 8), xlapp.Cells(x, 10)).Merge()
            xlapp.Cells(x, 11).Value = Trim(UnvaniTextBox.Text)
            xlapp.Range(xlapp.Cells(x, 11), xlapp.Cells(x, 14)).Merge()
            xlapp.Cells(x, 15).Value = ""
            xlapp.Range(xlapp.Cells(x, 15), xlapp.Cells(x, 18)).Merge()

            x = x + 1
        Next
        ' x - 1 is the last data row, so the border covers the header row and all item rows.
        xlapp.Range(xlapp.Cells(4, 1), xlapp.Cells(x - 1, 18)).Select()
        xlapp.Selection.Borders.Color = 0L
        x = x + 2
        xlapp.Range(xlapp.Cells(x, 1), xlapp.Cells(x, 18)).Select()
        xlapp.Selection.Merge()
        xlapp.Selection.Font.Bold = True
        xlapp.Selection.horizontalAlignment = 3
        ' This read assumes KurumDataGridView has at least one row; cells 0, 1, 2, 5 and 7 of that
        ' row are used below.
        xlapp.Cells(x, 1).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(0).Value)
        x = x + 1
        xlapp.Range(xlapp.Cells(x, 1), xlapp.Cells(x, 18)).Select()
        xlapp.Selection.Merge()
        xlapp.Selection.Font.Bold = True
        xlapp.Selection.horizontalAlignment = 3
        xlapp.Cells(x, 1).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(1).Value) & "/" & Trim(Form1.KurumDataGridView.Rows(0).Cells(2).Value)
        
        x = x + 2
        xlapp.Cells(x, 1).Value = ".......................... tarafından ambara girilen maddelerin ad ve miktarları yukarıda yazılmıştır."
        x = x + 1
        xlapp.Cells(x, 1).Value = "Muayenesi rica olunur. " & Today.Date
        x = x + 2
        xlapp.Cells(x, 13).Value = "Ambar Memuru"

        xlapp.Range(xlapp.Cells(x + 1, 10), xlapp.Cells(x + 1, 18)).Merge()
        xlapp.Cells(x + 1, 10).horizontalAlignment = 3
        xlapp.Cells(x + 1, 10).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(7).Value)
        x = x + 2

        xlapp.Cells(x, 3).Value = "Muayene Heyetine " & Today.Date
        x = x + 3
        xlapp.Cells(x, 6).Value = "Okul Müdürü"
        xlapp.Range(xlapp.Cells(x + 1, 3), xlapp.Cells(x + 1, 11)).Merge()
        xlapp.Cells(x + 1, 3).horizontalAlignment = 3
        xlapp.Cells(x + 1, 3).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(5).Value)
        x = x + 3
        xlapp.Range(xlapp.Cells(x, 1), xlapp.Cells(x, 18)).Select()
        xlapp.Selection.Merge()
        xlapp.Selection.Font.Bold = True
        xlapp.Selection.horizontalAlignment = 3
        xlapp.Cells(x, 1).Value = "MUAYENE RAPORU"
        x = x + 1

        n = Me.DataGridView1.Rows.Count
        j = 1
        ' Numbers 1 to n fill columns 1-16 of a row. When j reaches 17, the labels go into column
        ' 17 of the two rows below, the three-row block is bordered, and the next block starts
        ' four rows lower. For example, n = 20 puts 1-16 in the first block and 17-20 in columns
        ' 1-4 of the second.
        For i = 1 To n Step 1

            xlapp.Cells(x, j).Value = i
            j = j + 1
            If (j Mod 17) = 0 Then
                xlapp.Cells(x + 1, j).Value = "Kabul"
                xlapp.Cells(x + 2, j).Value = "Red"
                xlapp.Range(xlapp.Cells(x, 1), xlapp.Cells(x + 2, j - 1)).Select()
                xlapp.Selection.Borders.Color = 0L
                x = x + 4
                j = 1
            End If

        Next i
        ' A partly filled last block gets its labels in the column after its last number; with n =
        ' 20, j is 5.
        If j > 1 Then
            xlapp.Cells(x + 1, j).Value = "Kabul"
            xlapp.Cells(x + 2, j).Value = "Red"
            xlapp.Range(xlapp.Cells(x, 1), xlapp.Cells(x + 2, j - 1)).Select()
            xlapp.Selection.Borders.Color = 0L
            x = x + 4
        End If

        xlapp.Cells(x, 1).Value = "Yukarıda yazılı " & n & " kalem madde heyetimizce muayene edilerek neticesi yazılmıştır."

        x = x + 3
        xlapp.Cells(x, 1).Value = "Başkan"
        xlapp.Cells(x, 6).Value = "Üye"
        xlapp.Cells(x, 11).Value = "Üye"
        ExcelBekle.Visible = False
        ' Excel is shown only after the sheet is complete, and the workbook is left open and
        ' unsaved.
        xlapp.Visible = True
        GC.Collect()
    End Sub

End Class
