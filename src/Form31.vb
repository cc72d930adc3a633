' Shows the pusula_bilgiler records in a grid and, on request, loads the selected record into
' Form30. Loading copies the selected row's header fields into Form30's text boxes and passes its
' key to Form30. It then fetches that key's pusula_malzemeler and pusula_stoka_eklenecek rows into
' the dataset, copies them into Form30's grids, and shows the total of one material column. This
' form then closes itself.
Imports System.Data.OleDb

Public Class Form31
    ''' <summary>
    ''' The ExcelBekle indicator stays hidden until a transfer starts, and the grid is sorted by its
    ''' sixth column (index 5), ascending.
    ''' </summary>
    Private Sub Form31_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
        Me.Pusula_bilgilerTableAdapter.Fill(Me.Vt02DataSet.pusula_bilgiler)
        Pusula_bilgilerDataGridView.Sort(Pusula_bilgilerDataGridView.Columns(5), System.ComponentModel.ListSortDirection.Ascending)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' With an empty grid nothing is copied, but the form still hides the indicator and closes.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Pusula_bilgilerDataGridView.Rows.Count > 0 Then
            ExcelBekle.Visible = True
            ' Refresh paints the indicator immediately, since the loops below run on the UI
            ' thread.
            ExcelBekle.Refresh()
            ' Form30.Temizle runs before any of Form30's controls are filled.
            Form30.Temizle()
            Dim i As Integer
            Dim pusula_kodu As String

            pusula_kodu = Trim(Pusula_bilgilerDataGridView.CurrentRow.Cells(0).Value)

            ' Both Bul calls filter by the selected key and must run before the loops below, which
            ' read the grids bound to those tables.
            Pusula_malzemelerTableAdapter.Bul(Vt02DataSet.pusula_malzemeler, pusula_kodu)
            Pusula_stoka_eklenecekTableAdapter.Bul(Vt02DataSet.pusula_stoka_eklenecek, pusula_kodu)

            Form30.TextBox1.Text = Trim(Pusula_bilgilerDataGridView.CurrentRow.Cells(4).Value)
            Form30.TextBox2.Text = Trim(Pusula_bilgilerDataGridView.CurrentRow.Cells(3).Value)
            Form30.TextBox3.Text = Trim(Pusula_bilgilerDataGridView.CurrentRow.Cells(1).Value)
            Form30.TextBox8.Text = Trim(Pusula_bilgilerDataGridView.CurrentRow.Cells(5).Value)
            Form30.Firma_koduTextBox.Text = Trim(Pusula_bilgilerDataGridView.CurrentRow.Cells(2).Value)
            Form30.Secilen_Muzekkere_Kodu = pusula_kodu
            Form30.Label8.Text = Trim(Pusula_bilgilerDataGridView.CurrentRow.Cells(6).Value)

            If Pusula_stoka_eklenecekDataGridView.Rows.Count > 0 Then
                For i = 0 To Pusula_stoka_eklenecekDataGridView.Rows.Count - 1
                    Form30.DataGridView6.Rows.Add(Pusula_stoka_eklenecekDataGridView.Rows(i).Cells(1).Value, Pusula_stoka_eklenecekDataGridView.Rows(i).Cells(2).Value)

                Next i
            End If

            Dim ilk As Decimal = 0

            If Pusula_malzemelerDataGridView.Rows.Count > 0 Then
                For i = 0 To Pusula_malzemelerDataGridView.Rows.Count - 1
                    Form30.DataGridView1.Rows.Add(Pusula_malzemelerDataGridView.Rows(i).Cells(1).Value, Pusula_malzemelerDataGridView.Rows(i).Cells(2).Value, Pusula_malzemelerDataGridView.Rows(i).Cells(3).Value, Pusula_malzemelerDataGridView.Rows(i).Cells(4).Value, Pusula_malzemelerDataGridView.Rows(i).Cells(5).Value, Pusula_malzemelerDataGridView.Rows(i).Cells(6).Value, Pusula_malzemelerDataGridView.Rows(i).Cells(7).Value, Pusula_malzemelerDataGridView.Rows(i).Cells(8).Value, Pusula_malzemelerDataGridView.Rows(i).Cells(9).Value)
                    ' The eighth cell (index 7) is summed, for example 12.5 + 7.25 gives 19.75,
                    ' which FormatNumber shows with two decimals.
                    ilk = ilk + Pusula_malzemelerDataGridView.Rows(i).Cells(7).Value
                Next i

            End If
            Form30.TextBox7.Text = FormatNumber(CDbl(ilk), 2)

        End If
        ' Runs whether or not a row was transferred.
        ExcelBekle.Visible = False
        Me.Close()
        Me.Dispose()


    End Sub


End Class
