''' <summary>
''' Checks the data adapters directly, with no forms. One test covers case-insensitive matching,
''' empty text and number defaults, and ClearBeforeFill; the other covers date-range filtering and
''' ordering. Both start from YeniVeritabani, so the rows present are known.
''' </summary>
Public Class VeriTestleri

    ' Jet gibi: metinler buyuk/kucuk harf ayirmadan karsilasir; bos metin ve sayi kolonlari '' ve 0 gelir;
    ' Fill turu sorgular ClearBeforeFill acikken tabloyu once bosaltir, kapaliyken satir ekler.
    <Fact>
    Public Sub SorgularJetGibiDavranir()
        YeniVeritabani()
        Dim ds As New vt01DataSet
        Dim kullanicilar As New vt01DataSetTableAdapters.kullanicilarTableAdapter
        ' The fresh database's user is found by an upper-case name that differs from "Yonetici"
        ' used elsewhere, and one row is returned.
        Assert.Equal(1, kullanicilar.Kullanici_Bul(ds.kullanicilar, "YONETICI"))
        Call New vt01DataSetTableAdapters.KurumTableAdapter().Fill(ds.Kurum)
        Assert.Equal("", ds.Kurum.Rows(0)("il"))
        ' Nothing for aciklama still reads back as "" below.
        Call New vt01DataSetTableAdapters.malzemelerTableAdapter().Insert("M1", "Un", "", "", 0, 0, "", Nothing, 0, 0, 0)
        Call New vt01DataSetTableAdapters.malzemelerTableAdapter().Fill(ds.malzemeler)
        Assert.Equal({"", "0"}, {ds.malzemeler.Rows(0)("aciklama"), CStr(ds.malzemeler.Rows(0)("minimum_miktar"))})
        kullanicilar.ClearBeforeFill = False
        kullanicilar.Fill(ds.kullanicilar)
        ' The fresh database holds one user; a second Fill without clearing appends a copy, giving
        ' 2.
        Assert.Equal(2, ds.kullanicilar.Rows.Count)
        kullanicilar.ClearBeforeFill = True
        kullanicilar.Fill(ds.kullanicilar)
        Assert.Equal(1, ds.kullanicilar.Rows.Count)
    End Sub

    ' Tarihler arasi sorgular gercek tarihleri karsilastirir ve tarih sirasiyla dondurur.
    <Fact>
    Public Sub TarihlerArasiSorgularGercekTarihleriKarsilastirir()
        YeniVeritabani()
        Dim tabelalar As New vt02DataSetTableAdapters.tabela_kisilerTableAdapter
        ' Inserted out of order, with one value before the range and one after it.
        For Each t In {#1/20/2026#, #12/31/2025#, #1/5/2026#, #2/1/2026#}
            tabelalar.Insert(t.ToString("yyyyMMdd"), t, "", "", "", "", "", "")
        Next
        Dim ds As New vt02DataSet
        tabelalar.Tarihlerarasi_Tabelalar(ds.tabela_kisiler, #1/1/2026#, #1/31/2026#)
        ' Only the two January rows come back, earliest first, although the later one was inserted
        ' first.
        Assert.Equal({"20260105", "20260120"}, ds.tabela_kisiler.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("tabela_kodu"))))
        Assert.Equal(#1/5/2026#, ds.tabela_kisiler.Rows(0)("tarih"))
    End Sub

End Class
