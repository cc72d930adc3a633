''' <summary>
''' Lists rows for the firm code typed on Form15 and, on Button6, loads the details of the selected
''' row back into Form15. On load, one grid is filled through the first table adapter, using the
''' trimmed firm code as the filter. Clicking Button6 takes the key from the selected row and fills
''' a second grid with its detail rows. It then writes header fields and one grid line per detail
''' row into Form15, and calls Toplam_Hesapla. Finally this form closes and disposes itself.
''' </summary>
Public Class Form16

    Private Sub Form16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Mal_giris_muhasebeTableAdapter.Firmaya_Gore_Bul(Me.Vt01DataSet.mal_giris_muhasebe, Trim(Form15.Firma_koduTextBox.Text))
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Without this guard, CurrentRow would have no row to read when the grid is empty.
        If Me.Mal_giris_muhasebeDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If

        ' The third cell (index 2) of the selected row is the key used to query the detail rows.
        Dim Mal_giris_kodu As String = Trim(Me.Mal_giris_muhasebeDataGridView.CurrentRow.Cells(2).Value)
        Me.Mal_girisleriTableAdapter.Mal_Giris_Koduna_Gore_Bul(Me.Vt02DataSet.mal_girisleri, Mal_giris_kodu)
        ' If no detail rows match, only the message is shown and Form15 keeps its current
        ' contents.
        If Me.Mal_girisleriDataGridView.Rows.Count = 0 Then
            MsgBox("          Sectiginiz Mal Girisine Ait Detayli Bilgi Bulunamadi. Bunun Sebebi Sunlar Olabilir:" & Chr(13) & Chr(13) & "1- Sectiginiz Mal Girisi, Programin Su an Icinde Bulundugu Aktif Calisma Yilindan Once Yapilmis Olabilir. Bu Durumda Programin Aktif Calisma Yilini, Mal Girisinin Yapildigi Yil Olarak Degistirip Tekrar Deneyiniz." & Chr(13) & Chr(13) & "2- Programin Veritabani Herhangi Bir Dis Mudahale Sonucu Zarar Gormus ve Kayitlar Silinmis Olabilir", MsgBoxStyle.OkOnly, "Kayit Bulunamadi")
            Exit Sub
        End If
        ' Form15 is cleared before filling, so lines from an earlier load are not appended to.
        Form15.Temizle()
        ' Header values are read from the first detail row only.
        Form15.Label19.Text = Trim(Me.Mal_girisleriDataGridView.Rows(0).Cells(0).Value)
        Form15.TextBox1.Text = Trim(Me.Mal_girisleriDataGridView.Rows(0).Cells(3).Value)
        Form15.TextBox12.Text = Trim(Me.Mal_girisleriDataGridView.Rows(0).Cells(4).Value)
        Form15.TextBox13.Text = Trim(Me.Mal_girisleriDataGridView.Rows(0).Cells(5).Value)
        Form15.TextBox14.Text = Trim(Me.Mal_girisleriDataGridView.Rows(0).Cells(6).Value)
        Form15.TextBox15.Text = Trim(Me.Mal_girisleriDataGridView.Rows(0).Cells(7).Value)
        Form15.TextBox2.Text = Trim(Me.Mal_girisleriDataGridView.Rows(0).Cells(8).Value)
        Form15.TextBox11.Text = Trim(Me.Mal_girisleriDataGridView.Rows(0).Cells(9).Value)
        Form15.TextBox4.Text = Trim(Me.Mal_girisleriDataGridView.Rows(0).Cells(10).Value)
        Form15.TextBox5.Text = Trim(Me.Mal_girisleriDataGridView.Rows(0).Cells(11).Value)
        Form15.TextBox3.Text = Trim(Me.Mal_girisleriDataGridView.Rows(0).Cells(12).Value)
        Form15.Label20.Text = Trim(Me.Mal_girisleriDataGridView.Rows(0).Cells(27).Value)
        Form15.Label21.Text = Trim(Me.Mal_girisleriDataGridView.Rows(0).Cells(26).Value)

        For i = 0 To Me.Mal_girisleriDataGridView.Rows.Count - 1
            ' Cell 25 is placed seventh, between cells 18 and 19, so the cell order here differs
            ' from the target columns.
            Form15.DataGridView1.Rows.Add(Trim(Me.Mal_girisleriDataGridView.Rows(i).Cells(13).Value), Trim(Me.Mal_girisleriDataGridView.Rows(i).Cells(14).Value), Trim(Me.Mal_girisleriDataGridView.Rows(i).Cells(15).Value), Trim(Me.Mal_girisleriDataGridView.Rows(i).Cells(16).Value), Trim(Me.Mal_girisleriDataGridView.Rows(i).Cells(17).Value), Trim(Me.Mal_girisleriDataGridView.Rows(i).Cells(18).Value), Trim(Me.Mal_girisleriDataGridView.Rows(i).Cells(25).Value), Trim(Me.Mal_girisleriDataGridView.Rows(i).Cells(19).Value), Trim(Me.Mal_girisleriDataGridView.Rows(i).Cells(20).Value), Trim(Me.Mal_girisleriDataGridView.Rows(i).Cells(21).Value), Trim(Me.Mal_girisleriDataGridView.Rows(i).Cells(22).Value), Trim(Me.Mal_girisleriDataGridView.Rows(i).Cells(23).Value), Trim(Me.Mal_girisleriDataGridView.Rows(i).Cells(24).Value))
        Next
        ' Totals are computed only after every detail line has been added.
        Form15.Toplam_Hesapla()

        Me.Close()
        Me.Dispose()
    End Sub
End Class
