Imports System.ComponentModel
''' <summary>
''' Records and reviews payments to firms. Filling the firms table drives the bound code box, and
''' each change of that box reloads and date-sorts the firm's payments. A new payment is checked
''' against permission 23, validated and confirmed. It is then inserted, the firm's balances are
''' written back and yenile refreshes both lists. The statement button copies the grid into a new
''' late-bound Excel workbook with a total row. The delete button hands the firm to Form39, which
''' calls yenile afterwards.
''' </summary>
Public Class Form37

    ''' <summary>
    ''' Refills the firms keeping the chosen one selected, then its payments. Form39 calls this
    ''' after deleting a payment.
    ''' </summary>
    Public Function yenile()
        ' Fill resets the binding to the first firm, so the index is saved and restored to stay on
        ' the same row.
        Dim Sira As Integer = FirmalarComboBox.SelectedIndex
        FirmalarTableAdapter.Fill(Vt01DataSet.firmalar)
        FirmalarComboBox.SelectedIndex = Sira
        ' The payments are loaded explicitly because restoring the same firm leaves the code text
        ' unchanged, and TextChanged would not fire.
        OdemelerTableAdapter.Firma_Odemeleri_Bul(Vt01DataSet.odemeler, Trim(Firma_koduTextBox.Text))
        OdemelerDataGridView.Sort(OdemelerDataGridView.Columns(3), ListSortDirection.Ascending)
        ' The function has no declared type, so 1 is returned as Object; callers ignore it.
        Return 1
    End Function

    Private Sub Form37_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
        ' Filling moves the binding to the first firm, whose payments TextChanged then loads.
        FirmalarTableAdapter.Fill(Vt01DataSet.firmalar)
    End Sub

    Private Sub Firma_koduTextBox_TextChanged(sender As Object, e As EventArgs) Handles Firma_koduTextBox.TextChanged
        ' Column 3 holds the payment date, so payments are listed oldest first.
        OdemelerTableAdapter.Firma_Odemeleri_Bul(Vt01DataSet.odemeler, Trim(Firma_koduTextBox.Text))
        OdemelerDataGridView.Sort(OdemelerDataGridView.Columns(3), ListSortDirection.Ascending)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Not Form1.Yetkili(23, "Firmaya Yeni Odeme Yapma") Then Exit Sub
        If Len(Trim(UnvaniTextBox.Text)) = 0 Then
            MsgBox("          Odeme Yapilacak Firmayi Secmemissiniz.", , "Firma Yok")
            Exit Sub
        End If
        ' OrElse stops CDec from running on non-numeric text, and zero or a negative amount is
        ' rejected.
        If Not IsNumeric(Trim(TextBox3.Text)) OrElse CDec(TextBox3.Text) <= 0 Then
            MsgBox("          Odeme Tutari Olarak Sifirdan Buyuk Sayisal Bir Deger Giriniz.", , "Gecersiz Giris")
            Exit Sub
        End If
        Dim Tutar As Decimal = CDec(TextBox3.Text)
        If MsgBox("          " & Trim(UnvaniTextBox.Text) & " Firmasina " & FormatNumber(Tutar, 2) & " TL Tutarinda Odeme Yapilacaktir. Odemeyi Onayliyor Musunuz?", vbYesNo, "Odeme Onayi") = vbNo Then Exit Sub
        ' The payment is the inverse of Form39's delete: credit rises and balance drops by the amount.
        OdemelerTableAdapter.Insert(Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond, Trim(Firma_koduTextBox.Text), Trim(UnvaniTextBox.Text), DateTimePicker1.Value.Date, Trim(TextBox1.Text), Trim(TextBox2.Text), FormatNumber(Tutar, 2))
        ' Debt is written back unchanged. With alacak 100, bakiye 400 and a payment of 50, the
        ' update writes 150.00 and 350.00.
        FirmalarTableAdapter.Borc_Alacak_Bakiye_Guncelle(FormatNumber(CDec(BorcTextBox.Text), 2), FormatNumber(CDec(AlacakTextBox.Text) + Tutar, 2), FormatNumber(CDec(BakiyeTextBox.Text) - Tutar, 2), Trim(Firma_koduTextBox.Text))
        ' yenile reloads the firms so that the three balance boxes show the values just written
        ' before the next payment.
        yenile()
        TextBox1.Text = "" : TextBox2.Text = "" : TextBox3.Text = ""
        MsgBox("          Odemeniz Basariyla Sisteme Kaydedildi.", , "Islem Basarili")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not Form1.Yetkili(24, "Firma Odeme Dokumu Alma") Then Exit Sub
        ' An empty grid produces no workbook.
        If OdemelerDataGridView.Rows.Count = 0 Then Exit Sub
        ' Data rows start at row 5, after the title in rows 1 to 2, a blank row 3 and the headers
        ' in row 4.
        Dim i As Integer = 5
        Dim Toplam As Decimal = 0
        Dim xlDepoObj, xlWorkbook, xlWorkSheet As Object
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        xlDepoObj = CreateObject("Excel.Application")
        xlWorkbook = xlDepoObj.Workbooks.Add
        xlWorkSheet = xlWorkbook.Worksheets(1)
        xlDepoObj.Columns("A").columnwidth = 12
        xlDepoObj.Columns("B").columnwidth = 14
        xlDepoObj.Columns("C").columnwidth = 34
        xlDepoObj.Columns("D").columnwidth = 14
        xlDepoObj.Cells(1, 1).horizontalAlignment = 3
        xlDepoObj.Range(xlDepoObj.Cells(1, 1), xlDepoObj.Cells(1, 4)).Merge()
        xlDepoObj.Cells(1, 1).Font.Bold = True
        ' The institution name for the title comes from the first row of Form1's grid.
        xlDepoObj.Cells(1, 1).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(0).Value)
        xlDepoObj.Cells(2, 1).horizontalAlignment = 3
        xlDepoObj.Range(xlDepoObj.Cells(2, 1), xlDepoObj.Cells(2, 4)).Merge()
        xlDepoObj.Cells(2, 1).Font.Bold = True
        xlDepoObj.Cells(2, 1).Value = Trim(UnvaniTextBox.Text) & " Firmasına Yapılan Ödemeler Dökümü"
        xlDepoObj.Cells(4, 1).Value = "Tarih"
        xlDepoObj.Cells(4, 2).Value = "Belge No"
        xlDepoObj.Cells(4, 3).Value = "Açıklama"
        xlDepoObj.Cells(4, 4).Value = "Tutar"
        ' Cells 3 to 6 are tarih, belge_no, aciklama and tutar; 0 to 2 are hidden keys.
        For k As Integer = 0 To OdemelerDataGridView.Rows.Count - 1
            xlDepoObj.Cells(i, 1).Value = FormatDateTime(OdemelerDataGridView.Rows(k).Cells(3).Value, DateFormat.ShortDate)
            xlDepoObj.Cells(i, 2).Value = Trim(OdemelerDataGridView.Rows(k).Cells(4).Value)
            xlDepoObj.Cells(i, 3).Value = Trim(OdemelerDataGridView.Rows(k).Cells(5).Value)
            ' Text format keeps the two-decimal string exactly as FormatNumber produced it.
            xlDepoObj.Cells(i, 4).NumberFormat = "@"
            xlDepoObj.Cells(i, 4).Value = FormatNumber(OdemelerDataGridView.Rows(k).Cells(6).Value, 2)
            ' The total adds the raw cell values, not the formatted strings written to the sheet.
            Toplam = Toplam + OdemelerDataGridView.Rows(k).Cells(6).Value
            i = i + 1
        Next
        ' The total row sits directly below the last payment, because i has already moved past it.
        xlDepoObj.Cells(i, 3).Font.Bold = True
        xlDepoObj.Cells(i, 3).Value = "TOPLAM"
        xlDepoObj.Cells(i, 4).NumberFormat = "@"
        xlDepoObj.Cells(i, 4).Value = FormatNumber(Toplam, 2)
        ' The bordered range runs from the header row through the total row.
        xlDepoObj.Range(xlDepoObj.Cells(4, 1), xlDepoObj.Cells(i, 4)).Select()
        xlDepoObj.Selection.Borders.Color = 0L
        ExcelBekle.Visible = False
        ' Excel is shown only after the sheet is complete and the wait label is hidden.
        xlDepoObj.Visible = True
        GC.Collect()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Not Form1.Yetkili(25, "Firmaya Yapilan Odemeleri Silme") Then Exit Sub
        ' Form39's labels must be set before ShowDialog so that the dialog knows which firm to
        ' delete from.
        Form39.Label3.Text = Trim(UnvaniTextBox.Text)
        Form39.Label4.Text = Trim(Firma_koduTextBox.Text)
        Form39.ShowDialog()
    End Sub
End Class
