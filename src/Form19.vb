''' <summary>
''' Lets the user tick rows of the yemekler table in a grid, then appends the trimmed third and
''' fourth cells of each ticked row to Form18's DataGridView1. Load fills the dataset and sets
''' column 0 to False in every row. A cell click toggles that flag and recolours the row, while
''' selection is cleared on every change so only these colours show the choice.
''' </summary>
Public Class Form19
    ''' <summary>
    ''' SecAnaRenk colours the flag cell of ticked rows and SecAltRenk colours their cells 2 and 3.
    ''' </summary>
    Dim SecAnaRenk As System.Drawing.Color = System.Drawing.Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As System.Drawing.Color = System.Drawing.Color.FromArgb(140, 198, 236)

    Private Sub Form19_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.YemeklerTableAdapter.Fill(Me.Vt01DataSet.yemekler)
        If YemeklerDataGridView.Rows.Count > 0 Then
            For i = 0 To YemeklerDataGridView.Rows.Count - 1
                YemeklerDataGridView.Rows(i).Cells(0).Value = False
            Next
        End If

    End Sub

    Private Sub YemeklerDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles YemeklerDataGridView.CellContentClick
        ' Header clicks report row index -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' Any value that is not True goes to the Else branch and ticks the row.
        If YemeklerDataGridView.CurrentRow.Cells(0).Value = True Then
            YemeklerDataGridView.CurrentRow.Cells(0).Value = False
            YemeklerDataGridView.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            YemeklerDataGridView.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            YemeklerDataGridView.CurrentRow.Cells(3).Style.BackColor = Color.Empty
        Else
            YemeklerDataGridView.CurrentRow.Cells(0).Value = True
            YemeklerDataGridView.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            YemeklerDataGridView.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            YemeklerDataGridView.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
        End If
    End Sub

    Private Sub YemeklerDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles YemeklerDataGridView.SelectionChanged
        ' Without this, the grid's default highlight would cover the colours set on click.
        YemeklerDataGridView.ClearSelection()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing first ends the modal loop, so the calling form is enabled again (Mono leaves it
        ' disabled when a modal form is only disposed); disposing then gives a fresh list next time.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If YemeklerDataGridView.Rows.Count > 0 Then
            For i = 0 To YemeklerDataGridView.Rows.Count - 1
                ' Rows are copied in grid order, and each use appends again, so Form18 can get
                ' duplicates.
                If YemeklerDataGridView.Rows(i).Cells(0).Value = True Then
                    ' Trim strips spaces around each value, so padded text arrives bare.
                    Form18.DataGridView1.Rows.Add(Trim(YemeklerDataGridView.Rows(i).Cells(2).Value), Trim(YemeklerDataGridView.Rows(i).Cells(3).Value))
                End If
            Next
        End If
        Me.Close()
        Me.Dispose()
    End Sub
End Class
