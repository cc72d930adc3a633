Imports System.IO.Compression

''' <summary>
''' Each test starts from YeniVeritabani, so the only malzemeler row is the one it inserts. The
''' first test reads the exported sheet back as CSV text, and the second builds a real .xlsx with
''' ExcelDosyasi and checks what Form56 reads from it.
''' </summary>
Public Class ExcelTestleri

    ' Malzeme Listesi "LISTE AL": Excel'e (stubs/Excel.vb) yazilan sayfa, gorunur olunca CSV olarak cikar.
    <Fact>
    Public Sub MalzemeListesiExceleAktarilir()
        ' The reset has to come first: it disposes the open forms and points DataDirectory at a
        ' new empty folder, so an insert made before it would go to the previous test's database.
        YeniVeritabani()
        Call New vt01DataSetTableAdapters.malzemelerTableAdapter().Insert("M1", "Mercimek", "Bakliyat", "Kg", "5", "300", "Gida", "", "2", "10", "8")
        Formlar.Form41.Show()
        Tikla(Formlar.Form41.Button1)
        ' Button10 writes the path of the exported file to the console, so console output is
        ' redirected here and read back as a file name.
        Dim cikti As New IO.StringWriter, eski = Console.Out
        Console.SetOut(cikti)
        Try
            Tikla(Formlar.Form41.Button10)
        Finally
            ' Restored in Finally so that a failing click cannot leave Console redirected for the
            ' tests that follow.
            Console.SetOut(eski)
        End Try
        ' Trim removes the line break after the printed path before it is used as a file name.
        Dim satirlar = IO.File.ReadAllLines(cikti.ToString().Trim())
        Assert.Equal("MALZEME LİSTESİ", satirlar(1).Split(","c)(0))
        Assert.Equal("KODU,MALZEME ADI,GRUBU,BIRIMI,KALORI,STOK TURU", satirlar(3))
        ' Only the 1st to 4th, 6th and 7th insert arguments appear in the exported row; "5" and
        ' the last three values are not exported.
        Assert.Equal("M1,Mercimek,Bakliyat,Kg,300,Gida", satirlar(4))
    End Sub

    ' Yemek tarifi Excel dosyasindan okunur: A sutunu "zz" olana kadar B (malzeme) ve C (miktar) satirlari.
    <Fact>
    Public Sub YemekTarifiExceldenAlinir()
        Dim dizin = YeniVeritabani()
        Call New vt01DataSetTableAdapters.malzemelerTableAdapter().Insert("M1", "Mercimek", "Bakliyat", "Kg", "5", "300", "Gida", "", "2", "10", "8")
        Dim yol = IO.Path.Combine(dizin, "yem.xlsx")
        ' Three rows: the title with the first ingredient, a second ingredient with an empty A
        ' cell, and the "zz" row that stops the reading.
        ExcelDosyasi(yol, {"Mercimek Corbasi", "Mercimek", "250 gr."}, {"", "Tuz", "2 ad."}, {"zz", "", ""})
        Formlar.Form56.Show()
        Formlar.Form56.TextBox1.Text = yol
        ' Clicking Label36 starts the import from the path in TextBox1.
        Tikla(Formlar.Form56.Label36)
        Assert.Equal("Mercimek Corbasi", Formlar.Form56.TextBox2.Text)
        Dim satirlar = Formlar.Form56.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(h) h.Value))).ToList()
        ' Amounts keep only the number and the space after it ("250 gr." becomes "250 "). Tuz has
        ' no malzemeler row, so its code and unit cells are empty.
        Assert.Equal({"M1|Mercimek|Kg|250 ", "|Tuz||2 "}, satirlar)
    End Sub

    ' Tek sayfali en yalin .xlsx: her satir A, B, C... hucreleri; bos metinler yazilmaz.
    Private Shared Sub ExcelDosyasi(yol As String, ParamArray satirlar As String()())
        Dim veri As New Text.StringBuilder
        For r = 0 To satirlar.Length - 1
            ' Row numbers are 1-based, so the first array becomes row 1.
            veri.Append("<row r=""" & (r + 1) & """>")
            For c = 0 To satirlar(r).Length - 1
                ' The column letter is ChrW(65 + c), so this only covers columns A to Z. Empty
                ' texts produce no cell at all, not an empty one.
                If satirlar(r)(c) <> "" Then veri.Append("<c r=""" & ChrW(65 + c) & (r + 1) & """ t=""inlineStr""><is><t>" & satirlar(r)(c) & "</t></is></c>")
            Next
            veri.Append("</row>")
        Next
        Const Iliski = "http://schemas.openxmlformats.org/officeDocument/2006/relationships"
        ' Five parts make the smallest package a reader accepts: content types, the root
        ' relationship to the workbook, a workbook with one sheet rId1, the relationship from rId1
        ' to sheet1, and the sheet itself.
        Dim parcalar As New Dictionary(Of String, String) From {
            {"[Content_Types].xml", "<Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/><Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/></Types>"},
            {"_rels/.rels", "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""" & Iliski & "/officeDocument"" Target=""xl/workbook.xml""/></Relationships>"},
            {"xl/workbook.xml", "<workbook xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"" xmlns:r=""" & Iliski & """><sheets><sheet name=""Sayfa1"" sheetId=""1"" r:id=""rId1""/></sheets></workbook>"},
            {"xl/_rels/workbook.xml.rels", "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""" & Iliski & "/worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>"},
            {"xl/worksheets/sheet1.xml", "<worksheet xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main""><sheetData>" & veri.ToString() & "</sheetData></worksheet>"}}
        ' The two resources are disposed in reverse order, so the archive writes its central
        ' directory before the file stream closes.
        Using dosya = IO.File.Create(yol), zip As New ZipArchive(dosya, ZipArchiveMode.Create)
            For Each p In parcalar
                ' In Create mode only one entry may be open at a time, so each writer is disposed
                ' before the next CreateEntry.
                Using yazici As New IO.StreamWriter(zip.CreateEntry(p.Key).Open())
                    yazici.Write(p.Value)
                End Using
            Next
        End Using
    End Sub

End Class
