<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form27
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Muzekkere_bilgilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Muzekkere_bilgilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vt02DataSet = New AmbarTakip.vt02DataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Muzekkere_bilgilerTableAdapter = New AmbarTakip.vt02DataSetTableAdapters.muzekkere_bilgilerTableAdapter()
        Me.TableAdapterManager = New AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Muzekkere_malzemelerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Muzekkere_malzemelerTableAdapter = New AmbarTakip.vt02DataSetTableAdapters.muzekkere_malzemelerTableAdapter()
        Me.Muzekkere_malzemelerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Muzekkere_stoka_eklenecekBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Muzekkere_stoka_eklenecekTableAdapter = New AmbarTakip.vt02DataSetTableAdapters.muzekkere_stoka_eklenecekTableAdapter()
        Me.Muzekkere_stoka_eklenecekDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2.SuspendLayout()
        CType(Me.Muzekkere_bilgilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Muzekkere_bilgilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vt02DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Muzekkere_malzemelerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Muzekkere_malzemelerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Muzekkere_stoka_eklenecekBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Muzekkere_stoka_eklenecekDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(462, 23)
        Me.Label1.TabIndex = 255
        Me.Label1.Text = "Sisteme Kayitli Muzekkereler"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Muzekkere_bilgilerDataGridView)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Location = New System.Drawing.Point(12, 33)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(462, 368)
        Me.Panel2.TabIndex = 254
        '
        'Muzekkere_bilgilerDataGridView
        '
        Me.Muzekkere_bilgilerDataGridView.AllowUserToAddRows = False
        Me.Muzekkere_bilgilerDataGridView.AllowUserToDeleteRows = False
        Me.Muzekkere_bilgilerDataGridView.AllowUserToResizeColumns = False
        Me.Muzekkere_bilgilerDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Muzekkere_bilgilerDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Muzekkere_bilgilerDataGridView.AutoGenerateColumns = False
        Me.Muzekkere_bilgilerDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Muzekkere_bilgilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Muzekkere_bilgilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.Muzekkere_bilgilerDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Muzekkere_bilgilerDataGridView.DataSource = Me.Muzekkere_bilgilerBindingSource
        Me.Muzekkere_bilgilerDataGridView.Location = New System.Drawing.Point(20, 22)
        Me.Muzekkere_bilgilerDataGridView.MultiSelect = False
        Me.Muzekkere_bilgilerDataGridView.Name = "Muzekkere_bilgilerDataGridView"
        Me.Muzekkere_bilgilerDataGridView.ReadOnly = True
        Me.Muzekkere_bilgilerDataGridView.RowHeadersVisible = False
        Me.Muzekkere_bilgilerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Muzekkere_bilgilerDataGridView.Size = New System.Drawing.Size(420, 222)
        Me.Muzekkere_bilgilerDataGridView.TabIndex = 256
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "muzekkere_kodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "muzekkere_kodu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "muessese_adi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "MUESSESE ADI"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "cikilan_yer"
        Me.DataGridViewTextBoxColumn3.HeaderText = "CIKILAN YER"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "cilt_no"
        Me.DataGridViewTextBoxColumn4.HeaderText = "cilt_no"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "belge_no"
        Me.DataGridViewTextBoxColumn5.HeaderText = "belge_no"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "belge_tarihi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "TARIH"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "teslim_alan"
        Me.DataGridViewTextBoxColumn7.HeaderText = "teslim_alan"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "sira_no"
        Me.DataGridViewTextBoxColumn8.HeaderText = "sira_no"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'Muzekkere_bilgilerBindingSource
        '
        Me.Muzekkere_bilgilerBindingSource.DataMember = "muzekkere_bilgiler"
        Me.Muzekkere_bilgilerBindingSource.DataSource = Me.Vt02DataSet
        '
        'Vt02DataSet
        '
        Me.Vt02DataSet.DataSetName = "vt02DataSet"
        Me.Vt02DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(118, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 13)
        Me.Label2.TabIndex = 250
        Me.Label2.Text = "Muzekkereyi Secip TAMAM Butonuna Basiniz"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Image = My.Resources.Resources.ekle
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(127, 263)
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
        Me.Button2.Image = My.Resources.Resources.delete
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(233, 263)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 32)
        Me.Button2.TabIndex = 248
        Me.Button2.Text = "       IPTAL"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Muzekkere_bilgilerTableAdapter
        '
        Me.Muzekkere_bilgilerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.mal_girisleriTableAdapter = Nothing
        Me.TableAdapterManager.muzekkere_bilgilerTableAdapter = Me.Muzekkere_bilgilerTableAdapter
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
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(117, 170)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 256
        Me.ExcelBekle.Text = "Muzekkere Bilgileriniz Getiriliyor..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyin..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Muzekkere_malzemelerBindingSource
        '
        Me.Muzekkere_malzemelerBindingSource.DataMember = "muzekkere_malzemeler"
        Me.Muzekkere_malzemelerBindingSource.DataSource = Me.Vt02DataSet
        '
        'Muzekkere_malzemelerTableAdapter
        '
        Me.Muzekkere_malzemelerTableAdapter.ClearBeforeFill = True
        '
        'Muzekkere_malzemelerDataGridView
        '
        Me.Muzekkere_malzemelerDataGridView.AllowUserToAddRows = False
        Me.Muzekkere_malzemelerDataGridView.AutoGenerateColumns = False
        Me.Muzekkere_malzemelerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Muzekkere_malzemelerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26})
        Me.Muzekkere_malzemelerDataGridView.DataSource = Me.Muzekkere_malzemelerBindingSource
        Me.Muzekkere_malzemelerDataGridView.Location = New System.Drawing.Point(584, 102)
        Me.Muzekkere_malzemelerDataGridView.Name = "Muzekkere_malzemelerDataGridView"
        Me.Muzekkere_malzemelerDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.Muzekkere_malzemelerDataGridView.TabIndex = 256
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "muzekkere_kodu"
        Me.DataGridViewTextBoxColumn17.HeaderText = "muzekkere_kodu"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "malzeme_kodu"
        Me.DataGridViewTextBoxColumn18.HeaderText = "malzeme_kodu"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "malzeme_adi"
        Me.DataGridViewTextBoxColumn19.HeaderText = "malzeme_adi"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "birimi"
        Me.DataGridViewTextBoxColumn20.HeaderText = "birimi"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "ambardaki_miktar"
        Me.DataGridViewTextBoxColumn21.HeaderText = "ambardaki_miktar"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "cikilacak_miktar"
        Me.DataGridViewTextBoxColumn22.HeaderText = "cikilacak_miktar"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "birim_fiyati"
        Me.DataGridViewTextBoxColumn23.HeaderText = "birim_fiyati"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "cikis_tutari"
        Me.DataGridViewTextBoxColumn24.HeaderText = "cikis_tutari"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "aciklama"
        Me.DataGridViewTextBoxColumn25.HeaderText = "aciklama"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "minimum_miktar"
        Me.DataGridViewTextBoxColumn26.HeaderText = "minimum_miktar"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'Muzekkere_stoka_eklenecekBindingSource
        '
        Me.Muzekkere_stoka_eklenecekBindingSource.DataMember = "muzekkere_stoka_eklenecek"
        Me.Muzekkere_stoka_eklenecekBindingSource.DataSource = Me.Vt02DataSet
        '
        'Muzekkere_stoka_eklenecekTableAdapter
        '
        Me.Muzekkere_stoka_eklenecekTableAdapter.ClearBeforeFill = True
        '
        'Muzekkere_stoka_eklenecekDataGridView
        '
        Me.Muzekkere_stoka_eklenecekDataGridView.AllowUserToAddRows = False
        Me.Muzekkere_stoka_eklenecekDataGridView.AutoGenerateColumns = False
        Me.Muzekkere_stoka_eklenecekDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Muzekkere_stoka_eklenecekDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29})
        Me.Muzekkere_stoka_eklenecekDataGridView.DataSource = Me.Muzekkere_stoka_eklenecekBindingSource
        Me.Muzekkere_stoka_eklenecekDataGridView.Location = New System.Drawing.Point(611, 201)
        Me.Muzekkere_stoka_eklenecekDataGridView.Name = "Muzekkere_stoka_eklenecekDataGridView"
        Me.Muzekkere_stoka_eklenecekDataGridView.Size = New System.Drawing.Size(348, 220)
        Me.Muzekkere_stoka_eklenecekDataGridView.TabIndex = 256
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "muzekkere_kodu"
        Me.DataGridViewTextBoxColumn27.HeaderText = "muzekkere_kodu"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "mal_giris_kodu"
        Me.DataGridViewTextBoxColumn28.HeaderText = "mal_giris_kodu"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "eklenecek_miktar"
        Me.DataGridViewTextBoxColumn29.HeaderText = "eklenecek_miktar"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'Form27
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(486, 417)
        Me.Controls.Add(Me.Muzekkere_stoka_eklenecekDataGridView)
        Me.Controls.Add(Me.Muzekkere_malzemelerDataGridView)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form27"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MUZEKKERE BUL"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Muzekkere_bilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Muzekkere_bilgilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vt02DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Muzekkere_malzemelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Muzekkere_malzemelerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Muzekkere_stoka_eklenecekBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Muzekkere_stoka_eklenecekDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Vt02DataSet As AmbarTakip.vt02DataSet
    Friend WithEvents Muzekkere_bilgilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Muzekkere_bilgilerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.muzekkere_bilgilerTableAdapter
    Friend WithEvents TableAdapterManager As AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Muzekkere_bilgilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Muzekkere_malzemelerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Muzekkere_malzemelerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.muzekkere_malzemelerTableAdapter
    Friend WithEvents Muzekkere_malzemelerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Muzekkere_stoka_eklenecekBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Muzekkere_stoka_eklenecekTableAdapter As AmbarTakip.vt02DataSetTableAdapters.muzekkere_stoka_eklenecekTableAdapter
    Friend WithEvents Muzekkere_stoka_eklenecekDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
