''' <summary>
''' Lets the user tick rows of a materials grid and copies the ticked ones into Form32's
''' DataGridView1. On load, the table adapter fills the materials table, the grid is sorted by
''' column 2, and every checkbox in column 0 is set to False. Clicking a cell toggles that row's
''' checkbox and recolors columns 0, 2 and 3. Button3 walks the grid, skips any code that Eklenmismi
''' finds already in Form32's grid, and adds the rest with a zero amount written using
''' Form32.Ondalik_Ayraci as the decimal separator.
''' </summary>
Public Class Form33
    ''' <summary>
    ''' SecAnaRenk paints the checkbox cell of a ticked row, and SecAltRenk paints its columns 2 and
    ''' 3.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)
    ''' <summary>
    ''' Compares trimmed values, so "A1 " matches "A1". The loop keeps scanning after a match, and
    ''' an empty grid gives False.
    ''' </summary>
    Public Function Eklenmismi(ByVal Malzeme_Kodu As String) As Boolean
        Dim F As Boolean
        Dim Satirsayisi As Integer = Form32.DataGridView1.Rows.Count
        If Satirsayisi = 0 Then
            F = False
        Else

            Dim Sira As Integer
            F = False
            For Sira = 0 To Satirsayisi - 1
                If Trim(Form32.DataGridView1.Rows.Item(Sira).Cells(0).Value) = Trim(Malzeme_Kodu) Then
                    F = True
                End If
            Next
        End If
        Return F
    End Function
    Private Sub Form33_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MalzemelerTableAdapter.Fill(Me.Vt01DataSet.malzemeler)
        MalzemelerDataGridView.Sort(MalzemelerDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        If MalzemelerDataGridView.Rows.Count > 0 Then
            Dim Sira As Integer
            For Sira = 0 To MalzemelerDataGridView.Rows.Count - 1
                MalzemelerDataGridView.Rows(Sira).Cells(0).Value = False
            Next
        End If
    End Sub

    Private Sub MalzemelerDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MalzemelerDataGridView.CellContentClick
        ' A negative RowIndex is the header row, so a header click toggles nothing.
        If e.RowIndex < 0 Then Exit Sub
        ' The row that toggles is CurrentRow, not e.RowIndex. Its colors are set or cleared
        ' together with the tick.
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
        ' Clearing the selection keeps the default highlight off, so the colors alone mark ticked
        ' rows.
        MalzemelerDataGridView.ClearSelection()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MalzemelerDataGridView.Rows.Count > 0 Then
            Dim Sira As Integer
            For Sira = 0 To MalzemelerDataGridView.Rows.Count - 1
                If MalzemelerDataGridView.Rows(Sira).Cells(0).Value = True Then
                    'UZUN YOL
                    If Not Eklenmismi(Trim(MalzemelerDataGridView.Rows(Sira).Cells(1).Value)) = True Then
                        ' Form32.F is True only while Rows.Add runs for this row.
                        Form32.F = True
                        ' The new row holds the column 1 code, columns 3 and 4, and a zero amount.
                        ' If the separator is neither "." nor ",", no row is added.
                        If Form32.Ondalik_Ayraci = "." Then
                            Form32.DataGridView1.Rows.Add(Trim(MalzemelerDataGridView.Rows(Sira).Cells(1).Value), Trim(MalzemelerDataGridView.Rows(Sira).Cells(3).Value), Trim(MalzemelerDataGridView.Rows(Sira).Cells(4).Value), "0.000")
                        End If
                        If Form32.Ondalik_Ayraci = "," Then
                            Form32.DataGridView1.Rows.Add(Trim(MalzemelerDataGridView.Rows(Sira).Cells(1).Value), Trim(MalzemelerDataGridView.Rows(Sira).Cells(3).Value), Trim(MalzemelerDataGridView.Rows(Sira).Cells(4).Value), "0,000")
                        End If
                        Form32.F = False
                    End If
                End If
            Next
        End If
        ' Runs whether or not any row was ticked or added.
        Me.Close()
        Me.Dispose()
    End Sub
End Class
