<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form56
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
        Dim Label1 As System.Windows.Forms.Label
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vt01DataSet = New AmbarTakip.vt01DataSet()
        Me.Yemek_gruplariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yemek_gruplariTableAdapter = New AmbarTakip.vt01DataSetTableAdapters.yemek_gruplariTableAdapter()
        Me.TableAdapterManager = New AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager()
        Me.Yemek_gruplariComboBox = New System.Windows.Forms.ComboBox()
        Me.Grup_koduTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MalzemelerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MalzemelerTableAdapter = New AmbarTakip.vt01DataSetTableAdapters.malzemelerTableAdapter()
        Me.MalzemelerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yemek_icerikBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yemek_icerikTableAdapter = New AmbarTakip.vt01DataSetTableAdapters.yemek_icerikTableAdapter()
        Me.YemeklerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.YemeklerTableAdapter = New AmbarTakip.vt01DataSetTableAdapters.yemeklerTableAdapter()
        Grup_koduLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vt01DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yemek_gruplariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MalzemelerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MalzemelerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yemek_icerikBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YemeklerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grup_koduLabel
        '
        Grup_koduLabel.AutoSize = True
        Grup_koduLabel.Location = New System.Drawing.Point(47, 65)
        Grup_koduLabel.Name = "Grup_koduLabel"
        Grup_koduLabel.Size = New System.Drawing.Size(58, 13)
        Grup_koduLabel.TabIndex = 199
        Grup_koduLabel.Text = "grup kodu:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(804, 469)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(78, 13)
        Label1.TabIndex = 202
        Label1.Text = "YEMEK KODU"
        '
        'OpenFD
        '
        Me.OpenFD.FileName = "OpenFileDialog1"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(217, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 20)
        Me.Label9.TabIndex = 195
        Me.Label9.Text = "Gozat"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(199, 20)
        Me.TextBox1.TabIndex = 194
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(12, 35)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(199, 24)
        Me.Label36.TabIndex = 196
        Me.Label36.Text = "Bilgileri Excelden Al >>"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(330, 9)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(617, 20)
        Me.TextBox2.TabIndex = 197
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        Me.DataGridView1.Location = New System.Drawing.Point(320, 35)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(873, 413)
        Me.DataGridView1.TabIndex = 198
        '
        'Column1
        '
        Me.Column1.HeaderText = "MALZEME KODU"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 200
        '
        'Column2
        '
        Me.Column2.HeaderText = "MALZEME ADI"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 200
        '
        'Column3
        '
        Me.Column3.HeaderText = "BIRIM"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 200
        '
        'Column4
        '
        Me.Column4.HeaderText = "MIKTAR"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 200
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
        Me.TableAdapterManager.belge_noTableAdapter = Nothing
        Me.TableAdapterManager.firmalarTableAdapter = Nothing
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
        Me.TableAdapterManager.yemek_gruplariTableAdapter = Me.Yemek_gruplariTableAdapter
        Me.TableAdapterManager.yemek_icerikTableAdapter = Nothing
        Me.TableAdapterManager.yemeklerTableAdapter = Nothing
        Me.TableAdapterManager.yetkilerTableAdapter = Nothing
        Me.TableAdapterManager.yillarTableAdapter = Nothing
        '
        'Yemek_gruplariComboBox
        '
        Me.Yemek_gruplariComboBox.DataSource = Me.Yemek_gruplariBindingSource
        Me.Yemek_gruplariComboBox.DisplayMember = "grup_adi"
        Me.Yemek_gruplariComboBox.FormattingEnabled = True
        Me.Yemek_gruplariComboBox.Location = New System.Drawing.Point(3, 130)
        Me.Yemek_gruplariComboBox.Name = "Yemek_gruplariComboBox"
        Me.Yemek_gruplariComboBox.Size = New System.Drawing.Size(300, 21)
        Me.Yemek_gruplariComboBox.TabIndex = 199
        Me.Yemek_gruplariComboBox.ValueMember = "grup_kodu"
        '
        'Grup_koduTextBox
        '
        Me.Grup_koduTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Yemek_gruplariBindingSource, "grup_kodu", True))
        Me.Grup_koduTextBox.Location = New System.Drawing.Point(111, 62)
        Me.Grup_koduTextBox.Name = "Grup_koduTextBox"
        Me.Grup_koduTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Grup_koduTextBox.TabIndex = 200
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(888, 466)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 201
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(994, 462)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(199, 24)
        Me.Label3.TabIndex = 204
        Me.Label3.Text = "KAYDET"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MalzemelerBindingSource
        '
        Me.MalzemelerBindingSource.DataMember = "malzemeler"
        Me.MalzemelerBindingSource.DataSource = Me.Vt01DataSet
        '
        'MalzemelerTableAdapter
        '
        Me.MalzemelerTableAdapter.ClearBeforeFill = True
        '
        'MalzemelerDataGridView
        '
        Me.MalzemelerDataGridView.AllowUserToAddRows = False
        Me.MalzemelerDataGridView.AutoGenerateColumns = False
        Me.MalzemelerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MalzemelerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn7})
        Me.MalzemelerDataGridView.DataSource = Me.MalzemelerBindingSource
        Me.MalzemelerDataGridView.Location = New System.Drawing.Point(134, 425)
        Me.MalzemelerDataGridView.Name = "MalzemelerDataGridView"
        Me.MalzemelerDataGridView.Size = New System.Drawing.Size(203, 129)
        Me.MalzemelerDataGridView.TabIndex = 204
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "kodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "kodu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "adi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "adi"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "grup_adi"
        Me.DataGridViewTextBoxColumn3.HeaderText = "grup_adi"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "brim_adi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "brim_adi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "stok_turu"
        Me.DataGridViewTextBoxColumn7.HeaderText = "stok_turu"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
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
        'YemeklerBindingSource
        '
        Me.YemeklerBindingSource.DataMember = "yemekler"
        Me.YemeklerBindingSource.DataSource = Me.Vt01DataSet
        '
        'YemeklerTableAdapter
        '
        Me.YemeklerTableAdapter.ClearBeforeFill = True
        '
        'Form56
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1220, 574)
        Me.Controls.Add(Me.MalzemelerDataGridView)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Grup_koduLabel)
        Me.Controls.Add(Me.Grup_koduTextBox)
        Me.Controls.Add(Me.Yemek_gruplariComboBox)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Form56"
        Me.Text = "Form56"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vt01DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yemek_gruplariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MalzemelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MalzemelerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yemek_icerikBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YemeklerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Vt01DataSet As AmbarTakip.vt01DataSet
    Friend WithEvents Yemek_gruplariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yemek_gruplariTableAdapter As AmbarTakip.vt01DataSetTableAdapters.yemek_gruplariTableAdapter
    Friend WithEvents TableAdapterManager As AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Yemek_gruplariComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Grup_koduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MalzemelerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MalzemelerTableAdapter As AmbarTakip.vt01DataSetTableAdapters.malzemelerTableAdapter
    Friend WithEvents MalzemelerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Yemek_icerikBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yemek_icerikTableAdapter As AmbarTakip.vt01DataSetTableAdapters.yemek_icerikTableAdapter
    Friend WithEvents YemeklerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents YemeklerTableAdapter As AmbarTakip.vt01DataSetTableAdapters.yemeklerTableAdapter
End Class
