''' <summary>
''' Windows Forms screen that edits user accounts and their numbered permissions. KullaniciDoldur
''' loads the users table and copies the trimmed user names into DataGridView1, leaving out the row
''' named "Yonetici". Clicking a name calls IzinleriDoldur, which records the name in Label9 and
''' ticks one of 28 check boxes for each permission code stored for that user. Label9 is the shared
''' "selected user" state. The delete handler (Button2) and the save handler (Button3) read it, and
''' they do nothing useful while it is empty. Saving deletes all of the user's permission rows and
''' inserts one row for each ticked box, optionally also changing the password.
''' </summary>
Public Class Form50

    ''' <summary>
    ''' Resets the editing area by unticking all 28 permission boxes and emptying both password
    ''' boxes. It leaves Label9 alone, so the selected user stays set. The return value is always 1,
    ''' and no caller shown here reads it.
    ''' </summary>
    Public Function Temizle()

        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        CheckBox7.Checked = False
        CheckBox8.Checked = False
        CheckBox9.Checked = False
        CheckBox10.Checked = False
        CheckBox11.Checked = False
        CheckBox12.Checked = False
        CheckBox13.Checked = False
        CheckBox14.Checked = False
        CheckBox15.Checked = False
        CheckBox16.Checked = False
        CheckBox17.Checked = False
        CheckBox18.Checked = False
        CheckBox19.Checked = False
        CheckBox20.Checked = False
        CheckBox21.Checked = False
        CheckBox22.Checked = False
        CheckBox23.Checked = False
        CheckBox24.Checked = False
        CheckBox25.Checked = False
        CheckBox26.Checked = False
        CheckBox27.Checked = False
        CheckBox28.Checked = False

        TextBox1.Text = ""
        TextBox2.Text = ""

        Temizle = 1

    End Function

    Public Function KullaniciDoldur()

        ' Clears the boxes first so that permissions from a previously selected user are not left
        ' showing once the list is rebuilt.
        Temizle()

        ' Empties the visible list before refilling it, so repeated calls after a delete do not
        ' add duplicate names.
        DataGridView1.Rows.Clear()

        ' Refreshes the in-memory users table from the database; KullanicilarDataGridView is read
        ' below as the source of names.
        KullanicilarTableAdapter.Fill(Vt01DataSet.kullanicilar)

        ' Nothing is copied unless the source grid reports more than one row.
        If KullanicilarDataGridView.Rows.Count > 1 Then
            ' Sorts by the first column, so the names are copied into DataGridView1 in ascending
            ' order.
            KullanicilarDataGridView.Sort(KullanicilarDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            Dim i As Integer
            Dim kontrol As String

            For i = 0 To KullanicilarDataGridView.Rows.Count - 1
                kontrol = Trim(KullanicilarDataGridView.Rows(i).Cells(0).Value)
                ' Every name except "Yonetici" is listed, so that account cannot be picked here
                ' for editing or deletion.
                If Trim(kontrol) <> "Yonetici" Then
                    DataGridView1.Rows.Add(Trim(kontrol))
                End If
            Next

        End If

        If DataGridView1.Rows.Count > 0 Then
            ' Clears the automatic highlight on the first row, so no user looks selected before
            ' one is actually clicked.
            DataGridView1.CurrentCell.Selected = False
        End If

        ' Emptying Label9 means no user is selected, which makes Button3 exit at once and Button2
        ' show its "no user selected" message.
        Label9.Text = ""

        KullaniciDoldur = 1

    End Function

    ''' <summary>
    ''' Shows the stored permissions of one user. The name goes into Label9, then each row returned
    ''' by Tum_Yetki_bul ticks the box whose number equals the code in column 1. For example, rows
    ''' with codes 3 and 17 tick CheckBox3 and CheckBox17, and every other box stays cleared from
    ''' Temizle. Codes outside 1–28 match no box and are ignored.
    ''' </summary>
    Public Function IzinleriDoldur(ByVal Kullanici As String)

        Temizle()
        ' Label9 is set even for an empty name, and the permission query is then skipped.
        Label9.Text = Trim(Kullanici)
        If Len(Kullanici) > 0 Then
            YetkilerTableAdapter.Tum_Yetki_bul(Vt01DataSet.yetkiler, Trim(Kullanici))
            If YetkilerDataGridView.Rows.Count > 0 Then
                Dim i As Integer
                Dim kontrol As Integer
                For i = 0 To YetkilerDataGridView.Rows.Count - 1
                    ' The code is read from the second column; the first column is not used here.
                    kontrol = YetkilerDataGridView.Rows(i).Cells(1).Value
                    If kontrol = 1 Then CheckBox1.Checked = True
                    If kontrol = 2 Then CheckBox2.Checked = True
                    If kontrol = 3 Then CheckBox3.Checked = True
                    If kontrol = 4 Then CheckBox4.Checked = True
                    If kontrol = 5 Then CheckBox5.Checked = True
                    If kontrol = 6 Then CheckBox6.Checked = True
                    If kontrol = 7 Then CheckBox7.Checked = True
                    If kontrol = 8 Then CheckBox8.Checked = True
                    If kontrol = 9 Then CheckBox9.Checked = True
                    If kontrol = 10 Then CheckBox10.Checked = True
                    If kontrol = 11 Then CheckBox11.Checked = True
                    If kontrol = 12 Then CheckBox12.Checked = True
                    If kontrol = 13 Then CheckBox13.Checked = True
                    If kontrol = 14 Then CheckBox14.Checked = True
                    If kontrol = 15 Then CheckBox15.Checked = True
                    If kontrol = 16 Then CheckBox16.Checked = True
                    If kontrol = 17 Then CheckBox17.Checked = True
                    If kontrol = 18 Then CheckBox18.Checked = True
                    If kontrol = 19 Then CheckBox19.Checked = True
                    If kontrol = 20 Then CheckBox20.Checked = True
                    If kontrol = 21 Then CheckBox21.Checked = True
                    If kontrol = 22 Then CheckBox22.Checked = True
                    If kontrol = 23 Then CheckBox23.Checked = True
                    If kontrol = 24 Then CheckBox24.Checked = True
                    If kontrol = 25 Then CheckBox25.Checked = True
                    If kontrol = 26 Then CheckBox26.Checked = True
                    If kontrol = 27 Then CheckBox27.Checked = True
                    If kontrol = 28 Then CheckBox28.Checked = True

                Next
            End If
        End If


        IzinleriDoldur = 1

    End Function

    Private Sub Form50_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        KullaniciDoldur()

    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        ' A click can arrive with no current row, for example when the grid is empty, so the
        ' handler exits instead of reading a missing row.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub

        IzinleriDoldur(Trim(DataGridView1.CurrentRow.Cells(0).Value))

    End Sub

    ''' <summary>
    ''' Deletes the user named in Label9 from both the users table and the permissions table, after
    ''' a confirmation prompt.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        Dim ad As String

        ad = Trim(Label9.Text)

        ' Compares the name with Form1.Label8. If they match, the message refuses to let the
        ' account delete itself. This check runs before the empty-name check.
        If Trim(Form1.Label8.Text) = Trim(ad) Then

            MsgBox("          Kendi Kullanici Hesabinizi Silemezsiniz. Baska Bir Kullanici Olarak Girip Silmeyi Deneyin.", MsgBoxStyle.OkOnly, "Kullanici Kendisini Silemez")

            Exit Sub

        End If

        If Len(Trim(ad)) = 0 Then

            MsgBox("          Silmek Icin Hicbir Kullanici Secmemissiniz.", MsgBoxStyle.OkOnly, "Kullanici Secilmemis")

            Exit Sub

        End If

        If MsgBox("          '" & Trim(ad) & "' Adli Kullanici Sistemden Tamamen Silinecektir." & vbCr & vbCr & "          Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' User and permission rows are removed with two separate calls, one per table adapter.
        KullanicilarTableAdapter.Kullanici_Sil(Trim(ad))
        YetkilerTableAdapter.Kullanici_Sil(Trim(ad))
        ' Reloading the list removes the deleted name from the grid and also clears Label9, so a
        ' second click cannot target the same name again.
        KullaniciDoldur()
        MsgBox("          '" & Trim(ad) & "' Adli Kullanici Sistemden Basariyla Silinmistir.", MsgBoxStyle.OkOnly, "Silme Islemi Basarili")

    End Sub

    ''' <summary>
    ''' Saves the edited permissions for the user in Label9 and, if a password was typed, the new
    ''' password as well.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        If Len(Trim(Label9.Text)) = 0 Then

            Exit Sub

        End If

        Dim DegistiMi As Boolean

        ' A password change is assumed only when at least one box has text. With both boxes empty,
        ' only the permissions are rewritten.
        If Len(Trim(TextBox1.Text)) = 0 And Len(Trim(TextBox2.Text)) = 0 Then

            DegistiMi = False

        Else

            DegistiMi = True


        End If

        ' Both boxes must match after trimming. Two empty boxes count as a match, so a
        ' permissions-only save passes this check.
        If Trim(TextBox1.Text) <> Trim(TextBox2.Text) Then

            MsgBox("          Kullanici Icin Belirlediginiz Sifreler Birbirinden Farkli. Lutfen Her Iki Kutuya da Kullaniciya Atayacaginiz Yeni Sifreyi Yazin.", MsgBoxStyle.OkOnly, "Sifreler Farkli")

            TextBox1.Select()

            Exit Sub

        End If

        If DegistiMi Then

            If MsgBox("          Kullanicinizin Sifresi ve Yetkileri Belirlediginiz Sekilde Guncellenecektir." & vbCr & vbCr & "          Devam Edip, Bu Guncelleme Islemini Onayliyor musunuz?", MsgBoxStyle.YesNo, "Guncelleme Onayi") = MsgBoxResult.No Then
                Exit Sub
            End If

            ' The trimmed new password is written, keyed by the selected user name.
            KullanicilarTableAdapter.sifre_guncelle(Trim(TextBox1.Text), Trim(Label9.Text))

        Else

            If MsgBox("          Kullanicinizin Yetkileri Belirlediginiz Sekilde Guncellenecektir." & vbCr & vbCr & "          Devam Edip, Bu Guncelleme Islemini Onayliyor musunuz?", MsgBoxStyle.YesNo, "Guncelleme Onayi") = MsgBoxResult.No Then
                Exit Sub
            End If

        End If

        ' Saving replaces everything: all existing permission rows are deleted, and only the
        ' ticked boxes are inserted again. A box left unticked therefore removes that permission.
        ' For example, ticking only boxes 2 and 5 leaves exactly two rows, with codes 2 and 5.
        YetkilerTableAdapter.Kullanici_Sil(Trim(Label9.Text))

        ' Each box N inserts the code N, which mirrors the mapping that IzinleriDoldur uses when
        ' reading.
        If CheckBox1.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 1)
        If CheckBox2.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 2)
        If CheckBox3.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 3)
        If CheckBox4.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 4)
        If CheckBox5.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 5)
        If CheckBox6.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 6)
        If CheckBox7.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 7)
        If CheckBox8.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 8)
        If CheckBox9.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 9)
        If CheckBox10.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 10)
        If CheckBox11.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 11)
        If CheckBox12.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 12)
        If CheckBox13.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 13)
        If CheckBox14.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 14)
        If CheckBox15.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 15)
        If CheckBox16.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 16)
        If CheckBox17.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 17)
        If CheckBox18.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 18)
        If CheckBox19.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 19)
        If CheckBox20.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 20)
        If CheckBox21.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 21)
        If CheckBox22.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 22)
        If CheckBox23.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 23)
        If CheckBox24.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 24)
        If CheckBox25.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 25)
        If CheckBox26.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 26)
        If CheckBox27.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 27)
        If CheckBox28.Checked = True Then YetkilerTableAdapter.Insert(Trim(Label9.Text), 28)

        MsgBox("          Tum Bilgiler Basariyla Guncellendi.", MsgBoxStyle.OkOnly, "Guncelleme Basarili")

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' Opens Form51 modally, so this form waits until that dialog is closed.
        Form51.ShowDialog()

    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        ' Only the boxes are cleared and the selected user stays. Pressing Button3 afterwards
        ' would save an empty permission set for that user.
        Temizle()

    End Sub

    ''' <summary>
    ''' Ticks all 28 permission boxes. Nothing is written until Button3 is pressed.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

        CheckBox1.Checked = True
        CheckBox2.Checked = True
        CheckBox3.Checked = True
        CheckBox4.Checked = True
        CheckBox5.Checked = True
        CheckBox6.Checked = True
        CheckBox7.Checked = True
        CheckBox8.Checked = True
        CheckBox9.Checked = True
        CheckBox10.Checked = True
        CheckBox11.Checked = True
        CheckBox12.Checked = True
        CheckBox13.Checked = True
        CheckBox14.Checked = True
        CheckBox15.Checked = True
        CheckBox16.Checked = True
        CheckBox17.Checked = True
        CheckBox18.Checked = True
        CheckBox19.Checked = True
        CheckBox20.Checked = True
        CheckBox21.Checked = True
        CheckBox22.Checked = True
        CheckBox23.Checked = True
        CheckBox24.Checked = True
        CheckBox25.Checked = True
        CheckBox26.Checked = True
        CheckBox27.Checked = True
        CheckBox28.Checked = True

    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click

        Dim YoutubeVideo As String

        YoutubeVideo = "https://www.help-videos.example/wp-content/uploads/2018/ambar/04-Kullanici_Yonetimi.mp4"

        Try

            ' Passes the address to the shell so it opens in the default handler. Any exception is
            ' caught and discarded, so a failure shows no message.
            Process.Start(YoutubeVideo)

        Catch ex As Exception

        End Try

    End Sub


End Class
