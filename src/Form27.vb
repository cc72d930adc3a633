''' <summary>
''' Form27 loads the muzekkere_bilgiler records into a grid sorted ascending on column 5. Button3
''' copies the currently selected record into Form26. It first calls Form26.Temizle, then fills
''' Form26's text boxes from that row's cells. It fetches related stock rows and material rows by
''' the row's code and appends them to Form26's grids. Finally it writes the materials total and
''' closes itself.
''' </summary>
Public Class Form27

    Private Sub Form27_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
        Muzekkere_bilgilerTableAdapter.Fill(Vt02DataSet.muzekkere_bilgiler)
        Muzekkere_bilgilerDataGridView.Sort(Muzekkere_bilgilerDataGridView.Columns(5), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Muzekkere_bilgilerDataGridView.Rows.Count > 0 Then
            Dim k As Integer

            ' Refresh paints the wait label immediately, since the work below runs on the UI
            ' thread before the next normal repaint.
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()

            Form26.Temizle()

            ' Cell 0 of the selected row is the key; trimming it keeps padded values from breaking
            ' the two Bul lookups.
            Dim secilen_muzekkere_kodu As String = Trim(Muzekkere_bilgilerDataGridView.CurrentRow.Cells(0).Value)

            ' Both Bul calls filter by this code; the loops below read the results back through
            ' the matching grids, not the tables.
            Muzekkere_malzemelerTableAdapter.Bul(Vt02DataSet.muzekkere_malzemeler, secilen_muzekkere_kodu)
            Muzekkere_stoka_eklenecekTableAdapter.Bul(Vt02DataSet.muzekkere_stoka_eklenecek, secilen_muzekkere_kodu)

            '***************BILGILERI DOLDURMAK*********************
            Form26.TextBox1.Text = Trim(Muzekkere_bilgilerDataGridView.CurrentRow.Cells(1).Value)
            Form26.TextBox2.Text = Trim(Muzekkere_bilgilerDataGridView.CurrentRow.Cells(4).Value)
            Form26.TextBox3.Text = Trim(Muzekkere_bilgilerDataGridView.CurrentRow.Cells(2).Value)
            Form26.TextBox4.Text = Trim(Muzekkere_bilgilerDataGridView.CurrentRow.Cells(6).Value)
            Form26.TextBox5.Text = Trim(Muzekkere_bilgilerDataGridView.CurrentRow.Cells(3).Value)
            Form26.TextBox6.Text = Trim(Muzekkere_bilgilerDataGridView.CurrentRow.Cells(7).Value)
            Form26.TextBox8.Text = Trim(Muzekkere_bilgilerDataGridView.CurrentRow.Cells(5).Value)
            Form26.Secilen_Muzekkere_Kodu = secilen_muzekkere_kodu

            '****************STOKA EKLENECEKLERI DOLDURMAK*****************
            If Muzekkere_stoka_eklenecekDataGridView.Rows.Count > 0 Then
                For k = 0 To Muzekkere_stoka_eklenecekDataGridView.Rows.Count - 1
                    ' Only cells 1 and 2 of each stock row are copied, in that order.
                    Form26.DataGridView6.Rows.Add(Muzekkere_stoka_eklenecekDataGridView.Rows(k).Cells(1).Value, Muzekkere_stoka_eklenecekDataGridView.Rows(k).Cells(2).Value)
                Next
            End If

            '***************************MALZEMELERI DOLDURMAK*******************
            Dim malzemeler_toplami As Decimal = 0

            If Muzekkere_malzemelerDataGridView.Rows.Count > 0 Then
                For k = 0 To Muzekkere_malzemelerDataGridView.Rows.Count - 1
                    Form26.DataGridView1.Rows.Add(Muzekkere_malzemelerDataGridView.Rows(k).Cells(1).Value, Muzekkere_malzemelerDataGridView.Rows(k).Cells(2).Value, Muzekkere_malzemelerDataGridView.Rows(k).Cells(3).Value, Muzekkere_malzemelerDataGridView.Rows(k).Cells(4).Value, Muzekkere_malzemelerDataGridView.Rows(k).Cells(5).Value, Muzekkere_malzemelerDataGridView.Rows(k).Cells(6).Value, Muzekkere_malzemelerDataGridView.Rows(k).Cells(7).Value, Muzekkere_malzemelerDataGridView.Rows(k).Cells(8).Value, Muzekkere_malzemelerDataGridView.Rows(k).Cells(9).Value)
                    ' Cell 7 of each material row is summed; for example, rows holding 10.5 and 4
                    ' give 14.5.
                    malzemeler_toplami += (Muzekkere_malzemelerDataGridView.Rows(k).Cells(7).Value)
                Next k
            End If

            ' The total is formatted with two decimals, so 14.5 shows as 14.50 in the current
            ' culture's number format.
            Form26.TextBox7.Text = FormatNumber(CDbl(malzemeler_toplami), 2)

        End If

        ' The label is hidden and the form closed on both paths, including when the record grid is
        ' empty and nothing was copied.
        ExcelBekle.Visible = False

        Me.Close()
        Me.Dispose()
    End Sub

End Class
