' Spells digit strings as Turkish number words and runs a form that loads a tender's detail lines
' into an editable grid and totals them. Ihale_Doldur first clears the form through Temizle, then
' copies the selected tender's detail rows into DataGridView1 and calls Toplam_Hesapla, so the
' totals match the freshly loaded grid. The load handler colours the headers of columns 4, 5, 7
' and 10, and the selection handler lets only those columns show a selection.
Imports System.Globalization

Partial Public Class Form59
    Inherits System.Windows.Forms.Form

#Region "TEMİZLE VE ALT BASAMAK YAZMA VE ÇEVİRME"

    ''' <summary>
    ''' Builds the words by indexing one word table per digit place. Index 0 of each table is never
    ''' set, so a zero digit adds nothing: "105" gives YuzlerBas(1) &amp; OnlarBas(0) &amp;
    ''' BirlerBas(5) = "YÜZBEŞ".
    ''' </summary>
    Public Function AltBasamakOku(ByVal Gelen As String)
        Dim BirlerBas(9) As String
        BirlerBas(1) = "BİR"
        BirlerBas(2) = "İKİ"
        BirlerBas(3) = "ÜÇ"
        BirlerBas(4) = "DÖRT"
        BirlerBas(5) = "BEŞ"
        BirlerBas(6) = "ALTI"
        BirlerBas(7) = "YEDİ"
        BirlerBas(8) = "SEKİZ"
        BirlerBas(9) = "DOKUZ"
        Dim OnlarBas(9) As String
        OnlarBas(1) = "ON"
        OnlarBas(2) = "YİRMİ"
        OnlarBas(3) = "OTUZ"
        OnlarBas(4) = "KIRK"
        OnlarBas(5) = "ELLİ"
        OnlarBas(6) = "ALTMIŞ"
        OnlarBas(7) = "YETMİŞ"
        OnlarBas(8) = "SEKSEN"
        OnlarBas(9) = "DOKSAN"
        Dim YuzlerBas(9) As String
        YuzlerBas(1) = "YÜZ"
        YuzlerBas(2) = "İKİYÜZ"
        YuzlerBas(3) = "ÜÇYÜZ"
        YuzlerBas(4) = "DÖRTYÜZ"
        YuzlerBas(5) = "BEŞYÜZ"
        YuzlerBas(6) = "ALTIYÜZ"
        YuzlerBas(7) = "YEDİYÜZ"
        YuzlerBas(8) = "SEKİZYÜZ"
        YuzlerBas(9) = "DOKUZYÜZ"
        Dim Bas As String = ""

        ' Val strips leading zeros, so the length picks the right branch: "045" becomes "45" and
        ' reads as "KIRKBEŞ". An all-zero group returns the unset BirlerBas(0), which is why Oku
        ' calls this only for groups above zero.
        Gelen = Val(Gelen)
        If Len(Gelen) = 1 Then
            Bas = BirlerBas(Val(Gelen))
        End If
        If Len(Gelen) = 2 Then
            Bas = OnlarBas(Val(Mid(Gelen, 1, 1))) & BirlerBas(Val(Mid(Gelen, 2, 1)))
        End If
        If Len(Gelen) = 3 Then
            Bas = YuzlerBas(Val(Mid(Gelen, 1, 1))) & OnlarBas(Val(Mid(Gelen, 2, 1))) & BirlerBas(Val(Mid(Gelen, 3, 1)))
        End If
        Return Bas
    End Function

    ''' <summary>
    ''' Pads the input to 15 characters and reads five three-digit groups from trillions down to
    ''' units. Each non-zero group adds its words and its scale word; an all-zero input returns an
    ''' empty string.
    ''' </summary>
    Public Function Oku(ByVal Okunacak As String)
        Dim Yazilacak As String = ""

        Do While Len(Okunacak) < 15
            Okunacak = "0" & Okunacak
        Loop
        If Val(Mid(Okunacak, 1, 3)) > 0 Then
            Yazilacak = Yazilacak & AltBasamakOku(Mid(Okunacak, 1, 3)) & "TRİLYON"
        End If
        If Val(Mid(Okunacak, 4, 3)) > 0 Then
            Yazilacak = Yazilacak & AltBasamakOku(Mid(Okunacak, 4, 3)) & "MİLYAR"
        End If
        If Val(Mid(Okunacak, 7, 3)) > 0 Then
            Yazilacak = Yazilacak & AltBasamakOku(Mid(Okunacak, 7, 3)) & "MİLYON"
        End If
        If Val(Mid(Okunacak, 10, 3)) > 0 Then
            Dim S As String = AltBasamakOku(Mid(Okunacak, 10, 3))
            ' Turkish says BİN rather than BİR BİN, so a thousands group of exactly one drops its
            ' word: "1001" pads to "000000000001001" and yields "BİNBİR".
            If S = "BİR" Then S = ""
            Yazilacak = Yazilacak & S & "BİN"
        End If
        If Val(Mid(Okunacak, 13, 3)) > 0 Then
            Yazilacak = Yazilacak & AltBasamakOku(Mid(Okunacak, 13, 3))
        End If
        Return Yazilacak
    End Function

    Public Function Temizle()
        TextBox1.Text = "" : TextBox2.Text = "" : ComboBox3.SelectedIndex = 0 : TextBox3.Text = ""
        TextBox4.Text = "" : TextBox5.Text = "" : DataGridView1.Rows.Clear() : TextBox6.Text = ""
        TextBox7.Text = "" : TextBox8.Text = "" : TextBox9.Text = "" : TextBox10.Text = ""
        ' Resetting Kayit_Yapildimi and hiding Panel7 leaves the form with no saved state.
        Kayit_Yapildimi = False : Panel7.Visible = False
        Return 1
    End Function

    Public Function Toplam_Hesapla()
        ' With an empty grid the total boxes are left untouched, so callers depend on Temizle to
        ' blank them.
        If DataGridView1.Rows.Count > 0 Then
            Dim BumlArea, TopArea, KgArea, MtArea As Decimal
            BumlArea = Decimal.Zero : TopArea = Decimal.Zero : KgArea = Decimal.Zero : MtArea = Decimal.Zero
            Dim ToplamPoset As Decimal = Decimal.Zero
            Dim i As Integer
            For i = 0 To DataGridView1.Rows.Count - 1
                ' Columns 6, 8, 9, 11 and 12 hold the summed quantities, and each cell value is
                ' converted to Decimal implicitly.
                ToplamPoset += DataGridView1.Rows(i).Cells(6).Value
                BumlArea += DataGridView1.Rows(i).Cells(8).Value
                TopArea += DataGridView1.Rows(i).Cells(9).Value
                KgArea += DataGridView1.Rows(i).Cells(11).Value
                MtArea += DataGridView1.Rows(i).Cells(12).Value
            Next
            TextBox6.Text = FormatNumber(Convert.ToDouble(ToplamPoset), 2)
            TextBox7.Text = FormatNumber(Convert.ToDouble(BumlArea), 2)
            TextBox8.Text = FormatNumber(Convert.ToDouble(TopArea), 2)
            TextBox9.Text = FormatNumber(Convert.ToDouble(KgArea), 2)
            TextBox10.Text = FormatNumber(Convert.ToDouble(MtArea), 2)
        End If
        Return 1
    End Function

    Public Function Ihale_Doldur()
        Temizle()
        ' Temizle runs first, so even this early return leaves nothing from a previously shown
        ' tender.
        If Me.IhalelerDataGridView.Rows.Count = 0 Then Return 1

        Me.FirmalarTableAdapter.Firma_Bul(Me.Vt01DataSet.firmalar, Firma_koduTextBox.Text)
        ' The detail rows are loaded only when the tender's firm is still found.
        If Me.FirmalarDataGridView.Rows.Count = 0 Then MsgBox("          Ihale Alimi Yaptiginiz Firma Bilgileri Sistemden Silinmis. Bu Sebeple, Bu Firmadan Yapilan Ihaleyle Ilgili Mal Girisi Yapilamiyor.", 0, "UYARI") : Return 1
        ExcelBekle.Visible = True

        DataGridView1.Rows.Clear()
        Ihale_detayTableAdapter.Koda_Gore_Bul(Me.Vt02DataSet.ihale_detay, Ihale_koduTextBox.Text)
        Dim i As Integer
        For i = 0 To Ihale_detayDataGridView.Rows.Count - 1
            ' Detail columns 1, 2, 3, 5, 6, 7 and 10 fill grid columns 0, 1, 2, 3, 5, 7 and 10.
            ' The other columns start at zero, so the first totals are all 0.00.
            DataGridView1.Rows.Add(Ihale_detayDataGridView.Rows(i).Cells(1).Value, Ihale_detayDataGridView.Rows(i).Cells(2).Value, Ihale_detayDataGridView.Rows(i).Cells(3).Value, Ihale_detayDataGridView.Rows(i).Cells(5).Value, 0, Ihale_detayDataGridView.Rows(i).Cells(6).Value, 0, Ihale_detayDataGridView.Rows(i).Cells(7).Value, 0, 0, Ihale_detayDataGridView.Rows(i).Cells(10).Value, 0, 0)
        Next

        Toplam_Hesapla()
        ExcelBekle.Visible = False
        Return 1
    End Function

