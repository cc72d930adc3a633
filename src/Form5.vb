''' <summary>
''' Maintains firm records through a grid and thirteen text boxes. Button1 copies the selected grid
''' row into the boxes. Save requires a code and a title, then updates by code and falls back to an
''' insert when no row matched. Delete removes a firm by code. After each save or delete the table
''' is refilled and the boxes are cleared, so the grid reflects the database.
''' </summary>
Public Class Form5

    ''' <summary>
    ''' Clears the thirteen entry boxes. Always returns 1.
    ''' </summary>
    Public Function Temizle()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
        TextBox11.Text = ""
        TextBox12.Text = ""
        TextBox13.Text = ""
        ' The function has no declared type, so the 1 comes back as Object and the callers here
        ' ignore it.
        Return 1
    End Function

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is filled before the boxes are cleared, so the form opens with the list shown
        ' and an empty entry area.
        Me.FirmalarTableAdapter.Fill(Me.Vt01DataSet.firmalar)
        Temizle()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim secilikayit As Integer
        Dim satir As DataRowView
        ' An empty grid shows a message instead of reading a row.
        If FirmalarDataGridView.Rows.Count = 0 Then
            MsgBox("          Listede Hicbir Firma Bulunamadi. Lutfen Firma Bilgilerini Girip, Kaydet Butonuna Basiniz.", MsgBoxStyle.OkOnly, "Firma Bulunamadi")
        Else
            ' With no current cell the first row is loaded. The grid shows only code and title, so
            ' the other fields come from the row behind it.
            Try
                ' When CurrentCell is Nothing the exception is swallowed, and secilikayit keeps
                ' its default 0.
                secilikayit = FirmalarDataGridView.CurrentCell.RowIndex
            Catch ex As Exception

            End Try
            ' DataBoundItem is the DataRowView behind the grid row, so fields can be read by
            ' column name.
            satir = FirmalarDataGridView.Rows(secilikayit).DataBoundItem
            TextBox1.Text = satir("firma_kodu")
            TextBox2.Text = satir("unvani")
            TextBox3.Text = satir("yetkili")
            TextBox4.Text = satir("adres")
            TextBox5.Text = satir("il")
            TextBox6.Text = satir("ilce")
            TextBox7.Text = satir("sabit_tel")
            TextBox8.Text = satir("cep_tel")
            TextBox9.Text = satir("faks")
            TextBox10.Text = satir("mail")
            TextBox11.Text = satir("vergi_dairesi")
            TextBox12.Text = satir("vergi_no")
            TextBox13.Text = satir("bilgi_notu")
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Temizle()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The code check comes first, so with both boxes empty only the code message appears.
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Firma Kodu Bilgisi Bos Birakilamaz. Lutfen Firmaniz Icin Kisa Bir Kod Giriniz.", MsgBoxStyle.OkOnly, "Kod Girilmemis")
        ElseIf Trim(TextBox2.Text) = "" Then
            MsgBox("          Firma Unvani Bilgisi Bos Birakilamaz. Lutfen Firmanizin Unvanini Giriniz.", MsgBoxStyle.OkOnly, "Unvan Girilmemis")
        ElseIf MsgBox("          " & Trim(TextBox1.Text) & " Koduyla Firma Kaydi / Guncellemesi Yapilacaktir. Kayit / Guncelleme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.Yes Then
            ' A listed code gets its details updated and keeps its borc, alacak and bakiye; a new
            ' code is inserted with all three at zero.
            If Me.FirmalarTableAdapter.Firma_Guncelle(Trim(TextBox2.Text), Trim(TextBox3.Text), Trim(TextBox4.Text), Trim(TextBox5.Text), Trim(TextBox6.Text), Trim(TextBox7.Text), Trim(TextBox8.Text), Trim(TextBox9.Text), Trim(TextBox10.Text), Trim(TextBox11.Text), Trim(TextBox12.Text), Trim(TextBox13.Text), Trim(TextBox1.Text)) = 0 Then
                ' Insert takes the values in table column order with the code first, while
                ' Firma_Guncelle takes the code last as its key.
                Me.FirmalarTableAdapter.Insert(Trim(TextBox1.Text), Trim(TextBox2.Text), Trim(TextBox3.Text), Trim(TextBox4.Text), Trim(TextBox5.Text), Trim(TextBox6.Text), Trim(TextBox7.Text), Trim(TextBox8.Text), Trim(TextBox9.Text), Trim(TextBox10.Text), Trim(TextBox11.Text), Trim(TextBox12.Text), Trim(TextBox13.Text), 0, 0, 0)
            End If
            ' The grid is refilled so that an inserted firm appears and an updated one shows its
            ' new values.
            Me.FirmalarTableAdapter.Fill(Me.Vt01DataSet.firmalar)
            Temizle()
            MsgBox("          Kayit Isleminiz Basariyla Tamamlandi.", MsgBoxStyle.OkOnly, "Islem Basarili")
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Firma Secilmemis. Lutfen Once Silmek Istediginiz Firmayi Secip, (SECILI FIRMANIN BILGILERINI GETIR) Butonuna Basin.", MsgBoxStyle.OkOnly, "Firma Secilmemis")
        ElseIf MsgBox("          " & Trim(TextBox1.Text) & " Kodlu Firmayi Sistemden Silmek Uzeresiniz. Devam Edip, Bu Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.Yes Then
            ' Deletion is by code alone, whatever else the boxes hold.
            Me.FirmalarTableAdapter.Firma_Sil(Trim(TextBox1.Text))
            Me.FirmalarTableAdapter.Fill(Me.Vt01DataSet.firmalar)
            Temizle()
            MsgBox("          Silme Isleminiz Basariyla Tamamlandi.", MsgBoxStyle.OkOnly, "Islem Basarili")
        End If
    End Sub

End Class
