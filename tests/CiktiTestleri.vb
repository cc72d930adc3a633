''' <summary>
''' Checks the four printouts reachable from Form13 once a goods receipt is saved: each sheet must
''' contain one value taken from the receipt or from the institution record. Excel swaps Console.Out
''' for the length of the action, takes the last line of the trimmed output as a file path and
''' returns the whole file as one string, so Contains can match anywhere in the sheet.
''' </summary>
Public Class CiktiTestleri

    ' Eylemin actigi Excel sayfasi (stubs/Excel.vb'nin yazdigi CSV) tek metin olarak.
    Private Function Excel(eylem As Action) As String
        Dim cikti As New IO.StringWriter, eski = Console.Out
        Console.SetOut(cikti)
        Try
            eylem()
        Finally
            Console.SetOut(eski)
        End Try
        Return IO.File.ReadAllText(cikti.ToString().Trim().Split(ControlChars.Lf).Last().Trim())
    End Function

    ' Kaydedilen mal girisinin dort dokumu (ayniyat, ihbarname, tasinir islem fisi, teslim tutanagi) girisin bilgilerini yazar.
    <Fact>
    Public Sub MalGirisiDokumleriAlinir()
        YeniVeritabani()
        ' City and district are stored separately; the Button5 sheet shows them joined as
        ' "Ankara/Cankaya".
        Call New vt01DataSetTableAdapters.KurumTableAdapter().bilgi_guncelle("Merkez Okulu", "Ankara", "Cankaya", "", "Mudur", "", "Memur Ali", "", "", "")
        Formlar.Form1.Show()
        Formlar.Form1.Label8.Text = "Yonetici"
        Call New vt01DataSetTableAdapters.firmalarTableAdapter().Insert("F1", "Alfa Gida", "", "", "", "", "", "", "", "", "", "", "", 0, 0, 0)
        Call New vt01DataSetTableAdapters.malzemelerTableAdapter().Insert("M1", "Un", "Gida", "Kg", 5, 0, "GIDA", "", 0, 2, 8)
        Modal(Of Form12)(Sub() Formlar.Form12.ShowDialog(),
                         Sub(f12) Modal(Of Form13)(Sub() Tikla(f12.Button1),
                                                   Sub(f)
                                                       f.TextBox3.Text = "FT-77"
                                                       Modal(Of Form14)(Sub() Tikla(f.Button3),
                                                                        Sub(g)
                                                                            g.MalzemelerDataGridView.Rows(0).Cells(0).Value = True
                                                                            Tikla(g.Button3)
                                                                        End Sub)
                                                       ' Cells 4 and 5 of the picked row are filled before
                                                       ' saving with Button6. Every print below runs only
                                                       ' after that save has reported success.
                                                       f.DataGridView1.Rows(0).Cells(4).Value = "10" : f.DataGridView1.Rows(0).Cells(5).Value = "2"
                                                       Assert.StartsWith("Islem Basarili|", Mesajlar(Sub() Tikla(f.Button6)).Last())
                                                       ' Each print button writes its own sheet. FT-77,
                                                       ' typed into TextBox3, must appear on the Button1
                                                       ' sheet, and the supplier's name must appear on the
                                                       ' Button4 sheet.
                                                       Assert.Contains("FT-77", Excel(Sub() Tikla(f.Button1)))
                                                       Assert.Contains("Alfa Gida", Excel(Sub() Tikla(f.Button4)))
                                                       Assert.Contains("Ankara/Cankaya", Excel(Sub() Tikla(f.Button5)))
                                                       Assert.Contains("Merkez Okulu", Excel(Sub() Tikla(f.Button7)))
                                                   End Sub))
    End Sub

End Class