#End Region

    Private Sub Form59_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Ondalik_Ayraci = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        ' A culture whose separator is neither a dot nor a comma leaves the label unchanged.
        If Ondalik_Ayraci = "." Then ayrac_bilgi.Text = "Ondalik Ayraci Olarak NOKTA (.) Kullanin"
        If Ondalik_Ayraci = "," Then ayrac_bilgi.Text = "Ondalik Ayraci Olarak VİRGÜL (,) Kullanin"

        F = False
        ExcelBekle.Visible = False
        Me.IhalelerTableAdapter.Fill(Me.Vt02DataSet.ihaleler)
        ' Header visual styles must be off, or the custom header colours set below do not show.
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.Columns(4).HeaderCell.Style.BackColor = Duzenlenecek : DataGridView1.Columns(4).HeaderCell.Style.ForeColor = Color.White
        DataGridView1.Columns(5).HeaderCell.Style.BackColor = IstegeBagli : DataGridView1.Columns(5).HeaderCell.Style.ForeColor = Color.White
        DataGridView1.Columns(7).HeaderCell.Style.BackColor = IstegeBagli : DataGridView1.Columns(7).HeaderCell.Style.ForeColor = Color.White
        DataGridView1.Columns(10).HeaderCell.Style.BackColor = IstegeBagli : DataGridView1.Columns(10).HeaderCell.Style.ForeColor = Color.White
        Temizle()
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.CurrentCell Is Nothing Then Return
        ' Any cell outside columns 4, 5, 7 and 10 clears the selection at once, matching the
        ' coloured headers.
        If DataGridView1.CurrentCell.ColumnIndex <> 4 And DataGridView1.CurrentCell.ColumnIndex <> 5 And DataGridView1.CurrentCell.ColumnIndex <> 7 And DataGridView1.CurrentCell.ColumnIndex <> 10 Then DataGridView1.ClearSelection()
    End Sub

End Class
