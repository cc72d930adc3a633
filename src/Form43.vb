' Builds a date-range report of goods movements and opens it in a new Excel workbook.
' Button10_Click first checks that at least one output column (CheckBox5 to CheckBox17) and at
' least one movement type (CheckBox1 to CheckBox4) are ticked. It then fills four staging grids,
' one per movement type, by running table adapters and copying the rows their bound grids show.
' Every staging row holds thirteen values in a fixed order, and position k matches CheckBox(k+5)
' and the header order written to Excel. The Excel stage writes a title, writes the headers of the
' ticked columns on row 5, and adds one titled section per non-empty staging grid, with sayac
' tracking the next free sheet row.
Partial Public Class Form43
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Everything runs on the UI thread from start to end, so the form does not respond until Excel
    ''' is shown. Both checks exit before anything is cleared, so a rejected click leaves the
    ''' previous staging grids as they were.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        ' The column choice is checked first because with no column ticked, j would stay 1 below,
        ' and the title merge and date cell would then address column 0.
        If CheckBox5.Checked = False And CheckBox6.Checked = False And CheckBox7.Checked = False And CheckBox8.Checked = False And CheckBox9.Checked = False And CheckBox10.Checked = False And CheckBox11.Checked = False And CheckBox12.Checked = False And CheckBox13.Checked = False And CheckBox14.Checked = False And CheckBox15.Checked = False And CheckBox16.Checked = False And CheckBox17.Checked = False Then
            MsgBox("          Raporda Gosterilecek Sutunlardan Hicbirisini Secmemissiniz. Raporda Yer Almasini Istediginiz Sutunlardan En Az Bir Tanesini Isaretleyin.", MsgBoxStyle.OkOnly, "Sutun Secilmedi")
            Exit Sub
        End If
        ' At least one movement type must be ticked; otherwise every staging grid stays empty and
        ' the workbook would hold only the title and headers.
        If CheckBox1.Checked = False And CheckBox2.Checked = False And CheckBox3.Checked = False And CheckBox4.Checked = False Then
            MsgBox("          Raporda Gosterilecek Hicbir Giris veya Cikis Turu Secmemissiniz.", MsgBoxStyle.OkOnly, "Eksik Bilgi Secimi")
            Exit Sub
        End If
        ' ExcelBekle is shown and repainted at once because the work below does not return to the
        ' message loop, so the control would otherwise not appear until the method ends.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' The staging grids are emptied so that a second click rebuilds the report instead of
        ' appending to the rows of the previous one.
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        ' i walks source rows. j walks material rows and is later reused as the next Excel column.
        ' k is the staging cell index from 0 to 12, and l keeps the count of selected columns once
        ' the headers are written.
        Dim i, j, k, l As Integer
        Dim FirmaAdiCikilanYer As String
        Dim varis_bilgisi, admin_id As String
        Dim excel As Object
        Dim kitap As Object
        Dim sayfa As Object
        Dim sayac As Integer
        '' MAL GİRİŞLERİ
        If CheckBox1.Checked = True Then
            If FirmalarDataGridView.Rows.Count > 0 Then
                For i = 0 To FirmalarDataGridView.Rows.Count - 1
                    ' Only firms ticked in column 0 of FirmalarDataGridView are queried, and cell
                    ' 1 supplies the value passed to the adapter. With no firm ticked,
                    ' DataGridView1 stays empty and the incoming section is left out of the
                    ' workbook.
                    If FirmalarDataGridView.Rows(i).Cells(0).Value = True Then
                        varis_bilgisi = Trim(FirmalarDataGridView.Rows(i).Cells(1).Value)
                        ' The fill is repeated once per ticked firm, and the loop right after it
                        ' reads Mal_girisleriDataGridView, so it relies on that grid showing the
                        ' rows of the table just filled. The dates are passed as the pickers'
                        ' Text, so the query receives their displayed strings.
                        Mal_girisleriTableAdapter.Tarihlerarasi_Firma_Alimlari(Vt02DataSet.mal_girisleri, varis_bilgisi, DateTimePicker1.Text, DateTimePicker2.Text)
                        If Mal_girisleriDataGridView.Rows.Count > 0 Then
                            For j = 0 To Mal_girisleriDataGridView.Rows.Count - 1
                                ' Source cells are taken out of order (2, 3, 4, 14, 15, 17, 19,
                                ' 20, 22, 23, 24, 18) to fill positions 0 to 11, and position 12
                                ' gets the placeholder "---". The count and order must stay
                                ' aligned with the thirteen report columns, because the export
                                ' reads them by position only.
                                DataGridView1.Rows.Add(Trim(Mal_girisleriDataGridView.Rows(j).Cells(2).Value), Trim(Mal_girisleriDataGridView.Rows(j).Cells(3).Value), Trim(Mal_girisleriDataGridView.Rows(j).Cells(4).Value), Trim(Mal_girisleriDataGridView.Rows(j).Cells(14).Value), Trim(Mal_girisleriDataGridView.Rows(j).Cells(15).Value), Trim(Mal_girisleriDataGridView.Rows(j).Cells(17).Value), Trim(Mal_girisleriDataGridView.Rows(j).Cells(19).Value), Trim(Mal_girisleriDataGridView.Rows(j).Cells(20).Value), Trim(Mal_girisleriDataGridView.Rows(j).Cells(22).Value), Trim(Mal_girisleriDataGridView.Rows(j).Cells(23).Value), Trim(Mal_girisleriDataGridView.Rows(j).Cells(24).Value), Trim(Mal_girisleriDataGridView.Rows(j).Cells(18).Value), "---")
                            Next
                        End If
                    End If
                Next
            End If
        End If
        ' Sorting on position 2 runs after all firms are added, so rows from different firms end
        ' up in one shared order. The cells hold trimmed strings, so the order follows their text.
        DataGridView1.Sort(DataGridView1.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        '' MAL TABELASI ÇIKIŞLARI
        If CheckBox2.Checked = True Then
            ' Board records are fetched for the date range. For each one, cell 0 is the key passed
            ' to Bul for its material lines, and cell 1 is the place name repeated on every line
            ' of that record.
            Tabela_kisilerTableAdapter.Tarihlerarasi_Tabelalar(Vt02DataSet.tabela_kisiler, DateTimePicker1.Text, DateTimePicker2.Text)
            If Tabela_kisilerDataGridView.Rows.Count > 0 Then
                For i = 0 To Tabela_kisilerDataGridView.Rows.Count - 1
                    varis_bilgisi = Trim(Tabela_kisilerDataGridView.Rows(i).Cells(0).Value)
                    FirmaAdiCikilanYer = Trim(Tabela_kisilerDataGridView.Rows(i).Cells(1).Value)
                    Tabela_malzemelerTableAdapter.Bul(Vt02DataSet.tabela_malzemeler, varis_bilgisi)
                    If Tabela_malzemelerDataGridView.Rows.Count > 0 Then
                        For j = 0 To Tabela_malzemelerDataGridView.Rows.Count - 1
                            ' Positions with no counterpart in this source get "---" so that each
                            ' staging row still has thirteen values. The place name sits at
                            ' position 2, and material cells 2, 4, 3 and 5 fill positions 3, 4, 5
                            ' and 10.
                            DataGridView2.Rows.Add("---", "---", FirmaAdiCikilanYer, Trim(Tabela_malzemelerDataGridView.Rows(j).Cells(2).Value), Trim(Tabela_malzemelerDataGridView.Rows(j).Cells(4).Value), Trim(Tabela_malzemelerDataGridView.Rows(j).Cells(3).Value), "---", "---", "---", "---", Trim(Tabela_malzemelerDataGridView.Rows(j).Cells(5).Value), "---", "---")
                        Next
                    End If
                Next
            End If
        End If
        DataGridView2.Sort(DataGridView2.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        '' MÜZEKKERE İLE MAL ÇIKIŞLARI
        If CheckBox3.Checked = True Then
            ' This follows the same header-then-lines pattern as the board section. Each record's
            ' cell 0 keys Bul on its material lines, cell 5 gives the place name and cell 2 gives
            ' the value stored at position 0.
            Muzekkere_bilgilerTableAdapter.Tarihlerarasi_Muzekkereler(Vt02DataSet.muzekkere_bilgiler, DateTimePicker1.Text, DateTimePicker2.Text)
            If Muzekkere_bilgilerDataGridView.Rows.Count > 0 Then
                For i = 0 To Muzekkere_bilgilerDataGridView.Rows.Count - 1
                    varis_bilgisi = Trim(Muzekkere_bilgilerDataGridView.Rows(i).Cells(0).Value)
                    FirmaAdiCikilanYer = Trim(Muzekkere_bilgilerDataGridView.Rows(i).Cells(5).Value)
                    admin_id = Trim(Muzekkere_bilgilerDataGridView.Rows(i).Cells(2).Value)
                    Muzekkere_malzemelerTableAdapter.Bul(Vt02DataSet.muzekkere_malzemeler, varis_bilgisi)
                    If Muzekkere_malzemelerDataGridView.Rows.Count > 0 Then
                        For j = 0 To Muzekkere_malzemelerDataGridView.Rows.Count - 1
                            ' Position 1 comes from header row i (cell 4), not from the material
                            ' row, so every line of one record repeats it. Material cells 2, 3, 5,
                            ' 7, 6 and 8 fill positions 3, 4, 5, 10, 11 and 12.
                            DataGridView3.Rows.Add(admin_id, Trim(Muzekkere_bilgilerDataGridView.Rows(i).Cells(4).Value), FirmaAdiCikilanYer, Trim(Muzekkere_malzemelerDataGridView.Rows(j).Cells(2).Value), Trim(Muzekkere_malzemelerDataGridView.Rows(j).Cells(3).Value), Trim(Muzekkere_malzemelerDataGridView.Rows(j).Cells(5).Value), "---", "---", "---", "---", Trim(Muzekkere_malzemelerDataGridView.Rows(j).Cells(7).Value), Trim(Muzekkere_malzemelerDataGridView.Rows(j).Cells(6).Value), Trim(Muzekkere_malzemelerDataGridView.Rows(j).Cells(8).Value))
                        Next
                    End If
                Next
            End If
        End If
        ' Sorting by position 0 groups the lines by the value taken from header cell 2.
        DataGridView3.Sort(DataGridView3.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        '' ÇIKIŞ PUSULASI İLE MAL ÇIKIŞLARI
        If CheckBox4.Checked = True Then
            ' Pusula records follow the same layout as the muzekkere ones, except that position 0
            ' takes header cell 1 and position 1 takes header cell 3.
            Pusula_bilgilerTableAdapter.Tarihlerarasi_Pusulalar(Vt02DataSet.pusula_bilgiler, DateTimePicker1.Text, DateTimePicker2.Text)
            If Pusula_bilgilerDataGridView.Rows.Count > 0 Then
                For i = 0 To Pusula_bilgilerDataGridView.Rows.Count - 1
                    varis_bilgisi = Trim(Pusula_bilgilerDataGridView.Rows(i).Cells(0).Value)
                    FirmaAdiCikilanYer = Trim(Pusula_bilgilerDataGridView.Rows(i).Cells(5).Value)
                    admin_id = Trim(Pusula_bilgilerDataGridView.Rows(i).Cells(1).Value)
                    Pusula_malzemelerTableAdapter.Bul(Vt02DataSet.pusula_malzemeler, varis_bilgisi)
                    If Pusula_malzemelerDataGridView.Rows.Count > 0 Then
                        For j = 0 To Pusula_malzemelerDataGridView.Rows.Count - 1
                            ' These rows are built like the DataGridView3 rows, with material
                            ' cells 2, 3, 5, 7, 6 and 8 at positions 3, 4, 5, 10, 11 and 12.
                            DataGridView4.Rows.Add(admin_id, Trim(Pusula_bilgilerDataGridView.Rows(i).Cells(3).Value), FirmaAdiCikilanYer, Trim(Pusula_malzemelerDataGridView.Rows(j).Cells(2).Value), Trim(Pusula_malzemelerDataGridView.Rows(j).Cells(3).Value), Trim(Pusula_malzemelerDataGridView.Rows(j).Cells(5).Value), "---", "---", "---", "---", Trim(Pusula_malzemelerDataGridView.Rows(j).Cells(7).Value), Trim(Pusula_malzemelerDataGridView.Rows(j).Cells(6).Value), Trim(Pusula_malzemelerDataGridView.Rows(j).Cells(8).Value))
                        Next
                    End If
                Next
            End If
        End If
        DataGridView4.Sort(DataGridView4.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        '' EXCEL'E AKTARMA
        sayac = 6
        ' sayac starts at 6 because rows 2, 4 and 5 hold the title, the date and the column
        ' headers. Excel is started through late-bound COM, so every member call below is resolved
        ' at run time, and a misspelt member fails only when it is reached.
        excel = CreateObject("Excel.Application")
        kitap = excel.Workbooks.Add
        sayfa = kitap.Worksheets(1)
        ' Page setup goes through sayfa, while the writes below go through excel.Cells and
        ' excel.Columns, which act on the active sheet of the newly added workbook.
        sayfa.PageSetup.Orientation = 2
        ' j now counts Excel columns. Each ticked box writes its header at column j and advances
        ' it, so unticked boxes leave no gap; with CheckBox5, CheckBox8 and CheckBox10 ticked, the
        ' headers land in columns 1, 2 and 3 and j ends at 4.
        j = 1
        ' The header order here must match staging position k, from CheckBox5 at k = 0 up to
        ' CheckBox17 at k = 12, because the section loops below rely on the same order.
        If CheckBox5.Checked = True Then
            excel.Columns(j).columnwidth = 19
            excel.Cells(5, j).Value = "Firma Adı/Çıkılan Yer"
            j = j + 1
        End If
        If CheckBox6.Checked = True Then
            excel.Columns(j).columnwidth = 8
            excel.Cells(5, j).Value = "Belge No"
            j = j + 1
        End If
        If CheckBox7.Checked = True Then
            excel.Columns(j).columnwidth = 11
            excel.Cells(5, j).Value = "Belge Tarihi"
            j = j + 1
        End If
        If CheckBox8.Checked = True Then
            excel.Columns(j).columnwidth = 14
            excel.Cells(5, j).Value = "Malzeme Adı"
            j = j + 1
        End If
        If CheckBox9.Checked = True Then
            excel.Columns(j).columnwidth = 11
            excel.Cells(5, j).Value = "Birimi"
            j = j + 1
        End If
        If CheckBox10.Checked = True Then
            excel.Columns(j).columnwidth = 17
            excel.Cells(5, j).Value = "Alınan/Çıkılan Mik."
            j = j + 1
        End If
        If CheckBox11.Checked = True Then
            excel.Columns(j).columnwidth = 12
            excel.Cells(5, j).Value = "İskonto Yüzde"
            j = j + 1
        End If
        If CheckBox12.Checked = True Then
            excel.Columns(j).columnwidth = 12
            excel.Cells(5, j).Value = "İskonto Tutar"
            j = j + 1
        End If
        If CheckBox13.Checked = True Then
            excel.Columns(j).columnwidth = 12
            excel.Cells(5, j).Value = "KDV Yuzde"
            j = j + 1
        End If
        If CheckBox14.Checked = True Then
            excel.Columns(j).columnwidth = 12
            excel.Cells(5, j).Value = "KDV Tutar"
            j = j + 1
        End If
        If CheckBox15.Checked = True Then
            excel.Columns(j).columnwidth = 12
            excel.Cells(5, j).Value = "Toplam Tutar"
            j = j + 1
        End If
        If CheckBox16.Checked = True Then
            excel.Columns(j).columnwidth = 12
            excel.Cells(5, j).Value = "Birim Fiyat"
            j = j + 1
        End If
        If CheckBox17.Checked = True Then
            excel.Columns(j).columnwidth = 16
            excel.Cells(5, j).Value = "Açıklama"
            j = j + 1
        End If
        excel.Cells(2, 1).Font.Size = 14
        excel.Cells(2, 1).horizontalAlignment = 3
        ' The title is merged across columns 1 to j - 1, the number of selected columns; in the
        ' three-column example that is A2 to C2.
        excel.Range(excel.Cells(2, 1), excel.Cells(2, j - 1)).Merge()
        excel.Cells(2, 1).Font.Bold = True
        ' The title text is the first cell of the first row of Form1.KurumDataGridView, so that
        ' grid must have at least one row when the button is clicked.
        excel.Cells(2, 1).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(0).Value)
        ' The current date goes into the last selected column of row 4, above the rightmost
        ' header; with a single column it shares column 1 with the title.
        excel.Cells(4, j - 1).Value = "Tarih: " & Today.Date
        '' MAL GİRİŞLERİ KISMI
        l = j - 1
        ' The text format is applied before any value is written so that dates and amounts stay as
        ' the strings copied from the grids. The last-row bound is 9 plus all staging rows: data
        ' starts at row 6 and at most four title rows are added. For example, 3 incoming rows and
        ' 2 muzekkere rows end at row 12, against a bound of 14.
        excel.Range(excel.Cells(5, 1), excel.Cells(9 + DataGridView1.Rows.Count + DataGridView2.Rows.Count + DataGridView3.Rows.Count + DataGridView4.Rows.Count, l)).Select()
        excel.Selection.NumberFormat = "@"
        excel.Selection.WrapText = True
        ' Each section is written only when its staging grid has rows, so an unticked or empty
        ' movement type leaves no title row.
        If DataGridView1.Rows.Count > 0 Then
            ' The section title row is merged across the l selected columns, and sayac moves past
            ' it before the data rows are written.
            excel.Range(excel.Cells(sayac, 1), excel.Cells(sayac, l)).Merge()
            excel.Cells(sayac, 1).horizontalAlignment = 3
            excel.Cells(sayac, 1).Value = "MAL GİRİŞLERİ"
            sayac = sayac + 1
            For i = 0 To DataGridView1.Rows.Count - 1
                ' For every staging row, j restarts at the first Excel column and k at staging
                ' position 0. k advances after each check whether or not the box is ticked, while
                ' j advances only for ticked boxes. With CheckBox5 and CheckBox8 ticked, position
                ' 0 goes to column 1, position 3 goes to column 2, and the other eleven positions
                ' are skipped.
                j = 1
                k = 0
                If CheckBox5.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView1.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox6.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView1.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox7.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView1.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox8.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView1.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox9.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView1.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox10.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView1.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox11.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView1.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox12.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView1.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox13.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView1.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox14.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView1.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox15.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView1.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox16.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView1.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox17.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView1.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                ' There is one sheet row per staging row, and sayac carries over into the next
                ' section, so sections follow each other with no blank rows between them.
                sayac = sayac + 1
            Next
        End If
        '' TABELA ÇIKIŞLARI KISMI
        If DataGridView2.Rows.Count > 0 Then
            ' The title row is placed at whatever row the incoming section left; if that section
            ' was empty, this title takes row 6.
            excel.Range(excel.Cells(sayac, 1), excel.Cells(sayac, l)).Merge()
            excel.Cells(sayac, 1).horizontalAlignment = 3
            excel.Cells(sayac, 1).Value = "YEMEK TABELASI MAL ÇIKIŞLARI"
            sayac = sayac + 1
            For i = 0 To DataGridView2.Rows.Count - 1
                ' The same k sequence is used, so "---" appears in any ticked column that has no
                ' value in this source.
                j = 1
                k = 0
                If CheckBox5.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView2.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox6.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView2.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox7.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView2.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox8.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView2.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox9.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView2.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox10.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView2.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox11.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView2.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox12.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView2.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox13.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView2.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox14.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView2.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox15.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView2.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox16.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView2.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox17.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView2.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                sayac = sayac + 1
            Next
        End If
        '' MÜZEKKERE İLE MAL ÇIKIŞLARI KISMI
        If DataGridView3.Rows.Count > 0 Then
            ' This continues from the row left by the earlier sections and uses the same column
            ' mapping.
            excel.Range(excel.Cells(sayac, 1), excel.Cells(sayac, l)).Merge()
            excel.Cells(sayac, 1).horizontalAlignment = 3
            excel.Cells(sayac, 1).Value = "MÜZEKKERE İLE MAL ÇIKIŞLARI"
            sayac = sayac + 1
            For i = 0 To DataGridView3.Rows.Count - 1
                j = 1
                k = 0
                If CheckBox5.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView3.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox6.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView3.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox7.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView3.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox8.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView3.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox9.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView3.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox10.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView3.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox11.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView3.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox12.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView3.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox13.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView3.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox14.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView3.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox15.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView3.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox16.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView3.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox17.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView3.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                sayac = sayac + 1
            Next
        End If
        '' ÇIKIŞ PUSULALARI KISMI
        If DataGridView4.Rows.Count > 0 Then
            ' This is the last section; when it is the only non-empty grid, its title is on row 6
            ' and its data starts at row 7.
            excel.Range(excel.Cells(sayac, 1), excel.Cells(sayac, l)).Merge()
            excel.Cells(sayac, 1).horizontalAlignment = 3
            excel.Cells(sayac, 1).Value = "ÇIKIŞ PUSULASI İLE MAL ÇIKIŞLARI"
            sayac = sayac + 1
            For i = 0 To DataGridView4.Rows.Count - 1
                j = 1
                k = 0
                If CheckBox5.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView4.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox6.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView4.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox7.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView4.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox8.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView4.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox9.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView4.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox10.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView4.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox11.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView4.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox12.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView4.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox13.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView4.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox14.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView4.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox15.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView4.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox16.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView4.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                k = k + 1
                If CheckBox17.Checked = True Then
                    excel.Cells(sayac, j).Value = Trim(DataGridView4.Rows(i).Cells(k).Value)
                    j = j + 1
                End If
                sayac = sayac + 1
            Next
        End If
        ' sayac - 1 is the last row written, so the borders cover the header row and every
        ' section. When no staging grid has rows, sayac is still 6 and only header row 5 gets
        ' borders.
        excel.Range(excel.Cells(5, 1), excel.Cells(sayac - 1, l)).Select()
        excel.Selection.Borders.Color = &H0L
        ' The wait label is hidden and Excel is shown only after all writes, so the workbook
        ' appears complete. No Quit is called, so Excel stays running for the user.
        ExcelBekle.Visible = False
        excel.Visible = True
        GC.Collect()
    End Sub

End Class
