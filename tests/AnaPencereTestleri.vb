Imports System.Reflection

Public Class AnaPencereTestleri

    ''' <summary>
    ''' Shows the shared Formlar.Form1 instance and writes the user name into Label8, which the
    ''' permission checks read as the current user. The same clicks are refused for "veli" and
    ''' allowed once Label8 says "Yonetici", with no login step. Each test gets back that same
    ''' instance.
    ''' </summary>
    Private Function Ana(kullanici As String) As Form1
        Formlar.Form1.Show()
        Formlar.Form1.Label8.Text = kullanici
        Return Formlar.Form1
    End Function

    ' Sabit Bilgiler: yetki 1'i olmayan kullanici reddedilir; bos kurum adi reddedilir; kaydedilen bilgiler ana pencereye yansir.
    <Fact>
    Public Sub SabitBilgilerGuncellenirYetkisizVeBosAdReddedilir()
        YeniVeritabani()
        Dim f1 = Ana("veli")
        ' A fresh database gives "veli" no permission rows, so clicking Label5 yields exactly one
        ' message: the restriction notice, with its title and text joined by '|'.
        Assert.Equal("Yetki Kisitlamasi|          Sabit Bilgiler Uzerinde Islem Yapma Yetkiniz Yoktur.", Mesajlar(Sub() Tikla(f1.Label5)).Single())
        f1.Label8.Text = "Yonetici"
        Modal(Of Form2)(Sub() Tikla(f1.Label5),
                        Sub(f)
                            Assert.Equal("KURUM", f.TextBox1.Text)
                            ' Whitespace only counts as an empty name, so the save is refused with
                            ' "Veri Eksik".
                            f.TextBox1.Text = "  "
                            Assert.StartsWith("Veri Eksik|", Mesajlar(Sub() Tikla(f.Button1)).Single())
                            f.TextBox1.Text = "Ornek Okulu" : f.TextBox2.Text = "Ankara" : f.TextBox4.Text = "Ali Mudur"
                            ' For this entry the saved value reads "2" in column 3 of the grid,
                            ' one more than the selected index.
                            f.ComboBox1.SelectedIndex = 1
                            ' Last() is used because the save may show more than one message; the
                            ' success notice is expected last.
                            Assert.StartsWith("Guncelleme Basarili|", Mesajlar(Sub() Tikla(f.Button1)).Last())
                        End Sub)
        Assert.Equal("Ornek Okulu", f1.Label3.Text)
        ' Row 0 of KurumDataGridView holds the institution record. Columns 0, 1, 3 and 5 carry the
        ' name, city, combo value and manager entered above.
        Dim satir = f1.KurumDataGridView.Rows(0)
        Assert.Equal({"Ornek Okulu", "Ankara", "2", "Ali Mudur"}, {satir.Cells(0).Value, satir.Cells(1).Value, satir.Cells(3).Value, satir.Cells(5).Value})
    End Sub

    ' Aktif yil: hatali ve kayitli yil reddedilir, yeni yil eklenip aktif yapilir, ana pencere onu gosterir.
    <Fact>
    Public Sub YilEklenirVeAktifYapilir()
        YeniVeritabani()
        Dim f1 = Ana("Yonetici")
        Modal(Of Form3)(Sub() Tikla(f1.Button2),
                        Sub(f)
                            f.TextBox1.Text = "20x7"
                            Assert.StartsWith("Yil Hatali|", Mesajlar(Sub() Tikla(f.Button2)).Single())
                            ' A fresh database already holds the current year, so entering it
                            ' again is refused as a duplicate.
                            f.TextBox1.Text = CStr(Date.Today.Year)
                            Assert.StartsWith("Yil Daha Onceden Kayitlanmis|", Mesajlar(Sub() Tikla(f.Button2)).Single())
                            f.TextBox1.Text = "2030"
                            ' The add step's message isn't checked. After it, the list holds the
                            ' current year and 2030, with 2030 selected.
                            Mesajlar(Sub() Tikla(f.Button2))
                            Assert.Equal(2, f.ListBox1.Items.Count)
                            Assert.Equal("2030", f.ListBox1.Text)
                            ' Button1 confirms the selected year as active. The new year then
                            ' shows on Form1's Label2 and in column 4 of the institution row.
                            Assert.StartsWith("Aktif Yil Onayi|", Mesajlar(Sub() Tikla(f.Button1)).Single())
                        End Sub)
        Assert.Equal("2030", f1.Label2.Text)
        Assert.Equal(2030, CInt(f1.KurumDataGridView.Rows(0).Cells(4).Value))
    End Sub

    ' Sifremi Unuttum: farkli sifreler reddedilir; yeni Yonetici sifresi kaydedilir ve onunla girilir.
    <Fact>
    Public Sub YoneticiSifresiSifirlanirVeOnunlaGirilir()
        YeniVeritabani()
        ' kodguncelle("ok") is stored before Form49 opens, as in the other tests that go through
        ' the login form.
        Call New vt01DataSetTableAdapters.KurumTableAdapter().kodguncelle("ok")
        Dim f49 = Formlar.Form49
        f49.Show()
        ' Label3 opens Form52 without a modal loop, so the test reads its Visible flag directly.
        Tikla(f49.Label3)
        Dim f52 = Formlar.Form52
        Assert.True(f52.Visible)
        f52.TextBox1.Text = "a1" : f52.TextBox2.Text = "a2"
        Assert.StartsWith("Sifreler Uyusmuyor.!|", Mesajlar(Sub() Tikla(f52.Button1)).Single())
        Assert.Equal("", f52.TextBox1.Text & f52.TextBox2.Text)
        f52.TextBox1.Text = "yeni1" : f52.TextBox2.Text = "yeni1"
        Assert.StartsWith("Sifre Degistirme Basarili.!|", Mesajlar(Sub() Tikla(f52.Button1)).Single())
        Assert.False(f52.Visible)
        ' No user is picked here, so the login uses the combo's preselected entry. An empty
        ' message list together with a visible Form1 marks a successful login.
        f49.TextBox1.Text = "yeni1"
        Assert.Empty(Mesajlar(Sub() Tikla(f49.Label5)))
        Assert.True(Formlar.Form1.Visible)
        Assert.Equal("Yonetici", Formlar.Form1.Label8.Text)
    End Sub

    ''' <summary>
    ''' DataGridView.OnCellClick is protected, so it is invoked through reflection with cell (0, 0)
    ''' to raise CellClick as a click on the first row would. Form50 then loads that row's user, as
    ''' Label9 shows. The grid lists only created users: after the single one is deleted, it has no
    ''' rows.
    ''' </summary>
    Private Sub KullaniciSec(f As Form50)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1, {New DataGridViewCellEventArgs(0, 0)})
    End Sub

    ' Kullanici yonetimi: kullanici olusturulur ve yetkilendirilir, o kullanici girer, yetkisi olmayan ekran reddedilir;
    ' sifresi ve yetkileri degistirilir, sonra silinir.
    <Fact>
    Public Sub KullaniciOlusturulurGirerDegistirilirSilinir()
        YeniVeritabani()
        Call New vt01DataSetTableAdapters.KurumTableAdapter().kodguncelle("ok")
        Dim f1 = Ana("Yonetici")
        Modal(Of Form50)(Sub() Tikla(f1.Label6),
                         Sub(f)
                             Modal(Of Form51)(Sub() Tikla(f.Button1),
                                              Sub(y)
                                                  y.TextBox26.Text = "veli" : y.TextBox1.Text = "v1" : y.TextBox2.Text = "v1"
                                                  Assert.StartsWith("Kullanici Olusturma Basarili|", Mesajlar(Sub() Tikla(y.Button3)).Single())
                                                  Assert.NotEqual("v1", KayitliSifre("veli"))
                                              End Sub)
                             KullaniciSec(f)
                             Assert.Equal("veli", f.Label9.Text)
                             ' CheckBox26 maps to permission 26, and later CheckBox1 maps to
                             ' permission 1. The saved set then reads {1, 26}.
                             f.CheckBox26.Checked = True
                             Assert.StartsWith("Guncelleme Basarili|", Mesajlar(Sub() Tikla(f.Button3)).Last())
                         End Sub)

        Formlar.Form49.Show()
        Formlar.Form49.ComboBox1.SelectedItem = "veli"
        Formlar.Form49.TextBox1.Text = "v1"
        ' Logging in as "veli" rewrites Label8 on the same Form1 instance, so its permission
        ' checks now apply to that user.
        Assert.Empty(Mesajlar(Sub() Tikla(Formlar.Form49.Label5)))
        Assert.Equal("veli", f1.Label8.Text)
        ' Holding only permission 26, "veli" is refused both Label5 and Label6.
        Assert.StartsWith("Yetki Kisitlamasi|", Mesajlar(Sub() Tikla(f1.Label5)).Single())
        Assert.StartsWith("Yetki Kisitlamasi|", Mesajlar(Sub() Tikla(f1.Label6)).Single())

        f1.Label8.Text = "Yonetici"
        Modal(Of Form50)(Sub() Tikla(f1.Label6),
                         Sub(f)
                             KullaniciSec(f)
                             Assert.True(f.CheckBox26.Checked)
                             f.CheckBox1.Checked = True
                             ' Filling the password boxes makes the same Button3 save change the
                             ' password as well as the permissions. SifreDogru confirms that the
                             ' stored value matches "v2" even though it differs from it.
                             f.TextBox1.Text = "v2" : f.TextBox2.Text = "v2"
                             Mesajlar(Sub() Tikla(f.Button3))
                             Assert.NotEqual("v2", KayitliSifre("veli"))
                             Assert.True(New vt01DataSetTableAdapters.kullanicilarTableAdapter().SifreDogru("v2", KayitliSifre("veli")))
                             Dim ds As New vt01DataSet
                             Call New vt01DataSetTableAdapters.yetkilerTableAdapter().Tum_Yetki_bul(ds.yetkiler, "veli")
                             Assert.Equal({1, 26}, ds.yetkiler.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("yetki"))).OrderBy(Function(k) k))
                             Assert.StartsWith("Silme Islemi Basarili|", Mesajlar(Sub() Tikla(f.Button2)).Last())
                             Assert.Equal(0, f.DataGridView1.Rows.Count)
                             ' ds.yetkiler is refilled in place, so the zero count also relies on
                             ' this fill replacing the two rows loaded earlier rather than adding
                             ' to them. Deleting the user removed its permission rows too.
                             Call New vt01DataSetTableAdapters.yetkilerTableAdapter().Tum_Yetki_bul(ds.yetkiler, "veli")
                             Assert.Equal(0, ds.yetkiler.Rows.Count)
                         End Sub)
    End Sub

    ' Hakkinda penceresi ve uc bos pencere ana pencereden acilir.
    <Fact>
    Public Sub HakkindaVeUcPencereAcilir()
        YeniVeritabani()
        Dim f1 = Ana("Yonetici")
        ' Form61 fills Label1 with text, while Form53, Form54 and Form62 open with no controls at
        ' all.
        Modal(Of Form61)(Sub() Tikla(f1.Label24), Sub(f) Assert.NotEqual("", f.Label1.Text))
        Modal(Of Form53)(Sub() Tikla(f1.Label18), Sub(f) Assert.Equal(0, f.Controls.Count))
        Modal(Of Form54)(Sub() Tikla(f1.Label17), Sub(f) Assert.Equal(0, f.Controls.Count))
        Modal(Of Form62)(Sub() Tikla(f1.Label25), Sub(f) Assert.Equal(0, f.Controls.Count))
    End Sub

End Class
