''' <summary>
''' Builds dish records from an Excel sheet. On load it fills four dataset tables and presets the
''' file path. Label9 lets the user pick a workbook. Label36 reads that workbook into DataGridView1
''' and matches each ingredient against the malzemeler table. Label3 then saves the dish and one
''' content row per grid row, so it should run only after Label36 has filled the grid.
''' </summary>
Public Class Form56
    Private Sub Form56_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.YemeklerTableAdapter.Fill(Me.Vt01DataSet.yemekler)
        Me.Yemek_icerikTableAdapter.Fill(Me.Vt01DataSet.yemek_icerik)
        Me.MalzemelerTableAdapter.Fill(Me.Vt01DataSet.malzemeler)
        Me.Yemek_gruplariTableAdapter.Fill(Me.Vt01DataSet.yemek_gruplari)
        TextBox1.Text = "C:\Users\Bilgisayar\Desktop\yem.xlsx"
    End Sub


    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        OpenFD.InitialDirectory = Environment.CurrentDirectory
        OpenFD.Title = "Excel Dosyanizi Seciniz"
        OpenFD.Filter = "Dosya Formati (*.xlsx;*.xls)|*.xlsx;*.xls"
        Dim userClick As DialogResult = OpenFD.ShowDialog
        ' Only an OK result replaces the path in TextBox1; a cancelled dialog keeps the old path.
        If userClick = Windows.Forms.DialogResult.OK And OpenFD.CheckFileExists = True And OpenFD.CheckPathExists = True Then
            TextBox1.Text = OpenFD.FileName
        End If
    End Sub



    Private Sub Label36_Click(sender As Object, e As EventArgs) Handles Label36.Click
        Dim AA, BB As String
        Dim CC As Integer
        Dim KK As String
        Dim ep As Object
        Dim MM As String

        Dim ObjExcel As Object
        Dim ObjWorkBook As Object

        ObjExcel = CreateObject("Excel.Application")
        Try
        ObjExcel.Visible = False
        ObjWorkBook = ObjExcel.Workbooks.Add()
        ep = ObjWorkBook.Worksheets(1)
        ' ObjExcel.Cells reads the active sheet, which becomes the opened workbook rather than the
        ' blank one added above.
        ObjExcel.Workbooks.Open(Trim(TextBox1.Text))
        ' Cell A1 holds the dish name, which Label3 later saves from TextBox2.
        AA = ObjExcel.Cells(1, 1).Value
        TextBox2.Text = AA
        CC = 1
        DataGridView1.Rows.Clear()

        ' Rows are read until column A holds "zz". Column B gives the ingredient name and column C
        ' the quantity.
        Do While AA <> "zz"
            MM = ObjExcel.Cells(CC, 3).Value
            ' Longer unit forms are removed first: stripping "g" before "gr." would turn "150 gr."
            ' into "150 r.".
            MM = MM.Replace("gr.", "")
            MM = MM.Replace("gr", "")
            MM = MM.Replace("g.", "")
            MM = MM.Replace("g", "")
            MM = MM.Replace("ad.", "")
            MM = MM.Replace("ad", "")
            ' Dots become the regional decimal separator only after unit stripping, since the unit
            ' forms contain dots: "1.5 gr." becomes "1,5 " with a comma separator.
            MM = MM.Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
            DataGridView1.Rows.Add("", ObjExcel.Cells(CC, 2).Value, "", MM)
            CC = CC + 1
            AA = ObjExcel.Cells(CC, 1).Value
        Loop

        ' Ada_Gore_Bul refills malzemeler by name. The first row of the bound grid supplies the
        ' code (cell 0) and cell 3, and no match leaves both empty.
        For CC = 0 To DataGridView1.Rows.Count - 1
            AA = DataGridView1.Rows(CC).Cells(1).Value
            KK = ""
            BB = ""

            Me.MalzemelerTableAdapter.Ada_Gore_Bul(Vt01DataSet.malzemeler, AA)
            If MalzemelerDataGridView.Rows.Count > 0 Then
                KK = MalzemelerDataGridView.Rows(0).Cells(0).Value
                BB = MalzemelerDataGridView.Rows(0).Cells(3).Value
            End If
            DataGridView1.Rows(CC).Cells(0).Value = KK
            DataGridView1.Rows(CC).Cells(2).Value = BB
        Next


        Finally
        ' Excel is closed and quit even when reading throws.
        ObjExcel.Workbooks.Close()
        ObjExcel.Quit()
        End Try

    End Sub


    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Dim NN As Integer
        Dim BB, KK As Decimal
        BB = 0

        Me.YemeklerTableAdapter.Insert(Grup_koduTextBox.Text, TextBox3.Text, TextBox2.Text)


        For NN = 0 To DataGridView1.Rows.Count - 1
            ' The quantity text becomes a Decimal under the current culture, which is why dots
            ' were converted to its separator.
            KK = DataGridView1.Rows(NN).Cells(3).Value
            Me.Yemek_icerikTableAdapter.Insert(TextBox3.Text, DataGridView1.Rows(NN).Cells(0).Value, DataGridView1.Rows(NN).Cells(1).Value, DataGridView1.Rows(NN).Cells(2).Value, BB, KK, Grup_koduTextBox.Text)

        Next
        ' TextBox3 must hold an integer. It advances for the next dish, so 41 becomes 42.
        NN = TextBox3.Text
        NN = NN + 1
        TextBox3.Text = NN
        DataGridView1.Rows.Clear()
    End Sub

End Class
