''' <summary>
''' Changes the password of the "Yonetici" user. Both boxes must be filled and must match before the
''' new value is written through KullanicilarTableAdapter.
''' </summary>
Public Class Form52

    Private Sub Form52_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TextBox1.Select()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Kullanmak Istediginiz Yonetici Sifreniz Kutusunu Bos Biraktiniz. Lutfen Kullanmak Istediginiz Yonetici Sifrenizi Giriniz.", , "Kullanmak Istediginiz Yonetici Sifreniz Kutusu Bos!")
            TextBox1.Select()
            Exit Sub
        End If
        ' Empty boxes are checked in order, and focus moves to the first empty one.
        If Trim(TextBox2.Text) = "" Then
            MsgBox("          Kullanmak Istediginiz Yonetici Sifreniz (Tekrar) Kutusunu Bos Biraktiniz. Lutfen Kullanmak Istediginiz Yonetici Sifrenizi Giriniz.", , "Kullanmak Istediginiz Yonetici Sifreniz (Tekrar) Kutusu Bos!")
            TextBox2.Select()
            Exit Sub
        End If
        If Trim(TextBox1.Text) <> Trim(TextBox2.Text) Then
            MsgBox("          Girdiginiz Sifreler Birbirinden Farkli. Lutfen Her Iki Kutuya da Ayni Sifreyi Giriniz.", , "Sifreler Uyusmuyor.!")
            ' On a mismatch both boxes are cleared, so the user retypes the password twice.
            TextBox1.Text = ""
            TextBox2.Text = ""
            TextBox1.Select()
            Exit Sub
        End If

        ' The trimmed text is stored, so " abc " is saved as "abc" and spaces at either end are
        ' dropped.
        KullanicilarTableAdapter.sifre_guncelle(Trim(TextBox1.Text), "Yonetici")
        MsgBox("          Yonetici Sifreniz Basari Ile Degistirilmistir. Program Acilisinda Artik Yeni Yonetici Sifreniz Ile Giris Yapabilirsiniz.", , "Sifre Degistirme Basarili.!")
        ' The form closes only after a successful write.
        Me.Close()

    End Sub

End Class
