''' <summary>
''' Edits the institution's fixed settings. Load copies cells 0 to 3 and 5 to 10 of row 0 of
''' Form1.KurumDataGridView into the controls. Button1 writes them back through bilgi_guncelle,
''' calls Form1.Bilgi_Doldur and closes. Cell 3 holds the costing method that Form17 and Form24
''' read, with the combo box mapping index 0 to "1" and any other index to "2".
''' </summary>
Public Class Form2

    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        TextBox1.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(0).Value)
        TextBox2.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(1).Value)
        TextBox3.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(2).Value)
        ' Only "1" means weighted average; any other value is the lot order.
        If Trim(Form1.KurumDataGridView.Rows(0).Cells(3).Value) = "1" Then ComboBox1.SelectedIndex = 0 Else ComboBox1.SelectedIndex = 1
        TextBox4.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(5).Value)
        TextBox5.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(6).Value)
        TextBox6.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(7).Value)
        TextBox7.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(8).Value)
        TextBox8.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(9).Value)
        TextBox9.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(10).Value)
        TextBox1.Select()

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' The name is the only required field; a blank name after trimming stops the save before
        ' the confirmation prompt.
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Kurum Adi Bos Birakilamaz. Lutfen Kurumunuzun Adini Giriniz.", MsgBoxStyle.OkOnly, "Veri Eksik")
            TextBox1.Select()
            Exit Sub
        End If

        If MsgBox("          Sabit Bilgiler Belirlediginiz Sekilde Guncellenecektir." & vbCr & vbCr & "          Guncelleme Islemini Onayliyor musunuz?", MsgBoxStyle.YesNo, "Guncelleme Onayi") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Index 0 saves "1", which Form17 and Form24 treat as weighted average; any other index
        ' saves "2", which they cost lot by lot.
        KurumTableAdapter.bilgi_guncelle(Trim(TextBox1.Text), Trim(TextBox2.Text), Trim(TextBox3.Text), IIf(ComboBox1.SelectedIndex = 0, "1", "2"), Trim(TextBox4.Text), Trim(TextBox5.Text), Trim(TextBox6.Text), Trim(TextBox7.Text), Trim(TextBox8.Text), Trim(TextBox9.Text))
        ' After the update, Form1.Bilgi_Doldur is called, and Label3 on Form1 is set directly to
        ' the new trimmed name.
        Form1.Bilgi_Doldur()
        Form1.Label3.Text = Trim(TextBox1.Text)
        MsgBox("          Sabit Bilgiler Basariyla Guncellendi.", MsgBoxStyle.OkOnly, "Guncelleme Basarili")
        Me.Close()

    End Sub

End Class
