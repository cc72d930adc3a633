''' <summary>
''' End-to-end tests that drive the warehouse, tender, payment and report screens through their
''' forms against a fresh database, then check both the messages shown and the rows left in the vt01
''' and vt02 tables. Each test starts with Hazirla and nests Modal calls: the first lambda opens a
''' form, usually by clicking a button on the enclosing one, and the second receives that form, so
''' the nesting must follow the order in which the screens open. MalGirisi records a standard
''' two-material entry and is reused by several tests. MalzemesizKayitGeriAlinir is passed into save
''' and delete paths to show that a failure partway through leaves stock and firm balances
''' untouched. Report tests read the sheet the program exports: when the Excel object becomes
''' visible, it writes the active sheet to a temp CSV and prints that file's path to standard
''' output.
''' </summary>
Public Class AmbarOdemeTestleri

    ' Yonetici olarak ana pencere, bir firma ve minimumu 5 olan iki malzeme (KDV %8).
    Private Sub Hazirla()
        ' The database is rebuilt before seeding, so each test sees only the firm and two
        ' materials inserted here, with zero stock and zero balances.
        YeniVeritabani()
        Formlar.Form1.Show()
        ' The user name in this label governs access; YetkisizKullaniciMalGirisineAlinmaz shows
        ' that a different name is refused at the first step of a new entry.
        Formlar.Form1.Label8.Text = "Yonetici"
        Call New vt01DataSetTableAdapters.firmalarTableAdapter().Insert("F1", "Alfa Gida", "", "", "", "", "", "", "", "", "", "", "", 0, 0, 0)
        Dim m As New vt01DataSetTableAdapters.malzemelerTableAdapter
        ' The trailing numbers are the ones the entry totals and the minimum-stock report rely on:
        ' a minimum of 5, a starting stock of 0 and a VAT rate of 8.
        m.Insert("M1", "Un", "Gida", "Kg", 5, 0, "GIDA", "", 0, 2, 8)
        m.Insert("M2", "Seker", "Gida", "Kg", 5, 0, "GIDA", "", 0, 3, 8)
    End Sub

    ''' <summary>
    ''' Fills a new dataset on each call, so every snapshot reflects the database at that moment
    ''' rather than cached rows.
    ''' </summary>
    Private Function Vt01() As vt01DataSet
        Dim ds As New vt01DataSet
        Call New vt01DataSetTableAdapters.malzemelerTableAdapter().Fill(ds.malzemeler)
        Call New vt01DataSetTableAdapters.firmalarTableAdapter().Fill(ds.firmalar)
        Return ds
    End Function

    Private Function Sutun(dt As DataTable, ad As String) As Decimal()
        ' CDec makes the values comparable with Decimal array literals such as {10D, 10D}; the
        ' result follows the table's row order.
        Return dt.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r(ad))).ToArray()
    End Function

    ' Eylemin actigi Excel sayfasi (stubs/Excel.vb'nin yazdigi CSV) satir satir.
    Private Function Excel(eylem As Action) As String()
        ' Standard output is redirected only while the action runs, and the Finally block restores
        ' it even if the action throws, so later tests still write to the real console.
        Dim cikti As New IO.StringWriter, eski = Console.Out
        Console.SetOut(cikti)
        Try
            eylem()
        Finally
            Console.SetOut(eski)
        End Try
        ' The exported file's path is the last line printed, so the captured text is split on LF
        ' and the last piece is trimmed to drop a trailing CR before the CSV is read line by line.
        Return IO.File.ReadAllLines(cikti.ToString().Trim().Split(ControlChars.Lf).Last().Trim())
    End Function

    ' Form12 > Yeni Mal Girisi: Form14'te iki malzeme secilir, her biri 10 x 2 (KDV ile 21.60).
    Private Function MalGirisi(f12 As Form12, faturaNo As String, Optional firma As Integer = 0, Optional kayittanOnce As Action(Of Form13) = Nothing) As List(Of String)
        Dim m As List(Of String) = Nothing
        ' Nested modals open Form13 from Button1, then Form14 from Form13's Button3; ticking every
        ' row in Form14 copies both materials into Form13's grid.
        Modal(Of Form13)(Sub() Tikla(f12.Button1),
                         Sub(f)
                             f.TextBox3.Text = faturaNo
                             f.FirmalarComboBox.SelectedIndex = firma
                             Modal(Of Form14)(Sub() Tikla(f.Button3),
                                              Sub(g)
                                                  For Each r As DataGridViewRow In g.MalzemelerDataGridView.Rows
                                                      r.Cells(0).Value = True
                                                  Next
                                                  Tikla(g.Button3)
                                              End Sub)
                             For Each r As DataGridViewRow In f.DataGridView1.Rows
                                 ' Column 4 is quantity and column 5 is unit price, so each line
                                 ' is 10 x 2 = 20, or 21.60 with 8% VAT. Both lines together give
                                 ' 43.20, the figure the tests expect for borc and bakiye.
                                 r.Cells(4).Value = "10" : r.Cells(5).Value = "2"
                             Next
                             ' The hook runs after the grid is filled and before the real save, so
                             ' a test can first try a failing save on the same form.
                             If kayittanOnce IsNot Nothing Then kayittanOnce(f)
                             ' Only the messages from the final save click are returned to the
                             ' caller.
                             m = Mesajlar(Sub() Tikla(f.Button6))
                         End Sub)
        Return m
    End Function

    ' Mal girisi: malzemesiz giris reddedilir; kaydi olmayan malzemeli giris hicbir sey yazmaz; iki malzemeli giris
    ' stogu, partileri, firma borcunu ve satirlari bir kez yazar.
    <Fact>
    Public Sub MalGirisiKaydedilir()
        Hazirla()
        Modal(Of Form12)(Sub() Formlar.Form12.ShowDialog(),
                         Sub(f12)
                             Modal(Of Form13)(Sub() Tikla(f12.Button1),
                                              Sub(f)
                                                  ' The quantity and price header cells must have the
                                                  ' same colours as the two legend labels.
                                                  Assert.Equal(f.Label19.BackColor, f.DataGridView1.Columns(4).HeaderCell.Style.BackColor)
                                                  Assert.Equal(f.Label20.BackColor, f.DataGridView1.Columns(5).HeaderCell.Style.BackColor)
                                                  ' Saving with an empty grid must show exactly one
                                                  ' message with this title.
                                                  Assert.StartsWith("Giris Yapilacak Malzeme Yok|", Mesajlar(Sub() Tikla(f.Button6)).Single())
                                              End Sub)
                             ' The hook first makes a save fail with M2 missing, then the second
                             ' save succeeds; Last is used because the save may show more than one
                             ' message.
                             Assert.StartsWith("Islem Basarili|", MalGirisi(f12, "FT-1", kayittanOnce:=Sub(f) MalzemesizKayitGeriAlinir(Sub() Tikla(f.Button6), f.ExcelBekle)).Last())
                         End Sub)
        Dim ds = Vt01()
        ' Each material's stock rises from 0 to 10, which shows the successful save wrote stock
        ' only once despite the earlier failed attempt.
        Assert.Equal({10D, 10D}, Sutun(ds.malzemeler, "ambardaki_miktar"))
        Assert.Equal(43.2D, ds.firmalar.Rows(0)("borc"))
        Assert.Equal(43.2D, ds.firmalar.Rows(0)("bakiye"))
        Call New vt01DataSetTableAdapters.stok_dokumTableAdapter().Malzeme_Koduna_Gore_Bul(ds.stok_dokum, "M1")
        ' A single stok_dokum row per material shows that the batch was recorded once.
        Assert.Equal(10D, ds.stok_dokum.Rows.Cast(Of DataRow)().Single()("kalan_miktar"))
        Dim ds2 As New vt02DataSet
        Dim kod = CStr(ds.stok_dokum.Rows(0)("mal_giris_kodu"))
        Call New vt02DataSetTableAdapters.mal_girisleriTableAdapter().Mal_Giris_Koduna_Gore_Bul(ds2.mal_girisleri, kod)
        ' Both material lines share one entry code, and that code is taken from the M1 batch row.
        Assert.Equal(2, ds2.mal_girisleri.Rows.Count)
        Assert.Equal("FT-1", ds2.mal_girisleri.Rows(0)("fatura_no"))
    End Sub

    ' M2'nin kaydi yokken kaydet (ya da sil) hata verir ve hicbir degisiklik kalmaz; M2 geri gelince islem tekrarlanabilir.
    Private Sub MalzemesizKayitGeriAlinir(kaydet As Action, bekle As Label)
        ' The snapshot is taken before M2 is removed, so restoring it later and comparing against
        ' a fresh snapshot proves nothing changed.
        Dim once = Vt01()
        Dim m As New vt01DataSetTableAdapters.malzemelerTableAdapter
        m.Malzeme_Sil("M2")
        ' The same helper is used for saving and deleting, so the pattern accepts either failure
        ' title.
        Assert.Matches("^(Kayit|Silme) Yapilamadi\|", Mesajlar(kaydet).Last())
        ' The waiting label must be hidden again after the failure, not left on screen.
        Assert.False(bekle.Visible)
        ' M2 is re-inserted with the stock from the snapshot's second row, so the stock comparison
        ' below can only pass if the failed operation changed nothing.
        m.Insert("M2", "Seker", "Gida", "Kg", 5, 0, "GIDA", "", once.malzemeler.Rows(1)("ambardaki_miktar"), 3, 8)
        Dim sonra = Vt01()
        Assert.Equal(Sutun(once.malzemeler, "ambardaki_miktar"), Sutun(sonra.malzemeler, "ambardaki_miktar"))
        Assert.Equal(once.firmalar.Rows(0)("bakiye"), sonra.firmalar.Rows(0)("bakiye"))
    End Sub

    ' Mal girisi gecmisi: giris Form16'dan bulunup Form15'e yuklenir, silinince stok ve firma bakiyesi geri gelir;
    ' kaydi olmayan malzemeli silme hicbir sey degistirmez.
    <Fact>
    Public Sub MalGirisiBulunurVeSilinir()
        Hazirla()
        Modal(Of Form12)(Sub() Formlar.Form12.ShowDialog(),
                         Sub(f12)
                             MalGirisi(f12, "FT-1")
                             Modal(Of Form15)(Sub() Tikla(f12.Button3),
                                              Sub(f)
                                                  ' Form16's Button6 chooses the found entry and loads
                                                  ' it back into Form15, which then shows its two
                                                  ' lines and invoice number.
                                                  Modal(Of Form16)(Sub() Tikla(f.Button9), Sub(g) Tikla(g.Button6))
                                                  Assert.Equal(2, f.DataGridView1.Rows.Count)
                                                  Assert.Equal("FT-1", f.TextBox3.Text)
                                                  MalzemesizKayitGeriAlinir(Sub() Tikla(f.Button6), f.ExcelBekle)
                                                  Assert.StartsWith("Silme Basarili|", Mesajlar(Sub() Tikla(f.Button6)).Last())
                                              End Sub)
                         End Sub)
        Dim ds = Vt01()
        ' Deleting the 10-unit entry returns both stocks to 0 and the firm balance to 0, and
        ' removes M1's batch row.
        Assert.Equal({0D, 0D}, Sutun(ds.malzemeler, "ambardaki_miktar"))
        Assert.Equal(0D, ds.firmalar.Rows(0)("bakiye"))
        Call New vt01DataSetTableAdapters.stok_dokumTableAdapter().Malzeme_Koduna_Gore_Bul(ds.stok_dokum, "M1")
        Assert.Equal(0, ds.stok_dokum.Rows.Count)
    End Sub

    ' Ihale: ikinci kalemi yazilamayan ihale hic kaydedilmez; iki kalemli ihale kaydedilir, ihaleden 30'ar mal alinir
    ' (kaydi olmayan malzemeli alim hicbir sey yazmaz, kalan 70), ihale Form58'de gorulup silinir.
    <Fact>
    Public Sub IhaleKaydedilirMalAlinirVeSilinir()
        Hazirla()
        Modal(Of Form12)(Sub() Formlar.Form12.ShowDialog(),
                         Sub(f12)
                             Modal(Of Form57)(Sub() Tikla(f12.Button12),
                                              Sub(f)
                                                  f.TextBox1.Text = "Yillik Gida"
                                                  Modal(Of Form14)(Sub() Tikla(f.Button3),
                                                                   Sub(g)
                                                                       For Each r As DataGridViewRow In g.MalzemelerDataGridView.Rows
                                                                           r.Cells(0).Value = True
                                                                       Next
                                                                       Tikla(g.Button3)
                                                                   End Sub)
                                                  For Each r As DataGridViewRow In f.DataGridView1.Rows
                                                      ' Each tender line is set to 100 units at 2.
                                                      r.Cells(4).Value = "100" : r.Cells(5).Value = "2"
                                                  Next
                                                  Call New vt02DataSetTableAdapters.ihalelerTableAdapter().Fill(New vt02DataSet().ihaleler)
                                                  ' The trigger aborts any ihale_detay insert for M2,
                                                  ' so the first line is written and the second fails;
                                                  ' the assertion after it shows the tender is saved
                                                  ' either completely or not at all.
                                                  DogrudanSql("vt02", "CREATE TRIGGER yazilamaz BEFORE INSERT ON ihale_detay WHEN NEW.malzeme_kodu = 'M2' BEGIN SELECT RAISE(ABORT, 'disk dolu'); END")
                                                  Assert.StartsWith("Kayit Yapilamadi|", Mesajlar(Sub() Tikla(f.Button6)).Last())
                                                  Assert.False(f.ExcelBekle.Visible)
                                                  ' Once the trigger is dropped, the same form saves
                                                  ' successfully on the next click, so the failed
                                                  ' attempt left nothing that blocks a retry.
                                                  DogrudanSql("vt02", "DROP TRIGGER yazilamaz")
                                                  Assert.StartsWith("Islem Basarili|", Mesajlar(Sub() Tikla(f.Button6)).Last())
                                              End Sub)
                             Modal(Of Form59)(Sub() Tikla(f12.Button2),
                                              Sub(f)
                                                  Tikla(f.Button9)
                                                  For Each r As DataGridViewRow In f.DataGridView1.Rows
                                                      ' Taking 30 of each tendered item moves them into
                                                      ' stock: stock becomes 30 and the remaining tender
                                                      ' amount becomes 100 - 30 = 70.
                                                      r.Cells(4).Value = "30"
                                                  Next
                                                  MalzemesizKayitGeriAlinir(Sub() Tikla(f.Button6), f.ExcelBekle)
                                                  Assert.StartsWith("Islem Basarili|", Mesajlar(Sub() Tikla(f.Button6)).Last())
                                              End Sub)
                             Modal(Of Form58)(Sub() Tikla(f12.Button13),
                                              Sub(f)
                                                  Tikla(f.Button9)
                                                  Assert.Equal("Yillik Gida", f.Label7.Text)
                                                  ' Column 3 holds the remaining tender quantity, 70
                                                  ' for each item after the single 30-unit purchase.
                                                  Assert.Equal({70D, 70D}, f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CDec(r.Cells(3).Value)))
                                                  Assert.Contains("Ihaleniz Basariyla Silindi", Mesajlar(Sub() Tikla(f.Button6)).Last())
                                                  ' After the deletion the firm list in this form is
                                                  ' empty.
                                                  Assert.Equal(0, f.FirmalarComboBox.Items.Count)
                                              End Sub)
                         End Sub)
        Assert.Equal({30D, 30D}, Sutun(Vt01().malzemeler, "ambardaki_miktar"))
        Dim ds2 As New vt02DataSet
        Call New vt02DataSetTableAdapters.ihalelerTableAdapter().Fill(ds2.ihaleler)
        Assert.Equal(0, ds2.ihaleler.Rows.Count)
    End Sub

    ' Ambar Islemleri: kodu olmayan kullanici yeni mal girisine alinmaz.
    <Fact>
    Public Sub YetkisizKullaniciMalGirisineAlinmaz()
        Hazirla()
        Formlar.Form1.Label8.Text = "ayse"
        Modal(Of Form12)(Sub() Formlar.Form12.ShowDialog(),
                         Sub(f12) Assert.StartsWith("Yetki Kisitlamasi|", Mesajlar(Sub() Tikla(f12.Button1)).Single()))
        Assert.Empty(Application.OpenForms.OfType(Of Form13)())
    End Sub

    ' Firma odemeleri: bos ve sayisal olmayan tutar reddedilir; iki odeme bakiyeyi dusurur ve dokumu alinir.
    <Fact>
    Public Sub FirmayaOdemeYapilirVeDokumuAlinir()
        Hazirla()
        ' Sets borc 1000, alacak 0 and bakiye 1000; the later assertions follow from this starting
        ' balance.
        Call New vt01DataSetTableAdapters.firmalarTableAdapter().Borc_Alacak_Bakiye_Guncelle(1000, 0, 1000, "F1")
        Modal(Of Form37)(Sub() Formlar.Form37.ShowDialog(),
                         Sub(f)
                             ' Both an empty amount and a non-numeric amount are refused with a
                             ' single message each.
                             For Each tutar In {"", "abc"}
                                 f.TextBox3.Text = tutar
                                 Assert.StartsWith("Gecersiz Giris|", Mesajlar(Sub() Tikla(f.Button1)).Single())
                             Next
                             For Each tutar In {"100", "50"}
                                 f.TextBox3.Text = tutar
                                 Assert.StartsWith("Islem Basarili|", Mesajlar(Sub() Tikla(f.Button1)).Last())
                             Next
                             ' Two payments of 100 and 50 reduce the balance from 1000 to 850, and
                             ' alacak becomes 150.
                             Assert.Equal(850D, CDec(f.BakiyeTextBox.Text))
                             Dim sayfa = Excel(Sub() Tikla(f.Button2))
                             ' The exported statement ends with a total row whose first two cells
                             ' are empty and whose fourth cell is 150.00.
                             Assert.Equal(",,TOPLAM,150.00", sayfa.Last())
                         End Sub)
        Dim ds = Vt01()
        Assert.Equal(150D, ds.firmalar.Rows(0)("alacak"))
        Assert.Equal(850D, ds.firmalar.Rows(0)("bakiye"))
    End Sub

    ' Odeme silme: Form39'da silinen odeme bakiyeye geri eklenir, Form37 yenilenir.
    <Fact>
    Public Sub OdemeSilinceBakiyeGeriGelir()
        Hazirla()
        Call New vt01DataSetTableAdapters.firmalarTableAdapter().Borc_Alacak_Bakiye_Guncelle(1000, 0, 1000, "F1")
        Modal(Of Form37)(Sub() Formlar.Form37.ShowDialog(),
                         Sub(f)
                             f.TextBox3.Text = "100"
                             Mesajlar(Sub() Tikla(f.Button1))
                             Modal(Of Form39)(Sub() Tikla(f.Button3),
                                              Sub(g)
                                                  Assert.Equal("Alfa Gida", g.Label3.Text)
                                                  Assert.StartsWith("Islem Basarili|", Mesajlar(Sub() Tikla(g.Button2)).Last())
                                              End Sub)
                             ' Deleting the only payment of 100 puts the balance back to 1000 and
                             ' leaves the payment grid empty.
                             Assert.Equal(1000D, CDec(f.BakiyeTextBox.Text))
                             Assert.Equal(0, f.OdemelerDataGridView.Rows.Count)
                         End Sub)
        Assert.Equal(0D, Vt01().firmalar.Rows(0)("alacak"))
    End Sub

    ' Ambar durum raporu: firma listesi dolar; yalniz miktar sutunu secilebilir, tur secilmezse reddedilir; tum firmalar secilince mal girisi satirlari cikar.
    <Fact>
    Public Sub AmbarDurumRaporuFirmaAlimlariniListeler()
        Hazirla()
        Modal(Of Form12)(Sub() Formlar.Form12.ShowDialog(), Sub(f12) MalGirisi(f12, "FT-1"))
        Modal(Of Form40)(Sub() Formlar.Form40.ShowDialog(),
                         Sub(f40) Modal(Of Form43)(Sub() Tikla(f40.Button2),
                                                   Sub(f)
                                                       f.CheckBox10.Checked = True
                                                       ' Only the quantity column is chosen and no report
                                                       ' type is ticked, so the report is refused with a
                                                       ' single message.
                                                       Assert.StartsWith("Eksik Bilgi Secimi|", Mesajlar(Sub() Tikla(f.Button10)).Single())
                                                       f.CheckBox8.Checked = True
                                                       Tikla(f.Button2)
                                                       ' Button2 ticks the firm list, and the first firm's
                                                       ' tick cell must now hold True.
                                                       Assert.True(f.FirmalarDataGridView.Rows(0).Cells(0).Value)
                                                       f.CheckBox1.Checked = True
                                                       ' The start date is set to yesterday so that today's
                                                       ' entry falls inside the range.
                                                       f.DateTimePicker1.Value = Date.Today.AddDays(-1)
                                                       Dim sayfa = Excel(Sub() Tikla(f.Button10))
                                                       ' Skip(6) drops the report's header lines; both
                                                       ' sides are sorted because the order of the two
                                                       ' material rows is not fixed.
                                                       Assert.Equal({"Un,10", "Seker,10"}.OrderBy(Function(s) s), sayfa.Skip(6).OrderBy(Function(s) s))
                                                   End Sub))
    End Sub

    ' Ambar durum raporu: bir firma tik hucresine tiklanarak secilir, ikinci tiklama secimi kaldirir; rapor yalniz secilen firmanin alimlarini listeler.
    <Fact>
    Public Sub AmbarDurumRaporuTekFirmaSecilir()
        Hazirla()
        Call New vt01DataSetTableAdapters.firmalarTableAdapter().Insert("F2", "Beta Gida", "", "", "", "", "", "", "", "", "", "", "", 0, 0, 0)
        Modal(Of Form12)(Sub() Formlar.Form12.ShowDialog(),
                         Sub(f12)
                             MalGirisi(f12, "FT-1")
                             MalGirisi(f12, "FT-2", 1)
                         End Sub)
        Modal(Of Form40)(Sub() Formlar.Form40.ShowDialog(),
                         Sub(f40) Modal(Of Form43)(Sub() Tikla(f40.Button2),
                                                   Sub(f)
                                                       Dim tik = Sub(satir As Integer)
                                                                     f.FirmalarDataGridView.CurrentCell = f.FirmalarDataGridView.Rows(satir).Cells(0)
                                                                     ' The protected OnCellContentClick is called through
                                                                     ' reflection, so the grid raises CellContentClick as
                                                                     ' it would for a real click; the current cell is set
                                                                     ' first to match that click.
                                                                     GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.FirmalarDataGridView, {New DataGridViewCellEventArgs(0, satir)})
                                                                 End Sub
                                                       ' Clicks F1, then F2, then F1 again, so the second
                                                       ' click on F1 clears it and only Beta Gida remains
                                                       ' selected.
                                                       tik(0) : tik(1) : tik(0)
                                                       f.CheckBox1.Checked = True : f.CheckBox5.Checked = True : f.CheckBox8.Checked = True
                                                       f.DateTimePicker1.Value = Date.Today.AddDays(-1)
                                                       ' Only the FT-2 entry recorded for Beta Gida
                                                       ' appears, with one row per material.
                                                       Assert.Equal({"Beta Gida,Seker", "Beta Gida,Un"}, Excel(Sub() Tikla(f.Button10)).Skip(6).OrderBy(Function(s) s))
                                                   End Sub))
    End Sub

    ' Yemek raporlari: tarihler arasi yemek listesi ve numune tutanagi tabelanin yemeklerini yazar; yemeksiz gun de kendi satirini alir.
    <Fact>
    Public Sub YemekListesiVeNumuneTutanagiAlinir()
        Hazirla()
        ' Today's sheet T1 gets three dishes, while yesterday's sheet T0 has none, so there is a
        ' day without meals in the range.
        Call New vt02DataSetTableAdapters.tabela_kisilerTableAdapter().Insert("T1", Date.Today, "", "Nobetci", "", "", "", "")
        Call New vt02DataSetTableAdapters.tabela_kisilerTableAdapter().Insert("T0", Date.Today.AddDays(-1), "", "", "", "", "", "")
        Dim y As New vt02DataSetTableAdapters.tabela_yemeklerTableAdapter
        y.Insert("T1", "Corba", "S") : y.Insert("T1", "Pilav", "O") : y.Insert("T1", "Kofte", "A")
        Modal(Of Form40)(Sub() Formlar.Form40.ShowDialog(),
                         Sub(f40)
                             Modal(Of Form44)(Sub() Tikla(f40.Button3),
                                              Sub(f)
                                                  f.DateTimePicker1.Value = Date.Today.AddDays(-1)
                                                  Assert.Contains(Excel(Sub() Tikla(f.Button10)), Function(s) s.EndsWith(",Corba,Pilav,Kofte"))
                                                  f.CheckBox1.Checked = False
                                                  ' With CheckBox1 cleared, yesterday appears as a row
                                                  ' with three empty dish cells before today's row.
                                                  ' Dates are formatted by CStr, so they follow the
                                                  ' current culture, just as in the export.
                                                  Assert.Equal({CStr(Date.Today.AddDays(-1)) & ",,,", CStr(Date.Today) & ",Corba,Pilav,Kofte"}, Excel(Sub() Tikla(f.Button10)).Skip(5))
                                              End Sub)
                             Modal(Of Form47)(Sub() Tikla(f40.Button6),
                                              Sub(f)
                                                  f.DateTimePicker1.Value = Date.Today.AddDays(-1)
                                                  Assert.Contains("Corba,Pilav,Kofte", Excel(Sub() Tikla(f.Button10)))
                                              End Sub)
                         End Sub)
    End Sub

    ' Minimum stok ve firma bakiye listeleri: stogu minimumun altindaki malzemeler ve firmanin borc/alacak/bakiyesi.
    <Fact>
    Public Sub MinimumStokVeFirmaBakiyeListeleriAlinir()
        Hazirla()
        ' Sets borc 300, alacak 100 and bakiye 200, which the firm balance list must reproduce in
        ' that order.
        Call New vt01DataSetTableAdapters.firmalarTableAdapter().Borc_Alacak_Bakiye_Guncelle(300, 100, 200, "F1")
        Modal(Of Form40)(Sub() Formlar.Form40.ShowDialog(),
                         Sub(f40)
                             Modal(Of Form45)(Sub() Tikla(f40.Button4),
                                              Sub(f) Assert.Equal({"M1,Un,Kg,5,0", "M2,Seker,Kg,5,0"}, Excel(Sub() Tikla(f.Button10)).Skip(4).OrderBy(Function(s) s)))
                             Modal(Of Form46)(Sub() Tikla(f40.Button5),
                                              Sub(f)
                                                  Tikla(f.Button1)
                                                  Assert.Equal("F1,Alfa Gida,300,100,200", Excel(Sub() Tikla(f.Button10)).Last())
                                              End Sub)
                         End Sub)
    End Sub

End Class
