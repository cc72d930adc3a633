''' <summary>
''' Lists material records filtered by stock group and exports the grid's current rows to a new
''' Excel workbook. On load, the stock groups table is filled, and each group name (grid column 1,
''' trimmed) is added to the combo box after a leading "Tumu" entry. Button1 calls Listele, which
''' loads every material for index 0 or only the selected group otherwise. Button10 copies the
''' materials grid, in its current filter, into Excel through late binding and then shows the
''' workbook.
''' </summary>
Public Class Form41

  ''' <summary>
  ''' Always returns 1, and the shown caller ignores the value; index 0 is the "Tumu" entry added on
  ''' load.
  ''' </summary>
  Function Listele()


    If (ComboBox1.SelectedIndex = 0) Then
      Me.MalzemelerTableAdapter.Fill(Me.Vt01DataSet.malzemeler)
      Return 1
    End If

    Dim GID As String
    GID = Trim(ComboBox1.Text)
    Me.MalzemelerTableAdapter.Grup_Adina_Gore_Bul(Me.Vt01DataSet.malzemeler, GID)
    Return 1


  End Function

  Private Sub Form41_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    Me.Stok_gruplariTableAdapter.Fill(Me.Vt01DataSet.stok_gruplari)
    ExcelBekle.Visible = False
    

    ComboBox1.Items.Clear()
    ComboBox1.Items.Add("Tumu")

    If (Stok_gruplariDataGridView.Rows.Count > 0) Then
      Dim i As Integer
      For i = 0 To Stok_gruplariDataGridView.Rows.Count - 1 Step 1

        ' Group names come from grid column 1, so reordering the grid's columns would fill the
        ' combo box with a different field.
        ComboBox1.Items.Add(Trim(Stok_gruplariDataGridView.Rows(i).Cells(1).Value))

      Next

    End If

    ComboBox1.SelectedIndex = 0

  End Sub

  Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    Listele()

  End Sub

  Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

    ' With an empty grid no Excel instance is started.
    If MalzemelerDataGridView.Rows.Count = 0 Then Exit Sub

    ExcelBekle.Visible = True

    ' Refresh paints the wait label before the blocking Excel automation begins.
    ExcelBekle.Refresh()

    Dim Excelapp As Object
    Dim ExcelBook As Object
    Dim ExcelSheet As Object
    Dim i As Integer
    Dim satirx As Integer
    ' Row 2 holds the merged title, row 3 the date and row 4 the headers, so data starts at row 5.
    satirx = 5


    Excelapp = CreateObject("Excel.Application")

    ExcelBook = Excelapp.Workbooks.Add

    ExcelSheet = ExcelBook.Worksheets(1)

    Excelapp.Columns("A").columnwidth = 7
    Excelapp.Columns("B").columnwidth = 20
    Excelapp.Columns("C").columnwidth = 15
    Excelapp.Columns("D").columnwidth = 12
    Excelapp.Columns("E").columnwidth = 8
    Excelapp.Columns("F").columnwidth = 15


    Excelapp.Cells(2, 1).horizontalAlignment = 3
    Excelapp.Range(Excelapp.Cells(2, 1), Excelapp.Cells(2, 5)).Merge

    Excelapp.Cells(2, 1).Font.Bold = True
    Excelapp.Cells(2, 1).Value = "MALZEME LİSTESİ"
    Excelapp.Cells(3, 1).Value = "Listeleme Tarihi : " & Today.Date

    Excelapp.Cells(4, 1).Value = "KODU"
    Excelapp.Cells(4, 2).Value = "MALZEME ADI"
    Excelapp.Cells(4, 3).Value = "GRUBU"
    Excelapp.Cells(4, 4).Value = "BIRIMI"
    Excelapp.Cells(4, 5).Value = "KALORI"
    Excelapp.Cells(4, 6).Value = "STOK TURU"

    ' Grid cells 0 to 5 go to columns A to F in order; with three grid rows, data fills rows 5 to
    ' 7 and satirx ends at 8.
    For i = 0 To MalzemelerDataGridView.Rows.Count - 1 Step 1
      Excelapp.Cells(satirx, 1).Value = MalzemelerDataGridView.Rows(i).Cells(0).Value
      Excelapp.Cells(satirx, 2).Value = MalzemelerDataGridView.Rows(i).Cells(1).Value
      Excelapp.Cells(satirx, 3).Value = MalzemelerDataGridView.Rows(i).Cells(2).Value
      Excelapp.Cells(satirx, 4).Value = MalzemelerDataGridView.Rows(i).Cells(3).Value
      Excelapp.Cells(satirx, 5).Value = MalzemelerDataGridView.Rows(i).Cells(4).Value
      Excelapp.Cells(satirx, 6).Value = MalzemelerDataGridView.Rows(i).Cells(5).Value

      satirx += 1

    Next
    

    ' The bordered range runs from the header row to satirx - 1, the last data row, for example
    ' A4:F7 for three rows.
    Excelapp.Range(Excelapp.Cells(4, 1), Excelapp.Cells(satirx - 1, 6)).Select()

    Excelapp.Selection.Borders.Color = 0L

    ExcelBekle.Visible = False

    ' Excel is shown only once it is filled; nothing is saved or closed here, so the workbook is
    ' left to the user.
    Excelapp.Visible = True

    GC.Collect()

  End Sub

End Class
