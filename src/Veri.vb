Imports Mono.Data.Sqlite

''' <summary>
''' vt01DataSet ve vt02DataSet'in ortak temeli: tablolar, programla gelen semadan (vt01.sql, vt02.sql) kurulur;
''' TableAdapter'lar, programin yanindaki (|DataDirectory|) SQLite dosyalari vt01.db ve vt02.db uzerinde calisir.
''' Dosya yoksa semadan (ilk acilis satirlariyla) olusturulur.
''' </summary>
Friend Module Veri

    ''' <summary>
    ''' Caches one template DataSet for each schema name, so each schema script is parsed once and
    ''' later calls only clone the cached tables.
    ''' </summary>
    Private ReadOnly Sablonlar As New Dictionary(Of String, DataSet)

    Friend Function Sema(ad As String) As String
        ' The script is an embedded resource named after the schema plus ".sql" and is read whole.
        Using okuyucu As New IO.StreamReader(GetType(Veri).Assembly.GetManifestResourceStream(ad & ".sql"))
            Return okuyucu.ReadToEnd()
        End Using
    End Function

    ' Semadaki her tablo, kolon turleriyle (TEXT, NUMERIC, INTEGER, DATETIME) bos bir DataTable olur.
    Friend Sub TablolariKur(ds As DataSet, ad As String)
        If Not Sablonlar.ContainsKey(ad) Then
            Dim sablon As New DataSet
            ' The schema runs in a throwaway in-memory database purely to read back its tables and
            ' columns; nothing is kept once it closes.
            Using b As New SqliteConnection("Data Source=:memory:")
                b.Open()
                Komut(b, Sema(ad)).ExecuteNonQuery()
                Dim tablolar As New DataTable
                ' Ordering by rowid keeps the tables in the order the script created them.
                tablolar.Load(Komut(b, "SELECT name FROM sqlite_master WHERE type = 'table' ORDER BY rowid").ExecuteReader())
                For Each t As DataRow In tablolar.Rows
                    Dim dt = sablon.Tables.Add(CStr(t(0)))
                    Dim kolonlar As New DataTable
                    ' table_info returns one row per column with its name and declared type.
                    kolonlar.Load(Komut(b, "PRAGMA table_info(" & CStr(t(0)) & ")").ExecuteReader())
                    For Each k As DataRow In kolonlar.Rows
                        Dim kolon = dt.Columns.Add(CStr(k("name")))
                        ' The match is exact. A column declared "numeric" or "NUMERIC(10,2)" falls
                        ' to Case Else and stays a String column with a default of "".
                        Select Case CStr(k("type"))
                            ' New rows start with 0 in decimal columns.
                            Case "NUMERIC" : kolon.DataType = GetType(Decimal) : kolon.DefaultValue = 0D
                            ' Integer and date columns get no default, so new rows hold DBNull
                            ' there.
                            Case "INTEGER" : kolon.DataType = GetType(Integer)
                            Case "DATETIME" : kolon.DataType = GetType(Date)
                            Case Else : kolon.DefaultValue = ""
                        End Select
                    Next
                Next
            End Using
            Sablonlar(ad) = sablon
        End If
        For Each dt As DataTable In Sablonlar(ad).Tables
            ' Clone copies structure only, and a DataTable can belong to just one DataSet. Each
            ' caller therefore gets its own empty tables.
            ds.Tables.Add(dt.Clone())
        Next
    End Sub

    Friend Function Komut(b As SqliteConnection, sql As String, ParamArray degerler() As Object) As SqliteCommand
        Dim k As New SqliteCommand(sql, b)
        For Each d In degerler
            ' Values bind by position to the ? marks in order, and a Nothing value is sent as
            ' DBNull.
            k.Parameters.Add(New SqliteParameter With {.Value = If(d, DBNull.Value)})
        Next
        Return k
    End Function

End Module

''' <summary>Her TableAdapter'in temeli: baglanti, Fill turu sorgular ve degistiren komutlar.</summary>
Public MustInherit Class VeriAdaptoru
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' When false, Doldur appends to the rows already in the table.
    ''' </summary>
    Public Property ClearBeforeFill As Boolean = True

    Protected MustOverride ReadOnly Property VeritabaniAdi As String
    Protected MustOverride ReadOnly Property BaglantiCumlesi As String

    ' IslemBaslat ile IslemBitir arasinda her veritabani tek baglanti ve tek islem (transaction) uzerinde
    ' calisir; IslemBitir hepsini birlikte onaylar ya da geri alir.
    Private Shared ReadOnly Islemler As New Dictionary(Of String, SqliteTransaction)
    ''' <summary>
    ''' Shared by every adapter, so IslemBaslat affects all later database calls in the process.
    ''' </summary>
    Private Shared IslemAcik As Boolean

    Public Shared Sub IslemBaslat()
        ' Only sets the flag; Baglan opens each connection and transaction on first use.
        IslemAcik = True
    End Sub

    Public Shared Sub IslemBitir(onayla As Boolean)
        IslemAcik = False
        Dim acik = Islemler.Values.ToList()
        ' The dictionary is emptied before committing, so a later Baglan starts a new connection
        ' rather than reusing a finished one.
        Islemler.Clear()
        For Each t In acik
            Using b = t.Connection
                ' Disposing the connection after Commit or Rollback closes it.
                If onayla Then t.Commit() Else t.Rollback()
            End Using
        Next
    End Sub

    Private Function Baglan() As SqliteConnection
        Dim dizin = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
        If dizin Is Nothing Then dizin = AppDomain.CurrentDomain.BaseDirectory
        ' The placeholder becomes the DataDirectory setting, or the application folder when none
        ' is set.
        Dim cumle = BaglantiCumlesi.Replace("|DataDirectory|", dizin)
        ' The key is the expanded connection string, so adapters using the same file share one
        ' connection and transaction.
        If IslemAcik AndAlso Islemler.ContainsKey(cumle) Then Return Islemler(cumle).Connection
        ' Existence is checked before Open, because opening creates the file; a new file then gets
        ' the schema script.
        Dim yeni = Not IO.File.Exists(New SqliteConnectionStringBuilder(cumle).DataSource)
        Dim b As New SqliteConnection(cumle)
        b.Open()
        If yeni Then Komut(b, Sema(VeritabaniAdi)).ExecuteNonQuery()
        ' Each database file gets one transaction, stored under its connection string.
        If IslemAcik Then Islemler(cumle) = b.BeginTransaction()
        Return b
    End Function

    Private Sub Birak(b As SqliteConnection)
        ' While a transaction is open the connection must stay open, so only IslemBitir closes it.
        If Not IslemAcik Then b.Dispose()
    End Sub

    Protected Function Doldur(dt As DataTable, sql As String, ParamArray degerler() As Object) As Integer
        If ClearBeforeFill Then dt.Clear()
        Dim sayi = 0
        Dim b = Baglan()
        Try
            Using okuyucu = Komut(b, sql, degerler).ExecuteReader()
                Do While okuyucu.Read()
                    Dim satir = dt.NewRow()
                    For i = 0 To okuyucu.FieldCount - 1
                        ' Columns are matched by name, and nulls are skipped so the column default
                        ' stays: 0 for decimals, "" for text and DBNull otherwise.
                        If Not okuyucu.IsDBNull(i) Then satir(okuyucu.GetName(i)) = okuyucu.GetValue(i)
                    Next
                    dt.Rows.Add(satir)
                    sayi += 1
                Loop
            End Using
        Finally
            Birak(b)
        End Try
        ' The loaded rows are marked Unchanged, so they do not count as pending edits.
        dt.AcceptChanges()
        Return sayi
    End Function

    Protected Function Calistir(sql As String, ParamArray degerler() As Object) As Integer
        Dim b = Baglan()
        Try
            ' Returns the affected row count; the editing forms insert when an update reports 0.
            Return Komut(b, sql, degerler).ExecuteNonQuery()
        Finally
            Birak(b)
        End Try
    End Function

    ' Degerler tablonun kolon sirasiyla verilir.
    Protected Function Ekle(tablo As String, ParamArray degerler() As Object) As Integer
        ' Three values produce "INSERT INTO t VALUES (?, ?, ?)", so the values must cover every
        ' column in order.
        Return Calistir("INSERT INTO " & tablo & " VALUES (" & String.Join(", ", Enumerable.Repeat("?", degerler.Length)) & ")", degerler)
    End Function

End Class

''' <summary>TableAdapterManager'in tasarimcilarin atadigi ozellikleri; guncelleme mantigi hicbir yerde cagrilmaz.</summary>
Public MustInherit Class VeriAdaptoruYoneticisi
    Inherits System.ComponentModel.Component

    Public Enum UpdateOrderOption
        InsertUpdateDelete = 0
        UpdateInsertDelete = 1
    End Enum

    ''' <summary>
    ''' These properties are only stored; nothing in this class reads them.
    ''' </summary>
    Public Property UpdateOrder As UpdateOrderOption
    Public Property BackupDataSetBeforeUpdate As Boolean
    Public Property Connection As IDbConnection
End Class
