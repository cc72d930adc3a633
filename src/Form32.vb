''' <summary>
''' Builds a warehouse request slip: the user picks a company and a date and edits item quantities
''' in a grid, then exports the slip to a new Excel workbook. On load, the culture's decimal
''' separator is stored in Ondalik_Ayraci, which the key filter later uses. The flag F guards the
''' quantity reformatting against re-entry. Only column 3 (quantity) can be selected, is highlighted
''' and accepts typed input, and it is limited to digits, backspace and that separator.
''' </summary>
Public Class Form32

    Public Ondalik_Ayraci As String
    Public Kayit_Yapildimi As Boolean

    Dim Uyari As Color = Color.FromArgb(241, 73, 82)
    Dim Duzenlenecek As Color = Color.FromArgb(163, 73, 164)
    Public F As Boolean

    Private Sub Form32_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The label tells the user which separator to type, because the key filter accepts only
        ' this character; for any other culture separator neither label text is set.
        Ondalik_Ayraci = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator

        If Ondalik_Ayraci = "." Then
            ayrac_bilgi.Text = "Ondalik Ayraci Olarak NOKTA (.) Kullanin"
        End If

        If Ondalik_Ayraci = "," Then
            ayrac_bilgi.Text = "Ondalik Ayraci Olarak VİRGÜL (,) Kullanin"
        End If


        ' F must start False or CellValueChanged would never reformat quantities.
        F = False
        FirmalarTableAdapter.Fill(Vt01DataSet.firmalar)

        ExcelBekle.Visible = False
        DataGridView1.Rows.Clear()

        DataGridView1.EnableHeadersVisualStyles = False
        ' Colouring column 3's header marks it as the one editable column.
        DataGridView1.Columns(3).HeaderCell.Style.BackColor = Duzenlenecek
        DataGridView1.Columns(3).HeaderCell.Style.ForeColor = Color.White

    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.CurrentCell Is Nothing Then Exit Sub
        ' Clearing any selection outside column 3 means only quantity cells ever appear selected.
        If Not (DataGridView1.CurrentCell.ColumnIndex = 3) Then
            DataGridView1.ClearSelection()
        End If
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        DataGridView1.Rows.Clear()
        MsgBox("          Ekraniniz Yeni Talep Fisi Icin Hazirdir.", vbOKOnly, "Ekran Hazir")
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form33.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Without this guard, CurrentRow would be Nothing on an empty grid.
        If (DataGridView1.Rows.Count = 0) Then Exit Sub

        Select Case MsgBox(DataGridView1.CurrentRow.Cells(1).Value & " Adli Malzeme Listeden Cikarilacaktir. Cikarma Islemini Onayliyor Musunuz?", vbYesNo, "Onay Alma")
            Case vbNo
                Exit Sub
        End Select

        DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If (DataGridView1.Rows.Count = 0) Then Exit Sub

        Dim n As Integer
        ' Item rows start at sheet row 6, below the title (row 2), company and date (row 4) and
        ' column headers (row 5).
        Dim baslangic As Integer = 6

        'Excel işlemlerini başlat
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' Late-bound automation needs Excel installed; otherwise CreateObject throws.
        Dim Excel As Object = CreateObject("Excel.Application")
        Dim Workbook As Object = Excel.Workbooks.Add()
        Dim WorkSheet As Object = Workbook.Worksheets(1)

        'Excel parametreleri
        Excel.Columns("A").columnwidth = 30
        Excel.Columns("B").columnwidth = 20
        Excel.Columns("C").columnwidth = 20

        'hücreleri birleştirmek için
        Excel.Cells(2, 1).horizontalAlignment = 3
        Excel.Range(Excel.Cells(2, 1), Excel.Cells(2, 3)).Merge()
        Excel.Cells(2, 1).Font.Bold = True
        Excel.Cells(2, 1).Value = "AMBAR TALEP FİŞİ"

        Excel.Cells(4, 1).Value = FirmalarComboBox.Text
        Excel.Cells(4, 3).Value = "Tarih: " & CDate(DateTimePicker1.Text)

        Excel.Cells(5, 1).Value = "İstenen Malzeme"
        Excel.Cells(5, 2).Value = "Birimi"
        Excel.Cells(5, 3).Value = "İstenen Miktar"


        If (DataGridView1.Rows.Count > 0) Then

            For n = 0 To DataGridView1.Rows.Count - 1

                Excel.Cells(baslangic, 1).Value = Trim(DataGridView1.Rows(n).Cells(1).Value)
                Excel.Cells(baslangic, 2).Value = Trim(DataGridView1.Rows(n).Cells(2).Value)
                ' The text format is set before the value, so a formatted quantity such as "2.500"
                ' stays a string instead of being converted to a number.
                Excel.Cells(baslangic, 3).NumberFormat = "@"
                Excel.Cells(baslangic, 3).Value = Trim(DataGridView1.Rows(n).Cells(3).Value)

                baslangic = baslangic + 1
            Next

            ' Borders span the header row to the last item; three items fill rows 6 to 8, leaving
            ' baslangic at 9, so the range is A5:C8.
            Excel.Range(Excel.Cells(5, 1), Excel.Cells((baslangic - 1), 3)).Select()
            Excel.Selection.Borders.Color = 0L

            ' The signature block starts just below the items; with baslangic at 9, labels go in
            ' rows 9, 10, 13 and 14.
            Excel.Cells(baslangic, 1).Value = "AMBAR"
            Excel.Cells(baslangic, 3).Value = "İsteyen Servis Şefi"
            Excel.Cells(baslangic, 3).horizontalAlignment = 3
            Excel.Cells(baslangic + 1, 3).Value = "İmza"
            Excel.Cells(baslangic + 1, 3).horizontalAlignment = 3
            Excel.Cells(baslangic + 4, 3).Value = "Müdür"
            Excel.Cells(baslangic + 4, 3).horizontalAlignment = 3
            ' Reads row 0, column 5 of a grid on Form1; that grid must hold at least one row or
            ' indexing throws.
            Excel.Cells(baslangic + 5, 3).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(5).Value)
            Excel.Cells(baslangic + 5, 3).horizontalAlignment = 3

        End If

        ExcelBekle.Visible = False
        ' The workbook is shown to the user unsaved rather than written to disk.
        Excel.Visible = True

        GC.Collect()

    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged

        Dim RowIndex As Integer = e.RowIndex
        Dim ColumnIndex As Integer = e.ColumnIndex
        Dim strdeger As Decimal

        Try
            'Miktar sütunu düzenlendiyse
            If F = False And ColumnIndex = 3 Then
                F = True
                strdeger = DataGridView1.Rows(RowIndex).Cells(3).Value
                DataGridView1.Rows(RowIndex).Cells(3).Value = FormatNumber(CDbl(strdeger), 3)
                F = False
            End If

        Catch ex As Exception
            ' A non-numeric value makes the conversion throw; F is reset so later edits are still
            ' formatted, and the cell keeps its raw value.
            F = False
        End Try

    End Sub

    Private Sub dataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' The cast assumes a text box editor. The handler is removed before it is added so
        ' repeated edits don't stack duplicate handlers.
        Dim tb As TextBox = CType(e.Control, TextBox)
        RemoveHandler tb.KeyPress, AddressOf txtEdit_Keypress
        AddHandler tb.KeyPress, AddressOf txtEdit_Keypress
    End Sub

    Private Sub txtEdit_Keypress(sender As Object, e As KeyPressEventArgs)
        Console.WriteLine("KeyPress " & e.KeyChar.ToString)

        Dim cols As Integer
        cols = DataGridView1.CurrentCell.ColumnIndex

        If cols = 3 Then
            ' In column 3, any other key is marked handled and so never reaches the cell.
            If IsNumeric(e.KeyChar.ToString) Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Or e.KeyChar = Ondalik_Ayraci Then
                Console.WriteLine("KeyPress number")
                e.Handled = False
            Else
                Console.WriteLine("Enter Numbers Only")
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim LinkAdresi As String = "https://www.evrivex.com/wp-content/uploads/2018/ambar/10-Ambar_Talep_Fisi.mp4"
        Try
            Process.Start(LinkAdresi)
        Catch ex As Exception
        End Try
    End Sub
End Class
