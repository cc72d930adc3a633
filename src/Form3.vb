''' <summary>
''' Lets the user pick the active working year or add a new one. On load the years table fills the
''' list, and the year shown on Form1 is preselected. Adding a year checks that it has four digits
''' and is not already in the list. It then inserts the year, refills the list and selects the new
''' entry. Making a year active needs confirmation. It writes the year through KurumTableAdapter,
''' has Form1 reload its data and shows the new year on Form1 before closing.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        YillarTableAdapter.Fill(Vt01DataSet.yillar)
        Label2.Text = Trim(Form1.Label2.Text)
        ' FindStringExact returns -1 when Form1's year is not in the list, which leaves nothing
        ' selected.
        ListBox1.SelectedIndex = ListBox1.FindStringExact(Label2.Text)
        TextBox1.Text = ""

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        ' Each # in the Like pattern matches one digit, so only exactly four digits pass: "1234"
        ' is accepted, while "123" and "12a4" are rejected.
        If Not Trim(TextBox1.Text) Like "####" Then
            MsgBox("          Lutfen Eklemek Istediginiz Yili 4 Haneli Olarak Giriniz.", MsgBoxStyle.OkOnly, "Yil Hatali")
            TextBox1.Select()
            Exit Sub
        End If

        ' The duplicate check runs against the list items already loaded, not against a fresh
        ' query.
        If ListBox1.FindStringExact(Trim(TextBox1.Text)) >= 0 Then
            MsgBox("          '" & Trim(TextBox1.Text) & "' Yili Sistemde Zaten Kayitlidir.", MsgBoxStyle.OkOnly, "Yil Daha Onceden Kayitlanmis")
            TextBox1.Select()
            Exit Sub
        End If

        YillarTableAdapter.Insert(Trim(TextBox1.Text))
        ' The list must be refilled before the next line so that the new year exists as an item to
        ' select.
        YillarTableAdapter.Fill(Vt01DataSet.yillar)
        ListBox1.SelectedIndex = ListBox1.FindStringExact(Trim(TextBox1.Text))
        MsgBox("          '" & Trim(TextBox1.Text) & "' Yili Basariyla Eklendi. Aktif Calisma Yili Yapmak Icin 'AKTIF YIL YAP' Butonuna Basiniz.", MsgBoxStyle.OkOnly, "Yil Ekleme Basarili")
        TextBox1.Text = ""

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' With no year selected the button does nothing.
        If ListBox1.SelectedIndex < 0 Then Exit Sub

        Dim yil As String = Trim(ListBox1.Text)

        If MsgBox("          '" & yil & "' Yili Aktif Calisma Yili Yapilacaktir." & vbCr & vbCr & "          Bu Islemi Onayliyor musunuz?", MsgBoxStyle.YesNo, "Aktif Yil Onayi") = MsgBoxResult.No Then
            Exit Sub
        End If

        KurumTableAdapter.aktif_yil_guncelle(yil)
        ' Form1 reloads its data first, then its label is overwritten with the chosen year.
        Form1.Bilgi_Doldur()
        Form1.Label2.Text = yil
        Me.Close()

    End Sub

End Class
