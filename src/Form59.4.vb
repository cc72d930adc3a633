' Exports the rows of DataGridView1 as a printable receipt in a new Excel workbook, driven through
' late-bound COM calls. The header block comes from the date picker, text boxes and Form1.Label3,
' and columns are titled on row 6. One sheet row is written per grid row from row 7 down. Below
' the items come the totals, an amount line built with Oku, and a signature block. Excel is shown
' to the user only after everything is written.
Partial Public Class Form59

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim dönen As Integer
        Dim KurusBilgi As String
        Dim xSatir As Integer
        Dim TamSayi As String

        ' With an empty grid the method returns before Excel is started, so no workbook is
        ' created.
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        ' xSatir is the sheet row being written; it starts below the column titles on row 6 and
        ' moves down as each block is filled.
        xSatir = 7
        ExcelBekle.Visible = True
        ' Refresh paints the wait label now, because the UI thread stays busy with COM calls until
        ' the sheet is done.
        ExcelBekle.Refresh()

        'excel de açılmaka üzere setup kodlarmız
        Dim ExcelKitabi As Object
        Dim ExcelUygulamasi As Object
        Dim Sayfa As Object

        ' CreateObject binds at run time, so Excel must be installed; a failure here raises before
        ' the wait label is hidden.
        ExcelUygulamasi = CreateObject("Excel.Application")
        ExcelKitabi = ExcelUygulamasi.Workbooks.Add
        Sayfa = ExcelKitabi.Worksheets(1)
        ExcelUygulamasi.Columns("A").columnwidth = 11
        ExcelUygulamasi.Columns("B").columnwidth = 16
        ExcelUygulamasi.Columns("C").columnwidth = 7
        ExcelUygulamasi.Columns("D").columnwidth = 8
        ExcelUygulamasi.Columns("E").columnwidth = 9
        ExcelUygulamasi.Columns("F").columnwidth = 8
        ExcelUygulamasi.Columns("G").columnwidth = 11
        ExcelUygulamasi.Columns("H").columnwidth = 10
        ExcelUygulamasi.Columns("I").columnwidth = 11

        ExcelUygulamasi.Cells(2, 1).horizontalAlignment = 3
        ' The title cell is merged across A2:I2, so it spans all nine columns used below.
        ExcelUygulamasi.Range(ExcelUygulamasi.Cells(2, 1), ExcelUygulamasi.Cells(2, 9)).Merge()
        ExcelUygulamasi.Range("A2:A2").Select()
        ExcelUygulamasi.Selection.Font.Bold = True

        ExcelUygulamasi.Cells(2, 1).Value = "AYNİYAT ALINDISI"

        ExcelUygulamasi.Cells(3, 1).Value = "Fatura Tarihi"
        ExcelUygulamasi.Cells(4, 1).Value = "Fatura No"
        ExcelUygulamasi.Cells(5, 1).Value = "Dairesi"
        ExcelUygulamasi.Cells(3, 2).Value = ": " & DateTimePicker4.Text
        ExcelUygulamasi.Cells(4, 2).Value = ": " & Trim(TextBox3.Text)
        ExcelUygulamasi.Cells(5, 2).Value = ": " & Form1.Label3.Text

        ExcelUygulamasi.Cells(3, 8).Value = "Cilt No"
        ExcelUygulamasi.Cells(4, 8).Value = "Sira No"
        ExcelUygulamasi.Cells(5, 8).Value = "Belge No"
        ExcelUygulamasi.Cells(3, 9).Value = ": " & Trim(TextBox4.Text)
        ExcelUygulamasi.Cells(4, 9).Value = ": " & Trim(TextBox5.Text)
        ExcelUygulamasi.Cells(5, 9).Value = ": " & Trim(TextBox1.Text)

        ExcelUygulamasi.Cells(6, 1).Value = "STOK KODU"
        ExcelUygulamasi.Cells(6, 2).Value = "STOK ADI"
        ExcelUygulamasi.Cells(6, 3).Value = "BİRİM"
        ExcelUygulamasi.Cells(6, 4).Value = "MİKTARI"
        ExcelUygulamasi.Cells(6, 5).Value = "FİYATI"
        ExcelUygulamasi.Cells(6, 6).Value = "İSKONTO"
        ExcelUygulamasi.Cells(6, 7).Value = "TUTAR"
        ExcelUygulamasi.Cells(6, 8).Value = "KDV"
        ExcelUygulamasi.Cells(6, 9).Value = "TOPLAM TUTAR"

        ' The range covers the title row plus one row per grid row; with 3 grid rows it runs from
        ' A6 to I9.
        ExcelUygulamasi.Range(ExcelUygulamasi.Cells(6, 1), ExcelUygulamasi.Cells(DataGridView1.Rows.Count + 6, 9)).Select()
        ExcelUygulamasi.Selection.Borders.Color = 0L

        ' Text format is set before values are written, so Excel keeps codes and amounts as the
        ' text taken from the grid.
        ExcelUygulamasi.Selection.NumberFormat = "@"
        ExcelUygulamasi.Selection.horizontalAlignment = 2

        ExcelUygulamasi.Selection.WrapText = True '' yazı ayarlama


        ExcelUygulamasi.Range(ExcelUygulamasi.Cells(7, 4), ExcelUygulamasi.Cells(DataGridView1.Rows.Count + 6, 9)).Select()
        ExcelUygulamasi.Selection.horizontalAlignment = 4

        'Döngü kısmı.
        For dönen = 0 To DataGridView1.Rows.Count - 1

            ' Grid columns 0, 1, 2, 4, 5, 8, 9, 11 and 12 map in order to sheet columns A to I;
            ' grid columns 3, 6, 7 and 10 are not exported.
            ExcelUygulamasi.Cells(xSatir, 1).Value = Trim(DataGridView1.Rows(dönen).Cells(0).Value)
            ExcelUygulamasi.Cells(xSatir, 2).Value = Trim(DataGridView1.Rows(dönen).Cells(1).Value)
            ExcelUygulamasi.Cells(xSatir, 3).Value = Trim(DataGridView1.Rows(dönen).Cells(2).Value)
            ExcelUygulamasi.Cells(xSatir, 4).Value = Trim(DataGridView1.Rows(dönen).Cells(4).Value)
            ExcelUygulamasi.Cells(xSatir, 5).Value = Trim(DataGridView1.Rows(dönen).Cells(5).Value)
            ExcelUygulamasi.Cells(xSatir, 6).Value = Trim(DataGridView1.Rows(dönen).Cells(8).Value)
            ExcelUygulamasi.Cells(xSatir, 7).Value = Trim(DataGridView1.Rows(dönen).Cells(9).Value)
            ExcelUygulamasi.Cells(xSatir, 8).Value = Trim(DataGridView1.Rows(dönen).Cells(11).Value)
            ExcelUygulamasi.Cells(xSatir, 9).Value = Trim(DataGridView1.Rows(dönen).Cells(12).Value)

            xSatir = xSatir + 1
        Next

        ' After the loop xSatir is the first row below the items, and the four totals fill that
        ' row and the next three.
        ExcelUygulamasi.Cells(xSatir, 1).Value = "TOPLAM"
        ExcelUygulamasi.Cells(xSatir + 1, 1).Value = "İSKONTO TOPLAMI"
        ExcelUygulamasi.Cells(xSatir + 2, 1).Value = "KDV TOPLAMI"
        ExcelUygulamasi.Cells(xSatir + 3, 1).Value = "GENEL TOPLAM"
        ExcelUygulamasi.Cells(xSatir, 3).Value = ": " & Trim(TextBox6.Text)
        ExcelUygulamasi.Cells(xSatir + 1, 3).Value = ": " & Trim(TextBox7.Text)
        ExcelUygulamasi.Cells(xSatir + 2, 3).Value = ": " & Trim(TextBox9.Text)
        ExcelUygulamasi.Cells(xSatir + 3, 3).Value = ": " & Trim(TextBox10.Text)

        ' Adding 5 leaves one blank row after GENEL TOPLAM.
        xSatir = xSatir + 5
        ' Dots and commas are stripped from the total, the last two digits go to TamSayi and the
        ' rest to KurusBilgi; for example, "1.234,56" becomes "123456", giving "56" and "1234".
        ' Text shorter than two characters after stripping makes Substring throw.
        KurusBilgi = TextBox10.Text.Replace(".", "")
        KurusBilgi = KurusBilgi.Replace(",", "")
        TamSayi = KurusBilgi.Substring(Len(KurusBilgi) - 2, 2)
        KurusBilgi = KurusBilgi.Substring(0, Len(KurusBilgi) - 2)

        ExcelUygulamasi.Cells(xSatir, 1).Value = "Yukarıda " & DataGridView1.Rows.Count & " kalem ve #" & Oku(KurusBilgi) & "LİRA" & Oku(TamSayi) & "KURUŞ# kıymetindeki eşya"
        ExcelUygulamasi.Cells(xSatir + 1, 1).Value = Trim(UnvaniTextBox.Text) & " Firmasından teslim alınmıştır."

        xSatir = xSatir + 4

        ExcelUygulamasi.Cells(xSatir, 1).Value = "Komisyon"
        ExcelUygulamasi.Cells(xSatir, 4).Value = "Üye"
        ExcelUygulamasi.Cells(xSatir, 8).Value = "Ambar Memuru"
        ' The name is read from column 7 of the first row of Form1.KurumDataGridView, so that grid
        ' must hold at least one row.
        ExcelUygulamasi.Cells(xSatir + 1, 8).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(7).Value)
        ' FormatDateTime with 2 gives today's short date, placed one row above the Ambar Memuru
        ' label.
        ExcelUygulamasi.Cells(xSatir - 1, 8).Value = FormatDateTime(Today.Date, 2)

        ExcelBekle.Visible = False
        ' Excel is made visible and left running with the unsaved workbook; this method never
        ' closes or quits it.
        ExcelUygulamasi.Visible = True
        GC.Collect()
    End Sub


End Class
