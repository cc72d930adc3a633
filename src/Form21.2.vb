' Builds a one-page Excel roll-call sheet for the daily meal board from the rows of DataGridView5,
' using late-bound COM calls on a new workbook. The click handler writes a title block, copies
' each grid row below a header row, and adds a total row taken from Label11 to Label13 and a
' rounded average. It then borders the table and appends a signature block. A wait indicator
' (ExcelBekle) stays visible while the sheet is filled and is hidden when Excel is shown.
Partial Public Class Form21
    Inherits System.Windows.Forms.Form


   Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Yemek Tabelasına Esas Yoklama Fişi Yazdırma İşlemi
        If DataGridView5.Rows.Count = 0 Then Exit Sub
        Dim Toplam As Decimal
        ExcelBekle.Visible = True : ExcelBekle.Refresh()
        Dim i, ToplamSatir, ilkSatir As Integer
        ' ToplamSatir is the running cursor for the next free row; it starts at 8 because rows 2
        ' to 7 hold the title, date and column headers.
        i = 0 : ToplamSatir = 8


        ' Declared As Object, so every Excel member is resolved at run time and a wrong member
        ' name fails only when the button is clicked.
        Dim xlApp As Object : Dim xlBook As Object : Dim xlSheet As Object
        xlApp = CreateObject("Excel.Application")   '//Excel Uygulaması başlatılıyor
        xlBook = xlApp.Workbooks.Add    '//Yeni bir sayfa oluşturuluyor
        xlSheet = xlBook.Worksheets(1)     'Yazdırılacak sayfa 1 seçiliyor.
        xlApp.Columns("A").columnwidth = 20
        xlApp.Columns("B").columnwidth = 10
        xlApp.Columns("C").columnwidth = 10
        xlApp.Columns("D").columnwidth = 10
        xlApp.Cells(2, 1).horizontalAlignment = 3

        xlApp.Range(xlApp.Cells(2, 1), xlApp.Cells(2, 4)).Merge()
        xlApp.Cells(2, 1).Font.Bold = True
        ' Reads the first cell of the first row in Form1's KurumDataGridView, so that grid must
        ' already hold at least one row.
        xlApp.Cells(2, 1).Value = Form1.KurumDataGridView.Rows(0).Cells(0).Value

        xlApp.Cells(3, 1).horizontalAlignment = 3

        xlApp.Range(xlApp.Cells(3, 1), xlApp.Cells(3, 4)).Merge()
        xlApp.Cells(3, 1).Font.Bold = True
        xlApp.Cells(3, 1).Value = "Günlük Yemek Tabelasına Esas Yoklama Fişi"

        xlApp.Cells(5, 2).Value = "Tarih: " & TextBox7.Text

        xlApp.Cells(7, 1).Value = "Tabela Mevcudu"
        xlApp.Cells(7, 1).Font.Bold = True
        xlApp.Cells(7, 1).horizontalAlignment = 3
        xlApp.Cells(7, 2).Value = "Sabah"
        xlApp.Cells(7, 2).Font.Bold = True
        xlApp.Cells(7, 2).horizontalAlignment = 3
        xlApp.Cells(7, 3).Value = "Öğle"
        xlApp.Cells(7, 3).Font.Bold = True
        xlApp.Cells(7, 3).horizontalAlignment = 3
        xlApp.Cells(7, 4).Value = "Akşam"
        xlApp.Cells(7, 4).Font.Bold = True
        xlApp.Cells(7, 4).horizontalAlignment = 3

        ' Each grid row fills columns A to D; for example, three rows fill sheet rows 8 to 10 and
        ' leave ToplamSatir at 11.
        For i = 0 To (DataGridView5.Rows.Count - 1)
            xlApp.Cells(ToplamSatir, 1).Value = DataGridView5.Rows(i).Cells(0).Value
            xlApp.Cells(ToplamSatir, 1).horizontalAlignment = 3

            xlApp.Cells(ToplamSatir, 2).Value = DataGridView5.Rows(i).Cells(1).Value
            xlApp.Cells(ToplamSatir, 2).horizontalAlignment = 3

            xlApp.Cells(ToplamSatir, 3).Value = DataGridView5.Rows(i).Cells(2).Value
            xlApp.Cells(ToplamSatir, 3).horizontalAlignment = 3

            xlApp.Cells(ToplamSatir, 4).Value = DataGridView5.Rows(i).Cells(3).Value
            xlApp.Cells(ToplamSatir, 4).horizontalAlignment = 3

            ToplamSatir = ToplamSatir + 1
        Next

        xlApp.Cells(ToplamSatir, 1).Value = "TOPLAM"
        xlApp.Cells(ToplamSatir, 1).horizontalAlignment = 3
        ' Totals are copied from the label texts rather than summed here, so they match the grid
        ' only if those labels are kept current.
        xlApp.Cells(ToplamSatir, 2).Value = Label11.Text
        xlApp.Cells(ToplamSatir, 2).horizontalAlignment = 3
        xlApp.Cells(ToplamSatir, 3).Value = Label12.Text
        xlApp.Cells(ToplamSatir, 3).horizontalAlignment = 3
        xlApp.Cells(ToplamSatir, 4).Value = Label13.Text
        xlApp.Cells(ToplamSatir, 4).horizontalAlignment = 3
        ToplamSatir = ToplamSatir + 1

        xlApp.Cells(ToplamSatir, 1).Value = "ORTALAMASI"
        xlApp.Cells(ToplamSatir, 1).horizontalAlignment = 3

        xlApp.Range(xlApp.Cells(ToplamSatir, 2), xlApp.Cells(ToplamSatir, 4)).Merge()
        xlApp.Cells(ToplamSatir, 2).horizontalAlignment = 3

        ' Val reads the leading number in each label and gives 0 for non-numeric text; for
        ' example, 10, 11 and 11 give 32 / 3 = 10.67, which rounds to 11.
        Toplam = (Val(Label11.Text) + Val(Label12.Text) + Val(Label13.Text)) / 3

        ' AwayFromZero rounds a .5 result up, so 10.5 is written as 11 in the merged B to D cell.
        xlApp.Cells(ToplamSatir, 2).Value = Math.Round(Toplam, 0, MidpointRounding.AwayFromZero)

        'Çerçeve kodlama
        xlApp.Range(xlApp.Cells(8, 1), xlApp.Cells(ToplamSatir, 4)).Select()
        ' The border covers only rows 8 through the average row, so the header row 7 stays
        ' unframed.
        xlApp.Selection.Borders.Color = 0L

        ToplamSatir = ToplamSatir + 3


        xlApp.Range(xlApp.Cells(ToplamSatir, 1), xlApp.Cells(ToplamSatir, 4)).Merge()
        xlApp.Cells(ToplamSatir, 1).horizontalAlignment = 3

        xlApp.Cells(ToplamSatir, 1).Value = "Yukarıdaki Mevcuda Göre Tabelanın Yapılması"


        ' With the average on row 12, the note goes on row 15, the name on 18, the title on 19 and
        ' the name again on 20.
        ToplamSatir = ToplamSatir + 3

        xlApp.Range(xlApp.Cells(ToplamSatir, 3), xlApp.Cells(ToplamSatir, 4)).Merge()
        xlApp.Cells(ToplamSatir, 3).horizontalAlignment = 3

        xlApp.Cells(ToplamSatir, 3).Value = Trim(TextBox4.Text)

        ToplamSatir = ToplamSatir + 1
        xlApp.Range(xlApp.Cells(ToplamSatir, 3), xlApp.Cells(ToplamSatir, 4)).Merge()
        xlApp.Cells(ToplamSatir, 3).horizontalAlignment = 3
        xlApp.Cells(ToplamSatir, 3).Value = "Müdür Yardımcısı"

        xlApp.Range(xlApp.Cells(ToplamSatir + 1, 3), xlApp.Cells(ToplamSatir + 1, 4)).Merge()
        xlApp.Cells(ToplamSatir + 1, 3).horizontalAlignment = 3
        xlApp.Cells(ToplamSatir + 1, 3).Value = Trim(TextBox4.Text)

        ' Excel is shown only after the sheet is complete, and the unsaved workbook is left open
        ' for the user.
        ExcelBekle.Visible = False : xlApp.Visible = True
        GC.Collect()
    End Sub

End Class
