Public Class Form8
    Public Ondalik_Ayraci As String

    ''' <summary>
    ''' Clears the entry boxes and resets the stock display to zero in the regional format. The
    ''' combo selections stay as they were. Always returns 1.
    ''' </summary>
    Public Function Temizle()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
        If Ondalik_Ayraci = "." Then
            TextBox8.Text = "0.000"
        End If
        If Ondalik_Ayraci = "," Then
            TextBox8.Text = "0,000"
        End If
        Return 1
    End Function


    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' The separator is read once per load. If it is neither "." nor ",", the checks below set
        ' no hint, zero text or key filter.
        Ondalik_Ayraci = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        If Ondalik_Ayraci = "." Then
            ayrac_bilgi.Text = "Ondalik Ayraci Olarak NOKTA (.) Kullanin"
        End If
        If Ondalik_Ayraci = "," Then
            ayrac_bilgi.Text = "Ondalik Ayraci Olarak VİRGÜL (,) Kullanin"
        End If
        Me.Malzeme_birimleriTableAdapter.Fill(Me.Vt01DataSet.malzeme_birimleri)
        Me.Stok_gruplariTableAdapter.Fill(Me.Vt01DataSet.stok_gruplari)
        Me.MalzemelerTableAdapter.Fill(Me.Vt01DataSet.malzemeler)
        ExcelBekle.Visible = False

        ComboBox1.Items.Clear()
        ' The hidden helper grids are bound to the freshly filled tables. Cells(1) is grup_adi
        ' here and brim_adi below, so the Fill calls must run first.
        If Stok_gruplariDataGridView.Rows.Count > 0 Then
            For i = 0 To Stok_gruplariDataGridView.Rows.Count - 1 Step 1
                ComboBox1.Items.Add(Stok_gruplariDataGridView.Rows(i).Cells(1).Value)
            Next
            ComboBox1.SelectedIndex = 0
        End If

        ComboBox2.Items.Clear()
        If Malzeme_birimleriDataGridView.Rows.Count > 0 Then
            For i = 0 To Malzeme_birimleriDataGridView.Rows.Count - 1 Step 1
                ComboBox2.Items.Add(Malzeme_birimleriDataGridView.Rows(i).Cells(1).Value)
            Next
            ComboBox2.SelectedIndex = 0
        End If

        ' ComboBox3 holds the five stock types fixed in the designer, so index 0 always exists.
        ComboBox3.SelectedIndex = 0

        Temizle()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        Dim secilikayit As Integer
        Dim secilibirim As String
        Dim secilimalzemegrubu As String
        Dim secilistokturu As String
        Dim bulundu As Boolean

        ' AllowUserToAddRows is off, so Rows.Count counts only real materials.
        If MalzemelerDataGridView.Rows.Count = 0 Then
            MsgBox("          Listede Hicbir Malzeme Bulunamadi. Lutfen Malzeme Bilgilerini Girip, Kaydet Butonuna Basiniz.", MsgBoxStyle.OkOnly, "Malzeme Bulunamadi")
        Else

            ' The handler runs on the UI thread, so Refresh paints the wait label before the grid
            ' is read.
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()

            Try
                ' If no cell is current, the exception is swallowed and secilikayit stays 0, so
                ' the first row is loaded.
                secilikayit = MalzemelerDataGridView.CurrentCell.RowIndex
            Catch ex As Exception

            End Try

            ' Cell indices follow the column order set in the designer: 0 kodu, 1 adi, 2 grup_adi,
            ' 3 brim_adi, 4 kdv_yuzdesi, 5 minimum_miktar, 6 kalori, 7 stok_turu, 8 aciklama, 9
            ' birim_fiyati, 10 ambardaki_miktar. Reordering the columns changes what lands in each
            ' box.
            TextBox1.Text = MalzemelerDataGridView.Rows(secilikayit).Cells(0).Value
            TextBox2.Text = MalzemelerDataGridView.Rows(secilikayit).Cells(4).Value
            TextBox3.Text = MalzemelerDataGridView.Rows(secilikayit).Cells(1).Value
            TextBox4.Text = MalzemelerDataGridView.Rows(secilikayit).Cells(5).Value
            TextBox5.Text = MalzemelerDataGridView.Rows(secilikayit).Cells(6).Value
            TextBox6.Text = MalzemelerDataGridView.Rows(secilikayit).Cells(8).Value
            TextBox7.Text = MalzemelerDataGridView.Rows(secilikayit).Cells(9).Value
            TextBox8.Text = MalzemelerDataGridView.Rows(secilikayit).Cells(10).Value
            secilimalzemegrubu = MalzemelerDataGridView.Rows(secilikayit).Cells(2).Value
            secilibirim = MalzemelerDataGridView.Rows(secilikayit).Cells(3).Value
            secilistokturu = MalzemelerDataGridView.Rows(secilikayit).Cells(7).Value



            bulundu = False
            'eger secilimalzemeansali yeni ise, combobox'a ekle
            If ComboBox1.Items.Count > 0 Then
                For i = 0 To ComboBox1.Items.Count - 1 Step 1
                    ' The loop does not stop at a match. With duplicate names the last match stays
                    ' selected.
                    If Trim(ComboBox1.Items(i)) = Trim(secilimalzemegrubu) Then
                        bulundu = True
                        ComboBox1.SelectedIndex = i
                    End If
                Next
            End If

            If bulundu = False Then
                ComboBox1.Items.Add(secilimalzemegrubu)
                ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1
            End If

            bulundu = False
            'eger secilibirim yeni ise, combobox'a ekle
            If ComboBox2.Items.Count > 0 Then
                For i = 0 To ComboBox2.Items.Count - 1 Step 1
                    If Trim(ComboBox2.Items(i)) = Trim(secilibirim) Then
                        bulundu = True
                        ComboBox2.SelectedIndex = i
                    End If
                Next
            End If

            If bulundu = False Then
                ComboBox2.Items.Add(secilibirim)
                ComboBox2.SelectedIndex = ComboBox2.Items.Count - 1
            End If

            ' Same rule as the two lists above. A stock type outside the five fixed items is
            ' appended so the loaded value still shows.
            bulundu = False
            If ComboBox3.Items.Count > 0 Then
                For i = 0 To ComboBox3.Items.Count - 1 Step 1
                    If Trim(ComboBox3.Items(i)) = Trim(secilistokturu) Then
                        bulundu = True
                        ComboBox3.SelectedIndex = i
                    End If
                Next
            End If

            If bulundu = False Then
                ComboBox3.Items.Add(secilistokturu)
                ComboBox3.SelectedIndex = ComboBox3.Items.Count - 1
            End If

            ExcelBekle.Visible = False

        End If
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If Ondalik_Ayraci = "." Then
            ' Enter (13), Backspace (8), digits and the regional separator pass. Every other key
            ' is blocked with a message. Several separators can still be typed; LostFocus resets
            ' such text to zero.
            If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) AndAlso Asc(e.KeyChar) <> Asc(".") Then
                MessageBox.Show("Sadece Sayisal Bir Deger Girilebilir")
                e.Handled = True
            End If
        End If
        If Ondalik_Ayraci = "," Then
            If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) AndAlso Asc(e.KeyChar) <> Asc(",") Then
                MessageBox.Show("Sadece Sayisal Bir Deger Girilebilir")
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        If Ondalik_Ayraci = "." Then
            If Not IsNumeric(TextBox2.Text) Then
                TextBox2.Text = "0.00"
            Else
                ' Two decimals. For example, 18 becomes 18.00, or 18,00 with a comma separator.
                TextBox2.Text = FormatNumber(CDbl(TextBox2.Text), 2)
            End If
        End If

        If Ondalik_Ayraci = "," Then
            If Not IsNumeric(TextBox2.Text) Then
                TextBox2.Text = "0,00"
            Else
                TextBox2.Text = FormatNumber(CDbl(TextBox2.Text), 2)
            End If
        End If
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If Ondalik_Ayraci = "." Then
            If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) AndAlso Asc(e.KeyChar) <> Asc(".") Then
                MessageBox.Show("Sadece Sayisal Bir Deger Girilebilir")
                e.Handled = True
            End If
        End If
        If Ondalik_Ayraci = "," Then
            If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) AndAlso Asc(e.KeyChar) <> Asc(",") Then
                MessageBox.Show("Sadece Sayisal Bir Deger Girilebilir")
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox4_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        If Ondalik_Ayraci = "." Then
            If Not IsNumeric(TextBox4.Text) Then
                TextBox4.Text = "0.000"
            Else
                ' Minimum stock keeps three decimals. For example, 2.5 becomes 2.500.
                TextBox4.Text = FormatNumber(CDbl(TextBox4.Text), 3)
            End If
        End If
        If Ondalik_Ayraci = "," Then
            If Not IsNumeric(TextBox4.Text) Then
                TextBox4.Text = "0,000"
            Else
                TextBox4.Text = FormatNumber(CDbl(TextBox4.Text), 3)
            End If
        End If
    End Sub

    Private Sub TextBox5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        If Ondalik_Ayraci = "." Then
            If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) AndAlso Asc(e.KeyChar) <> Asc(".") Then
                MessageBox.Show("Sadece Sayisal Bir Deger Girilebilir")
                e.Handled = True
            End If
        End If
        If Ondalik_Ayraci = "," Then
            If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) AndAlso Asc(e.KeyChar) <> Asc(",") Then
                MessageBox.Show("Sadece Sayisal Bir Deger Girilebilir")
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox5_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.LostFocus
        If Ondalik_Ayraci = "." Then
            If Not IsNumeric(TextBox5.Text) Then
                TextBox5.Text = "0.00"
            Else
                TextBox5.Text = FormatNumber(CDbl(TextBox5.Text), 2)
            End If
        End If
        If Ondalik_Ayraci = "," Then
            If Not IsNumeric(TextBox5.Text) Then
                TextBox5.Text = "0,00"
            Else
                TextBox5.Text = FormatNumber(CDbl(TextBox5.Text), 2)
            End If
        End If
    End Sub

    Private Sub TextBox7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        If Ondalik_Ayraci = "." Then
            If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) AndAlso Asc(e.KeyChar) <> Asc(".") Then
                MessageBox.Show("Sadece Sayisal Bir Deger Girilebilir")
                e.Handled = True
            End If
        End If
        If Ondalik_Ayraci = "," Then
            If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) AndAlso Asc(e.KeyChar) <> Asc(",") Then
                MessageBox.Show("Sadece Sayisal Bir Deger Girilebilir")
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox7_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.LostFocus
        ' This block runs for either separator, before the separator-specific blocks below. The
        ' unit price keeps six decimals, for example 1,25 becomes 1,250000.
        If Not IsNumeric(TextBox7.Text) Then
            TextBox7.Text = "0.000000"
        Else
            TextBox7.Text = FormatNumber(CDbl(TextBox7.Text), 6)
        End If

        If Ondalik_Ayraci = "." Then
            If Not IsNumeric(TextBox7.Text) Then
                TextBox7.Text = "0.000000"
            Else
                TextBox7.Text = FormatNumber(CDbl(TextBox7.Text), 6)
            End If
        End If
        If Ondalik_Ayraci = "," Then
            If Not IsNumeric(TextBox7.Text) Then
                TextBox7.Text = "0,000000"
            Else
                TextBox7.Text = FormatNumber(CDbl(TextBox7.Text), 6)
            End If
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Deletion goes by the trimmed code alone. The code box must hold the material loaded with
        ' the fetch button.
        If Trim(TextBox1.Text) = "" Then
            MsgBox("Malzeme Secilmemis. Lutfen Once Silmek Istediginiz Malzemeyi Secip, (SECILI MALZEME BILGILERINI GETIR) Butonuna Basin.", MsgBoxStyle.OkOnly, "Malzeme Secilmemis")
        Else
            If MsgBox("Sectiginiz ve Su An Ekranda Bilgileri Bulunan Malzemeyi Sistemden Silmek Uzeresiniz. Devam Edip, Bu Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then
            Else
                Dim ambardamevcutmiktar As Decimal
                ' The quantity text is converted with the current culture. Temizle leaves it at
                ' zero, so a cleared screen skips the stock warning.
                ambardamevcutmiktar = TextBox8.Text
                ' A nonzero stock needs a second confirmation before the row is removed.
                If ambardamevcutmiktar <> 0 Then
                    If MsgBox("DIKKAT! MALZEMENIZIN AMBARINIZDAKI MIKTARI SIFIR DEGIL, YANI HALEN BU MALZEME AMBARINIZDA VAR OLARAK GORUNUYOR. SILMENIZ DURUMUNDA MALZEMENIZ AMBARDA OLDUGU HALDE SISTEMDE GORUNMEYEBILIR. YINE DE DEVAM EDIP SILMEK ISTEDIGINIZDEN EMIN MISINIZ?", MsgBoxStyle.YesNo, "Malzeme Ambarda Mevcut") = MsgBoxResult.No Then
                    Else
                        Me.MalzemelerTableAdapter.Malzeme_Sil(Trim(TextBox1.Text))
                        ' The grid reads from the refilled table. ClearBeforeFill is set in the
                        ' designer, so refilling replaces the rows rather than adding to them.
                        Me.MalzemelerTableAdapter.Fill(Me.Vt01DataSet.malzemeler)
                        Temizle()
                        MsgBox("Silme Isleminiz Basariyla Tamamlandi.", MsgBoxStyle.OkOnly, "Islem Basarili")
                    End If
                Else
                    Me.MalzemelerTableAdapter.Malzeme_Sil(Trim(TextBox1.Text))
                    Me.MalzemelerTableAdapter.Fill(Me.Vt01DataSet.malzemeler)
                    Temizle()
                    MsgBox("Silme Isleminiz Basariyla Tamamlandi.", MsgBoxStyle.OkOnly, "Islem Basarili")
                End If
            End If
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Temizle()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If Trim(TextBox1.Text) = "" Then
            MsgBox("Malzeme Kodu Bilgisi Bos Birakilamaz. Lutfen Malzemeniz Icin Kisa Bir Kod Giriniz. ", MsgBoxStyle.OkOnly, "Kod Girilmemis")
        Else

            ' Choosing No leaves everything unchanged.
            If MsgBox(Trim(TextBox1.Text) & " Koduyla Malzeme Kaydi / Guncellemesi Yapilacaktir. Kayit / Guncelleme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then
            Else
                If Ondalik_Ayraci = "." Then
                    ' Empty numeric boxes get zero text in the regional format before Insert, so
                    ' no empty string is passed for a number.
                    If Len(Trim(TextBox2.Text)) = 0 Then
                        TextBox2.Text = "0.00"
                    End If
                    If Len(Trim(TextBox4.Text)) = 0 Then
                        TextBox4.Text = "0.000"
                    End If
                    If Len(Trim(TextBox5.Text)) = 0 Then
                        TextBox5.Text = "0.00"
                    End If
                    If Len(Trim(TextBox7.Text)) = 0 Then
                        TextBox7.Text = "0.000000"
                    End If
                End If
                If Ondalik_Ayraci = "," Then
                    If Len(Trim(TextBox2.Text)) = 0 Then
                        TextBox2.Text = "0,00"
                    End If
                    If Len(Trim(TextBox4.Text)) = 0 Then
                        TextBox4.Text = "0,000"
                    End If
                    If Len(Trim(TextBox5.Text)) = 0 Then
                        TextBox5.Text = "0,00"
                    End If
                    If Len(Trim(TextBox7.Text)) = 0 Then
                        TextBox7.Text = "0,000000"
                    End If
                End If
                ' Deleting by code before the insert turns saving into an upsert: an existing code
                ' is replaced, not duplicated. A new code is simply inserted. Both run in one
                ' transaction, so a failed insert keeps the old record.
                VeriAdaptoru.IslemBaslat()
                Try
                    ' An existing code keeps the stock quantity it holds, even when the screen was
                    ' cleared before its code was typed. For a new code it is the zero set by Temizle.
                    Dim Kayitli = Me.Vt01DataSet.malzemeler.Clone()
                    If Me.MalzemelerTableAdapter.Koda_Gore_Bul(Kayitli, Trim(TextBox1.Text)) > 0 Then TextBox8.Text = Kayitli.Rows(0)("ambardaki_miktar")
                    Me.MalzemelerTableAdapter.Malzeme_Sil(Trim(TextBox1.Text))
                    Me.MalzemelerTableAdapter.Insert(Trim(TextBox1.Text), Trim(TextBox3.Text), Trim(ComboBox1.Text), Trim(ComboBox2.Text), Trim(TextBox4.Text), Trim(TextBox5.Text), Trim(ComboBox3.Text), Trim(TextBox6.Text), Trim(TextBox8.Text), Trim(TextBox7.Text), Trim(TextBox2.Text))
                    VeriAdaptoru.IslemBitir(True)
                Catch ex As Exception
                    VeriAdaptoru.IslemBitir(False)
                    MsgBox("Kayit Yapilamadi, Malzemenin Onceki Bilgileri Korundu." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly, "Kayit Yapilamadi")
                    Exit Sub
                End Try

                ' Refill so the list shows the replaced row.
                Me.MalzemelerTableAdapter.Fill(Me.Vt01DataSet.malzemeler)
                Temizle()
                MsgBox("Kayit Isleminiz Basariyla Tamamlandi.", MsgBoxStyle.OkOnly, "Islem Basarili")

            End If
        End If


    End Sub


End Class
