Public Class Form44

    Private Sub Form44_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
        TextBox1.Text = "GÜNLÜK YEMEK LİSTESİ"
        CheckBox1.Checked = True
    End Sub


    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Dim enBuyuk, sutun, Fsd, Foh, Fld, rec As Integer
        Dim ExcelApp As Object, xlItem As Object, xlItemx As Object
        Dim xcol, xrow As String

        ' Fills tabela_kisiler for the picked date range. The export then reads the grid bound to
        ' it row by row, so an empty grid stops here, before Excel is started.
        Tabela_kisilerTableAdapter.Tarihlerarasi_Tabelalar(Vt02DataSet.tabela_kisiler, DateTimePicker1.Text, DateTimePicker2.Text)
        If Tabela_kisilerDataGridView.Rows.Count = 0 Then
            MsgBox("          Secilen Tarihler Arasi Hicbir Yemek Tabelasi Bulunamadi", 0, "Liste Bos")
            Exit Sub
        End If

        ' Four row cursors all start at row 6, just under the header row 5: Fsd for the date in
        ' column 1, and Foh, Fld and sutun for columns 2, 3 and 4.
        Fsd = 6
        Foh = 6
        Fld = 6
        sutun = 6

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' Excel is driven through late-bound COM and stays hidden until every row is written.
        ExcelApp = CreateObject("Excel.Application")
        xlItem = ExcelApp.Workbooks.Add
        xlItemx = xlItem.Worksheets(1)

        With ExcelApp

            'sütun genişlikleri
            .Columns("A").columnwidth = 21
            .Columns("B").columnwidth = 21
            .Columns("C").columnwidth = 21
            .Columns("D").columnwidth = 21

            .Cells(1, 1).horizontalAlignment = 3

            .Range(.Cells(1, 1), .Cells(1, 4)).Merge()
            .Cells(1, 1).Font.Bold = True
            ' The title comes from the first cell of the first row of Form1's KurumDataGridView,
            ' so that grid must already hold a row.
            .Cells(1, 1).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(0).Value)

            .Cells(2, 1).horizontalAlignment = 3
            .Range(.Cells(2, 1), .Cells(2, 4)).Merge()
            .Cells(2, 1).Font.Bold = True
            .Cells(2, 1).Value = Trim(TextBox1.Text)

            .Cells(3, 1).Value = "Tarih Aralığı : " & CDate(DateTimePicker1.Text) & " - " & CDate(DateTimePicker2.Text)

            .Cells(5, 1).Value = "TARİH"
            .Cells(5, 2).Value = "KAHVALTI"
            .Cells(5, 3).Value = "ÖĞLE"
            .Cells(5, 4).Value = "AKŞAM"

            .Range(.Cells(5, 1), .Cells(5, 4)).Select()
            ' Border index 9 is the bottom edge, which underlines the header row.
            .Selection.Borders(9).Weight = 3

            For rec = 0 To Tabela_kisilerDataGridView.Rows.Count - 1

                .Cells(Fsd, 1).Value() = CDate(Tabela_kisilerDataGridView.Rows(rec).Cells(1).Value)

                If CheckBox1.Checked = True Then
                    .Cells(Fsd + 1, 1).Value() = Trim(Tabela_kisilerDataGridView.Rows(rec).Cells(3).Value)
                End If

                ' Reloads tabela_yemekler for this record's key from column 0, so the inner loop
                ' reads only this record's items.
                Tabela_yemeklerTableAdapter.Bul(Vt02DataSet.tabela_yemekler, Trim(Tabela_kisilerDataGridView.Rows(rec).Cells(0).Value))

                For UzunlukO = 0 To Tabela_yemeklerDataGridView.Rows.Count - 1

                    xcol = Trim(Tabela_yemeklerDataGridView.Rows(UzunlukO).Cells(2).Value)
                    xrow = Trim(Tabela_yemeklerDataGridView.Rows(UzunlukO).Cells(1).Value)

                    ' Cell 2 of each item picks its column and cell 1 gives its text. Each tag
                    ' moves its own cursor down one row, so the three columns grow independently.
                    ' Any other tag is skipped.
                    If xcol = "S" Then
                        .Cells(Foh, 2).Value() = xrow
                        Foh = Foh + 1
                    End If

                    If xcol = "O" Then
                        .Cells(Fld, 3).Value() = xrow
                        Fld = Fld + 1
                    End If

                    If xcol = "A" Then
                        .Cells(sutun, 4).Value() = xrow
                        sutun = sutun + 1
                    End If

                Next

                ' enBuyuk becomes the first free row below all three columns, and is at least
                ' Fsd+1, or Fsd+2 when the name line is shown. Example: Fsd 6 with three "S", one
                ' "O" and no "A" items gives Foh 9, Fld 7 and sutun 6, so enBuyuk is 9 and the
                ' block spans rows 6 to 8.
                If (Foh >= Fld And Foh >= sutun) Then
                    enBuyuk = Foh
                End If

                If (Fld >= Foh And Fld >= sutun) Then
                    enBuyuk = Fld
                End If

                If (sutun >= Foh And sutun >= Fld) Then
                    enBuyuk = sutun
                End If

                If (Fsd + 2 > enBuyuk And CheckBox1.Checked = True) Then
                    enBuyuk = Fsd + 2
                End If

                If (Fsd + 1 > enBuyuk) Then
                    enBuyuk = Fsd + 1
                End If

                .Range(.Cells(Fsd, 1), .Cells(enBuyuk - 1, 4)).Select()
                .Selection.Borders(9).Weight = 3

                ' Every cursor jumps to enBuyuk, so the next record starts below this record's
                ' tallest column.
                Fsd = enBuyuk
                Foh = enBuyuk
                Fld = enBuyuk
                sutun = enBuyuk

            Next

            ' Wrapping covers rows 6 through the last record's enBuyuk.
            .Range(.Cells(6, 1), .Cells(enBuyuk, 4)).Select()
            .Selection.WrapText = True

            ExcelBekle.Visible = False
            .Visible = True

        End With
        
        GC.Collect()
    End Sub
End Class
