' STAND-IN FOR EXCEL, NOT EXCEL. Excel is a host program reached over COM ("Excel.Application"),
' which this machine does not have. Under Mono, CreateObject("Excel.Application") makes an
' instance of the class below (it carries that ProgId), so the program's call sites stay as they
' are. It has only the members the program calls late-bound. It keeps the values the program
' writes into cells; formatting (widths, fonts, borders, merge, alignment, page setup) is
' accepted and has no effect. When the program sets Visible = True, the active sheet's values go
' to a CSV file in the temp folder and that file's path is printed on standard output.
' Workbooks.Open reads a real .xlsx/.xls through ExcelDataReader.

<Runtime.InteropServices.ProgId("Excel.Application")>
Public Class ExcelUygulama
    Public ReadOnly Property Workbooks As New ExcelKitaplar
    Friend Secili As ExcelAralik

    Public ReadOnly Property Selection As ExcelAralik
        Get
            Return Secili
        End Get
    End Property

    Private _visible As Boolean
    Public Property Visible As Boolean
        Get
            Return _visible
        End Get
        Set(value As Boolean)
            _visible = value
            If value Then
                Dim yol As String = IO.Path.Combine(IO.Path.GetTempPath(), "AmbarTakip_" & Now.ToString("yyyyMMdd_HHmmss_fff") & ".csv")
                IO.File.WriteAllText(yol, EtkinSayfa.Csv(), Text.Encoding.UTF8)
                Console.WriteLine(yol)
            End If
        End Set
    End Property

    Private ReadOnly Property EtkinSayfa As ExcelSayfa
        Get
            Return Workbooks.Etkin.Worksheets(1)
        End Get
    End Property

    Public ReadOnly Property Cells(satir As Integer, sutun As Integer) As ExcelAralik
        Get
            Return New ExcelAralik(Me, EtkinSayfa, satir, sutun, satir, sutun)
        End Get
    End Property

    ' Range(Cells(..), Cells(..)) or Range("A2:A2").
    Public ReadOnly Property Range(ilk As Object, Optional son As Object = Nothing) As ExcelAralik
        Get
            If TypeOf ilk Is String Then
                Dim parca() As String = CStr(ilk).Split(":"c)
                Dim a As Point = Adres(parca(0)), b As Point = Adres(parca(parca.Length - 1))
                Return New ExcelAralik(Me, EtkinSayfa, a.Y, a.X, b.Y, b.X)
            End If
            Dim a1 As ExcelAralik = DirectCast(ilk, ExcelAralik), a2 As ExcelAralik = DirectCast(If(son, ilk), ExcelAralik)
            Return New ExcelAralik(Me, a1.Sayfa, a1.Satir1, a1.Sutun1, a2.Satir2, a2.Sutun2)
        End Get
    End Property

    ' Columns("A") or Columns(1).
    Public ReadOnly Property Columns(sutun As Object) As ExcelAralik
        Get
            Dim c As Integer = If(TypeOf sutun Is String, Adres(sutun & "1").X, CInt(sutun))
            Return New ExcelAralik(Me, EtkinSayfa, 1, c, 1048576, c)
        End Get
    End Property

    Public ReadOnly Property Rows(satir As Integer) As ExcelAralik
        Get
            Return New ExcelAralik(Me, EtkinSayfa, satir, 1, satir, 16384)
        End Get
    End Property

    Public Sub Quit()
    End Sub

    ' "B12" -> X = column 2, Y = row 12.
    Private Shared Function Adres(metin As String) As Point
        Dim sutun As Integer = 0, i As Integer = 0
        metin = metin.Trim().ToUpperInvariant()
        Do While i < metin.Length AndAlso Char.IsLetter(metin(i))
            sutun = sutun * 26 + AscW(metin(i)) - AscW("A"c) + 1
            i += 1
        Loop
        Return New Point(sutun, CInt(metin.Substring(i)))
    End Function
End Class

