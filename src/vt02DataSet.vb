''' <summary>vt02: mal girisleri, ihaleler, muzekkere ve pusula cikislari, yemek tabelalari.</summary>
Public Class vt02DataSet
    Inherits DataSet

    ''' <summary>
    ''' Registers the vt02 tables. Each property below fetches its table from Tables by exact name
    ''' and gets Nothing when the name is not registered.
    ''' </summary>
    Public Sub New()
        TablolariKur(Me, "vt02")
    End Sub

    ''' <summary>
    ''' Like the other accessors, this returns the DataTable instance held in Tables, so a Fill into
    ''' it is visible to every holder.
    ''' </summary>
    Public ReadOnly Property mal_girisleri As DataTable
        Get
            Return Tables("mal_girisleri")
        End Get
    End Property
    Public ReadOnly Property ihaleler As DataTable
        Get
            Return Tables("ihaleler")
        End Get
    End Property
    Public ReadOnly Property ihale_detay As DataTable
        Get
            Return Tables("ihale_detay")
        End Get
    End Property
    Public ReadOnly Property muzekkere_bilgiler As DataTable
        Get
            Return Tables("muzekkere_bilgiler")
        End Get
    End Property
    Public ReadOnly Property muzekkere_malzemeler As DataTable
        Get
            Return Tables("muzekkere_malzemeler")
        End Get
    End Property
    Public ReadOnly Property muzekkere_stoka_eklenecek As DataTable
        Get
            Return Tables("muzekkere_stoka_eklenecek")
        End Get
    End Property
    Public ReadOnly Property pusula_bilgiler As DataTable
        Get
            Return Tables("pusula_bilgiler")
        End Get
    End Property
    Public ReadOnly Property pusula_malzemeler As DataTable
        Get
            Return Tables("pusula_malzemeler")
        End Get
    End Property
    Public ReadOnly Property pusula_stoka_eklenecek As DataTable
        Get
            Return Tables("pusula_stoka_eklenecek")
        End Get
    End Property
    Public ReadOnly Property tabela_kisiler As DataTable
        Get
            Return Tables("tabela_kisiler")
        End Get
    End Property
    Public ReadOnly Property tabela_kisi_sayilari As DataTable
        Get
            Return Tables("tabela_kisi_sayilari")
        End Get
    End Property
    Public ReadOnly Property tabela_malzemeler As DataTable
        Get
            Return Tables("tabela_malzemeler")
        End Get
    End Property
    Public ReadOnly Property tabela_yemekler As DataTable
        Get
            Return Tables("tabela_yemekler")
        End Get
    End Property
    Public ReadOnly Property tabela_stoka_eklenecek As DataTable
        Get
            Return Tables("tabela_stoka_eklenecek")
        End Get
    End Property

End Class

Namespace vt02DataSetTableAdapters

    ''' <summary>
    ''' Base for every adapter in this namespace. It supplies the database name "vt02" and the vt02
    ''' connection string from application settings.
    ''' </summary>
    Public MustInherit Class vt02Adaptoru
        Inherits VeriAdaptoru

        Protected Overrides ReadOnly Property VeritabaniAdi As String
            Get
                Return "vt02"
            End Get
        End Property
        Protected Overrides ReadOnly Property BaglantiCumlesi As String
            Get
                Return My.Settings.vt02ConnectionString
            End Get
        End Property
    End Class

    ' Belge tablolari: satirlari belge koduyla (ilk kolon) bulunur ve silinir.
    Public MustInherit Class BelgeAdaptoru
        Inherits vt02Adaptoru
        ''' <summary>
        ''' Set only by constructors and pasted into SQL text. TarihKolonu stays Nothing unless
        ''' passed. Three subclasses pass it, muzekkere_bilgiler, pusula_bilgiler and
        ''' tabela_kisiler, and only they expose Tarihlerarasi.
        ''' </summary>
        Protected ReadOnly Tablo, KodKolonu, TarihKolonu As String
        Protected Sub New(tablo As String, kodKolonu As String, Optional tarihKolonu As String = Nothing)
            Me.Tablo = tablo : Me.KodKolonu = kodKolonu : Me.TarihKolonu = tarihKolonu
        End Sub
        Public Function Fill(dt As DataTable) As Integer
            ' No ORDER BY, so rows return in database order.
            Return Doldur(dt, "SELECT * FROM " & Tablo)
        End Function
        Public Function Bul(dt As DataTable, kod As String) As Integer
            ' In detail tables such as ihale_detay or the *_malzemeler tables, one document code
            ' matches many rows, and all of them are returned.
            Return Doldur(dt, "SELECT * FROM " & Tablo & " WHERE " & KodKolonu & " = ?", kod)
        End Function
        Public Function Sil(kod As String) As Integer
            ' Deletes every row with that code. In a detail table this removes all lines of the
            ' document at once.
            Return Calistir("DELETE FROM " & Tablo & " WHERE " & KodKolonu & " = ?", kod)
        End Function
        Protected Function Tarihlerarasi(dt As DataTable, bas As Date, bit As Date) As Integer
            ' BETWEEN includes both bas and bit, and the rows are sorted by the same date column.
            Return Doldur(dt, "SELECT * FROM " & Tablo & " WHERE " & TarihKolonu & " BETWEEN ? AND ? ORDER BY " & TarihKolonu, bas, bit)
        End Function
    End Class

    Public Class mal_girisleriTableAdapter
        Inherits BelgeAdaptoru
        Public Sub New()
            ' No date column is passed to the base. The firm-and-date query below spells out
            ' belge_tarihi itself.
            MyBase.New("mal_girisleri", "mal_giris_kodu")
        End Sub
        Public Function Tarihlerarasi_Firma_Alimlari(dt As DataTable, firma_kodu As String, bas As Date, bit As Date) As Integer
            ' Filters by firm and by belge_tarihi, inclusive of both ends, in the same order as
            ' the three ? placeholders.
            Return Doldur(dt, "SELECT * FROM mal_girisleri WHERE firma_kodu = ? AND belge_tarihi BETWEEN ? AND ? ORDER BY belge_tarihi", firma_kodu, bas, bit)
        End Function
        ''' <summary>
        ''' This only forwards to Bul, which matches the mal_giris_kodu key column.
        ''' </summary>
        Public Function Mal_Giris_Koduna_Gore_Bul(dt As DataTable, mal_giris_kodu As String) As Integer
            Return Bul(dt, mal_giris_kodu)
        End Function
        Public Function Mal_Girisi_Sil(mal_giris_kodu As String) As Integer
            Return Sil(mal_giris_kodu)
        End Function
        ''' <summary>
        ''' Takes 28 values that go to Ekle in this order. Discount, VAT and totals arrive already
        ''' computed; nothing here derives tutar or kdv_tutari.
        ''' </summary>
        Public Function Insert(mal_giris_kodu As String, firma_kodu As String, firma_adi As String, belge_no As String, belge_tarihi As Date, verilen_belge_tarihi As Date, ambara_giris_tarihi As Date, fatura_tarihi As Date, verilen_belge_no As String, alinma_sekli As String, cilt_no As String, sira_no As String, fatura_no As String, malzeme_kodu As String, malzeme_adi As String, birim As String, depodaki_miktar As Decimal, alinan_miktar As Decimal, birim_fiyat As Decimal, iskonto_yuzde As Decimal, iskonto_tutari As Decimal, tutar As Decimal, kdv_yuzde As Decimal, kdv_tutari As Decimal, toplam_tutar As Decimal, iskonto_oncesi_tut As Decimal, mudur As String, ambar_memuru As String) As Integer
            Return Ekle(Tablo, mal_giris_kodu, firma_kodu, firma_adi, belge_no, belge_tarihi, verilen_belge_tarihi, ambara_giris_tarihi, fatura_tarihi, verilen_belge_no, alinma_sekli, cilt_no, sira_no, fatura_no, malzeme_kodu, malzeme_adi, birim, depodaki_miktar, alinan_miktar, birim_fiyat, iskonto_yuzde, iskonto_tutari, tutar, kdv_yuzde, kdv_tutari, toplam_tutar, iskonto_oncesi_tut, mudur, ambar_memuru)
        End Function
    End Class

    Public Class ihalelerTableAdapter
        Inherits BelgeAdaptoru
        Public Sub New()
            MyBase.New("ihaleler", "ihale_kodu")
        End Sub
        Public Function Insert(ihale_kodu As String, ihale_adi As String, firma_kodu As String, firma_adi As String, ihale_tarihi As Date, ihaleyi_yapan As String, notlar As String) As Integer
            Return Ekle(Tablo, ihale_kodu, ihale_adi, firma_kodu, firma_adi, ihale_tarihi, ihaleyi_yapan, notlar)
        End Function
    End Class

    Public Class ihale_detayTableAdapter
        Inherits BelgeAdaptoru
        Public Sub New()
            MyBase.New("ihale_detay", "ihale_kodu")
        End Sub
        ''' <summary>
        ''' Returns all detail lines of one tender through Bul.
        ''' </summary>
        Public Function Koda_Gore_Bul(dt As DataTable, ihale_kodu As String) As Integer
            Return Bul(dt, ihale_kodu)
        End Function
        ' Goreli: ihaleden alinan miktar kalandan duser (eksi miktar geri ekler).
        Public Function Mal_Cikisi(miktar As Decimal, ihale_kodu As String, malzeme_kodu As String) As Integer
            ' A tender line with kalan_miktar 50 drops to 38 when miktar is 12. Calling again with
            ' -12 restores 50.
            Return Calistir("UPDATE ihale_detay SET kalan_miktar = kalan_miktar - ? WHERE ihale_kodu = ? AND malzeme_kodu = ?", miktar, ihale_kodu, malzeme_kodu)
        End Function
        ''' <summary>
        ''' Both alinan_miktar and kalan_miktar are stored as given. Mal_Cikisi later changes only
        ''' kalan_miktar.
        ''' </summary>
        Public Function Insert(ihale_kodu As String, malzeme_kodu As String, malzeme_adi As String, birim As String, alinan_miktar As Decimal, kalan_miktar As Decimal, birim_fiyati As Decimal, iskonto_yuzde As Decimal, iskonto_tutar As Decimal, tutar As Decimal, kdv_yuzde As Decimal, kdv_tutar As Decimal, toplam_tutar As Decimal, iskonto_oncesi_tut As Decimal, ara_tutar As Decimal) As Integer
            Return Ekle(Tablo, ihale_kodu, malzeme_kodu, malzeme_adi, birim, alinan_miktar, kalan_miktar, birim_fiyati, iskonto_yuzde, iskonto_tutar, tutar, kdv_yuzde, kdv_tutar, toplam_tutar, iskonto_oncesi_tut, ara_tutar)
        End Function
    End Class

    Public Class muzekkere_bilgilerTableAdapter
        Inherits BelgeAdaptoru
        Public Sub New()
            ' belge_tarihi is passed as the date column, which makes Tarihlerarasi usable for this
            ' table.
            MyBase.New("muzekkere_bilgiler", "muzekkere_kodu", "belge_tarihi")
        End Sub
        ''' <summary>
        ''' Returns the notes whose belge_tarihi lies within bas and bit, inclusive, oldest first.
        ''' </summary>
        Public Function Tarihlerarasi_Muzekkereler(dt As DataTable, bas As Date, bit As Date) As Integer
            Return Tarihlerarasi(dt, bas, bit)
        End Function
        Public Function Insert(muzekkere_kodu As String, muessese_adi As String, cikilan_yer As String, cilt_no As String, belge_no As String, belge_tarihi As Date, teslim_alan As String, sira_no As String) As Integer
            Return Ekle(Tablo, muzekkere_kodu, muessese_adi, cikilan_yer, cilt_no, belge_no, belge_tarihi, teslim_alan, sira_no)
        End Function
    End Class

    ' muzekkere_malzemeler ve pusula_malzemeler ayni bicimdedir.
    Public MustInherit Class CikisMalzemeAdaptoru
        Inherits BelgeAdaptoru
        ''' <summary>
        ''' No date column is passed, so these line tables are read only by document code or in
        ''' full.
        ''' </summary>
        Protected Sub New(tablo As String, kodKolonu As String)
            MyBase.New(tablo, kodKolonu)
        End Sub
        ''' <summary>
        ''' One row per material on the document. The cikis_tutari and amount values arrive already
        ''' computed.
        ''' </summary>
        Public Function Insert(kod As String, malzeme_kodu As String, malzeme_adi As String, birimi As String, ambardaki_miktar As Decimal, cikilacak_miktar As Decimal, birim_fiyati As Decimal, cikis_tutari As Decimal, aciklama As String, minimum_miktar As Decimal) As Integer
            Return Ekle(Tablo, kod, malzeme_kodu, malzeme_adi, birimi, ambardaki_miktar, cikilacak_miktar, birim_fiyati, cikis_tutari, aciklama, minimum_miktar)
        End Function
    End Class

    ' Bir cikisin hangi stok dokumunden (mal_giris_kodu kolonunda dokum_kodu) ne kadar dustugu.
    Public MustInherit Class StokaEklenecekAdaptoru
        Inherits BelgeAdaptoru
        Protected Sub New(tablo As String, kodKolonu As String)
            MyBase.New(tablo, kodKolonu)
        End Sub
        ''' <summary>
        ''' Writes one row per lot touched by the document. Sil with the same document code removes
        ''' all of them together.
        ''' </summary>
        Public Function Insert(kod As String, mal_giris_kodu As String, eklenecek_miktar As Decimal) As Integer
            Return Ekle(Tablo, kod, mal_giris_kodu, eklenecek_miktar)
        End Function
    End Class

    Public Class muzekkere_malzemelerTableAdapter
        Inherits CikisMalzemeAdaptoru
        Public Sub New()
            MyBase.New("muzekkere_malzemeler", "muzekkere_kodu")
        End Sub
    End Class

    Public Class muzekkere_stoka_eklenecekTableAdapter
        Inherits StokaEklenecekAdaptoru
        Public Sub New()
            MyBase.New("muzekkere_stoka_eklenecek", "muzekkere_kodu")
        End Sub
    End Class

    Public Class pusula_bilgilerTableAdapter
        Inherits BelgeAdaptoru
        Public Sub New()
            ' Uses belge_tarihi, the same date column as muzekkere_bilgiler.
            MyBase.New("pusula_bilgiler", "pusula_kodu", "belge_tarihi")
        End Sub
        ''' <summary>
        ''' Inclusive date range, sorted by belge_tarihi.
        ''' </summary>
        Public Function Tarihlerarasi_Pusulalar(dt As DataTable, bas As Date, bit As Date) As Integer
            Return Tarihlerarasi(dt, bas, bit)
        End Function
        Public Function Insert(pusula_kodu As String, firma_adi As String, firma_kodu As String, belge_no As String, aciklama As String, belge_tarihi As Date, mudur As String) As Integer
            Return Ekle(Tablo, pusula_kodu, firma_adi, firma_kodu, belge_no, aciklama, belge_tarihi, mudur)
        End Function
    End Class

    Public Class pusula_malzemelerTableAdapter
        Inherits CikisMalzemeAdaptoru
        Public Sub New()
            MyBase.New("pusula_malzemeler", "pusula_kodu")
        End Sub
    End Class

    Public Class pusula_stoka_eklenecekTableAdapter
        Inherits StokaEklenecekAdaptoru
        Public Sub New()
            MyBase.New("pusula_stoka_eklenecek", "pusula_kodu")
        End Sub
    End Class

    Public Class tabela_kisilerTableAdapter
        Inherits BelgeAdaptoru
        Public Sub New()
            ' Unlike the other header tables, the date column here is named tarih.
            MyBase.New("tabela_kisiler", "tabela_kodu", "tarih")
        End Sub
        ''' <summary>
        ''' Inclusive range on tarih, oldest first.
        ''' </summary>
        Public Function Tarihlerarasi_Tabelalar(dt As DataTable, bas As Date, bit As Date) As Integer
            Return Tarihlerarasi(dt, bas, bit)
        End Function
        Public Function Insert(tabela_kodu As String, tarih As Date, asci As String, nobetci As String, tahakuk As String, mudur_yrd As String, mudur As String, mutemet As String) As Integer
            Return Ekle(Tablo, tabela_kodu, tarih, asci, nobetci, tahakuk, mudur_yrd, mudur, mutemet)
        End Function
    End Class

    Public Class tabela_kisi_sayilariTableAdapter
        Inherits BelgeAdaptoru
        Public Sub New()
            MyBase.New("tabela_kisi_sayilari", "tabela_kodu")
        End Sub
        ''' <summary>
        ''' Stores one row per kisi_turu, with whole-number counts for the sabah, ogle and aksam
        ''' meals.
        ''' </summary>
        Public Function Insert(tabela_kodu As String, kisi_turu As String, sabah As Integer, ogle As Integer, aksam As Integer) As Integer
            Return Ekle(Tablo, tabela_kodu, kisi_turu, sabah, ogle, aksam)
        End Function
    End Class

    Public Class tabela_malzemelerTableAdapter
        Inherits BelgeAdaptoru
        Public Sub New()
            MyBase.New("tabela_malzemeler", "tabela_kodu")
        End Sub
        ''' <summary>
        ''' Per-person amount and cost arrive already computed from the counts; nothing here divides
        ''' by them.
        ''' </summary>
        Public Function Insert(tabela_kodu As String, malzeme_kodu As String, malzeme_adi As String, cikis_miktari As Decimal, birimi As String, toplam_tutar As Decimal, ambarda_kalan As Decimal, kisi_basi_miktar As Decimal, kisi_basi_tutar As Decimal) As Integer
            Return Ekle(Tablo, tabela_kodu, malzeme_kodu, malzeme_adi, cikis_miktari, birimi, toplam_tutar, ambarda_kalan, kisi_basi_miktar, kisi_basi_tutar)
        End Function
    End Class

    Public Class tabela_yemeklerTableAdapter
        Inherits BelgeAdaptoru
        Public Sub New()
            MyBase.New("tabela_yemekler", "tabela_kodu")
        End Sub
        ''' <summary>
        ''' soa is stored as given.
        ''' </summary>
        Public Function Insert(tabela_kodu As String, yemek_adi As String, soa As String) As Integer
            Return Ekle(Tablo, tabela_kodu, yemek_adi, soa)
        End Function
    End Class

    Public Class tabela_stoka_eklenecekTableAdapter
        Inherits StokaEklenecekAdaptoru
        Public Sub New()
            MyBase.New("tabela_stoka_eklenecek", "tabela_kodu")
        End Sub
    End Class

    ''' <summary>
    ''' Holds one auto-property per vt02 adapter. Each stays Nothing until a caller assigns it.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits VeriAdaptoruYoneticisi
        Public Property ihale_detayTableAdapter As ihale_detayTableAdapter
        Public Property ihalelerTableAdapter As ihalelerTableAdapter
        Public Property mal_girisleriTableAdapter As mal_girisleriTableAdapter
        Public Property muzekkere_bilgilerTableAdapter As muzekkere_bilgilerTableAdapter
        Public Property muzekkere_malzemelerTableAdapter As muzekkere_malzemelerTableAdapter
        Public Property muzekkere_stoka_eklenecekTableAdapter As muzekkere_stoka_eklenecekTableAdapter
        Public Property pusula_bilgilerTableAdapter As pusula_bilgilerTableAdapter
        Public Property pusula_malzemelerTableAdapter As pusula_malzemelerTableAdapter
        Public Property pusula_stoka_eklenecekTableAdapter As pusula_stoka_eklenecekTableAdapter
        Public Property tabela_kisi_sayilariTableAdapter As tabela_kisi_sayilariTableAdapter
        Public Property tabela_kisilerTableAdapter As tabela_kisilerTableAdapter
        Public Property tabela_malzemelerTableAdapter As tabela_malzemelerTableAdapter
        Public Property tabela_stoka_eklenecekTableAdapter As tabela_stoka_eklenecekTableAdapter
        Public Property tabela_yemeklerTableAdapter As tabela_yemeklerTableAdapter
    End Class

End Namespace
