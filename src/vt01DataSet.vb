''' <summary>vt01: kurum, kullanicilar, yetkiler, firmalar, malzemeler, stok dokumu, odemeler, menu ve yemek tanimlari.</summary>
Public Class vt01DataSet
    Inherits DataSet

    ''' <summary>
    ''' TablolariKur registers the vt01 tables on this set. Every property below looks a table up in
    ''' Tables by its exact name, so a name must match what is registered here. Tables returns
    ''' Nothing for an unknown name, so a mismatch shows up only when a caller touches the result.
    ''' </summary>
    Public Sub New()
        TablolariKur(Me, "vt01")
    End Sub

    ''' <summary>
    ''' Each accessor returns the live DataTable from Tables rather than a copy, so rows an
    ''' adapter's Fill puts into it are what every caller sees.
    ''' </summary>
    Public ReadOnly Property Kurum As DataTable
        Get
            Return Tables("Kurum")
        End Get
    End Property
    Public ReadOnly Property yillar As DataTable
        Get
            Return Tables("yillar")
        End Get
    End Property
    Public ReadOnly Property yetkiler As DataTable
        Get
            Return Tables("yetkiler")
        End Get
    End Property
    Public ReadOnly Property kullanicilar As DataTable
        Get
            Return Tables("kullanicilar")
        End Get
    End Property
    Public ReadOnly Property firmalar As DataTable
        Get
            Return Tables("firmalar")
        End Get
    End Property
    Public ReadOnly Property malzemeler As DataTable
        Get
            Return Tables("malzemeler")
        End Get
    End Property
    Public ReadOnly Property malzeme_birimleri As DataTable
        Get
            Return Tables("malzeme_birimleri")
        End Get
    End Property
    Public ReadOnly Property stok_gruplari As DataTable
        Get
            Return Tables("stok_gruplari")
        End Get
    End Property
    ''' <summary>
    ''' Rows here are stock lots. Each lot carries its own bought, used and remaining amounts, apart
    ''' from the single running total in malzemeler.
    ''' </summary>
    Public ReadOnly Property stok_dokum As DataTable
        Get
            Return Tables("stok_dokum")
        End Get
    End Property
    Public ReadOnly Property mal_giris_muhasebe As DataTable
        Get
            Return Tables("mal_giris_muhasebe")
        End Get
    End Property
    Public ReadOnly Property odemeler As DataTable
        Get
            Return Tables("odemeler")
        End Get
    End Property
    Public ReadOnly Property menuler As DataTable
        Get
            Return Tables("menuler")
        End Get
    End Property
    Public ReadOnly Property menu_icerik As DataTable
        Get
            Return Tables("menu_icerik")
        End Get
    End Property
    Public ReadOnly Property yemek_gruplari As DataTable
        Get
            Return Tables("yemek_gruplari")
        End Get
    End Property
    Public ReadOnly Property yemekler As DataTable
        Get
            Return Tables("yemekler")
        End Get
    End Property
    Public ReadOnly Property yemek_icerik As DataTable
        Get
            Return Tables("yemek_icerik")
        End Get
    End Property

End Class

