''' <summary>
''' A material picker dialog: on load it fills the malzemeler table into a grid sorted by its third
''' column and unticks every row. Clicking a row's checkbox toggles it and recolours it. On confirm,
''' each ticked row whose code Form24's grid does not already hold is appended there with zeroed
''' numeric fields written in Form24's decimal separator. Form24.F is True only while each row is
''' added. Both buttons close and dispose the form.
''' </summary>
Public Class Form25

    ''' <summary>
    ''' The darker colour marks a ticked row's checkbox cell, and the lighter one marks cells 2 and
    ''' 3.
    ''' </summary>
    Dim SecAnaRenk As System.Drawing.Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As System.Drawing.Color = Color.FromArgb(140, 198, 236)

    ''' <summary>
    ''' Compares the trimmed first cell of every Form24 row with the code and scans all rows without
    ''' stopping early; an empty grid gives False.
    ''' </summary>
    Function Eklenmismi(ByVal Malzeme_Kodu As String) As Boolean
        Dim sayi As Integer
        Dim i As Integer
        sayi = Form24.DataGridView1.Rows.Count
        Dim Var As Boolean
        If sayi = 0 Then
            Eklenmismi = False
            Exit Function
        End If
        Var = False
        For i = 0 To sayi - 1
            If Trim(Form24.DataGridView1.Rows(i).Cells(0).Value) = Trim(Malzeme_Kodu) Then
                Var = True
            End If
        Next
        Eklenmismi = Var
    End Function

    Private Sub Form25_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MalzemelerTableAdapter.Fill(Me.Vt01DataSet.malzemeler)
        ' Every checkbox is set to False after sorting, so the dialog always opens with nothing
        ' ticked.
        MalzemelerDataGridView.Sort(MalzemelerDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        If MalzemelerDataGridView.Rows.Count > 0 Then
            Dim i As Integer
            For i = 0 To MalzemelerDataGridView.Rows.Count - 1
                MalzemelerDataGridView.Rows(i).Cells(0).Value = False
            Next
        End If

    End Sub

    Private Sub MalzemelerDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MalzemelerDataGridView.CellContentClick
        ' Header clicks have row index -1. The toggle then acts on CurrentRow rather than on
        ' e.RowIndex.
        If e.RowIndex < 0 Then Exit Sub
        If MalzemelerDataGridView.CurrentRow.Cells(0).Value = True Then
            MalzemelerDataGridView.CurrentRow.Cells(0).Value = False
            MalzemelerDataGridView.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            MalzemelerDataGridView.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            MalzemelerDataGridView.CurrentRow.Cells(3).Style.BackColor = Color.Empty

        Else
            MalzemelerDataGridView.CurrentRow.Cells(0).Value = True
            MalzemelerDataGridView.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            MalzemelerDataGridView.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            MalzemelerDataGridView.CurrentRow.Cells(3).Style.BackColor = SecAltRenk

        End If
    End Sub

    Private Sub MalzemelerDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MalzemelerDataGridView.SelectionChanged
        ' Selection is cleared on every change, so no row stays highlighted and only the tick
        ' colours show which rows are chosen.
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
            Dim i As Integer
            For i = 0 To MalzemelerDataGridView.Rows.Count - 1
                If MalzemelerDataGridView.Rows(i).Cells(0).Value = True Then
                    ' Rows added earlier in this loop are already in Form24, so a code ticked
                    ' twice, or confirmed again later, is added only once.
                    If Eklenmismi(Trim(MalzemelerDataGridView.Rows(i).Cells(1).Value)) = False Then
                        Form24.F = True

                        ' With "." the zero fields are "0.000", "0.000000" and "0.00"; with ","
                        ' they are "0,000" and so on. Any other separator adds no row.
                        If Form24.Ondalik_Ayraci = "." Then
                            ' Columns 1, 3, 4 and 9 fill the first four cells, then come three
                            ' zeros, an empty cell and column 5.
                            Form24.DataGridView1.Rows.Add(Trim(MalzemelerDataGridView.Rows(i).Cells(1).Value), Trim(MalzemelerDataGridView.Rows(i).Cells(3).Value), Trim(MalzemelerDataGridView.Rows(i).Cells(4).Value), Trim(MalzemelerDataGridView.Rows(i).Cells(9).Value), "0.000", "0.000000", "0.00", "", Trim(MalzemelerDataGridView.Rows(i).Cells(5).Value))
                        End If

                        If Form24.Ondalik_Ayraci = "," Then
                            Form24.DataGridView1.Rows.Add(Trim(MalzemelerDataGridView.Rows(i).Cells(1).Value), Trim(MalzemelerDataGridView.Rows(i).Cells(3).Value), Trim(MalzemelerDataGridView.Rows(i).Cells(4).Value), Trim(MalzemelerDataGridView.Rows(i).Cells(9).Value), "0,000", "0,000000", "0,00", "", Trim(MalzemelerDataGridView.Rows(i).Cells(5).Value))
                        End If


                        Form24.F = False
                    End If

                End If

            Next

        End If
        ' The form closes even when nothing was ticked or added.
        Me.Close()
        Me.Dispose()
    End Sub
End Class
