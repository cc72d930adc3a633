''' <summary>
''' Edits material units, each a code and a name, in a grid with two boxes. The load button copies
''' the selected row into the boxes. Save updates the name for an existing code and inserts when
''' nothing matched. Delete removes by code. After either change the table is refilled and the boxes
''' cleared.
''' </summary>
Public Class Form7

    ''' <summary>
    ''' Clears the code and name boxes. Always returns 1.
    ''' </summary>
    Public Function Temizle()
        TextBox1.Text = ""
        TextBox2.Text = ""
        ' The return type is undeclared, so 1 comes back as Object and the callers ignore it.
        Return 1
    End Function

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is filled before the boxes are cleared so that the grid is ready when the form
        ' shows.
        Me.Malzeme_birimleriTableAdapter.Fill(Me.Vt01DataSet.malzeme_birimleri)
        Temizle()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim secilikayit As Integer
        ' A message replaces the row read when no unit is listed.
        If Malzeme_birimleriDataGridView.Rows.Count = 0 Then
            MsgBox("          Listede Hicbir Malzeme Birimi Bulunamadi. Lutfen Malzeme Birimi Bilgilerini Girip, Kaydet Butonuna Basiniz.", MsgBoxStyle.OkOnly, "Malzeme Birimi Bulunamadi")
        Else
            ' With no current cell the first row is loaded.
            Try
                ' A Nothing CurrentCell throws, the catch swallows it, and index 0 stays in place.
                secilikayit = Malzeme_birimleriDataGridView.CurrentCell.RowIndex
            Catch ex As Exception

            End Try
            ' The code is taken from column 0 and the name from column 1 of the grid.
            TextBox1.Text = Malzeme_birimleriDataGridView.Rows(secilikayit).Cells(0).Value
            TextBox2.Text = Malzeme_birimleriDataGridView.Rows(secilikayit).Cells(1).Value
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Temizle()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The code is validated before the name, so only one message appears per attempt.
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Malzeme Birimi Kodu Bilgisi Bos Birakilamaz. Lutfen Malzeme Biriminiz Icin Kisa Bir Kod Giriniz.", MsgBoxStyle.OkOnly, "Kod Girilmemis")
        ElseIf Trim(TextBox2.Text) = "" Then
            MsgBox("          Malzeme Birimi Adi Bilgisi Bos Birakilamaz. Lutfen Malzeme Biriminiz Icin Bir Ad Giriniz.", MsgBoxStyle.OkOnly, "Ad Girilmemis")
        ElseIf MsgBox("          " & Trim(TextBox1.Text) & " Koduyla Malzeme Birimi Kaydi / Guncellemesi Yapilacaktir. Kayit / Guncelleme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.Yes Then
            ' A code already listed gets the new name; a code no row has is inserted.
            If Me.Malzeme_birimleriTableAdapter.Guncelle(Trim(TextBox2.Text), Trim(TextBox1.Text)) = 0 Then
                ' Guncelle returning 0 means no row had this code, so a new unit is inserted with
                ' the code first, in column order.
                Me.Malzeme_birimleriTableAdapter.Insert(Trim(TextBox1.Text), Trim(TextBox2.Text))
            End If
            ' After the refill the grid shows the saved unit.
            Me.Malzeme_birimleriTableAdapter.Fill(Me.Vt01DataSet.malzeme_birimleri)
            Temizle()
            MsgBox("          Kayit Isleminiz Basariyla Tamamlandi.", MsgBoxStyle.OkOnly, "Islem Basarili")
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Malzeme Birimi Secilmemis. Lutfen Once Silmek Istediginiz Malzeme Birimini Secip, (SECILI BIRIMIN BILGILERINI GETIR) Butonuna Basin.", MsgBoxStyle.OkOnly, "Malzeme Birimi Secilmemis")
        ElseIf MsgBox("          " & Trim(TextBox1.Text) & " Kodlu Malzeme Birimini Sistemden Silmek Uzeresiniz. Devam Edip, Bu Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.Yes Then
            ' Deletes the unit whose code is in the box after trimming.
            Me.Malzeme_birimleriTableAdapter.Sil(Trim(TextBox1.Text))
            Me.Malzeme_birimleriTableAdapter.Fill(Me.Vt01DataSet.malzeme_birimleri)
            Temizle()
            MsgBox("          Silme Isleminiz Basariyla Tamamlandi.", MsgBoxStyle.OkOnly, "Islem Basarili")
        End If
    End Sub

End Class
