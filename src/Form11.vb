''' <summary>
''' Lets the user mark rows of the malzemeler table and copy them into Form10's grid. Column 0 holds
''' each row's mark: the Load handler sets every mark to False, a click flips it and recolors the
''' row, and Button3 reads the marks. For each marked row, Button3 adds columns 1, 2, 4 and 7 plus a
''' zero amount to Form10.DataGridView1. It then calls Form10.kalori_hesapla and closes this form.
''' </summary>
Public Class Form11
    ''' <summary>
    ''' SecAnaRenk colors the mark cell of a marked row; SecAltRenk colors the four columns that
    ''' Button3 copies.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)

    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MalzemelerTableAdapter.Fill(Me.Vt01DataSet.malzemeler)
        ' Every mark is set to an explicit False so that the click toggle and Button3 compare
        ' against a real Boolean.
        If MalzemelerDataGridView.Rows.Count > 0 Then
            For k = 0 To MalzemelerDataGridView.Rows.Count - 1
                MalzemelerDataGridView.Rows(k).Cells(0).Value = False
            Next
        End If
    End Sub

    Private Sub MalzemelerDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MalzemelerDataGridView.CellContentClick

        ' A header click has RowIndex -1 and must not toggle anything.
        If e.RowIndex < 0 Then Exit Sub
        ' The toggle acts on CurrentRow, not e.RowIndex. It colors exactly columns 1, 2, 4 and 7,
        ' the ones Button3 copies.
        If MalzemelerDataGridView.CurrentRow.Cells(0).Value = True Then
            MalzemelerDataGridView.CurrentRow.Cells(0).Value = False
            MalzemelerDataGridView.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            MalzemelerDataGridView.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            MalzemelerDataGridView.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            MalzemelerDataGridView.CurrentRow.Cells(4).Style.BackColor = Color.Empty
            MalzemelerDataGridView.CurrentRow.Cells(7).Style.BackColor = Color.Empty
        Else
            MalzemelerDataGridView.CurrentRow.Cells(0).Value = True
            MalzemelerDataGridView.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            MalzemelerDataGridView.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            MalzemelerDataGridView.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            MalzemelerDataGridView.CurrentRow.Cells(4).Style.BackColor = SecAltRenk
            MalzemelerDataGridView.CurrentRow.Cells(7).Style.BackColor = SecAltRenk
        End If
    End Sub

    Private Sub MalzemelerDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MalzemelerDataGridView.SelectionChanged
        ' Clearing every selection hides the grid's own highlight, so only the mark colors show.
        MalzemelerDataGridView.ClearSelection()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing first ends the modal loop, so the calling form is enabled again (Mono leaves it
        ' disabled when a modal form is only disposed); disposing then gives a fresh list next time.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MalzemelerDataGridView.Rows.Count > 0 Then
            Dim k As Integer
            For k = 0 To MalzemelerDataGridView.Rows.Count - 1
                If MalzemelerDataGridView.Rows(k).Cells(0).Value = True Then
                    ' The zero amount is written with Form10's separator. A separator of "," adds
                    ' "0,000". With any separator other than "." or ",", the marked row is not
                    ' added at all.
                    If Form10.Ondalik_Ayraci = "." Then
                        Form10.DataGridView1.Rows.Add(Trim(MalzemelerDataGridView.Rows(k).Cells(1).Value), _
                        Trim(MalzemelerDataGridView.Rows(k).Cells(2).Value), _
                        Trim(MalzemelerDataGridView.Rows(k).Cells(4).Value), _
                        Trim(MalzemelerDataGridView.Rows(k).Cells(7).Value), _
                        "0.000")
                    End If
                    If Form10.Ondalik_Ayraci = "," Then
                        Form10.DataGridView1.Rows.Add(Trim(MalzemelerDataGridView.Rows(k).Cells(1).Value), _
                        Trim(MalzemelerDataGridView.Rows(k).Cells(2).Value), _
                        Trim(MalzemelerDataGridView.Rows(k).Cells(4).Value), _
                        Trim(MalzemelerDataGridView.Rows(k).Cells(7).Value), _
                        "0,000")
                    End If
                End If
            Next
            ' The calculation runs once, after all marked rows are added, and only when the list
            ' had rows.
            Form10.kalori_hesapla()
        End If
        Me.Close()
        Me.Dispose()
    End Sub
End Class
