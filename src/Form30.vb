''' <summary>
''' Screen for one issued exit slip. Secilen_Muzekkere_Kodu is the slip key used by delete, and an
''' empty value disables export and delete.
''' </summary>
Public Class Form30
    Public Secilen_Muzekkere_Kodu As String

    ''' <summary>
    ''' This always returns 1. Clearing Secilen_Muzekkere_Kodu makes both export and delete stop
    ''' until a slip is loaded again.
    ''' </summary>
    Public Function Temizle()                    'formun baslangic durumuna geri dondurmek icin kullanilan fonksiyon
        DataGridView1.Rows.Clear()
        DataGridView6.Rows.Clear()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox8.Text = ""
        Firma_koduTextBox.Text = ""
        TextBox7.Text = ""
        Secilen_Muzekkere_Kodu = ""
        Label8.Text = ""
        Return 1
    End Function

    Private Sub Form30_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
        Temizle()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Anyone not shown as "Yonetici" needs a row back from YetkiBul, and zero rows means no
        ' right.
        If Trim(Form1.Label8.Text) <> "Yonetici" Then      'kullanici giris formunda "Yonetici" harici bir kisi giris yapmissa bu yapilan kontroller gecerli olacak
            Form1.YetkiBul(19)                             'yetkiler tablosunun sadece ilgili gelen satirini icerige getiriyor
            If Form1.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ambar Cikis Pusulasi Goruntuleme Yetkiniz Yoktur.", 0 + 0 + 0, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form31.ShowDialog()                                  'pusula arama formu goruntuleniyor
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim i, j As Integer
        Dim xls, xlk As Object
        Dim j_1 As Object

        If DataGridView1.Rows.Count = 0 Then Exit Sub            'listede hic malzeme gozukmuyorsa islem yapma
        ' Unlike delete, this check does not trim, so a blank-only code still passes.
        If Secilen_Muzekkere_Kodu = "" Then Exit Sub

        ' Rows 1-6 hold the institution name, the title, the date and document number, and the
        ' column headers.
        j = 7                                         'malzemeler excelde hangi satirdan baslayacak ise o atanir
        ExcelBekle.Visible = True
        ' The repaint is forced because the work below runs on the UI thread and would otherwise
        ' block the label from drawing.
        ExcelBekle.Refresh()

        xls = CreateObject("Excel.Application")       'excel nesnesi olusturuluyor
        xlk = xls.Workbooks.Add                       'excel nesnesinin icine workbook ekleniyor
        j_1 = xlk.Worksheets(1)                       'workbook un ilk worksheet i aliniyor

        xls.Columns("A").columnwidth = 23             'sutun genislikleri dosya acildiginda goruntulendiginde yazilarin tam gorunmesi icin ayarlaniyor
        xls.Columns("B").columnwidth = 12
        xls.Columns("C").columnwidth = 12
        xls.Columns("D").columnwidth = 12
        xls.Columns("E").columnwidth = 17

        xls.Cells(2, 1).horizontalAlignment = 3      'excel de hucreler yazilarin hizalamasi ayarlaniyor

        xls.Range(xls.Cells(2, 1), xls.Cells(2, 5)).Merge()  'excel de hucreler birlestiriliyor
        xls.Cells(2, 1).Font.Bold = True                     'excel de hucrelere yazilacak yazinin kalin olup olmamasi ayarlaniyor
        ' This needs at least one row in Form1.KurumDataGridView.
        xls.Cells(2, 1).Value = Form1.KurumDataGridView.Rows(0).Cells(0).Value  'excel hucrelerine veri yaziliyor


        xls.Cells(3, 1).horizontalAlignment = 3
        xls.Range(xls.Cells(3, 1), xls.Cells(3, 5)).Merge()
        xls.Cells(3, 1).Font.Bold = True
        xls.Cells(3, 1).Value = "AMBAR ÇIKIŞ PUSULASI"

        xls.Cells(5, 1).Value = "TARİH: " & TextBox8.Text

        xls.Cells(5, 5).Value = "BELGE NO: " & Trim(TextBox2.Text)

        xls.Cells(5, 2).horizontalAlignment = 3
        xls.Range(xls.Cells(5, 2), xls.Cells(5, 4)).Merge()
        xls.Cells(5, 2).Value = "(İaşe Maddelerine Mahsustur)"

        xls.Cells(6, 1).Value = "CİNSİ"

        xls.Cells(6, 2).Value = "MİKTARI"

        xls.Cells(6, 3).Value = "FİYATI"

        xls.Cells(6, 4).Value = "TUTARI"

        xls.Cells(6, 5).Value = "NOT"

        For i = 0 To DataGridView1.Rows.Count - 1           'ambardan cikilmak istenen tum malzemeler excel' e yaziliyor
            xls.Cells(j, 1).Value = Trim(DataGridView1.Rows(i).Cells(1).Value)          'excel hucresine veri ekleniyor

            ' The text format is set before the value so Excel keeps quantities and prices exactly
            ' as shown and does not convert them.
            xls.Cells(j, 2).NumberFormat = "@"                  'excel hucre tipi degistiriliyor
            xls.Cells(j, 2).Value = Trim(DataGridView1.Rows(i).Cells(4).Value)

            xls.Cells(j, 3).NumberFormat = "@"
            xls.Cells(j, 3).Value = Trim(DataGridView1.Rows(i).Cells(5).Value)

            xls.Cells(j, 4).NumberFormat = "@"
            xls.Cells(j, 4).Value = Trim(DataGridView1.Rows(i).Cells(6).Value)

            xls.Cells(j, 5).WrapText = True                     'excel de yazilar hucrenin genisligini geciyorsa alt satira gecmesi ayarlaniyor
            xls.Cells(j, 5).Value = Trim(DataGridView1.Rows(i).Cells(7).Value)
            j += 1
        Next

        ' The border runs from the header row 6 to the last item row. Example: 3 items fill rows
        ' 7-9, the total goes on row 10, the statement on 11, MÜDÜR on 14 and the name on 15.
        xls.Range(xls.Cells(6, 1), xls.Cells(j - 1, 5)).Select()  'altti cikti bulunan basliklar ve malzemelerin olusturdugu alan seciliyor
        xls.Selection.Borders.Color = 0L

        xls.Cells(j, 1).Value = "TOPLAM TUTAR "
        xls.Cells(j, 4).Value = TextBox7.Text
        j += 1

        xls.Cells(j, 1).Value = "Yukarıda Yazılı İaşe Maddeleri Ambardan Çıkarılarak Aşçıya Teslim ve Kazana Konulmuştur. " & Today.Date
        xls.Cells(j + 3, 1).Value = "MÜDÜR"
        xls.Cells(j + 4, 1).Value = Trim(Label8.Text)

        ExcelBekle.Visible = False

        xls.Visible = True                                   'excel alanı goruntuleniyor
        GC.Collect()                                         'hafizada olusturulan excel nesnesi yok ediliyor
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Len(Trim(Secilen_Muzekkere_Kodu)) = 0 Then    'herhangi bir pusula secilmemisse islem yapma
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()


        Dim stok_dokum_kodu, aranan As String
        Dim aranan_miktar, aranacak_miktar As Decimal
        Dim i As Integer

        Dim ambardaki_miktar, girisdeki_toplam_miktar As Decimal

        aranan = ""                  'silinmek istenen pusulada hangi malzemelerin kullanildigi varsa sistemde gecmis bir alma islemi var mi? kontrol ediliyor.

        ' Items whose code is no longer in malzemeler are collected by name. The user may still go
        ' on, but those items get no stock back.
        For i = 0 To DataGridView1.Rows.Count - 1           'malzemeler tablosuna bak, bu malzemeyi bul, Aranan stringine malzemenin girilir.
            MalzemelerTableAdapter.Koda_Gore_Bul(Vt01DataSet.malzemeler, Trim(DataGridView1.Rows(i).Cells(0).Value))
            ' The hidden grids show only the latest Fill result, because ClearBeforeFill is on and
            ' user-added rows are off. Zero rows means the code was not found.
            If MalzemelerDataGridView.Rows.Count = 0 Then
                aranan = aranan & "-" & Trim(DataGridView1.Rows(i).Cells(1).Value)
            End If
        Next

        If aranan <> "" Then                                  'malzemeler tablosunda bu malzemelerin varligina dair bir sonus bulunmadi
            If MsgBox("          Ambar Cikis Pusulanizin Olusturulmasinda Kullanilan ve Ambardan Cikisi Yapilmis Olan " & aranan & " Isimli Malzeme(ler), Sisteme Kayitli Malzemeler Listesinde Bulunamamistir. Bu Malzemeler, Malzemeler Listenizden Silinmis Olabilir." & vbCr & _
               vbCr & "          Silme Islemine Devam Etmeniz Durumunda Cikis Pusulaniz Sistemden Silinir Ancak Yukarida Adi Gecen Malzeme(ler) Sistemden Silindigi Icin Ambara Iade EDILEMEZ! Ambar Hesaplarinizda Karisiklik Yasamamaniz Icin Bu Pusulayi Silmeniz Onerilmez!." & vbCr & _
               vbCr & "          Yine De Devam Edip Silme Islemini Onayliyor Musunuz?", 4 + 0 + 0, "Malzeme(ler) Sistemde Bulunamadi") = vbNo Then
                ExcelBekle.Visible = False
                Exit Sub
            End If
        End If

        aranan = ""                                          'pusula olusturulurken kullanilan her malzeme icin maal girmek suretiyle stogu artmis
        If DataGridView6.Rows.Count > 0 Then                 've daha sonra bu pusula kullanilmak suretiyle ambardan cikis yapilmis olabilir
            For i = 0 To DataGridView6.Rows.Count - 1        'butun bu malzemelere tekrar bakiliyor. eger malzemenin giris kaydi yoksa silme yapilmasi durumunda
                ' Every lot row the slip drew from must still exist. One missing row blocks
                ' deletion with no override, and the loop keeps going after a miss.
                Stok_dokumTableAdapter.Dokum_Koduna_Gore_Bul(Vt01DataSet.stok_dokum, Trim(DataGridView6.Rows(i).Cells(0).Value))
                If Stok_dokumDataGridView.Rows.Count = 0 Then
                    aranan = "stok_dokum_yok"
                End If
            Next
        End If

        If aranan <> "" Then                        'bu durum gecerliyse artik pusulayi silmek imkansizdir
            MsgBox("          Cikis Pusulanizin Olusturulmasinda Kullanilan ve Ambardan Cikisi Yapilmis Olan Malzemelerin Ambara Giris Kayitlari Silinmistir. Bu Malzemeler, Cikis Pusulanizin Silinmesi Durumunda Ambara ve Firmadan Alinan Malzemeler Bolumune Idade Edilmelidir. Ancak Malzemenin Sisteme Giris Bilgileri Silindigi Icin Pusulanizin Silinmesi Mumkun Degildir. Pusulanizin Silinmesi Durumunda Ambar ve Hesaplarda Buyuk Tutarsizliklar Olusabilir." _
                    , 0 + 0 + 0, "Malzeme Girisleri Sistemde Bulunamadi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' The found-data checks run before this permission check, so their messages can reach a
        ' user who has no delete right.
        If Trim(Form1.Label8.Text) <> "Yonetici" Then      'kullanici giris formunda "Yonetici" harici bir kisi giris yapmissa bu yapilan kontroller gecerli olacak
            Form1.YetkiBul(18)                             'yetkiler tablosunun sadece ilgili gelen satirini icerige getiriyor
            If Form1.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ambar Cikis Pusulasi Silme Yetkiniz Yoktur.", 0 + 0 + 0, "Yetki Kisitlamasi")
                ExcelBekle.Visible = False
                Exit Sub
            End If
        End If

        ' Nothing has been written yet. Every exit above only hides the wait label.
        If MsgBox("          Tum Kontroller Yapildi ve Cikis Pusulaniz Silinmeye Hazirdir. Bu Pusulayi Silmeniz Durumunda, Pusulanizin Hazirlanmasinda Kullanilan Tum Malzemeler Ambara Iade Edilecek ve Cikis Pusulasi Bilgileri Kalici Olarak Sistemden Kaldirilacaktir." & vbCr & _
                  vbCr & "          Devam Edip Silme Islemini Onayliyor Musunuz?", 4 + 0 + 0, "Silme Onayi") = vbNo Then
            ExcelBekle.Visible = False
            Exit Sub
        End If

        If DataGridView1.Rows.Count > 0 Then
            For i = 0 To DataGridView1.Rows.Count - 1
                aranacak_miktar = DataGridView1.Rows(i).Cells(4).Value
                MalzemelerTableAdapter.Koda_Gore_Bul(Vt01DataSet.malzemeler, Trim(DataGridView1.Rows(i).Cells(0).Value))

                ambardaki_miktar = 0
                ' Items confirmed as missing at the first check are skipped here, so their
                ' quantity is never returned.
                If MalzemelerDataGridView.Rows.Count > 0 Then
                    ambardaki_miktar = MalzemelerDataGridView.Rows(0).Cells(2).Value
                    ' Column 2 of the lookup grid is ambardaki_miktar, and the issued amount (slip
                    ' column 4) is added back to it. Example: 12.500 in stock plus 2.250 issued
                    ' gives 14.750, sent with three decimals.
                    MalzemelerTableAdapter.Miktar_Guncelle(FormatNumber(CDbl(ambardaki_miktar + aranacak_miktar), 3), Trim(DataGridView1.Rows(i).Cells(0).Value))
                End If
            Next
        End If

        If DataGridView6.Rows.Count > 0 Then
            For i = 0 To DataGridView6.Rows.Count - 1
                stok_dokum_kodu = Trim(DataGridView6.Rows(i).Cells(0).Value)
                aranacak_miktar = DataGridView6.Rows(i).Cells(1).Value

                Stok_dokumTableAdapter.Dokum_Koduna_Gore_Bul(Vt01DataSet.stok_dokum, stok_dokum_kodu)

                girisdeki_toplam_miktar = 0
                aranan_miktar = 0
                If Stok_dokumDataGridView.Rows.Count > 0 Then
                    girisdeki_toplam_miktar = Stok_dokumDataGridView.Rows(0).Cells(5).Value
                    aranan_miktar = Stok_dokumDataGridView.Rows(0).Cells(4).Value
                    ' Lot columns are 4 = harcanan_miktar and 5 = kalan_miktar, so spent goes down
                    ' and remaining goes up by the returned amount. Example: spent 10, remaining
                    ' 5, returning 3 gives spent 7, remaining 8.
                    Stok_dokumTableAdapter.Ekle_Cikar(FormatNumber(CDbl(aranan_miktar - aranacak_miktar), 3), FormatNumber(CDbl(girisdeki_toplam_miktar + aranacak_miktar), 3), stok_dokum_kodu)
                End If
            Next
        End If


        ' The slip records go last, so any block or cancel above leaves the slip and stock
        ' untouched.
        Pusula_bilgilerTableAdapter.Sil(Secilen_Muzekkere_Kodu)       'dusulmesi uygun tum malzemelerin miktari dondukten sonra pusulayi sistemden silmek icin kullanilan sorgular adlandirilmisti
        Pusula_malzemelerTableAdapter.Sil(Secilen_Muzekkere_Kodu)
        Pusula_stoka_eklenecekTableAdapter.Sil(Secilen_Muzekkere_Kodu)

        Temizle()
        ExcelBekle.Visible = False
        MsgBox("          Cikis Pusulaniz Basariyla Sistemden Silindi", 0 + 0 + 0, "Islem Basarili")
    End Sub

End Class
