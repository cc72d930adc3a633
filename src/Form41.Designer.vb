<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form41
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
    Me.Stok_gruplariDataGridView = New System.Windows.Forms.DataGridView()
    Me.ComboBox1 = New System.Windows.Forms.ComboBox()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.ComboBox2 = New System.Windows.Forms.ComboBox()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.Panel3 = New System.Windows.Forms.Panel()
    Me.Button1 = New System.Windows.Forms.Button()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.MalzemelerDataGridView = New System.Windows.Forms.DataGridView()
    Me.Button10 = New System.Windows.Forms.Button()
    Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.MalzemelerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.Vt01DataSet = New AmbarTakip.vt01DataSet()
    Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Stok_gruplariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.Stok_gruplariTableAdapter = New AmbarTakip.vt01DataSetTableAdapters.stok_gruplariTableAdapter()
    Me.TableAdapterManager = New AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager()
    Me.MalzemelerTableAdapter = New AmbarTakip.vt01DataSetTableAdapters.malzemelerTableAdapter()
    Me.ExcelBekle = New System.Windows.Forms.Label()
    CType(Me.Stok_gruplariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Panel3.SuspendLayout()
    Me.Panel1.SuspendLayout()
    CType(Me.MalzemelerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.MalzemelerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Vt01DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Stok_gruplariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Stok_gruplariDataGridView
    '
    Me.Stok_gruplariDataGridView.AllowUserToAddRows = False
    Me.Stok_gruplariDataGridView.AutoGenerateColumns = False
    Me.Stok_gruplariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.Stok_gruplariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
    Me.Stok_gruplariDataGridView.DataSource = Me.Stok_gruplariBindingSource
    Me.Stok_gruplariDataGridView.Location = New System.Drawing.Point(932, 199)
    Me.Stok_gruplariDataGridView.Name = "Stok_gruplariDataGridView"
    Me.Stok_gruplariDataGridView.Size = New System.Drawing.Size(300, 220)
    Me.Stok_gruplariDataGridView.TabIndex = 1
    '
    'ComboBox1
    '
    Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.ComboBox1.FormattingEnabled = True
    Me.ComboBox1.Location = New System.Drawing.Point(171, 24)
    Me.ComboBox1.Name = "ComboBox1"
    Me.ComboBox1.Size = New System.Drawing.Size(221, 21)
    Me.ComboBox1.TabIndex = 2
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(171, 9)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(183, 13)
    Me.Label1.TabIndex = 3
    Me.Label1.Text = "LISTELENECEK MALZEME GRUBU"
    '
    'ComboBox2
    '
    Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.ComboBox2.FormattingEnabled = True
    Me.ComboBox2.Location = New System.Drawing.Point(932, 172)
    Me.ComboBox2.Name = "ComboBox2"
    Me.ComboBox2.Size = New System.Drawing.Size(221, 21)
    Me.ComboBox2.TabIndex = 4
    '
    'Label7
    '
    Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
    Me.Label7.Location = New System.Drawing.Point(26, 21)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(719, 23)
    Me.Label7.TabIndex = 220
    Me.Label7.Text = "Malzeme Grubu Secimi"
    Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Panel3
    '
    Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel3.Controls.Add(Me.Button1)
    Me.Panel3.Controls.Add(Me.ComboBox1)
    Me.Panel3.Controls.Add(Me.Label1)
    Me.Panel3.Location = New System.Drawing.Point(26, 45)
    Me.Panel3.Name = "Panel3"
    Me.Panel3.Size = New System.Drawing.Size(719, 71)
    Me.Panel3.TabIndex = 219
    '
    'Button1
    '
    Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
    Me.Button1.Image = My.Resources.Resources.bul_buyuk
    Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button1.Location = New System.Drawing.Point(430, 18)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(116, 32)
    Me.Button1.TabIndex = 223
    Me.Button1.Text = "       LISTELE"
    Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button1.UseVisualStyleBackColor = True
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel1.Controls.Add(Me.Button10)
    Me.Panel1.Controls.Add(Me.MalzemelerDataGridView)
    Me.Panel1.Location = New System.Drawing.Point(26, 117)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(719, 423)
    Me.Panel1.TabIndex = 221
    '
    'MalzemelerDataGridView
    '
    Me.MalzemelerDataGridView.AllowUserToAddRows = False
    Me.MalzemelerDataGridView.AllowUserToDeleteRows = False
    Me.MalzemelerDataGridView.AllowUserToResizeColumns = False
    Me.MalzemelerDataGridView.AllowUserToResizeRows = False
    DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.MalzemelerDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
    Me.MalzemelerDataGridView.AutoGenerateColumns = False
    Me.MalzemelerDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.MalzemelerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.MalzemelerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
    Me.MalzemelerDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
    Me.MalzemelerDataGridView.DataSource = Me.MalzemelerBindingSource
    Me.MalzemelerDataGridView.Location = New System.Drawing.Point(23, 14)
    Me.MalzemelerDataGridView.MultiSelect = False
    Me.MalzemelerDataGridView.Name = "MalzemelerDataGridView"
    Me.MalzemelerDataGridView.ReadOnly = True
    Me.MalzemelerDataGridView.RowHeadersVisible = False
    Me.MalzemelerDataGridView.Size = New System.Drawing.Size(670, 353)
    Me.MalzemelerDataGridView.TabIndex = 0
    '
    'Button10
    '
    Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
    Me.Button10.Image = My.Resources.Resources.excel
    Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button10.Location = New System.Drawing.Point(300, 380)
    Me.Button10.Name = "Button10"
    Me.Button10.Size = New System.Drawing.Size(117, 30)
    Me.Button10.TabIndex = 259
    Me.Button10.Text = "       LISTE AL"
    Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button10.UseVisualStyleBackColor = True
    '
    'DataGridViewTextBoxColumn3
    '
    Me.DataGridViewTextBoxColumn3.DataPropertyName = "kodu"
    Me.DataGridViewTextBoxColumn3.HeaderText = "KODU"
    Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
    Me.DataGridViewTextBoxColumn3.ReadOnly = True
    '
    'DataGridViewTextBoxColumn4
    '
    Me.DataGridViewTextBoxColumn4.DataPropertyName = "adi"
    Me.DataGridViewTextBoxColumn4.HeaderText = "MALZEME ADI"
    Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
    Me.DataGridViewTextBoxColumn4.ReadOnly = True
    Me.DataGridViewTextBoxColumn4.Width = 150
    '
    'DataGridViewTextBoxColumn5
    '
    Me.DataGridViewTextBoxColumn5.DataPropertyName = "grup_adi"
    Me.DataGridViewTextBoxColumn5.HeaderText = "GRUBU"
    Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
    Me.DataGridViewTextBoxColumn5.ReadOnly = True
    '
    'DataGridViewTextBoxColumn6
    '
    Me.DataGridViewTextBoxColumn6.DataPropertyName = "brim_adi"
    Me.DataGridViewTextBoxColumn6.HeaderText = "BRIMI"
    Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
    Me.DataGridViewTextBoxColumn6.ReadOnly = True
    '
    'DataGridViewTextBoxColumn8
    '
    Me.DataGridViewTextBoxColumn8.DataPropertyName = "kalori"
    Me.DataGridViewTextBoxColumn8.HeaderText = "KALORI"
    Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
    Me.DataGridViewTextBoxColumn8.ReadOnly = True
    '
    'DataGridViewTextBoxColumn9
    '
    Me.DataGridViewTextBoxColumn9.DataPropertyName = "stok_turu"
    Me.DataGridViewTextBoxColumn9.HeaderText = "STOK TURU"
    Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
    Me.DataGridViewTextBoxColumn9.ReadOnly = True
    '
    'MalzemelerBindingSource
    '
    Me.MalzemelerBindingSource.DataMember = "malzemeler"
    Me.MalzemelerBindingSource.DataSource = Me.Vt01DataSet
    '
    'Vt01DataSet
    '
    Me.Vt01DataSet.DataSetName = "vt01DataSet"
    Me.Vt01DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'DataGridViewTextBoxColumn1
    '
    Me.DataGridViewTextBoxColumn1.DataPropertyName = "grup_kodu"
    Me.DataGridViewTextBoxColumn1.HeaderText = "grup_kodu"
    Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
    '
    'DataGridViewTextBoxColumn2
    '
    Me.DataGridViewTextBoxColumn2.DataPropertyName = "grup_adi"
    Me.DataGridViewTextBoxColumn2.HeaderText = "grup_adi"
    Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
    '
    'Stok_gruplariBindingSource
    '
    Me.Stok_gruplariBindingSource.DataMember = "stok_gruplari"
    Me.Stok_gruplariBindingSource.DataSource = Me.Vt01DataSet
    '
    'Stok_gruplariTableAdapter
    '
    Me.Stok_gruplariTableAdapter.ClearBeforeFill = True
    '
    'TableAdapterManager
    '
    Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
    Me.TableAdapterManager.belge_noTableAdapter = Nothing
    Me.TableAdapterManager.firmalarTableAdapter = Nothing
    Me.TableAdapterManager.kisi_sayilariTableAdapter = Nothing
    Me.TableAdapterManager.KurumTableAdapter = Nothing
    Me.TableAdapterManager.mal_giris_muhasebeTableAdapter = Nothing
    Me.TableAdapterManager.malzeme_birimleriTableAdapter = Nothing
    Me.TableAdapterManager.malzemelerTableAdapter = Me.MalzemelerTableAdapter
    Me.TableAdapterManager.menu_icerikTableAdapter = Nothing
    Me.TableAdapterManager.menulerTableAdapter = Nothing
    Me.TableAdapterManager.odemelerTableAdapter = Nothing
    Me.TableAdapterManager.stok_dokumTableAdapter = Nothing
    Me.TableAdapterManager.stok_gruplariTableAdapter = Me.Stok_gruplariTableAdapter
    Me.TableAdapterManager.UpdateOrder = AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
    Me.TableAdapterManager.yemek_gruplariTableAdapter = Nothing
    Me.TableAdapterManager.yemek_icerikTableAdapter = Nothing
    Me.TableAdapterManager.yemeklerTableAdapter = Nothing
    Me.TableAdapterManager.yillarTableAdapter = Nothing
    '
    'MalzemelerTableAdapter
    '
    Me.MalzemelerTableAdapter.ClearBeforeFill = True
    '
    'ExcelBekle
    '
    Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ExcelBekle.Location = New System.Drawing.Point(262, 238)
    Me.ExcelBekle.Name = "ExcelBekle"
    Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
    Me.ExcelBekle.TabIndex = 271
    Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyin..."
    Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Form41
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(776, 552)
    Me.Controls.Add(Me.ExcelBekle)
    Me.Controls.Add(Me.Panel1)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.Panel3)
    Me.Controls.Add(Me.ComboBox2)
    Me.Controls.Add(Me.Stok_gruplariDataGridView)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "Form41"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Malzeme Listesi"
    CType(Me.Stok_gruplariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel3.ResumeLayout(False)
    Me.Panel3.PerformLayout()
    Me.Panel1.ResumeLayout(False)
    CType(Me.MalzemelerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.MalzemelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Vt01DataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Stok_gruplariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents Vt01DataSet As AmbarTakip.vt01DataSet
  Friend WithEvents Stok_gruplariBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents Stok_gruplariTableAdapter As AmbarTakip.vt01DataSetTableAdapters.stok_gruplariTableAdapter
  Friend WithEvents TableAdapterManager As AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager
  Friend WithEvents Stok_gruplariDataGridView As System.Windows.Forms.DataGridView
  Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents Panel3 As System.Windows.Forms.Panel
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents MalzemelerTableAdapter As AmbarTakip.vt01DataSetTableAdapters.malzemelerTableAdapter
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents MalzemelerBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents MalzemelerDataGridView As System.Windows.Forms.DataGridView
  Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Button10 As System.Windows.Forms.Button
  Friend WithEvents ExcelBekle As System.Windows.Forms.Label
End Class
