''' <summary>
''' Builds and saves a meal sheet. Person counts per meal are typed into DataGridView5 and summed
''' into Label11, Label12 and Label13, which Yemek_Sec checks before opening a meal picker.
''' Ingredients from the pickers go through Malzeme_Ekle, which merges them per material code in
''' DataGridView1, costs them with Maliyet_Bul and then locks the counts. Button8 draws stock lot by
''' lot and writes everything under one time-based code. It sets Kayit_Yapildimi, which blocks
''' further meals and a second save until Temizle resets the form.
''' </summary>
Public Class Form17
    ''' <summary>
    ''' Set only after a completed save in Button8 and cleared by Temizle; while True, Yemek_Sec and
    ''' Button8 refuse to act.
    ''' </summary>
    Public Kayit_Yapildimi As Boolean

    ''' <summary>
    ''' Resets the form for a new sheet and returns 1. It is the only place in this class that makes
    ''' DataGridView5 editable again after Malzeme_Ekle has locked it.
    ''' </summary>
    Public Function Temizle()
        TextBox2.Text = ""
        Label11.Text = "0"
        Label12.Text = "0"
        Label13.Text = "0"
        Kayit_Yapildimi = False
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        DataGridView5.Rows.Clear()
        DataGridView5.ReadOnly = False
        Return 1
    End Function

    ''' <summary>
    ''' Sums columns 1, 2 and 3 of every committed row of DataGridView5 into Label11, Label12 and
    ''' Label13, skipping the grid's new row. Val turns empty or non-numeric cells into 0, and
    ''' fractions are rounded when stored in the Integer totals. Example: rows (40, 50, 30) and (10,
    ''' 0, 20) give 50, 50 and 50.
    ''' </summary>
    Public Function Kisi_Topla()
        Dim sayac, Sabah, Ogle, Aksam As Integer
        For sayac = 0 To DataGridView5.Rows.Count - 1
            If Not DataGridView5.Rows(sayac).IsNewRow Then
                Sabah = Sabah + Val(DataGridView5.Rows(sayac).Cells(1).Value)
                Ogle = Ogle + Val(DataGridView5.Rows(sayac).Cells(2).Value)
                Aksam = Aksam + Val(DataGridView5.Rows(sayac).Cells(3).Value)
            End If
        Next
        Label11.Text = Sabah
        Label12.Text = Ogle
        Label13.Text = Aksam
        Return 1
    End Function

    'Form28.Hesapla ile ayni maliyet: Kurum yontemi "1" ise agirlikli ortalama, degilse en eski girisden baslayarak (SIRALI)
    Public Function Maliyet_Bul(ByVal Stok_Kodu As String, ByVal Cikilacak_Miktar As Decimal) As Decimal
        Dim Satirdaki_Malzeme_Miktari, Birim_Fiyatı, Maliyet, Kalan_Miktar, Kalan_Miktar_Toplami, Giren_Toplami As Decimal
        Dim D As Boolean
        Dim sayac As Integer
        ' Loads the material's lot rows and sorts the bound grid by column 1 ascending. The
        ' sequential branch consumes rows in that order, and Button8 sorts the same way, so the
        ' lots that are costed match the lots that are drawn.
        Stok_dokumTableAdapter.Malzeme_Koduna_Gore_Bul(Vt01DataSet.stok_dokum, Trim(Stok_Kodu))
        Stok_dokumDataGridView.Sort(Stok_dokumDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        Maliyet = 0
        ' With no lot rows or nothing to take, the cost is 0. This also keeps the sequential loop
        ' from reading row 0 of an empty grid.
        If Stok_dokumDataGridView.Rows.Count = 0 Or Cikilacak_Miktar = 0 Then Return 0
        If Trim(Form1.KurumDataGridView.Rows(0).Cells(3).Value) = "1" Then 'Agirlikli Ortalama
            ' Weighted average of the lots' current quantities (column 7) at their prices (column
            ' 8), scaled by the requested amount. Example: lots of 10 at 2 and 30 at 4 give 140 /
            ' 40 = 3.5, so 8 units cost 28. If all quantities are 0, the cost stays 0.
            For sayac = 0 To Stok_dokumDataGridView.Rows.Count - 1
                Satirdaki_Malzeme_Miktari = Stok_dokumDataGridView.Rows(sayac).Cells(7).Value
                Birim_Fiyatı = Stok_dokumDataGridView.Rows(sayac).Cells(8).Value
                Kalan_Miktar_Toplami = Kalan_Miktar_Toplami + (Satirdaki_Malzeme_Miktari * Birim_Fiyatı)
                Giren_Toplami = Giren_Toplami + Satirdaki_Malzeme_Miktari
            Next
            If Giren_Toplami > 0 Then Maliyet = Kalan_Miktar_Toplami / Giren_Toplami
            Maliyet = Maliyet * Cikilacak_Miktar
        Else 'SIRALI
            ' Takes lots in order until the remainder fits in one lot, charging each lot at its
            ' own price. Example: 15 units from lots of 10 at 2 and 30 at 4 cost 10*2 + 5*4 = 40.
            ' A lot with quantity 0 adds nothing and leaves the remainder unchanged.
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
        Return Maliyet
    End Function

    'Form20 ve Form22 her yemek malzemesi icin cagirir. False donerse yemek tabelaya eklenmez.
    Public Function Malzeme_Ekle(ByVal Malzeme_Adi As String, ByVal Malzeme_Kodu As String, ByVal Ogun As String, ByVal Kisi_Basi_Miktar As Decimal) As Boolean
        Dim Kisi, Adet, Ambardaki, Cikis, Kisi_Basi, Maliyet As Decimal
        Dim sayac As Integer
        Dim Satir As Integer = -1
        ' Any meal code other than S, O or A leaves Kisi at 0. Then Adet is 0, and the ingredient
        ' is accepted without touching the list.
        If Ogun = "S" Then Kisi = Val(Label11.Text)
        If Ogun = "O" Then Kisi = Val(Label12.Text)
        If Ogun = "A" Then Kisi = Val(Label13.Text)
        ' Adet is the amount this meal adds. Example: 0.15 per person for 120 people gives 18.
        Adet = Kisi_Basi_Miktar * Kisi
        If Adet = 0 Then Return True

        ' A code missing from the materials table rejects the meal. Otherwise column 9 of the
        ' found row is the stock figure the request is checked against.
        MalzemelerTableAdapter.Koda_Gore_Bul(Vt01DataSet.malzemeler, Trim(Malzeme_Kodu))
        If MalzemelerDataGridView.Rows.Count = 0 Then
            MsgBox("          " & Malzeme_Adi & " Adli Malzeme Sisteme Kayitli Malzemeler Listesinde Bulunamamistir.", vbOKOnly, "Malzeme Bulunamadi")
            Return False
        End If
        Ambardaki = MalzemelerDataGridView.Rows(0).Cells(9).Value

        ' Looks for an existing line with the same code so that repeated ingredients across meals
        ' merge into one row. If several lines match, the last one is used.
        For sayac = 0 To DataGridView1.Rows.Count - 1
            If Trim(DataGridView1.Rows(sayac).Cells(0).Value) = Trim(Malzeme_Kodu) Then Satir = sayac
        Next
        If Satir >= 0 Then
            Cikis = DataGridView1.Rows(Satir).Cells(2).Value
            Kisi_Basi = DataGridView1.Rows(Satir).Cells(6).Value
        End If
        ' The check uses the running total for the material, so two meals that each fit alone can
        ' still be refused together. Example: stock 30, with 18 already taken, adding 18 gives 36
        ' > 30, and the meal is rejected with no change.
        If Cikis + Adet > Ambardaki Then
            MsgBox("          Ambarinizda Bulunan Miktardan Daha Fazla Cikis Yapamazsiniz." & vbCr & vbCr & "          " & Malzeme_Adi, vbOKOnly, "DIKKAT")
            Return False
        End If

        Cikis = Cikis + Adet
        ' The per-person amount is summed over every meal that used this material, whichever meal
        ' it was.
        Kisi_Basi = Kisi_Basi + Kisi_Basi_Miktar
        ' Cost is recomputed for the whole accumulated quantity rather than the increment, so
        ' column 4 always prices all of Cikis.
        Maliyet = Maliyet_Bul(Malzeme_Kodu, Cikis)
        ' A row is added only when no line matched; Rows.Add returns its index for the writes
        ' below.
        If Satir < 0 Then Satir = DataGridView1.Rows.Add(Trim(Malzeme_Kodu), Malzeme_Adi)
        DataGridView1.Rows(Satir).Cells(2).Value = FormatNumber(CDbl(Cikis), 3)
        DataGridView1.Rows(Satir).Cells(3).Value = Trim(MalzemelerDataGridView.Rows(0).Cells(3).Value)
        DataGridView1.Rows(Satir).Cells(4).Value = FormatNumber(CDbl(Maliyet), 2)
        DataGridView1.Rows(Satir).Cells(5).Value = FormatNumber(CDbl(Ambardaki - Cikis), 3)
        DataGridView1.Rows(Satir).Cells(6).Value = FormatNumber(CDbl(Kisi_Basi), 3)
        ' Per-person cost is the per-person amount times the average cost per unit. Example: 0.15
        ' per person, with 18 taken for a cost of 54, gives 0.15 * 54 / 18 = 0.45.
        DataGridView1.Rows(Satir).Cells(7).Value = FormatNumber(CDbl(Kisi_Basi * Maliyet / Cikis), 6)
        'malzemeler kisi sayilarina gore hesaplandi, kisi sayilari artik degistirilemez
        DataGridView5.ReadOnly = True
        Return True
    End Function

    Private Sub Form17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
        ' Fills the signature fields from cells 9, 8, 6, 5 and 10 of row 0 of
        ' Form1.KurumDataGridView, the same record Form2 edits; TextBox2 is left for the user.
        TextBox1.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(9).Value)
        TextBox3.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(8).Value)
        TextBox4.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(6).Value)
        TextBox5.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(5).Value)
        TextBox6.Text = Trim(Form1.KurumDataGridView.Rows(0).Cells(10).Value)
        Temizle()
    End Sub

    ''' <summary>
    ''' Any count edit, and any row removal, recomputes the three totals that Malzeme_Ekle
    ''' multiplies by.
    ''' </summary>
    Private Sub DataGridView5_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellValueChanged
        Kisi_Topla()
    End Sub

    Private Sub DataGridView5_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView5.RowsRemoved
        Kisi_Topla()
    End Sub

    ''' <summary>
    ''' Two guards come before a meal picker opens: the sheet must not be saved yet, and the meal's
    ''' person total must be nonzero, because Malzeme_Ekle would otherwise compute zero quantities.
    ''' Menuden picks Form22 over Form20, and the meal code is handed over through the picker's
    ''' Label1.
    ''' </summary>
    Private Sub Yemek_Sec(ByVal Ogun As String, ByVal Kisi As String, ByVal Menuden As Boolean)
        If Kayit_Yapildimi = True Then
            MsgBox("          Yemek Tabelasinin Kaydi Yapildiktan Sonra Herhangi Bir Yemek Ekleme Islemi Yapilamaz", vbOKOnly, "Islem Yapilamiyor")
            Exit Sub
        End If
        If Val(Kisi) = 0 Then
            MsgBox("          Yemek Eklemeden Once Bu Ogun Icin Kisi Sayilarini Giriniz.", vbOKOnly, "Kisi Sayisi Yok")
            Exit Sub
        End If
        If Menuden = True Then
            Form22.Label1.Text = Ogun
            Form22.ShowDialog()
        Else
            Form20.Label1.Text = Ogun
            Form20.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Buttons 1 to 6 pair each meal code with its total label. Odd-numbered buttons open Form20
    ''' and even-numbered ones open Form22.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Yemek_Sec("S", Label11.Text, False)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Yemek_Sec("S", Label11.Text, True)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Yemek_Sec("O", Label12.Text, False)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Yemek_Sec("O", Label12.Text, True)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Yemek_Sec("A", Label13.Text, False)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Yemek_Sec("A", Label13.Text, True)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Temizle()
        MsgBox("          Ekraniniz Yeni Yemek Tabelasi Icin Hazirdir.", vbOKOnly, "Yeni Tabela Hazir")
    End Sub

    ''' <summary>
    ''' Saves after three checks: no prior save, at least one meal, and user confirmation. For each
    ''' material line it draws the quantity from the lots, lowers the material's stock total and
    ''' stores the line. It then stores the meals, the person counts and the signature fields, all
    ''' under one Tabela_Kodu.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim Satir_Dokumu, Tabela_Kodu, Gonderilen_Stok_Kodu As String
        Dim Toplam_Stoktan_Dusulecek_Miktar, Eldeki_Miktar, Kullanilan_Miktar As Decimal
        Dim Toplam_Miktar, Cikilacak_Miktar, Yeni_Ilgili_Stok_Miktari, Mevcut_Miktar As Decimal
        Dim Kayit_No, Sayac As Integer
        Dim t As Boolean

        If Kayit_Yapildimi = True Then
            MsgBox("          Su An Ekranda Gorulen Yemek Tabelasinin Kaydi ZATEN YAPILMIS DURUMDA!. Mukerrer Kayit Islemini Onlemek Icin Kayit Isleminizi GERCEKLESTIREMIYORUZ!! Baska Tabela Kaydi Yapacaksaniz (TEMIZLE - YENI TABELA) Butonuna Basiniz.", vbOKOnly, "KAYIT ZATEN YAPILMIS")
            Exit Sub
        End If
        If DataGridView2.Rows.Count + DataGridView3.Rows.Count + DataGridView4.Rows.Count = 0 Then
            MsgBox("          Yemek Tabelaniz Icin Hicbir Yemek Secmemissiniz.", vbOKOnly, "Yemek Yok")
            Exit Sub
        End If

        If MsgBox("          Hazirladiginiz Tabela Dogrultusunda Malzeme Cikisiniz Yapilacaktir. Lutfen Kontrol Edin. Eger Hicbir Hata Yoksa (Evet) Butonuna Basarak Isleminizi Tamamlayabilirsiniz." & vbCr & vbCr & "NOT: Tabelaniz Kaydedildikten Sonra Uzerinde Hicbir Degisiklik Yapilamaz, Sadece Tum Tabela Sistemden Silinebilir." & vbCr & vbCr & "          KAYIT ISLEMINI ONAYLIYOR MUSUNUZ?", vbYesNo, "KAYIT ONAYI") = MsgBoxResult.No Then Exit Sub

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        'Tabela icin tarih ve saatten bir kod olusturalim
        Tabela_Kodu = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond

        ' Tabela_Kodu joins the current date and time parts with no separators or padding. Every
        ' row written below carries it.
        For Kayit_No = 0 To DataGridView1.Rows.Count - 1
            Gonderilen_Stok_Kodu = Trim(DataGridView1.Rows(Kayit_No).Cells(0).Value)
            Toplam_Miktar = DataGridView1.Rows(Kayit_No).Cells(2).Value
            ' Cikilacak_Miktar keeps the full amount for the stock-total update after the loop,
            ' because Toplam_Miktar shrinks as lots are consumed.
            Cikilacak_Miktar = Toplam_Miktar

            Stok_dokumTableAdapter.Malzeme_Koduna_Gore_Bul(Vt01DataSet.stok_dokum, Gonderilen_Stok_Kodu)
            Stok_dokumDataGridView.Sort(Stok_dokumDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

            t = False
            Sayac = 0
            ' Draws from lots in the order Maliyet_Bul costed them. A lot that covers the
            ' remainder is reduced by it and ends the loop. A smaller, nonempty lot is emptied and
            ' the remainder shrinks, and empty lots are skipped. Column 6 accumulates the used
            ' amount and column 7 keeps what is left. Column 9 identifies the lot for Ekle_Cikar,
            ' and each draw is recorded per lot. Example: taking 15 from lots of 10 and 30 leaves
            ' them at 0 and 25, with used raised by 10 and 5.
            Do While t = False
                Mevcut_Miktar = Stok_dokumDataGridView.Rows(Sayac).Cells(7).Value
                Eldeki_Miktar = Stok_dokumDataGridView.Rows(Sayac).Cells(6).Value
                Satir_Dokumu = Trim(Stok_dokumDataGridView.Rows(Sayac).Cells(9).Value)

                If Mevcut_Miktar >= Toplam_Miktar Then
                    Yeni_Ilgili_Stok_Miktari = Mevcut_Miktar - Toplam_Miktar
                    Kullanilan_Miktar = Eldeki_Miktar + Toplam_Miktar
                    Stok_dokumTableAdapter.Ekle_Cikar(FormatNumber(CDbl(Kullanilan_Miktar), 3), FormatNumber(CDbl(Yeni_Ilgili_Stok_Miktari), 3), Satir_Dokumu)
                    Tabela_stoka_eklenecekTableAdapter.Insert(Tabela_Kodu, Satir_Dokumu, FormatNumber(CDbl(Toplam_Miktar), 3))
                    t = True
                ElseIf Mevcut_Miktar > 0 Then
                    Yeni_Ilgili_Stok_Miktari = 0
                    Kullanilan_Miktar = Eldeki_Miktar + Mevcut_Miktar
                    Stok_dokumTableAdapter.Ekle_Cikar(FormatNumber(CDbl(Kullanilan_Miktar), 3), FormatNumber(CDbl(Yeni_Ilgili_Stok_Miktari), 3), Satir_Dokumu)
                    Tabela_stoka_eklenecekTableAdapter.Insert(Tabela_Kodu, Satir_Dokumu, FormatNumber(CDbl(Mevcut_Miktar), 3))
                    Toplam_Miktar = Toplam_Miktar - Mevcut_Miktar
                End If
                Sayac = Sayac + 1
            Loop

            'ambarda ki toplam malzemenin miktarini azaltalım
            MalzemelerTableAdapter.Koda_Gore_Bul(Vt01DataSet.malzemeler, Gonderilen_Stok_Kodu)
            ' Column 9 of the material row is its stock total, lowered by the full original
            ' amount. Example: 50 less 15 leaves 35.
            If MalzemelerDataGridView.Rows.Count > 0 Then
                Toplam_Stoktan_Dusulecek_Miktar = MalzemelerDataGridView.Rows(0).Cells(9).Value
                Toplam_Stoktan_Dusulecek_Miktar = Toplam_Stoktan_Dusulecek_Miktar - Cikilacak_Miktar
                MalzemelerTableAdapter.Miktar_Guncelle(FormatNumber(CDbl(Toplam_Stoktan_Dusulecek_Miktar), 3), Gonderilen_Stok_Kodu)
            End If

            'tabela_kodu, malzeme_kodu, malzeme_adi, cikis_miktari, birimi, toplam_tutar, ambarda_kalan, kisi_basi_miktar, kisi_basi_tutar
            Tabela_malzemelerTableAdapter.Insert(Tabela_Kodu, Trim(DataGridView1.Rows(Kayit_No).Cells(0).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(1).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(2).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(3).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(4).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(5).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(6).Value), Trim(DataGridView1.Rows(Kayit_No).Cells(7).Value))
        Next

        For Kayit_No = 0 To DataGridView2.Rows.Count - 1
            Tabela_yemeklerTableAdapter.Insert(Tabela_Kodu, Trim(DataGridView2.Rows(Kayit_No).Cells(0).Value), "S")
        Next
        For Kayit_No = 0 To DataGridView3.Rows.Count - 1
            Tabela_yemeklerTableAdapter.Insert(Tabela_Kodu, Trim(DataGridView3.Rows(Kayit_No).Cells(0).Value), "O")
        Next
        For Kayit_No = 0 To DataGridView4.Rows.Count - 1
            Tabela_yemeklerTableAdapter.Insert(Tabela_Kodu, Trim(DataGridView4.Rows(Kayit_No).Cells(0).Value), "A")
        Next
        ' Only committed rows of DataGridView5 are stored, and Val stores empty count cells as 0.
        For Kayit_No = 0 To DataGridView5.Rows.Count - 1
            If Not DataGridView5.Rows(Kayit_No).IsNewRow Then
                Tabela_kisi_sayilariTableAdapter.Insert(Tabela_Kodu, Trim(DataGridView5.Rows(Kayit_No).Cells(0).Value), Val(DataGridView5.Rows(Kayit_No).Cells(1).Value), Val(DataGridView5.Rows(Kayit_No).Cells(2).Value), Val(DataGridView5.Rows(Kayit_No).Cells(3).Value))
            End If
        Next
        'tabela_kodu, tarih, asci, nobetci, tahakuk, mudur_yrd, mudur, mutemet
        Tabela_kisilerTableAdapter.Insert(Tabela_Kodu, CDate(DateTimePicker1.Text), Trim(TextBox1.Text), Trim(TextBox2.Text), Trim(TextBox3.Text), Trim(TextBox4.Text), Trim(TextBox5.Text), Trim(TextBox6.Text))

        ExcelBekle.Visible = False
        ' Set last, so the guards in Yemek_Sec and this handler block only after every insert has
        ' run.
        Kayit_Yapildimi = True
        MsgBox("          Yemek Tabelaniz Basariyla Kaydedildi.", vbOKOnly, "Kayit Basarili")
    End Sub

End Class
