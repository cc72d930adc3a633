' Builds an Excel document through late-bound COM automation. The first part is a notice table
' with one row per DataGridView1 entry, using the date and seller text from this form. The next
' part holds institution lines and names taken from row 0 of Form1.KurumDataGridView, and a
' signature block. The last part is an inspection report grid that numbers every item and adds
' "Kabul"/"Red" rows. A running row index A carries the layout from one part to the next, so every
' part starts below the one before it. ExcelBekle is shown while the workbook is built, and Excel
' is only made visible at the end.
Partial Public Class Form59
    Inherits System.Windows.Forms.Form

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim i As Integer
        Dim xlApp, xlBook, xlSheet As Object
        Dim A As Integer = 7
        ' Refresh forces the waiting label to paint now, because the COM calls that follow run on
        ' the UI thread and block it.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        xlApp = CreateObject("Excel.Application")
        xlBook = xlApp.Workbooks.Add
        xlSheet = xlBook.Worksheets(1)
        ' Eighteen narrow columns form a grid, and every title and block later merges spans of
        ' columns 1 to 18.
        For i = 1 To 18
            xlApp.Columns(i).columnwidth = 4
        Next
        xlApp.Cells(2, 1).horizontalAlignment = 3
        xlApp.Range(xlApp.Cells(2, 1), xlApp.Cells(2, 18)).Merge()
        xlApp.Range("A2:A2").Select()
        xlApp.Selection.Font.Bold = True
        xlApp.Cells(2, 1).Value = "MUAYENE HEYETINE YAZILACAK IHBARNAME" 'Başlık
        xlApp.Cells(3, 15).Value = "SAYI:" 'SAYI
        xlApp.Range(xlApp.Cells(4, 1), xlApp.Cells(4, 4)).Merge()
        xlApp.Cells(4, 1).Value = "Maddenin Adı"
        xlApp.Range(xlApp.Cells(4, 5), xlApp.Cells(4, 7)).Merge()
        xlApp.Cells(4, 5).Value = "Miktarı"
        xlApp.Range(xlApp.Cells(4, 8), xlApp.Cells(4, 10)).Merge()
        xlApp.Cells(4, 8).Value = "Geldiği Tarih"
        xlApp.Range(xlApp.Cells(4, 11), xlApp.Cells(4, 14)).Merge()
        xlApp.Cells(4, 11).Value = "Satanın Adı"
        xlApp.Range(xlApp.Cells(4, 15), xlApp.Cells(4, 18)).Merge()
        xlApp.Cells(4, 15).Value = "Muayene Edilecek Yer"
        xlApp.Range(xlApp.Cells(4, 1), xlApp.Cells(4, 18)).Select()
        xlApp.Selection.horizontalAlignment = 3
        xlApp.Selection.WrapText = True
        xlApp.Rows(4).RowHeight = 29

        A = 5
        For i = 0 To DataGridView1.Rows.Count - 1
            ' Item lines are numbered from 1 even though grid rows start at 0, so grid row 0
            ' becomes "1-...".
            xlApp.Cells(A, 1).Value = i + 1 & "-" & Trim(DataGridView1.Rows(i).Cells(1).Value)
            xlApp.Range(xlApp.Cells(A, 1), xlApp.Cells(A, 4)).Merge()
            ' The cell is set to text format before the value is written, so the quantity stays
            ' exactly as typed instead of being turned into a number.
            xlApp.Cells(A, 5).NumberFormat = "@" 'Text formatı
            xlApp.Cells(A, 5).Value = Trim(DataGridView1.Rows(i).Cells(4).Value)
            xlApp.Range(xlApp.Cells(A, 5), xlApp.Cells(A, 7)).Merge()

            ' Every row gets the same date, and CDate throws if DateTimePicker3.Text does not
            ' parse as a date.
            xlApp.Cells(A, 8).Value = CDate(DateTimePicker3.Text)
            xlApp.Range(xlApp.Cells(A, 8), xlApp.Cells(A, 10)).Merge()

            xlApp.Cells(A, 11).Value = Trim(UnvaniTextBox.Text)
            xlApp.Range(xlApp.Cells(A, 11), xlApp.Cells(A, 14)).Merge()

            xlApp.Cells(A, 15).Value = ""
            xlApp.Range(xlApp.Cells(A, 15), xlApp.Cells(A, 18)).Merge()
            A = A + 1
        Next
        ' A has already moved one past the last item, so the border covers header row 4 through A
        ' - 1.
        xlApp.Range(xlApp.Cells(4, 1), xlApp.Cells(A - 1, 18)).Select()
        xlApp.Selection.Borders.Color = &H0L
        A = A + 2
        xlApp.Range(xlApp.Cells(A, 1), xlApp.Cells(A, 18)).Select()
        xlApp.Selection.Merge()
        xlApp.Selection.Font.Bold = True
        xlApp.Selection.horizontalAlignment = 3
        ' This needs at least one row in Form1.KurumDataGridView, or the Rows(0) access fails.
        xlApp.Cells(A, 1).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(0).Value)
        A = A + 1
        xlApp.Range(xlApp.Cells(A, 1), xlApp.Cells(A, 18)).Select()
        xlApp.Selection.Merge()
        xlApp.Selection.Font.Bold = True
        xlApp.Selection.horizontalAlignment = 3
        xlApp.Cells(A, 1).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(1).Value) & "/" & Trim(Form1.KurumDataGridView.Rows(0).Cells(2).Value)
        A = A + 2
        xlApp.Cells(A, 1).Value = ".......................... tarafından ambara girilen maddelerin ad ve miktarları yukarıda yazılmıştır."
        A = A + 1
        xlApp.Cells(A, 1).Value = "Muayenesi rica olunur. " & Today.Date
        A = A + 2
        xlApp.Cells(A, 13).Value = "Ambar Memuru"
        xlApp.Range(xlApp.Cells(A + 1, 10), xlApp.Cells(A + 1, 18)).Merge() 'KABUL Ambar MEMURUUUU
        xlApp.Cells(A + 1, 10).horizontalAlignment = 3
        xlApp.Cells(A + 1, 10).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(7).Value)
        A = A + 2
        xlApp.Cells(A, 3).Value = "Muayene Heyetine " & Today.Date
        A = A + 3
        xlApp.Cells(A, 6).Value = "Okul Müdürü"
        xlApp.Range(xlApp.Cells(A + 1, 3), xlApp.Cells(A + 1, 11)).Merge() 'Kabul okull md
        xlApp.Cells(A + 1, 3).horizontalAlignment = 3
        xlApp.Cells(A + 1, 3).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(5).Value)
        A = A + 3
        xlApp.Range(xlApp.Cells(A, 1), xlApp.Cells(A, 18)).Select()
        xlApp.Selection.Merge()
        xlApp.Selection.Font.Bold = True
        xlApp.Selection.horizontalAlignment = 3
        xlApp.Cells(A, 1).Value = "MUAYENE RAPORU"
        A = A + 1

        Dim SON, VIR As Integer
        SON = DataGridView1.Rows.Count 'GridView1 'den gelen satır sayısı
        VIR = 1
        ' Each numbered block holds up to 16 items in columns 1 to 16, with the labels in column
        ' 17. For SON = 20, items 1 to 16 fill the first block. Items 17 to 20 then land in
        ' columns 1 to 4, leaving VIR at 5.
        For i = 1 To SON
            xlApp.Cells(A, VIR).Value = i
            VIR = VIR + 1
            ' VIR is reset to 1 after reaching 17, so this test is true only when VIR equals 17.
            If VIR Mod 17 = 0 Then 'Mod'dan kalan olup olmadığı
                xlApp.Cells(A + 1, VIR).Value = "Kabul"
                xlApp.Cells(A + 2, VIR).Value = "Red"
                xlApp.Range(xlApp.Cells(A, 1), xlApp.Cells(A + 2, VIR - 1)).Select()
                xlApp.Selection.Borders.Color = &H0L
                A = A + 4
                VIR = 1
            End If
        Next
        ' This closes a partly filled last block, such as the one with VIR = 5 above. When SON is
        ' a multiple of 16, VIR is back at 1 and nothing more is written.
        If VIR > 1 Then
            xlApp.Cells(A + 1, VIR).Value = "Kabul"
            xlApp.Cells(A + 2, VIR).Value = "Red"
            xlApp.Range(xlApp.Cells(A, 1), xlApp.Cells(A + 2, VIR - 1)).Select()
            xlApp.Selection.Borders.Color = &H0L
            A = A + 4

        End If

        ' SON is the item count, so it matches the highest number written in the grid.
        xlApp.Cells(A, 1).Value = "Yukarıda yazılı " & SON & " kalem madde heyetimizce muayene edilerek neticesi yazılmıştır."
        A = A + 3
        xlApp.Cells(A, 1).Value = "Başkan"
        xlApp.Cells(A, 6).Value = "Üye"
        xlApp.Cells(A, 11).Value = "Üye"

        ExcelBekle.Visible = False
        ' Excel is shown only after the whole sheet is filled, and no workbook is saved or closed
        ' here.
        xlApp.Visible = True

        GC.Collect()
    End Sub
End Class
