''' <summary>
''' Lets the user load, edit, save and delete menus, each stored as a header row (code, name, type
''' letter) plus content rows keyed by the same code. Loading a menu copies its header into the text
''' boxes and combo box and copies its content rows into the unbound DataGridView1, which serves as
''' the working list; Button2 removes dishes from that list. Saving replaces everything stored under
''' the typed code with the current header fields and list rows, and deleting removes both header
''' and contents for the selected code. After each save or delete, the menu list is refilled and the
''' edit fields are cleared.
''' </summary>
Public Class Form18

    Private Sub Form18_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MenulerTableAdapter.Fill(Me.Vt01DataSet.menuler)
        ComboBox1.SelectedIndex = 0
        TextBox1.Text = ""
        TextBox2.Text = ""
        DataGridView1.Rows.Clear()
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form19.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Listede Hicbir Yemek Bulunamadi", MsgBoxStyle.OkOnly, "Silinecek Yemek Yok")
            Exit Sub
        End If
        Dim x As Integer
        Try
            ' If no cell is current, the exception is swallowed and x stays 0, so the first row is
            ' the one confirmed and removed.
            x = DataGridView1.CurrentCell.RowIndex
        Catch ex As Exception

        End Try

        If MsgBox(DataGridView1.Rows(x).Cells(1).Value & " Adli Yemegi Menuden Cikarmak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Onay") = vbNo Then Exit Sub

        DataGridView1.Rows.Remove(DataGridView1.Rows(x))
        DataGridView1.Refresh()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If MenulerDataGridView.Rows.Count = 0 Then
            MsgBox("          Listede Hicbir Menu Bulunamadi.", MsgBoxStyle.OkOnly, "Menu Bulunamadi")
            Exit Sub
        End If
        Dim x As Integer
        Try
            ' With no current cell, x stays 0 and the first menu in the list is loaded.
            x = MenulerDataGridView.CurrentCell.RowIndex
        Catch ex As Exception

        End Try

        Dim kodu As String
        Dim turu As String

        TextBox1.Text = MenulerDataGridView.Rows(x).Cells(0).Value
        TextBox2.Text = MenulerDataGridView.Rows(x).Cells(1).Value

        turu = Trim(MenulerDataGridView.Rows(x).Cells(2).Value)
        kodu = Trim(MenulerDataGridView.Rows(x).Cells(0).Value)

        ' Type letters map to combo indexes 0, 1 and 2; any other stored value leaves the combo at
        ' its previous selection.
        If turu = "S" Then ComboBox1.SelectedIndex = 0
        If turu = "O" Then ComboBox1.SelectedIndex = 1
        If turu = "A" Then ComboBox1.SelectedIndex = 2

        ' Fills menu_icerik with the rows for this code; the loop below then reads them back
        ' through Menu_icerikDataGridView, taking its columns 1 and 2 as the two cells of each
        ' working-list row.
        Menu_icerikTableAdapter.Icerik_Bul(Vt01DataSet.menu_icerik, Trim(kodu))

        DataGridView1.Rows.Clear()
        Dim i As Integer
        If Menu_icerikDataGridView.Rows.Count > 0 Then
            For i = 0 To Menu_icerikDataGridView.Rows.Count - 1 Step 1
                DataGridView1.Rows.Add(Trim(Menu_icerikDataGridView.Rows(i).Cells(1).Value), Trim(Menu_icerikDataGridView.Rows(i).Cells(2).Value))
            Next

        End If

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If MenulerDataGridView.Rows.Count = 0 Then
            MsgBox("          Listede Hicbir Menu Bulunamadi.", MsgBoxStyle.OkOnly, "Menu Bulunamadi")
            Exit Sub
        End If
        Dim x As Integer
        Try
            x = MenulerDataGridView.CurrentCell.RowIndex
        Catch ex As Exception

        End Try

        If MsgBox(MenulerDataGridView.Rows(x).Cells(1).Value & " Adli Menuyu Silmek Uzeresiniz. Devam Edip, Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = vbNo Then Exit Sub

        Dim kodu As String

        kodu = Trim(MenulerDataGridView.Rows(x).Cells(0).Value)

        ' Header and contents are deleted by the same trimmed code, so no content rows remain for
        ' the removed menu.
        Me.MenulerTableAdapter.Koda_Gore_Sil(kodu)
        Me.Menu_icerikTableAdapter.Koda_Gore_Sil(kodu)

        Me.MenulerTableAdapter.Fill(Me.Vt01DataSet.menuler)

        TextBox1.Text = ""
        TextBox2.Text = ""
        DataGridView1.Rows.Clear()

        MsgBox("Menunuz Basariyla Silindi", MsgBoxStyle.OkOnly, "Islem Basarili")


    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Menunuz Icin Hicbir Yemek Secmemissiniz. Lutfen Menunuzde Yer Alacak Olan Yemekleri Secin.", MsgBoxStyle.OkOnly, "Yemek Secilmemis")
            Exit Sub
        End If
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Menunuz Icin Hicbir Kod Vermemissiniz. Lutfen Bir Kod Yaziniz.", MsgBoxStyle.OkOnly, "Kod Tanimlanmamis")
            Exit Sub
        End If
        If Len(Trim(TextBox2.Text)) = 0 Then
            MsgBox("          Menunuz Icin Hicbir Ad Vermemissiniz. Lutfen Menunuzu Tanimlayan Bir Ad Yaziniz.", MsgBoxStyle.OkOnly, "Ad Tanimlanmamis")
            Exit Sub
        End If
        If MsgBox(Trim(TextBox2.Text) & " Adli Menunuzu, Kaydetmek/Guncellemek Uzeresiniz. Devam Edip Islemi Tamamlamak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = vbNo Then Exit Sub
        Dim i As Integer
        Dim turu As String = ""

        ' This is the inverse of the mapping in Button1_Click; with no selection, turu stays empty
        ' and is stored that way.
        If ComboBox1.SelectedIndex = 0 Then turu = "S"
        If ComboBox1.SelectedIndex = 1 Then turu = "O"
        If ComboBox1.SelectedIndex = 2 Then turu = "A"

        ' Deleting and then inserting makes saving work for both new and existing codes. For a new
        ' code, the deletes match nothing. For an existing code, the old header and every old
        ' content row are replaced, including dishes removed from the list.
        Me.MenulerTableAdapter.Koda_Gore_Sil(Trim(TextBox1.Text))
        Me.Menu_icerikTableAdapter.Koda_Gore_Sil(Trim(TextBox1.Text))

        Me.MenulerTableAdapter.Insert(Trim(TextBox1.Text), Trim(TextBox2.Text), turu)

        For i = 0 To DataGridView1.Rows.Count - 1 Step 1
            Me.Menu_icerikTableAdapter.Insert(Trim(TextBox1.Text), Trim(DataGridView1.Rows(i).Cells(0).Value), Trim(DataGridView1.Rows(i).Cells(1).Value))
        Next


        ' The list is refilled so that the saved header appears in it.
        Me.MenulerTableAdapter.Fill(Me.Vt01DataSet.menuler)

        TextBox1.Text = ""
        TextBox2.Text = ""
        DataGridView1.Rows.Clear()

        MsgBox("          Menunuz Basariyla Kaydedildi/Guncellendi.", MsgBoxStyle.OkOnly, "Islem Basarili")

    End Sub
End Class
