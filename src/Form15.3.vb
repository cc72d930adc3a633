' Builds an inspection notice and report in a new Excel workbook, driven by late-bound automation,
' from the rows of DataGridView1, the form's text boxes and labels, and the first institution row
' of Form1.KurumDataGridView. The button handler lays out a title and a five-column header on a
' grid of eighteen narrow columns. It writes one merged row per grid entry, then institution lines
' and signature blocks, then a report section that numbers every entry in blocks of sixteen. A
' single row cursor, SiraNo, moves down the sheet so each part lands below the one before it.
Partial Public Class Form15
    Inherits System.Windows.Forms.Form

    'Ihbarname excele aktarma
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' An empty grid leaves before Excel is started, so no workbook is created.
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim SatirSayisi As Integer
        Dim i, j, SiraNo As Integer
        SiraNo = 7
        Dim xlwbk, xlc, xlws As Object
        ' Refreshing paints the wait indicator before the blocking automation calls begin.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' CreateObject needs Excel installed and registered for COM, or this call throws.
        xlc = CreateObject("Excel.Application")
        xlwbk = xlc.Workbooks.Add
        xlws = xlwbk.Worksheets(1)

        ' Every later merge spans whole groups of these eighteen 4-wide columns.
        For i = 1 To 18
            xlc.Columns(i).columnwidth = 4
        Next i
        xlc.Cells(2, 1).horizontalAlignment = 3
        xlc.Range(xlc.Cells(2, 1), xlc.Cells(2, 18)).Merge()
        xlc.Range("A2:A2").Select()
        xlc.Selection.Font.Bold = True

        xlc.Cells(2, 1).Value = "MUAYENE HEYETINE YAZILACAK IHBARNAME"
        xlc.Cells(3, 15).Value = "SAYI:"
        'MADDE ADI YAZACAK YER
        xlc.Range(xlc.Cells(4, 1), xlc.Cells(4, 4)).Merge()
        xlc.Cells(4, 1).Value = "Maddenin Adı"

        'MIKTARI YAZACAK YER
        xlc.Range(xlc.Cells(4, 5), xlc.Cells(4, 7)).Merge()
        xlc.Cells(4, 5).Value = "Miktarı"

        'ALINMA TARIHI YAZACAK YER
        xlc.Range(xlc.Cells(4, 8), xlc.Cells(4, 10)).Merge()
        xlc.Cells(4, 8).Value = "Geldiği Tarih"

        'SATANIN ADI YAZACAK YER
        xlc.Range(xlc.Cells(4, 11), xlc.Cells(4, 14)).Merge()
        xlc.Cells(4, 11).Value = "Satanın Adı"

        'MUAYENE EDİLMESİ GEREKEN YER YAZACAK YER
        xlc.Range(xlc.Cells(4, 15), xlc.Cells(4, 18)).Merge()
        xlc.Cells(4, 15).Value = "Muayene Edilecek Yer"

        xlc.Range(xlc.Cells(4, 1), xlc.Cells(4, 18)).Select()
        xlc.Selection.horizontalAlignment = 3
        xlc.Selection.WrapText = True
        xlc.Rows(4).RowHeight = 29

        ' Data rows start directly under the header in row 4. Grid cell 1 gives the item name,
        ' prefixed with its 1-based index, and cell 4 gives the quantity.
        SiraNo = 5
        For i = 0 To DataGridView1.Rows.Count - 1
            xlc.Cells(SiraNo, 1).Value = i + 1 & "-" & Trim(DataGridView1.Rows(i).Cells(1).Value)

            'MADDE ADI
            xlc.Range(xlc.Cells(SiraNo, 1), xlc.Cells(SiraNo, 4)).Merge()
            'MİKTARI
            xlc.Cells(SiraNo, 5).Value = Trim(DataGridView1.Rows(i).Cells(4).Value)
            xlc.Range(xlc.Cells(SiraNo, 5), xlc.Cells(SiraNo, 7)).Merge()

            'ALINMA TARIHI
            xlc.Cells(SiraNo, 8).Value = Trim(TextBox14.Text)
            xlc.Range(xlc.Cells(SiraNo, 8), xlc.Cells(SiraNo, 10)).Merge()
            'SATANIN ADI
            xlc.Cells(SiraNo, 11).Value = Trim(UnvaniTextBox.Text)
            xlc.Range(xlc.Cells(SiraNo, 11), xlc.Cells(SiraNo, 14)).Merge()
            xlc.Cells(SiraNo, 15).Value = ""
            xlc.Range(xlc.Cells(SiraNo, 15), xlc.Cells(SiraNo, 18)).Merge()
            SiraNo = SiraNo + 1
        Next i
        ' The row cursor has already moved past the last data row, so SiraNo - 1 closes the
        ' bordered block.
        xlc.Range(xlc.Cells(4, 1), xlc.Cells(SiraNo - 1, 18)).Select()
        xlc.Selection.Borders.Color = 0L
        SiraNo = SiraNo + 2

        xlc.Range(xlc.Cells(SiraNo, 1), xlc.Cells(SiraNo, 18)).Select()
        xlc.Selection.Merge()
        xlc.Selection.Font.Bold = True
        xlc.Selection.horizontalAlignment = 3
        ' This throws if Form1's institution grid has no rows.
        xlc.Cells(SiraNo, 1).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(0).Value)

        SiraNo = SiraNo + 1
        xlc.Range(xlc.Cells(SiraNo, 1), xlc.Cells(SiraNo, 18)).Select()
        xlc.Selection.Merge()
        xlc.Selection.Font.Bold = True
        xlc.Selection.horizontalAlignment = 3
        xlc.Cells(SiraNo, 1).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(1).Value) & "/" & Trim(Form1.KurumDataGridView.Rows(0).Cells(2).Value)

        SiraNo = SiraNo + 2
        xlc.Cells(SiraNo, 1).Value = ".......................... tarafından ambara girilen maddelerin ad ve miktarları yukarıda yazılmıştır."
        SiraNo = SiraNo + 1
        ' Today.Date is turned into text with the current culture's default date format.
        xlc.Cells(SiraNo, 1).Value = "Muayenesi rica olunur. " & Today.Date
        SiraNo = SiraNo + 2
        xlc.Cells(SiraNo, 13).Value = "Ambar Memuru"
        xlc.Range(xlc.Cells(SiraNo + 1, 10), xlc.Cells(SiraNo + 1, 18)).Merge()
        xlc.Cells(SiraNo + 1, 10).horizontalAlignment = 3
        xlc.Cells(SiraNo + 1, 10).Value = Trim(Label20.Text)
        SiraNo = SiraNo + 2

        xlc.Cells(SiraNo, 3).Value = "Muayene Heyetine " & Today.Date
        SiraNo = SiraNo + 3
        xlc.Cells(SiraNo, 6).Value = "Okul Müdürü"

        xlc.Range(xlc.Cells(SiraNo + 1, 3), xlc.Cells(SiraNo + 1, 11)).Merge()
        xlc.Cells(SiraNo + 1, 3).horizontalAlignment = 3
        xlc.Cells(SiraNo + 1, 3).Value = Trim(Label21.Text)
        SiraNo = SiraNo + 3

        xlc.Range(xlc.Cells(SiraNo, 1), xlc.Cells(SiraNo, 18)).Select()
        xlc.Selection.Merge()
        xlc.Selection.Font.Bold = True
        xlc.Selection.horizontalAlignment = 3
        xlc.Cells(SiraNo, 1).Value = "MUAYENE RAPORU"
        SiraNo = SiraNo + 1
        ' Numbers run across columns 1 to 16. When j reaches 17, column 17 gets the acceptance and
        ' rejection labels, the three rows are bordered, and the cursor drops four rows. For
        ' example, 20 items fill one block of 16, and items 17 to 20 go to columns 1 to 4 in a
        ' second block.
        SatirSayisi = DataGridView1.Rows.Count()
        j = 1
        For i = 1 To SatirSayisi
            xlc.Cells(SiraNo, j).Value = i
            j = j + 1
            If j Mod 17 = 0 Then
                xlc.Cells(SiraNo + 1, j).Value = "Kabul"
                xlc.Cells(SiraNo + 2, j).Value = "Red"
                xlc.Range(xlc.Cells(SiraNo, 1), xlc.Cells(SiraNo + 2, j - 1)).Select()
                xlc.Selection.Borders.Color = 0L
                SiraNo = SiraNo + 4
                j = 1
            End If
        Next
        ' This flushes the last partial block. With 20 items, j is 5, so the labels go in column
        ' 5. When the count is an exact multiple of 16, j is back to 1 and this is skipped.
        If j > 1 Then
            xlc.Cells(SiraNo + 1, j).Value = "Kabul"
            xlc.Cells(SiraNo + 2, j).Value = "Red"
            xlc.Range(xlc.Cells(SiraNo, 1), xlc.Cells(SiraNo + 2, j - 1)).Select()
            xlc.Selection.Borders.Color = 0L
            SiraNo = SiraNo + 4
        End If

        xlc.Cells(SiraNo, 1).Value = "Yukarıda yazılı " & SatirSayisi & " kalem madde heyetimizce muayene edilerek neticesi yazılmıştır."
        SiraNo = SiraNo + 3
        xlc.Cells(SiraNo, 1).Value = "Başkan"
        xlc.Cells(SiraNo, 6).Value = "Üye"
        xlc.Cells(SiraNo, 11).Value = "Üye"

        ExcelBekle.Visible = False
        ' The workbook is handed to the user visible and unsaved. No Quit is called, so Excel
        ' stays open.
        xlc.Visible = True
        GC.Collect()
    End Sub

End Class
