' Holds the control and data fields of a Windows Forms window, plus a few public flags and two
' fixed colors. Grids, text boxes, combo boxes and date pickers sit beside binding sources, table
' adapters and two typed datasets, vt01DataSet and vt02DataSet. The constructor does nothing but
' call InitializeComponent. Dispose releases the components container and then always hands off to
' the base Form, even if that release throws. Every control and data field is WithEvents, so
' handlers declared with Handles clauses follow whatever object the field currently holds.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form59
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field works the same way. When a new object is assigned, Visual Basic
    ''' detaches the Handles-clause handlers from the old object and attaches them to the new one,
    ''' so swapping a control at run time keeps its handlers. A field still holding Nothing raises
    ''' no events.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' A BindingSource sits between a data table and the controls bound to it. Changing its
    ''' Position, Filter or Sort changes what every control bound through it shows, so one
    ''' BindingSource can drive several controls together.
    ''' </summary>
    Friend WithEvents MalzemelerBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The two typed datasets are separate classes. An adapter fills and updates only tables of the
    ''' dataset whose TableAdapters namespace it comes from: vt01 adapters go with Vt01DataSet, and
    ''' vt02 adapters go with Vt02DataSet.
    ''' </summary>
    Friend WithEvents Vt01DataSet As AmbarTakip.vt01DataSet
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' This adapter and MalzemelerTableAdapter come from vt01DataSetTableAdapters, so their Fill
    ''' and Update calls work on tables of Vt01DataSet, not Vt02DataSet.
    ''' </summary>
    Friend WithEvents Mal_giris_muhasebeTableAdapter As AmbarTakip.vt01DataSetTableAdapters.mal_giris_muhasebeTableAdapter
    Friend WithEvents MalzemelerTableAdapter As AmbarTakip.vt01DataSetTableAdapters.malzemelerTableAdapter
    Friend WithEvents Mal_giris_muhasebeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MalzemelerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stok_dokumTableAdapter As AmbarTakip.vt01DataSetTableAdapters.stok_dokumTableAdapter
    Friend WithEvents Stok_dokumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TableAdapterManager1 belongs to the vt02 namespace, while TableAdapterManager further down
    ''' belongs to vt01. The two names are easy to swap, and a manager only coordinates adapters and
    ''' tables of its own dataset.
    ''' </summary>
    Friend WithEvents TableAdapterManager1 As AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' Mal_girisleriTableAdapter is a vt02 adapter, so it works with Vt02DataSet even though the
    ''' other mal_giris adapter above belongs to vt01.
    ''' </summary>
    Friend WithEvents Mal_girisleriTableAdapter As AmbarTakip.vt02DataSetTableAdapters.mal_girisleriTableAdapter
    Friend WithEvents Vt02DataSet As AmbarTakip.vt02DataSet
    Friend WithEvents ayrac_bilgi As System.Windows.Forms.Label
    Friend WithEvents Mal_girisleriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents FirmalarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents FirmalarTableAdapter As AmbarTakip.vt01DataSetTableAdapters.firmalarTableAdapter
    Friend WithEvents FirmalarComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' This is the vt01 manager. Its UpdateAll takes a Vt01DataSet and cannot save changes held in
    ''' Vt02DataSet.
    ''' </summary>
    Friend WithEvents TableAdapterManager As AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager
    Friend WithEvents UnvaniTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents BakiyeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AlacakTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BorcTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Ihale_detayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ihale_detayTableAdapter As AmbarTakip.vt02DataSetTableAdapters.ihale_detayTableAdapter
    Friend WithEvents Ihale_detayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IhalelerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IhalelerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.ihalelerTableAdapter
    Friend WithEvents IhalelerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ihale_koduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ihale_adiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Firma_koduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Firma_adiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmalarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button9 As System.Windows.Forms.Button
    ''' <summary>
    ''' Column13 is declared between Column6 and Column7, but declaration order does not set display
    ''' order. A DataGridView shows columns by DisplayIndex, which by default follows the order they
    ''' were added to its Columns collection.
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

    ''' <summary>
    ''' F is an uninitialized public Boolean, so it starts False on every new instance. Any code
    ''' holding a reference to the instance can read or change it.
    ''' </summary>
    Public F As Boolean
    ''' <summary>
    ''' Kayit_Yapildimi is likewise False for each new instance until some code sets it. Because it
    ''' is public, other forms can read it after this one closes, as long as they still hold the
    ''' instance.
    ''' </summary>
    Public Kayit_Yapildimi As Boolean
    ''' <summary>
    ''' Ondalik_Ayraci starts as Nothing, not as a string value. Calling a String instance method on
    ''' it before it is assigned throws NullReferenceException.
    ''' </summary>
    Public Ondalik_Ayraci As String
    ''' <summary>
    ''' Color.FromArgb with three arguments sets alpha to 255, so this color is fully opaque with
    ''' R=163, G=73, B=164. The initializer runs once per instance, just after the base Form
    ''' constructor and before the rest of New runs.
    ''' </summary>
    Private Duzenlenecek As Color = Color.FromArgb(163, 73, 164)
    ''' <summary>
    ''' Same three-argument overload, giving an opaque color with R=34, G=177, B=76. Being Private
    ''' and never reassigned in this class, it keeps that value for the life of the instance.
    ''' </summary>
    Private IstegeBagli As Color = Color.FromArgb(34, 177, 76)

    ''' <summary>
    ''' Visual Basic runs the instance field initializers, including the two colors above, after the
    ''' implicit MyBase.New call and before InitializeComponent. So both colors are already set by
    ''' the time InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even when components.Dispose throws. Without
        ' it, the base Form would skip its own cleanup on such an error.
        Try
            ' Managed members are released only when disposing is True, meaning Dispose was called
            ' explicitly or by closing the form. When disposing is False, as on the finalizer
            ' path, those objects may already be gone. The Nothing check covers a container that
            ' was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base Form cleanup runs last, after the components container is released. It also
            ' disposes the child controls held in the Controls collection.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