Namespace vt01DataSetTableAdapters

    ''' <summary>
    ''' Base for every adapter in this namespace. It supplies the database name "vt01" and the vt01
    ''' connection string from application settings. Subclasses only add SQL text and arguments for
    ''' Doldur, Calistir and Ekle.
    ''' </summary>
    Public MustInherit Class vt01Adaptoru
        Inherits VeriAdaptoru

        Protected Overrides ReadOnly Property VeritabaniAdi As String
            Get
                Return "vt01"
            End Get
        End Property
        Protected Overrides ReadOnly Property BaglantiCumlesi As String
            Get
                Return My.Settings.vt01ConnectionString
            End Get
        End Property
    End Class

    Public Class KurumTableAdapter
        Inherits vt01Adaptoru
        Public Function Fill(dt As DataTable) As Integer
            Return Doldur(dt, "SELECT * FROM Kurum")
        End Function
        ''' <summary>
        ''' There is no WHERE clause, so this sets aktif_yil on every row of Kurum. The same holds
        ''' for kodguncelle and bilgi_guncelle.
        ''' </summary>
        Public Function aktif_yil_guncelle(aktif_yil As Integer) As Integer
            Return Calistir("UPDATE Kurum SET aktif_yil = ?", aktif_yil)
        End Function
        Public Function kodguncelle(kod As String) As Integer
            Return Calistir("UPDATE Kurum SET kod = ?", kod)
        End Function
        ''' <summary>
        ''' The arguments are passed in the same order as the ? placeholders in the SET list.
        ''' Reordering the parameters without reordering the SQL writes values into the wrong
        ''' columns.
        ''' </summary>
        Public Function bilgi_guncelle(kurum_adi As String, il As String, ilce As String, yontem As String, mudur As String, mudur_yrd As String, ambar_memuru As String, tahakkuk_memuru As String, asci As String, sayman_mutemet As String) As Integer
            Return Calistir("UPDATE Kurum SET kurum_adi = ?, il = ?, ilce = ?, yontem = ?, mudur = ?, mudur_yrd = ?, ambar_memuru = ?, tahakkuk_memuru = ?, asci = ?, sayman_mutemet = ?",
                            kurum_adi, il, ilce, yontem, mudur, mudur_yrd, ambar_memuru, tahakkuk_memuru, asci, sayman_mutemet)
        End Function
    End Class

    Public Class yillarTableAdapter
        Inherits vt01Adaptoru
        Public Function Fill(dt As DataTable) As Integer
            ' Sorted by yil_adi, so callers get the years in ascending order.
            Return Doldur(dt, "SELECT * FROM yillar ORDER BY yil_adi")
        End Function
        Public Function Insert(yil_adi As Integer) As Integer
            Return Ekle("yillar", yil_adi)
        End Function
    End Class

    Public Class yetkilerTableAdapter
        Inherits vt01Adaptoru
        ''' <summary>
        ''' Matches on both the user name and the permission number. An empty result means no row
        ''' pairs that kadi with that yetki.
        ''' </summary>
        Public Function Yetki_Bul(dt As DataTable, kadi As String, yetki As Integer) As Integer
            Return Doldur(dt, "SELECT * FROM yetkiler WHERE kadi = ? AND yetki = ?", kadi, yetki)
        End Function
        Public Function Tum_Yetki_bul(dt As DataTable, kadi As String) As Integer
            Return Doldur(dt, "SELECT * FROM yetkiler WHERE kadi = ?", kadi)
        End Function
        ''' <summary>
        ''' Removes all permission rows of one user. The user row itself is deleted separately by
        ''' kullanicilarTableAdapter.Kullanici_Sil.
        ''' </summary>
        Public Function Kullanici_Sil(kadi As String) As Integer
            Return Calistir("DELETE FROM yetkiler WHERE kadi = ?", kadi)
        End Function
        Public Function Insert(kadi As String, yetki As Integer) As Integer
            Return Ekle("yetkiler", kadi, yetki)
        End Function
    End Class

    Public Class kullanicilarTableAdapter
        Inherits vt01Adaptoru
        Public Function Fill(dt As DataTable) As Integer
            Return Doldur(dt, "SELECT * FROM kullanicilar ORDER BY kadi")
        End Function
        Public Function Kullanici_Bul(dt As DataTable, kadi As String) As Integer
            Return Doldur(dt, "SELECT * FROM kullanicilar WHERE kadi = ?", kadi)
        End Function
        Public Function Kullanici_Sil(kadi As String) As Integer
            Return Calistir("DELETE FROM kullanicilar WHERE kadi = ?", kadi)
        End Function
        ''' <summary>
        ''' The new password gets a fresh random salt through SifreOzeti. Setting the same password
        ''' twice therefore stores two different strings, and both still pass SifreDogru.
        ''' </summary>
        Public Function sifre_guncelle(sifre As String, kadi As String) As Integer
            Return Calistir("UPDATE kullanicilar SET sifre = ? WHERE kadi = ?", SifreOzeti(sifre), kadi)
        End Function
        ''' <summary>
        ''' Only the salted hash from SifreOzeti reaches the table, never the plain text.
        ''' </summary>
        Public Function Insert(kadi As String, sifre As String) As Integer
            Return Ekle("kullanicilar", kadi, SifreOzeti(sifre))
        End Function
        ' Sifre, rastgele tuzla PBKDF2 (SHA-256) ozeti olarak saklanir: "pbkdf2:tuz:ozet", Base64.
        Private Shared Function SifreOzeti(sifre As String, Optional tuz As Byte() = Nothing) As String
            If tuz Is Nothing Then
                tuz = New Byte(15) {}
                Security.Cryptography.RandomNumberGenerator.Create().GetBytes(tuz)
            End If
            ' The 10000 iterations, SHA-256 and the 32-byte output must stay exactly as they are.
            ' Changing any of them makes every hash already stored fail to match in SifreDogru.
            Using t As New Security.Cryptography.Rfc2898DeriveBytes(sifre, tuz, 10000, Security.Cryptography.HashAlgorithmName.SHA256)
                ' A 16-byte salt gives 24 Base64 characters and a 32-byte hash gives 44, so a
                ' stored value is "pbkdf2:" plus 24 characters, a colon and 44 characters. Base64
                ' never produces ':', so splitting yields exactly three parts.
                Return "pbkdf2:" & Convert.ToBase64String(tuz) & ":" & Convert.ToBase64String(t.GetBytes(32))
            End Using
        End Function
        ' Ozetlenmeden once duz metin saklanmis sifreler, eskisi gibi dogrudan karsilastirilir.
        Public Function SifreDogru(sifre As String, kayitli As String) As Boolean
            ' kayitli must not be Nothing, or Split throws. A salt part that is not valid Base64
            ' makes FromBase64String throw a FormatException.
            Dim parcalar = kayitli.Split(":"c)
            If parcalar.Length <> 3 OrElse parcalar(0) <> "pbkdf2" Then Return sifre = kayitli
            ' Recomputes the whole "pbkdf2:salt:hash" string with the stored salt and compares it
            ' to the stored text. A different password gives a different hash part and returns
            ' False.
            Return SifreOzeti(sifre, Convert.FromBase64String(parcalar(1))) = kayitli
        End Function
    End Class

    Public Class firmalarTableAdapter
        Inherits vt01Adaptoru
        Public Function Fill(dt As DataTable) As Integer
            ' Sorted by title, with firma_kodu breaking ties between firms that share a title.
            Return Doldur(dt, "SELECT * FROM firmalar ORDER BY unvani, firma_kodu")
        End Function
        Public Function Firma_Bul(dt As DataTable, firma_kodu As String) As Integer
            Return Doldur(dt, "SELECT * FROM firmalar WHERE firma_kodu = ?", firma_kodu)
        End Function
        ' Mutlak degerler: yeni toplamlari cagiran hesaplar.
        Public Function Borc_Alacak_Bakiye_Guncelle(borc As Decimal, alacak As Decimal, bakiye As Decimal, firma_kodu As String) As Integer
            Return Calistir("UPDATE firmalar SET borc = ?, alacak = ?, bakiye = ? WHERE firma_kodu = ?", borc, alacak, bakiye, firma_kodu)
        End Function
        ' Silinen bir odemeyi geri alir (bakiye = borc - alacak).
        Public Function Odeme_Sil_Guncelleme(alacaktan As Decimal, bakiyeye As Decimal, firma_kodu As String) As Integer
            Return Calistir("UPDATE firmalar SET alacak = alacak - ?, bakiye = bakiye + ? WHERE firma_kodu = ?", alacaktan, bakiyeye, firma_kodu)
        End Function
        ''' <summary>
        ''' The opening borc, alacak and bakiye are stored as given. Nothing here checks that bakiye
        ''' equals borc - alacak.
        ''' </summary>
        Public Function Insert(firma_kodu As String, unvani As String, yetkili As String, adres As String, il As String, ilce As String, sabit_tel As String, cep_tel As String, faks As String, mail As String, vergi_dairesi As String, vergi_no As String, bilgi_notu As String, borc As Decimal, alacak As Decimal, bakiye As Decimal) As Integer
            Return Ekle("firmalar", firma_kodu, unvani, yetkili, adres, il, ilce, sabit_tel, cep_tel, faks, mail, vergi_dairesi, vergi_no, bilgi_notu, borc, alacak, bakiye)
        End Function
        ''' <summary>
        ''' Leaves borc, alacak and bakiye untouched. firma_kodu only selects the row and cannot be
        ''' changed through this method.
        ''' </summary>
        Public Function Firma_Guncelle(unvani As String, yetkili As String, adres As String, il As String, ilce As String, sabit_tel As String, cep_tel As String, faks As String, mail As String, vergi_dairesi As String, vergi_no As String, bilgi_notu As String, firma_kodu As String) As Integer
            Return Calistir("UPDATE firmalar SET unvani = ?, yetkili = ?, adres = ?, il = ?, ilce = ?, sabit_tel = ?, cep_tel = ?, faks = ?, mail = ?, vergi_dairesi = ?, vergi_no = ?, bilgi_notu = ? WHERE firma_kodu = ?",
                            unvani, yetkili, adres, il, ilce, sabit_tel, cep_tel, faks, mail, vergi_dairesi, vergi_no, bilgi_notu, firma_kodu)
        End Function
        ''' <summary>
        ''' Deletes only the firm row. Its odemeler and mal_giris_muhasebe rows, which share this
        ''' firma_kodu, are removed by their own adapters.
        ''' </summary>
        Public Function Firma_Sil(firma_kodu As String) As Integer
            Return Calistir("DELETE FROM firmalar WHERE firma_kodu = ?", firma_kodu)
        End Function
    End Class

    Public Class malzemelerTableAdapter
        Inherits vt01Adaptoru
        Public Function Fill(dt As DataTable) As Integer
            ' No ORDER BY, so the row order is whatever the database returns.
            Return Doldur(dt, "SELECT * FROM malzemeler")
        End Function
        Public Function Koda_Gore_Bul(dt As DataTable, kodu As String) As Integer
            Return Doldur(dt, "SELECT * FROM malzemeler WHERE kodu = ?", kodu)
        End Function
        ''' <summary>
        ''' This is an exact match on adi, not a partial search.
        ''' </summary>
        Public Function Ada_Gore_Bul(dt As DataTable, adi As String) As Integer
            Return Doldur(dt, "SELECT * FROM malzemeler WHERE adi = ?", adi)
        End Function
        Public Function Grup_Adina_Gore_Bul(dt As DataTable, grup_adi As String) As Integer
            Return Doldur(dt, "SELECT * FROM malzemeler WHERE grup_adi = ?", grup_adi)
        End Function
        ''' <summary>
        ''' Compares two columns of the same row. Under SQL comparison rules, a row where either
        ''' column is NULL is never returned.
        ''' </summary>
        Public Function Minimum_Stok_Alti(dt As DataTable) As Integer
            Return Doldur(dt, "SELECT * FROM malzemeler WHERE ambardaki_miktar < minimum_miktar")
        End Function
        Public Function Malzeme_Sil(kodu As String) As Integer
            Return Calistir("DELETE FROM malzemeler WHERE kodu = ?", kodu)
        End Function
        ''' <summary>
        ''' Writes the new absolute amount; the caller computes it from the current stock.
        ''' </summary>
        Public Function Miktar_Guncelle(ambardaki_miktar As Decimal, kodu As String) As Integer
            Return Calistir("UPDATE malzemeler SET ambardaki_miktar = ? WHERE kodu = ?", ambardaki_miktar, kodu)
        End Function
        ''' <summary>
        ''' Sets price and amount in one statement, so the two can never be stored half-updated from
        ''' this call.
        ''' </summary>
        Public Function Birim_Miktar_Fiyat_Guncelle(birim_fiyati As Decimal, ambardaki_miktar As Decimal, kodu As String) As Integer
            Return Calistir("UPDATE malzemeler SET birim_fiyati = ?, ambardaki_miktar = ? WHERE kodu = ?", birim_fiyati, ambardaki_miktar, kodu)
        End Function
        ''' <summary>
        ''' The argument order passed to Ekle follows the parameter list. Changing one without the
        ''' other sends values to the wrong columns.
        ''' </summary>
        Public Function Insert(kodu As String, adi As String, grup_adi As String, brim_adi As String, minimum_miktar As Decimal, kalori As Decimal, stok_turu As String, aciklama As String, ambardaki_miktar As Decimal, birim_fiyati As Decimal, kdv_yuzdesi As Decimal) As Integer
            Return Ekle("malzemeler", kodu, adi, grup_adi, brim_adi, minimum_miktar, kalori, stok_turu, aciklama, ambardaki_miktar, birim_fiyati, kdv_yuzdesi)
        End Function
    End Class

    ' Stok gruplari, malzeme birimleri ve yemek gruplari: kod ve ad.
    Public MustInherit Class KodAdAdaptoru
        Inherits vt01Adaptoru
        ''' <summary>
        ''' All three names are set once by the subclass constructors and pasted into SQL text. Only
        ''' the code and name values are sent as ? parameters.
        ''' </summary>
        Private ReadOnly Tablo, KodKolonu, AdKolonu As String
        Protected Sub New(tablo As String, kodKolonu As String, adKolonu As String)
            Me.Tablo = tablo : Me.KodKolonu = kodKolonu : Me.AdKolonu = adKolonu
        End Sub
        Public Function Fill(dt As DataTable) As Integer
            ' Lists the rows sorted by the name column, for example brim_adi for
            ' malzeme_birimleri.
            Return Doldur(dt, "SELECT * FROM " & Tablo & " ORDER BY " & AdKolonu)
        End Function
        Public Function Insert(kod As String, ad As String) As Integer
            Return Ekle(Tablo, kod, ad)
        End Function
        Public Function Guncelle(ad As String, kod As String) As Integer
            ' The ad argument comes first because its ? comes first in the SQL. The code column
            ' itself is never changed by this method.
            Return Calistir("UPDATE " & Tablo & " SET " & AdKolonu & " = ? WHERE " & KodKolonu & " = ?", ad, kod)
        End Function
        Public Function Sil(kod As String) As Integer
            ' Deletes every row carrying that code in the subclass's table.
            Return Calistir("DELETE FROM " & Tablo & " WHERE " & KodKolonu & " = ?", kod)
        End Function
    End Class

    Public Class malzeme_birimleriTableAdapter
        Inherits KodAdAdaptoru
        Public Sub New()
            ' This table spells its columns brim_kodu and brim_adi, and those exact spellings are
            ' used in the SQL built by KodAdAdaptoru.
            MyBase.New("malzeme_birimleri", "brim_kodu", "brim_adi")
        End Sub
    End Class

    Public Class stok_gruplariTableAdapter
        Inherits KodAdAdaptoru
        Public Sub New()
            MyBase.New("stok_gruplari", "grup_kodu", "grup_adi")
        End Sub
    End Class

    Public Class yemek_gruplariTableAdapter
        Inherits KodAdAdaptoru
        Public Sub New()
            ' Shares the column names grup_kodu and grup_adi with stok_gruplari, but the queries
            ' reach a different table because the table name differs.
            MyBase.New("yemek_gruplari", "grup_kodu", "grup_adi")
        End Sub
    End Class

    Public Class stok_dokumTableAdapter
        Inherits vt01Adaptoru
        Public Function Dokum_Koduna_Gore_Bul(dt As DataTable, dokum_kodu As String) As Integer
            Return Doldur(dt, "SELECT * FROM stok_dokum WHERE dokum_kodu = ?", dokum_kodu)
        End Function
        Public Function Malzeme_Koduna_Gore_Bul(dt As DataTable, malzeme_kodu As String) As Integer
            ' Lots come out oldest entry date first, with dokum_kodu ordering lots entered on the
            ' same day.
            Return Doldur(dt, "SELECT * FROM stok_dokum WHERE malzeme_kodu = ? ORDER BY ambara_giris_tarihi, dokum_kodu", malzeme_kodu)
        End Function
        Public Function Mal_Giris_Koduna_Gore_Bul(dt As DataTable, mal_giris_kodu As String) As Integer
            Return Doldur(dt, "SELECT * FROM stok_dokum WHERE mal_giris_kodu = ?", mal_giris_kodu)
        End Function
        ''' <summary>
        ''' Both amounts are absolute. The method does not derive one from the other, so the caller
        ''' passes matching harcanan and kalan values for the lot.
        ''' </summary>
        Public Function Ekle_Cikar(harcanan_miktar As Decimal, kalan_miktar As Decimal, dokum_kodu As String) As Integer
            Return Calistir("UPDATE stok_dokum SET harcanan_miktar = ?, kalan_miktar = ? WHERE dokum_kodu = ?", harcanan_miktar, kalan_miktar, dokum_kodu)
        End Function
        ''' <summary>
        ''' Removes every lot created by one goods entry. The same entry's rows in
        ''' mal_giris_muhasebe and in vt02's mal_girisleri are deleted by their own Mal_Girisi
        ''' methods using the same key.
        ''' </summary>
        Public Function Mal_Girisi_SIL(mal_giris_kodu As String) As Integer
            Return Calistir("DELETE FROM stok_dokum WHERE mal_giris_kodu = ?", mal_giris_kodu)
        End Function
        Public Function Insert(mal_giris_kodu As String, ambara_giris_tarihi As Date, malzeme_kodu As String, malzeme_adi As String, fiyati As Decimal, alinan_miktar As Decimal, harcanan_miktar As Decimal, kalan_miktar As Decimal, kdvli_fiyati As Decimal, dokum_kodu As String) As Integer
            Return Ekle("stok_dokum", mal_giris_kodu, ambara_giris_tarihi, malzeme_kodu, malzeme_adi, fiyati, alinan_miktar, harcanan_miktar, kalan_miktar, kdvli_fiyati, dokum_kodu)
        End Function
    End Class

    Public Class mal_giris_muhasebeTableAdapter
        Inherits vt01Adaptoru
        Public Function Firmaya_Gore_Bul(dt As DataTable, firma_kodu As String) As Integer
            Return Doldur(dt, "SELECT * FROM mal_giris_muhasebe WHERE firma_kodu = ?", firma_kodu)
        End Function
        Public Function Mal_Girisi_SIL(mal_giris_kodu As String) As Integer
            Return Calistir("DELETE FROM mal_giris_muhasebe WHERE mal_giris_kodu = ?", mal_giris_kodu)
        End Function
        ''' <summary>
        ''' genel_toplam arrives already computed; nothing here adds up the entry's lines.
        ''' </summary>
        Public Function Insert(firma_kodu As String, firma_adi As String, mal_giris_kodu As String, fatura_tarihi As Date, genel_toplam As Decimal) As Integer
            Return Ekle("mal_giris_muhasebe", firma_kodu, firma_adi, mal_giris_kodu, fatura_tarihi, genel_toplam)
        End Function
    End Class

    Public Class odemelerTableAdapter
        Inherits vt01Adaptoru
        Public Function Firma_Odemeleri_Bul(dt As DataTable, firma_kodu As String) As Integer
            ' A firm's payments come back oldest first by tarih.
            Return Doldur(dt, "SELECT * FROM odemeler WHERE firma_kodu = ? ORDER BY tarih", firma_kodu)
        End Function
        ''' <summary>
        ''' Deletes only the payment row. The firm's alacak and bakiye are adjusted separately
        ''' through firmalarTableAdapter.Odeme_Sil_Guncelleme.
        ''' </summary>
        Public Function Odeme_Sil(odeme_kodu As String) As Integer
            Return Calistir("DELETE FROM odemeler WHERE odeme_kodu = ?", odeme_kodu)
        End Function
        Public Function Insert(odeme_kodu As String, firma_kodu As String, firma_adi As String, tarih As Date, belge_no As String, aciklama As String, tutar As Decimal) As Integer
            Return Ekle("odemeler", odeme_kodu, firma_kodu, firma_adi, tarih, belge_no, aciklama, tutar)
        End Function
    End Class

    Public Class menulerTableAdapter
        Inherits vt01Adaptoru
        Public Function Fill(dt As DataTable) As Integer
            Return Doldur(dt, "SELECT * FROM menuler")
        End Function
        Public Function Ture_Gore_Bul(dt As DataTable, turu As String) As Integer
            Return Doldur(dt, "SELECT * FROM menuler WHERE turu = ?", turu)
        End Function
        ''' <summary>
        ''' Removes the menu header only. Its dishes in menu_icerik go through
        ''' menu_icerikTableAdapter.Koda_Gore_Sil with the same menu_kodu.
        ''' </summary>
        Public Function Koda_Gore_Sil(menu_kodu As String) As Integer
            Return Calistir("DELETE FROM menuler WHERE menu_kodu = ?", menu_kodu)
        End Function
        Public Function Insert(menu_kodu As String, menu_adi As String, turu As String) As Integer
            Return Ekle("menuler", menu_kodu, menu_adi, turu)
        End Function
    End Class

    Public Class menu_icerikTableAdapter
        Inherits vt01Adaptoru
        ''' <summary>
        ''' Returns every dish row of one menu.
        ''' </summary>
        Public Function Icerik_Bul(dt As DataTable, menu_kodu As String) As Integer
            Return Doldur(dt, "SELECT * FROM menu_icerik WHERE menu_kodu = ?", menu_kodu)
        End Function
        Public Function Koda_Gore_Sil(menu_kodu As String) As Integer
            Return Calistir("DELETE FROM menu_icerik WHERE menu_kodu = ?", menu_kodu)
        End Function
        Public Function Insert(menu_kodu As String, yemek_kodu As String, yemek_adi As String) As Integer
            Return Ekle("menu_icerik", menu_kodu, yemek_kodu, yemek_adi)
        End Function
    End Class

    Public Class yemeklerTableAdapter
        Inherits vt01Adaptoru
        Public Function Fill(dt As DataTable) As Integer
            Return Doldur(dt, "SELECT * FROM yemekler")
        End Function
        Public Function Gruba_Gore_Filtrele(dt As DataTable, grup_kodu As String) As Integer
            Return Doldur(dt, "SELECT * FROM yemekler WHERE grup_kodu = ?", grup_kodu)
        End Function
        ''' <summary>
        ''' Deletes the dish row only. Its ingredient rows are removed by
        ''' yemek_icerikTableAdapter.Yemek_Sil.
        ''' </summary>
        Public Function Yemek_Koduna_Gore_Sil(yemek_kodu As String) As Integer
            Return Calistir("DELETE FROM yemekler WHERE yemek_kodu = ?", yemek_kodu)
        End Function
        Public Function Insert(grup_kodu As String, yemek_kodu As String, yemek_adi As String) As Integer
            Return Ekle("yemekler", grup_kodu, yemek_kodu, yemek_adi)
        End Function
    End Class

    Public Class yemek_icerikTableAdapter
        Inherits vt01Adaptoru
        Public Function Fill(dt As DataTable) As Integer
            Return Doldur(dt, "SELECT * FROM yemek_icerik")
        End Function
        Public Function Yemek_Icerigi_Bul(dt As DataTable, yemek_kodu As String) As Integer
            Return Doldur(dt, "SELECT * FROM yemek_icerik WHERE yemek_kodu = ?", yemek_kodu)
        End Function
        Public Function Yemek_Sil(yemek_kodu As String) As Integer
            Return Calistir("DELETE FROM yemek_icerik WHERE yemek_kodu = ?", yemek_kodu)
        End Function
        ''' <summary>
        ''' Here kalori is an Integer, while malzemelerTableAdapter.Insert takes it as a Decimal.
        ''' </summary>
        Public Function Insert(yemek_kodu As String, malzeme_kodu As String, malzeme_adi As String, birim As String, kalori As Integer, miktar As Decimal, grup_kodu As String) As Integer
            Return Ekle("yemek_icerik", yemek_kodu, malzeme_kodu, malzeme_adi, birim, kalori, miktar, grup_kodu)
        End Function
    End Class

    ' belge_no ve kisi_sayilari tablolarini kodda yalnizca TableAdapterManager ozellikleri anar.
    Public Class belge_noTableAdapter
        Inherits vt01Adaptoru
    End Class

    ''' <summary>
    ''' It has no methods of its own. It carries only the vt01 name and connection string from
    ''' vt01Adaptoru.
    ''' </summary>
    Public Class kisi_sayilariTableAdapter
        Inherits vt01Adaptoru
    End Class

    ''' <summary>
    ''' Holds one auto-property per vt01 adapter. Each property stays Nothing until a caller assigns
    ''' an adapter to it.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits VeriAdaptoruYoneticisi
        Public Property KurumTableAdapter As KurumTableAdapter
        Public Property belge_noTableAdapter As belge_noTableAdapter
        Public Property firmalarTableAdapter As firmalarTableAdapter
        Public Property kisi_sayilariTableAdapter As kisi_sayilariTableAdapter
        Public Property kullanicilarTableAdapter As kullanicilarTableAdapter
        Public Property mal_giris_muhasebeTableAdapter As mal_giris_muhasebeTableAdapter
        Public Property malzeme_birimleriTableAdapter As malzeme_birimleriTableAdapter
        Public Property malzemelerTableAdapter As malzemelerTableAdapter
        Public Property menu_icerikTableAdapter As menu_icerikTableAdapter
        Public Property menulerTableAdapter As menulerTableAdapter
        Public Property odemelerTableAdapter As odemelerTableAdapter
        Public Property stok_dokumTableAdapter As stok_dokumTableAdapter
        Public Property stok_gruplariTableAdapter As stok_gruplariTableAdapter
        Public Property yemek_gruplariTableAdapter As yemek_gruplariTableAdapter
        Public Property yemek_icerikTableAdapter As yemek_icerikTableAdapter
        Public Property yemeklerTableAdapter As yemeklerTableAdapter
        Public Property yetkilerTableAdapter As yetkilerTableAdapter
        Public Property yillarTableAdapter As yillarTableAdapter
    End Class

End Namespace
