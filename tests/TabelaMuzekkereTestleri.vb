''' <summary>
''' Drives the tabela (Form17) and muzekkere (Form24) screens against a fresh database and checks
''' the stock and the vt02 records they write. Hazirla resets the data, writes the kurum yontem with
''' bilgi_guncelle and opens Form1. MalzemeVeStok then adds ingredient M1 with two lots, and dish Y1
''' is defined at 0.1 per person. Each test opens its form through Modal and fills it with Kisiler
''' and PilavEkle. It collects message boxes with Mesajlar and finally reads ambardaki_miktar
''' through Stok. Hazirla must run before any form is touched, because YeniVeritabani disposes every
''' open form.
''' </summary>
Public Class TabelaMuzekkereTestleri

    ' Malzeme ve iki giris partisi (eski: 4 x 2.00, yeni: kalan x 3.00) adaptorlerle olusturulur.
    Private Sub MalzemeVeStok(miktar As Decimal)
        ' The ninth argument becomes ambardaki_miktar, which is the value Stok reads back. A call
        ' with 10 therefore starts with 10 in stock.
        Call New vt01DataSetTableAdapters.malzemelerTableAdapter().Insert("M1", "Pirinc", "", "KG", 0, 0, "", "", miktar, 2, 0)
        Dim s As New vt01DataSetTableAdapters.stok_dokumTableAdapter
        s.Insert("g1", Date.Today.AddDays(-2), "M1", "Pirinc", 2, 4, 0, 4, 2, "g1M1")
        ' The newer lot holds the remainder, so MalzemeVeStok(10) gives lot g2 6 units at 3.00.
        ' The last argument is the lot key that later shows up as mal_giris_kodu.
        s.Insert("g2", Date.Today.AddDays(-1), "M1", "Pirinc", 3, miktar - 4, 0, miktar - 4, 3, "g2M1")
    End Sub

    Private Function Stok() As Decimal
        Dim ds As New vt01DataSet
        Call New vt01DataSetTableAdapters.malzemelerTableAdapter().Koda_Gore_Bul(ds.malzemeler, "M1")
        ' Rows(0) assumes M1 exists; with no matching row this throws instead of returning 0.
        Return ds.malzemeler.Rows(0)("ambardaki_miktar")
    End Function

    ' Kurum yontemi verilir; "Pilav" yemegi kisi basi 0.1 Pirinc ile tanimlanir.
    Private Sub Hazirla(stokMiktari As Decimal, Optional yontem As String = "1")
        YeniVeritabani()
        ' The fourth argument is the yontem: "1" by default, and "2" in the SIRALI test.
        Call New vt01DataSetTableAdapters.KurumTableAdapter().bilgi_guncelle("KURUM", "", "", yontem, "", "", "", "", "", "")
        Formlar.Form1.Show()
        MalzemeVeStok(stokMiktari)
        Call New vt01DataSetTableAdapters.yemeklerTableAdapter().Insert("G", "Y1", "Pilav")
        ' 0.1D is the per-person amount used in every calculation below, for example 50 people ×
        ' 0.1 = 5.
        Call New vt01DataSetTableAdapters.yemek_icerikTableAdapter().Insert("Y1", "M1", "Pirinc", "KG", 0, 0.1D, "G")
    End Sub

    ' Form17'de sabah ve ogle kisi sayilari girilir.
    Private Sub Kisiler(f As Form17, sabah As Integer, ogle As Integer)
        ' The row starts at zeros; column 1 then takes the sabah count and column 2 the ogle
        ' count.
        f.DataGridView5.Rows.Add("Ogrenci", 0, 0, 0)
        f.DataGridView5.Rows(0).Cells(1).Value = sabah
        f.DataGridView5.Rows(0).Cells(2).Value = ogle
    End Sub

    ' Ogunun "YEMEK EKLE" dugmesiyle Form20 acilir ve "Pilav" secilir.
    Private Sub PilavEkle(dugme As Button)
        ' Row 0 is always Pilav because Hazirla defines only one dish.
        Modal(Of Form20)(Sub() Tikla(dugme),
                         Sub(y)
                             y.YemeklerDataGridView.Rows(0).Cells(0).Value = True
                             Tikla(y.Button3)
                         End Sub)
    End Sub

    ' Tabela kaydedilir: stok kisi sayisi x kisi basi miktar kadar duser, tabela_* kayitlari olusur.
    <Fact>
    Public Sub YemekTabelasiKaydedilirVeStoktanDuser()
        ' Stock 10; 50 people × 0.1 = 5 goes out, which leaves the 5 asserted below.
        Hazirla(10)
        ' Set inside the callback and read only after Modal has closed Form17.
        Dim m As List(Of String) = Nothing
        Modal(Of Form17)(Sub() Formlar.Form17.ShowDialog(),
                         Sub(f)
                             Kisiler(f, 50, 0)
                             PilavEkle(f.Button1)
                             Assert.Equal("Pilav", f.DataGridView2.Rows(0).Cells(0).Value)
                             m = Mesajlar(Sub() Tikla(f.Button8))
                         End Sub)
        Assert.StartsWith("Kayit Basarili|", m.Last())
        Assert.Equal(5D, Stok())
        Dim ds As New vt02DataSet
        Call New vt02DataSetTableAdapters.tabela_kisilerTableAdapter().Fill(ds.tabela_kisiler)
        ' A fresh database holds one tabela, so its first row gives the code that the other
        ' lookups use.
        Dim kod = CStr(ds.tabela_kisiler.Rows(0)("tabela_kodu"))
        Call New vt02DataSetTableAdapters.tabela_malzemelerTableAdapter().Bul(ds.tabela_malzemeler, kod)
        Call New vt02DataSetTableAdapters.tabela_yemeklerTableAdapter().Bul(ds.tabela_yemekler, kod)
        Call New vt02DataSetTableAdapters.tabela_kisi_sayilariTableAdapter().Bul(ds.tabela_kisi_sayilari, kod)
        Call New vt02DataSetTableAdapters.tabela_stoka_eklenecekTableAdapter().Bul(ds.tabela_stoka_eklenecek, kod)
        Assert.Equal(5D, ds.tabela_malzemeler.Rows(0)("cikis_miktari"))
        ' Button1 adds to the morning meal, so the saved dish is marked "S".
        Assert.Equal("Pilav|S", ds.tabela_yemekler.Rows(0)("yemek_adi") & "|" & ds.tabela_yemekler.Rows(0)("soa"))
        Assert.Equal(50, ds.tabela_kisi_sayilari.Rows(0)("sabah"))
        ' Partiler eskiden yeniye tuketilir: 4 + 1.
        Assert.Equal({4D, 1D}, ds.tabela_stoka_eklenecek.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("eklenecek_miktar"))))
    End Sub

    ' Ambardaki miktari yetmeyen malzemeli yemek reddedilir ve tabelaya eklenmez.
    <Fact>
    Public Sub YetmeyenMalzemeliYemekReddedilir()
        ' Stock 4.5 is below the 5 needed (50 × 0.1), so adding Pilav must fail.
        Hazirla(4.5D)
        Modal(Of Form17)(Sub() Formlar.Form17.ShowDialog(),
                         Sub(f)
                             Kisiler(f, 50, 0)
                             Dim m = Mesajlar(Sub() PilavEkle(f.Button1))
                             Assert.Contains("Ambarinizda Bulunan Miktardan Daha Fazla Cikis Yapamazsiniz.", m.Single())
                             Assert.Equal(0, f.DataGridView2.Rows.Count)
                             Assert.Equal(0, f.DataGridView1.Rows.Count)
                         End Sub)
        ' The rejection happens before anything is written, so stock keeps its seeded 4.5.
        Assert.Equal(4.5D, Stok())
    End Sub

    ' SIRALI yontemde maliyet eski partiden baslar; ayni malzeme iki ogunde tek satirda toplanir.
    <Fact>
    Public Sub SiraliYontemdeMalzemeTekSatirdaToplanirVeEskiPartidenMaliyetlenir()
        Hazirla(10, "2")
        Modal(Of Form17)(Sub() Formlar.Form17.ShowDialog(),
                         Sub(f)
                             ' 50 × 0.1 + 10 × 0.1 gives the 6 units checked below.
                             Kisiler(f, 50, 10)
                             PilavEkle(f.Button1)
                             PilavEkle(f.Button3)
                             Assert.Equal(1, f.DataGridView3.Rows.Count)
                             ' 6 birim: 4 x 2.00 + 2 x 3.00 = 14.00; kisi basi miktar 0.1 + 0.1
                             Dim r = f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single()
                             ' Cells 2, 4 and 6 hold total quantity, cost and summed per-person
                             ' amount.
                             Assert.Equal({6D, 14D, 0.2D}, {CDec(r.Cells(2).Value), CDec(r.Cells(4).Value), CDec(r.Cells(6).Value)})
                         End Sub)
    End Sub

    ' Muzekkere cikisi kaydedilir: stok ve partiler duser, muzekkere_* kayitlari olusur.
    <Fact>
    Public Sub MuzekkereCikisiKaydedilirVeStoktanDuser()
        Hazirla(10)
        Modal(Of Form24)(Sub() Formlar.Form24.ShowDialog(),
                         Sub(f)
                             ' Form25 is opened from inside Form24's callback; each Modal has its
                             ' own timer, so the nested form is found and closed too.
                             Modal(Of Form25)(Sub() Tikla(f.Button3),
                                              Sub(p)
                                                  p.MalzemelerDataGridView.Rows(0).Cells(0).Value = True
                                                  Tikla(p.Button3)
                                              End Sub)
                             f.TextBox1.Text = "Muessese"
                             ' Cell 4 is the quantity, typed as text as a user would enter it.
                             f.DataGridView1.Rows(0).Cells(4).Value = "6"
                             ' Agirlikli ortalama: (4 x 2 + 6 x 3) / 10 = 2.6; 6 x 2.6 = 15.60
                             Assert.Equal(15.6D, CDec(f.TextBox7.Text))
                             Assert.StartsWith("Kayit Basarili|", Mesajlar(Sub() Tikla(f.Button8)).Last())
                         End Sub)
        ' 10 − 6 leaves 4 in stock.
        Assert.Equal(4D, Stok())
        Dim ds As New vt02DataSet
        Call New vt02DataSetTableAdapters.muzekkere_bilgilerTableAdapter().Fill(ds.muzekkere_bilgiler)
        Dim kod = CStr(ds.muzekkere_bilgiler.Rows(0)("muzekkere_kodu"))
        Assert.Equal("Muessese", ds.muzekkere_bilgiler.Rows(0)("muessese_adi"))
        Call New vt02DataSetTableAdapters.muzekkere_malzemelerTableAdapter().Bul(ds.muzekkere_malzemeler, kod)
        Call New vt02DataSetTableAdapters.muzekkere_stoka_eklenecekTableAdapter().Bul(ds.muzekkere_stoka_eklenecek, kod)
        Assert.Equal(15.6D, ds.muzekkere_malzemeler.Rows(0)("cikis_tutari"))
        ' The cost uses the average, but lots are still emptied oldest first: all 4 from g1, then
        ' 2 from g2.
        Assert.Equal({"g1M1|4", "g2M1|2"}, ds.muzekkere_stoka_eklenecek.Rows.Cast(Of DataRow)().Select(Function(r) r("mal_giris_kodu") & "|" & CDec(r("eklenecek_miktar"))))
    End Sub

End Class
