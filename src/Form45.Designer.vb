<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form45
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Vt01DataSet = New AmbarTakip.vt01DataSet()
        Me.MalzemelerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MalzemelerTableAdapter = New AmbarTakip.vt01DataSetTableAdapters.malzemelerTableAdapter()
        Me.TableAdapterManager = New AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager()
        Me.MalzemelerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button10 = New System.Windows.Forms.Button()
        CType(Me.Vt01DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MalzemelerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MalzemelerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Vt01DataSet
        '
        Me.Vt01DataSet.DataSetName = "vt01DataSet"
        Me.Vt01DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.stok_gruplariTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.yemek_gruplariTableAdapter = Nothing
        Me.TableAdapterManager.yemek_icerikTableAdapter = Nothing
        Me.TableAdapterManager.yemeklerTableAdapter = Nothing
        Me.TableAdapterManager.yillarTableAdapter = Nothing
        '
        'MalzemelerDataGridView
        '
        Me.MalzemelerDataGridView.AllowUserToAddRows = False
        Me.MalzemelerDataGridView.AllowUserToDeleteRows = False
        Me.MalzemelerDataGridView.AllowUserToResizeColumns = False
        Me.MalzemelerDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MalzemelerDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.MalzemelerDataGridView.AutoGenerateColumns = False
        Me.MalzemelerDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MalzemelerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MalzemelerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn10})
        Me.MalzemelerDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MalzemelerDataGridView.DataSource = Me.MalzemelerBindingSource
        Me.MalzemelerDataGridView.Location = New System.Drawing.Point(19, 19)
        Me.MalzemelerDataGridView.MultiSelect = False
        Me.MalzemelerDataGridView.Name = "MalzemelerDataGridView"
        Me.MalzemelerDataGridView.ReadOnly = True
        Me.MalzemelerDataGridView.RowHeadersVisible = False
        Me.MalzemelerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MalzemelerDataGridView.Size = New System.Drawing.Size(720, 222)
        Me.MalzemelerDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "kodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "KODU"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "adi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "MALZEME ADI"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "brim_adi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "BIRIMI"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "minimum_miktar"
        Me.DataGridViewTextBoxColumn5.HeaderText = "MINIMUM MIKTAR"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ambardaki_miktar"
        Me.DataGridViewTextBoxColumn10.HeaderText = "KALAN MIKTAR"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 150
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(273, 158)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 277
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
        Me.Label7.TabIndex = 276
        Me.Label7.Text = "Minimum Stok Altindaki Malzemeler"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Button10)
        Me.Panel3.Controls.Add(Me.MalzemelerDataGridView)
        Me.Panel3.Location = New System.Drawing.Point(12, 33)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(773, 347)
        Me.Panel3.TabIndex = 275
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button10.Image = My.Resources.Resources.excel
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(327, 276)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(117, 30)
        Me.Button10.TabIndex = 262
        Me.Button10.Text = "       LISTE AL"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Form45
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(798, 393)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form45"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Minimum Stok Altina Dusen Malzemeler Dokumu"
        CType(Me.Vt01DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MalzemelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MalzemelerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Vt01DataSet As AmbarTakip.vt01DataSet
    Friend WithEvents MalzemelerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MalzemelerTableAdapter As AmbarTakip.vt01DataSetTableAdapters.malzemelerTableAdapter
    Friend WithEvents TableAdapterManager As AmbarTakip.vt01DataSetTableAdapters.TableAdapterManager
    Friend WithEvents MalzemelerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button10 As System.Windows.Forms.Button
End Class
