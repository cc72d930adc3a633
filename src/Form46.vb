Public Class Form46
    ''' <summary>
    ''' Highlight colour that Hesapla applies to the first five cells of each grid row whose balance
    ''' is positive.
    ''' </summary>
    Dim Uyari As Color = Color.FromArgb(241, 73, 82)
    Function Hesapla()
        ' The wait indicator is refreshed so it paints before the fill and the colouring loop
        ' block the UI thread; it is hidden again just before the return.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' The firmalar table is reloaded from the adapter before colouring, so the loop below
        ' works on the current rows.
        Me.FirmalarTableAdapter.Fill(Me.Vt01DataSet.firmalar)

        '_________Sizden alacagi olan firmalari renklendir______________
        If Me.FirmalarDataGridView.Rows.Count > 0 Then
            Dim rdurum As Integer
            For rdurum = 0 To Me.FirmalarDataGridView.Rows.Count - 1
                '_________Sizden alacagi olan firmalari renklendir______________
                Dim gecici_bakiye As Decimal

                ' The balance is read from grid column 4 and converted with CDec, so that cell
                ' must hold a value convertible to Decimal.
                gecici_bakiye = CDec(Me.FirmalarDataGridView.Item(4, rdurum).Value)
                ' Only a balance greater than zero is highlighted; zero or negative balances leave
                ' the row's style unchanged.
                If gecici_bakiye > 0 Then
                    Me.FirmalarDataGridView.Rows(rdurum).Cells(0).Style.BackColor = Uyari
                    Me.FirmalarDataGridView.Rows(rdurum).Cells(1).Style.BackColor = Uyari
                    Me.FirmalarDataGridView.Rows(rdurum).Cells(2).Style.BackColor = Uyari
                    Me.FirmalarDataGridView.Rows(rdurum).Cells(3).Style.BackColor = Uyari
                    Me.FirmalarDataGridView.Rows(rdurum).Cells(4).Style.BackColor = Uyari
                End If

            Next
        End If
        ExcelBekle.Visible = False
        ' Always returns 1, and Button1_Click ignores the result.
        Return 1
    End Function
    Private Sub Form46_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ExcelBekle.Visible = False
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Hesapla()
    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' With an empty grid the handler returns before Excel is started, so no workbook is
        ' created.
        If Me.FirmalarDataGridView.Rows.Count = 0 Then Exit Sub
        Const deger = 5

        ' Data rows start at sheet row 5, below the title (row 1), the date line (row 2), a blank
        ' row 3 and the headers (row 4).
        Dim i As Integer = deger
        Dim xlDepoObj, xlWorkbook, xlWorkSheet As Object
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        xlDepoObj = CreateObject("Excel.Application")
        xlWorkbook = xlDepoObj.Workbooks.Add
        xlWorkSheet = xlWorkbook.Worksheets(1)

        xlDepoObj.Columns("A").columnwidth = 10
        xlDepoObj.Columns("B").columnwidth = 28
        xlDepoObj.Columns("C").columnwidth = 14
        xlDepoObj.Columns("D").columnwidth = 14
        xlDepoObj.Columns("E").columnwidth = 14
        xlDepoObj.Cells(1, 1).horizontalAlignment = 3
        xlDepoObj.Range(xlDepoObj.Cells(1, 1), xlDepoObj.Cells(1, 5)).Merge()
        xlDepoObj.Cells(1, 1).Font.Bold = True
        ' The title comes from the first row of Form1's KurumDataGridView, so that grid needs at
        ' least one row.
        xlDepoObj.Cells(1, 1).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(0).Value)
        xlDepoObj.Cells(2, 1).horizontalAlignment = 3
        xlDepoObj.Range(xlDepoObj.Cells(2, 1), xlDepoObj.Cells(2, 5)).Merge()
        xlDepoObj.Cells(2, 1).Font.Bold = True
        xlDepoObj.Cells(2, 1).Value = CStr(Today.Date) & " İtibariyle Firmalara Ait Bakiye Dökümü"


        xlDepoObj.Cells(4, 1).Value = "Kodu"
        xlDepoObj.Cells(4, 2).Value = "Firma Adı"
        xlDepoObj.Cells(4, 3).Value = "Borç"
        xlDepoObj.Cells(4, 4).Value = "Alacak"
        xlDepoObj.Cells(4, 5).Value = "Bakiye"



        For k As Integer = 0 To Me.FirmalarDataGridView.Rows.Count - 1

            xlDepoObj.Cells(i, 1).Value = Trim(Me.FirmalarDataGridView.Rows(k).Cells(0).Value)
            xlDepoObj.Cells(i, 2).Value = Trim(Me.FirmalarDataGridView.Rows(k).Cells(1).Value)
            ' Text format ("@") keeps each trimmed grid value as text rather than letting Excel
            ' convert it.
            xlDepoObj.Cells(i, 3).NumberFormat = "@"
            xlDepoObj.Cells(i, 3).Value = Trim(Me.FirmalarDataGridView.Rows(k).Cells(2).Value)
            xlDepoObj.Cells(i, 4).NumberFormat = "@"
            xlDepoObj.Cells(i, 4).Value = Trim(Me.FirmalarDataGridView.Rows(k).Cells(3).Value)
            xlDepoObj.Cells(i, 5).NumberFormat = "@"
            xlDepoObj.Cells(i, 5).Value = Trim(Me.FirmalarDataGridView.Rows(k).Cells(4).Value)
            ' i ends one past the last data row, e.g. three grid rows fill sheet rows 5 to 7 and
            ' leave i at 8, so the border range covers rows 4 to 7.
            i = i + 1
        Next
        'Çerçeveler ekleniyor
        xlDepoObj.Range(xlDepoObj.Cells(4, 1), xlDepoObj.Cells(i - 1, 5)).Select()
        xlDepoObj.Selection.Borders.Color = 0L

        ExcelBekle.Visible = False
        ' Excel is shown only after the sheet is fully built and is left open for the user.
        xlDepoObj.Visible = True
        GC.Collect()


    End Sub
End Class
