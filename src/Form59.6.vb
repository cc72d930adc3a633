' Fills a copy of a spreadsheet template with this form's grid rows and hands it to the user in an
' open Excel window. The button handler shows the ExcelBekle indicator and copies the template
' from the Tampon folder over a working file. It then opens that working file through late-bound
' Excel automation and writes the header from the first row of Form1's KurumDataGridView. Next it
' writes one sheet line per row of DataGridView1 starting at row 20, then builds the summary and
' signature blocks below the last line.
Partial Public Class Form59
    Inherits System.Windows.Forms.Form

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click  'EXCELE AKTAR
        ' An empty grid ends the handler before the template is copied or Excel is started, so no
        ' blank sheet is produced.
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim x, excel As Object
        ' Row 20 is the first item row of the template. This counter also becomes the anchor for
        ' every row placed after the items.
        Dim satirsayisi As Integer = 20
        ExcelBekle.Visible = True
        ' Refresh repaints the indicator now, because the automation calls below run on the UI
        ' thread and would otherwise keep it from being drawn.
        ExcelBekle.Refresh()
        Try
            ' The template is copied over the working file every time, so the sheet always starts
            ' unfilled. The copy fails if the destination is open in Excel, and the handler then
            ' stops with the indicator hidden.
            My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.CurrentDirectory + "\Tampon\tasinirislemfisi.xls", My.Computer.FileSystem.CurrentDirectory + "\tasinirislemfisi.xls", True)
        Catch ex As Exception
            MsgBox("          Bilgisayarinizda Su Anda Tasinir Islem Fisi Taslagi Icin Acilmis Olan Herhangi Bir Excel Dosyaniz Varsa Ise Tum Bu Excel Dosyalarinizi Kapatip Tekrar Deneyin. Program Ile Birlikte Gelen (taslak) Adli Excel Dosyasinin Zarar Gormemis Oldugundan Emin Olun.", MsgBoxStyle.OkOnly, "Excel Acma Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End Try
        excel = CreateObject("Excel.Application")
        excel.Visible = False
        x = excel.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory & "\tasinirislemfisi.xls")
        excel.Cells(2, 11).Value = "TARİH: " & Today.Date
        ' Row 0 of Form1's KurumDataGridView must exist. Its cells 1 and 2 are joined with a
        ' slash, and cell 0 goes on the next row.
        excel.Cells(3, 7).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(1).Value) & "/" & Trim(Form1.KurumDataGridView.Rows(0).Cells(2).Value)
        excel.Cells(4, 7).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(0).Value)

        ' Grid cells 0, 1, 2, 4, 5 and 12 go to sheet columns 2, 4, 7, 8, 9 and 11. Column 3 is
        ' not written.
        For m = 0 To DataGridView1.Rows.Count - 1
            excel.Cells(satirsayisi, 1).horizontalAlignment = 3
            excel.Cells(satirsayisi, 1).Value = m + 1
            ' The "@" text format is set before the value is written, so Excel keeps the value as
            ' typed instead of converting it to a number.
            excel.Cells(satirsayisi, 2).NumberFormat = "@"
            excel.Cells(satirsayisi, 2).Value = Trim(DataGridView1.Rows(m).Cells(0).Value)
            ' Merging columns 4 to 6 here, and the pairs 9–10 and 11–12 below, fits each item row
            ' to the template's column layout.
            excel.Range(excel.Cells(satirsayisi, 4), excel.Cells(satirsayisi, 6)).Merge
            excel.Cells(satirsayisi, 4).Value = Trim(DataGridView1.Rows(m).Cells(1).Value)
            excel.Cells(satirsayisi, 7).Value = Trim(DataGridView1.Rows(m).Cells(2).Value)
            excel.Cells(satirsayisi, 8).NumberFormat = "@"
            excel.Cells(satirsayisi, 8).Value = Trim(DataGridView1.Rows(m).Cells(4).Value)
            excel.Range(excel.Cells(satirsayisi, 9), excel.Cells(satirsayisi, 10)).Merge
            excel.Cells(satirsayisi, 9).NumberFormat = "@"
            excel.Cells(satirsayisi, 9).Value = Trim(DataGridView1.Rows(m).Cells(5).Value)
            excel.Range(excel.Cells(satirsayisi, 11), excel.Cells(satirsayisi, 12)).Merge
            excel.Cells(satirsayisi, 11).NumberFormat = "@"
            excel.Cells(satirsayisi, 11).Value = Trim(DataGridView1.Rows(m).Cells(12).Value)
            satirsayisi += 1
        Next

        ' After the loop the counter is one past the last item row. With three grid rows it is 23,
        ' so rows 20 to 22 are bordered.
        excel.Range(excel.Cells(20, 1), excel.Cells(satirsayisi - 1, 12)).Select()
        excel.Selection.Borders.Weight = 3
        ' One blank row is skipped. With three items the blocks below are anchored at row 24.
        satirsayisi += 1
        excel.Range(excel.Cells(satirsayisi, 1), excel.Cells(satirsayisi, 6)).Merge
        excel.Range(excel.Cells(satirsayisi, 7), excel.Cells(satirsayisi, 12)).Merge
        excel.Range(excel.Cells(satirsayisi + 1, 1), excel.Cells(satirsayisi + 1, 6)).Merge
        excel.Range(excel.Cells(satirsayisi + 1, 7), excel.Cells(satirsayisi + 1, 12)).Merge

        excel.Range(excel.Cells(satirsayisi + 3, 1), excel.Cells(satirsayisi + 3, 6)).Merge
        excel.Range(excel.Cells(satirsayisi + 3, 7), excel.Cells(satirsayisi + 3, 12)).Merge

        excel.Range(excel.Cells(satirsayisi + 9, 1), excel.Cells(satirsayisi + 9, 6)).Merge
        excel.Range(excel.Cells(satirsayisi + 9, 7), excel.Cells(satirsayisi + 9, 12)).Merge
        excel.Range(excel.Cells(satirsayisi + 10, 1), excel.Cells(satirsayisi + 10, 6)).Merge
        excel.Range(excel.Cells(satirsayisi + 10, 7), excel.Cells(satirsayisi + 10, 12)).Merge

        ' The left half (columns 1–6) records entry and the right half (7–12) records exit. Both
        ' state the same item count.
        excel.Cells(satirsayisi, 1).Value = "Yukarıda gösterilen " & Me.DataGridView1.Rows.Count & " kalem taşınırın"
        excel.Cells(satirsayisi, 1).horizontalAlignment = 3
        excel.Cells(satirsayisi, 7).Value = "Yukarıda gösterilen " & DataGridView1.Rows.Count & " kalem taşınırın"
        excel.Cells(satirsayisi, 7).horizontalAlignment = 3
        excel.Cells(satirsayisi + 1, 1).Value = "GİRİŞ KAYDI YAPILMIŞTIR. " & Today.Date
        excel.Cells(satirsayisi + 1, 1).horizontalAlignment = 3
        excel.Cells(satirsayisi + 1, 7).Value = "ÇIKIŞ KAYDI YAPILMIŞTIR. " & Today.Date
        excel.Cells(satirsayisi + 1, 7).horizontalAlignment = 3

        excel.Cells(satirsayisi + 3, 1).Value = "Taşınır Kayıt ve Kontrol Yetkilisinin"
        excel.Cells(satirsayisi + 3, 1).horizontalAlignment = 3
        excel.Cells(satirsayisi + 3, 7).Value = "Taşınır Kayıt ve Kontrol Yetkilisinin"
        excel.Cells(satirsayisi + 3, 7).horizontalAlignment = 3

        excel.Cells(satirsayisi + 4, 2).Value = "Adı Soyadı:"
        excel.Cells(satirsayisi + 4, 8).Value = "Adı Soyadı:"
        excel.Cells(satirsayisi + 5, 2).Value = "Unvanı:"
        excel.Cells(satirsayisi + 5, 8).Value = "Unvanı:"
        excel.Cells(satirsayisi + 6, 2).Value = "İmzası:"
        excel.Cells(satirsayisi + 6, 8).Value = "İmzası:"

        excel.Cells(satirsayisi + 9, 1).Value = "TESLİM EDİLMİŞTİR. " & Today.Date
        excel.Cells(satirsayisi + 9, 1).horizontalAlignment = 3
        excel.Cells(satirsayisi + 9, 7).Value = "TESLİM ALINMIŞTIR. " & Today.Date
        excel.Cells(satirsayisi + 9, 7).horizontalAlignment = 3


        excel.Cells(satirsayisi + 10, 1).Value = "TESLİM EDEN (15)"
        excel.Cells(satirsayisi + 10, 1).horizontalAlignment = 3
        excel.Cells(satirsayisi + 10, 7).Value = "TESLİM ALAN (16)"
        excel.Cells(satirsayisi + 10, 7).horizontalAlignment = 3

        excel.Cells(satirsayisi + 11, 2).Value = "Adı Soyadı:"
        excel.Cells(satirsayisi + 11, 8).Value = "Adı Soyadı:"
        excel.Cells(satirsayisi + 12, 2).Value = "Unvanı:"
        excel.Cells(satirsayisi + 12, 8).Value = "Unvanı:"
        excel.Cells(satirsayisi + 13, 2).Value = "İmzası:"
        excel.Cells(satirsayisi + 13, 8).Value = "İmzası:"

        excel.Range(excel.Cells(satirsayisi, 1), excel.Cells(satirsayisi + 7, 6)).Select()
        ' Excel border indexes 7, 8, 9 and 10 are the left, top, bottom and right outer edges.
        ' This outlines each half of rows +0 to +7 as one box without inner lines.
        excel.Selection.Borders(7).Weight = 3
        excel.Selection.Borders(8).Weight = 3
        excel.Selection.Borders(9).Weight = 3
        excel.Selection.Borders(10).Weight = 3
        excel.Range(excel.Cells(satirsayisi, 7), excel.Cells(satirsayisi + 7, 12)).Select()

        excel.Selection.Borders(7).Weight = 3
        excel.Selection.Borders(8).Weight = 3
        excel.Selection.Borders(9).Weight = 3
        excel.Selection.Borders(10).Weight = 3

        ' The delivery blocks span rows +9 to +14. With the anchor at 24, that is rows 33 to 38.
        excel.Range(excel.Cells(satirsayisi + 9, 1), excel.Cells(satirsayisi + 14, 6)).Select()
        excel.Selection.Borders(7).Weight = 3
        excel.Selection.Borders(8).Weight = 3
        excel.Selection.Borders(9).Weight = 3
        excel.Selection.Borders(10).Weight = 3
        excel.Range(excel.Cells(satirsayisi + 9, 7), excel.Cells(satirsayisi + 14, 12)).Select()
        excel.Selection.Borders(7).Weight = 3
        excel.Selection.Borders(8).Weight = 3
        excel.Selection.Borders(9).Weight = 3
        excel.Selection.Borders(10).Weight = 3


        ' The form number row sits just below the delivery boxes. With three items that is row 39.
        excel.Cells(satirsayisi + 15, 1).Value = "T.M.Y. Örnek No:5"

        ExcelBekle.Visible = False
        ' Excel is made visible only after every cell is filled. The workbook is then left open
        ' for the user to review, save or print.
        excel.Visible = True 'ACILAN EXCELI O CIKARTIR
        GC.Collect()

    End Sub

End Class
