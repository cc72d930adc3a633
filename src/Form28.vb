' Builds a stock issue slip in DataGridView1 and prices each line from the stock records of its
' material. Column 4 holds the quantity to issue and column 7 an optional note. Each edit to
' column 4 goes through CellValueChanged to Hesapla and then Toplam_Bul, which keep the unit cost,
' line cost and total current. Button8 uses the same sorted stock records to reduce stock, logs
' what it took from each record, and writes the slip lines and header under one generated code.
' After that, Kayit_Yapildimi locks the slip until Temizle runs. Button10 copies the grid to a new
' Excel sheet.
Imports System.ComponentModel


Public Class Form28
    ''' <summary>
    ''' Decimal separator of the current culture, read on Load. Every literal zero written into the
    ''' grid is chosen to match it, so the implicit conversions to Decimal can read those cells
    ''' back.
    ''' </summary>
    Public Ondalik_Ayraci As String
    ''' <summary>
    ''' Set only by a completed save in Button8 and cleared only by Temizle. Adding, removing and
    ''' saving again are all refused while it is True.
    ''' </summary>
    Public Kayit_Yapildimi As Boolean
    ''' <summary>
    ''' Re-entry guard for CellValueChanged. That handler writes to column 4 itself, which raises
    ''' the event again, and the nested call must do nothing.
    ''' </summary>
    Public F As Boolean
    ''' <summary>
    ''' Uyari paints rows that fall below minimum stock. Duzenlenecek marks the editable column 4
    ''' header and IstegeBagli marks the optional column 7 header.
    ''' </summary>
    Dim Uyari As Color = Color.FromArgb(241, 73, 82)
    Dim Duzenlenecek As Color = Color.FromArgb(163, 73, 164)
    Dim IstegeBagli As Color = Color.FromArgb(34, 177, 76)

    ''' <summary>
    ''' Resets the form for a new slip: clears the inputs and rows, sets the total to "0", hides
    ''' Panel9 (shown after a save) and unlocks editing. The return value is always 1 and callers
    ''' ignore it.
    ''' </summary>
    Public Function Temizle()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox7.Text = "0"
        Kayit_Yapildimi = False
        Panel9.Visible = False
        DataGridView1.Rows.Clear()
        Return 1
    End Function

    ''' <summary>
    ''' Adds column 6 of every row. The cells hold formatted strings, which VB converts implicitly
    ''' under the current culture. With "12.50" and "3.25" the total is 15.75, shown to two
    ''' decimals; with no rows it shows 0.00.
    ''' </summary>
    Public Function Toplam_Bul()
        Dim sayac As Integer
        Dim Toplam As Decimal
        Toplam = 0
        If DataGridView1.Rows.Count > 0 Then
            For sayac = 0 To DataGridView1.Rows.Count - 1
                Toplam = Toplam + DataGridView1.Rows(sayac).Cells(6).Value
            Next
        End If
        TextBox7.Text = FormatNumber(CDbl(Toplam), 2)
        Return 1
    End Function

    ''' <summary>
    ''' Prices one row. Column 5 gets the unit cost to six decimals and column 6 the line cost to
    ''' two decimals, both taken from the stock records of that row's code. Cells 1 to 7 lose their
    ''' colour first, so a row that is no longer below minimum stock turns plain again.
    ''' </summary>
    Public Function Hesapla(ByVal Satir_No As Integer)
        Dim Eleman_Bilgisi, Stok_Kodu As String
        Dim Cikilacak_Miktar, Minium_Stok_Miktari As Decimal
        Dim Ambardaki_Malzeme_Miktari, Satirdaki_Malzeme_Miktari, Birim_Fiyatı, Maliyet, Toplam, Kalan_Miktar As Decimal
        Dim D As Boolean
        Dim sayac As Integer
        Stok_Kodu = DataGridView1.Rows(Satir_No).Cells(0).Value
        Cikilacak_Miktar = DataGridView1.Rows(Satir_No).Cells(4).Value
        For sayac = 1 To 7
            DataGridView1.Rows(Satir_No).Cells(sayac).Style.BackColor = Color.Empty
        Next

        ' Loads the stock records for this code into Vt01DataSet.stok_dokum, shown through
        ' Stok_dokumDataGridView. The records are sorted on column 1 ascending, the same order
        ' Button8 consumes them in. In each record, cell 7 is the remaining quantity and cell 8
        ' the unit price.
        Stok_dokumTableAdapter.Malzeme_Koduna_Gore_Bul(Vt01DataSet.stok_dokum, Trim(Stok_Kodu))
        Stok_dokumDataGridView.Sort(Stok_dokumDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        'Cıkılacak miktarı girmemiş (ya da girmişte sonra 0 yapmış ise ya da malzemeyi ambardan tamamen çıkartmış ise
        'Hesaplama yapmayacağız. Hızlıca girdi ve çıktı olarak 0 yazacağız. Sonrasında direkt çıkıp gideceğiz.
        If Stok_dokumDataGridView.Rows.Count = 0 Or Cikilacak_Miktar = 0 Then
            ' Only the literal for the active separator is written, so later conversions in
            ' Toplam_Bul read it as zero.
            If Ondalik_Ayraci = "." Then
                DataGridView1.Rows(Satir_No).Cells(5).Value = "0.000000"
                DataGridView1.Rows(Satir_No).Cells(6).Value = "0.00"
            End If
            If Ondalik_Ayraci = "," Then
                DataGridView1.Rows(Satir_No).Cells(5).Value = "0,000000"
                DataGridView1.Rows(Satir_No).Cells(6).Value = "0,00"
            End If
            Return 1
        End If
        ' The "1" in cell 3 of the first institution row on Form1 selects weighted average
        ' pricing. Any other value selects sequential consumption.
        Dim Kalan_Miktar_Toplami, Giren_Toplami As Decimal
        Maliyet = 0
        If Trim(Form1.KurumDataGridView.Rows(0).Cells(3).Value) = "1" Then 'Kurumun cıkış yapılacak stok turu Agırlıklı Ortalama ise
            ' Despite its name, Kalan_Miktar_Toplami collects value (quantity × price) and
            ' Giren_Toplami collects quantity. For example, records of 10 at 2.00 and 30 at 3.00
            ' give 110 / 40 = 2.75, and issuing 8 costs 22.00. If the remaining quantities add up
            ' to zero, Maliyet stays 0.
            Giren_Toplami = 0
            Kalan_Miktar_Toplami = 0
            'oncelikle ambarimizda bulunan miktarin (Stok miktarı) hepsinden (hangi fiyattan alinmis olursa olsun)
            'cikacaktir diyerek toplam kalan miktari bulacagiz.
            'daha sonra ise Tum Giris miktarimizin tutar toplamini tum giris miktarina bolup Agirlikli Ortalama Liraligimizi
            'buluyoruz.
            'Cıkıs miktarimizi bu birim fiyata girmis sayiyoruz.
            For sayac = 0 To Stok_dokumDataGridView.Rows.Count - 1
                'adım 1- Stok bulma (Gecmis hareketlerden stok miktarini bulma)
                Satirdaki_Malzeme_Miktari = Stok_dokumDataGridView.Rows(sayac).Cells(7).Value
                ' Cell 7 is the remaining quantity of the record, not the original receipt, so
                ' stock that is already used does not affect the average.
                Birim_Fiyatı = Stok_dokumDataGridView.Rows(sayac).Cells(8).Value
                Kalan_Miktar_Toplami = Kalan_Miktar_Toplami + (Satirdaki_Malzeme_Miktari * Birim_Fiyatı) 'Malin toplam tutarını topluyoruz
                Giren_Toplami = Giren_Toplami + Satirdaki_Malzeme_Miktari 'satirdaki malin miktarini toplam miktara eklıyoruz.
            Next
            'Adim 2- Giris miktar toplamina bolunerek agirlikli ortalama bulma
            If Giren_Toplami > 0 Then Maliyet = Kalan_Miktar_Toplami / Giren_Toplami
            'Adim 3- Maliyet hesaplama. Cikilacak miktar ile aglikli ortalama carpma.
            Maliyet = Maliyet * Cikilacak_Miktar
        Else 'Kurumun cıkış yapılacak stok turu SIRALI ise
            ' Takes whole records in sorted order until one record covers what is still needed.
            ' For example, records of 5 at 2.00 and 10 at 3.00 with an issue of 8: the first gives
            ' 10.00 and leaves 3, the second adds 3 × 3.00 = 9.00. The total is 19.00 and the unit
            ' cost 2.375.
            Kalan_Miktar = Cikilacak_Miktar
            D = False
            sayac = 0
            Do While D = False
                Satirdaki_Malzeme_Miktari = Stok_dokumDataGridView.Rows(sayac).Cells(7).Value
                Birim_Fiyatı = Stok_dokumDataGridView.Rows(sayac).Cells(8).Value
                If Satirdaki_Malzeme_Miktari >= Kalan_Miktar Then
                    D = True
                    Maliyet = Maliyet + (Kalan_Miktar * Birim_Fiyatı)
                Else
                    Maliyet = Maliyet + (Satirdaki_Malzeme_Miktari * Birim_Fiyatı)
                    Kalan_Miktar = Kalan_Miktar - Satirdaki_Malzeme_Miktari
                End If
                sayac = sayac + 1
            Loop
        End If
        ' Cikilacak_Miktar cannot be zero here, because the early return above handles that case.
        DataGridView1.Rows(Satir_No).Cells(5).Value = FormatNumber(CDbl(Maliyet / Cikilacak_Miktar), 6)
        DataGridView1.Rows(Satir_No).Cells(6).Value = FormatNumber(CDbl(Maliyet), 2)


        'daha sonra da minimum stok miktarının altına düşülmüş ise kırmızıya boyayacağız
        'burada minimum stok altına düşür mü bir kontrol et. Düşürüyorsa rengini değiştir. 
        Ambardaki_Malzeme_Miktari = DataGridView1.Rows(Satir_No).Cells(3).Value
        ' Cell 3 is the quantity in store and cell 8 the minimum stock. For example, 20 in store,
        ' 15 issued and a minimum of 10 leave 5, which is below 10, so cells 1 to 7 turn Uyari.
        Minium_Stok_Miktari = DataGridView1.Rows(Satir_No).Cells(8).Value
        If Ambardaki_Malzeme_Miktari - Cikilacak_Miktar < Minium_Stok_Miktari Then
            DataGridView1.Rows(Satir_No).Cells(1).Style.BackColor = Uyari
            DataGridView1.Rows(Satir_No).Cells(2).Style.BackColor = Uyari
            DataGridView1.Rows(Satir_No).Cells(3).Style.BackColor = Uyari
            DataGridView1.Rows(Satir_No).Cells(4).Style.BackColor = Uyari
            DataGridView1.Rows(Satir_No).Cells(5).Style.BackColor = Uyari
            DataGridView1.Rows(Satir_No).Cells(6).Style.BackColor = Uyari
            DataGridView1.Rows(Satir_No).Cells(7).Style.BackColor = Uyari
        End If
        Return 1
    End Function

    Private Sub Form28_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Read before Temizle and before any row exists, because every zero literal and the key
        ' filter depend on it.
        Ondalik_Ayraci = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        If Ondalik_Ayraci = "." Then ayrac_bilgi.Text = "Ondalik Ayraci Olarak NOKTA (.) Kullanin"
        If Ondalik_Ayraci = "," Then ayrac_bilgi.Text = "Ondalik Ayraci Olarak VİRGÜL (,) Kullanin"

        F = False
        ExcelBekle.Visible = False
        ' Fills the firm list behind FirmalarComboBox, whose text is stored in the slip header.
        Me.FirmalarTableAdapter.Fill(Me.Vt01DataSet.firmalar)

        Temizle()
        ' Header cell colours only take effect when visual styles are turned off for the headers.
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.Columns(4).HeaderCell.Style.BackColor = Duzenlenecek
        DataGridView1.Columns(4).HeaderCell.Style.ForeColor = Color.White
        DataGridView1.Columns(7).HeaderCell.Style.BackColor = IstegeBagli
        DataGridView1.Columns(7).HeaderCell.Style.ForeColor = Color.White
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.CurrentCell Is Nothing Then Exit Sub
        ' Only the quantity and note columns keep a visible selection; clicking any other column
        ' clears the highlight.
        If DataGridView1.CurrentCell.ColumnIndex <> 4 And DataGridView1.CurrentCell.ColumnIndex <> 7 Then
            DataGridView1.ClearSelection()
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Temizle()
        MsgBox("          Ekraniniz Yeni Cikis Pusulasi Icin Hazirdir.", vbOKOnly, "Yeni Pusula Hazir")
    End Sub

    ''' <summary>
    ''' Opens Form29 as a modal dialog, unless the slip is already saved.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Kayit_Yapildimi = True Then
            MsgBox("          Cikis Pusulasinin Kaydi Yapildiktan Sonra Herhangi Bir Malzeme Ekleme Veya Cikarma Islemi Yapilamaz", vbOKOnly, "Islem Yapilamiyor")
            Exit Sub
        End If
        Form29.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only column 4 is handled. Column 7 notes change nothing that is computed.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Dim MiktarDegisiklik As Decimal
        Dim Ambardaki_Malzeme_Miktari, Cikilacak_malzeme_miktari As Decimal
        Dim Satir_No, Sutun_No As Integer
        Satir_No = e.RowIndex
        Sutun_No = e.ColumnIndex
        Try
            ' F is set before any write to the grid, so that the cell writes below do not re-enter
            ' this path.
            If F = False And Sutun_No = 4 Then
                F = True

                Ambardaki_Malzeme_Miktari = DataGridView1.Rows(Satir_No).Cells(3).Value
                Cikilacak_malzeme_miktari = DataGridView1.Rows(Satir_No).Cells(4).Value
                ' Asking for more than the store quantity in cell 3 resets the quantity to zero.
                ' Hesapla then takes its zero path and writes zero costs.
                If Cikilacak_malzeme_miktari > Ambardaki_Malzeme_Miktari Then
                    MsgBox("          Ambarinizda Bulunan Miktardan Daha Fazla Cikis Yapamazsiniz.", vbOKOnly, "DIKKAT")
                    If Ondalik_Ayraci = "." Then DataGridView1.Rows(Satir_No).Cells(4).Value = "0.000"
                    If Ondalik_Ayraci = "," Then DataGridView1.Rows(Satir_No).Cells(4).Value = "0,000"
                    Hesapla(Satir_No)
                    Toplam_Bul()
                    F = False
                    Exit Sub
                End If

                ' Rewrites the typed value to three decimals, so "2.5" becomes "2.500". The event
                ' this raises is ignored because F is True.
                If Sutun_No = 4 Then DataGridView1.Rows(Satir_No).Cells(4).Value = FormatNumber(CDbl(Cikilacak_malzeme_miktari), 3)
                Hesapla(Satir_No)

                Toplam_Bul()
                F = False
            End If
        Catch ex As Exception
            ' The quantity and its cost are zeroed, and F is cleared at the end, so that a value
            ' that fails to convert does not block every later edit.
            F = True
            MsgBox("          Girilen Miktar Icin Hesaplama Yapilamadi. Cikilacak Miktar Sifirlandi.", vbOKOnly, "DIKKAT")
            ' FormatNumber uses the current culture, so these zeros match Ondalik_Ayraci like the
            ' literals used elsewhere.
            DataGridView1.Rows(Satir_No).Cells(4).Value = FormatNumber(0, 3)
            DataGridView1.Rows(Satir_No).Cells(5).Value = FormatNumber(0, 6)
            DataGridView1.Rows(Satir_No).Cells(6).Value = FormatNumber(0, 2)
            Toplam_Bul()
            F = False
        End Try
    End Sub

    ''' <summary>
    ''' The grid reuses its editing TextBox, so the handler is removed before it is added; this
    ''' keeps it attached only once however many edits open. The CType assumes every editable column
    ''' uses a text box editor.
    ''' </summary>
    Private Sub dataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Dim txtEdit As TextBox = CType(e.Control, TextBox)
        RemoveHandler txtEdit.KeyPress, New KeyPressEventHandler(AddressOf txtEdit_Keypress)
        AddHandler txtEdit.KeyPress, New KeyPressEventHandler(AddressOf txtEdit_Keypress)
    End Sub

    Private Sub txtEdit_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        Console.WriteLine("KeyPress " & e.KeyChar.ToString())
        Dim X As Integer

        ' The filter applies only in column 4; the note column accepts any key.
        X = DataGridView1.CurrentCell.ColumnIndex
        If X = 4 Then
            'among the pressed keys allow only digits, backspace and the decimal separator.
            If IsNumeric(e.KeyChar.ToString()) Or e.KeyChar = ChrW(8) Or e.KeyChar = Ondalik_Ayraci Then
                Console.WriteLine("KeyPress number")
                e.Handled = False
            Else
                Console.WriteLine("Enter Numbers Only")
                e.Handled = True
            End If
        End If
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Removes the current row after confirmation and recomputes the total. It is refused once
        ' the slip is saved.
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        If Kayit_Yapildimi = True Then
            MsgBox("          Cikis Pusulasi Kaydi Yapildiktan Sonra Herhangi Bir Malzeme Ekleme Veya Cikarma Islemi Yapilamaz", vbOKOnly, "Islem Yapilamiyor")
            Exit Sub
        End If
        If MsgBox(DataGridView1.CurrentRow.Cells(1).Value & " Adli Malzeme Listeden Cikarilacaktir. Cikarma Islemini Onayliyor Musunuz?", vbYesNo, "Onay Alma") = MsgBoxResult.No Then Exit Sub
        DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
        Toplam_Bul()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim Eleman_Bilgisi, Satir_Dokumu, Stok_Kodu, Belge_No, Pusula_Kodu, Gonderilen_Stok_Kodu As String
        Dim Malzeme_Miktari, Toplam_Stoktan_Dusulecek_Miktar, Guncel_Miktar, Eldeki_Miktar, Kullanilan_Miktar, Miktar_Degisikligi As Decimal
        Dim Birim_Fiyatı, Belge_Tarihi, Toplam_Miktar, Kalan_Miktar, Cikilacak_Miktar, _
                                   Yeni_Ilgili_Stok_Miktari, Mevcut_Miktar, Toplam_Tutar As Decimal
        Dim Satir_Sayisi, Kayit_No, Sayac As Integer
        Dim t As Boolean

        ' Checks run in order and each one stops the save: a firm is chosen, the slip is not saved
        ' yet, it has rows, and no row has a zero quantity.
        Satir_Sayisi = DataGridView1.Rows.Count
        'ilk once firma secildi mi ona bakalim
        If Len(Trim(Firma_koduTextBox.Text)) = 0 Then
            MsgBox("          Firma Secmemissiniz. Lutfen Once Bir Firma Seciniz.", vbOKOnly, "Firma Secilmemis")
            Exit Sub
        End If
        'kayıt yapılmış mı buna bakalım
        If Kayit_Yapildimi = True Then
            MsgBox("          Su An Listede Gorulen Malzemelerin Cikis Pusulasi Kaydi ZATEN YAPILMIS DURUMDA!. Mukerrer Kayit Islemini Onlemek Icin Kayit Isleminizi GERCEKLESTIREMIYORUZ!! Baska Cikis Kaydi Yapacaksaniz (TEMIZLE - YENI PUSULA) Butonuna Basiniz.", vbOKOnly, "KAYIT ZATEN YAPILMIS")
            Exit Sub
        End If
        If Satir_Sayisi = 0 Then
            MsgBox("          Cikis Pusulaniz Icin Hicbir Malzeme Secmemissiniz.", vbOKOnly, "Malzeme Yok")
            Exit Sub
        End If
        'Oncelikle cıkılacak miktar bilgileri girilmemiş satir var mı buna bakalım ve varsa bizi uyaralım
        Dim Malzeme_Kodu As String
        Dim Malzeme_Miktari_gorunen, Masale_Miktari As Decimal
        Dim Uyari_Bilgisi As String
        Uyari_Bilgisi = ""

        ' Names of all zero-quantity rows are collected into one message rather than stopping at
        ' the first.
        For Kayit_No = 0 To Satir_Sayisi - 1
            Masale_Miktari = DataGridView1.Rows(Kayit_No).Cells(4).Value
            If Masale_Miktari = 0 Then
                Uyari_Bilgisi = Uyari_Bilgisi & " - " & DataGridView1.Rows(Kayit_No).Cells(1).Value
            End If
        Next

        If Uyari_Bilgisi <> "" Then
            MsgBox(Uyari_Bilgisi & vbCr & " Adli Malzeme veya Malzemelerin (Cikilacak Miktar) Bilgisi 0 (Sifir) Olarak Gorunmekte. Eger Bu Malzemeden Hic Cikis Yapilmayacaksa Lutfen Malzemeyi Sectikten Sonra (Malzeme Cikar) Butonuna Basarak Bu Malzemenin Listeden Cikarilmasini Saglayin.", vbOKOnly, "Gecersiz Giris")
            Exit Sub
        End If

        If MsgBox("          Hazirladiginiz Tablo Dogrultusunda Mal Cikisiniz Yapilacaktir. Mal Cikislarinizi Lutfen Kontrol Edin. Eger Hicbir Hata Yoksa (Evet) Butonuna Basarak Mal Cikis Isleminizi Tamamlayabilirsiniz." & vbCr & vbCr & "NOT: Mal Cikisiniz Kaydedildikten Sonra Uzerinde Hicbir Degisiklik Yapilamaz, Sadece Tum Mal Cikisi Sistemden Silinebilir. Ancak Bu Durum Stok Miktarinda Sorun Yasamaniza Neden Olabilir." & vbCr & vbCr & "          KAYIT ISLEMINI ONAYLIYOR MUSUNUZ?", vbYesNo, "KAYIT ONAYI") = MsgBoxResult.No Then Exit Sub

        ' The wait panel is refreshed explicitly, because the long loop below runs on the UI
        ' thread and would otherwise leave it unpainted.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        'Pusula icin tarih ve saatten bir kod olusturalim
        Pusula_Kodu = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond

        ' For each row, the code takes stock from the records, lowers the material's total, then
        ' inserts one slip line holding the trimmed text of cells 0 to 8. All rows share
        ' Pusula_Kodu.
        For Kayit_No = 0 To DataGridView1.Rows.Count - 1
            Gonderilen_Stok_Kodu = Trim(DataGridView1.Rows(Kayit_No).Cells(0).Value) 'Cıkacak malzemenin stok kodunu aliyoruz
            Toplam_Miktar = DataGridView1.Rows(Kayit_No).Cells(4).Value 'Toplam Cıkacak Miktari Bize Getiriyor.
            ' Toplam_Miktar is reduced as records are used up, so the full amount is kept here for
            ' the material total below.
            Cikilacak_Miktar = Toplam_Miktar

            'Bu mal daha once girdi olarak girilmişmi? 
            Stok_dokumTableAdapter.Malzeme_Koduna_Gore_Bul(Vt01DataSet.stok_dokum, Gonderilen_Stok_Kodu)
            ' Records are consumed in this sorted order under either pricing setting; only the
            ' cost Hesapla showed depends on the setting.
            Stok_dokumDataGridView.Sort(Stok_dokumDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

            ' For example, two records with 5 and 10 remaining and 0 and 2 used, issuing 8. The
            ' first goes to 0 remaining and 5 used, and 5 is logged. The second goes to 7
            ' remaining and 5 used, and 3 is logged. Records with nothing remaining are skipped.
            t = False
            Sayac = 0
            Do While t = False
                Mevcut_Miktar = Stok_dokumDataGridView.Rows(Sayac).Cells(7).Value 'Kaydın mevcut miktarını alıyoruz.
                Eldeki_Miktar = Stok_dokumDataGridView.Rows(Sayac).Cells(6).Value 'Kaydın eski kullanılmış miktarını alıyoruz.
                Satir_Dokumu = Trim(Stok_dokumDataGridView.Rows(Sayac).Cells(9).Value)

                If Mevcut_Miktar >= Toplam_Miktar Then
                    Yeni_Ilgili_Stok_Miktari = Mevcut_Miktar - Toplam_Miktar
                    Kullanilan_Miktar = Eldeki_Miktar + Toplam_Miktar
                    ' The arguments are the new used amount (cell 6), the new remaining amount
                    ' (cell 7) and the record key from cell 9. Pusula_stoka_eklenecek logs how
                    ' much this slip took from that key.
                    Stok_dokumTableAdapter.Ekle_Cikar(FormatNumber(CDbl(Kullanilan_Miktar), 3), FormatNumber(CDbl(Yeni_Ilgili_Stok_Miktari), 3), Satir_Dokumu) 'Kaydı tablodan bulduk ve güncelledik.
                    Pusula_stoka_eklenecekTableAdapter.Insert(Pusula_Kodu, Satir_Dokumu, FormatNumber(CDbl(Toplam_Miktar), 3))
                    t = True
                ElseIf Mevcut_Miktar > 0 Then
                    Yeni_Ilgili_Stok_Miktari = 0
                    Kullanilan_Miktar = Eldeki_Miktar + Mevcut_Miktar
                    Stok_dokumTableAdapter.Ekle_Cikar(FormatNumber(CDbl(Kullanilan_Miktar), 3), FormatNumber(CDbl(Yeni_Ilgili_Stok_Miktari), 3), Satir_Dokumu) 'Kaydı tablodan bulduk ve güncelledik.
                    Pusula_stoka_eklenecekTableAdapter.Insert(Pusula_Kodu, Satir_Dokumu, FormatNumber(CDbl(Mevcut_Miktar), 3))
                    Toplam_Miktar = Toplam_Miktar - Mevcut_Miktar
                End If
                Sayac = Sayac + 1
            Loop

            'ambarda ki toplam malzemenin miktarini azaltalım
            MalzemelerTableAdapter.Koda_Gore_Bul(Vt01DataSet.malzemeler, Gonderilen_Stok_Kodu)
            ' Cell 9 of the material row is its total stock. It is reduced by the whole issued
            ' amount and written back to three decimals; a code with no material row is skipped.
            If MalzemelerDataGridView.Rows.Count > 0 Then
                Toplam_Stoktan_Dusulecek_Miktar = MalzemelerDataGridView.Rows(0).Cells(9).Value
                Toplam_Stoktan_Dusulecek_Miktar = Toplam_Stoktan_Dusulecek_Miktar - Cikilacak_Miktar
                MalzemelerTableAdapter.Miktar_Guncelle(FormatNumber(CDbl(Toplam_Stoktan_Dusulecek_Miktar), 3), Gonderilen_Stok_Kodu)
            End If

            'pusula_malzemeleri tablosuna yeni kaydı ekleyelim
            Pusula_malzemelerTableAdapter.Insert(Pusula_Kodu, Trim(DataGridView1.Rows(Kayit_No).Cells(0).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(1).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(2).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(3).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(4).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(5).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(6).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(7).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(8).Value))
        Next
        'pusula bilgilerine de yeni kaydı ekleyelim
        'pusula_kodu, firma_adi, firma_kodu,  belge_no, aciklama, belge_tarihi 
        Pusula_bilgilerTableAdapter.Insert(Pusula_Kodu, Trim(FirmalarComboBox.Text), Trim(Firma_koduTextBox.Text), Trim(TextBox2.Text), Trim(TextBox1.Text), CDate(DateTimePicker1.Text), Trim(Form1.KurumDataGridView.Rows(0).Cells(5).Value))

        ' The lock and Panel9 are set only after every line and the slip header have been
        ' inserted.
        ExcelBekle.Visible = False
        Kayit_Yapildimi = True
        Panel9.Visible = True
        MsgBox("          Mal Cikisiniz Basariyla Kaydedildi.", vbOKOnly, "Kayit Basarili")
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        ' Next free sheet row. Rows 2 to 6 hold the title, date, document number and column names,
        ' so data starts at row 7.
        Dim Son_Satir_No As Integer = 7
        Dim I, J As Integer

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        'stabloyu excell e göndermeye haziralim
        Dim OXLApp As Object, OXLWbk As Object
        Dim OXLWks As Object

        ' Late-bound COM automation, which needs Excel installed. Every call is resolved at run
        ' time.
        OXLApp = CreateObject("Excel.Application")
        OXLWbk = OXLApp.Workbooks.Add
        OXLWks = OXLWbk.Worksheets(1)

        OXLApp.Columns("A").columnwidth = 23
        OXLApp.Columns("B").columnwidth = 12
        OXLApp.Columns("C").columnwidth = 12
        OXLApp.Columns("D").columnwidth = 12
        OXLApp.Columns("E").columnwidth = 17

        'BASLIKLAR
        OXLApp.Cells(2, 1).horizontalAlignment = 3
        OXLApp.Range(OXLApp.Cells(2, 1), OXLApp.Cells(2, 5)).Merge()
        OXLApp.Cells(2, 1).Font.Bold = True
        OXLApp.Cells(2, 1).Value = Form1.KurumDataGridView.Rows(0).Cells(0).Value
        OXLApp.Cells(3, 1).horizontalAlignment = 3
        OXLApp.Range(OXLApp.Cells(3, 1), OXLApp.Cells(3, 5)).Merge()
        OXLApp.Cells(3, 1).Font.Bold = True
        OXLApp.Cells(3, 1).Value = "AMBAR ÇIKIŞ PUSULASI"
        OXLApp.Cells(5, 1).Value = "TARİH: " & CDate(DateTimePicker1.Text)
        OXLApp.Cells(5, 5).Value = "BELGE NO: " & Trim(TextBox2.Text)

        OXLApp.Cells(5, 2).horizontalAlignment = 3
        OXLApp.Range(OXLApp.Cells(5, 2), OXLApp.Cells(5, 4)).Merge()
        OXLApp.Cells(5, 2).Value = "(İaşe Maddelerine Mahsustur)"

        'İSİMLER
        OXLApp.Cells(6, 1).Value = "CİNSİ"
        OXLApp.Cells(6, 2).Value = "MİKTARI"
        OXLApp.Cells(6, 3).Value = "FİYATI"
        OXLApp.Cells(6, 4).Value = "TUTARI"
        OXLApp.Cells(6, 5).Value = "NOT"
        For I = 0 To DataGridView1.Rows.Count - 1
            OXLApp.Cells(Son_Satir_No, 1).Value = Trim(DataGridView1.Rows(I).Cells(1).Value)
            ' Columns 2 to 4 are set to text before they are filled, so the formatted strings stay
            ' as shown instead of being parsed again by Excel.
            OXLApp.Cells(Son_Satir_No, 2).NumberFormat = "@"
            OXLApp.Cells(Son_Satir_No, 2).Value = Trim(DataGridView1.Rows(I).Cells(4).Value)
            OXLApp.Cells(Son_Satir_No, 3).NumberFormat = "@"
            OXLApp.Cells(Son_Satir_No, 3).Value = Trim(DataGridView1.Rows(I).Cells(5).Value)
            OXLApp.Cells(Son_Satir_No, 4).NumberFormat = "@"
            OXLApp.Cells(Son_Satir_No, 4).Value = Trim(DataGridView1.Rows(I).Cells(6).Value)
            OXLApp.Cells(Son_Satir_No, 5).WrapText = True
            OXLApp.Cells(Son_Satir_No, 5).Value = Trim(DataGridView1.Rows(I).Cells(7).Value)
            Son_Satir_No = Son_Satir_No + 1
        Next

        ' With three grid rows, the data fills rows 7 to 9 and the border box covers rows 6 to 9.
        ' The total then goes to row 10, the closing sentence to row 11, MÜDÜR to row 14 and the
        ' name to row 15.
        OXLApp.Range(OXLApp.Cells(6, 1), OXLApp.Cells(Son_Satir_No - 1, 5)).Select()
        OXLApp.Selection.Borders.Color = 0L

        'TOPLAM TUTAR
        OXLApp.Cells(Son_Satir_No, 1).Value = "TOPLAM TUTAR "
        ' The total is copied as displayed in TextBox7, not recalculated.
        OXLApp.Cells(Son_Satir_No, 4).Value = TextBox7.Text
        Son_Satir_No = Son_Satir_No + 1

        OXLApp.Cells(Son_Satir_No, 1).Value = "Yukarıda Yazılı İaşe Maddeleri Ambardan Çıkarılarak Aşçıya Teslim ve Kazana Konulmuştur. " & Today.Date
        OXLApp.Cells(Son_Satir_No + 3, 1).Value = "MÜDÜR"

        ' The same Form1 institution cell 5 is also saved in the slip header.
        OXLApp.Cells(Son_Satir_No + 4, 1).Value = Trim(Form1.KurumDataGridView.Rows(0).Cells(5).Value)

        ExcelBekle.Visible = False
        ' The workbook is shown to the user unsaved; the form neither saves nor closes it.
        OXLApp.Visible = True
        GC.Collect()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Passes this address to Process.Start, which opens it with the system's default handler.
        ' Any failure is silently ignored.
        Dim url As String = "https://www.help-videos.example/uploads/2018/ambar/09-Cikis_Pusulasi.mp4"
        Try
            System.Diagnostics.Process.Start(url)
        Catch exc As Exception
        End Try
    End Sub

End Class
