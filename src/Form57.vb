''' <summary>
''' Drives a tender (Ihale) entry screen built around a grid whose columns 4, 5, 7 and 10 (quantity,
''' unit price, discount rate and VAT rate) are the editable ones. Each edit there recalculates the
''' row's derived columns 6, 8, 9, 11 and 12 in CellValueChanged, which then calls Toplam_Hesapla to
''' refresh the five total boxes. Keystrokes in those columns are limited to digits, backspace and
''' the decimal separator read at load. Saving checks the grid and header fields, then writes one
''' header row and one detail row per grid line between VeriAdaptoru.IslemBaslat and IslemBitir. A
''' successful save sets Kayit_Yapildimi, which blocks adding, removing and saving again until
''' Temizle clears it. Oku and AltBasamakOku turn a digit string into Turkish number words.
''' </summary>
Public Class Form57
    ''' <summary>
    ''' Re-entrancy guard for CellValueChanged. That handler sets it True while it writes cells, so
    ''' the CellValueChanged events raised by those writes skip every recalculation branch. It is
    ''' set back to False afterwards, or in the Catch.
    ''' </summary>
    Public F As Boolean
    ''' <summary>
    ''' Set only after a successful save in Button6_Click and cleared by Temizle; while True,
    ''' adding, removing and saving again are refused.
    ''' </summary>
    Public Kayit_Yapildimi As Boolean
    ''' <summary>
    ''' Decimal separator of the current culture, read at load; txtEdit_Keypress accepts only this
    ''' character besides digits and backspace, so the other separator cannot be typed in the
    ''' editable columns.
    ''' </summary>
    Public Ondalik_Ayraci As String
    ''' <summary>
    ''' Header colour for column 4, while columns 5, 7 and 10 use IstegeBagli; together the two
    ''' colours mark the four columns the user may edit.
    ''' </summary>
    Dim Duzenlenecek As Drawing.Color = Drawing.Color.FromArgb(163, 73, 164)
    Dim IstegeBagli As Drawing.Color = Drawing.Color.FromArgb(34, 177, 76)

    ''' <summary>
    ''' Builds the words for a group of up to three digits by indexing the three lookup arrays with
    ''' each digit. Index 0 of every array is never set, so a zero digit adds nothing: for "305" the
    ''' three-character branch joins "ÜÇYÜZ", nothing and "BEŞ" into "ÜÇYÜZBEŞ".
    ''' </summary>
    Function AltBasamakOku(ByVal Gelen As String)
        Dim Birler(9) As String, Onlar(9) As String, Yuzler(9) As String, Sonuc As String
        Birler(1) = "BİR" : Birler(2) = "İKİ" : Birler(3) = "ÜÇ" : Birler(4) = "DÖRT" : Birler(5) = "BEŞ" : Birler(6) = "ALTI" : Birler(7) = "YEDİ" : Birler(8) = "SEKİZ" : Birler(9) = "DOKUZ"
        Onlar(1) = "ON" : Onlar(2) = "YİRMİ" : Onlar(3) = "OTUZ" : Onlar(4) = "KIRK" : Onlar(5) = "ELLİ" : Onlar(6) = "ALTMIŞ" : Onlar(7) = "YETMİŞ" : Onlar(8) = "SEKSEN" : Onlar(9) = "DOKSAN"
        Yuzler(1) = "YÜZ" : Yuzler(2) = "İKİYÜZ" : Yuzler(3) = "ÜÇYÜZ" : Yuzler(4) = "DÖRTYÜZ" : Yuzler(5) = "BEŞYÜZ" : Yuzler(6) = "ALTIYÜZ" : Yuzler(7) = "YEDİYÜZ" : Yuzler(8) = "SEKİZYÜZ" : Yuzler(9) = "DOKUZYÜZ"
        Sonuc = ""
        ' Passing the text through Val drops leading zeros, so "007" becomes "7" and takes the
        ' one-digit branch. Input that is not a whole number of one to three digits matches no
        ' branch and yields no words.
        Gelen = Val(Gelen)
        If Len(Gelen) = 1 Then Sonuc = Birler(Val(Gelen))
        If Len(Gelen) = 2 Then Sonuc = Onlar(Val(Mid(Gelen, 1, 1))) & Birler(Val(Mid(Gelen, 2, 1)))
        If Len(Gelen) = 3 Then Sonuc = Yuzler(Val(Mid(Gelen, 1, 1))) & Onlar(Val(Mid(Gelen, 2, 1))) & Birler(Val(Mid(Gelen, 3, 1)))
        Return Sonuc
    End Function

    ''' <summary>
    ''' Reads a whole number of up to fifteen digits by splitting it into five three-digit groups:
    ''' trillions, billions, millions, thousands and units. The words of each non-zero group are
    ''' appended, followed by that group's scale word.
    ''' </summary>
    Function Oku(ByVal Okunacak As String)
        Dim Sonuc As String, Baslik As String
        Sonuc = ""
        ' Left-pads with zeros to fifteen characters so that each group sits at a fixed position;
        ' a longer string is not padded, and only its first fifteen characters are read.
        Do Until Len(Okunacak) >= 15
            Okunacak = "0" & Okunacak
        Loop
        If Val(Mid(Okunacak, 1, 3)) > 0 Then
            Sonuc = Sonuc & AltBasamakOku(Mid(Okunacak, 1, 3)) & "TRİLYON"
        End If
        If Val(Mid(Okunacak, 4, 3)) > 0 Then
            Sonuc = Sonuc & AltBasamakOku(Mid(Okunacak, 4, 3)) & "MİLYAR"
        End If
        If Val(Mid(Okunacak, 7, 3)) > 0 Then
            Sonuc = Sonuc & AltBasamakOku(Mid(Okunacak, 7, 3)) & "MİLYON"
        End If
        If Val(Mid(Okunacak, 10, 3)) > 0 Then
            Baslik = AltBasamakOku(Mid(Okunacak, 10, 3))
            ' Turkish reads one thousand as "BİN", not "BİRBİN", so a thousands group of exactly
            ' one drops its word. For "1500" the groups give "BİN" and then "BEŞYÜZ", which makes
            ' "BİNBEŞYÜZ".
            If Baslik = "BİR" Then Baslik = ""
            Sonuc = Sonuc & Baslik & "BİN"
        End If
        If Val(Mid(Okunacak, 13, 3)) > 0 Then
            Sonuc = Sonuc & AltBasamakOku(Mid(Okunacak, 13, 3))
        End If
        Return Sonuc
    End Function

    ''' <summary>
    ''' Resets the screen for a new entry: it empties the grid and the five total boxes and clears
    ''' Kayit_Yapildimi so a new save is allowed; it returns 1.
    ''' </summary>
    Function Temizle()
        DataGridView1.Rows.Clear()
        TextBox6.Text = ""
        TextBox7.Text = ""
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
        Kayit_Yapildimi = False
        Return 1
    End Function

    ''' <summary>
    ''' Recomputes the five totals by summing columns 6, 8, 9, 11 and 12 over every row. The cells
    ''' hold FormatNumber strings, which are converted back to Decimal on each addition. With no
    ''' rows, the boxes are left as they are.
    ''' </summary>
    Function Toplam_Hesapla()
        If DataGridView1.Rows.Count > 0 Then
            Dim i As Integer
            Dim Mt, Ist, Mst, Gat, Kt As Decimal
            Mt = 0 : Ist = 0 : Mst = 0 : Gat = 0 : Kt = 0

            For i = 0 To DataGridView1.Rows.Count - 1

                Mt = Mt + DataGridView1.Rows(i).Cells(6).Value 'Alınan miktar*birim fiyatı = Toplam Miktar
                Ist = Ist + DataGridView1.Rows(i).Cells(8).Value ' Genel toplam için Iskonto tutarları toplanır iskonto dan sonra birim fiyat tutarı bulunur
                Mst = Mst + DataGridView1.Rows(i).Cells(9).Value ' Iskonto dan Sonra Toplam
                Gat = Gat + DataGridView1.Rows(i).Cells(11).Value
                Kt = Kt + DataGridView1.Rows(i).Cells(12).Value
            Next

            TextBox6.Text = FormatNumber(Mt, 2)
            TextBox7.Text = FormatNumber(Ist, 2)
            TextBox8.Text = FormatNumber(Mst, 2)
            TextBox9.Text = FormatNumber(Gat, 2)
            TextBox10.Text = FormatNumber(Kt, 2)
        End If
        Return 1
    End Function

    Private Sub Form57_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Onluk ayatıcı işlareti kullanıyor ve kullanması gerekiyor programda .(Nokta) işaretini tanımasına rağmen , (Virgül) işaretini kabul etmesi ancak nokta (.) işareti girildikten sonra girilen para birimindeki virgül işaretlerinin otomatik noktaya çevirerek halletmekte dolayısı ile bir kullanıcının nokta (.) yerine virgül (,) işareti girmesini engelleyemiyoruz. Bunun için onluk sayı ayracının noktamı yoksa virgülmü olduğunu anlayarak kullanıcıyı buna göre programın yazıldığını belirtip sadece o işareti kullanmasını isteyebiliriz. Bu işlemi Windows sisteminden getirdiğimiz değerlendirmeye göre yapıyoruz
        Ondalik_Ayraci = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        ' Only the hint label depends on this; a separator other than a dot or a comma leaves the
        ' label unchanged.
        If Ondalik_Ayraci = "." Then ayrac_bilgi.Text = "Ondalik Ayraci Olarak NOKTA (.) Kullanin"
        If Ondalik_Ayraci = "," Then ayrac_bilgi.Text = "Ondalik Ayraci Olarak VİRGÜL (,) Kullanin"
        F = False
        ExcelBekle.Visible = False
        Me.FirmalarTableAdapter.Fill(Me.Vt01DataSet.firmalar)
        ' Header back colours are ignored while header visual styles are enabled, so this must be
        ' turned off before the colours below can show.
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.Columns(4).HeaderCell.Style.BackColor = Duzenlenecek : DataGridView1.Columns(4).HeaderCell.Style.ForeColor = Color.White
        DataGridView1.Columns(5).HeaderCell.Style.BackColor = IstegeBagli : DataGridView1.Columns(5).HeaderCell.Style.ForeColor = Color.White
        DataGridView1.Columns(7).HeaderCell.Style.BackColor = IstegeBagli : DataGridView1.Columns(7).HeaderCell.Style.ForeColor = Color.White
        DataGridView1.Columns(10).HeaderCell.Style.BackColor = IstegeBagli : DataGridView1.Columns(10).HeaderCell.Style.ForeColor = Color.White
        Temizle()
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.CurrentCell Is Nothing Then Exit Sub
        ' Any selection outside the four editable columns is cleared, so highlighting appears only
        ' where the user can type.
        If DataGridView1.CurrentCell.ColumnIndex <> 4 And DataGridView1.CurrentCell.ColumnIndex <> 5 And DataGridView1.CurrentCell.ColumnIndex <> 7 And DataGridView1.CurrentCell.ColumnIndex <> 10 Then DataGridView1.ClearSelection()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Kayit_Yapildimi Then
            MsgBox("          Mal Giris Kaydi Yapildiktan Sonra Herhangi Bir Malzeme Ekleme Veya Cikarma Islemi Yapilamaz", MsgBoxStyle.OkOnly, "Islem Yapilamiyor") : Exit Sub
        End If
        ' Form14 is opened modally with its Label1 set to "b", and this form waits until it
        ' closes.
        Form14.Label1.Text = "b" : Form14.ShowDialog()
    End Sub

    ''' <summary>
    ''' Recalculates the edited row as a chain: 6 = 4 × 5, 8 = 6 × 7 / 100, 9 = 6 − 8, 11 = 9 × 10 /
    ''' 100, 12 = 9 + 11, and then refreshes the totals. An edit starts the chain at the first
    ''' column it affects. For example, quantity 10, price 2.5, discount 10 and VAT 18 give 25.00,
    ''' 2.50, 22.50, 4.05 and 26.55.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Dim Secilen_Satir_No As Integer = e.RowIndex : Dim Secilen_Kolon_No As Integer = e.ColumnIndex : Dim Birim_Tutar, Bol_100, Toplam_Miktar As Decimal
        Try
            ' F is tested because every cell write below raises this event again; while F is True,
            ' those nested events fall through all three branches.
            If F = False And (Secilen_Kolon_No = 4 Or Secilen_Kolon_No = 5) Then
                F = True
                If Secilen_Kolon_No = 4 Then
                    ' Quantity is rounded to a whole number, so 2.7 is stored as "3" and the
                    ' product uses 3.
                    DataGridView1.Rows(Secilen_Satir_No).Cells(4).Value = FormatNumber(DataGridView1.Rows(Secilen_Satir_No).Cells(4).Value, 0)
                End If

                If Secilen_Kolon_No = 5 Then
                    DataGridView1.Rows(Secilen_Satir_No).Cells(5).Value = FormatNumber(DataGridView1.Rows(Secilen_Satir_No).Cells(5).Value, 6)
                End If

                ' Each step reads back the cell it has just written, so later steps use the value
                ' rounded to two decimals rather than the unrounded result.
                Birim_Tutar = DataGridView1.Rows(Secilen_Satir_No).Cells(4).Value * DataGridView1.Rows(Secilen_Satir_No).Cells(5).Value
                DataGridView1.Rows(Secilen_Satir_No).Cells(6).Value = FormatNumber(Birim_Tutar, 2)
                Bol_100 = DataGridView1.Rows(Secilen_Satir_No).Cells(6).Value * DataGridView1.Rows(Secilen_Satir_No).Cells(7).Value / 100
                DataGridView1.Rows(Secilen_Satir_No).Cells(8).Value = FormatNumber(Bol_100, 2)
                Birim_Tutar = DataGridView1.Rows(Secilen_Satir_No).Cells(6).Value - DataGridView1.Rows(Secilen_Satir_No).Cells(8).Value
                DataGridView1.Rows(Secilen_Satir_No).Cells(9).Value = FormatNumber(Birim_Tutar, 2)
                Bol_100 = DataGridView1.Rows(Secilen_Satir_No).Cells(9).Value * DataGridView1.Rows(Secilen_Satir_No).Cells(10).Value / 100
                DataGridView1.Rows(Secilen_Satir_No).Cells(11).Value = FormatNumber(Bol_100, 2)
                Birim_Tutar = DataGridView1.Rows(Secilen_Satir_No).Cells(9).Value
                Toplam_Miktar = DataGridView1.Rows(Secilen_Satir_No).Cells(11).Value
                DataGridView1.Rows(Secilen_Satir_No).Cells(12).Value = FormatNumber(Birim_Tutar + Toplam_Miktar, 2)
                Toplam_Hesapla()
                F = False
            End If

            ' A discount rate change leaves column 6 as it is and recomputes from column 8 onward.
            If F = False And Secilen_Kolon_No = 7 Then
                F = True
                DataGridView1.Rows(Secilen_Satir_No).Cells(7).Value = FormatNumber(DataGridView1.Rows(Secilen_Satir_No).Cells(7).Value, 2)
                Bol_100 = DataGridView1.Rows(Secilen_Satir_No).Cells(6).Value * DataGridView1.Rows(Secilen_Satir_No).Cells(7).Value / 100
                DataGridView1.Rows(Secilen_Satir_No).Cells(8).Value = FormatNumber(Bol_100, 2)
                Birim_Tutar = DataGridView1.Rows(Secilen_Satir_No).Cells(6).Value - DataGridView1.Rows(Secilen_Satir_No).Cells(8).Value
                DataGridView1.Rows(Secilen_Satir_No).Cells(9).Value = FormatNumber(Birim_Tutar, 2)
                Bol_100 = DataGridView1.Rows(Secilen_Satir_No).Cells(9).Value * DataGridView1.Rows(Secilen_Satir_No).Cells(10).Value / 100
                DataGridView1.Rows(Secilen_Satir_No).Cells(11).Value = FormatNumber(Bol_100, 2)
                Birim_Tutar = DataGridView1.Rows(Secilen_Satir_No).Cells(9).Value
                Toplam_Miktar = DataGridView1.Rows(Secilen_Satir_No).Cells(11).Value
                DataGridView1.Rows(Secilen_Satir_No).Cells(12).Value = FormatNumber(Birim_Tutar + Toplam_Miktar, 2)
                Toplam_Hesapla()
                F = False
            End If

            ' A VAT rate change affects only columns 11 and 12, and column 9 is read as it stands.
            If F = False And Secilen_Kolon_No = 10 Then
                F = True
                DataGridView1.Rows(Secilen_Satir_No).Cells(10).Value = FormatNumber(DataGridView1.Rows(Secilen_Satir_No).Cells(10).Value, 2)
                Bol_100 = DataGridView1.Rows(Secilen_Satir_No).Cells(9).Value * DataGridView1.Rows(Secilen_Satir_No).Cells(10).Value / 100
                DataGridView1.Rows(Secilen_Satir_No).Cells(11).Value = FormatNumber(Bol_100, 2)
                Birim_Tutar = DataGridView1.Rows(Secilen_Satir_No).Cells(9).Value
                Toplam_Miktar = DataGridView1.Rows(Secilen_Satir_No).Cells(11).Value
                DataGridView1.Rows(Secilen_Satir_No).Cells(12).Value = FormatNumber(Birim_Tutar + Toplam_Miktar, 2)
                Toplam_Hesapla()
                F = False
            End If
        Catch ex As Exception
            ' A conversion failure, such as an empty or non-numeric cell, stops the chain at the
            ' failing step, and cells written before it keep their new values. F is reset here so
            ' that later edits still recalculate.
            F = False
        End Try
    End Sub

    Private Sub dataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' Removing before adding keeps a single KeyPress subscription even when the same editing
        ' control is shown again.
        Dim tb As TextBox = e.Control
        RemoveHandler tb.KeyPress, AddressOf txtEdit_Keypress
        AddHandler tb.KeyPress, AddressOf txtEdit_Keypress
    End Sub

    Private Sub txtEdit_Keypress(sender As Object, e As KeyPressEventArgs)
        System.Console.WriteLine("KeyPress " & e.KeyChar.ToString())
        Dim kolon As Integer = DataGridView1.CurrentCell.ColumnIndex
        ' Filtering applies only to the four editable columns, and keys in any other column pass
        ' unchanged. Setting Handled to True discards the key, and Chr(8) is backspace, kept so
        ' that typed digits can be deleted.
        If kolon = 4 Or kolon = 5 Or kolon = 7 Or kolon = 10 Then
            If IsNumeric(e.KeyChar.ToString()) Or e.KeyChar = Chr(8) Or e.KeyChar = Ondalik_Ayraci Then
                System.Console.WriteLine("KeyPress number")
                e.Handled = False
            Else
                System.Console.WriteLine("Enter Numbers Only")
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        If Kayit_Yapildimi Then
            MsgBox("          Mal Giris Kaydi Yapildiktan Sonra Herhangi Bir Malzeme Ekleme Veya Cikarma Islemi Yapilamaz", MsgBoxStyle.OkOnly, "Islem Yapilamiyor") : Exit Sub
        End If
        ' The prompt names the material in column 1 of the current row, which is the row removed
        ' on confirmation; the totals are then summed again over the remaining rows.
        If MsgBox(DataGridView1.CurrentRow.Cells(1).Value & " Adli Malzeme Listeden Cikarilacaktir. Cikarma Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = vbNo Then Exit Sub
        DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
        Toplam_Hesapla()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Temizle()
        MsgBox("          Ekraniniz Yeni Mal Girisi Yapmaya Hazirdir.", MsgBoxStyle.OkOnly, "Yeni Mal Girisine Hazir")
    End Sub

    ''' <summary>
    ''' Saves the grid as one tender after these checks, in order: not already saved, at least one
    ''' row, and no row with quantity 0 (all such names are gathered into one message). A company
    ''' must be chosen and a tender name entered, and the user must then confirm.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim Iri, Ist, Gat, IstBfr, Ara_Tutar, Tutar, Mstb, Kdvy, KdvTutar, Alinan_Miktar, KalanMiktar, Fiyat As Decimal
        Dim IhaleKodu, MlzKodu, MlzAdi, Birim As String
        Dim i, SatirSayisi As Integer
        SatirSayisi = DataGridView1.Rows.Count
        If Kayit_Yapildimi Then
            MsgBox("          Su An Listede Gorulen Malzemelerin Sisteme Kaydi ZATEN YAPILMIS DURUMDA!. Mukerrer Kayit Islemini Onlemek Icin Kayit Isleminizi GERCEKLESTIREMIYORUZ!! Baska Ihale Girisi Yapacaksaniz (TEMIZLE) Butonuna Basiniz. Kaydettiginiz Bu Ihale Girisi Uzerinde Artik Degisiklik Yapamazsiniz. Sadece Bu Ihale Girisini Silebilirsiniz. Silme Islemi Icin Lutfen Bir Onceki Menuden (Ihale Gecmisi) Bolumune Gidiniz", MsgBoxStyle.OkOnly, "KAYIT ZATEN YAPILMIS") : Exit Sub
        End If
        If SatirSayisi = 0 Then MsgBox("          Ihale Icin Hicbir Malzeme Secmemissiniz.", MsgBoxStyle.OkOnly, "Giris Yapilacak Malzeme Yok") : Exit Sub
        Dim Kontrol_Miktar As Decimal
        Dim HataliSatirBilgisi As String = ""
        Dim KdvOrani As Decimal
        For i = 0 To SatirSayisi - 1
            Kontrol_Miktar = DataGridView1.Rows(i).Cells(4).Value
            If Kontrol_Miktar = 0 Then HataliSatirBilgisi = HataliSatirBilgisi & " - " & DataGridView1.Rows(i).Cells(1).Value
        Next
        If HataliSatirBilgisi <> "" Then MsgBox(HataliSatirBilgisi & Chr(13) & " Adli Malzeme veya Malzemelerin (Alinan Miktar) Bilgisi 0 (Sifir) Olarak Gorunmekte. Eger Bu Malzemeden Hic Alinmadiysa Lutfen Malzemeyi Sectikten Sonra (Malzeme Cikar) Butonuna Basarak Bu Malzemenin Listeden Cikarilmasini Saglayin.", MsgBoxStyle.OkOnly, "Gecersiz Giris") : Exit Sub
        If Len(Trim(UnvaniTextBox.Text)) = 0 Then MsgBox("          Ihale Yaptiginiz Firmayi Secmemissiniz.", MsgBoxStyle.OkOnly, "Firma Yok") : Exit Sub
        If Len(Trim(TextBox1.Text)) = 0 Then MsgBox("          Ihaleye Bir Ad Vermemissiniz. Lutfen Ihale Hakkinda Ileride Islem Yaparken Size Yardimci Olabilecek Bir Ad Veriniz.", MsgBoxStyle.OkOnly, "UYARI") : Exit Sub
        If MsgBox("          Hazirladiginiz Tablo Dogrultusunda Ihale Girisiniz Yapilacaktir. Mal Girislerinizi Lutfen Kontrol Edin. Eger Hicbir Hata Yoksa (Evet) Butonuna Basarak Mal Giris Isleminizi Tamamlayabilirsiniz." & Chr(13) & Chr(13) & "NOT: Ihaleyi Kaydedildikten Sonra Uzerinde Hicbir Degisiklik Yapilamaz, Sadece Tum Ihale Sistemden Silinebilir." & Chr(13) & Chr(13) & "          KAYIT ISLEMINI ONAYLIYOR MUSUNUZ?", vbYesNo, "KAYIT ONAYI") = vbNo Then Exit Sub
        ExcelBekle.Visible = True : ExcelBekle.Refresh()

        ' The tender code joins the year, month, day, hour, minute, second and millisecond as
        ' plain numbers without zero padding, so its length varies; every detail row is inserted
        ' with this same code.
        Dim ik As String() = New String(6) {Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, Now.Second, Now.Millisecond}
        IhaleKodu = String.Concat(ik)
        ' The form takes no input while DoEvents runs below, so the list cannot change and the
        ' save cannot start again. The header and the detail rows are written in one transaction:
        ' if any of them fails, none is kept and the tender can be saved again.
        Me.Enabled = False
        VeriAdaptoru.IslemBaslat()
        Try
        ' The header row is written first and sits inside the same Try as the detail rows, so a
        ' failure on it also reaches IslemBitir(False).
        IhalelerTableAdapter.Insert(IhaleKodu, Trim(TextBox1.Text), Firma_koduTextBox.Text, FirmalarComboBox.Text, DateTimePicker1.Text, Trim(TextBox2.Text), Trim(TextBox3.Text))

        For i = 0 To SatirSayisi - 1
            ' Trimmed cell text is converted to Decimal implicitly, and a cell that does not
            ' convert throws into the Catch below.
            MlzKodu = Trim(DataGridView1.Rows(i).Cells(0).Value)
            MlzAdi = Trim(DataGridView1.Rows(i).Cells(1).Value)
            Birim = Trim(DataGridView1.Rows(i).Cells(2).Value)
            Iri = Trim(DataGridView1.Rows(i).Cells(3).Value)
            Alinan_Miktar = Trim(DataGridView1.Rows(i).Cells(4).Value)
            Tutar = Trim(DataGridView1.Rows(i).Cells(5).Value)
            Ara_Tutar = Trim(DataGridView1.Rows(i).Cells(6).Value)
            Ist = Trim(DataGridView1.Rows(i).Cells(7).Value)
            IstBfr = Trim(DataGridView1.Rows(i).Cells(8).Value)
            Mstb = Trim(DataGridView1.Rows(i).Cells(9).Value)
            Kdvy = Trim(DataGridView1.Rows(i).Cells(10).Value)
            KdvTutar = Trim(DataGridView1.Rows(i).Cells(11).Value)
            Gat = Trim(DataGridView1.Rows(i).Cells(12).Value)
            Fiyat = Trim(DataGridView1.Rows(i).Cells(5).Value)
            KdvOrani = Trim(DataGridView1.Rows(i).Cells(10).Value)
            KalanMiktar = Fiyat + ((Fiyat * KdvOrani) / 100)

            ' Keeps the window painting, including the ExcelBekle panel, while the rows are
            ' inserted.
            Application.DoEvents()
            Ihale_detayTableAdapter.Insert(IhaleKodu, MlzKodu, MlzAdi, Birim, Alinan_Miktar, Alinan_Miktar, Tutar, Ist, IstBfr, Mstb, Kdvy, KdvTutar, Gat, Ara_Tutar, Ara_Tutar)

        Next
        ' Reached only after every detail row has been inserted; any exception before this point
        ' skips it.
        VeriAdaptoru.IslemBitir(True)
        Catch ex As Exception
            ' Exit Sub leaves Kayit_Yapildimi False, so the user can correct the grid and save
            ' again, and the Finally block still re-enables the form.
            VeriAdaptoru.IslemBitir(False)
            ExcelBekle.Visible = False
            MsgBox("          Ihale Kaydedilemedi, Hicbir Satiri Sisteme Yazilmadi. Listeyi Kontrol Edip Tekrar Kaydedebilirsiniz." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.OkOnly, "Kayit Yapilamadi")
            Exit Sub
        Finally
            Me.Enabled = True
        End Try

        ' Set only on the success path; from here on, Button2, Button3 and Button6 refuse to
        ' change or resave the list until Temizle runs.
        Kayit_Yapildimi = True
        ExcelBekle.Visible = False
        MsgBox("          Ihaleniz Basariyla Kaydedildi.", MsgBoxStyle.OkOnly, "Islem Basarili")
    End Sub


End Class
