' Deletes the selected record identified by Secilen_Muzekkere_Kodu when Button8 is clicked, after
' a chain of checks that each can abort with the ExcelBekle indicator hidden again. Item rows in
' DataGridView1 are looked up in the malzemeler table and rows in DataGridView6 in the stok_dokum
' table. Found quantities are returned there before the three related tables are cleared for the
' code. The lookups fill Vt01DataSet and are then read back through MalzemelerDataGridView and
' Stok_dokumDataGridView, so those grids must reflect the last fill.
Partial Public Class Form26
    Inherits System.Windows.Forms.Form

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' A blank or whitespace-only code makes the click do nothing, with no message.
        If Len(Trim(Secilen_Muzekkere_Kodu)) <> 0 Then
            ExcelBekle.Visible = True
            ' Refresh paints the indicator now, since the loops below block the UI thread until
            ' the handler ends.
            ExcelBekle.Refresh()
            Dim Kontrol As String = ""
            Dim Miktar1, Miktar2, Miktar3 As Decimal
            Dim Malzeme_Kodu As String
            ' Missing items only warn. Their column-1 names are joined with leading dashes, such
            ' as "-A-B", and the user may still continue.
            For a = 0 To DataGridView1.Rows.Count - 1
                MalzemelerTableAdapter.Koda_Gore_Bul(Vt01DataSet.malzemeler, Trim(DataGridView1.Rows(a).Cells(0).Value))
                If MalzemelerDataGridView.Rows.Count = 0 Then
                    Kontrol = Kontrol & "-" & Trim(DataGridView1.Rows(a).Cells(1).Value)
                End If
            Next
            If Kontrol <> "" Then
                Dim r As MsgBoxResult
                r = MsgBox("          Muzekkerenizin Olusturulmasinda Kullanilan ve Ambardan Cikisi Yapilmis Olan " & Kontrol & " Isimli Malzeme(ler) Sisteme Kayitli Malzemeler Listesinde Bulunamamistir. Bu Malzemeler, Malzemeler Listenizden Silinmis Olabilir." & Chr(13) & Chr(13) & "          Silme Islemine Devam Etmeniz Durumunda Muzekkereniz Sistemden Silinir Ancak Yukarida Adi Gecen Malzeme(ler) Sistemden Silindigi Icin Ambara Iade EDILEMEZ! Ambar Hesaplarinizda Karisiklik Yasamamaniz Icin Bu Muzekkereyi Silmeniz Onerilmez!." & Chr(13) & Chr(13) & "          Yine De Devam Edip Silme Islemini Onayliyor Musunuz?", vbYesNo, "Malzeme(ler) Sistemde Bulunamadi")
                If r = vbNo Then
                    ExcelBekle.Visible = False
                    Exit Sub
                End If
            End If
            ' Kontrol is reused as a flag. A single stok_dokum code with no row blocks deletion
            ' outright, with no option to continue.
            Kontrol = ""
            If DataGridView6.Rows.Count > 0 Then
                For a = 0 To DataGridView6.Rows.Count - 1
                    Stok_dokumTableAdapter.Dokum_Koduna_Gore_Bul(Vt01DataSet.stok_dokum, Trim(DataGridView6.Rows(a).Cells(0).Value))
                    If Stok_dokumDataGridView.Rows.Count = 0 Then
                        Kontrol = "stok_dokum_yok"
                    End If
                Next
            End If
            If Kontrol <> "" Then
                MsgBox("          Muzekkerenizin Olusturulmasinda Kullanilan ve Ambardan Cikisi Yapilmis Olan Malzemelerin Ambara Giris Kayitlari Silinmistir. Bu Malzemeler, Muzekkerenin Silinmesi Durumunda Ambara ve Firmadan Alinan Malzemeler Bolumune Idade Edilmelidir. Ancak Malzemenin Sisteme Giris Bilgileri Silindigi Icin Muzekkerenizin Silinmesi Mumkun Degildir. Muzekkerenizin Silinmesi Durumunda Ambar ve Hesaplarda Buyuk Tutarsizliklar Olusabilir.", vbOKOnly, "Malzeme Girisleri Sistemde Bulunamadi")
                ExcelBekle.Visible = False
                Exit Sub
            End If
            ' Users whose Form1.Label8 text is not "Yonetici" need YetkiBul(15) to return at least
            ' one row in YetkilerDataGridView.
            If Trim(Form1.Label8.Text) <> "Yonetici" Then
                Form1.YetkiBul(15)
                If Form1.YetkilerDataGridView.Rows.Count = 0 Then
                    MsgBox("          Muzekkere Cikisini Silme Yetkiniz Yoktur.", vbOKOnly, "Yetki Kisitlamasi")
                    ExcelBekle.Visible = False
                    Exit Sub
                End If
            End If
            Dim r1 As MsgBoxResult
            r1 = MsgBox("          Tum Kontroller Yapildi ve Muzekkereniz Silinmeye Hazirdir. Bu Muzekkereyi Silmeniz Durumunda, Muzekkerenin Hazirlanmasinda Kullanilan Tum Malzemeler Ambara Iade Edilecek ve Muzekkere Bilgileri Kalici Olarak Sistemden Kaldirilacaktir." & Chr(13) & Chr(13) & "          Devam Edip Silme Islemini Onayliyor Musunuz?", vbYesNo, "Silme Onayi")
            If r1 = vbNo Then
                ExcelBekle.Visible = False
                Exit Sub
            End If
            ' Each item's column-4 quantity is added back to column 2 of its malzemeler row. For
            ' example, 10 + 2.5 is written as FormatNumber(12.5, 3). Items not found are skipped
            ' silently.
            If DataGridView1.Rows.Count > 0 Then
                For a = 0 To DataGridView1.Rows.Count - 1
                    Miktar2 = DataGridView1.Rows(a).Cells(4).Value
                    MalzemelerTableAdapter.Koda_Gore_Bul(Vt01DataSet.malzemeler, Trim(DataGridView1.Rows(a).Cells(0).Value))
                    Miktar1 = 0
                    If MalzemelerDataGridView.Rows.Count > 0 Then
                        Miktar1 = MalzemelerDataGridView.Rows(0).Cells(2).Value
                        MalzemelerTableAdapter.Miktar_Guncelle(FormatNumber(CDbl(Miktar1 + Miktar2), 3), Trim(DataGridView1.Rows(a).Cells(0).Value))
                    End If
                Next
            End If
            ' For each stock code, column 1's quantity is subtracted from the row's column 4 and
            ' added to its column 5. With 8 and 3 and a quantity of 2, Ekle_Cikar gets 6 and 5,
            ' each formatted to three decimals.
            If DataGridView6.Rows.Count > 0 Then
                For a = 0 To DataGridView6.Rows.Count - 1
                    Malzeme_Kodu = Trim(DataGridView6.Rows(a).Cells(0).Value)
                    Miktar2 = DataGridView6.Rows(a).Cells(1).Value
                    Stok_dokumTableAdapter.Dokum_Koduna_Gore_Bul(Vt01DataSet.stok_dokum, Malzeme_Kodu)
                    Miktar1 = 0
                    Miktar3 = 0
                    If Stok_dokumDataGridView.Rows.Count > 0 Then
                        Miktar1 = Stok_dokumDataGridView.Rows(0).Cells(5).Value
                        Miktar3 = Stok_dokumDataGridView.Rows(0).Cells(4).Value
                        Stok_dokumTableAdapter.Ekle_Cikar(FormatNumber(CDbl(Miktar3 - Miktar2), 3), FormatNumber(CDbl(Miktar1 + Miktar2), 3), Malzeme_Kodu)
                    End If
                Next
            End If
            ' The rows are deleted only after all quantities are restored. An exception in the
            ' loops above leaves every record in place.
            Muzekkere_bilgilerTableAdapter.Sil(Secilen_Muzekkere_Kodu)
            Muzekkere_malzemelerTableAdapter.Sil(Secilen_Muzekkere_Kodu)
            Muzekkere_stoka_eklenecekTableAdapter.Sil(Secilen_Muzekkere_Kodu)
            Temizle()
            ExcelBekle.Visible = False
            MsgBox("          Muzekkereniz Basariyla Sistemden Silindi", vbOKOnly, "Islem Basarili")
        End If
    End Sub

End Class
