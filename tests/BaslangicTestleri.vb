''' <summary>
''' Runs the startup path: on a fresh database Form49 asks for a first Yonetici password, on later
''' openings it lists stored users for login, and Form1 loads the institution name and active year
''' when shown. The first test calls YeniVeritabani twice but then puts back the DataDirectory value
''' captured before the second call. As a result, the reopened Form49 reads the database the first
''' half wrote, shows Panel3 and accepts the saved password.
''' </summary>
Public Class BaslangicTestleri

    ' Ilk acilis: Yonetici sifresi olusturulur (duz metin saklanmaz), ana pencere acilir; sonraki acilista o sifreyle girilir.
    <Fact>
    Public Sub IlkAcilistaSifreOlusturulurVeSonrakiAcilistaGirilir()
        YeniVeritabani()
        Formlar.Form49.Show()
        ' Panel1 shows on a fresh database. Once a password is saved, the next opening shows
        ' Panel3 instead.
        Assert.True(Formlar.Form49.Panel1.Visible)
        Formlar.Form49.TextBox2.Text = "gizli1" : Formlar.Form49.TextBox3.Text = "gizli2"
        Dim m = Mesajlar(Sub() Tikla(Formlar.Form49.Label11))
        ' The message title is the part before '|'. A mismatch leaves Form1 hidden.
        Assert.Equal("Sifreler Uyusmuyor.!", m.Single().Split("|"c)(0))
        Assert.False(Formlar.Form1.Visible)
        Formlar.Form49.TextBox2.Text = "" : Formlar.Form49.TextBox3.Text = ""
        Assert.Contains("Bos!", Mesajlar(Sub() Tikla(Formlar.Form49.Label11)).Single())
        Formlar.Form49.TextBox2.Text = "gizli1" : Formlar.Form49.TextBox3.Text = "gizli1"
        Assert.Contains("Sifre Olusturma Basarili", Mesajlar(Sub() Tikla(Formlar.Form49.Label11)).Single())
        Assert.True(Formlar.Form1.Visible)
        Assert.Equal("Yonetici", Formlar.Form1.Label8.Text)
        Assert.NotEqual("gizli1", KayitliSifre("Yonetici"))

        Dim dizin = AppDomain.CurrentDomain.GetData("DataDirectory")
        YeniVeritabani()
        AppDomain.CurrentDomain.SetData("DataDirectory", dizin)
        Formlar.Form49.Show()
        Assert.True(Formlar.Form49.Panel3.Visible)
        Assert.Equal("Yonetici", Formlar.Form49.ComboBox1.Text)
        Formlar.Form49.TextBox1.Text = "gizli1"
        Assert.Empty(Mesajlar(Sub() Tikla(Formlar.Form49.Label5)))
        Assert.True(Formlar.Form1.Visible)
    End Sub

    ' Yonetici ve veritabaninda tanimli bir kullanici girer; yanlis sifre reddedilir; eski dosyada duz metin sifre ile de girilir.
    <Fact>
    Public Sub KullanicilarSifreleriyleGirerYanlisSifreReddedilir()
        YeniVeritabani()
        Dim kurum As New vt01DataSetTableAdapters.KurumTableAdapter
        kurum.kodguncelle("ok")
        Dim kullanicilar As New vt01DataSetTableAdapters.kullanicilarTableAdapter
        ' Three stored password forms are set up: Yonetici's through sifre_guncelle, "ayse"
        ' through the adapter's Insert, and "eski" as plain text by raw SQL. Each of them must
        ' still log in.
        kullanicilar.sifre_guncelle("ys", "Yonetici")
        kullanicilar.Insert("ayse", "as1")
        DogrudanSql("vt01", "INSERT INTO kullanicilar VALUES ('eski', 'e1')")
        Formlar.Form49.Show()
        Assert.Equal({"Yonetici", "ayse", "eski"}, Formlar.Form49.ComboBox1.Items.Cast(Of String)())
        Formlar.Form49.ComboBox1.SelectedIndex = 1
        Formlar.Form49.TextBox1.Text = "yanlis"
        Assert.Contains("Kullanici Sifresi Hatali.!", Mesajlar(Sub() Tikla(Formlar.Form49.Label5)).Single())
        Assert.False(Formlar.Form1.Visible)
        Formlar.Form49.TextBox1.Text = "as1"
        Tikla(Formlar.Form49.Label5)
        Assert.Equal("ayse", Formlar.Form1.Label8.Text)
        Assert.True(Formlar.Form1.Visible)
        Formlar.Form49.ComboBox1.SelectedItem = "eski"
        Formlar.Form49.TextBox1.Text = "e1"
        Tikla(Formlar.Form49.Label5)
        Assert.Equal("eski", Formlar.Form1.Label8.Text)
    End Sub

    ' Ana pencere kurum adini ve aktif yili gosterir; hic yil yoksa bu yili olusturur.
    <Fact>
    Public Sub AnaPencereKurumAdiniVeAktifYiliGosterir()
        YeniVeritabani()
        Formlar.Form1.Show()
        Assert.Equal("KURUM", Formlar.Form1.Label3.Text)
        Assert.Equal(CStr(Date.Today.Year), Formlar.Form1.Label2.Text)
        ' The single row is the current year, created on this first show. Once 2019 is added and
        ' made active, the grid has two rows and Label2 reads "2019".
        Assert.Equal(1, Formlar.Form1.YillarDataGridView.Rows.Count)
        Formlar.Form1.Close()

        Dim yillar As New vt01DataSetTableAdapters.yillarTableAdapter
        yillar.Insert(2019)
        Call New vt01DataSetTableAdapters.KurumTableAdapter().aktif_yil_guncelle(2019)
        Formlar.Form1.Show()
        Assert.Equal("2019", Formlar.Form1.Label2.Text)
        Assert.Equal(2, Formlar.Form1.YillarDataGridView.Rows.Count)
    End Sub

End Class
