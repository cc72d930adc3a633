''' <summary>
''' Acts as a menu in which each button opens another form as a modal dialog. Buttons 1, 2, 4, 6, 8,
''' 10, 11 and 12 first call Form1.Yetkili with a numeric code and a label, and open their dialog
''' only when it returns True. Buttons 3, 5, 7, 9 and 13 open theirs with no such call. Because
''' ShowDialog is used, this menu stays blocked until the opened dialog closes.
''' </summary>
Public Class Form12

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Button2 passes the same code 9 and label, so a single Yetkili answer decides both this
        ' dialog and Form59.
        If Form1.Yetkili(9, "Yeni Mal Girisi Yapma") Then Form13.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Form1.Yetkili(9, "Yeni Mal Girisi Yapma") Then Form59.ShowDialog()
    End Sub

    ' The history screens check their view and delete codes themselves.
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form15.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Form1.Yetkili(14, "Yeni Yemek Tabelasi Olusturma") Then Form17.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Opens directly, with no Yetkili call before it.
        Form21.ShowDialog()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If Form1.Yetkili(17, "Yeni Muzekkere Cikisi Olusturma") Then Form24.ShowDialog()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Form26.ShowDialog()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If Form1.Yetkili(20, "Yeni Cikis Pusulasi Olusturma") Then Form28.ShowDialog()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Form30.ShowDialog()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If Form1.Yetkili(21, "Ambar Talep Fisi Hazirlama") Then Form32.ShowDialog()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If Form1.Yetkili(22, "Ambar Siparis Fisi Hazirlama") Then Form34.ShowDialog()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If Form1.Yetkili(27, "Ihale Olusturma") Then Form57.ShowDialog()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Form58.ShowDialog()
    End Sub
End Class
