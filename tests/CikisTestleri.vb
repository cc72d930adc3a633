''' <summary>
''' Drives the issue and print forms opened from Form12 and checks both the Excel sheets they write
''' and the stock they change. Hazirla seeds one supplier and material M1 with 10 in store, split
''' into lots g1M1 (4 at 2.00) and g2M1 (6 at 3.00). Stok reads the store quantity followed by each
''' lot's remainder, so a fresh setup reads {10, 4, 6}, and the tests compare it before and after
''' saving and deleting. Excel captures the console while a print button runs and reads the sheet
''' whose path was printed last.
''' </summary>
Public Class CikisTestleri

    ' Yonetici; kurum "KURUM" (agirlikli ortalama, muduru "Mudur Bey"); Pirinc 10 KG: partiler 4 x 2.00 ve 6 x 3.00.
    Private Sub Hazirla()
        YeniVeritabani()
        Call New vt01DataSetTableAdapters.KurumTableAdapter().bilgi_guncelle("KURUM", "", "", "1", "Mudur Bey", "", "", "", "", "")
        Formlar.Form1.Show()
        Formlar.Form1.Label8.Text = "Yonetici"
        Call New vt01DataSetTableAdapters.firmalarTableAdapter().Insert("F1", "Alfa Gida", "", "", "", "", "", "", "", "", "", "", "", 0, 0, 0)
        ' The material starts with 10 in store, the sum of the two lots below.
        Call New vt01DataSetTableAdapters.malzemelerTableAdapter().Insert("M1", "Pirinc", "Gida", "KG", 0, 0, "", "", 10, 2, 0)
        Dim s As New vt01DataSetTableAdapters.stok_dokumTableAdapter
        ' g1 is dated a day before g2. The 6-unit exit later empties g1 and takes the remaining 2
        ' from g2, leaving lots 0 and 4.
        s.Insert("g1", Date.Today.AddDays(-2), "M1", "Pirinc", 2, 4, 0, 4, 2, "g1M1")
        s.Insert("g2", Date.Today.AddDays(-1), "M1", "Pirinc", 3, 6, 0, 6, 3, "g2M1")
    End Sub

    ' Pirinc'in ambardaki miktari ve partilerde kalanlar.
    Private Function Stok() As Decimal()
        Dim ds As New vt01DataSet
        Call New vt01DataSetTableAdapters.malzemelerTableAdapter().Koda_Gore_Bul(ds.malzemeler, "M1")
        Call New vt01DataSetTableAdapters.stok_dokumTableAdapter().Malzeme_Koduna_Gore_Bul(ds.stok_dokum, "M1")
        ' Ordering by dokum_kodu puts g1M1 before g2M1, giving {store, g1 remainder, g2
        ' remainder}.
        Return {CDec(ds.malzemeler.Rows(0)("ambardaki_miktar"))}.Concat(ds.stok_dokum.Rows.Cast(Of DataRow)().OrderBy(Function(r) r("dokum_kodu")).Select(Function(r) CDec(r("kalan_miktar")))).ToArray()
    End Function

    ' Eylemin actigi Excel sayfasi (stubs/Excel.vb'nin yazdigi CSV) satir satir.
    Private Function Excel(eylem As Action) As String()
        Dim cikti As New IO.StringWriter, eski = Console.Out
        ' Console.Out is put back in Finally so that a failing action doesn't leave later output
        ' captured.
        Console.SetOut(cikti)
        Try
            eylem()
        Finally
            Console.SetOut(eski)
        End Try
        ' The last line of the trimmed console output is taken as the sheet's file path; any
        ' earlier output is ignored.
        Return IO.File.ReadAllLines(cikti.ToString().Trim().Split(ControlChars.Lf).Last().Trim())
    End Function

    ' Form21: Form23'ten getirilen tabelanin yoklama fisi kisi sayilarini, toplamlari ve ortalamayi yazar.
    <Fact>
    Public Sub TabelaYoklamaFisiYazdirilir()
        Hazirla()
        Call New vt02DataSetTableAdapters.tabela_kisilerTableAdapter().Insert("T1", Date.Today, "", "", "", "Yrd Bey", "", "")
        Dim k As New vt02DataSetTableAdapters.tabela_kisi_sayilariTableAdapter
        ' Column totals are 50 + 10 = 60, 60 + 20 = 80 and 40 + 5 = 45. The average row shows 62,
        ' which is (60 + 80 + 45) / 3 = 61.67 rounded.
        k.Insert("T1", "Ogrenci", 50, 60, 40) : k.Insert("T1", "Personel", 10, 20, 5)
        Modal(Of Form12)(Sub() Formlar.Form12.ShowDialog(),
                         Sub(f12) Modal(Of Form21)(Sub() Tikla(f12.Button5),
                                                   Sub(f)
                                                       ' Form23 is the picker: Button3 there brings T1 into
                                                       ' Form21 before printing.
                                                       Modal(Of Form23)(Sub() Tikla(f.Button1), Sub(b) Tikla(b.Button3))
                                                       Dim sayfa = Excel(Sub() Tikla(f.Button7))
                                                       Assert.Equal("KURUM,,,", sayfa(1))
                                                       Assert.Equal({"Ogrenci,50,60,40", "Personel,10,20,5", "TOPLAM,60,80,45", "ORTALAMASI,62,,"}, sayfa.Skip(7).Take(4))
                                                       Assert.Equal(",,Yrd Bey,", sayfa.Last())
                                                   End Sub))
    End Sub

    ' Form26: Form24'un yazdigi bicimdeki muzekkere (6 Pirinc: 4 + 2) Form27'den getirilir, yazdirilir (teslim alan imzasi altinda) ve silinir.
    <Fact>
    Public Sub MuzekkereBulunurYazdirilirVeSilinir()
        Hazirla()
        ' Stock is set as the 6-unit exit leaves it: 4 in store, lot g1M1 empty and g2M1 at 4.
        Call New vt01DataSetTableAdapters.malzemelerTableAdapter().Miktar_Guncelle(4, "M1")
        Dim s As New vt01DataSetTableAdapters.stok_dokumTableAdapter
        s.Ekle_Cikar(4, 0, "g1M1") : s.Ekle_Cikar(2, 4, "g2M1")
        Call New vt02DataSetTableAdapters.muzekkere_bilgilerTableAdapter().Insert("MZ1", "Muessese", "Yer", "C1", "B1", Date.Today, "Ali", "S1")
        Call New vt02DataSetTableAdapters.muzekkere_malzemelerTableAdapter().Insert("MZ1", "M1", "Pirinc", "KG", 10, 6, 2.6D, 15.6D, "", 0)
        Dim e As New vt02DataSetTableAdapters.muzekkere_stoka_eklenecekTableAdapter
        ' These rows record which lots the muzekkere drew from and how much: 4 from g1M1 and 2
        ' from g2M1. Deleting it puts exactly these back, so Stok returns to {10, 4, 6}.
        e.Insert("MZ1", "g1M1", 4) : e.Insert("MZ1", "g2M1", 2)
        Modal(Of Form12)(Sub() Formlar.Form12.ShowDialog(),
                         Sub(f12) Modal(Of Form26)(Sub() Tikla(f12.Button7),
                                                   Sub(f)
                                                       Modal(Of Form27)(Sub() Tikla(f.Button1), Sub(b) Tikla(b.Button3))
                                                       ' 15.60 is the stored line total, 6 × 2.60.
                                                       Assert.Equal("15.60", f.TextBox7.Text)
                                                       Dim sayfa = Excel(Sub() Tikla(f.Button10))
                                                       Assert.Contains(sayfa, Function(r) r.StartsWith("Pirinc,,,KG,,10,6.00,,2.600000,15.6"))
                                                       Assert.Equal(",,,,,,,,Ali,", sayfa.Last())
                                                       Assert.StartsWith("Islem Basarili|", Mesajlar(Sub() Tikla(f.Button8)).Last())
                                                       Assert.Equal(0, f.DataGridView1.Rows.Count)
                                                   End Sub))
        Assert.Equal({10D, 4D, 6D}, Stok())
        Dim ds As New vt02DataSet
        Call New vt02DataSetTableAdapters.muzekkere_bilgilerTableAdapter().Fill(ds.muzekkere_bilgiler)
        Assert.Equal(0, ds.muzekkere_bilgiler.Rows.Count)
    End Sub

    ' Form28: stoktan fazlasi reddedilir ve maliyet sifirlanir; 6 Pirinc cikilir; pusula Form30'da Form31'den getirilir, yeniden yazdirilir ve silinir.
    <Fact>
    Public Sub CikisPusulasiOlusturulurBulunurVeSilinir()
        Hazirla()
        Modal(Of Form12)(Sub() Formlar.Form12.ShowDialog(),
                         Sub(f12)
                             Modal(Of Form28)(Sub() Tikla(f12.Button8),
                                              Sub(f)
                                                  Modal(Of Form29)(Sub() Tikla(f.Button3),
                                                                   Sub(p)
                                                                       p.MalzemelerDataGridView.Rows(0).Cells(0).Value = True
                                                                       Tikla(p.Button3)
                                                                   End Sub)
                                                  Dim satir = f.DataGridView1.Rows(0)
                                                  satir.Cells(4).Value = "4"
                                                  ' The message comes from the cell edit itself, with
                                                  ' no button. Since 11 exceeds the 10 in store, the
                                                  ' cell resets to "0.000" and the line and form
                                                  ' totals to "0.00".
                                                  Assert.Contains("Ambarinizda Bulunan Miktardan Daha Fazla Cikis Yapamazsiniz.", Mesajlar(Sub() satir.Cells(4).Value = "11").Single())
                                                  Assert.Equal({"0.00", "0.00"}, {satir.Cells(6).Value, f.TextBox7.Text})
                                                  Assert.Equal("0.000", satir.Cells(4).Value)
                                                  satir.Cells(4).Value = "6"
                                                  ' Six units cost 6 × 2.60 = 15.60, where 2.60 = (4 ×
                                                  ' 2.00 + 6 × 3.00) / 10. Quantity still comes out of
                                                  ' the lots oldest first, so g1 empties and g2 drops
                                                  ' to 4, while the store falls from 10 to 4.
                                                  Assert.Equal("15.60", f.TextBox7.Text)
                                                  f.TextBox2.Text = "P-1"
                                                  Assert.StartsWith("Kayit Basarili|", Mesajlar(Sub() Tikla(f.Button8)).Last())
                                              End Sub)
                             Assert.Equal({4D, 0D, 4D}, Stok())
                             Modal(Of Form30)(Sub() Tikla(f12.Button9),
                                              Sub(f)
                                                  Modal(Of Form31)(Sub() Tikla(f.Button1), Sub(b) Tikla(b.Button3))
                                                  Assert.Equal("P-1", f.TextBox2.Text)
                                                  Dim sayfa = Excel(Sub() Tikla(f.Button10))
                                                  ' Row 6 of the reprinted sheet carries quantity,
                                                  ' unit price and total in columns 1 to 3.
                                                  Assert.Equal({6D, 2.6D, 15.6D}, sayfa(6).Split(","c).Skip(1).Take(3).Select(Function(a) CDec(a)))
                                                  Assert.Equal("Mudur Bey,,,,", sayfa.Last())
                                                  Assert.StartsWith("Islem Basarili|", Mesajlar(Sub() Tikla(f.Button2)).Last())
                                              End Sub)
                         End Sub)
        ' Deleting the slip in Form30 returns the 6 units to the store and to the lots they came
        ' from.
        Assert.Equal({10D, 4D, 6D}, Stok())
    End Sub

    ' Form32 talep fisi (Form33) ve Form34 siparis fisi (Form35): secilen malzeme ve miktari Excel'e yazilir.
    <Fact>
    Public Sub TalepVeSiparisFisiYazdirilir()
        Hazirla()
        Modal(Of Form12)(Sub() Formlar.Form12.ShowDialog(),
                         Sub(f12)
                             Modal(Of Form32)(Sub() Tikla(f12.Button10),
                                              Sub(f)
                                                  Modal(Of Form33)(Sub() Tikla(f.Button3),
                                                                   Sub(p)
                                                                       p.MalzemelerDataGridView.Rows(0).Cells(0).Value = True
                                                                       Tikla(p.Button3)
                                                                   End Sub)
                                                  ' Quantities print with three decimals: 2.5 becomes
                                                  ' "2.500" here, and 7 becomes "7.000" on the order
                                                  ' slip.
                                                  f.DataGridView1.Rows(0).Cells(3).Value = "2.5"
                                                  Dim sayfa = Excel(Sub() Tikla(f.Button10))
                                                  Assert.Equal({"AMBAR TALEP FİŞİ,,", "Pirinc,KG,2.500"}, {sayfa(1), sayfa(5)})
                                                  ' The request slip ends with the manager name set in
                                                  ' Hazirla.
                                                  Assert.Equal(",,Mudur Bey", sayfa.Last())
                                              End Sub)
                             Modal(Of Form34)(Sub() Tikla(f12.Button11),
                                              Sub(f)
                                                  Modal(Of Form35)(Sub() Tikla(f.Button3),
                                                                   Sub(p)
                                                                       p.MalzemelerDataGridView.Rows(0).Cells(0).Value = True
                                                                       Tikla(p.Button3)
                                                                   End Sub)
                                                  f.DataGridView1.Rows(0).Cells(3).Value = "7"
                                                  Dim sayfa = Excel(Sub() Tikla(f.Button10))
                                                  Assert.Equal({"AMBAR SİPARİŞ FİŞİ,,", "Pirinc,KG,7.000"}, {sayfa(1), sayfa(5)})
                                              End Sub)
                         End Sub)
    End Sub

End Class
