''' <summary>
''' Builds an Excel report of food-sample retention and destruction records for each record between
''' two chosen dates. On load it prefills signatory names from the first row of Form1's institution
''' grid and sets the default hold period. The button handler then loads the records for the date
''' range. For each record it loads the dishes and writes two tables to a new workbook: one for the
''' day the sample was taken and one for the day it was destroyed. Three row counters, one per meal
''' column, track where the next dish goes, and their maximum decides where each following block
''' starts. Excel is made visible only after every record is written.
''' </summary>
Public Class Form47
    Private Sub Form47_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
        ' The hold period is in days: the report adds it to the sample date for the destruction
        ' date and multiplies it by 24 for the hour count in the closing text.
        NumericUpDown1.Value = 3 'varsayilan imha suresi deger atama

        'ASCI - HEMŞIRE - AMBARMEMURU - MUDURYRD - MUDUR
        TextBox1.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(6).Value)
        TextBox2.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(7).Value)
        TextBox4.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(9).Value)
        TextBox5.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(5).Value)
    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Dim tabeleno, satirsayisi As Integer
        Dim ksatir, osatir, asatir As Integer 'KAHVALTI ORYA AKSAM SATIR
        Dim yemekadi As String
        Dim soa As String


        ' Fills tabela_kisiler with the records whose dates lie between the two pickers, passing
        ' the pickers' text; the empty check below reads the grid, so it depends on the grid
        ' showing the rows just filled.
        Tabela_kisilerTableAdapter.Tarihlerarasi_Tabelalar(Vt02DataSet.tabela_kisiler, DateTimePicker1.Text, DateTimePicker2.Text)

        If Tabela_kisilerDataGridView.Rows.Count = 0 Then
            MsgBox("          Secilen Tarihler Arasi Hicbir Yemek Tabelasi Bulunamadi", , "Liste Bos")
            Exit Sub
        End If

        ' All three counters start at row 4 because rows 1 and 2 hold the merged title lines and
        ' row 3 is left blank; each counter is the next free row in its own meal column (A, B or
        ' C).
        ksatir = 4
        osatir = 4
        asatir = 4

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim ExcelUygulamasi As Object
        Dim ExcelCalismaKitabi As Object
        Dim ExcelCalismaSayfasi As Object
        ' Late-bound through CreateObject and Object variables, so every Excel member below is
        ' resolved at run time, and a misspelt member fails only when that line runs.
        ExcelUygulamasi = CreateObject("Excel.Application")

        ExcelCalismaKitabi = ExcelUygulamasi.Workbooks.Add
        ExcelCalismaSayfasi = ExcelCalismaKitabi.Worksheets(1)

        ExcelUygulamasi.Columns("A").columnwidth = 28 '"yemek öğünleri" sütununun genişliği
        ExcelUygulamasi.Columns("B").columnwidth = 28 'yemek isimleri sütununun genişliği
        ExcelUygulamasi.Columns("C").columnwidth = 28 'soa sütununun genişliği
        ExcelUygulamasi.Cells(1, 1).horizontalAlignment = 3

        ExcelUygulamasi.Range(ExcelUygulamasi.Cells(1, 1), ExcelUygulamasi.Cells(1, 3)).Merge() 'Bu hücre seçilen hücre aralığıyla maertiallanacaklar
        ExcelUygulamasi.Cells(1, 1).Font.Bold = True 'Bu hücrde yazılanlar kalın yapılacak
        ExcelUygulamasi.Cells(1, 1).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(0).Value)

        ExcelUygulamasi.Cells(2, 1).horizontalAlignment = 3
        ExcelUygulamasi.Range(ExcelUygulamasi.Cells(2, 1), ExcelUygulamasi.Cells(2, 3)).Merge() 'Bu hücre seçilen hücre aralığıyla maertiallanacaklar
        ExcelUygulamasi.Cells(2, 1).Font.Bold = True 'Bu hücrde yazılanlar kalın yapılacak
        ExcelUygulamasi.Cells(2, 1).Value = "GÜNLÜK YEMEK NUMUNESİ SAKLAMA VE İMHA TUTANAĞI"

        ' Each record produces two stacked blocks plus a signature area. Traced from row 4 with 2
        ' breakfast, 3 lunch and 1 dinner dish: date on row 4, header on 5, meal names on 6,
        ' dishes from 7, bordered rows 5 to 9, text on 10 and 11, and the destruction block from
        ' 13.
        For i = 0 To Tabela_kisilerDataGridView.Rows.Count - 1
            ' Reloads tabela_yemekler with the dishes of this record, keyed on its first cell;
            ' both inner loops below read that dish grid, so this must run before them.
            Tabela_yemeklerTableAdapter.Bul(Vt02DataSet.tabela_yemekler, Trim(Tabela_kisilerDataGridView.Rows(i).Cells(0).Value))

            ExcelUygulamasi.Cells(ksatir, 1).Value = "Yemek Orneginin Konuldugu Tarih: " & CDate(Tabela_kisilerDataGridView.Rows(i).Cells(1).Value)

            ExcelUygulamasi.Cells(ksatir + 1, 1).horizontalAlignment = 3
            ExcelUygulamasi.Range(ExcelUygulamasi.Cells(ksatir + 1, 1), ExcelUygulamasi.Cells(ksatir + 1, 3)).Merge() 'Bu hücre seçilen hücre aralığıyla maertiallanacaklar
            satirsayisi = ksatir + 1
            ExcelUygulamasi.Cells(satirsayisi, 1).Value = "Öğün ve Yemek İsimleri"
            ExcelUygulamasi.Cells(satirsayisi + 1, 1).Value = "Sabah"
            ExcelUygulamasi.Cells(satirsayisi + 1, 2).Value = "Öğle"
            ExcelUygulamasi.Cells(satirsayisi + 1, 3).Value = "Akşam"

            ' Skips past the date, header and meal-name rows so dishes start three rows below the
            ' date line, for example row 7 for the first record.
            ksatir = ksatir + 3
            osatir = osatir + 3
            asatir = asatir + 3

            For Z = 0 To Tabela_yemeklerDataGridView.Rows.Count - 1
                soa = Trim(Tabela_yemeklerDataGridView.Rows(Z).Cells(2).Value)
                yemekadi = Trim(Tabela_yemeklerDataGridView.Rows(Z).Cells(1).Value)

                ' Cell 2 holds the meal code: S goes to column A, O to B and A to C; any other
                ' code is ignored and moves no counter.
                If soa = "S" Then
                    ExcelUygulamasi.Cells(ksatir, 1).Value = yemekadi
                    ksatir += 1
                End If

                If soa = "O" Then
                    ExcelUygulamasi.Cells(osatir, 2).Value = yemekadi
                    osatir += 1
                End If

                If soa = "A" Then
                    ExcelUygulamasi.Cells(asatir, 3).Value = yemekadi
                    asatir += 1
                End If
            Next
            ' Picks the largest counter, which is the first row below the longest meal column; on
            ' a tie several branches assign the same value. With 9, 10 and 8 it is 10. If the
            ' record has no dishes, all three counters stay equal and the bordered area is just
            ' the header and meal-name rows.
            If ksatir >= osatir And ksatir >= (asatir) Then
                tabeleno = ksatir
            End If
            If osatir >= ksatir And osatir >= (asatir) Then
                tabeleno = osatir
            End If
            If asatir >= ksatir And asatir >= (osatir) Then
                tabeleno = asatir
            End If

            ' Borders run from the merged header row to the last dish row of the longest column,
            ' so they include the empty cells of shorter columns.
            ExcelUygulamasi.Range(ExcelUygulamasi.Cells(satirsayisi, 1), ExcelUygulamasi.Cells(tabeleno - 1, 3)).Select()  'Bu hücre seçilen hücre aralığıyla maertiallanacaklar
            ExcelUygulamasi.Selection.Borders.Color = 0L 'Hücre çizgi rengini siyah yaptım.

            ExcelUygulamasi.Cells(tabeleno, 1).Value _
                = "Yukarıda adı geçen yemekler, öğrenci sağlığı açısından herhangi bir tehlikesi olup olmadığının"
            ExcelUygulamasi.Cells(tabeleno + 1, 1).Value _
                = "tespiti için numune olarak alınmıştır. İş bu tutanak tarafımızdan imza altına alınmıştır."

            ' Leaves one blank row after the two text lines and restarts all counters at the same
            ' row for the destruction block, row 13 in the trace above.
            tabeleno = tabeleno + 3
            ksatir = tabeleno
            osatir = tabeleno
            asatir = tabeleno

            ExcelUygulamasi.Cells(ksatir, 1).Value = "Yemek Orneginin İmha Edildiği Tarih: " _
                & CDate(Tabela_kisilerDataGridView.Rows(i).Cells(1).Value).AddDays(NumericUpDown1.Value)
            ExcelUygulamasi.Cells(ksatir + 1, 1).horizontalAlignment = 3
            ExcelUygulamasi.Range(ExcelUygulamasi.Cells(ksatir + 1, 1), ExcelUygulamasi.Cells(ksatir + 1, 3)).Merge() 'Bu hücre seçilen hücre aralığıyla maertiallanacaklar
            satirsayisi = ksatir + 1
            ExcelUygulamasi.Cells(satirsayisi, 1).Value = "Öğün ve Yemek İsimleri"
            ExcelUygulamasi.Cells(satirsayisi + 1, 1).Value = "Sabah"
            ExcelUygulamasi.Cells(satirsayisi + 1, 2).Value = "Öğle"
            ExcelUygulamasi.Cells(satirsayisi + 1, 3).Value = "Akşam"

            ksatir = ksatir + 3
            osatir = osatir + 3
            asatir = asatir + 3

            For Z = 0 To Tabela_yemeklerDataGridView.Rows.Count - 1
                soa = Trim(Tabela_yemeklerDataGridView.Rows(Z).Cells(2).Value)
                yemekadi = Trim(Tabela_yemeklerDataGridView.Rows(Z).Cells(1).Value)

                If soa = "S" Then
                    ExcelUygulamasi.Cells(ksatir, 1).Value = yemekadi
                    ksatir += 1
                End If

                If soa = "O" Then
                    ExcelUygulamasi.Cells(osatir, 2).Value = yemekadi
                    osatir += 1
                End If

                If soa = "A" Then
                    ExcelUygulamasi.Cells(asatir, 3).Value = yemekadi
                    asatir += 1
                End If
            Next
            If ksatir >= osatir And ksatir >= (asatir) Then
                tabeleno = ksatir
            End If
            If osatir >= ksatir And osatir >= (asatir) Then
                tabeleno = osatir
            End If
            If asatir >= ksatir And asatir >= (osatir) Then
                tabeleno = asatir
            End If

            ExcelUygulamasi.Range(ExcelUygulamasi.Cells(satirsayisi, 1), ExcelUygulamasi.Cells(tabeleno - 1, 3)).Select()  'Bu hücre seçilen hücre aralığıyla maertiallanacaklar
            ExcelUygulamasi.Selection.Borders.Color = 0L 'Hücre çizgi rengini siyah yaptım.

            ExcelUygulamasi.Cells(tabeleno, 1).Value _
                = "Yukarıda adı geçen yemeklerin, öğrenci sağlığı açısından herhangi bir tehlikesinin olmadığı tespit"
            ExcelUygulamasi.Cells(tabeleno + 1, 1).Value _
                = "edilmiş olup, numune bekletilmesi gereken " & CStr((NumericUpDown1.Value) * (24)) & " saatin sonunda imha edilmiştir."

            ExcelUygulamasi.Cells(tabeleno + 2, 1).Value _
                = "İş bu tutanak tarafımızdan imza altına alınmıştır."

            ' Leaves one blank row after the three text lines. In the trace, the destruction
            ' block's dishes end so that the text sits on rows 19 to 21, names go to row 23,
            ' titles to 24, the second name row to 26 and its titles to 27.
            tabeleno = tabeleno + 4
            ExcelUygulamasi.Cells(tabeleno, 1).Value = Trim(TextBox1.Text)
            ExcelUygulamasi.Cells(tabeleno, 2).Value = Trim(TextBox2.Text)
            ' TextBox3 is not prefilled on load, so this cell holds only what the user typed.
            ExcelUygulamasi.Cells(tabeleno, 3).Value = Trim(TextBox3.Text)

            ExcelUygulamasi.Cells(tabeleno + 1, 1).Value = "Müdür Yardımcısı"
            ExcelUygulamasi.Cells(tabeleno + 1, 2).Value = "Ambar Memuru"
            ExcelUygulamasi.Cells(tabeleno + 1, 3).Value = "Hemşire"

            ExcelUygulamasi.Cells(tabeleno + 3, 1).Value = Trim(TextBox4.Text)
            ExcelUygulamasi.Cells(tabeleno + 4, 1).Value = "Aşçı"
            ExcelUygulamasi.Cells(tabeleno + 3, 3).Value = Trim(TextBox5.Text)
            ExcelUygulamasi.Cells(tabeleno + 4, 3).Value = "Okul Müdürü"

            ' Centres the whole five-row signature area, including the middle column that the
            ' lower rows leave empty.
            ExcelUygulamasi.Range(ExcelUygulamasi.Cells(tabeleno, 1), ExcelUygulamasi.Cells(tabeleno + 4, 3)).Select()
            ExcelUygulamasi.Selection.horizontalAlignment = 3

            ' The next record starts after one blank row below the last title row, at row 29 in
            ' the trace.
            tabeleno = tabeleno + 6
            'yenelerdegerler
            ksatir = tabeleno
            osatir = tabeleno
            asatir = tabeleno

        Next

        ExcelBekle.Visible = False

        ' The workbook is not saved here; showing Excel hands it to the user to review or save.
        ExcelUygulamasi.Visible = True
        GC.Collect()
    End Sub
End Class
