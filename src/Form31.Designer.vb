<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form31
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Pusula_bilgilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.Pusula_bilgilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vt02DataSet = New AmbarTakip.vt02DataSet()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Pusula_bilgilerTableAdapter = New AmbarTakip.vt02DataSetTableAdapters.pusula_bilgilerTableAdapter()
        Me.TableAdapterManager = New AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Pusula_malzemelerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pusula_malzemelerTableAdapter = New AmbarTakip.vt02DataSetTableAdapters.pusula_malzemelerTableAdapter()
        Me.Pusula_malzemelerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pusula_stoka_eklenecekBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pusula_stoka_eklenecekTableAdapter = New AmbarTakip.vt02DataSetTableAdapters.pusula_stoka_eklenecekTableAdapter()
        Me.Pusula_stoka_eklenecekDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mudur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2.SuspendLayout()
        CType(Me.Pusula_bilgilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pusula_bilgilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vt02DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pusula_malzemelerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pusula_malzemelerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pusula_stoka_eklenecekBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pusula_stoka_eklenecekDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(462, 23)
        Me.Label1.TabIndex = 257
        Me.Label1.Text = "Sisteme Kayitli Cikis Pusulalari"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Pusula_bilgilerDataGridView)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Location = New System.Drawing.Point(11, 33)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(462, 368)
        Me.Panel2.TabIndex = 256
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(129, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(203, 13)
        Me.Label2.TabIndex = 250
        Me.Label2.Text = "Pusulayi Secip TAMAM Butonuna Basiniz"
        '
        'Pusula_bilgilerDataGridView
        '
        Me.Pusula_bilgilerDataGridView.AllowUserToAddRows = False
        Me.Pusula_bilgilerDataGridView.AllowUserToDeleteRows = False
        Me.Pusula_bilgilerDataGridView.AllowUserToResizeColumns = False
        Me.Pusula_bilgilerDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Pusula_bilgilerDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Pusula_bilgilerDataGridView.AutoGenerateColumns = False
        Me.Pusula_bilgilerDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Pusula_bilgilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Pusula_bilgilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.mudur})
        Me.Pusula_bilgilerDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pusula_bilgilerDataGridView.DataSource = Me.Pusula_bilgilerBindingSource
        Me.Pusula_bilgilerDataGridView.Location = New System.Drawing.Point(20, 24)
        Me.Pusula_bilgilerDataGridView.MultiSelect = False
        Me.Pusula_bilgilerDataGridView.Name = "Pusula_bilgilerDataGridView"
        Me.Pusula_bilgilerDataGridView.ReadOnly = True
        Me.Pusula_bilgilerDataGridView.RowHeadersVisible = False
        Me.Pusula_bilgilerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Pusula_bilgilerDataGridView.Size = New System.Drawing.Size(420, 222)
        Me.Pusula_bilgilerDataGridView.TabIndex = 258
        '
        'Pusula_bilgilerBindingSource
        '
        Me.Pusula_bilgilerBindingSource.DataMember = "pusula_bilgiler"
        Me.Pusula_bilgilerBindingSource.DataSource = Me.Vt02DataSet
        '
        'Vt02DataSet
        '
        Me.Vt02DataSet.DataSetName = "vt02DataSet"
        Me.Vt02DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Pusula_bilgilerTableAdapter
        '
        Me.Pusula_bilgilerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.mal_girisleriTableAdapter = Nothing
        Me.TableAdapterManager.muzekkere_bilgilerTableAdapter = Nothing
        Me.TableAdapterManager.muzekkere_malzemelerTableAdapter = Nothing
        Me.TableAdapterManager.muzekkere_stoka_eklenecekTableAdapter = Nothing
        Me.TableAdapterManager.pusula_bilgilerTableAdapter = Me.Pusula_bilgilerTableAdapter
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
        Me.ExcelBekle.Location = New System.Drawing.Point(116, 170)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 259
        Me.ExcelBekle.Text = "Muzekkere Bilgileriniz Getiriliyor..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyin..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pusula_malzemelerBindingSource
        '
        Me.Pusula_malzemelerBindingSource.DataMember = "pusula_malzemeler"
        Me.Pusula_malzemelerBindingSource.DataSource = Me.Vt02DataSet
        '
        'Pusula_malzemelerTableAdapter
        '
        Me.Pusula_malzemelerTableAdapter.ClearBeforeFill = True
        '
        'Pusula_malzemelerDataGridView
        '
        Me.Pusula_malzemelerDataGridView.AllowUserToAddRows = False
        Me.Pusula_malzemelerDataGridView.AutoGenerateColumns = False
        Me.Pusula_malzemelerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Pusula_malzemelerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.Pusula_malzemelerDataGridView.DataSource = Me.Pusula_malzemelerBindingSource
        Me.Pusula_malzemelerDataGridView.Location = New System.Drawing.Point(853, 34)
        Me.Pusula_malzemelerDataGridView.Name = "Pusula_malzemelerDataGridView"
        Me.Pusula_malzemelerDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.Pusula_malzemelerDataGridView.TabIndex = 259
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "pusula_kodu"
        Me.DataGridViewTextBoxColumn7.HeaderText = "pusula_kodu"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "malzeme_kodu"
        Me.DataGridViewTextBoxColumn8.HeaderText = "malzeme_kodu"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "malzeme_adi"
        Me.DataGridViewTextBoxColumn9.HeaderText = "malzeme_adi"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "birimi"
        Me.DataGridViewTextBoxColumn10.HeaderText = "birimi"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ambardaki_miktar"
        Me.DataGridViewTextBoxColumn11.HeaderText = "ambardaki_miktar"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "cikilacak_miktar"
        Me.DataGridViewTextBoxColumn12.HeaderText = "cikilacak_miktar"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "birim_fiyati"
        Me.DataGridViewTextBoxColumn13.HeaderText = "birim_fiyati"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "cikis_tutari"
        Me.DataGridViewTextBoxColumn14.HeaderText = "cikis_tutari"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "aciklama"
        Me.DataGridViewTextBoxColumn15.HeaderText = "aciklama"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "minimum_miktar"
        Me.DataGridViewTextBoxColumn16.HeaderText = "minimum_miktar"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'Pusula_stoka_eklenecekBindingSource
        '
        Me.Pusula_stoka_eklenecekBindingSource.DataMember = "pusula_stoka_eklenecek"
        Me.Pusula_stoka_eklenecekBindingSource.DataSource = Me.Vt02DataSet
        '
        'Pusula_stoka_eklenecekTableAdapter
        '
        Me.Pusula_stoka_eklenecekTableAdapter.ClearBeforeFill = True
        '
        'Pusula_stoka_eklenecekDataGridView
        '
        Me.Pusula_stoka_eklenecekDataGridView.AllowUserToAddRows = False
        Me.Pusula_stoka_eklenecekDataGridView.AutoGenerateColumns = False
        Me.Pusula_stoka_eklenecekDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Pusula_stoka_eklenecekDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.Pusula_stoka_eklenecekDataGridView.DataSource = Me.Pusula_stoka_eklenecekBindingSource
        Me.Pusula_stoka_eklenecekDataGridView.Location = New System.Drawing.Point(725, 161)
        Me.Pusula_stoka_eklenecekDataGridView.Name = "Pusula_stoka_eklenecekDataGridView"
        Me.Pusula_stoka_eklenecekDataGridView.Size = New System.Drawing.Size(367, 220)
        Me.Pusula_stoka_eklenecekDataGridView.TabIndex = 259
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "pusula_kodu"
        Me.DataGridViewTextBoxColumn17.HeaderText = "pusula_kodu"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "mal_giris_kodu"
        Me.DataGridViewTextBoxColumn18.HeaderText = "mal_giris_kodu"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "eklenecek_miktar"
        Me.DataGridViewTextBoxColumn19.HeaderText = "eklenecek_miktar"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "pusula_kodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "pusula_kodu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "firma_adi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "FIRMA ADI"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "firma_kodu"
        Me.DataGridViewTextBoxColumn3.HeaderText = "firma_kodu"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "belge_no"
        Me.DataGridViewTextBoxColumn4.HeaderText = "belge_no"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "aciklama"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ACIKLAMA"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "belge_tarihi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "BELGE TARIHI"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'mudur
        '
        Me.mudur.DataPropertyName = "mudur"
        Me.mudur.HeaderText = "mudur"
        Me.mudur.Name = "mudur"
        Me.mudur.ReadOnly = True
        Me.mudur.Visible = False
        '
        'Form31
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(484, 416)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Pusula_stoka_eklenecekDataGridView)
        Me.Controls.Add(Me.Pusula_malzemelerDataGridView)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form31"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PUSULA BUL"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Pusula_bilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pusula_bilgilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vt02DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pusula_malzemelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pusula_malzemelerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pusula_stoka_eklenecekBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pusula_stoka_eklenecekDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Vt02DataSet As AmbarTakip.vt02DataSet
    Friend WithEvents Pusula_bilgilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Pusula_bilgilerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.pusula_bilgilerTableAdapter
    Friend WithEvents TableAdapterManager As AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Pusula_bilgilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Pusula_malzemelerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Pusula_malzemelerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.pusula_malzemelerTableAdapter
    Friend WithEvents Pusula_malzemelerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pusula_stoka_eklenecekBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Pusula_stoka_eklenecekTableAdapter As AmbarTakip.vt02DataSetTableAdapters.pusula_stoka_eklenecekTableAdapter
    Friend WithEvents Pusula_stoka_eklenecekDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mudur As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
