' Holds a goods-entry grid in which each row's amount columns are recalculated from the quantity,
' price and two percentage columns the user types in, with column totals shown in TextBox6–10.
' Editing is limited to columns 4, 5, 7 and 10 through three handlers: the selection filter, the
' key filter and the recalculation handler. All three rely on the F flag to stop a write-back from
' re-entering the recalculation. Once Kayit_Yapildimi is set, rows can no longer be added or
' removed, until Temizle resets the form. Oku turns a digit string into Turkish number words,
' three digits at a time.
Partial Public Class Form13
    Inherits System.Windows.Forms.Form

''' <summary>
''' VB names are case-insensitive, so the lowercase f used in CellValueChanged is this same field.
''' </summary>
Public F As Boolean 'datagreid edit ve zincir cagrı engelleme
''' <summary>
''' When True, Button2 and Button3 refuse to change the rows; Temizle sets it back to False.
''' </summary>
Public Kayit_Yapildimi As Boolean
    Public Ondalik_Ayraci As String
    ''' <summary>
    ''' Header colours set in Form13_Load: the first marks column 4, the second marks columns 5, 7
    ''' and 10.
    ''' </summary>
    Private Duzenlenecek As Color = Color.FromArgb(163, 73, 164), IstegeBagli As Color = Color.FromArgb(34, 177, 76)
    ''' <summary>
    ''' Left-pads the input with zeros to 15 characters so that fixed positions 1, 4, 7, 10 and 13
    ''' each start a three-digit group, from trillions down to units. Input longer than 15
    ''' characters is not padded, and only its first 15 characters are read.
    ''' </summary>
    Public Function Oku(ByVal Okunacak As String)
        Dim Sonuc As String = ""
        While (Len(Okunacak) < 15)
            Okunacak = "0" & Okunacak
        End While
        ' A group that is all zeros, or not numeric, gives Val = 0, so no words are added for that
        ' group.
        If Val(Mid(Okunacak, 1, 3)) > 0 Then Sonuc &= AltBasamakOku(Mid(Okunacak, 1, 3)) & "TRİLYON"
        If Val(Mid(Okunacak, 4, 3)) > 0 Then Sonuc &= AltBasamakOku(Mid(Okunacak, 4, 3)) & "MİLYAR"
        If Val(Mid(Okunacak, 7, 3)) > 0 Then Sonuc &= AltBasamakOku(Mid(Okunacak, 7, 3)) & "MİLYON"
        ' For "1500", padding gives "000000000001500". Group 10–12 is "001", whose words are
        ' dropped, giving just "BİN". Group 13–15 "500" is then appended.
        If Val(Mid(Okunacak, 10, 3)) > 0 Then
            Dim Iste As String = AltBasamakOku(Mid(Okunacak, 10, 3))
            If Iste = "BİR" Then Iste = ""
            Sonuc &= Iste & "BİN"
        End If
        If Val(Mid(Okunacak, 13, 3)) > 0 Then Sonuc &= AltBasamakOku(Mid(Okunacak, 13, 3))
        Return Sonuc
    End Function
    ''' <summary>
    ''' Resets all inputs and totals, empties the grid and lifts the save lock, so rows can again be
    ''' added or removed.
    ''' </summary>
    Public Function Temizle()
        TextBox1.Text = ""
        TextBox2.Text = ""
        ComboBox3.SelectedIndex = 0
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        DataGridView1.Rows.Clear()
        TextBox6.Text = ""
        TextBox7.Text = ""
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
        Kayit_Yapildimi = 0
        Panel7.Visible = 0
        Return 1
    End Function
    ''' <summary>
    ''' Sums columns 6, 8, 9, 11 and 12 over every row. The cells hold FormatNumber strings, which
    ''' are converted implicitly when added to the Decimal totals.
    ''' </summary>
    Public Function Toplam_Hesapla()
        ' With no rows, the total boxes are left unchanged.
        If DataGridView1.Rows.Count > 0 Then
            Dim cc As Integer
            Dim Top1, Top2, top3, top4, top5 As Decimal
            top1 = 0 : Top2 = 0 : top3 = 0 : top4 = 0 : top5 = 0
            For cc = 0 To DataGridView1.Rows.Count - 1
                top1 = top1 + DataGridView1.Rows(cc).Cells(6).Value
                Top2 = Top2 + DataGridView1.Rows(cc).Cells(8).Value
                top3 = top3 + DataGridView1.Rows(cc).Cells(9).Value
                top4 = top4 + DataGridView1.Rows(cc).Cells(11).Value
                top5 = top5 + DataGridView1.Rows(cc).Cells(12).Value
            Next
            TextBox6.Text = FormatNumber(top1, 2)
            TextBox7.Text = FormatNumber(Top2, 2)
            TextBox8.Text = FormatNumber(top3, 2)
            TextBox9.Text = FormatNumber(top4, 2)
            TextBox10.Text = FormatNumber(top5, 2)
        End If
        Return 1
    End Function

    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The culture's decimal separator is stored here because txtEdit_KeyPress accepts only
        ' this character as the decimal mark.
        Ondalik_Ayraci = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        If Ondalik_Ayraci = "." Then ayrac_bilgi.Text = "Ondalik Ayraci Olarak NOKTA (.) Kullanin"
        If Ondalik_Ayraci = "," Then ayrac_bilgi.Text = "Ondalik Ayraci Olarak VİRGÜL (,) Kullanin"
        F = False
        ExcelBekle.Visible = False
        ' Loads the firmalar table before Temizle runs.
        FirmalarTableAdapter.Fill(Vt01DataSet.firmalar)
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.Columns(4).HeaderCell.Style.BackColor = Duzenlenecek
        DataGridView1.Columns(4).HeaderCell.Style.ForeColor = Color.White
        DataGridView1.Columns(5).HeaderCell.Style.BackColor = IstegeBagli
        DataGridView1.Columns(5).HeaderCell.Style.ForeColor = Color.White
        DataGridView1.Columns(7).HeaderCell.Style.BackColor = IstegeBagli
        DataGridView1.Columns(7).HeaderCell.Style.ForeColor = Color.White
        DataGridView1.Columns(10).HeaderCell.Style.BackColor = IstegeBagli
        DataGridView1.Columns(10).HeaderCell.Style.ForeColor = Color.White
        Temizle()
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.CurrentCell Is Nothing Then Exit Sub
        ' Any cell outside the editable columns 4, 5, 7 and 10 is deselected. These are the same
        ' four columns the key filter and the recalculation handle.
        If DataGridView1.CurrentCell.ColumnIndex <> 4 And DataGridView1.CurrentCell.ColumnIndex <> 5 And DataGridView1.CurrentCell.ColumnIndex <> 7 And DataGridView1.CurrentCell.ColumnIndex <> 10 Then DataGridView1.ClearSelection()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Kayit_Yapildimi = True Then
            MsgBox("          Mal Giris Kaydi Yapildiktan Sonra Herhangi Bir Malzeme Ekleme Veya Cikarma Islemi Yapilamaz", MsgBoxStyle.OkOnly, "Islem Yapilamiyor")
        Else
            ' Opens Form14 modally after setting its Label1 to "a".
            Form14.Label1.Text = "a"
            Form14.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Writing a formatted value back into a cell raises this event again. F is set before any
    ''' write, so the nested calls fall through every branch. For example, quantity 2 and price 10
    ''' give column 6 = 20.00. A column 7 value of 10 then gives column 8 = 2.00 and column 9 =
    ''' 18.00. A column 10 value of 18 gives column 11 = 3.24 and column 12 = 21.24.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Dim satir, sutun As Integer
        satir = e.RowIndex
        sutun = e.ColumnIndex
        Try
            Dim tutar As Decimal
            ' Quantity (column 4, 3 decimals) or price (column 5, 6 decimals) changed, so the
            ' whole chain from column 6 through column 12 is recomputed.
            If f = False And (sutun = 4 Or sutun = 5) Then
                f = True
                If sutun = 4 Then DataGridView1.Rows(satir).Cells(4).Value = FormatNumber(DataGridView1.Rows(satir).Cells(4).Value, 3)
                If sutun = 5 Then DataGridView1.Rows(satir).Cells(5).Value = FormatNumber(DataGridView1.Rows(satir).Cells(5).Value, 6)
                tutar = DataGridView1.Rows(satir).Cells(4).Value * DataGridView1.Rows(satir).Cells(5).Value : DataGridView1.Rows(satir).Cells(6).Value = FormatNumber(tutar, 2)
                tutar = DataGridView1.Rows(satir).Cells(6).Value * DataGridView1.Rows(satir).Cells(7).Value / 100 : DataGridView1.Rows(satir).Cells(8).Value = FormatNumber(tutar, 2)
                tutar = DataGridView1.Rows(satir).Cells(6).Value - DataGridView1.Rows(satir).Cells(8).Value : DataGridView1.Rows(satir).Cells(9).Value = FormatNumber(tutar, 2)
                tutar = DataGridView1.Rows(satir).Cells(9).Value * DataGridView1.Rows(satir).Cells(10).Value / 100 : DataGridView1.Rows(satir).Cells(11).Value = FormatNumber(tutar, 2)
                Dim Var(2) As Decimal
                Var(1) = DataGridView1.Rows(satir).Cells(9).Value : Var(2) = DataGridView1.Rows(satir).Cells(11).Value
                DataGridView1.Rows(satir).Cells(12).Value = FormatNumber(Var(1) + Var(2), 2)
                Toplam_Hesapla()
                f = False
            End If
            ' Only the column 7 percentage changed, so column 6 is kept and the chain restarts at
            ' column 8.
            If f = False And sutun = 7 Then
                f = True
                DataGridView1.Rows(satir).Cells(7).Value = FormatNumber(DataGridView1.Rows(satir).Cells(7).Value, 2)
                Dim tutar1 As Decimal
                tutar1 = DataGridView1.Rows(satir).Cells(6).Value * DataGridView1.Rows(satir).Cells(7).Value / 100 : DataGridView1.Rows(satir).Cells(8).Value = FormatNumber(tutar1, 2)
                tutar1 = DataGridView1.Rows(satir).Cells(6).Value - DataGridView1.Rows(satir).Cells(8).Value : DataGridView1.Rows(satir).Cells(9).Value = FormatNumber(tutar1, 2)
                tutar1 = DataGridView1.Rows(satir).Cells(9).Value * DataGridView1.Rows(satir).Cells(10).Value / 100 : DataGridView1.Rows(satir).Cells(11).Value = FormatNumber(tutar1, 2)
                Dim Var(2) As Decimal
                Var(1) = DataGridView1.Rows(satir).Cells(9).Value : Var(2) = DataGridView1.Rows(satir).Cells(11).Value
                DataGridView1.Rows(satir).Cells(12).Value = FormatNumber(Var(1) + Var(2), 2)
                Toplam_Hesapla()
                f = False
            End If
            ' Only the column 10 percentage changed, so only columns 11 and 12 need recomputing.
            If f = False And sutun = 10 Then
                f = True
                DataGridView1.Rows(satir).Cells(10).Value = FormatNumber(DataGridView1.Rows(satir).Cells(10).Value, 2)

                Dim tutar1 As Decimal
                tutar1 = DataGridView1.Rows(satir).Cells(9).Value * DataGridView1.Rows(satir).Cells(10).Value / 100 : DataGridView1.Rows(satir).Cells(11).Value = FormatNumber(tutar1, 2)
                Dim Var(2) As Decimal
                Var(1) = DataGridView1.Rows(satir).Cells(9).Value : Var(2) = DataGridView1.Rows(satir).Cells(11).Value
                DataGridView1.Rows(satir).Cells(12).Value = FormatNumber(Var(1) + Var(2), 2)
                Toplam_Hesapla()
                f = False
            End If
        Catch Ex As Exception
            ' Clears the guard after a failed conversion; otherwise every later edit would be
            ' ignored.
            f = False
        End Try
    End Sub

    Private Sub dataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' The same editing control can be shown many times. Removing the handler before adding it
        ' keeps exactly one KeyPress subscription.
        Dim txtEdit As TextBox = DirectCast(e.Control, TextBox)
        RemoveHandler txtEdit.KeyPress, AddressOf Me.txtEdit_KeyPress
        AddHandler txtEdit.KeyPress, AddressOf Me.txtEdit_KeyPress
    End Sub

    Private Sub txtEdit_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        Console.WriteLine("KeyPress " & e.KeyChar.ToString)
        Dim ustun As Integer = DataGridView1.CurrentCell.ColumnIndex
        If ustun = 4 Or ustun = 5 Or ustun = 7 Or ustun = 10 Then
            ' In the editable columns, only digits, backspace and the culture's decimal separator
            ' are let through. Keys pressed in other columns are not filtered.
            If IsNumeric(e.KeyChar.ToString) Or e.KeyChar = vbBack Or e.KeyChar = Ondalik_Ayraci Then
                Console.WriteLine("KeyPress number")
                e.Handled = False
            Else
                Console.WriteLine("Enter Numbers Only")
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If
        If Kayit_Yapildimi = True Then
            MsgBox("          Mal Giris Kaydi Yapildiktan Sonra Herhangi Bir Malzeme Ekleme Veya Cikarma Islemi Yapilamaz", MsgBoxStyle.OkOnly, "Islem Yapilamiyor")
            Exit Sub
        End If
        ' Asks for confirmation using the name in column 1 of the current row; answering No leaves
        ' the grid unchanged.
        If MsgBox(DataGridView1.CurrentRow.Cells(1).Value & " Adli Malzeme Listeden Cikarilacaktir. Cikarma Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then Exit Sub
        DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
        ' The totals are recomputed after removal; if the grid is now empty, Toplam_Hesapla leaves
        ' them as they were.
        Toplam_Hesapla()
    End Sub
End Class
