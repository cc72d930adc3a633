' Sets up a firm-selection form. On load it fills the firmalar table of the dataset and hides the
' ExcelBekle control. The user ticks firms in the first grid column, either all at once with the
' two buttons or one row at a time by clicking. Four identical SortCompare handlers make date
' columns sort chronologically instead of by their text.
Imports System.IO.Compression
Partial Public Class Form43
    Inherits System.Windows.Forms.Form

    Private Sub Form43_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
        ' Fills only the firmalar table of Vt01DataSet, which supplies the rows of
        ' FirmalarDataGridView.
        FirmalarTableAdapter.Fill(Vt01DataSet.firmalar)
    End Sub

    ''' <summary>
    ''' Button2 "Tumunu Sec" ticks every firm and Button3 "Tum Secimi Kaldir" unticks them.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click, Button3.Click
        For Each Satir As DataGridViewRow In FirmalarDataGridView.Rows
            ' The tick is True only when Button2 raised the click, so Button3 clears every row.
            Satir.Cells(0).Value = sender Is Button2
        Next
    End Sub

    Private Sub FirmalarDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles FirmalarDataGridView.CellContentClick
        ' The grid and its tick column are read-only, so a click toggles the tick here.
        If e.RowIndex < 0 Then Exit Sub
        ' Toggles the tick in CurrentRow, not in e.RowIndex. A cell holding Nothing compares
        ' unequal to True, so an untouched row becomes ticked on its first click.
        FirmalarDataGridView.CurrentRow.Cells(0).Value = Not FirmalarDataGridView.CurrentRow.Cells(0).Value = True
    End Sub


    Private Sub DataGridView1_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare
        ' Only the first value is tested with IsDate. If CDate fails on the second value, the
        ' Catch leaves Handled False and the grid falls back to its default comparison.
        If IsDate(e.CellValue1) Then
            Try
                Dim date1 = CDate(e.CellValue1)
                Dim date2 = CDate(e.CellValue2)
                If Date.Compare(date1, date2) = 0 Then
                    e.SortResult = 0
                ElseIf Date.Compare(date2, date1) > 0 Then
                    ' A later second date gives -1, so the sort is ascending: the row with the
                    ' earlier date comes first.
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                ' Without Handled the grid ignores SortResult and compares the cell values itself.
                e.Handled = True
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub DataGridView2_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView2.SortCompare
        ' Same ascending date comparison as the DataGridView1 handler.
        If IsDate(e.CellValue1) Then
            Try
                Dim date1 = CDate(e.CellValue1)
                Dim date2 = CDate(e.CellValue2)
                If Date.Compare(date1, date2) = 0 Then
                    e.SortResult = 0
                ElseIf Date.Compare(date2, date1) > 0 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub DataGridView3_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs)
        ' This handler and the next have no Handles clause, so they run only if attached to a
        ' grid's SortCompare event.
        If IsDate(e.CellValue1) Then
            Try
                Dim date1 = CDate(e.CellValue1)
                Dim date2 = CDate(e.CellValue2)
                If Date.Compare(date1, date2) = 0 Then
                    e.SortResult = 0
                ElseIf Date.Compare(date2, date1) > 0 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub DataGridView4_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs)
        ' Same ascending date comparison, with the same fallback to default sorting when
        ' conversion fails.
        If IsDate(e.CellValue1) Then
            Try
                Dim date1 = CDate(e.CellValue1)
                Dim date2 = CDate(e.CellValue2)
                If Date.Compare(date1, date2) = 0 Then
                    e.SortResult = 0
                ElseIf Date.Compare(date2, date1) > 0 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If
    End Sub
End Class
