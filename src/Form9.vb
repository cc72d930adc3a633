''' <summary>
''' Edits food groups, each a code and a name. The load button copies the grid's selected row into
''' two boxes. Save tries an update by code and inserts when no row changed, and delete removes by
''' code. Each change refills the table and clears the boxes.
''' </summary>
Public Class Form9

    ''' <summary>
    ''' Clears the code and name boxes. Always returns 1.
    ''' </summary>
    Public Function Temizle()
        TextBox1.Text = ""
        TextBox2.Text = ""
        ' Always returns 1 as an Object.
        Return 1
    End Function

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is filled on load, and the boxes start empty.
        Me.Yemek_gruplariTableAdapter.Fill(Me.Vt01DataSet.yemek_gruplari)
        Temizle()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim secilikayit As Integer
        ' An empty grid shows a message and no row is read.
        If Yemek_gruplariDataGridView.Rows.Count = 0 Then
            MsgBox("          Listede Hicbir Yemek Grubu Bulunamadi. Lutfen Yemek Grubu Bilgilerini Girip, Kaydet Butonuna Basiniz.", MsgBoxStyle.OkOnly, "Yemek Grubu Bulunamadi")
        Else
            ' With no current cell the first row is loaded.
            Try
                ' When nothing is selected the swallowed exception leaves the index at 0.
                secilikayit = Yemek_gruplariDataGridView.CurrentCell.RowIndex
            Catch ex As Exception

            End Try
            ' Column 0 is read as the code and column 1 as the name.
            TextBox1.Text = Yemek_gruplariDataGridView.Rows(secilikayit).Cells(0).Value
            TextBox2.Text = Yemek_gruplariDataGridView.Rows(secilikayit).Cells(1).Value
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Temizle()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Both fields must be non-blank after trimming.
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Yemek Grubu Kodu Bilgisi Bos Birakilamaz. Lutfen Yemek Grubunuz Icin Kisa Bir Kod Giriniz.", MsgBoxStyle.OkOnly, "Kod Girilmemis")
        ElseIf Trim(TextBox2.Text) = "" Then
            MsgBox("          Yemek Grubu Adi Bilgisi Bos Birakilamaz. Lutfen Yemek Grubunuz Icin Bir Ad Giriniz.", MsgBoxStyle.OkOnly, "Ad Girilmemis")
        ElseIf MsgBox("          " & Trim(TextBox1.Text) & " Koduyla Yemek Grubu Kaydi / Guncellemesi Yapilacaktir. Kayit / Guncelleme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.Yes Then
            ' A code already listed gets the new name; a code no row has is inserted.
            If Me.Yemek_gruplariTableAdapter.Guncelle(Trim(TextBox2.Text), Trim(TextBox1.Text)) = 0 Then
                ' Inserts only when the update touched no row. The argument order differs from
                ' Guncelle: here the code comes first.
                Me.Yemek_gruplariTableAdapter.Insert(Trim(TextBox1.Text), Trim(TextBox2.Text))
            End If
            ' Refilling after the write keeps the grid in step with the database.
            Me.Yemek_gruplariTableAdapter.Fill(Me.Vt01DataSet.yemek_gruplari)
            Temizle()
            MsgBox("          Kayit Isleminiz Basariyla Tamamlandi.", MsgBoxStyle.OkOnly, "Islem Basarili")
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Yemek Grubu Secilmemis. Lutfen Once Silmek Istediginiz Yemek Grubunu Secip, (SECILI GRUBUN BILGILERINI GETIR) Butonuna Basin.", MsgBoxStyle.OkOnly, "Yemek Grubu Secilmemis")
        ElseIf MsgBox("          " & Trim(TextBox1.Text) & " Kodlu Yemek Grubunu Sistemden Silmek Uzeresiniz. Devam Edip, Bu Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.Yes Then
            ' The delete key is the trimmed code from the box.
            Me.Yemek_gruplariTableAdapter.Sil(Trim(TextBox1.Text))
            Me.Yemek_gruplariTableAdapter.Fill(Me.Vt01DataSet.yemek_gruplari)
            Temizle()
            MsgBox("          Silme Isleminiz Basariyla Tamamlandi.", MsgBoxStyle.OkOnly, "Islem Basarili")
        End If
    End Sub

End Class
