Public Class Form4

    ''' <summary>
    ''' Form1's permission check for one entry: Yonetici skips it, any other user needs a yetkiler
    ''' row for the code, else the refusal is shown and False comes back.
    ''' </summary>
    Function Yetki_Var(ByVal YetkiKodu As Integer, ByVal Bolum As String) As Boolean
        If Trim(Form1.Label8.Text) <> "Yonetici" Then
            Form1.YetkiBul(YetkiKodu)
            If Form1.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          " & Bolum & " Uzerinde Islem Yapma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Return False
            End If
        End If
        Return True
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Yetki_Var(2, "Firma Bilgileri") Then Form5.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Yetki_Var(3, "Stok Gruplari") Then Form6.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Yetki_Var(4, "Malzeme Birimleri") Then Form7.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Yetki_Var(5, "Malzemeler") Then Form8.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If Yetki_Var(6, "Yemek Gruplari") Then Form9.ShowDialog()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If Yetki_Var(7, "Yemek Adlari") Then Form10.ShowDialog()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If Yetki_Var(8, "Menuler") Then Form18.ShowDialog()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If Yetki_Var(7, "Yemek Adlari") Then Form56.ShowDialog()
    End Sub
End Class
