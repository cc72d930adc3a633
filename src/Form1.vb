''' <summary>
''' The main menu form of the program. On load it fills the year and institution tables, seeding the
''' current year when no year row exists. Label clicks open other forms, and some are gated by a
''' permission lookup for users other than "Yonetici" or by LisansKontrol. LisansKontrol drives the
''' embedded WebBrowser1 through a local page and waits on it by pumping messages. BEKLE and the
''' DocumentCompleted handler share WebBrowser1.Tag as a load flag, so BEKLE must follow every
''' Navigate before Document is read.
''' </summary>
Public Class Form1
    Public HardDiskNo As String
    ''' <summary>
    ''' Resolved against the startup folder, so the page from the setting is looked up beside the
    ''' executable.
    ''' </summary>
    Public Sayfa_Adresi As String = IO.Path.Combine(Application.StartupPath, My.Settings.Lisans_Sayfasi)
    Public Program_Adi As String = "Ambar Takip"
    Function LisansKontrol()
        Dim PROGRAM As String
        Dim YENI_BILGILER As String
        Dim KALAN_GUN As Integer
        ' Starts at "H" so that no path reports a pass unless it reaches the final assignment;
        ' every failure branch ends the process with End, so its Exit Function never runs.
        LisansKontrol = "H"c
        ExcelBekle.Visible = True
        ' This branch exits before any page is loaded.
        If My.Computer.Network.IsAvailable = False Then
            ExcelBekle.Visible = False
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Lisans Kontrolunuz Icin Bilgisayarinizda Internet Baglantisi Bulunmalidir. Lutfen Internet Baglantinizi Saglayip Programi Tekrar Calistiriniz.", , "Internet Baglantisi Yok")
            End
            Exit Function
        End If
        ' Navigate returns at once, so BEKLE has to wait for DocumentCompleted before Document can
        ' be read.
        WebBrowser1.Navigate(Sayfa_Adresi)
        BEKLE()
        ' These element ids must exist in the page; GetElementById gives Nothing for a missing id,
        ' and setting an attribute on it throws.
        WebBrowser1.Document.GetElementById("kodu").SetAttribute("value", HardDiskNo)
        WebBrowser1.Document.GetElementById("program").SetAttribute("value", Program_Adi)
        WebBrowser1.Document.All.Item("tikla_kontrol_ekrani").InvokeMember("click")
        ' Pumps messages until the page writes a non-empty "aktifmi" value after the click; the
        ' loop has no other exit.
        Do : PROGRAM = WebBrowser1.Document.GetElementById("aktifmi").GetAttribute("value")
            Application.DoEvents()
        Loop Until Len(PROGRAM) > 0
        YENI_BILGILER = WebBrowser1.Document.GetElementById("hata").GetAttribute("value")
        ' Assigning the text to an Integer converts it implicitly, so "15" becomes 15, and
        ' non-numeric text throws.
        KALAN_GUN = WebBrowser1.Document.GetElementById("kalan_gun").GetAttribute("value")
        ' Checks run in order: error text, then an "H" state, then remaining days. For example,
        ' "aktifmi" = "E" with "kalan_gun" = "0" passes the first two and stops at the third.
        If Len(YENI_BILGILER) > 0 Then
            ExcelBekle.Visible = False
            MsgBox("          BAGLANTI KURULMAYA CALISILIRKEN HATA OLUSTU. HATA DETAYLARI:" & Chr(13) & Chr(13) &
                YENI_BILGILER, , "Hata Olustu")
            End
            Exit Function
        End If
        If PROGRAM = "H" Then
            ExcelBekle.Visible = False
            MsgBox("-- HESABINIZ GECICI OLARAK DURDURULMUSTUR --" & Chr(13) &
           "0 850 000 00 00" & Chr(13) &
           "Numarali Musteri Hizmetlerimizi Arayiniz.", , "UYARI")
            End
            Exit Function
        End If
        ' Zero days already counts as expired.
        If KALAN_GUN <= 0 Then
            ExcelBekle.Visible = False
            MsgBox("-- LISANS SURENIZ DOLMUSTUR --" & Chr(13) &
          "0 850 000 00 00" & Chr(13) &
          "Numarali Musteri Hizmetlerimizi Arayarak Lisans Satin Alabilirsiniz.", , "UYARI")
            End
            Exit Function
        End If
        ExcelBekle.Visible = False
        LisansKontrol = "E"c
    End Function
    Function BEKLE()
        ' Resets the flag first so an earlier "Loaded" cannot end this wait early.
        WebBrowser1.Tag = "Loading"
        Do 'Bu döngü sayfa yüklenip , Tag ifadesi Loaded olana kadar işlemez. 
            Application.DoEvents()
        Loop Until WebBrowser1.Tag Is "Loaded"
        ' Cleared so the next BEKLE call starts from a neutral state.
        WebBrowser1.Tag = ""
        Return 1
    End Function
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Ends the wait in BEKLE.
        WebBrowser1.Tag = "Loaded"
        Application.DoEvents()
    End Sub

    Function Bilgi_Doldur()

        KurumTableAdapter.Fill(Vt01DataSet.Kurum)

        Return (1)

    End Function
    Function YetkiBul(YetkiKodu As Integer)

        ' Fills yetkiler for the trimmed user label and the code; callers then decide by the row
        ' count of YetkilerDataGridView.
        YetkilerTableAdapter.Yetki_Bul(Vt01DataSet.yetkiler, Trim(Label8.Text), YetkiKodu)

        Return (1)

    End Function
    ''' <summary>
    ''' The permission check of the menus: Yonetici skips it; any other user needs a row for the
    ''' code, else the refusal "... Yetkiniz Yoktur." is shown and False comes back.
    ''' </summary>
    Function Yetkili(YetkiKodu As Integer, Islem As String) As Boolean
        ' Trim makes trailing spaces in the label irrelevant to the "Yonetici" match.
        If Trim(Label8.Text) <> "Yonetici" Then
            YetkiBul(YetkiKodu)
            If YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          " & Islem & " Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Return False
            End If
        End If
        Return True
    End Function
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        YillarTableAdapter.Fill(Vt01DataSet.yillar)

        KurumTableAdapter.Fill(Vt01DataSet.Kurum)
        ' Reads row 0, so the Kurum table must hold at least one row or this throws.
        Label3.Text = Trim(KurumDataGridView.Rows(0).Cells(0).Value)
        ' When no year row exists, the current year is inserted and written through
        ' aktif_yil_guncelle. Both tables are then refilled so the grids show the new rows.
        If YillarDataGridView.Rows.Count = 0 Then
            YillarTableAdapter.Insert(Date.Today.Year)
            KurumTableAdapter.aktif_yil_guncelle(Date.Today.Year)
            Label2.Text = Date.Today.Year

            YillarTableAdapter.Fill(Vt01DataSet.yillar)
            KurumTableAdapter.Fill(Vt01DataSet.Kurum)

        Else
            Label2.Text = KurumDataGridView.Rows(0).Cells(4).Value
        End If
        ExcelBekle.Visible = False
        Form49.Visible = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form3.ShowDialog()
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        ' Same check as Yetkili with code 1, written inline.
        If Trim(Label8.Text) <> "Yonetici" Then
            YetkiBul(1)
            If YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Sabit Bilgiler Uzerinde Islem Yapma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        Form2.ShowDialog()
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        ' Only the exact trimmed "Yonetici" label may open this form, with no table lookup.
        If Trim(Label8.Text) = "Yonetici" Then
            Form50.ShowDialog()
        Else
            MsgBox("          Kullanici Yonetimi Bolumune Sadece Yonetici Girebilir.", , "Yetki Kisitlamasi")
        End If
    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click
        ' Every click repeats the online check; a failed check ends the program instead of
        ' returning.
        If LisansKontrol() = "E" Then
            Form4.ShowDialog()
        End If

    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        If LisansKontrol() = "E" Then
            Form12.ShowDialog()
        End If
    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        If LisansKontrol() = "E" Then
            Form37.ShowDialog()
        End If
    End Sub

    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        ' The permission is checked before the license, so a refused user never triggers the web
        ' check.
        If Trim(Label8.Text) <> "Yonetici" Then
            YetkiBul(26)
            If YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Rapor Alma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        If LisansKontrol() = "E" Then
            Form40.ShowDialog()
        End If
    End Sub

    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click
        End
    End Sub

    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click
        Dim web_ad As String
        web_ad = "https://www.ornekfirma.example/"
        Try
            ' Process.Start with a URL opens the default browser; any exception is swallowed, so a
            ' failure is silent.
            Process.Start(web_ad)
        Catch ex As Exception
        End Try
    End Sub


    Private Sub Label18_Click(sender As Object, e As EventArgs) Handles Label18.Click
        Form53.ShowDialog()
    End Sub

    Private Sub Label17_Click(sender As Object, e As EventArgs) Handles Label17.Click
        Form54.ShowDialog()
    End Sub

    Private Sub Label15_Click(sender As Object, e As EventArgs) Handles Label15.Click
        Dim web_ad As String
        web_ad = "https://www.ornekfirma.example/wp-content/uploads/2018/ambar/01-Genel_Tanitim.mp4"
        Try
            Process.Start(web_ad)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Dim web_ad As String
        ' Opens the same address as the Label15 handler.
        web_ad = "https://www.ornekfirma.example/wp-content/uploads/2018/ambar/01-Genel_Tanitim.mp4"
        Try
            Process.Start(web_ad)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label24_Click(sender As Object, e As EventArgs) Handles Label24.Click
        Form61.ShowDialog()
    End Sub

    Private Sub Label25_Click(sender As Object, e As EventArgs) Handles Label25.Click
        Form62.ShowDialog()
    End Sub

    
End Class
