''' <summary>
''' Tests the Temel Tanimlar screens opened from Form4: the plain code/name screens, malzeme, yemek
''' and menu definitions, and a permission refusal. TemelTanimlar puts the user name into Form1's
''' Label8 and runs a callback on the modal Form4. KodAdEkrani walks any code/name screen by control
''' names, so one generic routine serves four forms. Picker forms (Form11, Form19) open as nested
''' Modal calls inside their parent form's callback. Within each callback the steps depend on the
''' previous save, so their order cannot be changed freely.
''' </summary>
Public Class TemelTanimlarTestleri

    ' Ana pencere verilen kullaniciyla acik; Temel Tanimlar (Form4) dogrudan acilir (lisans denetimi burada gecmez).
    Private Sub TemelTanimlar(kullanici As String, icinde As Action(Of Form4))
        ' Form1 must exist before its Label8 is set, because that label is where the user name is
        ' read from.
        Formlar.Form1.Show()
        Formlar.Form1.Label8.Text = kullanici
        Modal(Of Form4)(Sub() Formlar.Form4.ShowDialog(), icinde)
    End Sub

    ' Kod/ad ekrani: bos kod ve bos ad reddedilir; eklenir, getirilip guncellenir, silinir.
    Private Sub KodAdEkrani(Of T As Form)(dugme As Button, liste As String)
        Modal(Of T)(Sub() Tikla(dugme),
                    Sub(f)
                        ' Find searches nested containers and takes the first match. A missing
                        ' name throws here because the returned array is empty.
                        Dim c = Function(ad As String) f.Controls.Find(ad, True)(0)
                        Dim grid = CType(c(liste), DataGridView)
                        c("TextBox1").Text = "" : c("TextBox2").Text = "Bir"
                        Assert.StartsWith("Kod Girilmemis|", Mesajlar(Sub() Tikla(c("Button3"))).Single())
                        c("TextBox1").Text = "K1" : c("TextBox2").Text = " "
                        ' A single space counts as a missing name. Contains is used because the
                        ' title wording varies between screens.
                        Assert.Contains("Girilmemis|", Mesajlar(Sub() Tikla(c("Button3"))).Single())
                        c("TextBox2").Text = "Bir"
                        ' Last is used because a successful save may show more than one message.
                        Assert.StartsWith("Islem Basarili|", Mesajlar(Sub() Tikla(c("Button3"))).Last())
                        ' Button1 loads the record for the code in TextBox1 back into the text
                        ' boxes.
                        Tikla(c("Button1"))
                        Assert.Equal("K1|Bir", c("TextBox1").Text & "|" & c("TextBox2").Text)
                        c("TextBox2").Text = "Iki"
                        Mesajlar(Sub() Tikla(c("Button3")))
                        ' Saving an existing code updates it in place: the grid still has one row,
                        ' now K1|Iki.
                        Assert.Equal("K1|Iki", grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & "|" & r.Cells(1).Value).Single())
                        c("TextBox1").Text = "K1"
                        ' Button4 deletes by the code in TextBox1, which leaves the grid empty.
                        Assert.StartsWith("Islem Basarili|", Mesajlar(Sub() Tikla(c("Button4"))).Last())
                        Assert.Equal(0, grid.Rows.Count)
                    End Sub)
    End Sub

    ' Firma, stok grubu, malzeme birimi ve yemek grubu Form4'ten acilan ekranlarinda tanimlanir, guncellenir, silinir.
    <Fact>
    Public Sub FirmaGrupVeBirimTanimlanirGuncellenirSilinir()
        YeniVeritabani()
        TemelTanimlar("Yonetici", Sub(f4)
                                      ' Button4 and Button6 open Form8 and Form10, which have
                                      ' their own tests below.
                                      KodAdEkrani(Of Form5)(f4.Button1, "FirmalarDataGridView")
                                      KodAdEkrani(Of Form6)(f4.Button2, "Stok_gruplariDataGridView")
                                      KodAdEkrani(Of Form7)(f4.Button3, "Malzeme_birimleriDataGridView")
                                      KodAdEkrani(Of Form9)(f4.Button5, "Yemek_gruplariDataGridView")
                                  End Sub)
    End Sub

    ' Malzeme grubu ve birimiyle eklenir; ayni kodla kayit onu gunceller (ikinci satir olmaz, temiz ekranda da stok
    ' korunur; yazilamayan kayit eskisini silmez); bos kod reddedilir; silinir.
    <Fact>
    Public Sub MalzemeEklenirGuncellenirSilinir()
        YeniVeritabani()
        Call New vt01DataSetTableAdapters.stok_gruplariTableAdapter().Insert("G1", "BAKLIYAT")
        ' Only one group and one unit exist, and the saved row below carries their names although
        ' the test never selects them.
        Call New vt01DataSetTableAdapters.malzeme_birimleriTableAdapter().Insert("KG", "KILOGRAM")
        TemelTanimlar("Yonetici", Sub(f4) Modal(Of Form8)(Sub() Tikla(f4.Button4),
            Sub(f)
                ' A fresh Form8 has no code, so the first save is refused.
                Assert.StartsWith("Kod Girilmemis|", Mesajlar(Sub() Tikla(f.Button3)).Single())
                f.TextBox1.Text = "M1" : f.TextBox3.Text = "MERCIMEK"
                Mesajlar(Sub() Tikla(f.Button3))
                f.TextBox1.Text = "M1" : f.TextBox3.Text = "KIRMIZI MERCIMEK"
                Mesajlar(Sub() Tikla(f.Button3))
                ' Single proves that the second save with the same code replaced the row instead
                ' of adding one.
                Dim r = f.Vt01DataSet.malzemeler.Rows.Cast(Of DataRow).Single()
                Assert.Equal("M1|KIRMIZI MERCIMEK|BAKLIYAT|KILOGRAM", r("kodu") & "|" & r("adi") & "|" & r("grup_adi") & "|" & r("brim_adi"))
                ' The stock is changed behind the form so that the re-save must keep 7 rather than
                ' write its own value.
                Call New vt01DataSetTableAdapters.malzemelerTableAdapter().Miktar_Guncelle(7, "M1")
                f.TextBox1.Text = "M1" : f.TextBox3.Text = "KIRMIZI MERCIMEK" : f.TextBox4.Text = "x"
                ' A non-numeric TextBox4 makes the save fail; the next save then has to find the
                ' original row still there.
                Assert.StartsWith("Kayit Yapilamadi|", Mesajlar(Sub() Tikla(f.Button3)).Last())
                f.TextBox4.Text = "1"
                Mesajlar(Sub() Tikla(f.Button3))
                Assert.Equal(7D, f.Vt01DataSet.malzemeler.Rows.Cast(Of DataRow).Single()("ambardaki_miktar"))
                ' Button1 reloads M1 so that Button4 deletes that record.
                Tikla(f.Button1)
                Assert.StartsWith("Islem Basarili|", Mesajlar(Sub() Tikla(f.Button4)).Last())
                Assert.Equal(0, f.MalzemelerDataGridView.Rows.Count)
            End Sub))
    End Sub

    ' Yemek Form11'den secilen malzemeyle tanimlanir: grupsuz yemek reddedilir; kaydedilir, guncellenir, silinir.
    <Fact>
    Public Sub YemekMalzemeleriyleTanimlanirGuncellenirSilinir()
        YeniVeritabani()
        Call New vt01DataSetTableAdapters.malzemelerTableAdapter().Insert("M1", "MERCIMEK", "", "KILOGRAM", 0, 0, "GIDA", "", 0, 0, 0)
        ' Picks the first material in Form11, checks that Form10 came back enabled, and sets the
        ' amount in cell 4 and the dish code and name.
        Dim malzemeSec = Sub(f As Form10)
                             Modal(Of Form11)(Sub() Tikla(f.Button3),
                                              Sub(p)
                                                  p.MalzemelerDataGridView.Rows(0).Cells(0).Value = True
                                                  Tikla(p.Button3)
                                              End Sub)
                             Dim acik = f.Enabled : f.Enabled = True ' kapali kalan form Modal'la kapanmaz; test takilmadan dussun diye once acilir
                             ' acik is read before the forced enable, so this checks that the
                             ' picker itself re-enabled the form.
                             Assert.True(acik)
                             f.DataGridView1.Rows(0).Cells(4).Value = "0.050"
                             f.TextBox1.Text = "MCRB" : f.TextBox2.Text = "MERCIMEK CORBASI"
                         End Sub
        TemelTanimlar("Yonetici", Sub(f4)
                                      Modal(Of Form10)(Sub() Tikla(f4.Button6),
                                                       Sub(f)
                                                           malzemeSec(f)
                                                           ' No yemek group exists yet, so the save is refused.
                                                           Assert.StartsWith("Yemek Grubu Secilmemis|", Mesajlar(Sub() Tikla(f.Button6)).Single())
                                                       End Sub)
                                      ' The group is inserted while Form4 is still open, before
                                      ' Form10 is reopened and reads it.
                                      Call New vt01DataSetTableAdapters.yemek_gruplariTableAdapter().Insert("YG1", "CORBALAR")
                                      Modal(Of Form10)(Sub() Tikla(f4.Button6),
                                                       Sub(f)
                                                           malzemeSec(f)
                                                           Assert.StartsWith("Islem Basarili|", Mesajlar(Sub() Tikla(f.Button6)).Last())
                                                           Tikla(f.Button1)
                                                           ' The typed "0.050" is read back as 0.05.
                                                           Assert.Equal(0.05D, CDec(f.DataGridView1.Rows.Cast(Of DataGridViewRow).Single().Cells(4).Value))
                                                           f.TextBox2.Text = "EZOGELIN"
                                                           Mesajlar(Sub() Tikla(f.Button6))
                                                           ' ItemArray follows the column order group, code,
                                                           ' name, the same order as the yemeklerTableAdapter
                                                           ' Insert arguments.
                                                           Assert.Equal("YG1|MCRB|EZOGELIN", String.Join("|", f.Vt01DataSet.yemekler.Rows.Cast(Of DataRow).Single().ItemArray))
                                                           Assert.StartsWith("Islem Basarili|", Mesajlar(Sub() Tikla(f.Button4)).Last())
                                                           Assert.Equal(0, f.YemeklerDataGridView.Rows.Count)
                                                           f.Yemek_icerikTableAdapter.Yemek_Icerigi_Bul(f.Vt01DataSet.yemek_icerik, "MCRB")
                                                           ' Deleting the dish also removed its yemek_icerik
                                                           ' rows, so the refill finds none for MCRB.
                                                           Assert.Equal(0, f.Vt01DataSet.yemek_icerik.Rows.Count)
                                                       End Sub)
                                  End Sub)
    End Sub

    ' Menu Form19'dan secilen yemeklerle tanimlanir ve silinir.
    <Fact>
    Public Sub MenuYemekleriyleTanimlanirSilinir()
        YeniVeritabani()
        Call New vt01DataSetTableAdapters.yemeklerTableAdapter().Insert("YG1", "MCRB", "MERCIMEK CORBASI")
        Call New vt01DataSetTableAdapters.yemeklerTableAdapter().Insert("YG1", "PLV", "PILAV")
        TemelTanimlar("Yonetici", Sub(f4) Modal(Of Form18)(Sub() Tikla(f4.Button7),
            Sub(f)
                Modal(Of Form19)(Sub() Tikla(f.Button3),
                                 Sub(p)
                                     p.YemeklerDataGridView.Rows(0).Cells(0).Value = True
                                     ' Both seeded dishes are ticked, which gives the two
                                     ' menu_icerik rows counted below.
                                     p.YemeklerDataGridView.Rows(1).Cells(0).Value = True
                                     Tikla(p.Button3)
                                 End Sub)
                Dim acik = f.Enabled : f.Enabled = True
                Assert.True(acik)
                ' SelectedIndex 1 is saved as "O" in the menu row.
                f.TextBox1.Text = "MN1" : f.TextBox2.Text = "OGLE MENUSU" : f.ComboBox1.SelectedIndex = 1
                Assert.StartsWith("Islem Basarili|", Mesajlar(Sub() Tikla(f.Button6)).Last())
                Assert.Equal("MN1|OGLE MENUSU|O", String.Join("|", f.Vt01DataSet.menuler.Rows.Cast(Of DataRow).Single().ItemArray))
                f.Menu_icerikTableAdapter.Icerik_Bul(f.Vt01DataSet.menu_icerik, "MN1")
                Assert.Equal(2, f.Vt01DataSet.menu_icerik.Rows.Count)
                Assert.StartsWith("Islem Basarili|", Mesajlar(Sub() Tikla(f.Button4)).Last())
                Assert.Equal(0, f.MenulerDataGridView.Rows.Count)
                ' The refill after delete shows that the content rows went with the menu.
                f.Menu_icerikTableAdapter.Icerik_Bul(f.Vt01DataSet.menu_icerik, "MN1")
                Assert.Equal(0, f.Vt01DataSet.menu_icerik.Rows.Count)
            End Sub))
    End Sub

    ' Yetki 5'i olmayan kullanici Malzemeler ekranina giremez; yetkili oldugu Firma Bilgileri acilir.
    <Fact>
    Public Sub YetkisizKullaniciMalzemelereGiremez()
        YeniVeritabani()
        Call New vt01DataSetTableAdapters.kullanicilarTableAdapter().Insert("ali", "1")
        ' ali holds only permission 2; the Form5 screen still opens for him below.
        Call New vt01DataSetTableAdapters.yetkilerTableAdapter().Insert("ali", 2)
        TemelTanimlar("ali", Sub(f4)
                                 ' The message is compared exactly, spaces included.
                                 Assert.Equal("Yetki Kisitlamasi|          Malzemeler Uzerinde Islem Yapma Yetkiniz Yoktur.", Mesajlar(Sub() Tikla(f4.Button4)).Single())
                                 ' The refusal stops before Form8 is created or shown.
                                 Assert.Empty(Application.OpenForms.OfType(Of Form8)())
                                 ' The Firmalar grid is empty in a fresh database.
                                 Modal(Of Form5)(Sub() Tikla(f4.Button1), Sub(f) Assert.Equal(0, f.FirmalarDataGridView.Rows.Count))
                             End Sub)
    End Sub

End Class
