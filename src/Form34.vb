''' <summary>
''' Holds a goods-request form in which items are listed in a grid, and only the quantity in column
''' 3 is meant to be edited. The culture's decimal separator is read on load. It drives both the
''' on-screen hint and the key filter that the grid's text editor uses for the quantity column. The
''' flag F stops the quantity formatting from running again on its own write. The export button
''' copies the rows into a new Excel workbook through late-bound COM automation. It then adds a
''' signature block below the rows and leaves Excel open for the user.
''' </summary>
Public Class Form34

    ''' <summary>
    ''' Set on load from the current culture, and compared with each key pressed in the quantity
    ''' column.
    ''' </summary>
    Public Ondalik_Ayraci As String
    Public Kayit_Yapildimi As Boolean
    Dim Uyari As Color = Color.FromArgb(241, 73, 82)
    ''' <summary>
    ''' Header colour that marks column 3 as the column the user edits.
    ''' </summary>
    Dim Duzenlenecek As Color = Color.FromArgb(163, 73, 164)
    ''' <summary>
    ''' Guard flag that is true only while CellValueChanged is writing the formatted quantity back.
    ''' </summary>
    Public F As Boolean

    Private Sub Form34_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Ondalik_Ayraci = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        ' Only "." and "," are handled, so any other separator leaves the hint label unchanged.
        If Ondalik_Ayraci = "." Then
            ayrac_bilgi.Text = "Ondalik Ayraci Olarak NOKTA (.) Kullanin"
        End If

        If Ondalik_Ayraci = "," Then
            ayrac_bilgi.Text = "Ondalik Ayraci Olarak VİRGÜL (,) Kullanin"
        End If

        F = False
        ExcelBekle.Visible = False
        DataGridView1.Rows.Clear()
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.Columns(3).HeaderCell.Style.BackColor = Duzenlenecek
        DataGridView1.Columns(3).HeaderCell.Style.ForeColor = Color.White
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' The highlight is kept only when the current cell is in column 3, so clicking any other
        ' column clears it.
        If DataGridView1.CurrentCell IsNot Nothing AndAlso DataGridView1.CurrentCell.ColumnIndex <> 3 Then
            DataGridView1.ClearSelection()
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        DataGridView1.Rows.Clear()
        MsgBox("          Ekraniniz Yeni Sipariş Fisi Icin Hazirdir.", 0, "Ekran Hazir")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form35.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        ' Style 4 shows Yes and No buttons, and choosing No keeps the row.
        If MsgBox(DataGridView1.CurrentRow.Cells(1).Value & " Adli Malzeme Listeden Cikarilacaktir. Cikarma Islemini Onayliyor Musunuz?", 4, "Onay Alma") = MsgBoxResult.No Then Exit Sub

        DataGridView1.Rows.Remove(DataGridView1.CurrentRow)

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        Dim x As Object
        Dim y As Object
        Dim kontrol As Object
        ' Data rows start at sheet row 6, directly under the column titles written to row 5.
        Dim sayim As Integer = 6
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' Late binding needs Excel installed, and every member call below is resolved at run time.
        y = CreateObject("Excel.Application") 'Excell nesnesi oluþturma
        x = y.Workbooks.Add 'Excell A1nesnesi uygulama
        kontrol = x.Worksheets(1) 'sayfa aktif
        y.Columns("A").columnwidth = 30 'sütun geniþletme
        y.Columns("B").columnwidth = 20 'sütun geniþletme
        y.Columns("C").columnwidth = 20 'sütun geniþletme
        y.Cells(2, 1).horizontalAlignment = 3 'yazýnýn sütününde hizalanmasýný saðlar
        y.Range(y.Cells(2, 1), y.Cells(2, 3)).Merge() 'hücre birleþtirme
        y.Cells(2, 1).Font.Bold = True 'yazýný kalýn olmasýný saðlar
        y.Cells(2, 1).Value = "AMBAR SİPARİŞ FİŞİ"
        y.Cells(4, 3).Value = "Tarih: " & CDate(DateTimePicker1.Text) 'tarih yazýyor ekrana
        y.Cells(5, 1).Value = "İstenen Malzeme"
        y.Cells(5, 2).Value = "Birimi"
        y.Cells(5, 3).Value = "İstenen Miktar"

        If DataGridView1.Rows.Count > 0 Then

            For a = 0 To DataGridView1.Rows.Count - 1

                y.Cells(sayim, 1).Value = Trim(DataGridView1.Rows(a).Cells(1).Value)
                y.Cells(sayim, 2).Value = Trim(DataGridView1.Rows(a).Cells(2).Value)
                y.Cells(sayim, 3).NumberFormat = "@" 'satýrýn sütününün number formatýný text formatýna çevirir, (g) sayýnýn baþýndaki sýfýrlarýn önemini yitirmemesini saðlar
                y.Cells(sayim, 3).Value = Trim(DataGridView1.Rows(a).Cells(3).Value)

                sayim += 1

            Next
            ' sayim now points one past the last data row. For 3 rows, the data fills rows 6 to 8
            ' and sayim ends at 9, so the border covers A5:C8 and the signature block starts at
            ' row 9.
            y.Range(y.Cells(5, 1), y.Cells(sayim - 1, 3)).Select() 'tablonun dýþ çerçevesini seçtirip
            y.Selection.Borders.Color = 0L 'istenen renge boyatmak

            y.Cells(sayim, 1).Value = "Müdür Onayı"
            y.Cells(sayim, 3).Value = "İsteyen Servis Şefi"
            y.Cells(sayim, 3).horizontalAlignment = 3

            y.Cells(sayim + 1, 3).Value = "İmza"
            y.Cells(sayim + 1, 3).horizontalAlignment = 3

            y.Cells(sayim + 4, 3).Value = "Müdür"
            y.Cells(sayim + 4, 3).horizontalAlignment = 3

            ' The text under "Müdür" comes from column 5 of the first row of Form1's
            ' KurumDataGridView.
            y.Cells(sayim + 5, 3).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(5).Value)
            y.Cells(sayim + 5, 3).horizontalAlignment = 3

        End If

        ExcelBekle.Visible = False
        ' The workbook is only shown, and is neither saved nor closed here.
        y.Visible = True
        GC.Collect() 'inaktif degiskenleri bellekten topla
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Dim R As Integer
        Dim Q As Integer
        R = e.RowIndex
        Q = e.ColumnIndex
        Dim deger As Decimal

        Try
            ' Writing the cell below raises this event again, and F set to true makes that nested
            ' call do nothing.
            If Not F And Q = 3 Then

                F = True
                ' Text that is not numeric fails to convert here. The Catch then resets F and
                ' leaves the cell exactly as typed.
                deger = DataGridView1.Rows(R).Cells(3).Value
                ' The value is stored as formatted text with three decimals, so 2,5 in a comma
                ' culture becomes "2,500".
                DataGridView1.Rows(R).Cells(3).Value = FormatNumber(CDbl(deger), 3)
                F = False
            End If
        Catch ex As Exception
            F = False
            Exit Sub
        End Try

    End Sub

    Private Sub dataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing

        Dim txtEdit As TextBox
        ' The cast assumes the editor is a TextBox. The handler is removed before it is added
        ' because the grid reuses its editing control, and adding alone would attach one more copy
        ' each time.
        txtEdit = CType(e.Control, TextBox)
        RemoveHandler txtEdit.KeyPress, AddressOf txtEdit_Keypress
        AddHandler txtEdit.KeyPress, AddressOf txtEdit_Keypress

    End Sub

    Private Sub txtEdit_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Console.WriteLine("KeyPress " & e.KeyChar.ToString)
        Dim Y As Integer
        ' The handler stays on the shared editor, so the filter checks the current column itself.
        Y = DataGridView1.CurrentCell.ColumnIndex

        If Y = 3 Then
            ' Digits, backspace (character 8) and the culture's separator get through, so in
            ' column 3 a letter is blocked.
            If IsNumeric(e.KeyChar.ToString) Or e.KeyChar = ChrW(8) Or e.KeyChar = Ondalik_Ayraci Then
                Console.WriteLine("KeyPress number")
                e.Handled = False
            Else
                Console.WriteLine("Enter Numbers Only")
                e.Handled = True
            End If
        End If

    End Sub

End Class
