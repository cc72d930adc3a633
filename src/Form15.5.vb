' Builds a delivery report in a new Excel workbook through late-bound COM from the rows of
' DataGridView1, and shows or hides Panel8 with CheckBox1.
Partial Class Form15
    Inherits System.Windows.Forms.Form

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' With an empty grid no Excel instance is started and the wait indicator stays hidden.
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ' Refresh paints the wait indicator before the blocking COM calls start.
        ExcelBekle.Refresh()
        Dim appExcel As Object
        Dim appBook, appSheet As Object
        appExcel = CreateObject("Excel.Application")
        appBook = appExcel.Workbooks.Add
        appSheet = appBook.Worksheets(1)
        appExcel.Columns("A").columnwidth = 6
        appExcel.Columns("B").columnwidth = 56
        appExcel.Columns("C").columnwidth = 11
        appExcel.Columns("D").columnwidth = 11
        appExcel.Cells(3, 1).horizontalAlignment = 3
        appExcel.Range(appExcel.Cells(3, 1), appExcel.Cells(3, 4)).Merge()
        appExcel.Range("A3:A3").Select()
        appExcel.Selection.Font.Bold = True
        appExcel.Selection.Font.Size = 18
        appExcel.Cells(3, 1).Value = "MALZEME TESLİM TUTANAĞI"

        ' Reads the first row of Form1's KurumDataGridView, so that grid must hold at least one
        ' row.
        appExcel.Cells(5, 1).Value = "MALZEMENİN VERİLDİĞİ KURUM: " & Trim(Form1.KurumDataGridView.Rows(0).Cells(0).Value)

        appExcel.Cells(8, 1).Value = "S.NO"
        appExcel.Cells(8, 2).Value = "Malzemenin Adı"
        appExcel.Cells(8, 3).Value = "Birimi"
        appExcel.Cells(8, 4).Value = "Miktarı"

        Dim i As Integer
        Dim sira As Integer = 9
        ' Item rows start at row 9; with three grid rows they fill rows 9 to 11, leaving sira at
        ' 12 so the border range below is A8:D11.
        For i = 0 To DataGridView1.Rows.Count - 1
            appExcel.Cells(sira, 1).Value = i + 1
            appExcel.Cells(sira, 2).Value = Trim(DataGridView1.Rows(i).Cells(1).Value)
            appExcel.Cells(sira, 3).Value = Trim(DataGridView1.Rows(i).Cells(2).Value)
            ' Text format keeps the quantity exactly as it appears in the grid.
            appExcel.Cells(sira, 4).NumberFormat = "@"
            appExcel.Cells(sira, 4).Value = Trim(DataGridView1.Rows(i).Cells(4).Value)
            sira = sira + 1
        Next
        appExcel.Range(appExcel.Cells(8, 1), appExcel.Cells(sira - 1, 4)).Select()

        appExcel.Selection.Borders.Color = 0L

        ' With sira at 12, the date lands on row 13 and the signature labels on row 16.
        sira = sira + 1
        appExcel.Cells(sira, 2).Value = "TARİH: " & Today.Date
        sira = sira + 2

        appExcel.Cells(sira + 1, 2).Value = "TESLİM EDEN"
        appExcel.Cells(sira + 1, 3).Value = "TESLİM ALAN"
        ExcelBekle.Visible = False
        ' Excel is handed to the user open and unsaved.
        appExcel.Visible = True

        GC.Collect()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Panel8.Visible = True
        Else
            Panel8.Visible = False
        End If
    End Sub


End Class