Public Class ExcelKitaplar
    Private ReadOnly kitaplar As New List(Of ExcelKitap)
    Friend Etkin As ExcelKitap

    Public Function Add() As ExcelKitap
        Etkin = New ExcelKitap
        Etkin.Sayfalar.Add(New ExcelSayfa)
        kitaplar.Add(Etkin)
        Return Etkin
    End Function

    ' Every sheet of the file, its cells as ExcelDataReader gives them (String, Double, DateTime, Boolean).
    Public Function Open(yol As String) As ExcelKitap
        Dim kitap As New ExcelKitap
        Using akis As IO.Stream = IO.File.Open(yol, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
            Using okuyucu As ExcelDataReader.IExcelDataReader = ExcelDataReader.ExcelReaderFactory.CreateReader(akis)
                Do
                    Dim sayfa As New ExcelSayfa
                    Dim satir As Integer = 0
                    Do While okuyucu.Read()
                        satir += 1
                        For sutun As Integer = 0 To okuyucu.FieldCount - 1
                            Dim deger As Object = okuyucu.GetValue(sutun)
                            If deger IsNot Nothing Then sayfa.Hucreler(New Point(sutun + 1, satir)) = deger
                        Next
                    Loop
                    kitap.Sayfalar.Add(sayfa)
                Loop While okuyucu.NextResult()
            End Using
        End Using
        If kitap.Sayfalar.Count = 0 Then kitap.Sayfalar.Add(New ExcelSayfa)
        Etkin = kitap
        kitaplar.Add(kitap)
        Return kitap
    End Function

    Public Sub Close()
        kitaplar.Clear()
        Etkin = Nothing
    End Sub
End Class

Public Class ExcelKitap
    Friend ReadOnly Sayfalar As New List(Of ExcelSayfa)

    Public ReadOnly Property Worksheets(sira As Integer) As ExcelSayfa
        Get
            Return Sayfalar(sira - 1)
        End Get
    End Property
End Class

Public Class ExcelSayfa
    ' Key: X = column, Y = row.
    Friend ReadOnly Hucreler As New Dictionary(Of Point, Object)
    Public ReadOnly Property PageSetup As New ExcelSayfaDuzeni

    Friend Function Csv() As String
        Dim satirSay As Integer = 0, sutunSay As Integer = 0
        For Each k As Point In Hucreler.Keys
            satirSay = Math.Max(satirSay, k.Y)
            sutunSay = Math.Max(sutunSay, k.X)
        Next
        Dim yazi As New Text.StringBuilder
        For r As Integer = 1 To satirSay
            Dim alanlar As New List(Of String)
            For c As Integer = 1 To sutunSay
                Dim deger As Object = Nothing
                Hucreler.TryGetValue(New Point(c, r), deger)
                Dim metin As String = If(deger Is Nothing OrElse TypeOf deger Is DBNull, "", CStr(deger))
                If metin.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then metin = """" & metin.Replace("""", """""") & """"
                alanlar.Add(metin)
            Next
            yazi.AppendLine(String.Join(",", alanlar))
        Next
        Return yazi.ToString()
    End Function
End Class

Public Class ExcelSayfaDuzeni
    Public Property Orientation As Integer
End Class

' A block of cells on one sheet; a value is read from and written to its top-left cell.
Public Class ExcelAralik
    Private ReadOnly uygulama As ExcelUygulama
    Friend ReadOnly Sayfa As ExcelSayfa
    Friend ReadOnly Satir1, Sutun1, Satir2, Sutun2 As Integer

    Friend Sub New(u As ExcelUygulama, s As ExcelSayfa, r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer)
        uygulama = u : Sayfa = s : Satir1 = r1 : Sutun1 = c1 : Satir2 = r2 : Sutun2 = c2
    End Sub

    Public Property Value As Object
        Get
            Dim deger As Object = Nothing
            Sayfa.Hucreler.TryGetValue(New Point(Sutun1, Satir1), deger)
            Return deger
        End Get
        Set(deger As Object)
            Sayfa.Hucreler(New Point(Sutun1, Satir1)) = deger
        End Set
    End Property

    Public Property HorizontalAlignment As Integer
    Public Property NumberFormat As String
    Public Property WrapText As Boolean
    Public Property ColumnWidth As Integer
    Public Property RowHeight As Integer
    Public ReadOnly Property Font As New ExcelYazi
    Public ReadOnly Property Borders As New ExcelKenarlar

    Public Sub Merge()
    End Sub

    Public Sub [Select]()
        uygulama.Secili = Me
    End Sub
End Class

Public Class ExcelYazi
    Public Property Bold As Boolean
    Public Property Size As Integer
End Class

' Borders (all edges) and Borders(7..10) (one edge) both take the settings and keep none.
Public Class ExcelKenarlar
    Public Property Color As Long
    Public Property Weight As Integer

    Default Public ReadOnly Property Item(kenar As Integer) As ExcelKenarlar
        Get
            Return Me
        End Get
    End Property
End Class
