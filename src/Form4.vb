''' <summary>
''' Menu of definition screens. Each button asks Form1.Yetkili about its own permission code,
''' passing a description, and opens the matching form modally only if that check passes. The codes
''' run 2 to 8, and two buttons share code 7.
''' </summary>
Public Class Form4

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Form1.Yetkili(2, "Firma Bilgileri Uzerinde Islem Yapma") Then Form5.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Form1.Yetkili(3, "Stok Gruplari Uzerinde Islem Yapma") Then Form6.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Form1.Yetkili(4, "Malzeme Birimleri Uzerinde Islem Yapma") Then Form7.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Form1.Yetkili(5, "Malzemeler Uzerinde Islem Yapma") Then Form8.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If Form1.Yetkili(6, "Yemek Gruplari Uzerinde Islem Yapma") Then Form9.ShowDialog()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If Form1.Yetkili(7, "Yemek Adlari Uzerinde Islem Yapma") Then Form10.ShowDialog()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If Form1.Yetkili(8, "Menuler Uzerinde Islem Yapma") Then Form18.ShowDialog()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Uses the same permission code 7 as Button6, so one right opens both forms.
        If Form1.Yetkili(7, "Yemek Adlari Uzerinde Islem Yapma") Then Form56.ShowDialog()
    End Sub
End Class
