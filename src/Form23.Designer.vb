<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form23
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Vt02DataSet = New AmbarTakip.vt02DataSet()
        Me.Tabela_kisilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tabela_kisilerTableAdapter = New AmbarTakip.vt02DataSetTableAdapters.tabela_kisilerTableAdapter()
        Me.TableAdapterManager = New AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager()
        Me.Tabela_kisilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Tabela_kisi_sayilariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tabela_kisi_sayilariTableAdapter = New AmbarTakip.vt02DataSetTableAdapters.tabela_kisi_sayilariTableAdapter()
        Me.Tabela_kisi_sayilariDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tabela_malzemelerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tabela_malzemelerTableAdapter = New AmbarTakip.vt02DataSetTableAdapters.tabela_malzemelerTableAdapter()
        Me.Tabela_malzemelerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tabela_yemeklerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tabela_yemeklerTableAdapter = New AmbarTakip.vt02DataSetTableAdapters.tabela_yemeklerTableAdapter()
        Me.Tabela_yemeklerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tabela_stoka_eklenecekBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tabela_stoka_eklenecekTableAdapter = New AmbarTakip.vt02DataSetTableAdapters.tabela_stoka_eklenecekTableAdapter()
        Me.Tabela_stoka_eklenecekDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Vt02DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tabela_kisilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tabela_kisilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Tabela_kisi_sayilariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tabela_kisi_sayilariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tabela_malzemelerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tabela_malzemelerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tabela_yemeklerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tabela_yemeklerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tabela_stoka_eklenecekBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tabela_stoka_eklenecekDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vt02DataSet
        '
        Me.Vt02DataSet.DataSetName = "vt02DataSet"
        Me.Vt02DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tabela_kisilerBindingSource
        '
        Me.Tabela_kisilerBindingSource.DataMember = "tabela_kisiler"
        Me.Tabela_kisilerBindingSource.DataSource = Me.Vt02DataSet
        '
        'Tabela_kisilerTableAdapter
        '
        Me.Tabela_kisilerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.mal_girisleriTableAdapter = Nothing
        Me.TableAdapterManager.tabela_kisi_sayilariTableAdapter = Nothing
        Me.TableAdapterManager.tabela_kisilerTableAdapter = Me.Tabela_kisilerTableAdapter
        Me.TableAdapterManager.tabela_malzemelerTableAdapter = Nothing
        Me.TableAdapterManager.tabela_stoka_eklenecekTableAdapter = Nothing
        Me.TableAdapterManager.tabela_yemeklerTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Tabela_kisilerDataGridView
        '
        Me.Tabela_kisilerDataGridView.AllowUserToAddRows = False
        Me.Tabela_kisilerDataGridView.AllowUserToDeleteRows = False
        Me.Tabela_kisilerDataGridView.AllowUserToResizeColumns = False
        Me.Tabela_kisilerDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Tabela_kisilerDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Tabela_kisilerDataGridView.AutoGenerateColumns = False
        Me.Tabela_kisilerDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tabela_kisilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tabela_kisilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.Tabela_kisilerDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tabela_kisilerDataGridView.DataSource = Me.Tabela_kisilerBindingSource
        Me.Tabela_kisilerDataGridView.Location = New System.Drawing.Point(46, 35)
        Me.Tabela_kisilerDataGridView.MultiSelect = False
        Me.Tabela_kisilerDataGridView.Name = "Tabela_kisilerDataGridView"
        Me.Tabela_kisilerDataGridView.ReadOnly = True
        Me.Tabela_kisilerDataGridView.RowHeadersVisible = False
        Me.Tabela_kisilerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Tabela_kisilerDataGridView.Size = New System.Drawing.Size(240, 222)
        Me.Tabela_kisilerDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "tabela_kodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "tabela_kodu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "tarih"
        Me.DataGridViewTextBoxColumn2.HeaderText = "tarih"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "asci"
        Me.DataGridViewTextBoxColumn3.HeaderText = "asci"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "nobetci"
        Me.DataGridViewTextBoxColumn4.HeaderText = "nobetci"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "tahakuk"
        Me.DataGridViewTextBoxColumn5.HeaderText = "tahakuk"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "mudur_yrd"
        Me.DataGridViewTextBoxColumn6.HeaderText = "mudur_yrd"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "mudur"
        Me.DataGridViewTextBoxColumn7.HeaderText = "mudur"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "mutemet"
        Me.DataGridViewTextBoxColumn8.HeaderText = "mutemet"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(33, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(334, 23)
        Me.Label1.TabIndex = 253
        Me.Label1.Text = "Sisteme Kayitli Tabelalar"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Tabela_kisilerDataGridView)
        Me.Panel2.Location = New System.Drawing.Point(33, 54)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(334, 368)
        Me.Panel2.TabIndex = 252
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(64, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(204, 13)
        Me.Label2.TabIndex = 250
        Me.Label2.Text = "Tabelayi Secip TAMAM Butonuna Basiniz"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Image = Global.AmbarTakip.My.Resources.Resources.ekle
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(63, 263)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 32)
        Me.Button3.TabIndex = 249
        Me.Button3.Text = "       TAMAM"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = Global.AmbarTakip.My.Resources.Resources.delete
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(169, 263)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 32)
        Me.Button2.TabIndex = 248
        Me.Button2.Text = "       IPTAL"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(74, 188)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 254
        Me.ExcelBekle.Text = "Tabela Bilgileriniz Getiriliyor..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyin..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tabela_kisi_sayilariBindingSource
        '
        Me.Tabela_kisi_sayilariBindingSource.DataMember = "tabela_kisi_sayilari"
        Me.Tabela_kisi_sayilariBindingSource.DataSource = Me.Vt02DataSet
        '
        'Tabela_kisi_sayilariTableAdapter
        '
        Me.Tabela_kisi_sayilariTableAdapter.ClearBeforeFill = True
        '
        'Tabela_kisi_sayilariDataGridView
        '
        Me.Tabela_kisi_sayilariDataGridView.AllowUserToAddRows = False
        Me.Tabela_kisi_sayilariDataGridView.AutoGenerateColumns = False
        Me.Tabela_kisi_sayilariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tabela_kisi_sayilariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.Tabela_kisi_sayilariDataGridView.DataSource = Me.Tabela_kisi_sayilariBindingSource
        Me.Tabela_kisi_sayilariDataGridView.Location = New System.Drawing.Point(477, 12)
        Me.Tabela_kisi_sayilariDataGridView.Name = "Tabela_kisi_sayilariDataGridView"
        Me.Tabela_kisi_sayilariDataGridView.Size = New System.Drawing.Size(487, 220)
        Me.Tabela_kisi_sayilariDataGridView.TabIndex = 254
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "tabela_kodu"
        Me.DataGridViewTextBoxColumn9.HeaderText = "tabela_kodu"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "kisi_turu"
        Me.DataGridViewTextBoxColumn10.HeaderText = "kisi_turu"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "sabah"
        Me.DataGridViewTextBoxColumn11.HeaderText = "sabah"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ogle"
        Me.DataGridViewTextBoxColumn12.HeaderText = "ogle"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "aksam"
        Me.DataGridViewTextBoxColumn13.HeaderText = "aksam"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'Tabela_malzemelerBindingSource
        '
        Me.Tabela_malzemelerBindingSource.DataMember = "tabela_malzemeler"
        Me.Tabela_malzemelerBindingSource.DataSource = Me.Vt02DataSet
        '
        'Tabela_malzemelerTableAdapter
        '
        Me.Tabela_malzemelerTableAdapter.ClearBeforeFill = True
        '
        'Tabela_malzemelerDataGridView
        '
        Me.Tabela_malzemelerDataGridView.AllowUserToAddRows = False
        Me.Tabela_malzemelerDataGridView.AutoGenerateColumns = False
        Me.Tabela_malzemelerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tabela_malzemelerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.Tabela_malzemelerDataGridView.DataSource = Me.Tabela_malzemelerBindingSource
        Me.Tabela_malzemelerDataGridView.Location = New System.Drawing.Point(573, 53)
        Me.Tabela_malzemelerDataGridView.Name = "Tabela_malzemelerDataGridView"
        Me.Tabela_malzemelerDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.Tabela_malzemelerDataGridView.TabIndex = 254
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "tabela_kodu"
        Me.DataGridViewTextBoxColumn14.HeaderText = "tabela_kodu"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "malzeme_kodu"
        Me.DataGridViewTextBoxColumn15.HeaderText = "malzeme_kodu"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "malzeme_adi"
        Me.DataGridViewTextBoxColumn16.HeaderText = "malzeme_adi"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "cikis_miktari"
        Me.DataGridViewTextBoxColumn17.HeaderText = "cikis_miktari"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "birimi"
        Me.DataGridViewTextBoxColumn18.HeaderText = "birimi"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "toplam_tutar"
        Me.DataGridViewTextBoxColumn19.HeaderText = "toplam_tutar"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "ambarda_kalan"
        Me.DataGridViewTextBoxColumn20.HeaderText = "ambarda_kalan"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "kisi_basi_miktar"
        Me.DataGridViewTextBoxColumn21.HeaderText = "kisi_basi_miktar"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "kisi_basi_tutar"
        Me.DataGridViewTextBoxColumn22.HeaderText = "kisi_basi_tutar"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'Tabela_yemeklerBindingSource
        '
        Me.Tabela_yemeklerBindingSource.DataMember = "tabela_yemekler"
        Me.Tabela_yemeklerBindingSource.DataSource = Me.Vt02DataSet
        '
        'Tabela_yemeklerTableAdapter
        '
        Me.Tabela_yemeklerTableAdapter.ClearBeforeFill = True
        '
        'Tabela_yemeklerDataGridView
        '
        Me.Tabela_yemeklerDataGridView.AllowUserToAddRows = False
        Me.Tabela_yemeklerDataGridView.AutoGenerateColumns = False
        Me.Tabela_yemeklerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tabela_yemeklerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.Tabela_yemeklerDataGridView.DataSource = Me.Tabela_yemeklerBindingSource
        Me.Tabela_yemeklerDataGridView.Location = New System.Drawing.Point(614, 110)
        Me.Tabela_yemeklerDataGridView.Name = "Tabela_yemeklerDataGridView"
        Me.Tabela_yemeklerDataGridView.Size = New System.Drawing.Size(341, 220)
        Me.Tabela_yemeklerDataGridView.TabIndex = 254
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "tabela_kodu"
        Me.DataGridViewTextBoxColumn23.HeaderText = "tabela_kodu"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "yemek_adi"
        Me.DataGridViewTextBoxColumn24.HeaderText = "yemek_adi"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "soa"
        Me.DataGridViewTextBoxColumn25.HeaderText = "soa"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'Tabela_stoka_eklenecekBindingSource
        '
        Me.Tabela_stoka_eklenecekBindingSource.DataMember = "tabela_stoka_eklenecek"
        Me.Tabela_stoka_eklenecekBindingSource.DataSource = Me.Vt02DataSet
        '
        'Tabela_stoka_eklenecekTableAdapter
        '
        Me.Tabela_stoka_eklenecekTableAdapter.ClearBeforeFill = True
        '
        'Tabela_stoka_eklenecekDataGridView
        '
        Me.Tabela_stoka_eklenecekDataGridView.AllowUserToAddRows = False
        Me.Tabela_stoka_eklenecekDataGridView.AutoGenerateColumns = False
        Me.Tabela_stoka_eklenecekDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tabela_stoka_eklenecekDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28})
        Me.Tabela_stoka_eklenecekDataGridView.DataSource = Me.Tabela_stoka_eklenecekBindingSource
        Me.Tabela_stoka_eklenecekDataGridView.Location = New System.Drawing.Point(664, 183)
        Me.Tabela_stoka_eklenecekDataGridView.Name = "Tabela_stoka_eklenecekDataGridView"
        Me.Tabela_stoka_eklenecekDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.Tabela_stoka_eklenecekDataGridView.TabIndex = 254
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "tabela_kodu"
        Me.DataGridViewTextBoxColumn26.HeaderText = "tabela_kodu"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "mal_giris_kodu"
        Me.DataGridViewTextBoxColumn27.HeaderText = "mal_giris_kodu"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "eklenecek_miktar"
        Me.DataGridViewTextBoxColumn28.HeaderText = "eklenecek_miktar"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'Form23
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(400, 452)
        Me.Controls.Add(Me.Tabela_stoka_eklenecekDataGridView)
        Me.Controls.Add(Me.Tabela_yemeklerDataGridView)
        Me.Controls.Add(Me.Tabela_malzemelerDataGridView)
        Me.Controls.Add(Me.Tabela_kisi_sayilariDataGridView)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form23"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TABELA BUL"
        CType(Me.Vt02DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tabela_kisilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tabela_kisilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Tabela_kisi_sayilariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tabela_kisi_sayilariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tabela_malzemelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tabela_malzemelerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tabela_yemeklerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tabela_yemeklerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tabela_stoka_eklenecekBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tabela_stoka_eklenecekDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Vt02DataSet As AmbarTakip.vt02DataSet
    Friend WithEvents Tabela_kisilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tabela_kisilerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.tabela_kisilerTableAdapter
    Friend WithEvents TableAdapterManager As AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Tabela_kisilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Tabela_kisi_sayilariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tabela_kisi_sayilariTableAdapter As AmbarTakip.vt02DataSetTableAdapters.tabela_kisi_sayilariTableAdapter
    Friend WithEvents Tabela_kisi_sayilariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tabela_malzemelerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tabela_malzemelerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.tabela_malzemelerTableAdapter
    Friend WithEvents Tabela_malzemelerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tabela_yemeklerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tabela_yemeklerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.tabela_yemeklerTableAdapter
    Friend WithEvents Tabela_yemeklerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tabela_stoka_eklenecekBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tabela_stoka_eklenecekTableAdapter As AmbarTakip.vt02DataSetTableAdapters.tabela_stoka_eklenecekTableAdapter
    Friend WithEvents Tabela_stoka_eklenecekDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
