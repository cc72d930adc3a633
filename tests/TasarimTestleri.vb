''' <summary>
''' Seeds a complete tabela T1 by hand, with rows in every tabela_* table and a
''' tabela_stoka_eklenecek link returning 5 units to lot g1M1. It then checks Form21's permission
''' gate, its lookup through Form23, and its delete. Malzeme reloads a material by code so the stock
''' can be checked after the delete.
''' </summary>
Public Class TasarimTestleri

    Private Function Malzeme(kodu As String) As DataRow
        Dim ds As New vt01DataSet
        Call New vt01DataSetTableAdapters.malzemelerTableAdapter().Koda_Gore_Bul(ds.malzemeler, kodu)
        Return ds.malzemeler.Rows(0)
    End Function

    ' Form21: TABELA BUL yetkisiz kullaniciya kapali; Yonetici Form23'ten tabelayi getirir, silince malzeme ambara doner.
    <Fact>
    Public Sub TabelaBulunurSilinceMalzemeAmbaraDoner()
        YeniVeritabani()
        Formlar.Form1.Show()
        ' The stock starts at 5, consistent with lot g1: 10 in, 5 out, 5 remaining.
        Call New vt01DataSetTableAdapters.malzemelerTableAdapter().Insert("M1", "Pirinc", "", "KG", 0, 0, "", "", 5, 2, 0)
        Call New vt01DataSetTableAdapters.stok_dokumTableAdapter().Insert("g1", Date.Today, "M1", "Pirinc", 2, 10, 5, 5, 2, "g1M1")
        Call New vt02DataSetTableAdapters.tabela_kisilerTableAdapter().Insert("T1", Date.Today, "Asci", "Nobetci", "Tahakkuk", "MudurYrd", "Mudur", "Mutemet")
        Call New vt02DataSetTableAdapters.tabela_kisi_sayilariTableAdapter().Insert("T1", "Ogrenci", 50, 60, 40)
        Call New vt02DataSetTableAdapters.tabela_yemeklerTableAdapter().Insert("T1", "Pilav", "O")
        Call New vt02DataSetTableAdapters.tabela_malzemelerTableAdapter().Insert("T1", "M1", "Pirinc", 5, "KG", 10, 5, 0.1D, 0.2D)
        Call New vt02DataSetTableAdapters.tabela_stoka_eklenecekTableAdapter().Insert("T1", "g1M1", 5)
        Dim f = Formlar.Form21
        f.Show()
        ' Form1's Label8 holds the current user; a name without rights gets the refusal message.
        Formlar.Form1.Label8.Text = "ayse"
        Assert.Contains("Yemek Tabelasi Goruntuleme Yetkiniz Yoktur.", Mesajlar(Sub() Tikla(f.Button1)).Single())
        Formlar.Form1.Label8.Text = "Yonetici"
        ' Form23's Button3 picks the only tabela and loads it into Form21.
        Modal(Of Form23)(Sub() Tikla(f.Button1), Sub(b) Tikla(b.Button3))
        Assert.Equal("MudurYrd", f.TextBox4.Text)
        Assert.Equal("50", f.Label11.Text)
        Assert.Equal("Pilav", f.DataGridView3.Rows(0).Cells(0).Value)
        Assert.Contains("Islem Basarili|", Mesajlar(Sub() Tikla(f.Button8)).Last())
        ' Deleting returns the 5 linked units, so 5 + 5 = 10.
        Assert.Equal(10D, Malzeme("M1")("ambardaki_miktar"))
        Assert.Equal("", f.Secilen_Tabela_Kodu)
        Dim ds As New vt02DataSet
        Call New vt02DataSetTableAdapters.tabela_kisilerTableAdapter().Fill(ds.tabela_kisiler)
        Assert.Equal(0, ds.tabela_kisiler.Rows.Count)
    End Sub

End Class
