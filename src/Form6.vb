''' <summary>
''' Edits stock groups, each a code and a name, shown in a grid. The load button copies the selected
''' row into two boxes. Save updates the name by code, or inserts the group when no row matched, and
''' delete removes a group by code. Each change refills the table and clears the boxes.
''' </summary>
Public Class Form6

    ''' <summary>
    ''' Clears the code and name boxes. Always returns 1.
    ''' </summary>
    Public Function Temizle()
        TextBox1.Text = ""
        TextBox2.Text = ""
        ' The 1 is returned as Object; no caller uses it.
        Return 1
    End Function

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Stok_gruplariTableAdapter.Fill(Me.Vt01DataSet.stok_gruplari)
        Temizle()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim secilikayit As Integer
        ' An empty grid means there is nothing to load.
        If Stok_gruplariDataGridView.Rows.Count = 0 Then
            MsgBox("          Listede Hicbir Stok Grubu Bulunamadi. Lutfen Stok Grubu Bilgilerini Girip, Kaydet Butonuna Basiniz.", MsgBoxStyle.OkOnly, "Stok Grubu Bulunamadi")
        Else
            ' With no current cell the first row is loaded.
            Try
                ' Without a current cell the exception is swallowed and index 0 is used.
                secilikayit = Stok_gruplariDataGridView.CurrentCell.RowIndex
            Catch ex As Exception

            End Try
            ' Cells 0 and 1 are read as code and name, so this depends on the grid keeping that
            ' column order.
            TextBox1.Text = Stok_gruplariDataGridView.Rows(secilikayit).Cells(0).Value
            TextBox2.Text = Stok_gruplariDataGridView.Rows(secilikayit).Cells(1).Value
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Temizle()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' A blank code stops the save before the name is checked.
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Stok Grubu Kodu Bilgisi Bos Birakilamaz. Lutfen Stok Grubunuz Icin Kisa Bir Kod Giriniz.", MsgBoxStyle.OkOnly, "Kod Girilmemis")
        ElseIf Trim(TextBox2.Text) = "" Then
            MsgBox("          Stok Grubu Adi Bilgisi Bos Birakilamaz. Lutfen Stok Grubunuz Icin Bir Ad Giriniz.", MsgBoxStyle.OkOnly, "Ad Girilmemis")
        ElseIf MsgBox("          " & Trim(TextBox1.Text) & " Koduyla Stok Grubu Kaydi / Guncellemesi Yapilacaktir. Kayit / Guncelleme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.Yes Then
            ' A code already listed gets the new name; a code no row has is inserted.
            If Me.Stok_gruplariTableAdapter.Guncelle(Trim(TextBox2.Text), Trim(TextBox1.Text)) = 0 Then
                ' Reached only when Guncelle changed zero rows. Guncelle takes the name then the
                ' code as key, while Insert takes the code first.
                Me.Stok_gruplariTableAdapter.Insert(Trim(TextBox1.Text), Trim(TextBox2.Text))
            End If
            ' The refill is what shows the change in the grid.
            Me.Stok_gruplariTableAdapter.Fill(Me.Vt01DataSet.stok_gruplari)
            Temizle()
            MsgBox("          Kayit Isleminiz Basariyla Tamamlandi.", MsgBoxStyle.OkOnly, "Islem Basarili")
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Stok Grubu Secilmemis. Lutfen Once Silmek Istediginiz Stok Grubunu Secip, (SECILI GRUBUN BILGILERINI GETIR) Butonuna Basin.", MsgBoxStyle.OkOnly, "Stok Grubu Secilmemis")
        ElseIf MsgBox("          " & Trim(TextBox1.Text) & " Kodlu Stok Grubunu Sistemden Silmek Uzeresiniz. Devam Edip, Bu Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.Yes Then
            ' Sil removes by the trimmed code in the box, which may have been typed rather than
            ' loaded from the grid.
            Me.Stok_gruplariTableAdapter.Sil(Trim(TextBox1.Text))
            Me.Stok_gruplariTableAdapter.Fill(Me.Vt01DataSet.stok_gruplari)
            Temizle()
            MsgBox("          Silme Isleminiz Basariyla Tamamlandi.", MsgBoxStyle.OkOnly, "Islem Basarili")
        End If
    End Sub

End Class
