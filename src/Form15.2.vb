' Builds a receipt worksheet in a new Excel workbook through late-bound COM automation, filling it
' from the form's text boxes and the rows of DataGridView1. Rows 2 to 5 hold the title and header
' fields, row 6 the column captions, and item rows start at row 7. The totals, an amount sentence
' and signature labels follow below the items. Excel is then shown to the user with the workbook
' unsaved.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System
Partial Public Class Form15
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' An empty grid returns before Excel is started, so no blank workbook is opened.
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim sira As Integer
        Dim liraKismi As String
        ' satir is the next sheet row to write; it starts at 7 because row 6 holds the column
        ' captions.
        Dim satir As Integer = 7
        ExcelBekle.Visible = True
        ' Refresh paints the wait label now, since the COM calls below keep the UI thread busy
        ' until the export ends.
        ExcelBekle.Refresh()
        Dim oExcel As Object
        oExcel = CreateObject("Excel.Application")
        Dim oBook As Object
        oBook = oExcel.Workbooks.Add
        Dim XlSht As Object
        XlSht = oBook.Worksheets(1)

        oExcel.Columns("A").columnwidth = 11
        oExcel.Columns("B").columnwidth = 16
        oExcel.Columns("C").columnwidth = 7
        oExcel.Columns("D").columnwidth = 8
        oExcel.Columns("E").columnwidth = 9
        oExcel.Columns("F").columnwidth = 8
        oExcel.Columns("G").columnwidth = 11
        oExcel.Columns("H").columnwidth = 10
        oExcel.Columns("I").columnwidth = 11
        oExcel.Cells(2, 1).horizontalAlignment = 3
        oExcel.Range(oExcel.Cells(2, 1), oExcel.Cells(2, 9)).Merge    '2 satırı birleştirdik 
        oExcel.Range("A2:A2").Select()
        oExcel.Selection.Font.Bold = True
        oExcel.Cells(2, 1).Value = "AYNİYAT ALINDISI"
        oExcel.Cells(3, 1).Value = "Fatura Tarihi"
        oExcel.Cells(4, 1).Value = "Fatura No"
        oExcel.Cells(5, 1).Value = "Dairesi"
        oExcel.Cells(3, 2).Value = ": " & Trim(TextBox15.Text)
        oExcel.Cells(4, 2).Value = ": " & Trim(TextBox3.Text)
        oExcel.Cells(5, 2).Value = ": " & Form1.Label3.Text

        oExcel.Cells(3, 8).Value = "Cilt No"
        oExcel.Cells(4, 8).Value = "Sira No"
        oExcel.Cells(5, 8).Value = "Belge No"
        oExcel.Cells(3, 9).Value = ": " & Trim(TextBox4.Text)
        oExcel.Cells(4, 9).Value = ": " & Trim(TextBox5.Text)
        oExcel.Cells(5, 9).Value = ": " & Trim(TextBox1.Text)
        oExcel.Cells(6, 1).Value = "STOK KODU"
        oExcel.Cells(6, 2).Value = "STOK ADI"
        oExcel.Cells(6, 3).Value = "BİRİM"
        oExcel.Cells(6, 4).Value = "MİKTARI"
        oExcel.Cells(6, 5).Value = "FİYATI"
        oExcel.Cells(6, 6).Value = "İSKONTO"
        oExcel.Cells(6, 7).Value = "TUTAR"
        oExcel.Cells(6, 8).Value = "KDV"
        oExcel.Cells(6, 9).Value = "TOPLAM TUTAR"

        ' The range covers the caption row plus one row per grid row, so three grid rows give
        ' A6:I9. Format "@" stores the trimmed values as text, so Excel does not reparse them as
        ' numbers or dates.
        oExcel.Range(oExcel.Cells(6, 1), oExcel.Cells(DataGridView1.Rows.Count + 6, 9)).Select()
        oExcel.Selection.Borders.Color = 0L
        oExcel.Selection.NumberFormat = "@"
        oExcel.Selection.horizontalAlignment = 2
        oExcel.Selection.WrapText = True
        oExcel.Range(oExcel.Cells(7, 4), oExcel.Cells(DataGridView1.Rows.Count + 6, 9)).Select()
        oExcel.Selection.horizontalAlignment = 4
        ' Sheet columns 1 to 9 take grid cells 0, 1, 2, 4, 5, 8, 9, 11 and 12, so the other grid
        ' cells are not exported.
        For sira = 0 To DataGridView1.Rows.Count - 1
            oExcel.Cells(satir, 1).Value = Trim(DataGridView1.Rows(sira).Cells(0).Value)
            oExcel.Cells(satir, 2).Value = Trim(DataGridView1.Rows(sira).Cells(1).Value)
            oExcel.Cells(satir, 3).Value = Trim(DataGridView1.Rows(sira).Cells(2).Value)
            oExcel.Cells(satir, 4).Value = Trim(DataGridView1.Rows(sira).Cells(4).Value)
            oExcel.Cells(satir, 5).Value = Trim(DataGridView1.Rows(sira).Cells(5).Value)
            oExcel.Cells(satir, 6).Value = Trim(DataGridView1.Rows(sira).Cells(8).Value)
            oExcel.Cells(satir, 7).Value = Trim(DataGridView1.Rows(sira).Cells(9).Value)
            oExcel.Cells(satir, 8).Value = Trim(DataGridView1.Rows(sira).Cells(11).Value)
            oExcel.Cells(satir, 9).Value = Trim(DataGridView1.Rows(sira).Cells(12).Value)

            satir = satir + 1
        Next

        ' After the loop, satir is the first row below the last item, so the four total lines
        ' follow directly.
        oExcel.Cells(satir, 1).Value = "TOPLAM"
        oExcel.Cells(satir + 1, 1).Value = "İSKONTO TOPLAMI"
        oExcel.Cells(satir + 2, 1).Value = "KDV TOPLAMI"
        oExcel.Cells(satir + 3, 1).Value = "GENEL TOPLAM"
        oExcel.Cells(satir, 3).Value = ": " & Trim(TextBox6.Text)
        oExcel.Cells(satir + 1, 3).Value = ": " & Trim(TextBox7.Text)
        oExcel.Cells(satir + 2, 3).Value = ": " & Trim(TextBox9.Text)
        oExcel.Cells(satir + 3, 3).Value = ": " & Trim(TextBox10.Text)

        satir = satir + 5

        ' Removing both separators leaves only digits, and the last two are taken as kuruş. For
        ' example, "1.234,56" becomes "123456", giving lira "1234" and kuruş "56". Text with fewer
        ' than two characters makes Substring throw.
        Dim rakamlar As String = TextBox10.Text.Replace(".", "")
        rakamlar = rakamlar.Replace(",", "")
        Dim kurusKismi As String = rakamlar.Substring(Len(rakamlar) - 2, 2)
        liraKismi = rakamlar.Substring(0, Len(rakamlar) - 2)

        ' Oku is applied separately to the lira and kuruş parts, and its results are framed by #
        ' marks inside the sentence.
        oExcel.Cells(satir, 1).Value = "Yukarıda " & DataGridView1.Rows.Count & " kalem ve #" & Oku(liraKismi) & "LİRA" & Oku(kurusKismi) & "KURUŞ# kıymetindeki eşya"
        oExcel.Cells(satir + 1, 1).Value = FirmalarComboBox.Text & " Firmasından teslim alınmıştır."


        ' satir + 4 leaves blank rows for the sentence. Today's date goes one row above the Ambar
        ' Memuru label, and Label20's text goes one row below it.
        satir = satir + 4
        oExcel.Cells(satir, 1).Value = "Komisyon"
        oExcel.Cells(satir, 4).Value = "Üye"
        oExcel.Cells(satir, 8).Value = "Ambar Memuru"
        oExcel.Cells(satir + 1, 8).value = Trim(Label20.Text)
        oExcel.Cells(satir - 1, 8).value = FormatDateTime(Today.Date, DateFormat.ShortDate)

        ExcelBekle.Visible = False
        ' Excel is made visible only after every cell is written, and the workbook is left open
        ' for the user to save or print.
        oExcel.Visible = True

        GC.Collect()
    End Sub

End Class
