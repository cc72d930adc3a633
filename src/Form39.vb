' Lists the payments of the firm named in Label4, sorted by column 3, and deletes the selected
' payment after the user confirms, adjusting the firm's record by the same amount and refreshing
' Form37.
Imports System.ComponentModel
Public Class Form39

    Private Sub Form39_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ExcelBekle works as a wait indicator and stays hidden until a delete runs.
        ExcelBekle.Visible = False
        OdemelerTableAdapter.Firma_Odemeleri_Bul(Me.Vt01DataSet.odemeler, Trim(Label4.Text))
        OdemelerDataGridView.Sort(OdemelerDataGridView.Columns(3), ListSortDirection.Ascending)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' An empty grid has no current row to read.
        If OdemelerDataGridView.Rows.Count = 0 Then Exit Sub
        ExcelBekle.Visible = True
        ' Refresh paints the indicator before the blocking database calls.
        ExcelBekle.Refresh()
        Dim OdemeKodu As String = Trim(OdemelerDataGridView.CurrentRow.Cells(0).Value)
        Dim OdemeTutari As Decimal = CDec(Trim(OdemelerDataGridView.CurrentRow.Cells(6).Value))
        Dim OdemeMesaji As String = "          Firmaniza Yapmis Oldugunuz " + CStr(OdemeTutari) + " TL Tutarindaki Odemeyi Sistemden Kalici Olarak Silmek Uzeresiniz. Silme Islemini Onayliyor Musunuz?"
        If MsgBox(OdemeMesaji, vbYesNo, "Silme Onayi") = vbNo Then
            ' The indicator was shown before the prompt, so a cancel must hide it again.
            ExcelBekle.Visible = False
            Exit Sub
        End If
        OdemelerTableAdapter.Odeme_Sil(OdemeKodu)
        ' The deleted amount is passed twice, keyed by the same trimmed firm name used for
        ' loading.
        FirmalarTableAdapter.Odeme_Sil_Guncelleme(CDec(OdemeTutari), CDec(OdemeTutari), Trim(Label4.Text))
        OdemelerTableAdapter.Firma_Odemeleri_Bul(Me.Vt01DataSet.odemeler, Trim(Label4.Text))
        OdemelerDataGridView.Sort(OdemelerDataGridView.Columns(3), ListSortDirection.Ascending)
        Form37.yenile()
        ExcelBekle.Visible = False
        Dim mesaj As String = "          Odemeniz Sistemden Basariyla Silinmistir."
        MsgBox(mesaj, , "Islem Basarili")
    End Sub
End Class
