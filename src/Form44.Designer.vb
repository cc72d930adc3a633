<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form44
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Vt02DataSet = New AmbarTakip.vt02DataSet()
        Me.Tabela_kisilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tabela_kisilerTableAdapter = New AmbarTakip.vt02DataSetTableAdapters.tabela_kisilerTableAdapter()
        Me.TableAdapterManager = New AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager()
        Me.Tabela_kisilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.Tabela_yemeklerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tabela_yemeklerTableAdapter = New AmbarTakip.vt02DataSetTableAdapters.tabela_yemeklerTableAdapter()
        Me.Tabela_yemeklerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3.SuspendLayout()
        CType(Me.Vt02DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tabela_kisilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tabela_kisilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tabela_yemeklerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tabela_yemeklerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(507, 23)
        Me.Label7.TabIndex = 220
        Me.Label7.Text = "Raporlar Secenekleri"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.CheckBox1)
        Me.Panel3.Controls.Add(Me.Button10)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.DateTimePicker2)
        Me.Panel3.Controls.Add(Me.DateTimePicker1)
        Me.Panel3.Location = New System.Drawing.Point(12, 33)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(507, 219)
        Me.Panel3.TabIndex = 219
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(260, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 231
        Me.Label2.Text = "BITIS TARIHI"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(57, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 13)
        Me.Label1.TabIndex = 230
        Me.Label1.Text = "BASLANGIC TARIHI"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(263, 42)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker2.TabIndex = 229
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(57, 42)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 228
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(57, 94)
        Me.TextBox1.MaxLength = 200
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(406, 20)
        Me.TextBox1.TabIndex = 232
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(60, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 13)
        Me.Label3.TabIndex = 233
        Me.Label3.Text = "LISTE BASLIGI"
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button10.Image = Global.AmbarTakip.My.Resources.Resources.excel
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(194, 163)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(117, 30)
        Me.Button10.TabIndex = 262
        Me.Button10.Text = "       LISTE AL"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(57, 121)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(207, 17)
        Me.CheckBox1.TabIndex = 263
        Me.CheckBox1.Text = "Nobetci Ogretmenleri Listelerde Goster"
        Me.CheckBox1.UseVisualStyleBackColor = True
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
        Me.TableAdapterManager.muzekkere_bilgilerTableAdapter = Nothing
        Me.TableAdapterManager.muzekkere_malzemelerTableAdapter = Nothing
        Me.TableAdapterManager.muzekkere_stoka_eklenecekTableAdapter = Nothing
        Me.TableAdapterManager.pusula_bilgilerTableAdapter = Nothing
        Me.TableAdapterManager.pusula_malzemelerTableAdapter = Nothing
        Me.TableAdapterManager.pusula_stoka_eklenecekTableAdapter = Nothing
        Me.TableAdapterManager.tabela_kisi_sayilariTableAdapter = Nothing
        Me.TableAdapterManager.tabela_kisilerTableAdapter = Me.Tabela_kisilerTableAdapter
        Me.TableAdapterManager.tabela_malzemelerTableAdapter = Nothing
        Me.TableAdapterManager.tabela_stoka_eklenecekTableAdapter = Nothing
        Me.TableAdapterManager.tabela_yemeklerTableAdapter = Me.Tabela_yemeklerTableAdapter
        Me.TableAdapterManager.UpdateOrder = AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Tabela_kisilerDataGridView
        '
        Me.Tabela_kisilerDataGridView.AllowUserToAddRows = False
        Me.Tabela_kisilerDataGridView.AutoGenerateColumns = False
        Me.Tabela_kisilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tabela_kisilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.Tabela_kisilerDataGridView.DataSource = Me.Tabela_kisilerBindingSource
        Me.Tabela_kisilerDataGridView.Location = New System.Drawing.Point(732, 44)
        Me.Tabela_kisilerDataGridView.Name = "Tabela_kisilerDataGridView"
        Me.Tabela_kisilerDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.Tabela_kisilerDataGridView.TabIndex = 221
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
        Me.Tabela_yemeklerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.Tabela_yemeklerDataGridView.DataSource = Me.Tabela_yemeklerBindingSource
        Me.Tabela_yemeklerDataGridView.Location = New System.Drawing.Point(663, 286)
        Me.Tabela_yemeklerDataGridView.Name = "Tabela_yemeklerDataGridView"
        Me.Tabela_yemeklerDataGridView.Size = New System.Drawing.Size(369, 220)
        Me.Tabela_yemeklerDataGridView.TabIndex = 221
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "tabela_kodu"
        Me.DataGridViewTextBoxColumn9.HeaderText = "tabela_kodu"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "yemek_adi"
        Me.DataGridViewTextBoxColumn10.HeaderText = "yemek_adi"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "soa"
        Me.DataGridViewTextBoxColumn11.HeaderText = "soa"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(138, 93)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 274
        Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyin..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "tabela_kodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "tabela_kodu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "tarih"
        Me.DataGridViewTextBoxColumn2.HeaderText = "tarih"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "asci"
        Me.DataGridViewTextBoxColumn3.HeaderText = "asci"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "nobetci"
        Me.DataGridViewTextBoxColumn4.HeaderText = "nobetci"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'Form44
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(528, 262)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Tabela_yemeklerDataGridView)
        Me.Controls.Add(Me.Tabela_kisilerDataGridView)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form44"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tarihler Arasi Yemek Listesi"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.Vt02DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tabela_kisilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tabela_kisilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tabela_yemeklerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tabela_yemeklerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Vt02DataSet As AmbarTakip.vt02DataSet
    Friend WithEvents Tabela_kisilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tabela_kisilerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.tabela_kisilerTableAdapter
    Friend WithEvents TableAdapterManager As AmbarTakip.vt02DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Tabela_yemeklerTableAdapter As AmbarTakip.vt02DataSetTableAdapters.tabela_yemeklerTableAdapter
    Friend WithEvents Tabela_kisilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Tabela_yemeklerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tabela_yemeklerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
