' Lets the user build, load, save and delete an entry made of a code (TextBox1), a name
' (TextBox2), a group code (Grup_koduTextBox) and item rows held in the unbound grid
' DataGridView1. Changing the group code refilters the yemekler list shown in YemeklerDataGridView
' and clears the editor. Button1 copies the selected entry's yemek_icerik rows into DataGridView1.
' Button6 saves by deleting every stored row for the code and inserting fresh ones. The separator
' read at load drives both the keystroke filter and how the total in Label10 is reset.
Imports System.Globalization

Public Class Form10

    ''' <summary>
    ''' Set while CellValueChanged writes a reformatted value back into column 4; that write raises
    ''' CellValueChanged again, and the flag makes the nested call skip formatting.
    ''' </summary>
    Dim F As Boolean
    ''' <summary>
    ''' Only this character is accepted as a separator while typing in columns 3 and 4, and the
    ''' resets below write "0.00" or "0,00" to match it.
    ''' </summary>
    Public Ondalik_Ayraci As String
    Dim Duzenlenecek As Color = Color.FromArgb(163, 73, 164)
    Dim IstegeBagli As Color = Color.FromArgb(34, 177, 76)

    ''' <summary>
    ''' Adds column 3 of each row that passes IsNumeric, skipping blank or text cells, and shows the
    ''' sum with two decimals; with "." as separator, values "2", "" and "1.5" show 3.50, and an
    ''' empty grid shows 0.00. It always returns 1, which no caller reads.
    ''' </summary>
    Function kalori_hesapla()
        Dim i As Integer
        Dim toplam As Decimal = 0
        If DataGridView1.Rows.Count > 0 Then
            For i = 0 To DataGridView1.Rows.Count - 1
                If IsNumeric(DataGridView1.Rows(i).Cells(3).Value) Then
                    toplam = toplam + CDbl(Trim(DataGridView1.Rows(i).Cells(3).Value))
                End If
            Next
        End If
        Label10.Text = FormatNumber(CDbl(toplam), 2)
        kalori_hesapla = 1
    End Function
    Private Sub Form10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Ondalik_Ayraci = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        If Ondalik_Ayraci = "." Then ayrac_bilgi.Text = "Ondalik Ayraci Olarak NOKTA (.) Kullanin"
        If Ondalik_Ayraci = "," Then ayrac_bilgi.Text = "Ondalik Ayraci Olarak VİRGÜL (,) Kullanin"
        F = False
        ' The list is filtered on load only if the group code box already holds text once the
        ' groups are filled.
        Me.Yemek_gruplariTableAdapter.Fill(Me.Vt01DataSet.yemek_gruplari)
        If Len(Trim(Grup_koduTextBox.Text)) > 0 Then Me.YemeklerTableAdapter.Gruba_Gore_Filtrele(Me.Vt01DataSet.yemekler, Trim(Grup_koduTextBox.Text))
        ' Header BackColor settings take effect only with visual styles off for the headers.
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.Columns(3).HeaderCell.Style.BackColor = IstegeBagli
        DataGridView1.Columns(3).HeaderCell.Style.ForeColor = Color.White
        DataGridView1.Columns(4).HeaderCell.Style.BackColor = Duzenlenecek
        DataGridView1.Columns(4).HeaderCell.Style.ForeColor = Color.White
    End Sub
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.CurrentCell Is Nothing Then Exit Sub
        ' Only columns 3 and 4 keep a visible selection; clicking any other column clears it.
        If DataGridView1.CurrentCell.ColumnIndex <> 3 And DataGridView1.CurrentCell.ColumnIndex <> 4 Then DataGridView1.ClearSelection()
    End Sub
    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        ' Only quantity edits in column 3 change the total, so other columns skip the re-sum.
        If e.ColumnIndex = 3 Then kalori_hesapla()
        Try
            ' The current cell is formatted, not the cell named in e.
            Dim row As Integer = DataGridView1.CurrentCell.RowIndex
            Dim col As Integer = DataGridView1.CurrentCell.ColumnIndex
            If F = False And col = 4 Then
                F = True
                ' Rewrites the value with three decimals, so "2" becomes 2.000 in the current
                ' culture. Non-numeric text or a missing current cell throws, and the Catch clears
                ' F so later edits still get formatted.
                DataGridView1.Rows(row).Cells(col).Value = FormatNumber(CDbl(DataGridView1.Rows(row).Cells(col).Value), 3)
                F = False
            End If
        Catch ex As Exception
            F = False
        End Try
    End Sub
    Private Sub dataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' The grid reuses one editing control across edits, so without the removal each edit would
        ' add another subscription. The handler stays attached for every column, which is why
        ' txtEdit_Keypress checks the column itself.
        Dim txtEdit As TextBox = CType(e.Control, TextBox)
        'Remove the event-handler just to ensure it's not added more than once
        RemoveHandler txtEdit.KeyPress, AddressOf Me.txtEdit_Keypress
        'Add the event-handler
        AddHandler txtEdit.KeyPress, AddressOf Me.txtEdit_Keypress
    End Sub
    ''' <summary>
    ''' In columns 3 and 4, any key other than a digit, Backspace or the culture separator is
    ''' cancelled by setting Handled. Keys typed in other columns pass unchanged.
    ''' </summary>
    Private Sub txtEdit_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs)

        Console.WriteLine("KeyPress " + e.KeyChar.ToString())
        If DataGridView1.CurrentCell.ColumnIndex = 3 Then
            If IsNumeric(e.KeyChar.ToString()) Or e.KeyChar = ControlChars.Back Or e.KeyChar = Ondalik_Ayraci Then
                Console.WriteLine("KeyPress number")
                e.Handled = False
            Else
                Console.WriteLine("Enter Numbers Only")
                e.Handled = True
            End If
        End If
        If DataGridView1.CurrentCell.ColumnIndex = 4 Then
            If IsNumeric(e.KeyChar.ToString()) Or e.KeyChar = ControlChars.Back Or e.KeyChar = Ondalik_Ayraci Then
                Console.WriteLine("KeyPress number")
                e.Handled = False
            Else
                Console.WriteLine("Enter Numbers Only")
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form11.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Listede Hicbir Malzeme Bulunamadi", MsgBoxStyle.OkOnly, "Silinecek Malzeme Yok")
        Else
            Dim satir_no As Integer
            ' If there is no current cell, the exception is swallowed and satir_no stays 0, so the
            ' first row is the one offered for removal.
            Try : satir_no = DataGridView1.CurrentCell.RowIndex : Catch ex As Exception : End Try
            Dim msj As Integer = MsgBox(DataGridView1.Rows(satir_no).Cells(1).Value & " Adli Malzemeyi Cikarmak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Onay")
            If msj = MsgBoxResult.No Then Exit Sub
            DataGridView1.Rows.Remove(DataGridView1.Rows(satir_no))
            DataGridView1.Refresh()
            ' The total is recomputed after removal because no CellValueChanged fires for a
            ' deleted row.
            kalori_hesapla()
        End If
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Checks run in order (rows, code, name, group), and the first one that fails shows its
        ' message and stops the save.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Yemeginiz Icin Hicbir Malzeme Secmemissiniz. Lutfen Yemeginizde Kullanilacak Olan Malzemeleri Secin.", MsgBoxStyle.OkOnly, "Malzeme Secilmemis")
        ElseIf Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Yemeginiz Icin Hicbir Kod Vermemissiniz. Lutfen Yemeginizi Tanimlayan Bir Kod Yaziniz. (Ornegin Mercimek Corbasi Icin MCRB Seklinde Bir Kod Tanimlayabilirsiniz.", MsgBoxStyle.OkOnly, "Kod Tanimlanmamis")
        ElseIf Len(Trim(TextBox2.Text)) = 0 Then
            MsgBox("          Yemeginiz Icin Hicbir Ad Vermemissiniz. Lutfen Yemeginizi Tanimlayan Bir Ad Yaziniz. (Ornegin Mercimek Corbasi)", MsgBoxStyle.OkOnly, "Ad Tanimlanmamis")
        ElseIf Len(Trim(Grup_koduTextBox.Text)) = 0 Then
            MsgBox("          Yemeginizin Ait Oldugu Yemek Grubunu Secmemissiniz. Lutfen Yemeginizin Ait Olacagi Bir Yemek Grubu Seciniz. Eger Yemek Grubu Listeniz Bos Ise, 'Temel Tanimlamalar' Bolumunden Yeni Yemek Gruplari Tanimlayabilirsiniz.", MsgBoxStyle.OkOnly, "Yemek Grubu Secilmemis")
        Else
            Dim msj As Integer = MsgBox(Trim(TextBox2.Text) & " Adli Yemeginizi, " & Trim(Grup_adiTextBox.Text) & " Adli Yemek Grubuna Kaydetmek/Guncellemek Uzeresiniz. Devam Edip Islemi Tamamlamak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma")
            If msj = MsgBoxResult.No Then Exit Sub
            ' The same code serves for new entries and updates. The header and all item rows
            ' stored under the code are deleted before the inserts below, so a save replaces the
            ' entry rather than merging with it.
            Me.YemeklerTableAdapter.Yemek_Koduna_Gore_Sil(Trim(TextBox1.Text))
            Me.Yemek_icerikTableAdapter.Yemek_Sil(Trim(TextBox1.Text))
            Me.YemeklerTableAdapter.Insert(Trim(Grup_koduTextBox.Text), Trim(TextBox1.Text), Trim(TextBox2.Text))
            Dim i As Integer
            Dim miktar As Decimal
            For i = 0 To DataGridView1.Rows.Count - 1
                ' A blank or non-numeric quantity is stored as 0.
                If IsNumeric(Trim(DataGridView1.Rows(i).Cells(3).Value)) Then miktar = CDec(Trim(DataGridView1.Rows(i).Cells(3).Value)) Else miktar = 0
                ' CInt rounds half to even, so a quantity of 2.5 is stored as 2 and 1.6 as 2.
                ' Column 4 is stored as the trimmed text shown in the grid.
                Me.Yemek_icerikTableAdapter.Insert(Trim(TextBox1.Text), Trim(DataGridView1.Rows(i).Cells(0).Value), Trim(DataGridView1.Rows(i).Cells(1).Value), Trim(DataGridView1.Rows(i).Cells(2).Value), CInt(miktar), Trim(DataGridView1.Rows(i).Cells(4).Value), Trim(Grup_koduTextBox.Text))
            Next
            Me.YemeklerTableAdapter.Gruba_Gore_Filtrele(Me.Vt01DataSet.yemekler, Trim(Grup_koduTextBox.Text))
            TextBox1.Text = ""
            TextBox2.Text = ""
            DataGridView1.Rows.Clear()
            If Ondalik_Ayraci = "." Then Label10.Text = "0.00"
            If Ondalik_Ayraci = "," Then Label10.Text = "0,00"
            MsgBox("          Yemeginiz Basariyla Kaydedildi/Guncellendi.", MsgBoxStyle.OkOnly, "Islem Basarili")
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If YemeklerDataGridView.Rows.Count = 0 Then
            MsgBox("          Listede Hicbir Yemek Bulunamadi.", MsgBoxStyle.OkOnly, "Yemek Bulunamadi")
        Else
            Dim satir_no As Integer
            ' As in Button2, a missing current cell leaves satir_no at 0, so the first listed
            ' entry is loaded.
            Try : satir_no = YemeklerDataGridView.CurrentCell.RowIndex : Catch ex As Exception : End Try
            TextBox1.Text = YemeklerDataGridView.Rows(satir_no).Cells(1).Value
            TextBox2.Text = YemeklerDataGridView.Rows(satir_no).Cells(2).Value
            ' Fills yemek_icerik with the rows for this code; the loop below then reads them back
            ' through Yemek_icerikDataGridView.
            Me.Yemek_icerikTableAdapter.Yemek_Icerigi_Bul(Me.Vt01DataSet.yemek_icerik, Trim(TextBox1.Text))
            DataGridView1.Rows.Clear()
            Dim i As Integer
            Dim toplam As Decimal
            toplam = 0
            If Yemek_icerikDataGridView.Rows.Count > 0 Then
                For i = 0 To Yemek_icerikDataGridView.Rows.Count - 1
                    DataGridView1.Rows.Add(Trim(Yemek_icerikDataGridView.Rows(i).Cells(0).Value), Trim(Yemek_icerikDataGridView.Rows(i).Cells(1).Value), Trim(Yemek_icerikDataGridView.Rows(i).Cells(2).Value), Trim(Yemek_icerikDataGridView.Rows(i).Cells(3).Value), Trim(Yemek_icerikDataGridView.Rows(i).Cells(4).Value))
                    ' The total is summed here directly rather than through kalori_hesapla. CDbl
                    ' needs each column 3 value to be numeric.
                    toplam = toplam + CDbl(Trim(Yemek_icerikDataGridView.Rows(i).Cells(3).Value))
                Next
            End If
            Label10.Text = FormatNumber(CDbl(toplam), 2)
        End If
    End Sub

    Private Sub Grup_koduTextBox_TextChanged(sender As Object, e As EventArgs) Handles Grup_koduTextBox.TextChanged
        ' A blank group code leaves the current list and editor untouched.
        If Len(Trim(Grup_koduTextBox.Text)) > 0 Then
            Me.YemeklerTableAdapter.Gruba_Gore_Filtrele(Me.Vt01DataSet.yemekler, Trim(Grup_koduTextBox.Text))
            TextBox1.Text = ""
            TextBox2.Text = ""
            DataGridView1.Rows.Clear()
            If Ondalik_Ayraci = "." Then Label10.Text = "0.00"
            If Ondalik_Ayraci = "," Then Label10.Text = "0,00"
        End If
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If YemeklerDataGridView.Rows.Count = 0 Then
            MsgBox("          Listede Hicbir Yemek Bulunamadi.", MsgBoxStyle.OkOnly, "Yemek Bulunamadi")
        Else
            Dim satir_no As Integer
            Try : satir_no = YemeklerDataGridView.CurrentCell.RowIndex : Catch ex As Exception : End Try
            Dim msj As Integer = MsgBox(YemeklerDataGridView.Rows(satir_no).Cells(2).Value & " Adli Yemegi Silmek Uzeresiniz. Devam Edip, Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi")
            If msj = MsgBoxResult.No Then Exit Sub
            Dim yemek_kodu As String
            yemek_kodu = Trim(YemeklerDataGridView.Rows(satir_no).Cells(1).Value)
            ' The header and item rows are deleted by code, then the list is refiltered and the
            ' editor cleared, as after a save.
            Me.YemeklerTableAdapter.Yemek_Koduna_Gore_Sil(yemek_kodu)
            Me.Yemek_icerikTableAdapter.Yemek_Sil(yemek_kodu)
            Me.YemeklerTableAdapter.Gruba_Gore_Filtrele(Me.Vt01DataSet.yemekler, Trim(Grup_koduTextBox.Text))
            TextBox1.Text = ""
            TextBox2.Text = ""
            DataGridView1.Rows.Clear()
            If Ondalik_Ayraci = "." Then Label10.Text = "0.00"
            If Ondalik_Ayraci = "," Then Label10.Text = "0,00"
            MsgBox("Yemeginiz Basariyla Silindi", MsgBoxStyle.OkOnly, "Islem Basarili")
        End If
    End Sub
End Class
