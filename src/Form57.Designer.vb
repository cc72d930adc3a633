<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form57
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
        Dim Label8 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Firma_koduLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form57))
        Me.Vt01DataSet = New AmbarTakip.vt01DataSet()
        Me.FirmalarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FirmalarTableAdapter = New AmbarTakip.vt01DataSetTableAdapters.firmalarTableAdapter()
        Me.TableAdapterManager = New AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager()
        Me.FirmalarComboBox = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.UnvaniTextBox = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ayrac_bilgi = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Vt02DataSet = New AmbarTakip.vt02DataSet()
        Me.IhalelerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IhalelerTableAdapter = New AmbarTakip.vt02DataSetTableAdapters.ihalelerTableAdapter()
        Me.TableAdapterManager1 = New AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager()
        Me.Ihale_detayTableAdapter = New AmbarTakip.vt02DataSetTableAdapters.ihale_detayTableAdapter()
        Me.IhalelerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ihale_detayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ihale_detayDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Firma_koduTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Firma_koduLabel = New System.Windows.Forms.Label()
        CType(Me.Vt01DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmalarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.Vt02DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IhalelerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IhalelerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ihale_detayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ihale_detayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label8.Location = New System.Drawing.Point(5, 27)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(194, 13)
        Label8.TabIndex = 7
        Label8.Text = "IHALE YAPILAN FIRMAYI SECIN"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(1081, 400)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(88, 13)
        Label15.TabIndex = 264
        Label15.Text = "SECILEN FIRMA"
        '
        'Firma_koduLabel
        '
        Firma_koduLabel.AutoSize = True
        Firma_koduLabel.Location = New System.Drawing.Point(1130, 140)
        Firma_koduLabel.Name = "Firma_koduLabel"
        Firma_koduLabel.Size = New System.Drawing.Size(59, 13)
        Firma_koduLabel.TabIndex = 15
        Firma_koduLabel.Text = "firma kodu:"
        '
        'Vt01DataSet
        '
        Me.Vt01DataSet.DataSetName = "vt01DataSet"
        Me.Vt01DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FirmalarBindingSource
        '
        Me.FirmalarBindingSource.DataMember = "firmalar"
        Me.FirmalarBindingSource.DataSource = Me.Vt01DataSet
        '
        'FirmalarTableAdapter
        '
        Me.FirmalarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.belge_noTableAdapter = Nothing
        Me.TableAdapterManager.firmalarTableAdapter = Me.FirmalarTableAdapter
        Me.TableAdapterManager.kisi_sayilariTableAdapter = Nothing
        Me.TableAdapterManager.kullanicilarTableAdapter = Nothing
        Me.TableAdapterManager.KurumTableAdapter = Nothing
        Me.TableAdapterManager.mal_giris_muhasebeTableAdapter = Nothing
        Me.TableAdapterManager.malzeme_birimleriTableAdapter = Nothing
        Me.TableAdapterManager.malzemelerTableAdapter = Nothing
        Me.TableAdapterManager.menu_icerikTableAdapter = Nothing
        Me.TableAdapterManager.menulerTableAdapter = Nothing
        Me.TableAdapterManager.odemelerTableAdapter = Nothing
        Me.TableAdapterManager.stok_dokumTableAdapter = Nothing
        Me.TableAdapterManager.stok_gruplariTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.yemek_gruplariTableAdapter = Nothing
        Me.TableAdapterManager.yemek_icerikTableAdapter = Nothing
        Me.TableAdapterManager.yemeklerTableAdapter = Nothing
        Me.TableAdapterManager.yetkilerTableAdapter = Nothing
        Me.TableAdapterManager.yillarTableAdapter = Nothing
        '
        'FirmalarComboBox
        '
        Me.FirmalarComboBox.DataSource = Me.FirmalarBindingSource
        Me.FirmalarComboBox.DisplayMember = "unvani"
        Me.FirmalarComboBox.DropDownHeight = 250
        Me.FirmalarComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FirmalarComboBox.FormattingEnabled = True
        Me.FirmalarComboBox.IntegralHeight = False
        Me.FirmalarComboBox.Location = New System.Drawing.Point(8, 43)
        Me.FirmalarComboBox.Name = "FirmalarComboBox"
        Me.FirmalarComboBox.Size = New System.Drawing.Size(300, 21)
        Me.FirmalarComboBox.TabIndex = 6
        Me.FirmalarComboBox.ValueMember = "firma_kodu"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1048, 23)
        Me.Label3.TabIndex = 218
        Me.Label3.Text = "Ihale Bilgileri"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.FirmalarComboBox)
        Me.Panel1.Controls.Add(Label8)
        Me.Panel1.Location = New System.Drawing.Point(12, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1048, 93)
        Me.Panel1.TabIndex = 217
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(621, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Ihale Hakkinda Varsa Notunuz"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(624, 67)
        Me.TextBox3.MaxLength = 200
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(414, 20)
        Me.TextBox3.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(621, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Ihale Tarihi"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(624, 22)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(386, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Ihaleyi Yetkilisi"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(386, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Ihalenin Adi"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(389, 67)
        Me.TextBox2.MaxLength = 50
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(187, 20)
        Me.TextBox2.TabIndex = 9
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(386, 22)
        Me.TextBox1.MaxLength = 50
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(187, 20)
        Me.TextBox1.TabIndex = 8
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.ayrac_bilgi)
        Me.Panel4.Controls.Add(Me.Button8)
        Me.Panel4.Controls.Add(Me.Button6)
        Me.Panel4.Controls.Add(Me.DataGridView1)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Location = New System.Drawing.Point(12, 132)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1048, 393)
        Me.Panel4.TabIndex = 239
        '
        'UnvaniTextBox
        '
        Me.UnvaniTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmalarBindingSource, "unvani", True))
        Me.UnvaniTextBox.Location = New System.Drawing.Point(1175, 397)
        Me.UnvaniTextBox.Name = "UnvaniTextBox"
        Me.UnvaniTextBox.ReadOnly = True
        Me.UnvaniTextBox.Size = New System.Drawing.Size(193, 20)
        Me.UnvaniTextBox.TabIndex = 8
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(23, 295)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(175, 23)
        Me.Label19.TabIndex = 263
        Me.Label19.Text = "Bilgi Girisi ZORUNLU Olan Sutun"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(199, 295)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(175, 23)
        Me.Label20.TabIndex = 262
        Me.Label20.Text = "Bilgi Girisi Istege Bagli Sutun"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ayrac_bilgi
        '
        Me.ayrac_bilgi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ayrac_bilgi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ayrac_bilgi.Location = New System.Drawing.Point(8, 319)
        Me.ayrac_bilgi.Name = "ayrac_bilgi"
        Me.ayrac_bilgi.Size = New System.Drawing.Size(379, 23)
        Me.ayrac_bilgi.TabIndex = 261
        Me.ayrac_bilgi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button8.Image = My.Resources.Resources.sil
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(823, 338)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(215, 42)
        Me.Button8.TabIndex = 259
        Me.Button8.Text = "       TEMIZLE"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button6.Image = My.Resources.Resources.Saveicon
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(823, 290)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(215, 42)
        Me.Button6.TabIndex = 254
        Me.Button6.Text = "       IHALEYI KAYDET"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column13, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.Location = New System.Drawing.Point(8, 23)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1030, 222)
        Me.DataGridView1.TabIndex = 19
        '
        'Column1
        '
        Me.Column1.HeaderText = "Mlz. Kodu"
        Me.Column1.MaxInputLength = 20
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "Malzeme Adi"
        Me.Column2.MaxInputLength = 100
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.HeaderText = "Birimi"
        Me.Column3.MaxInputLength = 50
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 70
        '
        'Column4
        '
        Me.Column4.HeaderText = "Ambarda Kalan Mik."
        Me.Column4.MaxInputLength = 12
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 90
        '
        'Column5
        '
        Me.Column5.HeaderText = "Alinan Miktar"
        Me.Column5.MaxInputLength = 20
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "Birim Fiyati"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 80
        '
        'Column13
        '
        Me.Column13.HeaderText = "Tutar"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Width = 90
        '
        'Column7
        '
        Me.Column7.HeaderText = "Iskonto %"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 50
        '
        'Column8
        '
        Me.Column8.HeaderText = "Isk. Tutar"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 70
        '
        'Column9
        '
        Me.Column9.HeaderText = "Tutar"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 90
        '
        'Column10
        '
        Me.Column10.HeaderText = "Kdv %"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 50
        '
        'Column11
        '
        Me.Column11.HeaderText = "Kdv Tutar"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Width = 70
        '
        'Column12
        '
        Me.Column12.HeaderText = "Toplam Tutar"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Button3)
        Me.Panel5.Controls.Add(Me.Button2)
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.TextBox6)
        Me.Panel5.Controls.Add(Me.TextBox7)
        Me.Panel5.Controls.Add(Me.TextBox10)
        Me.Panel5.Controls.Add(Me.TextBox8)
        Me.Panel5.Controls.Add(Me.TextBox9)
        Me.Panel5.Location = New System.Drawing.Point(8, 244)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1030, 40)
        Me.Panel5.TabIndex = 253
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Image = My.Resources.Resources.ekle
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(0, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(169, 32)
        Me.Button3.TabIndex = 255
        Me.Button3.Text = "       MALZEME EKLE"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = My.Resources.Resources.delete
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(175, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(169, 32)
        Me.Button2.TabIndex = 254
        Me.Button2.Text = "       MALZEME CIKAR"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(361, 13)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(126, 13)
        Me.Label14.TabIndex = 253
        Me.Label14.Text = "GENEL TOPLAMLAR"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox6.Location = New System.Drawing.Point(490, 9)
        Me.TextBox6.MaxLength = 20
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(90, 20)
        Me.TextBox6.TabIndex = 248
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox7.Location = New System.Drawing.Point(629, 9)
        Me.TextBox7.MaxLength = 20
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(70, 20)
        Me.TextBox7.TabIndex = 249
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox10.Location = New System.Drawing.Point(910, 9)
        Me.TextBox10.MaxLength = 20
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 252
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox8.Location = New System.Drawing.Point(700, 9)
        Me.TextBox8.MaxLength = 20
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(90, 20)
        Me.TextBox8.TabIndex = 250
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox9.Location = New System.Drawing.Point(839, 9)
        Me.TextBox9.MaxLength = 20
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(70, 20)
        Me.TextBox9.TabIndex = 251
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.Location = New System.Drawing.Point(398, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(251, 13)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "IHALE ILE ALINAN MALZEME KALEMLERI"
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(411, 223)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 240
        Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyin..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Vt02DataSet
        '
        Me.Vt02DataSet.DataSetName = "vt02DataSet"
        Me.Vt02DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IhalelerBindingSource
        '
        Me.IhalelerBindingSource.DataMember = "ihaleler"
        Me.IhalelerBindingSource.DataSource = Me.Vt02DataSet
        '
        'IhalelerTableAdapter
        '
        Me.IhalelerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.ihale_detayTableAdapter = Me.Ihale_detayTableAdapter
        Me.TableAdapterManager1.ihalelerTableAdapter = Me.IhalelerTableAdapter
        Me.TableAdapterManager1.mal_girisleriTableAdapter = Nothing
        Me.TableAdapterManager1.muzekkere_bilgilerTableAdapter = Nothing
        Me.TableAdapterManager1.muzekkere_malzemelerTableAdapter = Nothing
        Me.TableAdapterManager1.muzekkere_stoka_eklenecekTableAdapter = Nothing
        Me.TableAdapterManager1.pusula_bilgilerTableAdapter = Nothing
        Me.TableAdapterManager1.pusula_malzemelerTableAdapter = Nothing
        Me.TableAdapterManager1.pusula_stoka_eklenecekTableAdapter = Nothing
        Me.TableAdapterManager1.tabela_kisi_sayilariTableAdapter = Nothing
        Me.TableAdapterManager1.tabela_kisilerTableAdapter = Nothing
        Me.TableAdapterManager1.tabela_malzemelerTableAdapter = Nothing
        Me.TableAdapterManager1.tabela_stoka_eklenecekTableAdapter = Nothing
        Me.TableAdapterManager1.tabela_yemeklerTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Ihale_detayTableAdapter
        '
        Me.Ihale_detayTableAdapter.ClearBeforeFill = True
        '
        'IhalelerDataGridView
        '
        Me.IhalelerDataGridView.AutoGenerateColumns = False
        Me.IhalelerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IhalelerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.IhalelerDataGridView.DataSource = Me.IhalelerBindingSource
        Me.IhalelerDataGridView.Location = New System.Drawing.Point(601, 554)
        Me.IhalelerDataGridView.Name = "IhalelerDataGridView"
        Me.IhalelerDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.IhalelerDataGridView.TabIndex = 240
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ihale_kodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ihale_kodu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ihale_adi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ihale_adi"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "firma_kodu"
        Me.DataGridViewTextBoxColumn3.HeaderText = "firma_kodu"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "firma_adi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "firma_adi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ihale_tarihi"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ihale_tarihi"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ihaleyi_yapan"
        Me.DataGridViewTextBoxColumn6.HeaderText = "ihaleyi_yapan"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "notlar"
        Me.DataGridViewTextBoxColumn7.HeaderText = "notlar"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'Ihale_detayBindingSource
        '
        Me.Ihale_detayBindingSource.DataMember = "ihale_detay"
        Me.Ihale_detayBindingSource.DataSource = Me.Vt02DataSet
        '
        'Ihale_detayDataGridView
        '
        Me.Ihale_detayDataGridView.AutoGenerateColumns = False
        Me.Ihale_detayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ihale_detayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.Ihale_detayDataGridView.DataSource = Me.Ihale_detayBindingSource
        Me.Ihale_detayDataGridView.Location = New System.Drawing.Point(455, 559)
        Me.Ihale_detayDataGridView.Name = "Ihale_detayDataGridView"
        Me.Ihale_detayDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.Ihale_detayDataGridView.TabIndex = 240
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ihale_kodu"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ihale_kodu"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "malzeme_kodu"
        Me.DataGridViewTextBoxColumn9.HeaderText = "malzeme_kodu"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "malzeme_adi"
        Me.DataGridViewTextBoxColumn10.HeaderText = "malzeme_adi"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "birim"
        Me.DataGridViewTextBoxColumn11.HeaderText = "birim"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "alinan_miktar"
        Me.DataGridViewTextBoxColumn12.HeaderText = "alinan_miktar"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "kalan_miktar"
        Me.DataGridViewTextBoxColumn13.HeaderText = "kalan_miktar"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "birim_fiyati"
        Me.DataGridViewTextBoxColumn14.HeaderText = "birim_fiyati"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "iskonto_yuzde"
        Me.DataGridViewTextBoxColumn15.HeaderText = "iskonto_yuzde"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "iskonto_tutar"
        Me.DataGridViewTextBoxColumn16.HeaderText = "iskonto_tutar"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "tutar"
        Me.DataGridViewTextBoxColumn17.HeaderText = "tutar"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "kdv_yuzde"
        Me.DataGridViewTextBoxColumn18.HeaderText = "kdv_yuzde"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "kdv_tutar"
        Me.DataGridViewTextBoxColumn19.HeaderText = "kdv_tutar"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "toplam_tutar"
        Me.DataGridViewTextBoxColumn20.HeaderText = "toplam_tutar"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "iskonto_oncesi_tut"
        Me.DataGridViewTextBoxColumn21.HeaderText = "iskonto_oncesi_tut"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ara_tutar"
        Me.DataGridViewTextBoxColumn22.HeaderText = "ara_tutar"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'Firma_koduTextBox
        '
        Me.Firma_koduTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmalarBindingSource, "firma_kodu", True))
        Me.Firma_koduTextBox.Location = New System.Drawing.Point(1133, 156)
        Me.Firma_koduTextBox.Name = "Firma_koduTextBox"
        Me.Firma_koduTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Firma_koduTextBox.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(395, 290)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(424, 90)
        Me.Label6.TabIndex = 265
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'Form57
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1076, 541)
        Me.Controls.Add(Firma_koduLabel)
        Me.Controls.Add(Label15)
        Me.Controls.Add(Me.UnvaniTextBox)
        Me.Controls.Add(Me.Ihale_detayDataGridView)
        Me.Controls.Add(Me.Firma_koduTextBox)
        Me.Controls.Add(Me.IhalelerDataGridView)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form57"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ihaleyle Mal Girisi"
        CType(Me.Vt01DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmalarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.Vt02DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IhalelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IhalelerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ihale_detayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ihale_detayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Vt01DataSet As AmbarTakip.vt01DataSet
    Friend WithEvents FirmalarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FirmalarTableAdapter As AmbarTakip.vt01DataSetTableAdapters.firmalarTableAdapter
    Friend WithEvents TableAdapterManager As AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager
    Friend WithEvents FirmalarComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ayrac_bilgi As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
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
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents UnvaniTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vt02DataSet As AmbarTakip.vt02DataSet
    Friend WithEvents IhalelerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IhalelerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.ihalelerTableAdapter
    Friend WithEvents TableAdapterManager1 As AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ihale_detayTableAdapter As AmbarTakip.vt02DataSetTableAdapters.ihale_detayTableAdapter
    Friend WithEvents IhalelerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ihale_detayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ihale_detayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Firma_koduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
