''' <summary>
''' Collects a new user name and a password typed twice, and on Button3's click checks them in
''' order, stops at the first failure with a message and focus on the failing box, then inserts the
''' user, calls Form50.KullaniciDoldur and closes.
''' </summary>
Public Class Form51

    Private Sub Form51_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TextBox26.Select()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        If Len(Trim(TextBox26.Text)) = 0 Then
            MsgBox("          Kullanici Adi Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Veri Eksik")
            TextBox26.Select()
            Exit Sub
        End If


        ' The query fills the kullanicilar table with the trimmed name, and the grid's row count
        ' read right after serves as the duplicate-name check.
        Me.KullanicilarTableAdapter.Kullanici_Bul(Me.Vt01DataSet.kullanicilar, Trim(TextBox26.Text))
        If KullanicilarDataGridView.Rows.Count > 0 Then
            MsgBox("          " & "'" & Trim(TextBox26.Text) & "' Adli Bir Kullanici Sistemde Zaten Kayitlidir. Lutfen Baska Bir Kullanici Adi Belirleyiniz.", 0, "Kullanici Daha Onceden Kayitlanmis")
            Me.TextBox26.Select()
            Exit Sub
        End If


        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Kullanicinin Programa Giris Icin Kullanacagi Sifreyi Yazmamissiniz. Lutfen Kullaniciniza Bir Sifre Belirleyin.", 0, "Sifre Belirtilmemis")
            TextBox1.Select()
            Exit Sub
        End If

        ' Both boxes are trimmed before comparing, so "abc " matches "abc", and the trimmed text
        ' is what gets stored.
        If Trim(TextBox1.Text) <> Trim(TextBox2.Text) Then
            MsgBox("          Girdiginiz Sifreler Birbirinden Farkli. Lutfen Her Iki Sifre Kutusuna da Ayni Sifreyi Yaziniz.", 0, "Sifreler Uyusmuyor")
            TextBox1.Select()
            Exit Sub
        End If

        KullanicilarTableAdapter.Insert(Trim(TextBox26.Text), Trim(TextBox1.Text))
        ' This runs only after Insert returns without an exception.
        Form50.KullaniciDoldur()
        MsgBox("          " & "'" & Trim(TextBox26.Text) & "' Adli Kullanici Basariyla Olusturulmustur. 'Kayitli Kullanicilar' Listesinden Kullanicinizi Secip, Yetkilendirme Islemlerine Baslayabilirsiniz.", 0, "Kullanici Olusturma Basarili")
        Me.Close()
        Me.Dispose()
    End Sub
End Class
