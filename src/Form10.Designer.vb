<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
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
        Dim Grup_koduLabel As System.Windows.Forms.Label
        Dim Grup_adiLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Vt01DataSet = New AmbarTakip.vt01DataSet()
        Me.Yemek_gruplariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yemek_gruplariTableAdapter = New AmbarTakip.vt01DataSetTableAdapters.yemek_gruplariTableAdapter()
        Me.TableAdapterManager = New AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager()
        Me.YemeklerTableAdapter = New AmbarTakip.vt01DataSetTableAdapters.yemeklerTableAdapter()
        Me.Yemek_gruplariComboBox = New System.Windows.Forms.ComboBox()
        Me.Grup_koduTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ayrac_bilgi = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.YemeklerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YemeklerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Grup_adiTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Yemek_icerikBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yemek_icerikTableAdapter = New AmbarTakip.vt01DataSetTableAdapters.yemek_icerikTableAdapter()
        Me.Yemek_icerikDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Grup_koduLabel = New System.Windows.Forms.Label()
        Grup_adiLabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        CType(Me.Vt01DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yemek_gruplariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.YemeklerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YemeklerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yemek_icerikBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yemek_icerikDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grup_koduLabel
        '
        Grup_koduLabel.AutoSize = True
        Grup_koduLabel.Location = New System.Drawing.Point(1216, 154)
        Grup_koduLabel.Name = "Grup_koduLabel"
        Grup_koduLabel.Size = New System.Drawing.Size(156, 13)
        Grup_koduLabel.TabIndex = 1
        Grup_koduLabel.Text = "Secilen Yemek Grubunun Kodu"
        '
        'Grup_adiLabel
        '
        Grup_adiLabel.AutoSize = True
        Grup_adiLabel.Location = New System.Drawing.Point(1216, 193)
        Grup_adiLabel.Name = "Grup_adiLabel"
        Grup_adiLabel.Size = New System.Drawing.Size(146, 13)
        Grup_adiLabel.TabIndex = 2
        Grup_adiLabel.Text = "Secilen Yemek Grubunun Adi"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(205, 18)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(77, 13)
        Label5.TabIndex = 16
        Label5.Text = "YEMEGIN ADI"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(24, 18)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(78, 13)
        Label6.TabIndex = 14
        Label6.Text = "YEMEK KODU"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label8.Location = New System.Drawing.Point(32, 18)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(119, 13)
        Label8.TabIndex = 4
        Label8.Text = "Yemek Grubu Secin"
        '
        'Vt01DataSet
        '
        Me.Vt01DataSet.DataSetName = "vt01DataSet"
        Me.Vt01DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Yemek_gruplariBindingSource
        '
        Me.Yemek_gruplariBindingSource.DataMember = "yemek_gruplari"
        Me.Yemek_gruplariBindingSource.DataSource = Me.Vt01DataSet
        '
        'Yemek_gruplariTableAdapter
        '
        Me.Yemek_gruplariTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.firmalarTableAdapter = Nothing
        Me.TableAdapterManager.kisi_sayilariTableAdapter = Nothing
        Me.TableAdapterManager.KurumTableAdapter = Nothing
        Me.TableAdapterManager.mal_giris_muhasebeTableAdapter = Nothing
        Me.TableAdapterManager.malzeme_birimleriTableAdapter = Nothing
        Me.TableAdapterManager.malzemelerTableAdapter = Nothing
        Me.TableAdapterManager.menu_icerikTableAdapter = Nothing
        Me.TableAdapterManager.menulerTableAdapter = Nothing
        Me.TableAdapterManager.stok_dokumTableAdapter = Nothing
        Me.TableAdapterManager.stok_gruplariTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.yemek_gruplariTableAdapter = Me.Yemek_gruplariTableAdapter
        Me.TableAdapterManager.yemek_icerikTableAdapter = Nothing
        Me.TableAdapterManager.yemeklerTableAdapter = Me.YemeklerTableAdapter
        Me.TableAdapterManager.yillarTableAdapter = Nothing
        '
        'YemeklerTableAdapter
        '
        Me.YemeklerTableAdapter.ClearBeforeFill = True
        '
        'Yemek_gruplariComboBox
        '
        Me.Yemek_gruplariComboBox.DataSource = Me.Yemek_gruplariBindingSource
        Me.Yemek_gruplariComboBox.DisplayMember = "grup_adi"
        Me.Yemek_gruplariComboBox.DropDownHeight = 250
        Me.Yemek_gruplariComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Yemek_gruplariComboBox.FormattingEnabled = True
        Me.Yemek_gruplariComboBox.IntegralHeight = False
        Me.Yemek_gruplariComboBox.Location = New System.Drawing.Point(35, 32)
        Me.Yemek_gruplariComboBox.Name = "Yemek_gruplariComboBox"
        Me.Yemek_gruplariComboBox.Size = New System.Drawing.Size(300, 21)
        Me.Yemek_gruplariComboBox.TabIndex = 1
        Me.Yemek_gruplariComboBox.ValueMember = "grup_kodu"
        '
        'Grup_koduTextBox
        '
        Me.Grup_koduTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Yemek_gruplariBindingSource, "grup_kodu", True))
        Me.Grup_koduTextBox.Location = New System.Drawing.Point(1219, 170)
        Me.Grup_koduTextBox.Name = "Grup_koduTextBox"
        Me.Grup_koduTextBox.ReadOnly = True
        Me.Grup_koduTextBox.Size = New System.Drawing.Size(153, 20)
        Me.Grup_koduTextBox.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(493, 23)
        Me.Label1.TabIndex = 233
        Me.Label1.Text = "Yemekler"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ayrac_bilgi)
        Me.Panel2.Controls.Add(Label8)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Yemek_gruplariComboBox)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.YemeklerDataGridView)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(12, 33)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(493, 506)
        Me.Panel2.TabIndex = 232
        '
        'ayrac_bilgi
        '
        Me.ayrac_bilgi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ayrac_bilgi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ayrac_bilgi.Location = New System.Drawing.Point(35, 459)
        Me.ayrac_bilgi.Name = "ayrac_bilgi"
        Me.ayrac_bilgi.Size = New System.Drawing.Size(420, 23)
        Me.ayrac_bilgi.TabIndex = 237
        Me.ayrac_bilgi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = My.Resources.Resources.oksag
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(34, 357)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(344, 36)
        Me.Button1.TabIndex = 236
        Me.Button1.Text = "SECILI YEMEK GRUBUNUN ICERIGINI DUZENLE"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button4.Image = My.Resources.Resources.delete
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(34, 319)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(169, 32)
        Me.Button4.TabIndex = 235
        Me.Button4.Text = "       SECILI YEMEGI SIL"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = True
        '
        'YemeklerDataGridView
        '
        Me.YemeklerDataGridView.AllowUserToAddRows = False
        Me.YemeklerDataGridView.AllowUserToDeleteRows = False
        Me.YemeklerDataGridView.AllowUserToResizeColumns = False
        Me.YemeklerDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.YemeklerDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.YemeklerDataGridView.AutoGenerateColumns = False
        Me.YemeklerDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YemeklerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.YemeklerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.YemeklerDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YemeklerDataGridView.DataSource = Me.YemeklerBindingSource
        Me.YemeklerDataGridView.Location = New System.Drawing.Point(35, 91)
        Me.YemeklerDataGridView.MultiSelect = False
        Me.YemeklerDataGridView.Name = "YemeklerDataGridView"
        Me.YemeklerDataGridView.ReadOnly = True
        Me.YemeklerDataGridView.RowHeadersVisible = False
        Me.YemeklerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.YemeklerDataGridView.Size = New System.Drawing.Size(420, 222)
        Me.YemeklerDataGridView.TabIndex = 233
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "grup_kodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "grup_kodu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "yemek_kodu"
        Me.DataGridViewTextBoxColumn2.HeaderText = "YEMEK KODU"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 120
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "yemek_adi"
        Me.DataGridViewTextBoxColumn3.HeaderText = "YEMEK ADI"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 280
        '
        'YemeklerBindingSource
        '
        Me.YemeklerBindingSource.DataMember = "yemekler"
        Me.YemeklerBindingSource.DataSource = Me.Vt01DataSet
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(125, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(235, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "YEMEK GRUBUNA KAYITLI YEMEKLER"
        '
        'Grup_adiTextBox
        '
        Me.Grup_adiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Yemek_gruplariBindingSource, "grup_adi", True))
        Me.Grup_adiTextBox.Location = New System.Drawing.Point(1219, 209)
        Me.Grup_adiTextBox.Name = "Grup_adiTextBox"
        Me.Grup_adiTextBox.ReadOnly = True
        Me.Grup_adiTextBox.Size = New System.Drawing.Size(196, 20)
        Me.Grup_adiTextBox.TabIndex = 3
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Image = My.Resources.Resources.ekle
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(155, 356)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(169, 32)
        Me.Button3.TabIndex = 234
        Me.Button3.Text = "       MALZEME EKLE"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(511, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(657, 23)
        Me.Label4.TabIndex = 235
        Me.Label4.Text = "Yemek Bilgileri Kayit ve Guncelleme"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Label5)
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Controls.Add(Label6)
        Me.Panel3.Controls.Add(Me.DataGridView1)
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Controls.Add(Me.Button6)
        Me.Panel3.Location = New System.Drawing.Point(511, 33)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(657, 506)
        Me.Panel3.TabIndex = 234
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 463)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(648, 38)
        Me.Label2.TabIndex = 239
        Me.Label2.Text = "MIKTAR Bilgisi 1 Kisi Icin Gerekli Malzeme Miktarini Gostermektedir. Ornegin 25 G" & _
    "ram Malzeme Gerekiyorsa, 0.025 Yazilmalidir."
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(208, 34)
        Me.TextBox2.MaxLength = 100
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(236, 20)
        Me.TextBox2.TabIndex = 238
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(27, 33)
        Me.TextBox1.MaxLength = 20
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 237
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(117, 319)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 236
        Me.Label10.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(21, 319)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(99, 13)
        Me.Label9.TabIndex = 235
        Me.Label9.Text = "TOPLAM KALORI :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(278, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "YEMEK ICERIGI"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.Location = New System.Drawing.Point(21, 91)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(620, 222)
        Me.DataGridView1.TabIndex = 13
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = My.Resources.Resources.delete
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(330, 356)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(169, 32)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "       MALZEME CIKAR"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button6.Image = My.Resources.Resources.Saveicon
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(253, 394)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(149, 32)
        Me.Button6.TabIndex = 10
        Me.Button6.Text = "       YEMEGI KAYDET"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Yemek_icerikBindingSource
        '
        Me.Yemek_icerikBindingSource.DataMember = "yemek_icerik"
        Me.Yemek_icerikBindingSource.DataSource = Me.Vt01DataSet
        '
        'Yemek_icerikTableAdapter
        '
        Me.Yemek_icerikTableAdapter.ClearBeforeFill = True
        '
        'Yemek_icerikDataGridView
        '
        Me.Yemek_icerikDataGridView.AllowUserToAddRows = False
        Me.Yemek_icerikDataGridView.AutoGenerateColumns = False
        Me.Yemek_icerikDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Yemek_icerikDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.Yemek_icerikDataGridView.DataSource = Me.Yemek_icerikBindingSource
        Me.Yemek_icerikDataGridView.Location = New System.Drawing.Point(1335, 234)
        Me.Yemek_icerikDataGridView.Name = "Yemek_icerikDataGridView"
        Me.Yemek_icerikDataGridView.Size = New System.Drawing.Size(25, 38)
        Me.Yemek_icerikDataGridView.TabIndex = 235
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "malzeme_kodu"
        Me.DataGridViewTextBoxColumn5.HeaderText = "malzeme_kodu"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "malzeme_adi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "malzeme_adi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "birim"
        Me.DataGridViewTextBoxColumn7.HeaderText = "birim"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "kalori"
        Me.DataGridViewTextBoxColumn8.HeaderText = "kalori"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "miktar"
        Me.DataGridViewTextBoxColumn9.HeaderText = "miktar"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'Column1
        '
        Me.Column1.HeaderText = "Malzeme Kodu"
        Me.Column1.MaxInputLength = 20
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.HeaderText = "Malzeme Adi"
        Me.Column2.MaxInputLength = 100
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 200
        '
        'Column3
        '
        Me.Column3.HeaderText = "Birimi"
        Me.Column3.MaxInputLength = 50
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.HeaderText = "Kalori"
        Me.Column4.MaxInputLength = 12
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Miktar"
        Me.Column5.MaxInputLength = 20
        Me.Column5.Name = "Column5"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(328, 439)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(175, 23)
        Me.Label11.TabIndex = 240
        Me.Label11.Text = "Bilgi Girisi Istege Bagli Sutun"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(152, 439)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(175, 23)
        Me.Label12.TabIndex = 241
        Me.Label12.Text = "Bilgi Girisi ZORUNLU Olan Sutun"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1180, 551)
        Me.Controls.Add(Me.Yemek_icerikDataGridView)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Grup_adiTextBox)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Grup_koduLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Grup_koduTextBox)
        Me.Controls.Add(Grup_adiLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form10"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yemekler"
        CType(Me.Vt01DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yemek_gruplariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.YemeklerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YemeklerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yemek_icerikBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yemek_icerikDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Vt01DataSet As AmbarTakip.vt01DataSet
    Friend WithEvents Yemek_gruplariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yemek_gruplariTableAdapter As AmbarTakip.vt01DataSetTableAdapters.yemek_gruplariTableAdapter
    Friend WithEvents TableAdapterManager As AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Yemek_gruplariComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Grup_koduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Grup_adiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YemeklerTableAdapter As AmbarTakip.vt01DataSetTableAdapters.yemeklerTableAdapter
    Friend WithEvents YemeklerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents YemeklerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Yemek_icerikBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yemek_icerikTableAdapter As AmbarTakip.vt01DataSetTableAdapters.yemek_icerikTableAdapter
    Friend WithEvents Yemek_icerikDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ayrac_bilgi As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
