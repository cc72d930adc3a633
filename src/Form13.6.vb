' Fills a paper-style form in Excel from the grid data and then hands the open workbook to the
' user. The Button5 handler first copies a template workbook from the Tampon subfolder over a
' working copy in the current directory. It opens that copy in a hidden Excel instance through
' late-bound COM and writes header cells from the first row of Form1.KurumDataGridView. It then
' writes one worksheet line per DataGridView1 row, starting at row 20, and builds framed signature
' blocks whose position depends on how many item rows were written. Excel becomes visible only
' after every write is done.
Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' With an empty grid the handler leaves before the wait label is shown or any file is
        ' copied.
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim ExcelObje As Object, ExcelRange As Object
        Dim i, j As Integer
        ' Item rows start at worksheet row 20. j moves down one row per grid row and then anchors
        ' the footer block.
        j = 20
        ExcelBekle.Visible = True
        ' Refresh paints the wait label at once, because the rest of the handler runs on the UI
        ' thread without yielding.
        ExcelBekle.Refresh()
        '----------------------------------------------------- Tampon Dizindeki Taslak Dosyayı Aktif Dizine Kopyala
        Try
            ' Overwrite is True, so each run starts again from the clean template. The copy throws
            ' if the target is locked by an open Excel window, which is the case the message below
            ' describes.
            My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.CurrentDirectory & "\Tampon\tasinirislemfisi.xls", My.Computer.FileSystem.CurrentDirectory & "\tasinirislemfisi.xls", True)
        Catch ex As Exception
            MsgBox("          Bilgisayarinizda Su Anda Tasinir Islem Fisi Taslagi Icin Acilmis Olan Herhangi Bir Excel Dosyaniz Varsa Ise Tum Bu Excel Dosyalarinizi Kapatip Tekrar Deneyin. Program Ile Birlikte Gelen (taslak) Adli Excel Dosyasinin Zarar Gormemis Oldugundan Emin Olun.", MsgBoxStyle.OkOnly, "Excel Acma Hatasi")
            ' The wait label is hidden before leaving so the form does not stay in its waiting
            ' state.
            ExcelBekle.Visible = False
            Exit Sub
        End Try
        ' Excel is bound late, so every member name used below is resolved only at run time.
        ExcelObje = CreateObject("Excel.Application") 'Excel  
        ExcelObje.Visible = False
        ' Open returns the workbook, and the unqualified Cells calls that follow act on its active
        ' sheet.
        ExcelRange = ExcelObje.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory & "\tasinirislemfisi.xls")
        ExcelObje.Cells(2, 11).Value = "TARİH: " & Today.Date
        ' This line reads row 0 of Form1's grid, so that grid must hold at least one row or the
        ' indexer throws.
        ExcelObje.Cells(3, 7).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(1).Value) & "/" & Trim(Form1.KurumDataGridView.Rows(0).Cells(2).Value)
        ExcelObje.Cells(4, 7).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(0).Value)

        For i = 0 To DataGridView1.Rows.Count - 1
            ExcelObje.Cells(j, 1).horizontalAlignment = 3
            ExcelObje.Cells(j, 1).Value = i + 1
            ' The text format "@" is set before the value so numeric-looking codes keep leading
            ' zeros. Grid cells 0, 1, 2, 4, 5 and 12 map to columns B, D (merged D:F), G, H, I
            ' (merged I:J) and K (merged K:L).
            ExcelObje.Cells(j, 2).NumberFormat = "@" : ExcelObje.Cells(j, 2).Value = Trim(DataGridView1.Rows(i).Cells(0).Value) : ExcelObje.Range(ExcelObje.Cells(j, 4), ExcelObje.Cells(j, 6)).Merge()
            ExcelObje.Cells(j, 4).Value = Trim(DataGridView1.Rows(i).Cells(1).Value)
            ExcelObje.Cells(j, 7).Value = Trim(DataGridView1.Rows(i).Cells(2).Value)
            ExcelObje.Cells(j, 8).NumberFormat = "@" : ExcelObje.Cells(j, 8).Value = Trim(DataGridView1.Rows(i).Cells(4).Value) : ExcelObje.Range(ExcelObje.Cells(j, 9), ExcelObje.Cells(j, 10)).Merge()
            ExcelObje.Cells(j, 9).NumberFormat = "@" : ExcelObje.Cells(j, 9).Value = Trim(DataGridView1.Rows(i).Cells(5).Value) : ExcelObje.Range(ExcelObje.Cells(j, 11), ExcelObje.Cells(j, 12)).Merge()
            ExcelObje.Cells(j, 11).NumberFormat = "@" : ExcelObje.Cells(j, 11).Value = Trim(DataGridView1.Rows(i).Cells(12).Value)
            j = j + 1
        Next

        ' The border covers rows 20 to j-1. For example, 3 grid rows fill rows 20 to 22 and leave
        ' j at 23.
        ExcelObje.Range(ExcelObje.Cells(20, 1), ExcelObje.Cells(j - 1, 12)).Select() '--- Kalın Kenerlıklılk
        ExcelObje.Selection.Borders.Weight = 3

        ' One blank row is skipped, so with 3 items the footer starts at row 24.
        j = j + 1
        ' Each footer line is split into a left half A:F and a right half G:L, one for each party.
        ExcelObje.Range(ExcelObje.Cells(j, 1), ExcelObje.Cells(j, 6)).Merge() 'mer satırlar
        ExcelObje.Range(ExcelObje.Cells(j, 7), ExcelObje.Cells(j, 12)).Merge()
        ExcelObje.Range(ExcelObje.Cells(j + 1, 1), ExcelObje.Cells(j + 1, 6)).Merge()
        ExcelObje.Range(ExcelObje.Cells(j + 1, 7), ExcelObje.Cells(j + 1, 12)).Merge()
        ExcelObje.Range(ExcelObje.Cells(j + 3, 1), ExcelObje.Cells(j + 3, 6)).Merge()
        ExcelObje.Range(ExcelObje.Cells(j + 3, 7), ExcelObje.Cells(j + 3, 12)).Merge()

        ExcelObje.Range(ExcelObje.Cells(j + 9, 1), ExcelObje.Cells(j + 9, 6)).Merge()
        ExcelObje.Range(ExcelObje.Cells(j + 9, 7), ExcelObje.Cells(j + 9, 12)).Merge()

        ExcelObje.Range(ExcelObje.Cells(j + 10, 1), ExcelObje.Cells(j + 10, 6)).Merge()
        ExcelObje.Range(ExcelObje.Cells(j + 10, 7), ExcelObje.Cells(j + 10, 12)).Merge()

        ExcelObje.Cells(j, 1).Value = "Yukarıda gösterilen " & DataGridView1.Rows.Count & " kalem taşınırın"
        ExcelObje.Cells(j, 1).horizontalAlignment = 3
        ExcelObje.Cells(j, 7).Value = "Yukarıda gösterilen " & DataGridView1.Rows.Count & " kalem taşınırın"
        ExcelObje.Cells(j, 7).horizontalAlignment = 3

        ExcelObje.Cells(j + 1, 1).Value = "GİRİŞ KAYDI YAPILMIŞTIR. " & Today.Date : ExcelObje.Cells(j + 1, 1).horizontalAlignment = 3
        ExcelObje.Cells(j + 1, 7).Value = "ÇIKIŞ KAYDI YAPILMIŞTIR. " & Today.Date : ExcelObje.Cells(j + 1, 7).horizontalAlignment = 3

        ExcelObje.Cells(j + 3, 1).Value = "Taşınır Kayıt ve Kontrol Yetkilisinin" : ExcelObje.Cells(j + 3, 1).horizontalAlignment = 3
        ExcelObje.Cells(j + 3, 7).Value = "Taşınır Kayıt ve Kontrol Yetkilisinin" : ExcelObje.Cells(j + 3, 7).horizontalAlignment = 3

        ExcelObje.Cells(j + 4, 2).Value = "Adı Soyadı:"
        ExcelObje.Cells(j + 4, 8).Value = "Adı Soyadı:"

        ExcelObje.Cells(j + 5, 2).Value = "Unvanı:"
        ExcelObje.Cells(j + 5, 8).Value = "Unvanı:"

        ExcelObje.Cells(j + 6, 2).Value = "İmzası:"
        ExcelObje.Cells(j + 6, 8).Value = "İmzası:"

        ExcelObje.Cells(j + 9, 1).Value = "TESLİM EDİLMİŞTİR. " & Today.Date : ExcelObje.Cells(j + 9, 1).horizontalAlignment = 3
        ExcelObje.Cells(j + 9, 7).Value = "TESLİM ALINMIŞTIR. " & Today.Date : ExcelObje.Cells(j + 9, 7).horizontalAlignment = 3

        ExcelObje.Cells(j + 10, 1).Value = "TESLİM EDEN (15)" : ExcelObje.Cells(j + 10, 1).horizontalAlignment = 3
        ExcelObje.Cells(j + 10, 7).Value = "TESLİM ALAN (16)" : ExcelObje.Cells(j + 10, 7).horizontalAlignment = 3

        ExcelObje.Cells(j + 11, 2).Value = "Adı Soyadı:"
        ExcelObje.Cells(j + 11, 8).Value = "Adı Soyadı:"

        ExcelObje.Cells(j + 12, 2).Value = "Unvanı:"
        ExcelObje.Cells(j + 12, 8).Value = "Unvanı:"

        ExcelObje.Cells(j + 13, 2).Value = "İmzası:"
        ExcelObje.Cells(j + 13, 8).Value = "İmzası:"

        'Sınır Atama
        ExcelObje.Range(ExcelObje.Cells(j, 1), ExcelObje.Cells(j + 7, 6)).Select()
        ' Border indices 7 to 10 are the left, top, bottom and right outer edges, so only the
        ' outline of each block is drawn.
        ExcelObje.Selection.Borders(7).Weight = 3
        ExcelObje.Selection.Borders(8).Weight = 3
        ExcelObje.Selection.Borders(9).Weight = 3
        ExcelObje.Selection.Borders(10).Weight = 3

        ExcelObje.Range(ExcelObje.Cells(j, 7), ExcelObje.Cells(j + 7, 12)).Select()
        ExcelObje.Selection.Borders(7).Weight = 3
        ExcelObje.Selection.Borders(8).Weight = 3
        ExcelObje.Selection.Borders(9).Weight = 3
        ExcelObje.Selection.Borders(10).Weight = 3

        ' The lower frames run to j+14, one row past the last label at j+13.
        ExcelObje.Range(ExcelObje.Cells(j + 9, 1), ExcelObje.Cells(j + 14, 6)).Select()
        ExcelObje.Selection.Borders(7).Weight = 3
        ExcelObje.Selection.Borders(8).Weight = 3
        ExcelObje.Selection.Borders(9).Weight = 3
        ExcelObje.Selection.Borders(10).Weight = 3

        ExcelObje.Range(ExcelObje.Cells(j + 9, 7), ExcelObje.Cells(j + 14, 12)).Select()
        ExcelObje.Selection.Borders(7).Weight = 3
        ExcelObje.Selection.Borders(8).Weight = 3
        ExcelObje.Selection.Borders(9).Weight = 3
        ExcelObje.Selection.Borders(10).Weight = 3

        ' This label sits on row j+15, just below the lower frames.
        ExcelObje.Cells(j + 15, 1).Value = "T.M.Y. Örnek No:5"
        '----------------------------------------------------
        ExcelBekle.Visible = False
        ' Nothing here saves the workbook; the filled sheet reaches the user only through this
        ' Excel window.
        ExcelObje.Visible = True
        '---------------------------------------------------
        GC.Collect()
    End Sub
End Class
