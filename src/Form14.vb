' Works as a material-picking dialog. On load it fills and sorts the materials table and unmarks
' each row. Clicking a row's checkbox cell toggles its mark and highlight, and the search button
' marks the first row whose name matches. The confirm button copies every marked row into the grid
' of Form13 or Form57, chosen by Label1.Text, then closes. In each copy the target form's F flag
' is set True just before the row is added and back to False after, and that form's Toplam_Hesapla
' runs once when the loop ends.
Imports System.Data.SqlClient
Public Class Form14
    ''' <summary>
    ''' Highlight colors for a marked row: SecAnaRenk goes on checkbox cell 0 and SecAltRenk on
    ''' cells 2 and 3, both here and in Button1_Click.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)
    Private Sub Form14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MalzemelerTableAdapter.Fill(Me.Vt01DataSet.malzemeler)
        ' Sorting by column 2 happens before the checkboxes are reset, so the row indexes used by
        ' the loops below follow the sorted order.
        MalzemelerDataGridView.Sort(MalzemelerDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        If MalzemelerDataGridView.Rows.Count > 0 Then
            ' Each row starts unmarked, so Button3 copies only rows marked after the form opens.
            For i = 0 To MalzemelerDataGridView.Rows.Count - 1
                MalzemelerDataGridView.Rows(i).Cells(0).Value = False
            Next
        End If
    End Sub

    Private Sub MalzemelerDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MalzemelerDataGridView.CellContentClick
        ' A header click reports RowIndex -1 and must not toggle anything.
        If e.RowIndex < 0 Then Exit Sub
        ' The toggle acts on CurrentRow rather than e.RowIndex. Color.Empty hands the unmarked
        ' cells back to the grid's default style.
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

    Private Sub MalzemelerDataGridView_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MalzemelerDataGridView.SelectionChanged
        ' Clearing the selection on every change hides the grid's own highlight, so the colors set
        ' in this form are the only visible sign of a mark.
        MalzemelerDataGridView.ClearSelection()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MalzemelerDataGridView.Rows.Count > 0 Then
            ' Label1.Text picks the target grid: "a" targets Form13 and "b" targets Form57. With
            ' any other value nothing is copied, but the form still closes.
            If Label1.Text = "a" Then
                For j = 0 To MalzemelerDataGridView.Rows.Count - 1
                    If MalzemelerDataGridView.Rows(j).Cells(0).Value = True Then
                        Form13.F = True
                        ' The zero placeholders are written with the target's Ondalik_Ayraci. If
                        ' that separator is neither "." nor ",", the marked row is not added at
                        ' all. Each added row takes 13 values: cells 1, 3, 4 and 9, then "0", cell
                        ' 10, four zeros, cell 11 and two zeros.
                        If Form13.Ondalik_Ayraci = "." Then
                            Form13.DataGridView1.Rows.Add(Trim(MalzemelerDataGridView.Rows(j).Cells(1).Value), Trim(MalzemelerDataGridView.Rows(j).Cells(3).Value), Trim(MalzemelerDataGridView.Rows(j).Cells(4).Value), Trim(MalzemelerDataGridView.Rows(j).Cells(9).Value), "0", Trim(MalzemelerDataGridView.Rows(j).Cells(10).Value), "0.00", "0.00", "0.00", "0.00", Trim(MalzemelerDataGridView.Rows(j).Cells(11).Value), "0.00", "0.00")
                        End If
                        If Form13.Ondalik_Ayraci = "," Then
                            Form13.DataGridView1.Rows.Add(Trim(MalzemelerDataGridView.Rows(j).Cells(1).Value), Trim(MalzemelerDataGridView.Rows(j).Cells(3).Value), Trim(MalzemelerDataGridView.Rows(j).Cells(4).Value), Trim(MalzemelerDataGridView.Rows(j).Cells(9).Value), "0", Trim(MalzemelerDataGridView.Rows(j).Cells(10).Value), "0,00", "0,00", "0,00", "0,00", Trim(MalzemelerDataGridView.Rows(j).Cells(11).Value), "0,00", "0,00")

                        End If
                        Form13.F = False
                    End If

                Next
                ' Totals are recomputed once, after every marked row has been added.
                Form13.Toplam_Hesapla()
            End If
            ' Mirrors the "a" branch, but writes into Form57's grid with its own separator and
            ' totals.
            If Label1.Text = "b" Then
                For j = 0 To MalzemelerDataGridView.Rows.Count - 1
                    If MalzemelerDataGridView.Rows(j).Cells(0).Value = True Then
                        Form57.F = True
                        If Form57.Ondalik_Ayraci = "." Then
                            Form57.DataGridView1.Rows.Add(Trim(MalzemelerDataGridView.Rows(j).Cells(1).Value), Trim(MalzemelerDataGridView.Rows(j).Cells(3).Value), Trim(MalzemelerDataGridView.Rows(j).Cells(4).Value), Trim(MalzemelerDataGridView.Rows(j).Cells(9).Value), "0", Trim(MalzemelerDataGridView.Rows(j).Cells(10).Value), "0.00", "0.00", "0.00", "0.00", Trim(MalzemelerDataGridView.Rows(j).Cells(11).Value), "0.00", "0.00")
                        End If
                        If Form57.Ondalik_Ayraci = "," Then
                            Form57.DataGridView1.Rows.Add(Trim(MalzemelerDataGridView.Rows(j).Cells(1).Value), Trim(MalzemelerDataGridView.Rows(j).Cells(3).Value), Trim(MalzemelerDataGridView.Rows(j).Cells(4).Value), Trim(MalzemelerDataGridView.Rows(j).Cells(9).Value), "0", Trim(MalzemelerDataGridView.Rows(j).Cells(10).Value), "0,00", "0,00", "0,00", "0,00", Trim(MalzemelerDataGridView.Rows(j).Cells(11).Value), "0,00", "0,00")

                        End If
                        Form57.F = False
                    End If

                Next
                Form57.Toplam_Hesapla()
            End If
        End If
        ' Reached even when the grid is empty or no row is marked.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim VM As String
        Dim K As Boolean = False
        ' A blank or whitespace-only search is ignored.
        If Len(Trim(TextBox1.Text)) = 0 Then Exit Sub
        ' Both the typed text and each row's column 3 go through proper case, so the match ignores
        ' case. For example, "steel pipe" and "STEEL PIPE" both become "Steel Pipe". The text box
        ' is rewritten with the normalized form.
        TextBox1.Text = StrConv(Trim(TextBox1.Text), VbStrConv.ProperCase)
        For i = 0 To MalzemelerDataGridView.Rows.Count - 1
            VM = StrConv(Trim(MalzemelerDataGridView.Rows(i).Cells(3).Value), VbStrConv.ProperCase)
            If VM = TextBox1.Text Then
                ' Scrolls the match to the top and makes its checkbox cell current, so a later
                ' click toggles this row.
                MalzemelerDataGridView.FirstDisplayedScrollingRowIndex = i
                MalzemelerDataGridView.Rows(i).Cells(0).Selected = True
                MalzemelerDataGridView.CurrentCell = MalzemelerDataGridView.Rows(i).Cells(0)
                ' Marks the row the same way a click does, but search never unmarks. Exit For
                ' stops after the first match, so later rows with the same name stay unmarked.
                MalzemelerDataGridView.Rows(i).Cells(0).Value = True
                MalzemelerDataGridView.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                MalzemelerDataGridView.Rows(i).Cells(2).Style.BackColor = SecAltRenk
                MalzemelerDataGridView.Rows(i).Cells(3).Style.BackColor = SecAltRenk
                K = True
                Exit For
            End If
        Next
        ' The not-found message appears only when no row matched.
        If K = False Then MsgBox("          Yazdiginiz " & Trim(TextBox1.Text) & " Adli Malzeme Bulunamadi. (Malzeme Adında Turkce Karakterler Varsa Bunlara Dikkat Edip Tekrar Arayin.)", vbOKOnly, "Kayit Bulunamadi")
    End Sub

End Class
