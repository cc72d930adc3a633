''' <summary>
''' Lists the saved menus for one meal type, picked by the code in Label1 ("S", "O" or "A"), and
''' lets the user find a menu by name. Button3 copies the selected menu into Form17: for each dish
''' it passes every ingredient to Form17.Malzeme_Ekle. It lists the dish in the Form17 grid for that
''' meal type only if no call returned False.
''' </summary>
Public Class Form22
    Private Sub Form22_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False

        ' The same trimmed code filters the menus here and picks the heading below; a code other
        ' than S, O or A loads that filter but leaves Label3 unchanged.
        MenulerTableAdapter.Ture_Gore_Bul(Vt01DataSet.menuler, Trim(Label1.Text))
        If Trim(Label1.Text) = "S" Then
            Label3.Text = "SISTEME KAYITLI SABAH MENULERI"
        End If
        If Trim(Label1.Text) = "O" Then
            Label3.Text = "SISTEME KAYITLI OGLE MENULERI"
        End If
        If Trim(Label1.Text) = "A" Then
            Label3.Text = "SISTEME KAYITLI AKSAM MENULERI"
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing first ends the modal loop, so the calling form is enabled again (Mono leaves it
        ' disabled when a modal form is only disposed); disposing then gives a fresh list next time.
        Me.Close()
        Me.Dispose()

    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ExcelBekle.Visible = True
        ' Refresh paints the wait indicator now, because the loop below runs on the UI thread and
        ' nothing repaints until the handler ends.
        ExcelBekle.Refresh()

        Dim i, k As Integer
        Dim Varmi As Boolean
        If MenulerDataGridView.Rows.Count > 0 Then
            ' Cell 0 of the current row is taken as the menu number, so the copied menu is
            ' whichever row has focus.
            Dim menuno As String = Trim(MenulerDataGridView.CurrentRow.Cells(0).Value)
            Menu_icerikTableAdapter.Icerik_Bul(Vt01DataSet.menu_icerik, menuno)

            If Menu_icerikDataGridView.Rows.Count > 0 Then
                For i = 0 To Menu_icerikDataGridView.Rows.Count - 1
                    Varmi = False
                    ' Cell 1 of the menu-content row is the dish key used to load that dish's
                    ' ingredients; the grid is read right after this fill.
                    Yemek_icerikTableAdapter.Yemek_Icerigi_Bul(Vt01DataSet.yemek_icerik, Trim(Menu_icerikDataGridView.Rows(i).Cells(1).Value))
                    If Yemek_icerikDataGridView.Rows.Count > 0 Then
                        If Not Varmi Then
                            For k = 0 To Yemek_icerikDataGridView.Rows.Count - 1
                                'YEMEK MALZEMELERI DOLDURMA
                                If Form17.Malzeme_Ekle(Trim(Yemek_icerikDataGridView.Rows(k).Cells(2).Value), Trim(Yemek_icerikDataGridView.Rows(k).Cells(1).Value), Trim(Label1.Text), CDec(Trim(Yemek_icerikDataGridView.Rows(k).Cells(5).Value))) = False Then
                                    ' The loop does not stop at a failure, so the remaining
                                    ' ingredients of the same dish are still passed on.
                                    Varmi = True
                                End If
                            Next
                        End If
                    End If
                    ' The dish name (cell 2) is added only when every ingredient call succeeded;
                    ' otherwise the flag is cleared for the next dish.
                    If Not Varmi Then
                        'Form17 EKLE
                        If Trim(Label1.Text) = "S" Then
                            Form17.DataGridView2.Rows.Add(Trim(Menu_icerikDataGridView.Rows(i).Cells(2).Value))
                        End If
                        If Trim(Label1.Text) = "O" Then
                            Form17.DataGridView3.Rows.Add(Trim(Menu_icerikDataGridView.Rows(i).Cells(2).Value))
                        End If
                        If Trim(Label1.Text) = "A" Then
                            Form17.DataGridView4.Rows.Add(Trim(Menu_icerikDataGridView.Rows(i).Cells(2).Value))
                        End If
                    Else
                        Varmi = False
                    End If

                Next
            End If

        End If
        ExcelBekle.Visible = False
        ' This runs even when no menu rows exist, so the form closes without changing Form17.
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim KIYASLA As String

        Dim Bulundu As Boolean = False

        If Len(Trim(TextBox1.Text)) = 0 Then Exit Sub

        ' Both sides are proper-cased before comparing, e.g. typed "tavuk sote" and stored "TAVUK
        ' SOTE" both become "Tavuk Sote" and match.
        TextBox1.Text = StrConv(Trim(TextBox1.Text), VbStrConv.ProperCase) ' Girilen degerin ilk harflerini buyuk yapiyor

        ' Only an exact match on the whole name counts, and the first matching row wins because
        ' the loop exits there.
        For i As Integer = 0 To MenulerDataGridView.Rows.Count - 1
            KIYASLA = StrConv(Trim(MenulerDataGridView.Rows(i).Cells(1).Value), VbStrConv.ProperCase) ' Yukardaki format gibi ilk harf buyuk
            If KIYASLA = TextBox1.Text Then ' Girilen kelime grid viewde varsa
                MenulerDataGridView.FirstDisplayedScrollingRowIndex = i ' kelimeyi bulunca perdeyi yukari aliyor
                MenulerDataGridView.Rows(i).Cells(1).Selected = True ' Bulunan metni secili hale getiriyor
                MenulerDataGridView.CurrentCell = MenulerDataGridView.Rows(i).Cells(1)
                Bulundu = True
                Exit For 'donguden cikiyor
            End If
        Next

        If Bulundu = False Then
            MsgBox("          Yazdiginiz " + Trim(TextBox1.Text) + " Adli Malzeme Bulunamadi. (Malzeme Adında Turkce Karakterler Varsa Bunlara Dikkat Edip Tekrar Arayin.)", MsgBoxStyle.OkOnly, "Kayit Bulunamadi")
        End If


    End Sub
End Class
