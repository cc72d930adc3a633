' Declares Form26's controls, typed data sets, table adapters and binding sources as fields, and
' the constructor builds them through InitializeComponent. The data fields fall into two groups:
' vt01DataSet with its malzemeler and stok_dokum adapters, and vt02DataSet with its
' muzekkere_bilgiler, muzekkere_malzemeler and muzekkere_stoka_eklenecek adapters, each adapter
' with a BindingSource beside it. Secilen_Muzekkere_Kodu is the one public field and the only
' member not tied to a designer component. Dispose releases the components container before
' handing off to the base Form.
Imports System.Data.SqlClient
Imports System.Data.Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form26
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field moves any Handles-clause handlers to the new object whenever it is
    ''' reassigned, so swapping a control instance at run time keeps its event handlers attached.
    ''' </summary>
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView6 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button8 As System.Windows.Forms.Button
    ''' <summary>
    ''' The adapters and TableAdapterManager typed under vt01DataSetTableAdapters belong with this
    ''' data set only and cannot be used to fill or update Vt02DataSet.
    ''' </summary>
    Friend WithEvents Vt01DataSet As AmbarTakip.vt01DataSet
    Friend WithEvents MalzemelerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MalzemelerTableAdapter As AmbarTakip.vt01DataSetTableAdapters.malzemelerTableAdapter
    Friend WithEvents TableAdapterManager As AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager
    Friend WithEvents MalzemelerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Stok_dokumTableAdapter As AmbarTakip.vt01DataSetTableAdapters.stok_dokumTableAdapter
    Friend WithEvents Stok_dokumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Stok_dokumDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is a second, separate typed data set, whose adapters and TableAdapterManager1 come from
    ''' vt02DataSetTableAdapters and are kept apart from the vt01 group above.
    ''' </summary>
    Friend WithEvents Vt02DataSet As AmbarTakip.vt02DataSet
    Friend WithEvents Muzekkere_bilgilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Muzekkere_bilgilerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.muzekkere_bilgilerTableAdapter
    Friend WithEvents TableAdapterManager1 As AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Muzekkere_malzemelerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.muzekkere_malzemelerTableAdapter
    Friend WithEvents Muzekkere_malzemelerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Muzekkere_stoka_eklenecekTableAdapter As AmbarTakip.vt02DataSetTableAdapters.muzekkere_stoka_eklenecekTableAdapter
    Friend WithEvents Muzekkere_stoka_eklenecekBindingSource As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Outside code can set this public string, but nothing in this class assigns it, so it stays
    ''' Nothing until a caller does.
    ''' </summary>
    Public Secilen_Muzekkere_Kodu As String

    ''' <summary>
    ''' Every field above stays Nothing until InitializeComponent assigns it, so that call has to
    ''' come first, before any code touches a control, adapter or binding source.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even when disposing the container throws, so the
        ' form's own cleanup is never skipped.
        Try
            ' When disposing is False the call comes from finalization, and managed components are
            ' left alone. The Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets Form release its window handle and child controls in
            ' the same mode the caller asked for.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
