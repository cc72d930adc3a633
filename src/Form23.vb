''' <summary>
''' Lets the user pick a record from the tabela_kisiler list and copies everything tied to it into
''' Form21 before closing itself. Loading fills that table and sorts the grid by its second column.
''' Button3 reads the selected row's code from the first column and runs four Bul lookups with it.
''' It then copies the header fields, the headcount rows with their totals, the dishes sorted into
''' three grids, the material rows and the stock rows into Form21. Form21 is cleared first so
''' nothing is appended to earlier data.
''' </summary>
Public Class Form23

    Private Sub Form23_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The wait indicator stays hidden until a transfer begins in Button3.
        ExcelBekle.Visible = False
        Me.Tabela_kisilerTableAdapter.Fill(Me.Vt02DataSet.tabela_kisiler)
        ' Sorting by the second column orders the list the user picks from; Button3 reads the key
        ' from the first column, so the sort does not affect which code is used.
        Tabela_kisilerDataGridView.Sort(Tabela_kisilerDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
    End Sub


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim j, toplam_kisi_sayisi, toplam_ogle_sayisi, toplam_aksam_sayisi As Integer
        Dim tabela_kodu As String

        ' With an empty list nothing is copied, but the form still closes at the end.
        If Tabela_kisilerDataGridView.Rows.Count > 0 Then
            ExcelBekle.Visible = True
            ' Refresh paints the indicator right away, because the work below runs on the UI
            ' thread and would otherwise block the repaint until it finished.
            ExcelBekle.Refresh()
            ' Clearing Form21 first matters because every grid below is filled with Rows.Add,
            ' which appends to existing rows.
            Form21.Temizle()  '/tum textbox bilgilerini bosalt
            ' The trimmed first-column value is the key for all four lookups below, and it is also
            ' stored in Form21.Secilen_Tabela_Kodu.
            tabela_kodu = Trim(Tabela_kisilerDataGridView.CurrentRow.Cells(0).Value)
            ' Each Bul call refills one dataset table for this code, and the loops below read
            ' those rows through the matching grids.
            Me.Tabela_kisi_sayilariTableAdapter.Bul(Me.Vt02DataSet.tabela_kisi_sayilari, tabela_kodu)
            Me.Tabela_malzemelerTableAdapter.Bul(Me.Vt02DataSet.tabela_malzemeler, tabela_kodu)
            Me.Tabela_yemeklerTableAdapter.Bul(Me.Vt02DataSet.tabela_yemekler, tabela_kodu)
            Me.Tabela_stoka_eklenecekTableAdapter.Bul(Me.Vt02DataSet.tabela_stoka_eklenecek, tabela_kodu)

            Form21.TextBox7.Text = Tabela_kisilerDataGridView.CurrentRow.Cells(1).Value
            Form21.TextBox1.Text = Trim(Tabela_kisilerDataGridView.CurrentRow.Cells(2).Value)
            Form21.TextBox2.Text = Trim(Tabela_kisilerDataGridView.CurrentRow.Cells(3).Value)
            Form21.TextBox3.Text = Trim(Tabela_kisilerDataGridView.CurrentRow.Cells(4).Value)
            Form21.TextBox4.Text = Trim(Tabela_kisilerDataGridView.CurrentRow.Cells(5).Value)
            Form21.TextBox5.Text = Trim(Tabela_kisilerDataGridView.CurrentRow.Cells(6).Value)
            Form21.TextBox6.Text = Trim(Tabela_kisilerDataGridView.CurrentRow.Cells(7).Value)

            Form21.Secilen_Tabela_Kodu = tabela_kodu
            If Tabela_kisi_sayilariDataGridView.Rows.Count > 0 Then
                toplam_aksam_sayisi = 0
                toplam_kisi_sayisi = 0
                toplam_ogle_sayisi = 0
                ' Columns 2, 3 and 4 are summed into Integers. For example, rows (10, 8, 6) and
                ' (5, 4, 3) give the labels 15, 12 and 9.
                For j = 0 To Tabela_kisi_sayilariDataGridView.Rows.Count - 1
                    Form21.DataGridView5.Rows.Add(Trim(Tabela_kisi_sayilariDataGridView.Rows(j).Cells(1).Value), Trim(Tabela_kisi_sayilariDataGridView.Rows(j).Cells(2).Value), Trim(Tabela_kisi_sayilariDataGridView.Rows(j).Cells(3).Value), Trim(Tabela_kisi_sayilariDataGridView.Rows(j).Cells(4).Value))
                    toplam_kisi_sayisi = toplam_kisi_sayisi + Tabela_kisi_sayilariDataGridView.Rows(j).Cells(2).Value
                    toplam_ogle_sayisi = toplam_ogle_sayisi + Tabela_kisi_sayilariDataGridView.Rows(j).Cells(3).Value
                    toplam_aksam_sayisi = toplam_aksam_sayisi + Tabela_kisi_sayilariDataGridView.Rows(j).Cells(4).Value
                Next
                Form21.Label11.Text = toplam_kisi_sayisi
                Form21.Label12.Text = toplam_ogle_sayisi
                Form21.Label13.Text = toplam_aksam_sayisi
            End If
            '//////////////////YEMEK MENUSU//////////////////////////////////////
            If Tabela_yemeklerDataGridView.Rows.Count > 0 Then
                For j = 0 To Tabela_yemeklerDataGridView.Rows.Count - 1
                    ' Each dish goes to one of three grids by its trimmed code "S", "O" or "A"; a
                    ' row with any other code is not copied anywhere.
                    If Trim(Tabela_yemeklerDataGridView.Rows(j).Cells(2).Value) = "S" Then
                        Form21.DataGridView2.Rows.Add(Tabela_yemeklerDataGridView.Rows(j).Cells(1).Value)
                    End If
                    If Trim(Tabela_yemeklerDataGridView.Rows(j).Cells(2).Value) = "O" Then
                        Form21.DataGridView3.Rows.Add(Tabela_yemeklerDataGridView.Rows(j).Cells(1).Value)
                    End If
                    If Trim(Tabela_yemeklerDataGridView.Rows(j).Cells(2).Value) = "A" Then
                        Form21.DataGridView4.Rows.Add(Tabela_yemeklerDataGridView.Rows(j).Cells(1).Value)
                    End If
                Next
            End If
            'MALZEME MIKTARLARI
            If Tabela_malzemelerDataGridView.Rows.Count > 0 Then
                For j = 0 To Tabela_malzemelerDataGridView.Rows.Count - 1
                    ' Each material row passes its columns 1 to 8, trimmed, into one row of
                    ' Form21's grid.
                    Form21.DataGridView1.Rows.Add(Trim(Tabela_malzemelerDataGridView.Rows(j).Cells(1).Value), Trim(Tabela_malzemelerDataGridView.Rows(j).Cells(2).Value), Trim(Tabela_malzemelerDataGridView.Rows(j).Cells(3).Value), Trim(Tabela_malzemelerDataGridView.Rows(j).Cells(4).Value), Trim(Tabela_malzemelerDataGridView.Rows(j).Cells(5).Value), Trim(Tabela_malzemelerDataGridView.Rows(j).Cells(6).Value), Trim(Tabela_malzemelerDataGridView.Rows(j).Cells(7).Value), Trim(Tabela_malzemelerDataGridView.Rows(j).Cells(8).Value))
                Next
            End If
            'STOKA GIDECEK OLANLAR
            If Tabela_stoka_eklenecekDataGridView.Rows.Count > 0 Then
                For j = 0 To Tabela_stoka_eklenecekDataGridView.Rows.Count - 1
                    Form21.DataGridView6.Rows.Add(Trim(Tabela_stoka_eklenecekDataGridView.Rows(j).Cells(1).Value), Trim(Tabela_stoka_eklenecekDataGridView.Rows(j).Cells(2).Value))
                Next
            End If
        End If
        ' These steps run whether or not anything was copied, so Button3 always closes the form.
        ExcelBekle.Visible = False
        Me.Close()
        Me.Dispose()
    End Sub
End Class
