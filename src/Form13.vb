' Declares the controls and data components of a Windows Forms window, and adds a helper that
' spells out a number of up to three digits in uppercase Turkish words. The fields are declared
' WithEvents, so handler methods with Handles clauses can attach to their events. The data
' components come from two typed datasets, vt01DataSet and vt02DataSet, each paired with its own
' generated table adapters, a TableAdapterManager and binding sources. AltBasamakOku stands apart
' from them: it reads no form state and only maps digits through three lookup tables.
Imports System.Data.OleDb

Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed dataset that the firmalar, stok_dokum, mal_giris_muhasebe and malzemeler adapters
    ''' below belong to, since they come from its TableAdapters namespace; TableAdapterManager
    ''' groups those adapters for combined updates.
    ''' </summary>
    Friend WithEvents Vt01DataSet As AmbarTakip.vt01DataSet
    Friend WithEvents FirmalarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FirmalarTableAdapter As AmbarTakip.vt01DataSetTableAdapters.firmalarTableAdapter
    Friend WithEvents TableAdapterManager As AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager
    Friend WithEvents FirmalarComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Firma_koduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnvaniTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BakiyeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AlacakTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BorcTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Thirteen text columns of DataGridView1; Column13 is declared between Column6 and Column7, so
    ''' declaration order does not follow the numbering.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Second typed dataset, with its own mal_girisleri adapter and its own manager,
    ''' TableAdapterManager1, kept separate from the vt01 components.
    ''' </summary>
    Friend WithEvents Vt02DataSet As AmbarTakip.vt02DataSet
    Friend WithEvents Mal_girisleriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mal_girisleriTableAdapter As AmbarTakip.vt02DataSetTableAdapters.mal_girisleriTableAdapter
    Friend WithEvents TableAdapterManager1 As AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Stok_dokumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Stok_dokumTableAdapter As AmbarTakip.vt01DataSetTableAdapters.stok_dokumTableAdapter
    Friend WithEvents Mal_giris_muhasebeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mal_giris_muhasebeTableAdapter As AmbarTakip.vt01DataSetTableAdapters.mal_giris_muhasebeTableAdapter
    Friend WithEvents MalzemelerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MalzemelerTableAdapter As AmbarTakip.vt01DataSetTableAdapters.malzemelerTableAdapter
    ''' <summary>
    ''' Grid with four text columns, DataGridViewTextBoxColumn17 and 25 to 27.
    ''' </summary>
    Friend WithEvents MalzemelerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents ayrac_bilgi As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button

    ''' <summary>
    ''' Has no As clause, so it returns Object, though every path assigns a String or an unassigned
    ''' array element to Deger.
    ''' </summary>
    Public Function AltBasamakOku(ByVal Gelen As String)
        ' Dim x(9) gives indexes 0 to 9; index 0 is never assigned in any of the three tables, so
        ' it stays Nothing and a zero digit adds no text when concatenated.
        Dim Birler(9) As String
        Dim Onlar(9) As String
        Dim Yuzler(9) As String
        Dim Deger As String
        Birler(1) = "BİR"
        Birler(2) = "İKİ"
        Birler(3) = "ÜÇ"
        Birler(4) = "DÖRT"
        Birler(5) = "BEŞ"
        Birler(6) = "ALTI"
        Birler(7) = "YEDİ"
        Birler(8) = "SEKİZ"
        Birler(9) = "DOKUZ"
        Onlar(1) = "ON"
        Onlar(2) = "YİRMİ"
        Onlar(3) = "OTUZ"
        Onlar(4) = "KIRK"
        Onlar(5) = "ELLİ"
        Onlar(6) = "ALTMIŞ"
        Onlar(7) = "YETMİŞ"
        Onlar(8) = "SEKSEN"
        Onlar(9) = "DOKSAN"
        ' Hundreds are stored as whole words, so a leading 1 gives YÜZ rather than BİR plus YÜZ.
        Yuzler(1) = "YÜZ"
        Yuzler(2) = "İKİYÜZ"
        Yuzler(3) = "ÜÇYÜZ"
        Yuzler(4) = "DÖRTYÜZ"
        Yuzler(5) = "BEŞYÜZ"
        Yuzler(6) = "ALTIYÜZ"
        Yuzler(7) = "YEDİYÜZ"
        Yuzler(8) = "SEKİZYÜZ"
        Yuzler(9) = "DOKUZYÜZ"
        Deger = ""
        ' Val reads the leading number and the result is stored back as a string, which drops
        ' leading zeros before the length checks: "007" becomes 7, then "7", and gives YEDİ.
        Gelen = Val(Gelen)
        If Len(Gelen) = 1 Then Deger = Birler(Val(Gelen))
        ' Two digits pick a tens word and a ones word: "10" gives ON plus the unassigned
        ' Birler(0), so the result is just ON.
        If Len(Gelen) = 2 Then Deger = Onlar(Val(Mid(Gelen, 1, 1))) + Birler(Val(Mid(Gelen, 2, 1)))
        ' Three digits concatenate hundreds, tens and ones: "342" gives ÜÇYÜZ, KIRK and İKİ, which
        ' join to ÜÇYÜZKIRKİKİ, and "105" gives YÜZBEŞ because the middle zero adds nothing.
        If Len(Gelen) = 3 Then Deger = Yuzler(Val(Mid(Gelen, 1, 1))) + Onlar(Val(Mid(Gelen, 2, 1))) + Birler(Val(Mid(Gelen, 3, 1)))
        ' A string of four or more characters, such as "1000", matches none of the checks and
        ' returns an empty string. An input of "0" returns the unassigned Birler(0).
        Return Deger
    End Function

End Class
