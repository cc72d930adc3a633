' Deletes a saved meal sheet and returns its materials to stock. Button8_Click runs the deletion:
' it checks that each material and stock-entry row shown in the grids still exists, checks
' permission 12 unless the user is "Yonetici", and asks for confirmation. It then adds the
' quantities back and removes the sheet's rows from five tables. Temizle resets every grid, text
' box, counter label and the selected sheet code, both on load and after a successful delete.
' Button1_Click opens Form23 behind permission 13.
Imports System.Data.OleDb
Imports System.Management
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DataGridView6 As System.Windows.Forms.DataGridView
    Friend WithEvents Vt01DataSet As AmbarTakip.vt01DataSet
    Friend WithEvents MalzemelerTableAdapter As AmbarTakip.vt01DataSetTableAdapters.malzemelerTableAdapter
    Friend WithEvents MalzemelerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Stok_dokumTableAdapter As AmbarTakip.vt01DataSetTableAdapters.stok_dokumTableAdapter
    Friend WithEvents Stok_dokumDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Tabela_kisi_sayilariTableAdapter As AmbarTakip.vt02DataSetTableAdapters.tabela_kisi_sayilariTableAdapter
    Friend WithEvents Tabela_kisilerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.tabela_kisilerTableAdapter
    Friend WithEvents Tabela_malzemelerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.tabela_malzemelerTableAdapter
    Friend WithEvents Tabela_stoka_eklenecekTableAdapter As AmbarTakip.vt02DataSetTableAdapters.tabela_stoka_eklenecekTableAdapter
    Friend WithEvents Tabela_yemeklerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.tabela_yemeklerTableAdapter

    ''' <summary>
    ''' Code of the sheet to delete; Button8_Click does nothing while it is blank, and Temizle
    ''' empties it after a deletion.
    ''' </summary>
    Public Secilen_Tabela_Kodu As String

    ''' <summary>
    ''' Clears the data grids, text boxes and counter labels so no stale sheet data remains for
    ''' another delete; the returned 1 is not used by the calls shown here.
    ''' </summary>
    Public Function Temizle()
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        DataGridView5.Rows.Clear()
        DataGridView6.Rows.Clear()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
        Label11.Text = "0"
        Label12.Text = "0"
        Label13.Text = "0"
        Secilen_Tabela_Kodu = ""
        Return 1
    End Function

    Private Sub Form21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
        Temizle()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Users whose Form1.Label8 reads "Yonetici" skip the lookup; for the rest, an empty
        ' YetkilerDataGridView after YetkiBul(13) means no permission.
        If Trim(Form1.Label8.Text) <> "Yonetici" Then
            Form1.YetkiBul(13)
            If Form1.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Yemek Tabelasi Goruntuleme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form23.ShowDialog()
    End Sub
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        If Len(Trim(Secilen_Tabela_Kodu)) = 0 Then Exit Sub
        ' Refresh paints the waiting label at once, before the blocking table lookups below.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim i As Int32
        Dim miktar As Decimal
        Dim eskimiktar As Decimal
        Dim dokumKodu As String
        Dim eskitutar As Decimal
        Dim eksikMalzemeler As String
        eksikMalzemeler = ""
        For i = 0 To DataGridView1.Rows.Count - 1 Step 1
            ' Fills the malzemeler table by the row's code in cell 0; the check reads
            ' MalzemelerDataGridView's row count after the fill, so it relies on that grid showing
            ' the filled table.
            MalzemelerTableAdapter.Koda_Gore_Bul(Vt01DataSet.malzemeler, Trim(DataGridView1.Rows(i).Cells(0).Value))
            ' Unknown materials are collected by their name in cell 1 as "-name1-name2", shown to
            ' the user below.
            If MalzemelerDataGridView.Rows.Count = 0 Then eksikMalzemeler = eksikMalzemeler & "-" & Trim(DataGridView1.Rows(i).Cells(1).Value)
        Next i
        ' Missing materials only trigger a warning the user may override; their quantities are
        ' later skipped because the return loop finds no row.
        If eksikMalzemeler <> "" Then
            If MsgBox("          Tabelanizin Olusturulmasinda Kullanilan ve Ambardan Cikisi Yapilmis Olan " & eksikMalzemeler & " Isimli Malzeme(ler) Sisteme Kayitli Malzemeler Listesinde Bulunamamistir. Bu Malzemeler, Malzemeler Listenizden Silinmis Olabilir." _
                  & vbCr & vbCr & "          Silme Islemine Devam Etmeniz Durumunda Tabelaniz Sistemden Silinir Ancak Yukarida Adi Gecen Malzeme(ler) Sistemden Silindigi Icin Ambara Iade EDILEMEZ! Ambar Hesaplarinizda Karisiklik Yasamamaniz Icin Bu Tabelayi Silmeniz Onerilmez!." _
                  & vbCr & vbCr & "          Yine De Devam Edip Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Malzeme(ler) Sistemde Bulunamadi") = MsgBoxResult.No Then
                ExcelBekle.Visible = False
                GoTo cik
            End If
        End If
        eksikMalzemeler = ""
        ' Unlike missing materials, a missing stock entry blocks deletion outright: the flag is
        ' set if any one lookup comes back empty.
        If DataGridView6.Rows.Count > 0 Then
            For i = 0 To DataGridView6.Rows.Count - 1 Step 1
                Stok_dokumTableAdapter.Dokum_Koduna_Gore_Bul(Vt01DataSet.stok_dokum, Trim(DataGridView6.Rows(i).Cells(0).Value))
                If Stok_dokumDataGridView.Rows.Count = 0 Then eksikMalzemeler = "stok_dokum_yok"
            Next i
        End If
        If eksikMalzemeler <> "" Then
            MsgBox("          Tabelanizin Olusturulmasinda Kullanilan ve Ambardan Cikisi Yapilmis Olan Malzemelerin Ambara Giris Kayitlari Silinmistir." _
                & " Bu Malzemeler, Tabelanin Silinmesi Durumunda Ambara ve Firmadan Alinan Malzemeler Bolumune Idade Edilmelidir." _
                & " Ancak Malzemenin Sisteme Giris Bilgileri Silindigi Icin Tabelanizin Silinmesi Mumkun Degildir." _
                & " Tabelanizin Silinmesi Durumunda Ambar ve Hesaplarda Buyuk Tutarsizliklar Olusabilir.",
                        MsgBoxStyle.OkOnly, "Malzeme Girisleri Sistemde Bulunamadi")
            ExcelBekle.Visible = False
            GoTo cik
        End If
        ' Permission 12 is checked only after the data checks, so the user sees data problems even
        ' without delete rights.
        If Trim(Form1.Label8.Text) <> "Yonetici" Then
            Form1.YetkiBul(12)
            If Form1.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Yemek Tabelasi Silme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                ExcelBekle.Visible = False
                GoTo cik
            End If
        End If
        If MsgBox("          Tum Kontroller Yapildi ve Tabelaniz Silinmeye Hazirdir. Bu Tabelayi Silmeniz Durumunda, Tabelanin Hazirlanmasinda Kullanilan Tum Malzemeler Ambara Iade Edilecek ve Tabela Bilgileri Kalici Olarak Sistemden Kaldirilacaktir." _
            & vbCr & vbCr & "          Devam Edip Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then
            ExcelBekle.Visible = False
            GoTo cik
        End If
        If DataGridView1.Rows.Count > 0 Then
            For i = 0 To DataGridView1.Rows.Count - 1 Step 1
                ' Cell 2 of the sheet grid holds the amount used; it is added back to the
                ' material's current amount, read from cell 2 of the first row found.
                miktar = DataGridView1.Rows(i).Cells(2).Value
                MalzemelerTableAdapter.Koda_Gore_Bul(Vt01DataSet.malzemeler, Trim(DataGridView1.Rows(i).Cells(0).Value))
                eskimiktar = 0
                If MalzemelerDataGridView.Rows.Count > 0 Then
                    eskimiktar = MalzemelerDataGridView.Rows(0).Cells(2).Value
                    ' Adds the amounts and formats the sum to three decimals before storing; for
                    ' example 10.5 in stock plus 2.25 used stores 12.750.
                    MalzemelerTableAdapter.Miktar_Guncelle((FormatNumber(CDbl(eskimiktar + miktar), 3)), Trim(DataGridView1.Rows(i).Cells(0).Value))
                End If
            Next i
        End If
        If DataGridView6.Rows.Count > 0 Then
            For i = 0 To DataGridView6.Rows.Count - 1 Step 1
                dokumKodu = Trim(DataGridView6.Rows(i).Cells(0).Value)
                ' Cell 1 holds the amount taken from this stock entry; it moves from the value in
                ' cell 4 back to the value in cell 5, e.g. 3 and 7 with amount 2 become 1.000 and
                ' 9.000.
                miktar = DataGridView6.Rows(i).Cells(1).Value
                Stok_dokumTableAdapter.Dokum_Koduna_Gore_Bul(Vt01DataSet.stok_dokum, dokumKodu)
                eskimiktar = 0
                eskitutar = 0
                If Stok_dokumDataGridView.Rows.Count > 0 Then
                    eskimiktar = Stok_dokumDataGridView.Rows(0).Cells(5).Value
                    eskitutar = Stok_dokumDataGridView.Rows(0).Cells(4).Value
                    Stok_dokumTableAdapter.Ekle_Cikar(FormatNumber(CDbl(eskitutar - miktar), 3), FormatNumber(CDbl(eskimiktar + miktar), 3), dokumKodu)
                End If
            Next i
        End If
        ' Deletion of the sheet rows happens only after all quantities are returned, so any abort
        ' before this point leaves the sheet intact.
        Tabela_kisi_sayilariTableAdapter.Sil(Secilen_Tabela_Kodu)
        Tabela_kisilerTableAdapter.Sil(Secilen_Tabela_Kodu)
        Tabela_malzemelerTableAdapter.Sil(Secilen_Tabela_Kodu)
        Tabela_stoka_eklenecekTableAdapter.Sil(Secilen_Tabela_Kodu)
        Tabela_yemeklerTableAdapter.Sil(Secilen_Tabela_Kodu)
        Temizle()
        ExcelBekle.Visible = False
        MsgBox("          Tabelaniz Basariyla Sistemden Silindi", MsgBoxStyle.OkOnly, "Islem Basarili")
' Every abort path hides the waiting label before jumping here to leave the handler.
cik:
    End Sub
End Class
