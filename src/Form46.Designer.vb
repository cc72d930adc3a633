<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form46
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
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Vt01DataSet = New AmbarTakip.vt01DataSet()
        Me.FirmalarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FirmalarTableAdapter = New AmbarTakip.vt01DataSetTableAdapters.firmalarTableAdapter()
        Me.TableAdapterManager = New AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager()
        Me.FirmalarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel3.SuspendLayout()
        CType(Me.Vt01DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmalarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmalarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(272, 164)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 280
        Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyin..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(773, 23)
        Me.Label7.TabIndex = 279
        Me.Label7.Text = "Firmalarin Borc - Alacak - Bakiye Dokumleri"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.FirmalarDataGridView)
        Me.Panel3.Controls.Add(Me.Button10)
        Me.Panel3.Location = New System.Drawing.Point(12, 33)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(773, 361)
        Me.Panel3.TabIndex = 278
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button10.Image = My.Resources.Resources.excel
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(327, 317)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(117, 30)
        Me.Button10.TabIndex = 262
        Me.Button10.Text = "       LISTE AL"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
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
        Me.TableAdapterManager.yillarTableAdapter = Nothing
        '
        'FirmalarDataGridView
        '
        Me.FirmalarDataGridView.AllowUserToAddRows = False
        Me.FirmalarDataGridView.AllowUserToDeleteRows = False
        Me.FirmalarDataGridView.AllowUserToResizeColumns = False
        Me.FirmalarDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FirmalarDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.FirmalarDataGridView.AutoGenerateColumns = False
        Me.FirmalarDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FirmalarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FirmalarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.FirmalarDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FirmalarDataGridView.DataSource = Me.FirmalarBindingSource
        Me.FirmalarDataGridView.Location = New System.Drawing.Point(63, 49)
        Me.FirmalarDataGridView.MultiSelect = False
        Me.FirmalarDataGridView.Name = "FirmalarDataGridView"
        Me.FirmalarDataGridView.ReadOnly = True
        Me.FirmalarDataGridView.RowHeadersVisible = False
        Me.FirmalarDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.FirmalarDataGridView.Size = New System.Drawing.Size(620, 222)
        Me.FirmalarDataGridView.TabIndex = 262
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "firma_kodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "KODU"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "unvani"
        Me.DataGridViewTextBoxColumn2.HeaderText = "UNVANI"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "borc"
        Me.DataGridViewTextBoxColumn14.HeaderText = "BORC"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "alacak"
        Me.DataGridViewTextBoxColumn15.HeaderText = "ALACAK"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "bakiye"
        Me.DataGridViewTextBoxColumn16.HeaderText = "BAKIYE"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(63, 278)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(368, 13)
        Me.Label1.TabIndex = 263
        Me.Label1.Text = "Sizden Alacagi Olan Firmalarin Bulundugu Satirlar Kirmizi Renkle Gosterilmistir"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = My.Resources.Resources.bul_buyuk
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(304, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(162, 32)
        Me.Button1.TabIndex = 264
        Me.Button1.Text = "       LISTELEYI YENILE"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form46
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(797, 405)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form46"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Firma Bakiye Listesi"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.Vt01DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmalarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmalarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Vt01DataSet As AmbarTakip.vt01DataSet
    Friend WithEvents FirmalarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FirmalarTableAdapter As AmbarTakip.vt01DataSetTableAdapters.firmalarTableAdapter
    Friend WithEvents TableAdapterManager As AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager
    Friend WithEvents FirmalarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
