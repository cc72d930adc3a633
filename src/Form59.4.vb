Partial Public Class Form59

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim dönen As Integer
        Dim KurusBilgi As String
        Dim xSatir As Integer
        Dim TamSayi As String

        ' An empty grid returns before Excel is started.
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        xSatir = 7
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        'excel de açılmaka üzere setup kodlarmız
        Dim combobox162 As Object
        Dim combobox161 As Object
        Dim Sayfa As Object

        combobox161 = CreateObject("Excel.Application")
        combobox162 = combobox161.Workbooks.Add
        Sayfa = combobox162.Worksheets(1)
        ' Application-level Columns and Cells act on the active sheet, which is the first sheet of
        ' the workbook just added.
        combobox161.Columns("A").columnwidth = 11
        combobox161.Columns("B").columnwidth = 16
        combobox161.Columns("C").columnwidth = 7
        combobox161.Columns("D").columnwidth = 8
        combobox161.Columns("E").columnwidth = 9
        combobox161.Columns("F").columnwidth = 8
        combobox161.Columns("G").columnwidth = 11
        combobox161.Columns("H").columnwidth = 10
        combobox161.Columns("I").columnwidth = 11

        combobox161.Cells(2, 1).horizontalAlignment = 3
        combobox161.Range(combobox161.Cells(2, 1), combobox161.Cells(2, 9)).Merge()
        combobox161.Range("A2:A2").Select()
        combobox161.Selection.Font.Bold = True

        combobox161.Cells(2, 1).Value = "AYNİYAT ALINDISI"

        combobox161.Cells(3, 1).Value = "Fatura Tarihi"
        combobox161.Cells(4, 1).Value = "Fatura No"
        combobox161.Cells(5, 1).Value = "Dairesi"
        combobox161.Cells(3, 2).Value = ": " & DateTimePicker4.Text
        combobox161.Cells(4, 2).Value = ": " & Trim(TextBox3.Text)
        combobox161.Cells(5, 2).Value = ": " & Form1.Label3.Text

        combobox161.Cells(3, 8).Value = "Cilt No"
        combobox161.Cells(4, 8).Value = "Sira No"
        combobox161.Cells(5, 8).Value = "Belge No"
        combobox161.Cells(3, 9).Value = ": " & Trim(TextBox4.Text)
        combobox161.Cells(4, 9).Value = ": " & Trim(TextBox5.Text)
        combobox161.Cells(5, 9).Value = ": " & Trim(TextBox1.Text)

        combobox161.Cells(6, 1).Value = "STOK KODU"
        combobox161.Cells(6, 2).Value = "STOK ADI"
        combobox161.Cells(6, 3).Value = "BİRİM"
        combobox161.Cells(6, 4).Value = "MİKTARI"
        combobox161.Cells(6, 5).Value = "FİYATI"
        combobox161.Cells(6, 6).Value = "İSKONTO"
        combobox161.Cells(6, 7).Value = "TUTAR"
        combobox161.Cells(6, 8).Value = "KDV"
        combobox161.Cells(6, 9).Value = "TOPLAM TUTAR"

        ' This covers the header row 6 plus one row per item, ending at Count + 6, so borders and
        ' text format match the loop's rows exactly.
        combobox161.Range(combobox161.Cells(6, 1), combobox161.Cells(DataGridView1.Rows.Count + 6, 9)).Select()
        combobox161.Selection.Borders.Color = 0L

        ' The text format is set before the values are written, so stock codes and amounts stay as
        ' typed instead of being converted by Excel.
        combobox161.Selection.NumberFormat = "@"
        combobox161.Selection.horizontalAlignment = 2

        combobox161.Selection.WrapText = True '' yazı ayarlama


        combobox161.Range(combobox161.Cells(7, 4), combobox161.Cells(DataGridView1.Rows.Count + 6, 9)).Select()
        combobox161.Selection.horizontalAlignment = 4

        'Döngü kısmı.
        For dönen = 0 To DataGridView1.Rows.Count - 1

            combobox161.Cells(xSatir, 1).Value = Trim(DataGridView1.Rows(dönen).Cells(0).Value)
            combobox161.Cells(xSatir, 2).Value = Trim(DataGridView1.Rows(dönen).Cells(1).Value)
            combobox161.Cells(xSatir, 3).Value = Trim(DataGridView1.Rows(dönen).Cells(2).Value)
            ' Grid column 3 is skipped, and columns 4, 5, 8, 9, 11 and 12 fill sheet columns D–I.
            combobox161.Cells(xSatir, 4).Value = Trim(DataGridView1.Rows(dönen).Cells(4).Value)
            combobox161.Cells(xSatir, 5).Value = Trim(DataGridView1.Rows(dönen).Cells(5).Value)
            combobox161.Cells(xSatir, 6).Value = Trim(DataGridView1.Rows(dönen).Cells(8).Value)
            combobox161.Cells(xSatir, 7).Value = Trim(DataGridView1.Rows(dönen).Cells(9).Value)
            combobox161.Cells(xSatir, 8).Value = Trim(DataGridView1.Rows(dönen).Cells(11).Value)
            combobox161.Cells(xSatir, 9).Value = Trim(DataGridView1.Rows(dönen).Cells(12).Value)

            xSatir = xSatir + 1
        Next

        combobox161.Cells(xSatir, 1).Value = "TOPLAM"
        combobox161.Cells(xSatir + 1, 1).Value = "İSKONTO TOPLAMI"
        combobox161.Cells(xSatir + 2, 1).Value = "KDV TOPLAMI"
        combobox161.Cells(xSatir + 3, 1).Value = "GENEL TOPLAM"
        combobox161.Cells(xSatir, 3).Value = ": " & Trim(TextBox6.Text)
        combobox161.Cells(xSatir + 1, 3).Value = ": " & Trim(TextBox7.Text)
        combobox161.Cells(xSatir + 2, 3).Value = ": " & Trim(TextBox9.Text)
        combobox161.Cells(xSatir + 3, 3).Value = ": " & Trim(TextBox10.Text)

        ' Totals fill four rows. Adding 5 leaves one blank row before the amount in words.
        xSatir = xSatir + 5
        KurusBilgi = TextBox10.Text.Replace(".", "")
        KurusBilgi = KurusBilgi.Replace(",", "")
        ' Only separators are stripped, so the last two digits are read as kuruş and the rest as
        ' lira. For example, "1.234,56" becomes "123456", giving 56 and 1234. The total needs at
        ' least two digits, or Substring throws.
        TamSayi = KurusBilgi.Substring(Len(KurusBilgi) - 2, 2)
        KurusBilgi = KurusBilgi.Substring(0, Len(KurusBilgi) - 2)

        combobox161.Cells(xSatir, 1).Value = "Yukarıda " & DataGridView1.Rows.Count & " kalem ve #" & Oku(KurusBilgi) & "LİRA" & Oku(TamSayi) & "KURUŞ# kıymetindeki eşya"
        combobox161.Cells(xSatir + 1, 1).Value = Trim(UnvaniTextBox.Text) & " Firmasından teslim alınmıştır."

        ' This leaves two blank rows below the supplier line. The date goes in the row just above
        ' "Ambar Memuru".
        xSatir = xSatir + 4

        combobox161.Cells(xSatir, 1).Value = "Komisyon"
        combobox161.Cells(xSatir, 4).Value = "Üye"
        combobox161.Cells(xSatir, 8).Value = "Ambar Memuru"
        ' Form1.KurumDataGridView must have at least one row, or this throws.
        combobox161.Cells(xSatir + 1, 8).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(7).Value)
        combobox161.Cells(xSatir - 1, 8).Value = FormatDateTime(Today.Date, 2)

        ExcelBekle.Visible = False
        combobox161.Visible = True
        GC.Collect()
    End Sub


End Class
