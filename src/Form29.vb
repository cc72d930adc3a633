''' <summary>
''' Lets the user tick materials from a materials table grid and copies the ticked ones as new rows
''' into Form28.DataGridView1. On load the grid is filled, sorted by column 2, and every checkbox in
''' column 0 is cleared. Clicking a row toggles its tick and colour, and Button1 finds a material by
''' the name in column 3 and ticks it. Button3 appends each ticked material whose code is not
''' already in Form28's grid, then closes the form; Eklenmismi does the duplicate check.
''' </summary>
Public Class Form29
    ''' <summary>
    ''' Colour for column 0 of a ticked row; SecAltRenk colours columns 2 and 3 of that row.
    ''' </summary>
    Dim SecAnaRenk As System.Drawing.Color = System.Drawing.Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As System.Drawing.Color = System.Drawing.Color.FromArgb(140, 198, 236)
    ''' <summary>
    ''' Compares the trimmed code with the trimmed column 0 of every row in Form28's grid, without
    ''' stopping at the first match, and returns False for an empty grid.
    ''' </summary>
    Public Function Eklenmismi(ByVal Malzeme_Kodu As String) As Boolean
        Dim i, NoR As Integer
        Dim Say As Boolean
        NoR = Form28.DataGridView1.Rows.Count
        If NoR = 0 Then Return False
        Say = False
        For i = 0 To NoR - 1
            If Trim(Form28.DataGridView1.Rows(i).Cells(0).Value) = Trim(Malzeme_Kodu) Then
                Say = True
            End If
        Next
        Return Say
    End Function


    Private Sub Form29_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MalzemelerTableAdapter.Fill(Me.Vt01DataSet.malzemeler)
        Me.MalzemelerDataGridView.Sort(Me.MalzemelerDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)

        Dim i As Integer

        If MalzemelerDataGridView.Rows.Count > 0 Then
            For i = 0 To MalzemelerDataGridView.Rows.Count - 1
                ' Runs after the sort, so every displayed row starts unticked.
                MalzemelerDataGridView.Rows(i).Cells(0).Value = False
            Next
        End If


    End Sub

    Private Sub MalzemelerDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MalzemelerDataGridView.CellContentClick
        ' Header clicks give a RowIndex of -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' Flips the tick on the current row; Color.Empty returns the three cells to the grid's
        ' default style.
        If MalzemelerDataGridView.CurrentRow.Cells(0).Value = True Then
            MalzemelerDataGridView.CurrentRow.Cells(0).Value = False
            MalzemelerDataGridView.CurrentRow.Cells(0).Style.BackColor = Drawing.Color.Empty
            MalzemelerDataGridView.CurrentRow.Cells(2).Style.BackColor = Drawing.Color.Empty
            MalzemelerDataGridView.CurrentRow.Cells(3).Style.BackColor = Drawing.Color.Empty
        Else
            MalzemelerDataGridView.CurrentRow.Cells(0).Value = True
            MalzemelerDataGridView.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            MalzemelerDataGridView.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            MalzemelerDataGridView.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
        End If
    End Sub


    Private Sub MalzemelerDataGridView_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles MalzemelerDataGridView.SelectionChanged
        ' Clearing on every change means only the tick colours mark rows, not the selection
        ' highlight.
        MalzemelerDataGridView.ClearSelection()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
        Dispose()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim i As Integer

        ' Each new row takes columns 1, 3, 4 and 9, then three zero placeholders, an empty string
        ' and column 5; Form28.F is True only while the row is added.
        If MalzemelerDataGridView.Rows.Count > 0 Then
            For i = 0 To MalzemelerDataGridView.Rows.Count - 1
                If MalzemelerDataGridView.Rows(i).Cells(0).Value = True Then
                    If Eklenmismi(Trim(MalzemelerDataGridView.Rows(i).Cells(1).Value)) = False Then
                        Form28.F = True
                        ' With "." the placeholders are "0.000", "0.000000" and "0.00"; with ","
                        ' they are "0,000" and so on; any other separator adds nothing.
                        If Form28.Ondalik_Ayraci = "." Then
                            Form28.DataGridView1.Rows.Add(Trim(MalzemelerDataGridView.Rows(i).Cells(1).Value), Trim(MalzemelerDataGridView.Rows(i).Cells(3).Value), Trim(MalzemelerDataGridView.Rows(i).Cells(4).Value), Trim(MalzemelerDataGridView.Rows(i).Cells(9).Value), "0.000", "0.000000", "0.00", "", Trim(MalzemelerDataGridView.Rows(i).Cells(5).Value))
                        End If
                        If Form28.Ondalik_Ayraci = "," Then
                            Form28.DataGridView1.Rows.Add(Trim(MalzemelerDataGridView.Rows(i).Cells(1).Value), Trim(MalzemelerDataGridView.Rows(i).Cells(3).Value), Trim(MalzemelerDataGridView.Rows(i).Cells(4).Value), Trim(MalzemelerDataGridView.Rows(i).Cells(9).Value), "0,000", "0,000000", "0,00", "", Trim(MalzemelerDataGridView.Rows(i).Cells(5).Value))
                        End If
                        Form28.F = False
                    End If
                End If
            Next
        End If
        ' The form closes even when no row was ticked or all were already present.
        Close()
        Dispose()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Say As Integer
        Dim Varmi As Boolean
        Dim Bu As String
        Varmi = False
        If Len(Trim(TextBox1.Text)) = 0 Then Exit Sub
        ' Search text and each column 3 value are put in proper case before comparing, so "vida"
        ' matches "VIDA" as "Vida".
        TextBox1.Text = StrConv(Trim(TextBox1.Text), VbStrConv.ProperCase, 0)

        For Say = 0 To MalzemelerDataGridView.Rows.Count - 1
            Bu = StrConv(Trim(MalzemelerDataGridView.Rows(Say).Cells(3).Value), VbStrConv.ProperCase, 0)
            If Bu = TextBox1.Text Then
                ' Only the first match is scrolled into view, made current, ticked and coloured as
                ' a click would do.
                MalzemelerDataGridView.FirstDisplayedScrollingRowIndex = Say
                MalzemelerDataGridView.Rows(Say).Cells(0).Selected = True
                MalzemelerDataGridView.CurrentCell = MalzemelerDataGridView.Rows(Say).Cells(0)
                MalzemelerDataGridView.Rows(Say).Cells(0).Value = True
                MalzemelerDataGridView.Rows(Say).Cells(0).Style.BackColor = SecAnaRenk
                MalzemelerDataGridView.Rows(Say).Cells(2).Style.BackColor = SecAltRenk
                MalzemelerDataGridView.Rows(Say).Cells(3).Style.BackColor = SecAltRenk
                Varmi = True
                Exit For
            End If
        Next

        ' Shown only when no row matched.
        If Varmi = False Then MsgBox("          Yazdiginiz " & Trim(TextBox1.Text) & " Adli Malzeme Bulunamadi. (Malzeme Adında Turkce Karakterler Varsa Bunlara Dikkat Edip Tekrar Arayin.)", MsgBoxStyle.OkOnly, "Kayit Bulunamadi")
    End Sub
End Class
