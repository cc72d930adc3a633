' Form for reviewing and deleting one goods entry of a firm: the entry's items sit in
' DataGridView1 and its key is the text of Label19. Toplam_Hesapla sums item columns into the
' total boxes, and Button6_Click uses the TextBox10 total to reverse the entry. It refuses when
' stock rows of the entry show use and checks permission through Form1. Then, in one VeriAdaptoru
' transaction, it deletes the entry's rows, lowers the firm's debt and balance, lowers each
' material's stock and, when CheckBox1 is set, returns the quantities to the chosen tender.
' Temizle resets every displayed value and runs whenever the firm code changes, while Oku and
' AltBasamakOku spell a number of up to 15 digits as uppercase Turkish words.
Partial Public Class Form15
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the sum of item column 12; Button6_Click subtracts this value from the firm's debt and
    ''' balance, so it must be filled before a deletion.
    ''' </summary>
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents MalzemelerTableAdapter As AmbarTakip.vt01DataSetTableAdapters.malzemelerTableAdapter
    Friend WithEvents Vt01DataSet As AmbarTakip.vt01DataSet
    Friend WithEvents MalzemelerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Mal_giris_muhasebeTableAdapter As AmbarTakip.vt01DataSetTableAdapters.mal_giris_muhasebeTableAdapter
    Friend WithEvents Stok_dokumTableAdapter As AmbarTakip.vt01DataSetTableAdapters.stok_dokumTableAdapter
    Friend WithEvents Mal_girisleriTableAdapter As AmbarTakip.vt02DataSetTableAdapters.mal_girisleriTableAdapter
    Friend WithEvents Vt02DataSet As AmbarTakip.vt02DataSet
    ''' <summary>
    ''' Wait label shown during the deletion and hidden again on both success and failure.
    ''' </summary>
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Firma_koduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmalarTableAdapter As AmbarTakip.vt01DataSetTableAdapters.firmalarTableAdapter
    Friend WithEvents FirmalarComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UnvaniTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents BakiyeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AlacakTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BorcTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Its text is the entry code passed, trimmed, to every lookup and delete in Button6_Click.
    ''' </summary>
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Stok_dokumDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' When checked, a deletion also returns each item's quantity to the tender in
    ''' Ihale_koduTextBox.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents IhalelerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.ihalelerTableAdapter
    Friend WithEvents IhalelerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Ihale_koduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ihale_detayTableAdapter As AmbarTakip.vt02DataSetTableAdapters.ihale_detayTableAdapter

    ''' <summary>
    ''' Spells a group of at most three digits, choosing the hundreds, tens and ones words by
    ''' position; for "345" it joins YuzIsim(3), OnIsim(4) and BirIsim(5) into "ÜÇYÜZKIRKBEŞ". Index
    ''' 0 of each array is never set, so a zero digit adds nothing: "105" gives "YÜZBEŞ".
    ''' </summary>
    Function AltBasamakOku(ByVal Gelen As String)
        Dim BirIsim(9) As String
        Dim OnIsim(9) As String
        Dim YuzIsim(9) As String
        Dim Sonuc As String

        BirIsim(1) = "BİR"
        BirIsim(2) = "İKİ"
        BirIsim(3) = "ÜÇ"
        BirIsim(4) = "DÖRT"
        BirIsim(5) = "BEŞ"
        BirIsim(6) = "ALTI"
        BirIsim(7) = "YEDİ"
        BirIsim(8) = "SEKİZ"
        BirIsim(9) = "DOKUZ"

        OnIsim(1) = "ON"
        OnIsim(2) = "YİRMİ"
        OnIsim(3) = "OTUZ"
        OnIsim(4) = "KIRK"
        OnIsim(5) = "ELLİ"
        OnIsim(6) = "ALTMIŞ"
        OnIsim(7) = "YETMİŞ"
        OnIsim(8) = "SEKSEN"
        OnIsim(9) = "DOKSAN"

        YuzIsim(1) = "YÜZ"
        YuzIsim(2) = "İKİYÜZ"
        YuzIsim(3) = "ÜÇYÜZ"
        YuzIsim(4) = "DÖRTYÜZ"
        YuzIsim(5) = "BEŞYÜZ"
        YuzIsim(6) = "ALTIYÜZ"
        YuzIsim(7) = "YEDİYÜZ"
        YuzIsim(8) = "SEKİZYÜZ"
        YuzIsim(9) = "DOKUZYÜZ"

        Sonuc = ""
        ' Val drops leading zeros, so "005" becomes "5" and takes the one-digit branch; this is
        ' how Oku's zero-padded groups are read correctly.
        Gelen = Val(Gelen)

        If Len(Gelen) = 1 Then Sonuc = BirIsim(Val(Gelen))
        If Len(Gelen) = 2 Then Sonuc = OnIsim(Val(Mid(Gelen, 1, 1))) & BirIsim(Val(Mid(Gelen, 2, 1)))
        If Len(Gelen) = 3 Then Sonuc = YuzIsim(Val(Mid(Gelen, 1, 1))) & OnIsim(Val(Mid(Gelen, 2, 1))) & BirIsim(Val(Mid(Gelen, 3, 1)))


        Return Sonuc

    End Function
    ''' <summary>
    ''' Reads the padded string as five three-digit groups from left to right, trillions down to
    ''' ones, skipping any group whose value is zero, so 2000005 gives "İKİMİLYONBEŞ". A string
    ''' already longer than 15 characters is not padded and only its first 15 are read.
    ''' </summary>
    Function Oku(ByVal Okunacak As String)
        Dim Sonuc As String


        '<< Gelen sayi en fazla 15 basamaktan olusmali, basa sifirlar eklenerek
        '<< tamamlanir!!
        Sonuc = ""
        Do While Len(Okunacak) < 15
            Okunacak = "0" & Okunacak
        Loop

        '<< Trilyon
        If Val(Mid(Okunacak, 1, 3)) > 0 Then Sonuc = Sonuc & AltBasamakOku(Mid(Okunacak, 1, 3)) & "TRİLYON"

        '<< Milyar
        If Val(Mid(Okunacak, 4, 3)) > 0 Then Sonuc = Sonuc & AltBasamakOku(Mid(Okunacak, 4, 3)) & "MİLYAR"

        '<< Milyon
        If Val(Mid(Okunacak, 7, 3)) > 0 Then Sonuc = Sonuc & AltBasamakOku(Mid(Okunacak, 7, 3)) & "MİLYON"

        '<< Bin
        Dim A As String
        ' A thousands group of exactly one drops its "BİR", so 1000 reads "BİN" and 1001 reads
        ' "BİNBİR"; 11000 keeps "ONBİR" since only the whole group is compared.
        If Val(Mid(Okunacak, 10, 3)) > 0 Then
            A = AltBasamakOku(Mid(Okunacak, 10, 3))
            If A = "BİR" Then A = ""
            Sonuc = Sonuc & A & "BİN"
        End If

        '<< Bir
        If Val(Mid(Okunacak, 13, 3)) > 0 Then Sonuc = Sonuc & AltBasamakOku(Mid(Okunacak, 13, 3))

        Return Sonuc

    End Function

    ''' <summary>
    ''' Empties every total, item and label field so no value from a previous entry can feed a later
    ''' deletion; the return value 1 carries no meaning.
    ''' </summary>
    Function Temizle()

        TextBox1.Text = "" : TextBox2.Text = "" : TextBox11.Text = ""
        TextBox3.Text = "" : TextBox4.Text = "" : TextBox5.Text = ""
        DataGridView1.Rows.Clear()

        TextBox6.Text = "" : TextBox7.Text = "" : TextBox8.Text = ""
        TextBox9.Text = "" : TextBox10.Text = ""

        Label19.Text = "" : Label20.Text = "" : Label21.Text = ""

        Return 1

    End Function

    ''' <summary>
    ''' With no rows nothing is written, so the total boxes keep whatever they held, which Temizle
    ''' leaves empty.
    ''' </summary>
    Function Toplam_Hesapla()
        If DataGridView1.Rows.Count > 0 Then
            Dim Adet As Integer, indirimsizalisfiyati As Decimal, indirimlialisfiyati As Decimal, kdvsiztoplam As Decimal
            Dim indirimsiztoplam As Decimal, kdvlitoplam As Decimal

            kdvsiztoplam = 0 : indirimsizalisfiyati = 0 : indirimsiztoplam = 0 : indirimlialisfiyati = 0 : kdvlitoplam = 0

            ' Each cell value is added to a Decimal, so a row with an empty or non-numeric cell in
            ' these columns raises an error.
            For Adet = 0 To DataGridView1.Rows.Count - 1
                kdvsiztoplam = kdvsiztoplam + DataGridView1.Rows(Adet).Cells(6).Value
                indirimsizalisfiyati = indirimsizalisfiyati + DataGridView1.Rows(Adet).Cells(8).Value
                indirimlialisfiyati = indirimlialisfiyati + DataGridView1.Rows(Adet).Cells(9).Value
                indirimsiztoplam = indirimsiztoplam + DataGridView1.Rows(Adet).Cells(11).Value
                kdvlitoplam = kdvlitoplam + DataGridView1.Rows(Adet).Cells(12).Value
            Next

            ' The sums are shown with two decimals; Button6_Click later parses TextBox10 back to a
            ' Decimal.
            TextBox6.Text = FormatNumber(Convert.ToDouble(kdvsiztoplam), 2)
            TextBox7.Text = FormatNumber(Convert.ToDouble(indirimsizalisfiyati), 2)
            TextBox8.Text = FormatNumber(Convert.ToDouble(indirimlialisfiyati), 2)
            TextBox9.Text = FormatNumber(Convert.ToDouble(indirimsiztoplam), 2)
            TextBox10.Text = FormatNumber(Convert.ToDouble(kdvlitoplam), 2)
        End If


        Return 1

    End Function

    ''' <summary>
    ''' Loads the tender and firm lists, then starts from a cleared form with tender return switched
    ''' off.
    ''' </summary>
    Private Sub Form15_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.IhalelerTableAdapter.Fill(Me.Vt02DataSet.ihaleler)

        ExcelBekle.Visible = False
        Me.FirmalarTableAdapter.Fill(Me.Vt01DataSet.firmalar)
        Temizle()
        Panel8.Visible = False
        CheckBox1.Checked = False
    End Sub


    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' Only the "Yonetici" user skips the check; anyone else needs YetkiBul(10) to leave at
        ' least one row in Form1's permissions grid.
        If Trim(Form1.Label8.Text) <> "Yonetici" Then
            Form1.YetkiBul(10)
            If Form1.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Mal Girislerini Goruntuleme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        ' An empty title means no firm is loaded, so the listing form is not opened.
        If Len(Trim(UnvaniTextBox.Text)) = 0 Then
            MsgBox("Sisteme Kayitli Hicbir Firma Bulunamadi", MsgBoxStyle.OkOnly, "Firma Yok")
            Exit Sub
        End If
        Form16.ShowDialog()

    End Sub
    ''' <summary>
    ''' Nothing happens unless items are shown, since the reversal is computed from them.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Stok_dokumTableAdapter.Mal_Giris_Koduna_Gore_Bul(Vt01DataSet.stok_dokum, Trim(Label19.Text))

        Dim Miktar As String, donathesabi As Decimal, Cakisma_olacak_mi As Boolean, iptal1 As Decimal, iptal2 As Decimal
        Dim Kodu As String, Miktar2 As Decimal

        Cakisma_olacak_mi = False

        ' A nonzero column 6 in any stock row of this entry blocks the whole deletion; one used
        ' row is enough.
        For X As Integer = 0 To Stok_dokumDataGridView.Rows.Count - 1
            iptal2 = Stok_dokumDataGridView.Rows(X).Cells(6).Value
            If iptal2 <> 0 Then Cakisma_olacak_mi = True
        Next

        If Cakisma_olacak_mi = True Then
            MsgBox("          Silmek Istediginiz Satin Alma Partisine Ait Malzemelerden Bir veya Birkaci Kullanilmis veya Ambardan Cikisi Yapilmistir. Bu Sebeple Satin Alma Isleminiz SILINEMEMEKTEDIR. Icinden Harcama Yapilmis Olan Bir Satin Almanin Silinmesi, Ambardaki Verilerin Tutarsizlasmasina Sebebiyet Verir.", MsgBoxStyle.OkOnly, "SILME ISLEMI TAMAMLANAMIYOR")
            Exit Sub
        End If

        ' Tender return mode needs a tender code, because each item's quantity is sent back
        ' against it.
        If CheckBox1.Checked = True Then
            If Len(Trim(Ihale_koduTextBox.Text)) = 0 Then
                MsgBox("          Ihale Secimi Yapilmamis.", MsgBoxStyle.OkOnly, "UYARI")
                Exit Sub
            End If
        End If

        ' The delete permission is code 11, checked the same way as viewing in Button9_Click.
        If Trim(Form1.Label8.Text) <> "Yonetici" Then
            Form1.YetkiBul(11)
            If Form1.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Mal Girisini Silme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        If CheckBox1.Checked = False Then
            If MsgBox("          Ekranda Gormus Oldugunuz Mal Girisi Sistemden KALICI OLARAK Silinecektir. Silme Islemine Muteakip, Otomatik Olarak Firmanin Borc Durumu, Depodaki Malzeme Stoklari da Guncellenecektir." & vbCr & vbCr & "Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then Exit Sub
        Else
            If MsgBox("          Ekranda Gormus Oldugunuz Mal Girisi Sistemden KALICI OLARAK Silinecektir. Silme Islemine Muteakip, Otomatik Olarak Firmanin Borc Durumu, Depodaki Malzeme Stoklari da Guncellenecektir. Ayrica Malzemeler Secmis Oldugunuz Ihale Bilgisine Geri Eklenecektir." & vbCr & vbCr & "MALZEMELERIN IADE EDILECEGI IHALE : " & IhalelerComboBox.Text & vbCr & vbCr & "Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then Exit Sub
        End If


        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' The deletions, the firm's balance and the stock are changed in one transaction: if any
        ' of them fails, none is kept and the receipt stays as it was.
        VeriAdaptoru.IslemBaslat()
        Try
        Mal_girisleriTableAdapter.Mal_Girisi_Sil(Trim(Label19.Text))
        Stok_dokumTableAdapter.Mal_Girisi_SIL(Trim(Label19.Text))
        Mal_giris_muhasebeTableAdapter.Mal_Girisi_SIL(Trim(Label19.Text))

        ' The credit is read only to be written back unchanged; debt and balance both fall by the
        ' entry total, so debt 1000, balance 400 and total 250 become 750 and 400 becomes 150.
        iptal1 = CType(BorcTextBox.Text, Decimal)
        donathesabi = CType(AlacakTextBox.Text, Decimal)
        iptal2 = CType(BakiyeTextBox.Text, Decimal)
        Miktar2 = CType(Trim(TextBox10.Text), Decimal)
        iptal1 = iptal1 - Miktar2
        iptal2 = iptal2 - Miktar2

        ' Values are sent as two-decimal formatted strings, keyed by the trimmed firm code.
        FirmalarTableAdapter.Borc_Alacak_Bakiye_Guncelle(FormatNumber(Convert.ToDouble(iptal1), 2), FormatNumber(Convert.ToDouble(donathesabi), 2), FormatNumber(Convert.ToDouble(iptal2), 2), Trim(Firma_koduTextBox.Text))


        ' The form takes no input while DoEvents runs below, so the list cannot change.
        Me.Enabled = False
        ' Per item, column 0 gives the material code and column 4 the quantity that came in with
        ' this entry.
        For M As Integer = 0 To DataGridView1.Rows.Count - 1
            System.Windows.Forms.Application.DoEvents()
            Kodu = Trim(DataGridView1.Rows(M).Cells(0).Value)
            Miktar = Trim(DataGridView1.Rows(M).Cells(4).Value)

            MalzemelerTableAdapter.Koda_Gore_Bul(Vt01DataSet.malzemeler, Kodu)
            ' The current stock is taken from the first row of MalzemelerDataGridView, so that
            ' grid must show the malzemeler row just loaded by code.
            Miktar2 = MalzemelerDataGridView.Rows(0).Cells(2).Value()

            ' Stock 50 with an entry quantity of 12 leaves 38, written back with three decimals.
            donathesabi = Miktar2 - Miktar

            MalzemelerTableAdapter.Miktar_Guncelle(FormatNumber(Convert.ToDouble(donathesabi), 3), Kodu)

            If CheckBox1.Checked = True Then
                ' The quantity is negated before Mal_Cikisi, so 12 is passed as -12 and the tender
                ' gets the items back instead of losing more.
                Miktar = -1 * Miktar
                Ihale_detayTableAdapter.Mal_Cikisi(Miktar, Ihale_koduTextBox.Text, Kodu)
            End If

        Next
        ' The commit runs only after every item is updated; any exception above skips it and
        ' reaches the rollback.
        VeriAdaptoru.IslemBitir(True)
        Catch ex As Exception
            ' Rollback leaves the entry, the firm and the stock as they were, and the form keeps
            ' showing the entry.
            VeriAdaptoru.IslemBitir(False)
            ExcelBekle.Visible = False
            MsgBox("          Mal Girisi Silinemedi, Hicbir Bilgi Degismedi." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly, "Silme Yapilamadi")
            Exit Sub
        Finally
            ' Runs on success and also on the early exit from Catch, so the form never stays
            ' disabled.
            Me.Enabled = True
        End Try

        Dim no As Integer
        ' The firm list is refilled to show the new balances; the selected index is saved first
        ' and restored so the same position stays chosen.
        no = FirmalarComboBox.SelectedIndex
        Me.FirmalarTableAdapter.Fill(Me.Vt01DataSet.firmalar)
        FirmalarComboBox.SelectedIndex = no
        Temizle()
        ExcelBekle.Visible = False

        MsgBox("          Mal Girisiniz Basariyla Sistemden Silindi", MsgBoxStyle.OkOnly, "Silme Basarili")

    End Sub

    ''' <summary>
    ''' Switching firms clears the shown entry so its totals cannot be applied to another firm.
    ''' </summary>
    Private Sub Firma_koduTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Firma_koduTextBox.TextChanged
        Temizle()
    End Sub

End Class
