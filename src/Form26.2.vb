' Clears the form's grids, text boxes and selected code when it loads. Button1 opens Form27 as a
' modal dialog, but only if Form1.Label8 reads "Yonetici" or a check of permission 16 returns
' rows.
Option Explicit On

Imports Microsoft
Imports Microsoft.VisualBasic
Imports System.Threading.Thread
Partial Public Class Form26
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Always returns 1, which Form26_Load ignores.
    ''' </summary>
    Public Function Temizle()

        DataGridView1.Rows.Clear()

        DataGridView6.Rows.Clear()

        '0
        TextBox1.Text = "" 'MuzIrsaliyeNo
        TextBox2.Text = "" 'MuzSorumlu
        TextBox3.Text = "" 'MuzTarih
        TextBox4.Text = "" 'MuzBasTarih
        TextBox5.Text = "" 'MuzBitTarih
        TextBox6.Text = "" 'MuzAsamaNo
        TextBox7.Text = "" 'MuzProjeAdi
        TextBox8.Text = "" 'MuzKaydiniYap

        '1
        Secilen_Muzekkere_Kodu = ""

        Return 1

    End Function

    Private Sub Form26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
        Temizle()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Trim(Form1.Label8.Text) <> "Yonetici" Then
            ' If YetkilerDataGridView has no rows after YetkiBul(16), a message is shown and
            ' Form27 stays closed.
            Form1.YetkiBul(16)
            If Form1.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Muzekkere Cikisi Goruntuleme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        ' ShowDialog blocks until Form27 closes.
        Form27.ShowDialog()
    End Sub


End Class
