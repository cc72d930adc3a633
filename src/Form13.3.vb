Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim Eski_Alacak, Malzeme_Miktar, Yeni_Stok_Miktari, Kolon3_Degeri, Malzeme_Fiyat As Decimal
        Dim Malzeme_Cinsi As String
        Dim Eski_Bakiye, Eski_Borc, Yeni_Birim_Fiyat As Decimal
        Dim Eski_Secilenin_Sira_Numarasi As Integer
        Dim Vade_Gecikme_Bedeli As Decimal
        Dim Satir As Integer
        Dim Kolon8_Degeri, Kolon7_Degeri, Kolon11_Degeri, Kolon10_Degeri, Vergili_Birim_Fiyat, Birim_Fiyat As Decimal
        Dim Tarih, Malzeme_Adi, Malzeme_Kodu As String
        Dim Toplam_Satir_Sayisi As Integer = DataGridView1.Rows.Count
        '-------------------------------MAL GIRISI KONTROLLERI----------------------------------
        If Kayit_Yapildimi = True Then
            MsgBox("          Su An Listede Gorulen Malzemelerin Sisteme Kaydi ZATEN YAPILMIS DURUMDA!. Mukerrer Kayit Islemini Onlemek Icin Kayit Isleminizi GERCEKLESTIREMIYORUZ!! Baska Mal Girisi Yapacaksaniz (TEMIZLE - YENI MAL GIRISI) Butonuna Basiniz. Kaydettiginiz Bu Mal Girisi Uzerinde Artik Degisiklik Yapamazsiniz. Sadece Bu Mal Girisini Silebilirsiniz. Silme Islemi Icin Lutfen Bir Onceki Menuden (Mal Girisi Inceleme ve Silme) Bolumune Gidiniz", MsgBoxStyle.OkOnly, "KAYIT ZATEN YAPILMIS")
            Exit Sub
        End If
        If Toplam_Satir_Sayisi = 0 Then
            MsgBox("          Mal Girisi Icin Hicbir Malzeme Secmemissiniz.", MsgBoxStyle.OkOnly, "Giris Yapilacak Malzeme Yok")
            Exit Sub
        End If
        Dim Kolon12_Degeri, Eklenecek_Tutar, Stoktaki_Miktar, Alinan_Miktar, Kolon6_Degeri, Kolon9_Degeri As Decimal
        Dim Bos_Miktar_Listesi As String = ""
        Dim Vergi_Orani As Decimal
        'Eger Bir Mal Girisinde Miktar Girilmeden Malzeme Eklenmisse Diye Kontroller
        For Satir = 0 To Toplam_Satir_Sayisi - 1
            ' Quantities of zero are collected for all rows before anything is written, so one
            ' message names every such material and nothing is stored.
            Alinan_Miktar = DataGridView1.Rows(Satir).Cells(4).Value
            If Alinan_Miktar = 0 Then
                Bos_Miktar_Listesi = Bos_Miktar_Listesi & " - " & DataGridView1.Rows(Satir).Cells(1).Value
            End If
        Next
        If Bos_Miktar_Listesi <> "" Then
            MsgBox(Bos_Miktar_Listesi & vbCr & " Adli Malzeme veya Malzemelerin (Alinan Miktar) Bilgisi 0 (Sifir) Olarak Gorunmekte. Eger Bu Malzemeden Hic Alinmadiysa Lutfen Malzemeyi Sectikten Sonra (Malzeme Cikar) Butonuna Basarak Bu Malzemenin Listeden Cikarilmasini Saglayin.", MsgBoxStyle.OkOnly, "Gecersiz Giris")
            Exit Sub
        End If
        If Len(Trim(UnvaniTextBox.Text)) = 0 Then
            MsgBox("          Mal Alimi Yaptiginiz Firmayi Secmemissiniz.", MsgBoxStyle.OkOnly, "Firma Yok")
            Exit Sub
        End If
        If MsgBox("          Hazirladiginiz Tablo Dogrultusunda Mal Girisiniz Yapilacaktir. Mal Girislerinizi Lutfen Kontrol Edin. Eger Hicbir Hata Yoksa (Evet) Butonuna Basarak Mal Giris Isleminizi Tamamlayabilirsiniz." & vbCr & vbCr & "NOT: Mal Girisiniz Kaydedildikten Sonra Uzerinde Hicbir Degisiklik Yapilamaz, Sadece Tum Mal Girisi Sistemden Silinebilir. Ancak Bu Durum Stok Miktarinda Sorun Yasamaniza Neden Olabilir. (Mal Girisi Yapildiktan Sonra Stoktan Malzeme Harcanmis ve Sonra Bu Mal Girisi Silinmis Ise, Stokta Gorunen Mal ile Gercek Ambarda Bulunan Mal Birbirini Tutmayabilir)" & vbCr & vbCr & "          KAYIT ISLEMINI ONAYLIYOR MUSUNUZ?", MsgBoxStyle.YesNo, "KAYIT ONAYI") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' The loop below runs on the UI thread. Refresh paints the waiting label now instead of
        ' after the handler returns.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' The digits of the current time are joined without padding (hour 9, minute 5 gives "95"),
        ' so the key's length varies. The same key ties this receipt's ledger, stock and
        ' accounting rows together.
        Tarih = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond

        ' The rows, the accounting entry and the firm's balance are written in one transaction: if
        ' any of them fails, none is kept and the receipt can be saved again.
        VeriAdaptoru.IslemBaslat()
        Try
        For Satir = 0 To Toplam_Satir_Sayisi - 1
            Malzeme_Kodu = Trim(DataGridView1.Rows(Satir).Cells(0).Value)
            Malzeme_Adi = Trim(DataGridView1.Rows(Satir).Cells(1).Value)
            Malzeme_Cinsi = Trim(DataGridView1.Rows(Satir).Cells(2).Value)
            Kolon3_Degeri = Trim(DataGridView1.Rows(Satir).Cells(3).Value)
            Malzeme_Miktar = Trim(DataGridView1.Rows(Satir).Cells(4).Value)
            Malzeme_Fiyat = Trim(DataGridView1.Rows(Satir).Cells(5).Value)
            Kolon6_Degeri = Trim(DataGridView1.Rows(Satir).Cells(6).Value)
            Kolon7_Degeri = Trim(DataGridView1.Rows(Satir).Cells(7).Value)
            Kolon8_Degeri = Trim(DataGridView1.Rows(Satir).Cells(8).Value)
            Kolon9_Degeri = Trim(DataGridView1.Rows(Satir).Cells(9).Value)
            Kolon10_Degeri = Trim(DataGridView1.Rows(Satir).Cells(10).Value)
            Kolon11_Degeri = Trim(DataGridView1.Rows(Satir).Cells(11).Value)
            Kolon12_Degeri = Trim(DataGridView1.Rows(Satir).Cells(12).Value)
            ' Row 0 of Form1's KurumDataGridView must exist here, or every row fails at this call.
            Mal_girisleriTableAdapter.Insert(Trim(Tarih), Trim(Firma_koduTextBox.Text), Trim(UnvaniTextBox.Text), Trim(TextBox1.Text), CDate(DateTimePicker1.Text), CDate(DateTimePicker2.Text), CDate(DateTimePicker3.Text), CDate(DateTimePicker4.Text), Trim(TextBox2.Text), Trim(ComboBox3.Text), Trim(TextBox4.Text), Trim(TextBox5.Text), Trim(TextBox3.Text), Malzeme_Kodu, Malzeme_Adi, Malzeme_Cinsi, Kolon3_Degeri, Malzeme_Miktar, Malzeme_Fiyat, Kolon7_Degeri, Kolon8_Degeri, Kolon9_Degeri, Kolon10_Degeri, Kolon11_Degeri, Kolon12_Degeri, Kolon6_Degeri, Trim(My.Forms.Form1.KurumDataGridView.Rows(0).Cells(5).Value), Trim(My.Forms.Form1.KurumDataGridView.Rows(0).Cells(7).Value))

            Birim_Fiyat = Trim(DataGridView1.Rows(Satir).Cells(5).Value)
            Vergi_Orani = Trim(DataGridView1.Rows(Satir).Cells(10).Value)
            ' The tax is added to the unit price. For example, a price of 10 at rate 18 gives
            ' 11.8, stored with 6 decimals.
            Vergili_Birim_Fiyat = Birim_Fiyat + Birim_Fiyat * Vergi_Orani / 100
            ' The received quantity is stored as both the initial and the remaining amount, with 0
            ' used. Tarih & Satir gives each row its own key, so row 2 appends "2".
            Stok_dokumTableAdapter.Insert(Trim(Tarih), CDate(DateTimePicker3.Text), Malzeme_Kodu, Malzeme_Adi, Malzeme_Fiyat, Malzeme_Miktar, 0, Malzeme_Miktar, FormatNumber(CDbl(Vergili_Birim_Fiyat), 6), Tarih & Satir)

            MalzemelerTableAdapter.Koda_Gore_Bul(Vt01DataSet.malzemeler, Malzeme_Kodu)
            ' The material's unit price is replaced by this receipt's price, not averaged with the
            ' stock already held.
            Yeni_Birim_Fiyat = Malzeme_Fiyat
            ' Row 0 of MalzemelerDataGridView must show the record just loaded by Koda_Gore_Bul
            ' for this code. A code with no record leaves no row 0, and the whole receipt is undone.
            Stoktaki_Miktar = MalzemelerDataGridView.Rows(0).Cells(2).Value
            ' For example, 40 in stock plus 15 received gives 55, stored with 3 decimals.
            Yeni_Stok_Miktari = Malzeme_Miktar + Stoktaki_Miktar
            MalzemelerTableAdapter.Birim_Miktar_Fiyat_Guncelle(FormatNumber(CDbl(Yeni_Birim_Fiyat), 6), FormatNumber(CDbl(Yeni_Stok_Miktari), 3), Malzeme_Kodu)
        Next

        '----------MAL GIRISINDEN MUHASEBE TABLOSUNA KAYIT ISLEMLERI-------------

        '------MUHASEBE TABLOSUNA KAYIT
        '-----NOT: Bu Dongu Sadece Mal Girisinden Muhasebeye Bir Kayit Yapmaya Yarar
        '-----Her Giris Basin Bir Kere Yapilir. Siradaki Malzeme Icin Yapilmaz
        Vade_Gecikme_Bedeli = TextBox10.Text
        ' This runs once per receipt, outside the loop, and books the total from TextBox10 against
        ' the due date.
        Mal_giris_muhasebeTableAdapter.Insert(Trim(Firma_koduTextBox.Text), Trim(UnvaniTextBox.Text), Trim(Tarih), CDate(DateTimePicker4.Text), Vade_Gecikme_Bedeli)

        '----FIRMALAR TABLOSUNU GUNCELLEME
        '---Firmalar Tablosunun Secili Kayit Satirini (ComboBox Listesindeki Secili Kayit Kismi) Silip Yeniden Olusturmak Cok Daha Az Zaman Tuketir. Binlerce Malzeme Eklendiginde Zaman Farki Fark Edilir. Fark Edilir Sekilde Yavas Calisir
        Eski_Borc = BorcTextBox.Text
        Eski_Alacak = AlacakTextBox.Text
        Eski_Bakiye = BakiyeTextBox.Text

        Eklenecek_Tutar = Trim(TextBox10.Text)
        ' The amount raises both debt and balance and leaves credit unchanged. For example, debt
        ' 1000 and balance 400 with 250 added give 1250 and 650.
        Eski_Borc = Eski_Borc + Eklenecek_Tutar
        Eski_Bakiye = Eski_Bakiye + Eklenecek_Tutar

        FirmalarTableAdapter.Borc_Alacak_Bakiye_Guncelle(FormatNumber(CDbl(Eski_Borc), 2), FormatNumber(CDbl(Eski_Alacak), 2), FormatNumber(CDbl(Eski_Bakiye), 2), Trim(Firma_koduTextBox.Text))
        VeriAdaptoru.IslemBitir(True)
        Catch ex As Exception
            VeriAdaptoru.IslemBitir(False)
            ExcelBekle.Visible = False
            MsgBox("          Mal Girisi Kaydedilemedi, Hicbir Satiri Sisteme Yazilmadi. Listeyi Kontrol Edip Tekrar Kaydedebilirsiniz." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly, "Kayit Yapilamadi")
            Exit Sub
        End Try

        'Listeyi Sifirdan Olusturarak Son Eklenen Firmayi Goruntulemesi Icin Once Sira Numarasini Hafizaya Atiyor
        Eski_Secilenin_Sira_Numarasi = FirmalarComboBox.SelectedIndex
        'Firma Listesini Yeniden Dolduruyor
        FirmalarTableAdapter.Fill(Vt01DataSet.firmalar)
        'Guncelledigi Firmanin Listede Ayni Yerde Gosterilmesini Sagliyor
        FirmalarComboBox.SelectedIndex = Eski_Secilenin_Sira_Numarasi

        Panel7.Visible = True
        ' The flag is set only after every insert and update above has been committed.
        Kayit_Yapildimi = True
        ExcelBekle.Visible = False
        MsgBox("          Mal Girisiniz Basariyla Sisteme Kaydedildi. Asagidaki Butonlara Tiklayarak Gerekli Rapor ve Dokumlerinizi Alabilirsiniz.", MsgBoxStyle.OkOnly, "Islem Basarili")
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        Temizle()
        MsgBox("          Ekraniniz Yeni Mal Girisi Yapmaya Hazirdir.", MsgBoxStyle.OkOnly, "Yeni Mal Girisine Hazir")


    End Sub
End Class
