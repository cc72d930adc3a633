' Fills a copy of a bundled Excel template with the rows of DataGridView1 and hands the result to
' the user in a visible Excel window. Button5_Click first overwrites a working copy of the
' template with the one in the Tampon folder. It then drives Excel through late-bound COM calls:
' header cells come from the first row of Form1's KurumDataGridView, each grid row becomes one
' sheet row starting at row 20, and a signature block is placed relative to where the item rows
' end. This method does not save or close the workbook.
Option Explicit On

Partial Public Class Form15
    Inherits System.Windows.Forms.Form

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' An empty grid exits before any file is copied or Excel is started.
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        ' sira is the sheet row currently being written; item rows start at 20, below the
        ' template's fixed header area.
        Dim sira As Integer = 20

        ' Refresh forces the wait indicator to paint now, because this handler keeps the UI thread
        ' busy until Excel is shown.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim i As Integer
        Try
            ' The True argument overwrites the working copy, so each export starts from the clean
            ' template. The copy fails when the destination is locked, for example while it is
            ' open in Excel, which is what the message below reports.
            My.Computer.FileSystem.CopyFile _
           (My.Computer.FileSystem.CurrentDirectory & "\Tampon\" & "tasinirislemfisi.xls", _
               My.Computer.FileSystem.CurrentDirectory & "\" & "tasinirislemfisi.xls", True)


        Catch ex As Exception
            MsgBox("          Bilgisayarinizda Su Anda Tasinir Islem Fisi Taslagi Icin Acilmis Olan Herhangi Bir Excel Dosyaniz Varsa Ise Tum Bu Excel Dosyalarinizi Kapatip Tekrar Deneyin. Program Ile Birlikte Gelen (taslak) Adli Excel Dosyasinin Zarar Gormemis Oldugundan Emin Olun.", MsgBoxStyle.OkOnly, "Excel Acma Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End Try
        Dim appXL As Object
        Dim wbXL As Object
        Dim shXL As Object

        ' The Excel calls are late-bound, so Excel must be installed and member names are only
        ' checked at run time.
        appXL = CreateObject("Excel.Application")
        appXL.Visible = False


        wbXL = appXL.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory & "\" & "tasinirislemfisi.xls")
        ' Cells resolves against the active sheet of the workbook just opened.
        shXL = appXL.Cells(2, 11)
        shXL.Value = "TARİH: " & Today.Date

        shXL = appXL.Cells(3, 7)
        ' KurumDataGridView must have at least one row, or Rows(0) throws.
        shXL.Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(1).Value) & "/" & Trim(Form1.KurumDataGridView.Rows(0).Cells(2).Value)

        shXL = appXL.Cells(4, 7)
        shXL.Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(0).Value)

        ' Grid cells 0, 1, 2, 4, 5 and 12 map to sheet columns 2, 4 (merged 4–6), 7, 8, 9 (merged
        ' 9–10) and 11 (merged 11–12). Column 1 holds a running number, so grid row i = 2 lands on
        ' sheet row 22 numbered 3.
        For i = 0 To DataGridView1.Rows.Count - 1
            shXL = appXL.Cells(sira, 1)
            shXL.horizontalAlignment = 3
            shXL = appXL.Cells(sira, 1)
            shXL.Value = i + 1
            shXL = appXL.Cells(sira, 2)
            ' The text format ("@") is set before the value is written, so Excel keeps codes as
            ' typed instead of converting them to numbers or dates.
            shXL.NumberFormat = "@"
            shXL = appXL.Cells(sira, 2)
            shXL.Value = Trim(Me.DataGridView1.Rows(i).Cells(0).Value)
            ' After merging, the value is written to the leftmost cell of the merged range, where
            ' Excel shows it.
            appXL.Range(appXL.Cells(sira, 4), appXL.Cells(sira, 6)).Merge()
            shXL = appXL.Cells(sira, 4)
            shXL.Value = Trim(Me.DataGridView1.Rows(i).Cells(1).Value)

            shXL = appXL.Cells(sira, 7)
            shXL.Value = Trim(Me.DataGridView1.Rows(i).Cells(2).Value)

            shXL = appXL.Cells(sira, 8)
            shXL.NumberFormat = "@"
            shXL = appXL.Cells(sira, 8)
            shXL.Value = Trim(Me.DataGridView1.Rows(i).Cells(4).Value)

            appXL.Range(appXL.Cells(sira, 9), appXL.Cells(sira, 10)).Merge()
            shXL = appXL.Cells(sira, 9)
            shXL.NumberFormat = "@"
            shXL = appXL.Cells(sira, 9)
            shXL.Value = Trim(Me.DataGridView1.Rows(i).Cells(5).Value)

            appXL.Range(appXL.Cells(sira, 11), appXL.Cells(sira, 12)).Merge()
            shXL = appXL.Cells(sira, 11)
            shXL.NumberFormat = "@"
            shXL = appXL.Cells(sira, 11)
            shXL.Value = Trim(Me.DataGridView1.Rows(i).Cells(12).Value)


            sira = sira + 1
        Next
        ' After the loop, sira is one past the last item row. With 3 grid rows sira is 23, and the
        ' bordered block covers rows 20–22, columns 1–12.
        appXL.Range(appXL.Cells(20, 1), appXL.Cells(sira - 1, 12)).Select()
        appXL.Selection.Borders.Weight = 3

        ' Leaves one blank row; with 3 items the footer starts at row 24.
        sira = sira + 1

        ' The footer is split into a left half (columns 1–6) and a right half (columns 7–12) that
        ' mirror each other. These rows are merged across each half so the centered texts below
        ' span the half.
        appXL.Range(appXL.Cells(sira, 1), appXL.Cells(sira, 6)).Merge()
        appXL.Range(appXL.Cells(sira, 7), appXL.Cells(sira, 12)).Merge()

        appXL.Range(appXL.Cells(sira + 1, 1), appXL.Cells(sira + 1, 6)).Merge()
        appXL.Range(appXL.Cells(sira + 1, 7), appXL.Cells(sira + 1, 12)).Merge()

        appXL.Range(appXL.Cells(sira + 3, 1), appXL.Cells(sira + 3, 6)).Merge()
        appXL.Range(appXL.Cells(sira + 3, 7), appXL.Cells(sira + 3, 12)).Merge()

        appXL.Range(appXL.Cells(sira + 9, 1), appXL.Cells(sira + 9, 6)).Merge()
        appXL.Range(appXL.Cells(sira + 9, 7), appXL.Cells(sira + 9, 12)).Merge()

        appXL.Range(appXL.Cells(sira + 10, 1), appXL.Cells(sira + 10, 6)).Merge()
        appXL.Range(appXL.Cells(sira + 10, 7), appXL.Cells(sira + 10, 12)).Merge()


        shXL = appXL.Cells(sira, 1)
        ' The count written here is the number of grid rows, which equals the number of item rows
        ' written above.
        shXL.Value = "Yukarıda gösterilen " & DataGridView1.Rows.Count & " kalem taşınırın"
        shXL = appXL.Cells(sira, 1)
        shXL.horizontalAlignment = 3

        shXL = appXL.Cells(sira, 7)
        shXL.Value = "Yukarıda gösterilen " & DataGridView1.Rows.Count & " kalem taşınırın"
        shXL = appXL.Cells(sira, 7)
        shXL.horizontalAlignment = 3

        shXL = appXL.Cells(sira + 1, 1)
        shXL.Value = "GİRİŞ KAYDI YAPILMIŞTIR. " & Today.Date
        shXL = appXL.Cells(sira + 1, 1)
        shXL.horizontalAlignment = 3

        shXL = appXL.Cells(sira + 1, 7)
        shXL.Value = "ÇIKIŞ KAYDI YAPILMIŞTIR. " & Today.Date
        shXL = appXL.Cells(sira + 1, 7)
        shXL.horizontalAlignment = 3

        'taşınır kontrol ve kayıt yetkilisi 

        shXL = appXL.Cells(sira + 3, 1)
        shXL.Value = "Taşınır Kayıt ve Kontrol Yetkilisinin"
        shXL = appXL.Cells(sira + 3, 1)
        shXL.horizontalAlignment = 3

        shXL = appXL.Cells(sira + 3, 7)
        shXL.Value = "Taşınır Kayıt ve Kontrol Yetkilisinin"
        shXL = appXL.Cells(sira + 3, 7)
        shXL.horizontalAlignment = 3


        shXL = appXL.Cells(sira + 4, 2)
        shXL.Value = "Adı Soyadı:"
        shXL = appXL.Cells(sira + 4, 8)
        shXL.Value = "Adı Soyadı:"

        shXL = appXL.Cells(sira + 5, 2)
        shXL.Value = "Unvanı:"
        shXL = appXL.Cells(sira + 5, 8)
        shXL.Value = "Unvanı:"

        shXL = appXL.Cells(sira + 6, 2)
        shXL.Value = "İmzası:"
        shXL = appXL.Cells(sira + 6, 8)
        shXL.Value = "İmzası:"

        shXL = appXL.Cells(sira + 9, 1)
        shXL.Value = "TESLİM EDİLMİŞTİR. " & Today.Date
        shXL = appXL.Cells(sira + 9, 1)
        shXL.horizontalAlignment = 3

        shXL = appXL.Cells(sira + 9, 7)
        shXL.Value = "TESLİM ALINMIŞTIR. " & Today.Date
        shXL = appXL.Cells(sira + 9, 7)
        shXL.horizontalAlignment = 3

        shXL = appXL.Cells(sira + 10, 1)
        shXL.Value = "TESLİM EDEN (15)"
        shXL = appXL.Cells(sira + 10, 1)
        shXL.horizontalAlignment = 3

        shXL = appXL.Cells(sira + 10, 7)
        shXL.Value = "TESLİM ALAN (16)"
        shXL = appXL.Cells(sira + 10, 7)
        shXL.horizontalAlignment = 3


        shXL = appXL.Cells(sira + 11, 2)
        shXL.Value = "Adı Soyadı:"
        shXL = appXL.Cells(sira + 11, 8)
        shXL.Value = "Adı Soyadı:"

        shXL = appXL.Cells(sira + 12, 2)
        shXL.Value = "Unvanı:"
        shXL = appXL.Cells(sira + 12, 8)
        shXL.Value = "Unvanı:"

        shXL = appXL.Cells(sira + 13, 2)
        shXL.Value = "İmzası:"
        shXL = appXL.Cells(sira + 13, 8)
        shXL.Value = "İmzası:"

        ' Each of the four footer boxes, rows sira to sira+7 and sira+9 to sira+14 on each half,
        ' gets the same edge settings through the selection.
        appXL.Range(appXL.Cells(sira, 1), appXL.Cells(sira + 7, 6)).Select()
        appXL.Selection.Borders(7).Weight = 3
        appXL.Selection.Borders(8).Weight = 3
        appXL.Selection.Borders(9).Weight = 3
        appXL.Selection.Borders(10).Weight = 3

        appXL.Range(appXL.Cells(sira, 7), appXL.Cells(sira + 7, 12)).Select()
        appXL.Selection.Borders(7).Weight = 3
        appXL.Selection.Borders(8).Weight = 3
        appXL.Selection.Borders(9).Weight = 3
        appXL.Selection.Borders(10).Weight = 3

        appXL.Range(appXL.Cells(sira + 9, 1), appXL.Cells(sira + 14, 6)).Select()
        appXL.Selection.Borders(7).Weight = 3
        appXL.Selection.Borders(8).Weight = 3
        appXL.Selection.Borders(9).Weight = 3
        appXL.Selection.Borders(10).Weight = 3

        appXL.Range(appXL.Cells(sira + 9, 7), appXL.Cells(sira + 14, 12)).Select()
        appXL.Selection.Borders(7).Weight = 3
        appXL.Selection.Borders(8).Weight = 3
        appXL.Selection.Borders(9).Weight = 3
        appXL.Selection.Borders(10).Weight = 3


        ' The form reference goes one row below the lower boxes.
        appXL.Cells(sira + 15, 1).Value = "T.M.Y. Örnek No:5"


        ExcelBekle.Visible = False
        ' Excel is only made visible after every write, leaving the unsaved workbook open for the
        ' user.
        appXL.Visible = True

        GC.Collect()


    End Sub

End Class
