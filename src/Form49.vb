Imports System.Data.OleDb

Public Class Form49

    ''' <summary>
    ''' Validates the login, shows Form1 on success and returns 1 on every path; its callers ignore
    ''' the result, so the messages and focus changes are the only feedback.
    ''' </summary>
    Function OturumAc()

        ' The password is trimmed before the empty check, so a box holding only spaces counts as
        ' empty.
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Lutfen Kullanici Sifrenizi Giriniz.", , "Kullanici Sifresi Girilmemis.!")
            TextBox1.Select()
            Return 1
        End If
        ' Kullanici_Bul fills the kullanicilar table with the trimmed name chosen in ComboBox1, so
        ' row 0 of the bound grid is expected to be that user.
        KullanicilarTableAdapter.Kullanici_Bul(Vt01DataSet.kullanicilar, Trim(ComboBox1.Text))
        ' SifreDogru receives the typed password and the value in the grid's second column for
        ' that row; on a mismatch the box is cleared so the user starts the password again.
        If Not KullanicilarTableAdapter.SifreDogru(Trim(TextBox1.Text), Trim(KullanicilarDataGridView.Rows(0).Cells(1).Value)) Then
            MsgBox("          Yanlis Sifre Girdiniz. Lutfen Sifrenizi Duzeltiniz. (Eger 'Yonetici' Sifrenizi Unuttuysaniz, 'Sifremi Unuttum' Butonuna Basiniz. Diger Kullanicilar Icin Sifre Degisiklikleri Sadece Yonetici Tarafindan, Ana Sayfadaki 'Kullanici Yonetimi' Bolumunden Yapilabilmektedir.)", , "Kullanici Sifresi Hatali.!")
            TextBox1.Text = ""
            TextBox1.Select()
            Return 1
        End If

        ' Form1 receives the logged-in user's name through its Label8 before it is shown.
        Form1.Label8.Text = Trim(ComboBox1.Text)
        Form1.Show()
        Return 1

    End Function

    ''' <summary>
    ''' Picks one of two panels: Panel1 for creating the Yonetici password, or Panel3 for the normal
    ''' login.
    ''' </summary>
    Private Sub Form49_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        KurumTableAdapter.Fill(Vt01DataSet.Kurum)
        KullanicilarTableAdapter.Fill(Vt01DataSet.kullanicilar)
        ' The setup panel appears only while the first Kurum row's first cell still holds this
        ' marker value.
        If KurumDataGridView.Rows(0).Cells(0).Value = "ilkyklm" Then
            Panel3.Visible = False
            Panel1.Visible = True
            Panel1.Left = 22
            Panel1.Top = 30
            TextBox2.Select()
        Else
            Panel3.Visible = True
            Panel1.Visible = False
            Panel3.Left = 113
            Panel3.Top = 67
            TextBox1.Select()

            KullanicilarTableAdapter.Fill(Vt01DataSet.kullanicilar)
            ' Yonetici is added first, and the loop below skips rows named Yonetici, so it appears
            ' once and sits at index 0.
            ComboBox1.Items.Add("Yonetici")
            Dim ind As Integer = 0
            ' Every grid row is read, so every other user name is added in grid order after
            ' Yonetici.
            For satir As Integer = ind To KullanicilarDataGridView.Rows.Count - 1
                If Trim(KullanicilarDataGridView.Rows(satir).Cells(0).Value) <> "Yonetici" Then
                    ComboBox1.Items.Add(Trim(KullanicilarDataGridView.Rows(satir).Cells(0).Value))
                End If
            Next

            ' Setting the index raises SelectedIndexChanged, which clears and focuses the password
            ' box.
            ComboBox1.SelectedIndex = 0
        End If

    End Sub

    Private Sub Label3_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Label3.MouseEnter
        Label3.ForeColor = System.Drawing.Color.Red
    End Sub

    Private Sub Label3_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Label3.MouseLeave
        Label3.ForeColor = System.Drawing.Color.Black
    End Sub

    Private Sub Label5_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Label5.MouseEnter
        Label5.BackColor = System.Drawing.Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label5_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = System.Drawing.Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Enter in the password box submits the same way as clicking Label5.
    ''' </summary>
    Private Sub TextBox1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown

        If e.KeyCode = Keys.Return Then
            OturumAc()
        End If

    End Sub

    ''' <summary>
    ''' A different user's password must not carry over, so any change of user empties the box.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        TextBox1.Text = ""
        TextBox1.Select()
    End Sub

    Private Sub Label5_Click(sender As System.Object, e As System.EventArgs) Handles Label5.Click
        OturumAc()
    End Sub

    Private Sub Label3_Click(sender As System.Object, e As System.EventArgs) Handles Label3.Click
        ' Only the Yonetici entry may open Form52; for any other name a message explains where
        ' those passwords are changed.
        If Trim(ComboBox1.Text) <> "Yonetici" Then
            MsgBox("          Bu Bolumunden Sadece Yonetici Sifresi Degistirilebilir. Eger Yonetici iseniz, Lutfen Once Kullanicilar Listesinden 'Yonetici' yi Seciniz ve Ardindan 'Sifre Islemleri' Butonuna Tekrar Basiniz. Diger Kullanicilar Icin Sifre Degisiklikleri Sadece Yonetici Tarafindan, Ana Sayfadaki 'Kullanici Islemleri' Bolumunden Yapilabilmektedir.", , "Yonetici Adli Kullaniciyi Seciniz.!")
            Exit Sub
        End If
        Form52.Show()
    End Sub

    Private Sub Label11_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = System.Drawing.Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label11_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = System.Drawing.Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Creates the Yonetici password from the setup panel after three checks: first box not empty,
    ''' second box not empty, and both equal after trimming.
    ''' </summary>
    Private Sub Label11_Click(sender As System.Object, e As System.EventArgs) Handles Label11.Click

        If Trim(TextBox2.Text) = "" Then
            MsgBox("          Kullanmak Istediginiz Yonetici Sifreniz Kutusunu Bos Biraktiniz. Lutfen Kullanmak Istediginiz Yonetici Sifrenizi Giriniz.", , "Kullanmak Istediginiz Yonetici Sifreniz Kutusu Bos!")
            TextBox2.Select()
            Exit Sub
        End If
        If Trim(TextBox3.Text) = "" Then
            MsgBox("          Kullanmak Istediginiz Yonetici Sifreniz (Tekrar) Kutusunu Bos Biraktiniz. Lutfen Kullanmak Istediginiz Yonetici Sifrenizi Giriniz.", , "Kullanmak Istediginiz Yonetici Sifreniz (Tekrar) Kutusu Bos!")
            TextBox3.Select()
            Exit Sub
        End If
        ' On a mismatch both boxes are cleared so the user types the pair again.
        If Trim(TextBox2.Text) <> Trim(TextBox3.Text) Then
            MsgBox("          Girdiginiz Sifreler Birbirinden Farkli. Lutfen Her Iki Kutuya da Ayni Sifreyi Giriniz.", , "Sifreler Uyusmuyor.!")
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox2.Select()
            Exit Sub
        End If

        ' The Kurum marker is updated with "ok" and only then is the trimmed password stored for
        ' Yonetici; the user then enters Form1 as Yonetici without passing through the login
        ' check.
        KurumTableAdapter.kodguncelle("ok")
        KullanicilarTableAdapter.sifre_guncelle(Trim(TextBox2.Text), "Yonetici")
        MsgBox("          Yonetici Sifreniz Basari Ile Olusturulmustur. Program Acilisinda Artik Olusturdugunuz Yonetici Sifreniz Ile Giris Yapabilirsiniz.", , "Sifre Olusturma Basarili.!")
        Form1.Label8.Text = "Yonetici"
        Form1.Show()
    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Dim Url = "https://www.vendor.example/wp-content/uploads/2018/ambar/02-Sifre_islemleri.mp4"
        ' Process.Start hands the web address to the system's default handler; any exception is
        ' caught and ignored, so a failed launch leaves the form unchanged.
        Try

            Process.Start(Url)

        Catch ex As Exception

        End Try
    End Sub

End Class
