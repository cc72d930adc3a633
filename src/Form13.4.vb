' Exports the invoice on this form to a new, visible Excel workbook through late-bound COM
' automation. The click handler writes a header block from the form's text boxes and date picker,
' then one sheet row per grid row and a totals block. It then writes a sentence built from the
' grand total, split into its whole and fractional parts and passed to Oku, and a signature block.
' A running row counter places every section below the data rows, so the layout grows with the
' grid's row count.
Imports System.Data.SqlClient


Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' An empty grid ends the handler before Excel is started, so no empty workbook is opened.
        If DataGridView1.Rows.Count = 0 Then Exit Sub


        Dim i As Integer, Kurus As String, Lira As String, ObjeExcel, ObjeKitap, ObjeSayfa As Object, sonuc As String


        Dim DevirSatir As Integer = 7
        ' The label is shown and repainted before the slow COM calls, because the UI thread stays
        ' blocked until the handler returns.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ObjeExcel = CreateObject("Excel.Application")
        ObjeKitap = ObjeExcel.Workbooks.Add
        ObjeSayfa = ObjeKitap.Worksheets(1)
        ObjeExcel.Columns("A").columnwidth = 11
        ObjeExcel.Columns("B").columnwidth = 16
        ObjeExcel.Columns("C").columnwidth = 7
        ObjeExcel.Columns("D").columnwidth = 8
        ObjeExcel.Columns("E").columnwidth = 9
        ObjeExcel.Columns("F").columnwidth = 8
        ObjeExcel.Columns("G").columnwidth = 11
        ObjeExcel.Columns("H").columnwidth = 10
        ObjeExcel.Columns("I").columnwidth = 11
        ObjeExcel.Cells(2, 1).horizontalAlignment = 3
        ' 1 Satır 1 Sütün
        ObjeExcel.Range(ObjeExcel.Cells(2, 1), ObjeExcel.Cells(2, 9)).Merge()
        ObjeExcel.Range("A2:A2").Select()
        ObjeExcel.Selection.Font.Bold = True
        ObjeExcel.Cells(2, 1).Value = "AYNİYAT ALINDISI"
        ObjeExcel.Cells(3, 1).Value = "Fatura Tarihi"
        ObjeExcel.Cells(4, 1).Value = "Fatura No"
        ObjeExcel.Cells(5, 1).Value = "Dairesi"

        ObjeExcel.Cells(3, 2).Value = ": " & DateTimePicker4.Text
        ObjeExcel.Cells(4, 2).Value = ": " & Trim(TextBox3.Text)
        ObjeExcel.Cells(5, 2).Value = ": " & Form1.Label3.Text

        ObjeExcel.Cells(3, 8).Value = "Cilt No"
        ObjeExcel.Cells(4, 8).Value = "Sira No"
        ObjeExcel.Cells(5, 8).Value = "Belge No"

        ObjeExcel.Cells(3, 9).Value = ": " & Trim(TextBox4.Text)
        ObjeExcel.Cells(4, 9).Value = ": " & Trim(TextBox5.Text)
        ObjeExcel.Cells(5, 9).Value = ": " & Trim(TextBox1.Text)

        ObjeExcel.Cells(6, 1).Value = "STOK KODU"
        ObjeExcel.Cells(6, 2).Value = "STOK ADI"
        ObjeExcel.Cells(6, 3).Value = "BİRİM"
        ObjeExcel.Cells(6, 4).Value = "MİKTARI"
        ObjeExcel.Cells(6, 5).Value = "FİYATI"
        ObjeExcel.Cells(6, 6).Value = "İSKONTO"
        ObjeExcel.Cells(6, 7).Value = "TUTAR"
        ObjeExcel.Cells(6, 8).Value = "KDV"
        ObjeExcel.Cells(6, 9).Value = "TOPLAM TUTAR"

        ' Sınırların Rengi siyah
        ObjeExcel.Range(ObjeExcel.Cells(6, 1), ObjeExcel.Cells(DataGridView1.Rows.Count + 6, 9)).Select()
        ' The selected range runs from header row 6 to the last data row (row count plus 6), so
        ' borders and formats cover exactly the table.
        ObjeExcel.Selection.Borders.Color = 0L
        ' Text format stops Excel from reinterpreting the written strings, such as turning codes
        ' into numbers or dates.
        ObjeExcel.Selection.NumberFormat = "@" 'Text formatında ayarladık
        ObjeExcel.Selection.horizontalAlignment = 2
        ObjeExcel.Selection.WrapText = True

        ObjeExcel.Range(ObjeExcel.Cells(7, 4), ObjeExcel.Cells(DataGridView1.Rows.Count + 6, 9)).Select()
        ObjeExcel.Selection.horizontalAlignment = 4

        ' DevirSatir starts at 7, just below the header row, and grid columns 3, 6, 7 and 10 are
        ' not exported. With 3 grid rows the data fills rows 7 to 9 and the counter ends at 10.
        For i = 0 To DataGridView1.Rows.Count - 1
            ObjeExcel.Cells(DevirSatir, 1).Value = Trim(DataGridView1.Rows(i).Cells(0).Value)
            ObjeExcel.Cells(DevirSatir, 2).Value = Trim(DataGridView1.Rows(i).Cells(1).Value)
            ObjeExcel.Cells(DevirSatir, 3).Value = Trim(DataGridView1.Rows(i).Cells(2).Value)
            ObjeExcel.Cells(DevirSatir, 4).Value = Trim(DataGridView1.Rows(i).Cells(4).Value)
            ObjeExcel.Cells(DevirSatir, 5).Value = Trim(DataGridView1.Rows(i).Cells(5).Value)
            ObjeExcel.Cells(DevirSatir, 6).Value = Trim(DataGridView1.Rows(i).Cells(8).Value)
            ObjeExcel.Cells(DevirSatir, 7).Value = Trim(DataGridView1.Rows(i).Cells(9).Value)
            ObjeExcel.Cells(DevirSatir, 8).Value = Trim(DataGridView1.Rows(i).Cells(11).Value)
            ObjeExcel.Cells(DevirSatir, 9).Value = Trim(DataGridView1.Rows(i).Cells(12).Value)
            DevirSatir = DevirSatir + 1
        Next

        ' The totals take the four rows starting at the counter, which are rows 10 to 13 in the
        ' 3-row example.
        ObjeExcel.Cells(DevirSatir, 1).Value = "TOPLAM"
        ObjeExcel.Cells(DevirSatir + 1, 1).Value = "İSKONTO TOPLAMI"
        ObjeExcel.Cells(DevirSatir + 2, 1).Value = "KDV TOPLAMI"
        ObjeExcel.Cells(DevirSatir + 3, 1).Value = "GENEL TOPLAM"
        ObjeExcel.Cells(DevirSatir, 3).Value = ": " & Trim(TextBox6.Text)
        ObjeExcel.Cells(DevirSatir + 1, 3).Value = ": " & Trim(TextBox7.Text)
        ObjeExcel.Cells(DevirSatir + 2, 3).Value = ": " & Trim(TextBox9.Text)
        ObjeExcel.Cells(DevirSatir + 3, 3).Value = ": " & Trim(TextBox10.Text)


        ' Skipping five rows leaves a blank row after the totals, so the sentence lands on row 15
        ' in the example.
        DevirSatir = DevirSatir + 5

        ' For example, "30.000,00" becomes "3000000", giving Kurus "00" and Lira "30000". The
        ' split is only right when the text carries exactly two decimals, and fewer than two
        ' characters after stripping makes Substring throw.
        sonuc = TextBox10.Text.Replace(".", "") 'Önce 30.000,00 >  30000,00 Nokta Siler
        sonuc = sonuc.Replace(",", "") ' Sonra Virgülü Siler
        Kurus = sonuc.Substring(Len(sonuc) - 2, 2) ' Sağdan 2 Karakteri Yazıyor
        Lira = sonuc.Substring(0, Len(sonuc) - 2)

        ' The item count comes from the grid row count, and the Oku results for both parts sit
        ' between the # marks.
        ObjeExcel.Cells(DevirSatir, 1).Value = "Yukarıda " & DataGridView1.Rows.Count & " kalem ve #" & Oku(Lira) & "LİRA" & Oku(Kurus) & "KURUŞ# kıymetindeki eşya"
        ObjeExcel.Cells(DevirSatir + 1, 1).Value = FirmalarComboBox.Text & " Firmasından teslim alınmıştır."
        ' The signature captions go four rows lower, row 19 in the example. Today's date goes one
        ' row above them, and a name read from row 0 of the other form's grid goes one row below,
        ' so that grid must have a row.
        DevirSatir = DevirSatir + 4
        ObjeExcel.Cells(DevirSatir, 1).Value = "Komisyon"
        ObjeExcel.Cells(DevirSatir, 4).Value = "Üye"
        ObjeExcel.Cells(DevirSatir, 8).Value = "Ambar Memuru"
        ObjeExcel.Cells(DevirSatir + 1, 8).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(7).Value)
        ObjeExcel.Cells(DevirSatir - 1, 8).Value = FormatDateTime(Today.Date, DateFormat.ShortDate)


        ExcelBekle.Visible = False
        ' Excel is shown only after every cell is written, and the workbook is left open and
        ' unsaved for the user.
        ObjeExcel.Visible = True

        GC.Collect()
    End Sub


End Class
