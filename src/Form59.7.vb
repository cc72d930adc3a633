' Builds a delivery report for the rows in DataGridView1 as a new Excel workbook, driving Excel
' through late-bound COM calls. The table starts at sheet row 8, and satır tracks the next free
' row so that the borders, date and signature lines land just below however many rows were
' written. Changing the FirmalarComboBox selection calls Temizle, and Button9 calls Ihale_Doldur.
Imports System.IO.Directory
Imports System.IO.Path
Imports System.IO.File
Imports System.Data.SqlClient
Partial Public Class Form59
    Inherits System.Windows.Forms.Form

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Exiting on an empty grid means Excel is never started and no blank workbook is left
        ' open.
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim i As Integer
        Dim Sayfa, Excel As Object
        ' Data starts at row 9 because row 8 holds the column headers.
        Dim satır As Integer = 9
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' CreateObject needs Excel installed and this late binding needs Option Strict Off.
        Excel = CreateObject("Excel.Application")
        Sayfa = Excel.Workbooks.Add()
        Dim sayfa1 = Sayfa.Worksheets(1)
        Excel.Columns("A").columnwidth = 6
        Excel.Columns("B").columnwidth = 56
        Excel.Columns("C").columnwidth = 11
        Excel.Columns("D").columnwidth = 11
        Excel.Cells(3, 1).horizontalAlignment = 3
        Excel.Range(Excel.Cells(3, 1), Excel.Cells(3, 4)).Merge()
        Excel.Range("A3:A3").Select()
        Excel.Selection.Font.Bold = True
        Excel.Selection.Font.Size = 18
        Excel.Cells(3, 1).Value = "MALZEME TESLİM TUTANAĞI"
        ' The header text is taken from the first cell of the first row of
        ' Form1.KurumDataGridView.
        Excel.Cells(5, 1).Value = "MALZEMENİN VERİLDİĞİ KURUM: " & Trim(Form1.KurumDataGridView.Rows(0).Cells(0).Value)
        Excel.Cells(8, 1).Value = "S.NO"
        Excel.Cells(8, 2).Value = "Malzemenin Adı"
        Excel.Cells(8, 3).Value = "Birimi"
        Excel.Cells(8, 4).Value = "Miktarı"
        ' Grid columns 1, 2 and 4 are copied and column 3 is skipped, while i + 1 gives a serial
        ' number starting at 1.
        For i = 0 To DataGridView1.Rows.Count - 1
            Excel.Cells(satır, 1).Value = i + 1
            Excel.Cells(satır, 2).Value = Trim(DataGridView1.Rows(i).Cells(1).Value)
            Excel.Cells(satır, 3).Value = Trim(DataGridView1.Rows(i).Cells(2).Value)
            ' Setting text format before the value keeps it as typed, so "007" stays "007" rather
            ' than 7.
            Excel.Cells(satır, 4).NumberFormat = "@"
            Excel.Cells(satır, 4).Value = Trim(DataGridView1.Rows(i).Cells(4).Value)
            satır = satır + 1
        Next i
        ' The bordered range runs from the header through the last data row; with three rows that
        ' is A8:D11.
        Excel.Range(Excel.Cells(8, 1), Excel.Cells(satır - 1, 4)).Select()
        Excel.Selection.Borders.Color = 0L
        ' With three rows, satır leaves the loop at 12, the date goes in row 13, and the signature
        ' labels go in row 16.
        satır = satır + 1
        Excel.Cells(satır, 2).Value = "TARİH: " & Today.Date
        satır = satır + 2
        Excel.Cells(satır + 1, 2).Value = "TESLİM EDEN"
        Excel.Cells(satır + 1, 3).Value = "TESLİM ALAN"
        ExcelBekle.Visible = False
        Excel.Visible = True
        GC.Collect()
    End Sub
    Private Sub FirmalarComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirmalarComboBox.SelectedIndexChanged
        Temizle()
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Ihale_Doldur()
    End Sub
End Class
