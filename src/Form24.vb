''' <summary>
''' Prepares and saves a muzekkere stock exit, with one material per row of DataGridView1. The user
''' types the amount to take in column 4, and each edit is checked against stock in column 3.
''' Hesapla costs the row with the institution's method and colours it when stock would fall under
''' the minimum in column 8. Toplam_Bul totals the costs into TextBox7. Button8 validates the rows,
''' draws each amount from the material's lots, lowers the material total and stores the lines and
''' header under one time-based code, after which Kayit_Yapildimi blocks adding, removing and saving
''' until Temizle.
''' </summary>
Public Class Form24
    ''' <summary>
    ''' Decimal separator of the current culture, read on load. It decides the zero strings written
    ''' by Hesapla and by the change handler, and which separator key the quantity editor accepts.
    ''' </summary>
    Public Ondalik_Ayraci As String
    Public Kayit_Yapildimi As Boolean
    ''' <summary>
    ''' Re-entry flag for DataGridView1_CellValueChanged. The handler writes cells itself, which
    ''' raises the event again, and F makes those nested calls do nothing.
    ''' </summary>
    Public F As Boolean
    ''' <summary>
    ''' Uyari paints rows that would fall below minimum stock. The other two colours mark the
    ''' headers of the editable column 4 and the optional column 7.
    ''' </summary>
    Dim Uyari As Color = Color.FromArgb(241, 73, 82)
    Dim Duzenlenecek As Color = Color.FromArgb(163, 73, 164)
    Dim IstegeBagli As Color = Color.FromArgb(34, 177, 76)

    Public Function Temizle()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = "0"
        Kayit_Yapildimi = False
        DataGridView1.Rows.Clear()
        Return 1
    End Function

    ''' <summary>
    ''' Sums the total-cost column 6 of every row into TextBox7. The cells hold formatted strings,
    ''' which are converted to Decimal using the current culture.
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
    ''' Costs the amount in column 4 of one row from the material's lots. It writes the unit cost to
    ''' column 5 and the total to column 6, then marks the row if stock would fall under its
    ''' minimum. Colours on columns 1 to 7 are cleared first, so a row that is back above its
    ''' minimum loses the warning.
    ''' </summary>
    Public Function Hesapla(ByVal Satir_No As Integer)
        Dim Stok_Kodu As String
        Dim Cikilacak_Miktar, Minium_Stok_Miktari As Decimal
        Dim Ambardaki_Malzeme_Miktari, Satirdaki_Malzeme_Miktari, Birim_Fiyatı, Maliyet, Kalan_Miktar As Decimal
        Dim D As Boolean
        Dim sayac As Integer
        Stok_Kodu = DataGridView1.Rows(Satir_No).Cells(0).Value
        Cikilacak_Miktar = DataGridView1.Rows(Satir_No).Cells(4).Value
        For sayac = 1 To 7
            DataGridView1.Rows(Satir_No).Cells(sayac).Style.BackColor = Color.Empty
        Next

        Stok_dokumTableAdapter.Malzeme_Koduna_Gore_Bul(Vt01DataSet.stok_dokum, Trim(Stok_Kodu))
        Stok_dokumDataGridView.Sort(Stok_dokumDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        ' With no lots or a zero amount, zeros are written in the format of the "." or ","
        ' separator and the colours stay cleared. Returning here also keeps the division below
        ' from seeing 0.
        If Stok_dokumDataGridView.Rows.Count = 0 Or Cikilacak_Miktar = 0 Then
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
        Dim Kalan_Miktar_Toplami, Giren_Toplami As Decimal
        Maliyet = 0
        ' Same two methods as Form17.Maliyet_Bul: a weighted average over the lots' current
        ' quantities, or lot by lot in ascending column-1 order. Example: 15 units from lots of 10
        ' at 2 and 30 at 4 cost 40 lot by lot, or 15 * 3.5 = 52.5 averaged.
        If Trim(Form1.KurumDataGridView.Rows(0).Cells(3).Value) = "1" Then 'Kurumun cıkış yapılacak stok turu Agırlıklı Ortalama ise
            Giren_Toplami = 0
            Kalan_Miktar_Toplami = 0
            For sayac = 0 To Stok_dokumDataGridView.Rows.Count - 1
                Satirdaki_Malzeme_Miktari = Stok_dokumDataGridView.Rows(sayac).Cells(7).Value
                Birim_Fiyatı = Stok_dokumDataGridView.Rows(sayac).Cells(8).Value
                Kalan_Miktar_Toplami = Kalan_Miktar_Toplami + (Satirdaki_Malzeme_Miktari * Birim_Fiyatı)
                Giren_Toplami = Giren_Toplami + Satirdaki_Malzeme_Miktari
            Next
            If Giren_Toplami > 0 Then Maliyet = Kalan_Miktar_Toplami / Giren_Toplami
            Maliyet = Maliyet * Cikilacak_Miktar
        Else 'Kurumun cıkış yapılacak stok turu SIRALI ise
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
        ' Unit cost is the total divided by the amount. Example: 40 / 15 gives 2.666667 at six
        ' decimals.
        DataGridView1.Rows(Satir_No).Cells(5).Value = FormatNumber(CDbl(Maliyet / Cikilacak_Miktar), 6)
        DataGridView1.Rows(Satir_No).Cells(6).Value = FormatNumber(CDbl(Maliyet), 2)

        'minimum stok miktarının altına düşülmüş ise kırmızıya boyayacağız
        Ambardaki_Malzeme_Miktari = DataGridView1.Rows(Satir_No).Cells(3).Value
        ' Example: 50 in stock, 45 taken and a minimum of 10 leaves 5 < 10, so columns 1 to 7 turn
        ' Uyari. Landing exactly on the minimum is not flagged.
        Minium_Stok_Miktari = DataGridView1.Rows(Satir_No).Cells(8).Value
        If Ambardaki_Malzeme_Miktari - Cikilacak_Miktar < Minium_Stok_Miktari Then
            For sayac = 1 To 7
                DataGridView1.Rows(Satir_No).Cells(sayac).Style.BackColor = Uyari
            Next
        End If
        Return 1
    End Function

    Private Sub Form24_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Ondalik_Ayraci = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        If Ondalik_Ayraci = "." Then ayrac_bilgi.Text = "Ondalik Ayraci Olarak NOKTA (.) Kullanin"
        If Ondalik_Ayraci = "," Then ayrac_bilgi.Text = "Ondalik Ayraci Olarak VİRGÜL (,) Kullanin"

        F = False
        ExcelBekle.Visible = False

        Temizle()
        ' Header colours set below are drawn only with header visual styles turned off.
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.Columns(4).HeaderCell.Style.BackColor = Duzenlenecek
        DataGridView1.Columns(4).HeaderCell.Style.ForeColor = Color.White
        DataGridView1.Columns(7).HeaderCell.Style.BackColor = IstegeBagli
        DataGridView1.Columns(7).HeaderCell.Style.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Only columns 4 and 7 keep a visible selection. Moving to any other cell clears the
    ''' highlight, but the current cell does not move.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.CurrentCell Is Nothing Then Exit Sub
        If DataGridView1.CurrentCell.ColumnIndex <> 4 And DataGridView1.CurrentCell.ColumnIndex <> 7 Then
            DataGridView1.ClearSelection()
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Temizle()
        MsgBox("          Ekraniniz Yeni Muzekkere Cikisi Icin Hazirdir.", vbOKOnly, "Yeni Muzekkere Hazir")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Kayit_Yapildimi = True Then
            MsgBox("          Muzekkere Cikisinin Kaydi Yapildiktan Sonra Herhangi Bir Malzeme Ekleme Veya Cikarma Islemi Yapilamaz", vbOKOnly, "Islem Yapilamiyor")
            Exit Sub
        End If
        Form25.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reacts only to column 4. An amount above stock is replaced by zero; otherwise it is
    ''' reformatted to three decimals. In both cases the row and the grand total are recomputed. F
    ''' is set before the writes to cell 4 so the events they raise return at once, and it is
    ''' cleared on every exit path.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Dim Ambardaki_Malzeme_Miktari, Cikilacak_malzeme_miktari As Decimal
        Dim Satir_No, Sutun_No As Integer
        Satir_No = e.RowIndex
        Sutun_No = e.ColumnIndex
        ' A value that cannot be converted to Decimal lands in the Catch. It zeros the amount and
        ' both cost cells while F is held, then refreshes the total.
        Try
            If F = False And Sutun_No = 4 Then
                F = True

                Ambardaki_Malzeme_Miktari = DataGridView1.Rows(Satir_No).Cells(3).Value
                Cikilacak_malzeme_miktari = DataGridView1.Rows(Satir_No).Cells(4).Value
                If Cikilacak_malzeme_miktari > Ambardaki_Malzeme_Miktari Then
                    MsgBox("          Ambarinizda Bulunan Miktardan Daha Fazla Cikis Yapamazsiniz.", vbOKOnly, "DIKKAT")
                    If Ondalik_Ayraci = "." Then DataGridView1.Rows(Satir_No).Cells(4).Value = "0.000"
                    If Ondalik_Ayraci = "," Then DataGridView1.Rows(Satir_No).Cells(4).Value = "0,000"
                    Hesapla(Satir_No)
                    Toplam_Bul()
                    F = False
                    Exit Sub
                End If

                ' Writing the formatted value back normalises what was typed. Example: 5 becomes
                ' 5.000 under a dot separator.
                DataGridView1.Rows(Satir_No).Cells(4).Value = FormatNumber(CDbl(Cikilacak_malzeme_miktari), 3)
                Hesapla(Satir_No)

                Toplam_Bul()
                F = False
            End If
        Catch ex As Exception
            F = True
            MsgBox("          Girilen Miktar Icin Hesaplama Yapilamadi. Cikilacak Miktar Sifirlandi.", vbOKOnly, "DIKKAT")
            DataGridView1.Rows(Satir_No).Cells(4).Value = FormatNumber(0, 3)
            DataGridView1.Rows(Satir_No).Cells(5).Value = FormatNumber(0, 6)
            DataGridView1.Rows(Satir_No).Cells(6).Value = FormatNumber(0, 2)
            Toplam_Bul()
            F = False
        End Try
    End Sub

    ''' <summary>
    ''' The grid reuses its editing TextBox, so removing the handler before adding it keeps a single
    ''' KeyPress subscription. The CType requires every editing control in this grid to be a
    ''' TextBox.
    ''' </summary>
    Private Sub dataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Dim txtEdit As TextBox = CType(e.Control, TextBox)
        RemoveHandler txtEdit.KeyPress, New KeyPressEventHandler(AddressOf txtEdit_Keypress)
        AddHandler txtEdit.KeyPress, New KeyPressEventHandler(AddressOf txtEdit_Keypress)
    End Sub

    Private Sub txtEdit_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        ' The filter applies only while column 4 is edited; other editable columns accept any key.
        If DataGridView1.CurrentCell.ColumnIndex = 4 Then
            'sadece rakam, geri silme ve ondalik ayracina izin ver
            If IsNumeric(e.KeyChar.ToString()) Or e.KeyChar = ChrW(8) Or e.KeyChar = Ondalik_Ayraci Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the current row after confirmation and refreshes the total. Nothing happens with an
    ''' empty list, and removal is refused once the exit is saved.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        If Kayit_Yapildimi = True Then
            MsgBox("          Muzekkere Cikisi Kaydi Yapildiktan Sonra Herhangi Bir Malzeme Ekleme Veya Cikarma Islemi Yapilamaz", vbOKOnly, "Islem Yapilamiyor")
            Exit Sub
        End If
        If MsgBox(DataGridView1.CurrentRow.Cells(1).Value & " Adli Malzeme Listeden Cikarilacaktir. Cikarma Islemini Onayliyor Musunuz?", vbYesNo, "Onay Alma") = MsgBoxResult.No Then Exit Sub
        DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
        Toplam_Bul()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim Satir_Dokumu, Muzekkere_Kodu, Gonderilen_Stok_Kodu As String
        Dim Toplam_Stoktan_Dusulecek_Miktar, Eldeki_Miktar, Kullanilan_Miktar As Decimal
        Dim Toplam_Miktar, Cikilacak_Miktar, Yeni_Ilgili_Stok_Miktari, Mevcut_Miktar As Decimal
        Dim Satir_Sayisi, Kayit_No, Sayac As Integer
        Dim t As Boolean

        ' Saving runs in order: refuse a repeat save, refuse an empty list, refuse any row whose
        ' amount is still 0, ask for confirmation, then write per material and finally the header.
        Satir_Sayisi = DataGridView1.Rows.Count
        'kayıt yapılmış mı buna bakalım
        If Kayit_Yapildimi = True Then
            MsgBox("          Su An Listede Gorulen Malzemelerin Muzekkere Cikisi Kaydi ZATEN YAPILMIS DURUMDA!. Mukerrer Kayit Islemini Onlemek Icin Kayit Isleminizi GERCEKLESTIREMIYORUZ!! Baska Muzekkere Cikisi Yapacaksaniz (TEMIZLE - YENI MUZEKKERE) Butonuna Basiniz.", vbOKOnly, "KAYIT ZATEN YAPILMIS")
            Exit Sub
        End If
        If Satir_Sayisi = 0 Then
            MsgBox("          Muzekkere Cikisiniz Icin Hicbir Malzeme Secmemissiniz.", vbOKOnly, "Malzeme Yok")
            Exit Sub
        End If
        'cıkılacak miktar bilgileri girilmemiş satir var mı buna bakalım ve varsa bizi uyaralım
        Dim Masale_Miktari As Decimal
        Dim Uyari_Bilgisi As String
        Uyari_Bilgisi = ""
        ' Names of all zero-amount rows are collected first, so one message lists every such
        ' material.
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

        If MsgBox("          Hazirladiginiz Tablo Dogrultusunda Muzekkere Ile Mal Cikisiniz Yapilacaktir. Mal Cikislarinizi Lutfen Kontrol Edin. Eger Hicbir Hata Yoksa (Evet) Butonuna Basarak Mal Cikis Isleminizi Tamamlayabilirsiniz." & vbCr & vbCr & "NOT: Mal Cikisiniz Kaydedildikten Sonra Uzerinde Hicbir Degisiklik Yapilamaz, Sadece Tum Muzekkere Cikisi Sistemden Silinebilir. Ancak Bu Durum Stok Miktarinda Sorun Yasamaniza Neden Olabilir." & vbCr & vbCr & "          KAYIT ISLEMINI ONAYLIYOR MUSUNUZ?", vbYesNo, "KAYIT ONAYI") = MsgBoxResult.No Then Exit Sub

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        'Muzekkere icin tarih ve saatten bir kod olusturalim
        Muzekkere_Kodu = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond

        ' Muzekkere_Kodu is built like Tabela_Kodu in Form17, from date and time parts joined
        ' without separators or padding.
        For Kayit_No = 0 To DataGridView1.Rows.Count - 1
            Gonderilen_Stok_Kodu = Trim(DataGridView1.Rows(Kayit_No).Cells(0).Value) 'Cıkacak malzemenin stok kodunu aliyoruz
            Toplam_Miktar = DataGridView1.Rows(Kayit_No).Cells(4).Value 'Toplam Cıkacak Miktari Bize Getiriyor.
            ' Cikilacak_Miktar keeps the full amount for the material total, because Toplam_Miktar
            ' shrinks while lots are consumed.
            Cikilacak_Miktar = Toplam_Miktar

            Stok_dokumTableAdapter.Malzeme_Koduna_Gore_Bul(Vt01DataSet.stok_dokum, Gonderilen_Stok_Kodu)
            Stok_dokumDataGridView.Sort(Stok_dokumDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

            t = False
            Sayac = 0
            ' Same lot drawdown as Form17.Button8, with each draw recorded per lot under
            ' Muzekkere_Kodu. A covering lot ends the loop and empty lots are skipped. Example:
            ' taking 15 from lots of 10 and 30 leaves them at 0 and 25.
            Do While t = False
                Mevcut_Miktar = Stok_dokumDataGridView.Rows(Sayac).Cells(7).Value 'Kaydın mevcut miktarını alıyoruz.
                Eldeki_Miktar = Stok_dokumDataGridView.Rows(Sayac).Cells(6).Value 'Kaydın eski kullanılmış miktarını alıyoruz.
                Satir_Dokumu = Trim(Stok_dokumDataGridView.Rows(Sayac).Cells(9).Value)

                If Mevcut_Miktar >= Toplam_Miktar Then
                    Yeni_Ilgili_Stok_Miktari = Mevcut_Miktar - Toplam_Miktar
                    Kullanilan_Miktar = Eldeki_Miktar + Toplam_Miktar
                    Stok_dokumTableAdapter.Ekle_Cikar(FormatNumber(CDbl(Kullanilan_Miktar), 3), FormatNumber(CDbl(Yeni_Ilgili_Stok_Miktari), 3), Satir_Dokumu)
                    Muzekkere_stoka_eklenecekTableAdapter.Insert(Muzekkere_Kodu, Satir_Dokumu, FormatNumber(CDbl(Toplam_Miktar), 3))
                    t = True
                ElseIf Mevcut_Miktar > 0 Then
                    Yeni_Ilgili_Stok_Miktari = 0
                    Kullanilan_Miktar = Eldeki_Miktar + Mevcut_Miktar
                    Stok_dokumTableAdapter.Ekle_Cikar(FormatNumber(CDbl(Kullanilan_Miktar), 3), FormatNumber(CDbl(Yeni_Ilgili_Stok_Miktari), 3), Satir_Dokumu)
                    Muzekkere_stoka_eklenecekTableAdapter.Insert(Muzekkere_Kodu, Satir_Dokumu, FormatNumber(CDbl(Mevcut_Miktar), 3))
                    Toplam_Miktar = Toplam_Miktar - Mevcut_Miktar
                End If
                Sayac = Sayac + 1
            Loop

            'ambarda ki toplam malzemenin miktarini azaltalım
            MalzemelerTableAdapter.Koda_Gore_Bul(Vt01DataSet.malzemeler, Gonderilen_Stok_Kodu)
            ' Column 9 is the material's stock total, which drops by the full original amount.
            ' Example: 50 less 15 leaves 35.
            If MalzemelerDataGridView.Rows.Count > 0 Then
                Toplam_Stoktan_Dusulecek_Miktar = MalzemelerDataGridView.Rows(0).Cells(9).Value
                Toplam_Stoktan_Dusulecek_Miktar = Toplam_Stoktan_Dusulecek_Miktar - Cikilacak_Miktar
                MalzemelerTableAdapter.Miktar_Guncelle(FormatNumber(CDbl(Toplam_Stoktan_Dusulecek_Miktar), 3), Gonderilen_Stok_Kodu)
            End If

            'muzekkere_malzemeler tablosuna yeni kaydı ekleyelim
            Muzekkere_malzemelerTableAdapter.Insert(Muzekkere_Kodu, Trim(DataGridView1.Rows(Kayit_No).Cells(0).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(1).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(2).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(3).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(4).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(5).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(6).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(7).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(8).Value))
        Next
        'muzekkere_kodu, muessese_adi, cikilan_yer, cilt_no, belge_no, belge_tarihi, teslim_alan, sira_no
        Muzekkere_bilgilerTableAdapter.Insert(Muzekkere_Kodu, Trim(TextBox1.Text), Trim(TextBox3.Text), Trim(TextBox5.Text), Trim(TextBox2.Text), CDate(DateTimePicker1.Text), Trim(TextBox4.Text), Trim(TextBox6.Text))

        ExcelBekle.Visible = False
        ' Set only after all inserts, so from here on the guards in Button2, Button3 and this
        ' handler block further changes.
        Kayit_Yapildimi = True
        MsgBox("          Muzekkere Ile Mal Cikisiniz Basariyla Kaydedildi.", vbOKOnly, "Kayit Basarili")
    End Sub

End Class
