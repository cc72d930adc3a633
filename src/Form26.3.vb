' Builds a stock-issue report in a new Excel workbook through late-bound COM automation when
' Button10 is clicked. The report has a centred title, a framed header block filled from the text
' boxes, an item table copied from DataGridView1, a totals block and a signature area. The row
' cursor satir moves down through each section in order, so every block is placed relative to
' where the one before it ended, and eskisatir keeps the table's first row for the border range.
' Excel is made visible at the end and left open for the user.
Partial Public Class Form26
    Inherits System.Windows.Forms.Form


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Returning here means no Excel instance is started for an empty grid, so the later
        ' row-count check always passes.
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim i As Integer

        Dim kitap As Object
        Dim uyg As Object
        Dim sheet1 As Object

        ' Row cursor; the header block starts at row 5 because rows 2–4 hold the title lines.
        Dim satir As Integer = 5

        ' Shown and refreshed so the wait label paints before the blocking COM calls begin.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()


        ' CreateObject throws if no Excel ProgID is registered on the machine.
        uyg = CreateObject("Excel.Application")
        kitap = uyg.Workbooks.Add()

        'sheet1 TABLOSU
        sheet1 = kitap.Worksheets(1)
        ' Columns are set through the application, so they apply to the active sheet, which is the
        ' sheet of the workbook just added; the narrow D and H columns act as spacers.
        uyg.Columns("D").columnwidth = (1)
        uyg.Columns("F").columnwidth = (10)
        uyg.Columns("G").columnwidth = (10)
        uyg.Columns("H").columnwidth = (1)
        uyg.Columns("I").columnwidth = (10)
        uyg.Columns("K").columnwidth = (3)
        uyg.Cells(2, 1).horizontalAlignment = 3
        uyg.Range(uyg.Cells(2, 1), uyg.Cells(2, 11)).Merge()


        uyg.Cells(2, 1).Font.Bold = True
        ' Takes the first cell of the first row of Form1's grid, so that grid must already hold at
        ' least one row.
        uyg.Cells(2, 1).Value = Form1.KurumDataGridView.Rows(0).Cells(0).Value

        uyg.Cells(3, 1).horizontalAlignment = 3
        uyg.Range(uyg.Cells(3, 1), uyg.Cells(3, 11)).Merge()
        ' TextBox8 is used again at the statement line further down.
        uyg.Cells(3, 1).Value = Trim(TextBox8.Text) + " TARİHLİ MÜZEKKEREYLE MAL ÇIKIŞ LİSTESİ"

        uyg.Cells(4, 1).Value = "Müzekkere Bilgileri"

        ' Every header row follows the same layout: the label is merged over A:C and the value
        ' over D:G.
        uyg.Range(uyg.Cells(satir, 1), uyg.Cells(satir, 3)).Merge()
        uyg.Cells(satir, 1).Value = "MÜESSESE ADI"
        uyg.Range(uyg.Cells(satir, 4), uyg.Cells(satir, 7)).Merge()
        uyg.Cells(satir, 4).Value = Trim(TextBox1.Text)


        satir = satir + 1
        '-------------------------------------
        uyg.Range(uyg.Cells(satir, 1), uyg.Cells(satir, 3)).Merge()
        uyg.Cells(satir, 1).Value = "ÇIKILAN YER"
        uyg.Range(uyg.Cells(satir, 4), uyg.Cells(satir, 7)).Merge()
        uyg.Cells(satir, 4).Value = Trim(TextBox3.Text)

        satir = satir + 1
        '-------------------------------------
        uyg.Range(uyg.Cells(satir, 1), uyg.Cells(satir, 3)).Merge()
        uyg.Cells(satir, 1).Value = "TESLİM ALAN"
        uyg.Range(uyg.Cells(satir, 4), uyg.Cells(satir, 7)).Merge()
        uyg.Cells(satir, 4).Value = Trim(TextBox4.Text)

        satir = satir + 1
        '-------------------------------------
        uyg.Range(uyg.Cells(satir, 1), uyg.Cells(satir, 3)).Merge()
        uyg.Cells(satir, 1).Value = "BELGE NO"
        uyg.Range(uyg.Cells(satir, 4), uyg.Cells(satir, 7)).Merge()
        uyg.Cells(satir, 4).Value = Trim(TextBox2.Text)
        ' Text format keeps identifiers such as document numbers as typed rather than as numbers.
        uyg.Cells(satir, 4).NumberFormat = "@"
        satir = satir + 1
        '-------------------------------------
        uyg.Range(uyg.Cells(satir, 1), uyg.Cells(satir, 3)).Merge()
        uyg.Cells(satir, 1).Value = "CİLT NO"
        uyg.Range(uyg.Cells(satir, 4), uyg.Cells(satir, 7)).Merge()
        uyg.Cells(satir, 4).Value = Trim(TextBox5.Text)
        uyg.Cells(satir, 4).NumberFormat = "@"


        satir = satir + 1
        '-------------------------------------
        uyg.Range(uyg.Cells(satir, 1), uyg.Cells(satir, 3)).Merge()
        uyg.Cells(satir, 1).Value = "SIRA NO"
        uyg.Range(uyg.Cells(satir, 4), uyg.Cells(satir, 7)).Merge()
        uyg.Cells(satir, 4).Value = Trim(TextBox6.Text)
        uyg.Cells(satir, 4).NumberFormat = "@"

        '---------------------------------------

        uyg.Range(uyg.Cells(5, 1), uyg.Cells(satir, 7)).Select()

        ' Borders 7–10 are the left, top, bottom and right edges, so only the outer frame of
        ' A5:G10 is drawn, not inner lines.
        uyg.Selection.Borders(7).Weight = 3
        uyg.Selection.Borders(8).Weight = 3
        uyg.Selection.Borders(9).Weight = 3
        uyg.Selection.Borders(10).Weight = 3

        ' Leaves one blank row; with the header ending at row 10 the table title lands on row 12.
        satir = satir + 2

        uyg.Range(uyg.Cells(satir, 1), uyg.Cells(satir, 11)).Merge()
        uyg.Cells(satir, 1).Font.Bold = True
        uyg.Cells(satir, 1).horizontalAlignment = 3
        uyg.Cells(satir, 1).Value = "MÜZEKKERE İLE ÇIKILAN MALZEME DÖKÜMÜ"
        '----------------------------------------


        satir = satir + 1

        ' Stores the column-header row (13 in the running example) as the top of the bordered
        ' table.
        Dim eskisatir As Integer
        eskisatir = satir

        uyg.Range(uyg.Cells(satir, 1), uyg.Cells(satir, 3)).Merge()
        uyg.Cells(satir, 1).Font.Bold = True
        uyg.Cells(satir, 1).horizontalAlignment = 3
        uyg.Cells(satir, 1).Value = "Stok Adı"


        uyg.Range(uyg.Cells(satir, 4), uyg.Cells(satir, 5)).Merge()
        uyg.Cells(satir, 4).Font.Bold = True
        uyg.Cells(satir, 4).horizontalAlignment = 3
        uyg.Cells(satir, 4).Value = "Birimi"


        uyg.Cells(satir, 6).Font.Bold = True
        uyg.Cells(satir, 6).horizontalAlignment = 3
        uyg.Cells(satir, 6).Value = "Stok Miktarı"

        uyg.Range(uyg.Cells(satir, 7), uyg.Cells(satir, 8)).Merge()
        uyg.Cells(satir, 7).Font.Bold = True
        uyg.Cells(satir, 7).horizontalAlignment = 3
        uyg.Cells(satir, 7).Value = "Çıkılan Miktar"

        uyg.Cells(satir, 9).Font.Bold = True
        uyg.Cells(satir, 9).horizontalAlignment = 3
        uyg.Cells(satir, 9).Value = "Birim Fiyat"

        uyg.Range(uyg.Cells(satir, 10), uyg.Cells(satir, 11)).Merge()
        uyg.Cells(satir, 10).Font.Bold = True
        uyg.Cells(satir, 10).horizontalAlignment = 3
        uyg.Cells(satir, 10).Value = "Çıkış Tutarı"

        '---------------------------------------------
        satir = satir + 1


        ' Always true here because of the empty-grid exit at the start.
        If DataGridView1.Rows.Count > 0 Then
            For i = 0 To DataGridView1.Rows.Count - 1

                uyg.Range(uyg.Cells(satir, 1), uyg.Cells(satir, 3)).Merge()
                ' Grid cells 1–6 map to the report columns; cell 0 is not exported.
                uyg.Cells(satir, 1).Value = DataGridView1.Rows(i).Cells(1).Value

                uyg.Range(uyg.Cells(satir, 4), uyg.Cells(satir, 5)).Merge()
                uyg.Cells(satir, 4).Value = DataGridView1.Rows(i).Cells(2).Value

                uyg.Cells(satir, 6).Value = DataGridView1.Rows(i).Cells(3).Value


                uyg.Range(uyg.Cells(satir, 7), uyg.Cells(satir, 8)).Merge()

                uyg.Cells(satir, 7).NumberFormat = "@"
                ' CDbl throws on an empty or non-numeric cell. FormatNumber uses the current
                ' culture, and the text format keeps that string exactly, with 2 decimals for
                ' quantity and 6 for unit price.
                uyg.Cells(satir, 7).Value = FormatNumber(CDbl(DataGridView1.Rows(i).Cells(4).Value), 2)

                uyg.Cells(satir, 9).NumberFormat = "@"
                uyg.Cells(satir, 9).Value = FormatNumber(CDbl(DataGridView1.Rows(i).Cells(5).Value), 6)


                uyg.Range(uyg.Cells(satir, 10), uyg.Cells(satir, 11)).Merge()

                ' The amount is written unformatted, so Excel may parse it as a number.
                uyg.Cells(satir, 10).Value = DataGridView1.Rows(i).Cells(6).Value

                ' With 3 items starting at row 14, rows 14–16 are filled and satir ends at 17.
                satir = satir + 1


            Next


        End If


        'Form26 taki datagriddeki değerleri alan kısmındaki kod ta excele aktarılıyor


        '-----------------------------------


        uyg.Range(uyg.Cells(eskisatir, 1), uyg.Cells(satir - 1, 11)).Select()

        ' Draws every border of the table range in black, from eskisatir down to the last item row
        ' (13–16 in the example).
        uyg.Selection.Borders.Color = 0L

        ' Skips one row, so with 3 items the totals sit on rows 18 and 19.
        satir = satir + 1

        '---------------------------------------

        uyg.Range(uyg.Cells(satir, 3), uyg.Cells(satir, 7)).Merge()
        uyg.Cells(satir, 3).Value = "Genel Toplam"
        uyg.Cells(satir, 8).Value = ":"
        uyg.Range(uyg.Cells(satir, 9), uyg.Cells(satir, 11)).Merge()
        ' TextBox7 is written untrimmed with a currency suffix.
        uyg.Cells(satir, 9).Value = TextBox7.Text + " TL"

        uyg.Range(uyg.Cells(satir + 1, 3), uyg.Cells(satir + 1, 7)).Merge()
        uyg.Cells(satir + 1, 3).Value = "Kalem Miktarı"
        uyg.Cells(satir + 1, 8).Value = ":"
        uyg.Range(uyg.Cells(satir + 1, 9), uyg.Cells(satir + 1, 11)).Merge()
        ' The item count is the grid row count, matching the rows exported above.
        uyg.Cells(satir + 1, 9).Value = DataGridView1.Rows.Count & " Kalem"

        uyg.Range(uyg.Cells(satir, 1), uyg.Cells(satir + 1, 11)).Select()

        ' Frames the two totals rows as one block across A:K.
        uyg.Selection.Borders(7).Weight = 3
        uyg.Selection.Borders(8).Weight = 3
        uyg.Selection.Borders(9).Weight = 3
        uyg.Selection.Borders(10).Weight = 3
        '---------------------------------------
        satir = satir + 5
        '------------------------------------------------

        uyg.Cells(satir, 1).Value = "Yukarıda Dökümü Verilen Malzemelerin Depodan Çıkışı Yapılmıştır."
        '--------------------------------------------------

        satir = satir + 1

        ' The date text goes in column E on the row under the statement (row 24 in the example).
        uyg.Cells(satir, 5).Value = Trim(TextBox8.Text)

        satir = satir + 2

        uyg.Range(uyg.Cells(satir, 1), uyg.Cells(satir, 3)).Merge()
        uyg.Cells(satir, 1).horizontalAlignment = 3

        uyg.Cells(satir, 1).Value = "TESLİM EDEN"

        uyg.Range(uyg.Cells(satir + 1, 1), uyg.Cells(satir + 1, 3)).Merge()

        uyg.Cells(satir + 1, 1).horizontalAlignment = 3
        ' Left empty so a name can be written under "TESLİM EDEN" on the printout.
        uyg.Cells(satir + 1, 1).Value = ""


        uyg.Range(uyg.Cells(satir, 9), uyg.Cells(satir, 11)).Merge()

        uyg.Cells(satir, 9).horizontalAlignment = 3
        uyg.Cells(satir, 9).Value = "TESLİM ALAN"

        uyg.Range(uyg.Cells(satir + 1, 9), uyg.Cells(satir + 1, 11)).Merge()
        uyg.Cells(satir + 1, 9).horizontalAlignment = 3
        ' TextBox4 also fills the receiver row in the header, so both places show the same name.
        uyg.Cells(satir + 1, 9).Value = Trim(TextBox4.Text)


        satir = satir + 3
        ExcelBekle.Visible = False
        ' The workbook is neither saved nor closed; making Excel visible hands it over to the
        ' user.
        uyg.Visible = True
        GC.Collect()


    End Sub
End Class
