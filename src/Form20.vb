''' <summary>
''' Lists the rows of the yemekler table in YemeklerDataGridView, where column 0 works as a check
''' mark that the user sets by clicking a row or by searching its name in TextBox1. A checked row is
''' shown only by its colours, because the grid's own selection highlight is cleared on every
''' change. Button3 walks the checked rows and loads each row's yemek_icerik entries. It passes each
''' entry to Form17.Malzeme_Ekle, and if no call returns False it adds the row's column 3 text to
''' one of Form17's three grids, picked by Label1. Both buttons close and dispose the form.
''' </summary>
Public Class Form20
    ''' <summary>
    ''' SecAnaRenk colours column 0 and SecAltRenk colours columns 2 and 3 of a checked row;
    ''' unchecking sets all three back to Color.Empty.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)
    Private Sub Form20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
        Me.YemeklerTableAdapter.Fill(Me.Vt01DataSet.yemekler)
        If YemeklerDataGridView.Rows.Count > 0 Then
            ' Every row starts with False in column 0, so the later "= True" tests begin from an
            ' unchecked state.
            For i = 0 To YemeklerDataGridView.Rows.Count - 1
                YemeklerDataGridView.Rows(i).Cells(0).Value = False
            Next i
        End If
    End Sub
    Private Sub YemeklerDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles YemeklerDataGridView.CellContentClick
        ' Header clicks report RowIndex -1 and must not toggle anything.
        If e.RowIndex < 0 Then Exit Sub
        ' The clicked row is read through CurrentRow, because a click makes that row current.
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
        ' Clearing the selection keeps the default highlight from covering the check colours.
        YemeklerDataGridView.ClearSelection()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing first ends the modal loop, so the calling form is enabled again (Mono leaves it
        ' disabled when a modal form is only disposed); disposing then gives a fresh list next time.
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Yok As Boolean
        ExcelBekle.Visible = True
        ' Refresh paints the label at once, since the loop below holds the UI thread until it
        ' ends.
        ExcelBekle.Refresh()
        If YemeklerDataGridView.Rows.Count > 0 Then
            For i = 0 To YemeklerDataGridView.Rows.Count - 1
                If YemeklerDataGridView.Rows(i).Cells(0).Value = True Then
                    Yok = False
                    ' The fill reloads yemek_icerik for this row's trimmed column 2 value, and the
                    ' inner loop then reads those rows through Yemek_icerikDataGridView.
                    Me.Yemek_icerikTableAdapter.Yemek_Icerigi_Bul(Me.Vt01DataSet.yemek_icerik, Trim(YemeklerDataGridView.Rows(i).Cells(2).Value))
                    If Yemek_icerikDataGridView.Rows.Count > 0 Then
                        If Yok = False Then
                            For j = 0 To Yemek_icerikDataGridView.Rows.Count - 1
                                ' The loop goes on after a False result. For example, with three
                                ' entries where the second returns False, the third is still
                                ' passed, but the name is not added.
                                If Form17.Malzeme_Ekle(Trim(Yemek_icerikDataGridView.Rows(j).Cells(2).Value), Trim(Yemek_icerikDataGridView.Rows(j).Cells(1).Value), Trim(Label1.Text), CDec(Trim(Yemek_icerikDataGridView.Rows(j).Cells(5).Value))) = False Then
                                    Yok = True
                                End If
                            Next j
                        End If
                    End If
                    If Yok = False Then

                        ' Label1 "S", "O" and "A" pick DataGridView2, 3 and 4; any other text adds
                        ' the name nowhere.
                        If Trim(Label1.Text) = "S" Then
                            Form17.DataGridView2.Rows.Add(Trim(YemeklerDataGridView.Rows(i).Cells(3).Value))
                        End If
                        If Trim(Label1.Text) = "O" Then
                            Form17.DataGridView3.Rows.Add(Trim(YemeklerDataGridView.Rows(i).Cells(3).Value))
                        End If
                        If Trim(Label1.Text) = "A" Then
                            Form17.DataGridView4.Rows.Add(Trim(YemeklerDataGridView.Rows(i).Cells(3).Value))
                        End If
                    Else
                        Yok = False
                    End If
                End If
            Next i
        End If
        ExcelBekle.Visible = False
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim YemekAdi As String
        Dim KayitBulundu As Boolean = False
        If Len(Trim(TextBox1.Text)) = 0 Then
            Exit Sub
        End If
        ' Both sides are put in proper case, so "tavuk SOTE" matches a row holding "Tavuk Sote".
        TextBox1.Text = StrConv(Trim(TextBox1.Text), vbProperCase)
        For i = 0 To (YemeklerDataGridView.Rows.Count - 1)
            YemekAdi = StrConv(Trim(YemeklerDataGridView.Rows(i).Cells(3).Value), VbStrConv.ProperCase)
            If YemekAdi = TextBox1.Text Then
                ' Scrolling to the match makes it visible, and Exit For means only the first
                ' matching row is marked.
                YemeklerDataGridView.FirstDisplayedScrollingRowIndex = i
                YemeklerDataGridView.Rows(i).Cells(0).Selected = True
                YemeklerDataGridView.CurrentCell = YemeklerDataGridView.Rows(i).Cells(0)
                ' A search only checks a row; it never unchecks one that is already checked.
                YemeklerDataGridView.Rows(i).Cells(0).Value = True
                YemeklerDataGridView.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                YemeklerDataGridView.Rows(i).Cells(2).Style.BackColor = SecAltRenk
                YemeklerDataGridView.Rows(i).Cells(3).Style.BackColor = SecAltRenk
                KayitBulundu = True
                Exit For
            End If
        Next i
        If KayitBulundu = False Then 'kayit bulunamadiysa...
            MsgBox("          Yazdiginiz " & Trim(TextBox1.Text) & " Adli Yemek Bulunamadi. (Yemek Adında Turkce Karakterler Varsa Bunlara Dikkat Edip Tekrar Arayin.)", , "Kayit Bulunamadi")
        End If
    End Sub
End Class
