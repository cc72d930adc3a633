Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Testlerin ortak ortami: her test yeni veritabanlariyla, programin kendi formlari uzerinden calisir.</summary>
Friend Module TestOrtam

    Private Const Gizli As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static

    ' Programin formlarinin varsayilan ornekleri (programdaki Form1, Form49 ...).
    Friend ReadOnly Property Formlar As Global.AmbarTakip.My.MyProject.MyForms
        Get
            Return Global.AmbarTakip.My.MyProject.Forms
        End Get
    End Property

    ' Yeni bir gecici veri klasoru (vt01.db ve vt02.db ilk baglantida semadan olusur); acik formlar kapanir.
    Public Function YeniVeritabani() As String
        For Each alan In Formlar.GetType().GetFields(Gizli).Where(Function(a) GetType(Form).IsAssignableFrom(a.FieldType))
            Dim f = CType(alan.GetValue(Formlar), Form)
            If f IsNot Nothing Then f.Dispose()
            alan.SetValue(Formlar, Nothing)
        Next
        Dim dizin = IO.Path.Combine(IO.Path.GetTempPath(), "ambartakip-test-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dizin)
        AppDomain.CurrentDomain.SetData("DataDirectory", dizin)
        Return dizin
    End Function

    ' Kullanicinin veritabaninda saklanan sifresi.
    Public Function KayitliSifre(kadi As String) As String
        Dim ds As New vt01DataSet
        Call New vt01DataSetTableAdapters.kullanicilarTableAdapter().Kullanici_Bul(ds.kullanicilar, kadi)
        Return CStr(ds.kullanicilar.Rows(0)("sifre"))
    End Function

    ' Programin disindan, veri klasorundeki vt01.db ya da vt02.db dosyasinda dogrudan calisan SQL.
    Public Sub DogrudanSql(vt As String, sql As String)
        Using b As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), vt & ".db"))
            b.Open()
            Call New Mono.Data.Sqlite.SqliteCommand(sql, b).ExecuteNonQuery()
        End Using
    End Sub

    ' Kontrolun Click olayini kullanicinin tiklamasi gibi tetikler (Label'lar da).
    Public Sub Tikla(kontrol As Control)
        GetType(Control).GetMethod("OnClick", Gizli).Invoke(kontrol, {EventArgs.Empty})
    End Sub

    ' Eylem suresince gosterilen her MsgBox'i "baslik|metin" olarak toplar ve verilen cevapla kapatir.
    Public Function Mesajlar(eylem As Action, Optional cevap As DialogResult = DialogResult.Yes) As List(Of String)
        Dim liste As New List(Of String)
        Using zamanlayici As New Timer With {.Interval = 50}
            AddHandler zamanlayici.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms
                        If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                            liste.Add(f.Text & "|" & CStr(f.GetType().GetField("msgbox_text", Gizli).GetValue(f)))
                            Dim dugmeler = CType(f.GetType().GetField("msgbox_buttons", Gizli).GetValue(f), MessageBoxButtons)
                            f.DialogResult = If(dugmeler = MessageBoxButtons.OK, DialogResult.OK, cevap)
                            Exit For
                        End If
                    Next
                End Sub
            zamanlayici.Start()
            eylem()
        End Using
        Return liste
    End Function

    ' "acan" T formunu modal acar; form gorununce "icinde" onun uzerinde calisir, sonra form kapanir.
    Public Sub Modal(Of T As Form)(acan As Action, icinde As Action(Of T))
        Dim calisti = False
        Dim hata As Exception = Nothing
        Using zamanlayici As New Timer With {.Interval = 50}
            AddHandler zamanlayici.Tick,
                Sub()
                    Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                    If f Is Nothing Then Exit Sub
                    zamanlayici.Stop()
                    calisti = True
                    Try
                        icinde(f)
                    Catch ex As Exception
                        hata = ex
                    Finally
                        f.Close()
                    End Try
                End Sub
            zamanlayici.Start()
            acan()
        End Using
        If hata IsNot Nothing Then Throw New Exception(hata.Message, hata)
        Assert.True(calisti, GetType(T).Name & " acilmadi")
    End Sub

End Module
