''' <summary>
''' Looks up a tender by the code in Ihale_koduTextBox and copies its detail rows into DataGridView1
''' in a rearranged column order, showing five column totals and the header fields. It can also
''' delete the tender after a permission check. Temizle blanks the grid, totals and labels, and runs
''' on load, after a delete and when the company combo box changes. Oku and AltBasamakOku turn a
''' digit string into upper-case Turkish number words by reading groups of three digits.
''' </summary>
Public Class Form58

    ''' <summary>
    ''' Reads a number of at most three digits using three lookup tables for ones, tens and
    ''' hundreds. A zero digit indexes element 0, which is never set, so it adds nothing. For
    ''' example, "205" gives "İKİYÜZ" + nothing + "BEŞ" = "İKİYÜZBEŞ".
    ''' </summary>
    Function AltBasamakOku(ByVal Gelen As String)
        Dim V(9) As String, Oku, V1(9) As String, V2(9) As String
        V(1) = "BİR" : V(2) = "İKİ" : V(3) = "ÜÇ" : V(4) = "DÖRT" : V(5) = "BEŞ" : V(6) = "ALTI" : V(7) = "YEDİ" : V(8) = "SEKİZ" : V(9) = "DOKUZ"
        V1(1) = "ON" : V1(2) = "YİRMİ" : V1(3) = "OTUZ" : V1(4) = "KIRK" : V1(5) = "ELLİ" : V1(6) = "ALTMIŞ" : V1(7) = "YETMİŞ" : V1(8) = "SEKSEN" : V1(9) = "DOKSAN"
        V2(1) = "YÜZ" : V2(2) = "İKİYÜZ" : V2(3) = "ÜÇYÜZ" : V2(4) = "DÖRTYÜZ" : V2(5) = "BEŞYÜZ" : V2(6) = "ALTIYÜZ" : V2(7) = "YEDİYÜZ" : V2(8) = "SEKİZYÜZ" : V2(9) = "DOKUZYÜZ"
        Oku = ""
        ' Converting through Val strips leading zeros, so "007" becomes "7" and takes the
        ' one-digit branch. An input of "000" becomes "0" and returns the unset V(0).
        Gelen = Val(Gelen)
        '----------------------------------------------------------------------------------------------
        If Len(Gelen) = 1 Then
            Oku = V(Val(Gelen))
        End If
        '----------------------------------------------------------------------------------------------
        If Len(Gelen) = 2 Then
            Oku = V1(Val(Mid(Gelen, 1, 1))) & V(Val(Mid(Gelen, 2, 1)))
        End If
        '----------------------------------------------------------------------------------------------
        If Len(Gelen) = 3 Then
            Oku = V2(Val(Mid(Gelen, 1, 1))) & V1(Val(Mid(Gelen, 2, 1))) & V(Val(Mid(Gelen, 3, 1)))
        End If
        '----------------------------------------------------------------------------------------------
        Return (Oku)
    End Function
    ''' <summary>
    ''' Left-pads the input with zeros to 15 characters and splits it into five three-digit groups
    ''' from trillions down to units. Each non-zero group is read and followed by its scale word.
    ''' For example, "1250" pads to "000000000001250": group 10–12 gives "BİN" and group 13–15 gives
    ''' "İKİYÜZELLİ", so the result is "BİNİKİYÜZELLİ".
    ''' </summary>
    Function Oku(ByVal Okunacak As String)
        Dim Okunan As String
        Okunan = ""
        Do While Len(Okunacak) < 15
            Okunacak = "0" + Okunacak
        Loop
        '-----------------------------------------------------------------------------------------------
        If Val(Mid(Okunacak, 1, 3)) > 0 Then
            Okunan = Okunan & AltBasamakOku(Mid(Okunacak, 1, 3)) & "TRİLYON"
        End If
        '-----------------------------------------------------------------------------------------------------
        If Val(Mid(Okunacak, 4, 3)) > 0 Then
            Okunan = Okunan & AltBasamakOku(Mid(Okunacak, 4, 3)) & "MİLYAR"
        End If
        '-----------------------------------------------------------------------------------------------------
        If Val(Mid(Okunacak, 7, 3)) > 0 Then
            Okunan = Okunan & AltBasamakOku(Mid(Okunacak, 7, 3)) & "MİLYON"
        End If
        '------------------------------------------------------------------------------------------------------
        If Val(Mid(Okunacak, 10, 3)) > 0 Then
            Dim A As String
            A = AltBasamakOku(Mid(Okunacak, 10, 3))
            ' Turkish says "BİN" rather than "BİRBİN" for exactly one thousand. Only a group whose
            ' reading is exactly "BİR" is dropped, so 101,000 still reads "YÜZBİRBİN".
            If A = "BİR" Then A = ""
            Okunan = Okunan + A + "BİN"
        End If
        '------------------------------------------------------------------------------------------------------
        If Val(Mid(Okunacak, 13, 3)) > 0 Then
            Okunan = Okunan & AltBasamakOku(Mid(Okunacak, 13, 3))
        End If
        '----------------------------------------------------------------------------------------------------
        Return (Okunan)
    End Function
    ''' <summary>
    ''' Returns 1, which no caller shown here uses.
    ''' </summary>
    Function Temizle()
        DataGridView1.Rows.Clear()
        TextBox6.Text = ""
        TextBox7.Text = ""
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
        Label7.Text = ""
        Label9.Text = ""
        Label10.Text = ""
        Label11.Text = ""
        Return (1)
    End Function
    ''' <summary>
    ''' Adds up grid columns 6, 8, 9, 11 and 12 over every row and writes each sum to a text box
    ''' with two decimals. Given the copy order in Button9_Click, grid column 6 holds source cell
    ''' 14, and the other four columns hold the source cells with the same index. With no rows the
    ''' text boxes keep their current text.
    ''' </summary>
    Function Toplam_Hesapla()
        If DataGridView1.Rows.Count > 0 Then
            Dim A, C, D, E, F As Decimal, s As Integer
            E = 0 : A = 0 : F = 0 : C = 0 : D = 0
            For s = 0 To DataGridView1.Rows.Count - 1
                '-----------------------------------------------------------------
                E = E + DataGridView1.Rows(s).Cells(6).Value
                '-----------------------------------------------------------------
                A = A + DataGridView1.Rows(s).Cells(8).Value
                '-----------------------------------------------------------------
                F = F + DataGridView1.Rows(s).Cells(9).Value
                '-------------------------------------------------------------------
                C = C + DataGridView1.Rows(s).Cells(11).Value
                '-----------------------------------------------------------------------
                D = D + DataGridView1.Rows(s).Cells(12).Value
            Next
            TextBox6.Text = FormatNumber(CDbl(E), 2)
            TextBox7.Text = FormatNumber(CDbl(A), 2)
            TextBox8.Text = FormatNumber(CDbl(F), 2)
            TextBox9.Text = FormatNumber(CDbl(C), 2)
            TextBox10.Text = FormatNumber(CDbl(D), 2)
        End If
        Return (1)
    End Function
    Private Sub Form58_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
        ' The master table must be filled before the form shows any header fields. Temizle then
        ' starts the display empty.
        Me.IhalelerTableAdapter.Fill(Me.Vt02DataSet.ihaleler)
        Temizle()
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' A blank or whitespace-only code stops the search before anything is cleared.
        If Len(Trim(Ihale_koduTextBox.Text)) = 0 Then Exit Sub
        DataGridView1.Rows.Clear()
        ' Refills the detail table with only the rows for this code. The copy loop below reads
        ' Ihale_detayDataGridView after this fill.
        Me.Ihale_detayTableAdapter.Koda_Gore_Bul(Me.Vt02DataSet.ihale_detay, Ihale_koduTextBox.Text)
        If Ihale_detayDataGridView.Rows.Count > 0 Then
            Label7.Text = Ihale_adiTextBox.Text
            Label9.Text = Ihale_tarihiDateTimePicker.Text
            Label10.Text = Ihaleyi_yapanTextBox.Text
            Label11.Text = NotlarTextBox.Text
            For s As Integer = 0 To Ihale_detayDataGridView.Rows.Count - 1
                ' Copies source cells 1, 2, 3, 5, 4, 6, 14 and 7 to 12 in that order, so cells 4
                ' and 5 swap places and cell 14 lands in grid column 6.
                DataGridView1.Rows.Add(Ihale_detayDataGridView.Rows(s).Cells(1).Value, Ihale_detayDataGridView.Rows(s).Cells(2).Value, Ihale_detayDataGridView.Rows(s).Cells(3).Value, Ihale_detayDataGridView.Rows(s).Cells(5).Value, Ihale_detayDataGridView.Rows(s).Cells(4).Value, Ihale_detayDataGridView.Rows(s).Cells(6).Value, Ihale_detayDataGridView.Rows(s).Cells(14).Value, Ihale_detayDataGridView.Rows(s).Cells(7).Value, Ihale_detayDataGridView.Rows(s).Cells(8).Value, Ihale_detayDataGridView.Rows(s).Cells(9).Value, Ihale_detayDataGridView.Rows(s).Cells(10).Value, Ihale_detayDataGridView.Rows(s).Cells(11).Value, Ihale_detayDataGridView.Rows(s).Cells(12).Value)
            Next
            Call Toplam_Hesapla()
            ExcelBekle.Visible = False
        End If
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Users whose Label8 on Form1 reads "Yonetici" skip the check. Others need permission 28,
        ' which counts as granted when Form1.YetkilerDataGridView has rows after YetkiBul.
        If Trim(Form1.Label8.Text) <> "Yonetici" Then
            Form1.YetkiBul(28)
            If (Form1.YetkilerDataGridView.Rows.Count = 0) Then
                MsgBox("          Ihale Silme Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        If MsgBox("          Sectiginiz Ihale Bilgileri Sistemden Kalici Olarak Silinecektir. Devam Edip Silme Islemini Tamamlamak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then Exit Sub
        ' The detail rows are deleted before the master row, and then the master table is reloaded
        ' so the deleted tender disappears.
        Me.Ihale_detayTableAdapter.Sil(Ihale_koduTextBox.Text)
        Me.IhalelerTableAdapter.Sil(Ihale_koduTextBox.Text)
        Me.IhalelerTableAdapter.Fill(Me.Vt02DataSet.ihaleler)
        Temizle()
        MsgBox("          Ihaleniz Basariyla Silindi.!")
    End Sub

    ''' <summary>
    ''' Picking another company clears the displayed tender and totals.
    ''' </summary>
    Private Sub FirmalarComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FirmalarComboBox.SelectedIndexChanged
        Call Temizle()
    End Sub
End Class
