<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.KurumDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudur_yrd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ambar_memuru = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tahakkuk_memuru = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.asci = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sayman_mutemet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bilgi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KurumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vt01DataSet = New AmbarTakip.vt01DataSet()
        Me.YillarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YillarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.KurumTableAdapter = New AmbarTakip.vt01DataSetTableAdapters.KurumTableAdapter()
        Me.TableAdapterManager = New AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager()
        Me.YillarTableAdapter = New AmbarTakip.vt01DataSetTableAdapters.yillarTableAdapter()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.YetkilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.YetkilerTableAdapter = New AmbarTakip.vt01DataSetTableAdapters.yetkilerTableAdapter()
        Me.YetkilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        CType(Me.KurumDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vt01DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YillarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YillarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YetkilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YetkilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KurumDataGridView
        '
        Me.KurumDataGridView.AllowUserToAddRows = False
        Me.KurumDataGridView.AutoGenerateColumns = False
        Me.KurumDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KurumDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.mudur, Me.mudur_yrd, Me.ambar_memuru, Me.tahakkuk_memuru, Me.asci, Me.sayman_mutemet, Me.kod, Me.bilgi})
        Me.KurumDataGridView.DataSource = Me.KurumBindingSource
        Me.KurumDataGridView.Location = New System.Drawing.Point(1027, 56)
        Me.KurumDataGridView.Name = "KurumDataGridView"
        Me.KurumDataGridView.Size = New System.Drawing.Size(74, 70)
        Me.KurumDataGridView.TabIndex = 5
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "kurum_adi"
        Me.DataGridViewTextBoxColumn1.HeaderText = "kurum_adi"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "il"
        Me.DataGridViewTextBoxColumn2.HeaderText = "il"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ilce"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ilce"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "yontem"
        Me.DataGridViewTextBoxColumn4.HeaderText = "yontem"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "aktif_yil"
        Me.DataGridViewTextBoxColumn5.HeaderText = "aktif_yil"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'mudur
        '
        Me.mudur.DataPropertyName = "mudur"
        Me.mudur.HeaderText = "mudur"
        Me.mudur.Name = "mudur"
        '
        'mudur_yrd
        '
        Me.mudur_yrd.DataPropertyName = "mudur_yrd"
        Me.mudur_yrd.HeaderText = "mudur_yrd"
        Me.mudur_yrd.Name = "mudur_yrd"
        '
        'ambar_memuru
        '
        Me.ambar_memuru.DataPropertyName = "ambar_memuru"
        Me.ambar_memuru.HeaderText = "ambar_memuru"
        Me.ambar_memuru.Name = "ambar_memuru"
        '
        'tahakkuk_memuru
        '
        Me.tahakkuk_memuru.DataPropertyName = "tahakkuk_memuru"
        Me.tahakkuk_memuru.HeaderText = "tahakkuk_memuru"
        Me.tahakkuk_memuru.Name = "tahakkuk_memuru"
        '
        'asci
        '
        Me.asci.DataPropertyName = "asci"
        Me.asci.HeaderText = "asci"
        Me.asci.Name = "asci"
        '
        'sayman_mutemet
        '
        Me.sayman_mutemet.DataPropertyName = "sayman_mutemet"
        Me.sayman_mutemet.HeaderText = "sayman_mutemet"
        Me.sayman_mutemet.Name = "sayman_mutemet"
        '
        'kod
        '
        Me.kod.DataPropertyName = "kod"
        Me.kod.HeaderText = "kod"
        Me.kod.Name = "kod"
        '
        'bilgi
        '
        Me.bilgi.DataPropertyName = "bilgi"
        Me.bilgi.HeaderText = "bilgi"
        Me.bilgi.Name = "bilgi"
        '
        'KurumBindingSource
        '
        Me.KurumBindingSource.DataMember = "Kurum"
        Me.KurumBindingSource.DataSource = Me.Vt01DataSet
        '
        'Vt01DataSet
        '
        Me.Vt01DataSet.DataSetName = "vt01DataSet"
        Me.Vt01DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'YillarDataGridView
        '
        Me.YillarDataGridView.AllowUserToAddRows = False
        Me.YillarDataGridView.AutoGenerateColumns = False
        Me.YillarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.YillarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6})
        Me.YillarDataGridView.DataSource = Me.YillarBindingSource
        Me.YillarDataGridView.Location = New System.Drawing.Point(1027, 12)
        Me.YillarDataGridView.Name = "YillarDataGridView"
        Me.YillarDataGridView.Size = New System.Drawing.Size(54, 42)
        Me.YillarDataGridView.TabIndex = 5
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "yil_adi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "yil_adi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'YillarBindingSource
        '
        Me.YillarBindingSource.DataMember = "yillar"
        Me.YillarBindingSource.DataSource = Me.Vt01DataSet
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1024, 212)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Aktif Calisma Yili :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1061, 212)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Label2"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1027, 228)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(86, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Degistir"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(310, 202)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(375, 20)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KurumTableAdapter
        '
        Me.KurumTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.belge_noTableAdapter = Nothing
        Me.TableAdapterManager.firmalarTableAdapter = Nothing
        Me.TableAdapterManager.kisi_sayilariTableAdapter = Nothing
        Me.TableAdapterManager.kullanicilarTableAdapter = Nothing
        Me.TableAdapterManager.KurumTableAdapter = Me.KurumTableAdapter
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
        Me.TableAdapterManager.yillarTableAdapter = Me.YillarTableAdapter
        '
        'YillarTableAdapter
        '
        Me.YillarTableAdapter.ClearBeforeFill = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(843, 586)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(239, 13)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Label8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YetkilerBindingSource
        '
        Me.YetkilerBindingSource.DataMember = "yetkiler"
        Me.YetkilerBindingSource.DataSource = Me.Vt01DataSet
        '
        'YetkilerTableAdapter
        '
        Me.YetkilerTableAdapter.ClearBeforeFill = True
        '
        'YetkilerDataGridView
        '
        Me.YetkilerDataGridView.AllowUserToAddRows = False
        Me.YetkilerDataGridView.AutoGenerateColumns = False
        Me.YetkilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.YetkilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.YetkilerDataGridView.DataSource = Me.YetkilerBindingSource
        Me.YetkilerDataGridView.Location = New System.Drawing.Point(1027, 132)
        Me.YetkilerDataGridView.Name = "YetkilerDataGridView"
        Me.YetkilerDataGridView.Size = New System.Drawing.Size(93, 59)
        Me.YetkilerDataGridView.TabIndex = 26
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "kadi"
        Me.DataGridViewTextBoxColumn7.HeaderText = "kadi"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "yetki"
        Me.DataGridViewTextBoxColumn8.HeaderText = "yetki"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(671, 139)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 13)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "V.3.7 - manuel"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(954, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 16)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Label4"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(1013, 386)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(49, 51)
        Me.WebBrowser1.TabIndex = 33
        Me.WebBrowser1.Visible = False
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Image = My.Resources.Resources.ara_sayfa_fon
        Me.ExcelBekle.Location = New System.Drawing.Point(371, 333)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 431
        Me.ExcelBekle.Text = "Lutfen Bekleyiniz..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Location = New System.Drawing.Point(190, 287)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(265, 25)
        Me.Label5.TabIndex = 454
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Location = New System.Drawing.Point(190, 360)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(265, 25)
        Me.Label6.TabIndex = 455
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label10.Location = New System.Drawing.Point(190, 434)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(265, 25)
        Me.Label10.TabIndex = 456
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Location = New System.Drawing.Point(544, 287)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(265, 25)
        Me.Label11.TabIndex = 455
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label12.Location = New System.Drawing.Point(544, 360)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(265, 25)
        Me.Label12.TabIndex = 457
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label13.Location = New System.Drawing.Point(544, 434)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(265, 25)
        Me.Label13.TabIndex = 458
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label14.Location = New System.Drawing.Point(458, 640)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 68)
        Me.Label14.TabIndex = 464
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.Location = New System.Drawing.Point(781, 712)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(190, 22)
        Me.Label16.TabIndex = 474
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Location = New System.Drawing.Point(809, 669)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(187, 18)
        Me.Label15.TabIndex = 479
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label17.Location = New System.Drawing.Point(809, 644)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(187, 18)
        Me.Label17.TabIndex = 478
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label18.Location = New System.Drawing.Point(809, 619)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(187, 18)
        Me.Label18.TabIndex = 477
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Location = New System.Drawing.Point(807, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(187, 34)
        Me.Label7.TabIndex = 480
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label25.Location = New System.Drawing.Point(-2, 41)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(90, 20)
        Me.Label25.TabIndex = 482
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label24.Location = New System.Drawing.Point(-2, 12)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(101, 20)
        Me.Label24.TabIndex = 481
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.ana_sayfa_fon2
        Me.ClientSize = New System.Drawing.Size(994, 743)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.YetkilerDataGridView)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.YillarDataGridView)
        Me.Controls.Add(Me.KurumDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ornek Bilisim Ltd. "
        CType(Me.KurumDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vt01DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YillarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YillarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YetkilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YetkilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Vt01DataSet As AmbarTakip.vt01DataSet
    Friend WithEvents KurumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KurumTableAdapter As AmbarTakip.vt01DataSetTableAdapters.KurumTableAdapter
    Friend WithEvents TableAdapterManager As AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager
    Friend WithEvents YillarTableAdapter As AmbarTakip.vt01DataSetTableAdapters.yillarTableAdapter
    Friend WithEvents KurumDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents YillarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents YillarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudur_yrd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ambar_memuru As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tahakkuk_memuru As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents asci As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sayman_mutemet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bilgi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents YetkilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents YetkilerTableAdapter As AmbarTakip.vt01DataSetTableAdapters.yetkilerTableAdapter
    Friend WithEvents YetkilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label

End Class
