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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DanhBaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DanhsachDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DanhsachDataSet = New WindowsApplication1.danhsachDataSet()
        Me.TênCôngTyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ĐịaChỉDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CNTuynelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CNVSBKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CNHoffmanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ThủCôngDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Danh_baTableAdapter = New WindowsApplication1.danhsachDataSetTableAdapters.danh_baTableAdapter()
        Me.HsphatthaiDataSet = New WindowsApplication1.hsphatthaiDataSet()
        Me.HsphatthaiDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.G1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.G1TableAdapter = New WindowsApplication1.hsphatthaiDataSetTableAdapters.g1TableAdapter()
        Me.NgàyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VậnTốcKhíThảiTrungBìnhmsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiệnTíchTDMặtCắtNgangThânỐngKhóiTạiVịTríĐom2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LưuLượngThểTíchKhíThảim3hDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CôngSuấtNhàMáykgSảnPhẩmhDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NồngĐộCO2TrongKhíThảiỐngKhóimgm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HệSốPhátThảiKhíCO2gCO2kgSảnPhẩmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DanhBaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DanhsachDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DanhsachDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsphatthaiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsphatthaiDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TênCôngTyDataGridViewTextBoxColumn, Me.ĐịaChỉDataGridViewTextBoxColumn, Me.CNTuynelDataGridViewTextBoxColumn, Me.CNVSBKDataGridViewTextBoxColumn, Me.CNHoffmanDataGridViewTextBoxColumn, Me.ThủCôngDataGridViewTextBoxColumn})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(594, 205)
        Me.DataGridView1.TabIndex = 0
        '
        'DanhBaBindingSource
        '
        Me.DanhBaBindingSource.DataSource = Me.BindingSource1
        Me.DanhBaBindingSource.DataMember = "danh ba"
        '
        'DataGridView2
        '
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NgàyDataGridViewTextBoxColumn, Me.VậnTốcKhíThảiTrungBìnhmsDataGridViewTextBoxColumn, Me.DiệnTíchTDMặtCắtNgangThânỐngKhóiTạiVịTríĐom2DataGridViewTextBoxColumn, Me.LưuLượngThểTíchKhíThảim3hDataGridViewTextBoxColumn, Me.CôngSuấtNhàMáykgSảnPhẩmhDataGridViewTextBoxColumn, Me.NồngĐộCO2TrongKhíThảiỐngKhóimgm3DataGridViewTextBoxColumn, Me.HệSốPhátThảiKhíCO2gCO2kgSảnPhẩmDataGridViewTextBoxColumn})
        Me.DataGridView2.Location = New System.Drawing.Point(12, 223)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowTemplate.Height = 24
        Me.DataGridView2.Size = New System.Drawing.Size(860, 238)
        Me.DataGridView2.TabIndex = 1
        '
        'DanhsachDataSetBindingSource
        '
        Me.DanhsachDataSetBindingSource.DataSource = Me.DanhsachDataSet
        Me.DanhsachDataSetBindingSource.Position = 0
        '
        'DanhsachDataSet
        '
        Me.DanhsachDataSet.DataSetName = "danhsachDataSet"
        Me.DanhsachDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TênCôngTyDataGridViewTextBoxColumn
        '
        Me.TênCôngTyDataGridViewTextBoxColumn.DataPropertyName = "Tên công ty"
        Me.TênCôngTyDataGridViewTextBoxColumn.HeaderText = "Tên công ty"
        Me.TênCôngTyDataGridViewTextBoxColumn.Name = "TênCôngTyDataGridViewTextBoxColumn"
        '
        'ĐịaChỉDataGridViewTextBoxColumn
        '
        Me.ĐịaChỉDataGridViewTextBoxColumn.DataPropertyName = "Địa chỉ"
        Me.ĐịaChỉDataGridViewTextBoxColumn.HeaderText = "Địa chỉ"
        Me.ĐịaChỉDataGridViewTextBoxColumn.Name = "ĐịaChỉDataGridViewTextBoxColumn"
        '
        'CNTuynelDataGridViewTextBoxColumn
        '
        Me.CNTuynelDataGridViewTextBoxColumn.DataPropertyName = "CN Tuynel"
        Me.CNTuynelDataGridViewTextBoxColumn.HeaderText = "CN Tuynel"
        Me.CNTuynelDataGridViewTextBoxColumn.Name = "CNTuynelDataGridViewTextBoxColumn"
        '
        'CNVSBKDataGridViewTextBoxColumn
        '
        Me.CNVSBKDataGridViewTextBoxColumn.DataPropertyName = "CN  VSBK"
        Me.CNVSBKDataGridViewTextBoxColumn.HeaderText = "CN  VSBK"
        Me.CNVSBKDataGridViewTextBoxColumn.Name = "CNVSBKDataGridViewTextBoxColumn"
        '
        'CNHoffmanDataGridViewTextBoxColumn
        '
        Me.CNHoffmanDataGridViewTextBoxColumn.DataPropertyName = "CN Hoffman"
        Me.CNHoffmanDataGridViewTextBoxColumn.HeaderText = "CN Hoffman"
        Me.CNHoffmanDataGridViewTextBoxColumn.Name = "CNHoffmanDataGridViewTextBoxColumn"
        '
        'ThủCôngDataGridViewTextBoxColumn
        '
        Me.ThủCôngDataGridViewTextBoxColumn.DataPropertyName = "Thủ công"
        Me.ThủCôngDataGridViewTextBoxColumn.HeaderText = "Thủ công"
        Me.ThủCôngDataGridViewTextBoxColumn.Name = "ThủCôngDataGridViewTextBoxColumn"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataSource = Me.DanhsachDataSet
        Me.BindingSource1.Position = 0
        '
        'Danh_baTableAdapter
        '
        Me.Danh_baTableAdapter.ClearBeforeFill = True
        '
        'HsphatthaiDataSet
        '
        Me.HsphatthaiDataSet.DataSetName = "hsphatthaiDataSet"
        Me.HsphatthaiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HsphatthaiDataSetBindingSource
        '
        Me.HsphatthaiDataSetBindingSource.DataSource = Me.HsphatthaiDataSet
        Me.HsphatthaiDataSetBindingSource.Position = 0
        '
        'G1BindingSource
        '
        Me.G1BindingSource.DataSource = Me.HsphatthaiDataSetBindingSource
        Me.G1BindingSource.DataMember = "g1"
        '
        'G1TableAdapter
        '
        Me.G1TableAdapter.ClearBeforeFill = True
        '
        'NgàyDataGridViewTextBoxColumn
        '
        Me.NgàyDataGridViewTextBoxColumn.DataPropertyName = "Ngày"
        Me.NgàyDataGridViewTextBoxColumn.HeaderText = "Ngày"
        Me.NgàyDataGridViewTextBoxColumn.Name = "NgàyDataGridViewTextBoxColumn"
        '
        'VậnTốcKhíThảiTrungBìnhmsDataGridViewTextBoxColumn
        '
        Me.VậnTốcKhíThảiTrungBìnhmsDataGridViewTextBoxColumn.DataPropertyName = "Vận tốc khí thải trung bình (m/s)"
        Me.VậnTốcKhíThảiTrungBìnhmsDataGridViewTextBoxColumn.HeaderText = "Vận tốc khí thải trung bình (m/s)"
        Me.VậnTốcKhíThảiTrungBìnhmsDataGridViewTextBoxColumn.Name = "VậnTốcKhíThảiTrungBìnhmsDataGridViewTextBoxColumn"
        '
        'DiệnTíchTDMặtCắtNgangThânỐngKhóiTạiVịTríĐom2DataGridViewTextBoxColumn
        '
        Me.DiệnTíchTDMặtCắtNgangThânỐngKhóiTạiVịTríĐom2DataGridViewTextBoxColumn.DataPropertyName = "Diện tích TD mặt cắt ngang thân ống khói tại vị trí đo (m2)"
        Me.DiệnTíchTDMặtCắtNgangThânỐngKhóiTạiVịTríĐom2DataGridViewTextBoxColumn.HeaderText = "Diện tích TD mặt cắt ngang thân ống khói tại vị trí đo (m2)"
        Me.DiệnTíchTDMặtCắtNgangThânỐngKhóiTạiVịTríĐom2DataGridViewTextBoxColumn.Name = "DiệnTíchTDMặtCắtNgangThânỐngKhóiTạiVịTríĐom2DataGridViewTextBoxColumn"
        '
        'LưuLượngThểTíchKhíThảim3hDataGridViewTextBoxColumn
        '
        Me.LưuLượngThểTíchKhíThảim3hDataGridViewTextBoxColumn.DataPropertyName = "Lưu lượng thể tích khí thải (m3/h)"
        Me.LưuLượngThểTíchKhíThảim3hDataGridViewTextBoxColumn.HeaderText = "Lưu lượng thể tích khí thải (m3/h)"
        Me.LưuLượngThểTíchKhíThảim3hDataGridViewTextBoxColumn.Name = "LưuLượngThểTíchKhíThảim3hDataGridViewTextBoxColumn"
        '
        'CôngSuấtNhàMáykgSảnPhẩmhDataGridViewTextBoxColumn
        '
        Me.CôngSuấtNhàMáykgSảnPhẩmhDataGridViewTextBoxColumn.DataPropertyName = "Công suất nhà máy (kg sản phẩm/h)"
        Me.CôngSuấtNhàMáykgSảnPhẩmhDataGridViewTextBoxColumn.HeaderText = "Công suất nhà máy (kg sản phẩm/h)"
        Me.CôngSuấtNhàMáykgSảnPhẩmhDataGridViewTextBoxColumn.Name = "CôngSuấtNhàMáykgSảnPhẩmhDataGridViewTextBoxColumn"
        '
        'NồngĐộCO2TrongKhíThảiỐngKhóimgm3DataGridViewTextBoxColumn
        '
        Me.NồngĐộCO2TrongKhíThảiỐngKhóimgm3DataGridViewTextBoxColumn.DataPropertyName = "Nồng độ CO2 trong khí thải ống khói (mg/m3)"
        Me.NồngĐộCO2TrongKhíThảiỐngKhóimgm3DataGridViewTextBoxColumn.HeaderText = "Nồng độ CO2 trong khí thải ống khói (mg/m3)"
        Me.NồngĐộCO2TrongKhíThảiỐngKhóimgm3DataGridViewTextBoxColumn.Name = "NồngĐộCO2TrongKhíThảiỐngKhóimgm3DataGridViewTextBoxColumn"
        '
        'HệSốPhátThảiKhíCO2gCO2kgSảnPhẩmDataGridViewTextBoxColumn
        '
        Me.HệSốPhátThảiKhíCO2gCO2kgSảnPhẩmDataGridViewTextBoxColumn.DataPropertyName = "Hệ số phát thải khí CO2 (g CO2/kg sản phẩm)"
        Me.HệSốPhátThảiKhíCO2gCO2kgSảnPhẩmDataGridViewTextBoxColumn.HeaderText = "Hệ số phát thải khí CO2 (g CO2/kg sản phẩm)"
        Me.HệSốPhátThảiKhíCO2gCO2kgSảnPhẩmDataGridViewTextBoxColumn.Name = "HệSốPhátThảiKhíCO2gCO2kgSảnPhẩmDataGridViewTextBoxColumn"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(982, 543)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DanhBaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DanhsachDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DanhsachDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsphatthaiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsphatthaiDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DanhsachDataSet As WindowsApplication1.danhsachDataSet
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DanhBaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Danh_baTableAdapter As WindowsApplication1.danhsachDataSetTableAdapters.danh_baTableAdapter
    Friend WithEvents TênCôngTyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ĐịaChỉDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CNTuynelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CNVSBKDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CNHoffmanDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThủCôngDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DanhsachDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HsphatthaiDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HsphatthaiDataSet As WindowsApplication1.hsphatthaiDataSet
    Friend WithEvents G1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents G1TableAdapter As WindowsApplication1.hsphatthaiDataSetTableAdapters.g1TableAdapter
    Friend WithEvents NgàyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VậnTốcKhíThảiTrungBìnhmsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiệnTíchTDMặtCắtNgangThânỐngKhóiTạiVịTríĐom2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LưuLượngThểTíchKhíThảim3hDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CôngSuấtNhàMáykgSảnPhẩmhDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NồngĐộCO2TrongKhíThảiỐngKhóimgm3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HệSốPhátThảiKhíCO2gCO2kgSảnPhẩmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
