' Handles a goods-receipt entry grid. When quantity, unit price or a rate is edited,
' CellValueChanged recomputes that row's amount columns and then calls Toplam_Hesapla. A KeyPress
' filter hooked up in EditingControlShowing limits the numeric columns to digits, backspace and
' Ondalik_Ayraci. Button2 removes the current row. Button6 checks every row, then writes receipt,
' stock and cost rows and updates material, tender and firm records inside one VeriAdaptoru
' transaction. Kayit_Yapildimi is set only after a committed save, and from then on it blocks both
' row removal and a second save.
Partial Public Class Form59
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes one row as a chain: cell6 = cell4 × cell5, cell8 = cell6 × cell7 / 100, cell9 =
    ''' cell6 − cell8, cell11 = cell9 × cell10 / 100, cell12 = cell9 + cell11. An edit in column 4
    ''' or 5 starts at the top, column 7 starts at cell8, and column 10 starts at cell11. Example:
    ''' 10 × 2.5 = 25.00, at 20 gives 5.00 and 20.00, and at 18 gives 3.60 and 23.60.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Dim rowIndex As Integer = e.RowIndex
        Dim columnIndex As Integer = e.ColumnIndex
        Try
            Dim Sonuc, Vergi_orani, Vergi_tutari, Sonuc_KDV As Decimal

            'Miktar yada Birim fiyat degistirisle toplam fiyat hesaplaniyor
            If F = False And (columnIndex = 4 Or columnIndex = 5) Then
                ' Each write below raises CellValueChanged again; the nested calls find F True and
                ' skip all three branches, so only the outer call runs the chain.
                F = True
                If columnIndex = 4 Then
                    'Miktar formati duzeltiliyor, ondalik basamaksiz yuvarlama yapiliyor
                    DataGridView1.Rows(rowIndex).Cells(4).Value = FormatNumber(CDbl(DataGridView1.Rows(rowIndex).Cells(4).Value), 0)
                End If
                If columnIndex = 5 Then
                    'Birim fiyat formati duzeltiliyor, alti ondalik basamak ve yuvarlama yapiliyor
                    DataGridView1.Rows(rowIndex).Cells(5).Value = FormatNumber(CDbl(DataGridView1.Rows(rowIndex).Cells(5).Value), 6)
                End If
                'Toplam Tutar hesaplaniyor
                Sonuc = DataGridView1.Rows(rowIndex).Cells(4).Value * DataGridView1.Rows(rowIndex).Cells(5).Value
                ' The product multiplies the cell contents late-bound, since FormatNumber left
                ' strings in them; later steps read back the rounded value from cell 6, not Sonuc.
                DataGridView1.Rows(rowIndex).Cells(6).Value = FormatNumber(CDbl(Sonuc), 2)
                'Vergi tutari hesaplaniyor
                Sonuc = (DataGridView1.Rows(rowIndex).Cells(6).Value * DataGridView1.Rows(rowIndex).Cells(7).Value) / 100
                DataGridView1.Rows(rowIndex).Cells(8).Value = FormatNumber(CDbl(Sonuc), 2)
                'KDV siz toplam hesaplaniyor
                Sonuc = DataGridView1.Rows(rowIndex).Cells(6).Value - DataGridView1.Rows(rowIndex).Cells(8).Value
                DataGridView1.Rows(rowIndex).Cells(9).Value = FormatNumber(CDbl(Sonuc), 2)
                'KDV tutari hesaplaniyor
                Sonuc = (DataGridView1.Rows(rowIndex).Cells(9).Value * DataGridView1.Rows(rowIndex).Cells(10).Value) / 100
                DataGridView1.Rows(rowIndex).Cells(11).Value = FormatNumber(CDbl(Sonuc), 2)
                'Vergili Toplam Tutar hesaplaniyor
                Vergi_orani = DataGridView1.Rows(rowIndex).Cells(9).Value
                Vergi_tutari = DataGridView1.Rows(rowIndex).Cells(11).Value
                ' The row's final amount is the cell 9 value plus the cell 11 value, e.g. 20.00 +
                ' 3.60 = 23.60, rounded to two decimals.
                Sonuc_KDV = Vergi_orani + Vergi_tutari
                DataGridView1.Rows(rowIndex).Cells(12).Value = FormatNumber(CDbl(Sonuc_KDV), 2)
                ' Runs only after every cell of the row holds its new value, so whatever
                ' Toplam_Hesapla reads from the grid is already current.
                Toplam_Hesapla()
                F = False
            End If

            'Vergi orani degisirse toplamlar ve vergi tutari yeniden hesaplaniyor
            If F = False And columnIndex = 7 Then
                ' A change in column 7 leaves cells 4 to 6 as they are and redoes the chain from
                ' cell 8 onward.
                F = True
                DataGridView1.Rows(rowIndex).Cells(7).Value = FormatNumber(CDbl(DataGridView1.Rows(rowIndex).Cells(7).Value), 2)
                'Vergi tutari hesaplaniyor
                Sonuc = (DataGridView1.Rows(rowIndex).Cells(6).Value * DataGridView1.Rows(rowIndex).Cells(7).Value) / 100
                DataGridView1.Rows(rowIndex).Cells(8).Value = FormatNumber(CDbl(Sonuc), 2)
                'KDV siz toplam hesaplaniyor
                Sonuc = DataGridView1.Rows(rowIndex).Cells(6).Value - DataGridView1.Rows(rowIndex).Cells(8).Value
                DataGridView1.Rows(rowIndex).Cells(9).Value = FormatNumber(CDbl(Sonuc), 2)
                'KDV tutari hesaplaniyor
                Sonuc = (DataGridView1.Rows(rowIndex).Cells(9).Value * DataGridView1.Rows(rowIndex).Cells(10).Value) / 100
                DataGridView1.Rows(rowIndex).Cells(11).Value = FormatNumber(CDbl(Sonuc), 2)
                'Vergili Toplam Tutar hesaplaniyor
                Vergi_orani = DataGridView1.Rows(rowIndex).Cells(9).Value
                Vergi_tutari = DataGridView1.Rows(rowIndex).Cells(11).Value
                Sonuc_KDV = Vergi_orani + Vergi_tutari
                DataGridView1.Rows(rowIndex).Cells(12).Value = FormatNumber(CDbl(Sonuc_KDV), 2)
                Toplam_Hesapla()
                F = False
            End If

            '########### TABLODA KDV ORANI DEGISIRSE ##########
            'KDV tutari hesaplaniyor
            If F = False And columnIndex = 10 Then
                ' A change in column 10 only redoes cells 11 and 12; cell 9 keeps its value
                ' because it does not depend on column 10.
                F = True
                DataGridView1.Rows(rowIndex).Cells(10).Value = FormatNumber(CDbl(DataGridView1.Rows(rowIndex).Cells(10).Value), 2)
                Sonuc = (DataGridView1.Rows(rowIndex).Cells(9).Value * DataGridView1.Rows(rowIndex).Cells(10).Value) / 100
                DataGridView1.Rows(rowIndex).Cells(11).Value = FormatNumber(CDbl(Sonuc), 2)
                'Vergili Toplam Tutar hesaplaniyor
                Vergi_orani = DataGridView1.Rows(rowIndex).Cells(9).Value
                Vergi_tutari = DataGridView1.Rows(rowIndex).Cells(11).Value
                Sonuc_KDV = Vergi_orani + Vergi_tutari
                DataGridView1.Rows(rowIndex).Cells(12).Value = FormatNumber(CDbl(Sonuc_KDV), 2)
                Toplam_Hesapla()
                F = False
            End If
        Catch ex As Exception
            ' Any conversion failure, such as an empty or non-numeric cell, ends the chain with no
            ' message and some cells possibly already updated; clearing F keeps later edits from
            ' being skipped.
            F = False
        End Try
    End Sub

    Private Sub dataGridView1_EditingControlShowing(ByVal sender As Object,
    ByVal e As DataGridViewEditingControlShowingEventArgs) _
Handles DataGridView1.EditingControlShowing

        ' Hücre düzenlenebilir olduğunda EditingControl'ü alıyoruz...
        Dim txbEdit As TextBox = CType(e.Control, TextBox)

        ' ve KeyPress olayını kaçıncı kez çağırırsa çağırsın hep bir kere olacak biçimde ayarlıyoruz...
        RemoveHandler txbEdit.KeyPress, AddressOf txtEdit_Keypress
        ' The grid reuses its editing TextBox from cell to cell, so removing first keeps exactly
        ' one subscription however often this event fires.
        AddHandler txbEdit.KeyPress, AddressOf txtEdit_Keypress
    End Sub

    Private Sub txtEdit_Keypress(ByVal sender As Object,
        ByVal e As KeyPressEventArgs)
        Console.WriteLine("KeyPress " + e.KeyChar.ToString())
        Dim konum As Integer = DataGridView1.CurrentCell.ColumnIndex
        ' The handler stays attached while any cell is edited, so the column is checked at each
        ' key; keys in other columns pass unchanged.
        If konum = 4 Or konum = 5 Or konum = 7 Or konum = 10 Then
            ' IsNumeric on a single character accepts a digit; backspace and the separator in
            ' Ondalik_Ayraci are let through so values can be corrected and have decimals.
            If IsNumeric(e.KeyChar.ToString()) Or e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = Ondalik_Ayraci Then
                Console.WriteLine("KeyPress number")
                e.Handled = False
            Else
                Console.WriteLine("Enter Numbers Only")
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If
        ' Once a save has committed, the list must match what was written, so removal is refused.
        If Kayit_Yapildimi = True Then
            MsgBox("          Mal Giris Kaydi Yapildiktan Sonra Herhangi Bir Malzeme Ekleme Veya Cikarma Islemi Yapilamaz", , "Islem Yapilamiyor")
            Exit Sub
        End If
        Dim Yanit As Integer
        Yanit = MsgBox(DataGridView1.CurrentRow.Cells(1).Value & " Adli Malzeme Listeden Cikarilacaktir. Cikarma Islemini Onayliyor Musunuz?", vbYesNo, "Onay Alma")
        If Yanit = vbNo Then
            Exit Sub
        End If
        ' Toplam_Hesapla is called again so values it derives from the rows no longer include the
        ' removed one.
        DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
        Toplam_Hesapla()
    End Sub

    ''' <summary>
    ''' Runs its checks in order and stops at the first failure: an earlier save, an empty list, any
    ''' row taking more than the tender has left, any zero received quantity, no firm, or the user
    ''' declining. Nothing is written before all of these pass.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Dim M, Toplam_malzeme As Integer
        Dim Fiyat, Ihale_miktari, Alinan_miktar_depo, Alinan_miktar_stok, Stok_miktar, Stok_fiyat, Ortalama_fiyat, Mevcut_fiyat As Decimal
        Dim Aciklama, M_firma_unvani As String
        Dim KDV_orani, KDV_tutari, Nakliye_Bedeli, KDV_dhil_BF, Birim_fiyat, Tutar, Birim_KDVsiz As Decimal
        Dim Satir_ID, Malzeme_kodu, Malzeme_unvani, Uyari_Alinan_miktarsiz As String
        Dim Sonuc As Decimal
        Toplam_malzeme = DataGridView1.Rows.Count

        If Kayit_Yapildimi = True Then
            MsgBox("          Su An Listede Gorulen Malzemelerin Sisteme Kaydi ZATEN YAPILMIS DURUMDA!. Mukerrer Kayit Islemini Onlemek Icin Kayit Isleminizi GERCEKLESTIREMIYORUZ!! Baska Mal Girisi Yapacaksaniz (TEMIZLE - YENI MAL GIRISI) Butonuna Basiniz. Kaydettiginiz Bu Mal Girisi Uzerinde Artik Degisiklik Yapamazsiniz. Sadece Bu Mal Girisini Silebilirsiniz. Silme Islemi Icin Lutfen Bir Onceki Menuden (Mal Girisi Inceleme ve Silme) Bolumune Gidiniz", , "KAYIT ZATEN YAPILMIS")
            Exit Sub
        End If

        If Toplam_malzeme = 0 Then
            MsgBox("          Ihalenize Ait Hicbir Mal Girisi Yoktur.", , "Giris Yapilacak Malzeme Yok")
            Exit Sub
        End If

        ' Depoya alinacak miktarin ihaleden kalan miktari asmadigi kontrol ediliyor
        For M = 0 To Toplam_malzeme - 1
            ' Cell 4 is the quantity to take into the depot and cell 3 what the tender still has;
            ' the first row where cell 4 is larger ends the save with that row's name.
            Ihale_miktari = DataGridView1.Rows(M).Cells(3).Value
            Alinan_miktar_depo = DataGridView1.Rows(M).Cells(4).Value
            If Alinan_miktar_depo > Ihale_miktari Then
                MsgBox("          " & DataGridView1.Rows(M).Cells(1).Value & " Adli Malzemeniz Icin Yapilan Ihaleden Kalan Miktar, Deponuza Almak Istediginiz Miktardan Azdir. Ihaleden Kalan Miktardan Daha Fazla Deponuza Giris Yapamazsiniz.", , "UYARI")
                Exit Sub
            End If
        Next
        Uyari_Alinan_miktarsiz = ""
        ' Unlike the check before it, this loop collects every zero-quantity row into one " -
        ' name" list, so a single message names them all.
        For M = 0 To Toplam_malzeme - 1
            Alinan_miktar_stok = DataGridView1.Rows(M).Cells(4).Value
            If Alinan_miktar_stok = 0 Then
                Uyari_Alinan_miktarsiz = Uyari_Alinan_miktarsiz & " - " & DataGridView1.Rows(M).Cells(1).Value
            End If
        Next
        If Uyari_Alinan_miktarsiz <> "" Then
            MsgBox(Uyari_Alinan_miktarsiz + vbCr + " Adli Malzeme veya Malzemelerin (Alinan Miktar) Bilgisi 0 (Sifir) Olarak Gorunmekte. Eger Bu Malzemeden Hic Alinmadiysa Lutfen Malzemeyi Sectikten Sonra (Malzeme Cikar) Butonuna Basarak Bu Malzemenin Listeden Cikarilmasini Saglayin.", , "Gecersiz Giris")
            Exit Sub
        End If
        M_firma_unvani = Trim(UnvaniTextBox.Text)
        If Len(CStr(M_firma_unvani)) = 0 Then
            MsgBox("          Mal Alimi Yaptiginiz Firmayi Secmemissiniz.", , "Firma Yok")
            Exit Sub
        End If
        Dim Yanit As Integer
        Yanit = MsgBox("          Hazirladiginiz Tablo Dogrultusunda" + Ihale_adiTextBox.Text + " Adli Ihalenizden Mal Girisiniz Yapilacaktir. Mal Girislerinizi Lutfen Kontrol Edin. Eger Hicbir Hata Yoksa (Evet) Butonuna Basarak Mal Giris Isleminizi Tamamlayabilirsiniz." + vbCr + vbCr + "NOT: Mal Girisiniz Kaydedildikten Sonra Uzerinde Hicbir Degisiklik Yapilamaz, Sadece Tum Mal Girisi Sistemden Silinebilir. Ancak Bu Durum Stok Miktarinda Sorun Yasamaniza Neden Olabilir. (Mal Girisi Yapildiktan Sonra Stoktan Malzeme Harcanmis ve Sonra Bu Mal Girisi Silinmis Ise, Stokta Gorunen Mal ile Gercek Ambarda Bulunan Mal Birbirini Tutmayabilir)" + vbCr + vbCr + "          KAYIT ISLEMINI ONAYLIYOR MUSUNUZ?", vbYesNo, "KAYIT ONAYI")
        If Yanit = vbNo Then
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' Built from the current time's parts joined as text; every receipt row of this save
        ' shares this value.
        Satir_ID = CStr(Now.Year) + CStr(Now.Month) + CStr(Now.Day) + CStr(Now.Hour) + CStr(Now.Minute) + CStr(Now.Second) + CStr(Now.Millisecond)
        ' Her malzeme icin mal girisi ve stok dokumu tablolarina kayit yapiliyor
        ' The form takes no input while DoEvents runs below. The rows, the cost entry and the
        ' firm's balance are written in one transaction: if any of them fails, none is kept.
        Me.Enabled = False
        VeriAdaptoru.IslemBaslat()
        Try
        For M = 0 To Toplam_malzeme - 1
            ' Keeps the window repainting, so ExcelBekle stays visible during a long loop, while
            ' the disabled form ignores clicks.
            Application.DoEvents()
            Malzeme_kodu = Trim(DataGridView1.Rows(M).Cells(0).Value)
            MalzemelerTableAdapter.Koda_Gore_Bul(Vt01DataSet.malzemeler, Malzeme_kodu)
            Malzeme_unvani = Trim(DataGridView1.Rows(M).Cells(1).Value)
            Aciklama = Trim(DataGridView1.Rows(M).Cells(2).Value)
            ' Read from the first row of MalzemelerDataGridView right after Koda_Gore_Bul has run
            ' for this row's material code.
            Ortalama_fiyat = MalzemelerDataGridView.Rows(0).Cells(2).Value 'ortalama fiyat yakalaniyor (eger mal girisi yapilmisssa)
            Ihale_miktari = Trim(DataGridView1.Rows(M).Cells(3).Value)
            Alinan_miktar_depo = Trim(DataGridView1.Rows(M).Cells(4).Value)
            Alinan_miktar_stok = Trim(DataGridView1.Rows(M).Cells(5).Value)
            KDV_tutari = Trim(DataGridView1.Rows(M).Cells(6).Value)
            KDV_orani = Trim(DataGridView1.Rows(M).Cells(7).Value)
            KDV_dhil_BF = Trim(DataGridView1.Rows(M).Cells(8).Value)
            Nakliye_Bedeli = Trim(DataGridView1.Rows(M).Cells(9).Value)
            Birim_fiyat = Trim(DataGridView1.Rows(M).Cells(10).Value)
            Tutar = Trim(DataGridView1.Rows(M).Cells(11).Value)
            Birim_KDVsiz = Trim(DataGridView1.Rows(M).Cells(12).Value)
            ' Besides the row's own cells and the form's header fields, two values come from the
            ' first row of Form1's KurumDataGridView.
            Mal_girisleriTableAdapter.Insert(Trim(Satir_ID), Trim(Firma_koduTextBox.Text), Trim(UnvaniTextBox.Text), _
                                             Trim(TextBox1.Text), DateTimePicker1.Text, DateTimePicker2.Text, _
                                             DateTimePicker3.Text, DateTimePicker4.Text, Trim(TextBox2.Text), _
                                             Trim(ComboBox3.Text), Trim(TextBox4.Text), Trim(TextBox5.Text), _
                                             Trim(TextBox3.Text), Malzeme_kodu, Malzeme_unvani, Aciklama, _
                                             Ortalama_fiyat, Alinan_miktar_depo, Alinan_miktar_stok, _
                                             KDV_orani, KDV_dhil_BF, Nakliye_Bedeli, Birim_fiyat, Tutar, _
                                             Birim_KDVsiz, KDV_tutari, _
                                             Trim(My.Forms.Form1.KurumDataGridView.Rows(0).Cells(5).Value), _
                                             Trim(My.Forms.Form1.KurumDataGridView.Rows(0).Cells(7).Value))
            Stok_miktar = Trim(DataGridView1.Rows(M).Cells(5).Value)
            Stok_fiyat = Trim(DataGridView1.Rows(M).Cells(10).Value)
            ' Sonuc is the stock quantity plus that quantity times cell 10 over 100. For example,
            ' 10 and 18 give 10 + 1.8 = 11.8, written with six decimals.
            Sonuc = Stok_miktar + ((Stok_miktar * Stok_fiyat) / 100)

            ' Appending M to Satir_ID gives each stock row of this save its own value, e.g.
            ' Satir_ID & "0", Satir_ID & "1".
            Stok_dokumTableAdapter.Insert(Trim(Satir_ID), DateTimePicker3.Text, _
                           Malzeme_kodu, Malzeme_unvani, _
                           CStr(Alinan_miktar_stok), CStr(Alinan_miktar_depo), _
                           CStr(0), CStr(Alinan_miktar_depo), _
                           FormatNumber(CDbl(Sonuc), 6), Satir_ID + CStr(M))

            'Ortalama fiyat hesaplaniyor 
            Mevcut_fiyat = MalzemelerDataGridView.Rows(0).Cells(2).Value
            ' Mevcut_fiyat is read again from the same grid row used for Ortalama_fiyat, before
            ' this material's update below.
            Fiyat = Alinan_miktar_depo + Mevcut_fiyat
            'Eger malzemenin daha onceden mal girisi yapilmisssa (birden fazla ihale icinse diger girisler) birim fiyat ortalama olan diger fiyatla birlesiyor
            MalzemelerTableAdapter.Birim_Miktar_Fiyat_Guncelle(FormatNumber(CDbl(Stok_miktar), 6), _
                                                              FormatNumber(CDbl(Fiyat), 3), Malzeme_kodu)
            ' Ihale icin girislerin miktari da guncelleniyor.
            Ihale_detayTableAdapter.Mal_Cikisi(Alinan_miktar_depo, Ihale_koduTextBox.Text, Malzeme_kodu)
        Next
        '************** MAL GIRIS MALIYET TABLOSUNA KAYIT *****************
        Nakliye_Bedeli = CDec(TextBox10.Text)
        ' The freight amount in TextBox10 is recorded once per save, not once per row.
        Mal_giris_muhasebeTableAdapter.Insert(Trim(Firma_koduTextBox.Text), M_firma_unvani, Trim(Satir_ID), DateTimePicker4.Text, CStr(Nakliye_Bedeli))
        '******* FIRMALAR TABLOSUNDA FIRMANIN BORC ALACAK BAKIYESINI GUNCELLEME *******
        Dim M_borc As Decimal
        Dim M_alacak As Decimal
        Dim M_bakiye As Decimal
        Dim M_Nakliye_bedeli As Decimal
        M_borc = BorcTextBox.Text
        M_alacak = AlacakTextBox.Text
        M_bakiye = BakiyeTextBox.Text
        M_Nakliye_bedeli = Trim(TextBox10.Text)
        ' The freight is added to both debt and balance, while credit is written back unchanged.
        ' Example: debt 1000, balance 400 and freight 150 become 1150 and 550. The starting
        ' figures come from the form's text boxes, not a fresh read.
        M_borc = M_borc + M_Nakliye_bedeli
        M_bakiye = M_bakiye + M_Nakliye_bedeli
        FirmalarTableAdapter.Borc_Alacak_Bakiye_Guncelle(FormatNumber(CDbl(M_borc), 2), _
                                                        FormatNumber(CDbl(M_alacak), 2), _
                                                        FormatNumber(CDbl(M_bakiye), 2), _
                                                        Trim(Firma_koduTextBox.Text))
        ' Commits only after every row, the cost entry and the firm update have succeeded.
        VeriAdaptoru.IslemBitir(True)
        Catch ex As Exception
            VeriAdaptoru.IslemBitir(False)
            ExcelBekle.Visible = False
            MsgBox("          Mal Girisi Kaydedilemedi, Hicbir Satiri Sisteme Yazilmadi. Listeyi Kontrol Edip Tekrar Kaydedebilirsiniz." & vbCr & vbCr & ex.Message, , "Kayit Yapilamadi")
            ' Finally still runs before the method returns, so the form is enabled again after a
            ' failed save.
            Exit Sub
        Finally
            Me.Enabled = True
        End Try
        ' These run only after all inserts and updates are committed; a failure earlier is undone
        ' and leaves the form unsaved and editable.
        Panel7.Visible = True
        ' Set only on the committed path; Button2 and Button6 both check it.
        Kayit_Yapildimi = True
        ExcelBekle.Visible = False
        MsgBox("          Mal Girisiniz Basariyla Sisteme Kaydedildi. Asagidaki Butonlara Tiklayarak Gerekli Rapor ve Dokumlerinizi Alabilirsiniz.", , "Islem Basarili")
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ' The confirmation message is shown after Temizle returns.
        Temizle()
        MsgBox("          Ekraniniz Yeni Mal Girisi Yapmaya Hazirdir.", , "Yeni Mal Girisine Hazir")
    End Sub
End Class
