''' <summary>
''' Report menu: each of the six buttons opens a different report form as a modal dialog.
''' </summary>
Public Class Form40

    ' Form1 has already checked code 26, which covers every report.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' No per-report check is made here, so adding a report needs no new permission code.
        Form41.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form43.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form44.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form45.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Form46.ShowDialog()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Form47.ShowDialog()
    End Sub
End Class
