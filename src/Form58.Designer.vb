<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form58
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label8 As System.Windows.Forms.Label
        Dim Ihale_koduLabel As System.Windows.Forms.Label
        Dim Ihale_adiLabel As System.Windows.Forms.Label
        Dim Ihale_tarihiLabel As System.Windows.Forms.Label
        Dim Ihaleyi_yapanLabel As System.Windows.Forms.Label
        Dim NotlarLabel As System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.FirmalarComboBox = New System.Windows.Forms.ComboBox()
        Me.IhalelerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vt02DataSet = New AmbarTakip.vt02DataSet()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.IhalelerTableAdapter = New AmbarTakip.vt02DataSetTableAdapters.ihalelerTableAdapter()
        Me.TableAdapterManager = New AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager()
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
        Me.Ihale_koduTextBox = New System.Windows.Forms.TextBox()
        Me.Ihale_adiTextBox = New System.Windows.Forms.TextBox()
        Me.Ihale_tarihiDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Ihaleyi_yapanTextBox = New System.Windows.Forms.TextBox()
        Me.NotlarTextBox = New System.Windows.Forms.TextBox()
        Label8 = New System.Windows.Forms.Label()
        Ihale_koduLabel = New System.Windows.Forms.Label()
        Ihale_adiLabel = New System.Windows.Forms.Label()
        Ihale_tarihiLabel = New System.Windows.Forms.Label()
        Ihaleyi_yapanLabel = New System.Windows.Forms.Label()
        NotlarLabel = New System.Windows.Forms.Label()
        Me.Panel4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.IhalelerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vt02DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IhalelerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ihale_detayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ihale_detayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label8.Location = New System.Drawing.Point(261, 14)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(211, 13)
        Label8.TabIndex = 5
        Label8.Text = "ONCEDEN KAYITLI IHALEYI SECIN"
        '
        'Ihale_koduLabel
        '
        Ihale_koduLabel.AutoSize = True
        Ihale_koduLabel.Location = New System.Drawing.Point(1153, 341)
        Ihale_koduLabel.Name = "Ihale_koduLabel"
        Ihale_koduLabel.Size = New System.Drawing.Size(59, 13)
        Ihale_koduLabel.TabIndex = 265
        Ihale_koduLabel.Text = "ihale kodu:"
        '
        'Ihale_adiLabel
        '
        Ihale_adiLabel.AutoSize = True
        Ihale_adiLabel.Location = New System.Drawing.Point(1292, 257)
        Ihale_adiLabel.Name = "Ihale_adiLabel"
        Ihale_adiLabel.Size = New System.Drawing.Size(49, 13)
        Ihale_adiLabel.TabIndex = 264
        Ihale_adiLabel.Text = "ihale adi:"
        '
        'Ihale_tarihiLabel
        '
        Ihale_tarihiLabel.AutoSize = True
        Ihale_tarihiLabel.Location = New System.Drawing.Point(1277, 292)
        Ihale_tarihiLabel.Name = "Ihale_tarihiLabel"
        Ihale_tarihiLabel.Size = New System.Drawing.Size(57, 13)
        Ihale_tarihiLabel.TabIndex = 265
        Ihale_tarihiLabel.Text = "ihale tarihi:"
        '
        'Ihaleyi_yapanLabel
        '
        Ihaleyi_yapanLabel.AutoSize = True
        Ihaleyi_yapanLabel.Location = New System.Drawing.Point(1096, 278)
        Ihaleyi_yapanLabel.Name = "Ihaleyi_yapanLabel"
        Ihaleyi_yapanLabel.Size = New System.Drawing.Size(71, 13)
        Ihaleyi_yapanLabel.TabIndex = 266
        Ihaleyi_yapanLabel.Text = "ihaleyi yapan:"
        '
        'NotlarLabel
        '
        NotlarLabel.AutoSize = True
        NotlarLabel.Location = New System.Drawing.Point(1095, 255)
        NotlarLabel.Name = "NotlarLabel"
        NotlarLabel.Size = New System.Drawing.Size(36, 13)
        NotlarLabel.TabIndex = 267
        NotlarLabel.Text = "notlar:"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Button6)
        Me.Panel4.Controls.Add(Me.DataGridView1)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Location = New System.Drawing.Point(12, 86)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1060, 448)
        Me.Panel4.TabIndex = 245
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(109, 86)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 264
        Me.Label11.Text = "Label11"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(109, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 263
        Me.Label10.Text = "Label10"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(109, 44)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 262
        Me.Label9.Text = "Label9"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(109, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 261
        Me.Label7.Text = "Label7"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(52, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 259
        Me.Label5.Text = "NOTLAR"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 258
        Me.Label4.Text = "IHALE YETKILISI"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(26, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 257
        Me.Label3.Text = "IHALE TARIHI"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(44, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 256
        Me.Label2.Text = "IHALE ADI"
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button6.Image = My.Resources.Resources.delete
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(823, 384)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(215, 42)
        Me.Button6.TabIndex = 254
        Me.Button6.Text = "       IHALE GIRISINI SIL"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column13, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.Location = New System.Drawing.Point(8, 117)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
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
        Me.Column4.HeaderText = "Ihaleden Kalan Mik."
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
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.HeaderText = "Birim Fiyati"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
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
        Me.Column7.ReadOnly = True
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
        Me.Column10.ReadOnly = True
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
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.TextBox6)
        Me.Panel5.Controls.Add(Me.TextBox7)
        Me.Panel5.Controls.Add(Me.TextBox10)
        Me.Panel5.Controls.Add(Me.TextBox8)
        Me.Panel5.Controls.Add(Me.TextBox9)
        Me.Panel5.Location = New System.Drawing.Point(8, 338)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1030, 40)
        Me.Panel5.TabIndex = 253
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
        Me.Label13.Location = New System.Drawing.Point(429, 101)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(188, 13)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "ALINAN MALZEME KALEMLERI"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Button9)
        Me.Panel3.Controls.Add(Label8)
        Me.Panel3.Controls.Add(Me.FirmalarComboBox)
        Me.Panel3.Location = New System.Drawing.Point(12, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1060, 68)
        Me.Panel3.TabIndex = 246
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button9.Image = My.Resources.Resources.bul_kucuk
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(570, 28)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(215, 25)
        Me.Button9.TabIndex = 265
        Me.Button9.Text = "       Ihalenin Detaylarini Getir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = True
        '
        'FirmalarComboBox
        '
        Me.FirmalarComboBox.DataSource = Me.IhalelerBindingSource
        Me.FirmalarComboBox.DisplayMember = "ihale_adi"
        Me.FirmalarComboBox.DropDownHeight = 250
        Me.FirmalarComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FirmalarComboBox.FormattingEnabled = True
        Me.FirmalarComboBox.IntegralHeight = False
        Me.FirmalarComboBox.Location = New System.Drawing.Point(264, 30)
        Me.FirmalarComboBox.Name = "FirmalarComboBox"
        Me.FirmalarComboBox.Size = New System.Drawing.Size(300, 21)
        Me.FirmalarComboBox.TabIndex = 1
        Me.FirmalarComboBox.ValueMember = "firma_kodu"
        '
        'IhalelerBindingSource
        '
        Me.IhalelerBindingSource.DataMember = "ihaleler"
        Me.IhalelerBindingSource.DataSource = Me.Vt02DataSet
        '
        'Vt02DataSet
        '
        Me.Vt02DataSet.DataSetName = "vt02DataSet"
        Me.Vt02DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(409, 182)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 247
        Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyin..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IhalelerTableAdapter
        '
        Me.IhalelerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ihale_detayTableAdapter = Me.Ihale_detayTableAdapter
        Me.TableAdapterManager.ihalelerTableAdapter = Me.IhalelerTableAdapter
        Me.TableAdapterManager.mal_girisleriTableAdapter = Nothing
        Me.TableAdapterManager.muzekkere_bilgilerTableAdapter = Nothing
        Me.TableAdapterManager.muzekkere_malzemelerTableAdapter = Nothing
        Me.TableAdapterManager.muzekkere_stoka_eklenecekTableAdapter = Nothing
        Me.TableAdapterManager.pusula_bilgilerTableAdapter = Nothing
        Me.TableAdapterManager.pusula_malzemelerTableAdapter = Nothing
        Me.TableAdapterManager.pusula_stoka_eklenecekTableAdapter = Nothing
        Me.TableAdapterManager.tabela_kisi_sayilariTableAdapter = Nothing
        Me.TableAdapterManager.tabela_kisilerTableAdapter = Nothing
        Me.TableAdapterManager.tabela_malzemelerTableAdapter = Nothing
        Me.TableAdapterManager.tabela_stoka_eklenecekTableAdapter = Nothing
        Me.TableAdapterManager.tabela_yemeklerTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Ihale_detayTableAdapter
        '
        Me.Ihale_detayTableAdapter.ClearBeforeFill = True
        '
        'IhalelerDataGridView
        '
        Me.IhalelerDataGridView.AllowUserToAddRows = False
        Me.IhalelerDataGridView.AutoGenerateColumns = False
        Me.IhalelerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IhalelerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.IhalelerDataGridView.DataSource = Me.IhalelerBindingSource
        Me.IhalelerDataGridView.Location = New System.Drawing.Point(1218, 0)
        Me.IhalelerDataGridView.Name = "IhalelerDataGridView"
        Me.IhalelerDataGridView.Size = New System.Drawing.Size(112, 220)
        Me.IhalelerDataGridView.TabIndex = 248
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
        Me.Ihale_detayDataGridView.AllowUserToAddRows = False
        Me.Ihale_detayDataGridView.AutoGenerateColumns = False
        Me.Ihale_detayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ihale_detayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.Ihale_detayDataGridView.DataSource = Me.Ihale_detayBindingSource
        Me.Ihale_detayDataGridView.Location = New System.Drawing.Point(1255, 52)
        Me.Ihale_detayDataGridView.Name = "Ihale_detayDataGridView"
        Me.Ihale_detayDataGridView.Size = New System.Drawing.Size(50, 220)
        Me.Ihale_detayDataGridView.TabIndex = 248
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
        'Ihale_koduTextBox
        '
        Me.Ihale_koduTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IhalelerBindingSource, "ihale_kodu", True))
        Me.Ihale_koduTextBox.Location = New System.Drawing.Point(1218, 338)
        Me.Ihale_koduTextBox.Name = "Ihale_koduTextBox"
        Me.Ihale_koduTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Ihale_koduTextBox.TabIndex = 266
        '
        'Ihale_adiTextBox
        '
        Me.Ihale_adiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IhalelerBindingSource, "ihale_adi", True))
        Me.Ihale_adiTextBox.Location = New System.Drawing.Point(1347, 254)
        Me.Ihale_adiTextBox.Name = "Ihale_adiTextBox"
        Me.Ihale_adiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Ihale_adiTextBox.TabIndex = 265
        '
        'Ihale_tarihiDateTimePicker
        '
        Me.Ihale_tarihiDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.IhalelerBindingSource, "ihale_tarihi", True))
        Me.Ihale_tarihiDateTimePicker.Location = New System.Drawing.Point(1340, 288)
        Me.Ihale_tarihiDateTimePicker.Name = "Ihale_tarihiDateTimePicker"
        Me.Ihale_tarihiDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Ihale_tarihiDateTimePicker.TabIndex = 266
        '
        'Ihaleyi_yapanTextBox
        '
        Me.Ihaleyi_yapanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IhalelerBindingSource, "ihaleyi_yapan", True))
        Me.Ihaleyi_yapanTextBox.Location = New System.Drawing.Point(1173, 275)
        Me.Ihaleyi_yapanTextBox.Name = "Ihaleyi_yapanTextBox"
        Me.Ihaleyi_yapanTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Ihaleyi_yapanTextBox.TabIndex = 267
        '
        'NotlarTextBox
        '
        Me.NotlarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IhalelerBindingSource, "notlar", True))
        Me.NotlarTextBox.Location = New System.Drawing.Point(1137, 252)
        Me.NotlarTextBox.Name = "NotlarTextBox"
        Me.NotlarTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NotlarTextBox.TabIndex = 268
        '
        'Form58
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1085, 536)
        Me.Controls.Add(NotlarLabel)
        Me.Controls.Add(Ihale_koduLabel)
        Me.Controls.Add(Me.NotlarTextBox)
        Me.Controls.Add(Ihaleyi_yapanLabel)
        Me.Controls.Add(Me.Ihale_detayDataGridView)
        Me.Controls.Add(Me.Ihaleyi_yapanTextBox)
        Me.Controls.Add(Me.Ihale_koduTextBox)
        Me.Controls.Add(Ihale_tarihiLabel)
        Me.Controls.Add(Me.IhalelerDataGridView)
        Me.Controls.Add(Me.Ihale_tarihiDateTimePicker)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Ihale_adiLabel)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Ihale_adiTextBox)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form58"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ihale Gecmisi"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.IhalelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vt02DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IhalelerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ihale_detayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ihale_detayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents FirmalarComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Vt02DataSet As AmbarTakip.vt02DataSet
    Friend WithEvents IhalelerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IhalelerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.ihalelerTableAdapter
    Friend WithEvents TableAdapterManager As AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager
    Friend WithEvents IhalelerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ihale_detayTableAdapter As AmbarTakip.vt02DataSetTableAdapters.ihale_detayTableAdapter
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
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Ihale_koduTextBox As System.Windows.Forms.TextBox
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
    Friend WithEvents Ihale_adiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ihale_tarihiDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Ihaleyi_yapanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NotlarTextBox As System.Windows.Forms.TextBox
End Class
