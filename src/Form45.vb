''' <summary>
''' Queries the materials whose stock has fallen below the minimum and lets the user export them to
''' a new Excel workbook, driving Excel through late-bound COM automation. The Load handler fills
''' the malzemeler table with the adapter's Minimum_Stok_Alti query. The button handler reads
''' MalzemelerDataGridView row by row and writes a title block, a header on row 4 and the data rows
''' from row 5, then borders the block and shows Excel. The title's first line comes from the first
''' row of Form1's KurumDataGridView.
''' </summary>
Public Class Form45
    Private Sub Form45_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' ExcelBekle is shown only while the fill runs, because the fill blocks the UI thread.
        ExcelBekle.Visible = True
        Me.MalzemelerTableAdapter.Minimum_Stok_Alti(Me.Vt01DataSet.malzemeler)
        ExcelBekle.Visible = False
    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        ' With an empty grid, no Excel instance is started.
        If MalzemelerDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim satir_ As Integer
        Dim excel, Calisma_Kitabim, Calisma_Sayfam As Object
        ' Data rows start on sheet row 5, just below the header on row 4. satircik_ advances once
        ' per grid row.
        Dim satircik_ As Integer = 5
        ExcelBekle.Visible = True
        ' Refresh paints ExcelBekle before the blocking COM startup.
        ExcelBekle.Refresh()
        excel = CreateObject("Excel.Application")
        Calisma_Kitabim = excel.Workbooks.Add()
        Calisma_Sayfam = Calisma_Kitabim.Worksheets(1)
        excel.Columns("A").columnwidth = 10
        excel.Columns("B").columnwidth = 28
        excel.Columns("C").columnwidth = 13
        excel.Columns("D").columnwidth = 15
        excel.Columns("E").columnwidth = 12
        excel.Cells(1, 1).horizontalAlignment = 3
        excel.Range(excel.Cells(1, 1), excel.Cells(1, 5)).Merge
        excel.Cells(1, 1).Font.Bold = True
        ' This reads the first row of Form1's KurumDataGridView, so that grid needs at least one
        ' row.
        excel.Cells(1, 1).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(0).Value)
        excel.Cells(2, 1).horizontalAlignment = 3
        excel.Range(excel.Cells(2, 1), excel.Cells(2, 5)).Merge
        excel.Cells(2, 1).Font.Bold = True
        excel.Cells(2, 1).Value = Today.Date + " İtibariyle Minimum Stok Altına Düşen Malzemeler Listesi"
        excel.Cells(4, 1).Value = "Kodu"
        excel.Cells(4, 2).Value = "Malzeme Adı"
        excel.Cells(4, 3).Value = "Birimi"
        excel.Cells(4, 4).Value = "Minimum Miktar"
        excel.Cells(4, 5).Value = "Kalan Miktar"
        For satir_ = 0 To MalzemelerDataGridView.Rows.Count - 1
            excel.Cells(satircik_, 1).Value = Trim(MalzemelerDataGridView.Rows(satir_).Cells(0).Value)
            excel.Cells(satircik_, 2).Value = Trim(MalzemelerDataGridView.Rows(satir_).Cells(1).Value)
            excel.Cells(satircik_, 3).Value = Trim(MalzemelerDataGridView.Rows(satir_).Cells(2).Value)
            ' Columns D and E are formatted as text before they are written, so Excel keeps the
            ' quantities as the strings it was given.
            excel.Cells(satircik_, 4).NumberFormat = "@"
            excel.Cells(satircik_, 4).Value = Trim(MalzemelerDataGridView.Rows(satir_).Cells(3).Value)
            excel.Cells(satircik_, 5).NumberFormat = "@"
            excel.Cells(satircik_, 5).Value = Trim(MalzemelerDataGridView.Rows(satir_).Cells(4).Value)
            satircik_ = satircik_ + 1
        Next
        ' For 3 grid rows, data fills rows 5 to 7 and satircik_ ends at 8, so the bordered range
        ' is A4:E7, covering the header and the data.
        excel.Range(excel.Cells(4, 1), excel.Cells(satircik_ - 1, 5)).Select()
        excel.Selection.Borders.Color = 0L
        ExcelBekle.Visible = False
        excel.Visible = True
        System.GC.Collect()
    End Sub
End Class
