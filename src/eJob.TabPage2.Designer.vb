Partial Class eJob
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'StartDataGridViewTextBoxColumn1
        '
        Me.StartDataGridViewTextBoxColumn1.DataPropertyName = "Start"
        Me.StartDataGridViewTextBoxColumn1.HeaderText = "Start"
        Me.StartDataGridViewTextBoxColumn1.Name = "StartDataGridViewTextBoxColumn1"
        '
        'EndDataGridViewTextBoxColumn1
        '
        Me.EndDataGridViewTextBoxColumn1.DataPropertyName = "End"
        Me.EndDataGridViewTextBoxColumn1.HeaderText = "End"
        Me.EndDataGridViewTextBoxColumn1.Name = "EndDataGridViewTextBoxColumn1"
        '
        'CompanyDataGridViewTextBoxColumn1
        '
        Me.CompanyDataGridViewTextBoxColumn1.DataPropertyName = "Company"
        Me.CompanyDataGridViewTextBoxColumn1.HeaderText = "Company"
        Me.CompanyDataGridViewTextBoxColumn1.Name = "CompanyDataGridViewTextBoxColumn1"
        '
        'TitleDataGridViewTextBoxColumn
        '
        Me.TitleDataGridViewTextBoxColumn.DataPropertyName = "Title"
        Me.TitleDataGridViewTextBoxColumn.HeaderText = "Title"
        Me.TitleDataGridViewTextBoxColumn.Name = "TitleDataGridViewTextBoxColumn"
        '
        'Description1DataGridViewTextBoxColumn
        '
        Me.Description1DataGridViewTextBoxColumn.DataPropertyName = "Description1"
        Me.Description1DataGridViewTextBoxColumn.HeaderText = "Description1"
        Me.Description1DataGridViewTextBoxColumn.Name = "Description1DataGridViewTextBoxColumn"
        '
        'Description2DataGridViewTextBoxColumn
        '
        Me.Description2DataGridViewTextBoxColumn.DataPropertyName = "Description2"
        Me.Description2DataGridViewTextBoxColumn.HeaderText = "Description2"
        Me.Description2DataGridViewTextBoxColumn.Name = "Description2DataGridViewTextBoxColumn"
        '
        'Description3DataGridViewTextBoxColumn
        '
        Me.Description3DataGridViewTextBoxColumn.DataPropertyName = "Description3"
        Me.Description3DataGridViewTextBoxColumn.HeaderText = "Description3"
        Me.Description3DataGridViewTextBoxColumn.Name = "Description3DataGridViewTextBoxColumn"
        '
        'Description4DataGridViewTextBoxColumn
        '
        Me.Description4DataGridViewTextBoxColumn.DataPropertyName = "Description4"
        Me.Description4DataGridViewTextBoxColumn.HeaderText = "Description4"
        Me.Description4DataGridViewTextBoxColumn.Name = "Description4DataGridViewTextBoxColumn"
        '
        'Description5DataGridViewTextBoxColumn
        '
        Me.Description5DataGridViewTextBoxColumn.DataPropertyName = "Description5"
        Me.Description5DataGridViewTextBoxColumn.HeaderText = "Description5"
        Me.Description5DataGridViewTextBoxColumn.Name = "Description5DataGridViewTextBoxColumn"
        '
        'Description6DataGridViewTextBoxColumn
        '
        Me.Description6DataGridViewTextBoxColumn.DataPropertyName = "Description6"
        Me.Description6DataGridViewTextBoxColumn.HeaderText = "Description6"
        Me.Description6DataGridViewTextBoxColumn.Name = "Description6DataGridViewTextBoxColumn"
        '
        'Description7DataGridViewTextBoxColumn
        '
        Me.Description7DataGridViewTextBoxColumn.DataPropertyName = "Description7"
        Me.Description7DataGridViewTextBoxColumn.HeaderText = "Description7"
        Me.Description7DataGridViewTextBoxColumn.Name = "Description7DataGridViewTextBoxColumn"
        '
        'Description8DataGridViewTextBoxColumn
        '
        Me.Description8DataGridViewTextBoxColumn.DataPropertyName = "Description8"
        Me.Description8DataGridViewTextBoxColumn.HeaderText = "Description8"
        Me.Description8DataGridViewTextBoxColumn.Name = "Description8DataGridViewTextBoxColumn"
        '
        'Description9DataGridViewTextBoxColumn
        '
        Me.Description9DataGridViewTextBoxColumn.DataPropertyName = "Description9"
        Me.Description9DataGridViewTextBoxColumn.HeaderText = "Description9"
        Me.Description9DataGridViewTextBoxColumn.Name = "Description9DataGridViewTextBoxColumn"
        '
        'Description10DataGridViewTextBoxColumn
        '
        Me.Description10DataGridViewTextBoxColumn.DataPropertyName = "Description10"
        Me.Description10DataGridViewTextBoxColumn.HeaderText = "Description10"
        Me.Description10DataGridViewTextBoxColumn.Name = "Description10DataGridViewTextBoxColumn"
        '
        'Description11DataGridViewTextBoxColumn
        '
        Me.Description11DataGridViewTextBoxColumn.DataPropertyName = "Description11"
        Me.Description11DataGridViewTextBoxColumn.HeaderText = "Description11"
        Me.Description11DataGridViewTextBoxColumn.Name = "Description11DataGridViewTextBoxColumn"
        '
        'Description12DataGridViewTextBoxColumn
        '
        Me.Description12DataGridViewTextBoxColumn.DataPropertyName = "Description12"
        Me.Description12DataGridViewTextBoxColumn.HeaderText = "Description12"
        Me.Description12DataGridViewTextBoxColumn.Name = "Description12DataGridViewTextBoxColumn"
        '
        'Description13DataGridViewTextBoxColumn
        '
        Me.Description13DataGridViewTextBoxColumn.DataPropertyName = "Description13"
        Me.Description13DataGridViewTextBoxColumn.HeaderText = "Description13"
        Me.Description13DataGridViewTextBoxColumn.Name = "Description13DataGridViewTextBoxColumn"
        '
        'Description14DataGridViewTextBoxColumn
        '
        Me.Description14DataGridViewTextBoxColumn.DataPropertyName = "Description14"
        Me.Description14DataGridViewTextBoxColumn.HeaderText = "Description14"
        Me.Description14DataGridViewTextBoxColumn.Name = "Description14DataGridViewTextBoxColumn"
        '
        'Description15DataGridViewTextBoxColumn
        '
        Me.Description15DataGridViewTextBoxColumn.DataPropertyName = "Description15"
        Me.Description15DataGridViewTextBoxColumn.HeaderText = "Description15"
        Me.Description15DataGridViewTextBoxColumn.Name = "Description15DataGridViewTextBoxColumn"
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CompanyDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.JobBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(97, 20)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 50
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView1.TabIndex = 32
        '
        'CompanyDataGridViewTextBoxColumn
        '
        Me.CompanyDataGridViewTextBoxColumn.DataPropertyName = "Company"
        Me.CompanyDataGridViewTextBoxColumn.HeaderText = "Company"
        Me.CompanyDataGridViewTextBoxColumn.MaxInputLength = 250
        Me.CompanyDataGridViewTextBoxColumn.Name = "CompanyDataGridViewTextBoxColumn"
        Me.CompanyDataGridViewTextBoxColumn.Width = 400
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "期間"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "ジョブタイトル"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "会社名"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView20)
        Me.TabPage2.Controls.Add(Me.DataGridView21)
        Me.TabPage2.Controls.Add(Me.DataGridView22)
        Me.TabPage2.Controls.Add(Me.DataGridView23)
        Me.TabPage2.Controls.Add(Me.DataGridView24)
        Me.TabPage2.Controls.Add(Me.DataGridView25)
        Me.TabPage2.Controls.Add(Me.DataGridView26)
        Me.TabPage2.Controls.Add(Me.DataGridView27)
        Me.TabPage2.Controls.Add(Me.DataGridView28)
        Me.TabPage2.Controls.Add(Me.DataGridView29)
        Me.TabPage2.Controls.Add(Me.DataGridView30)
        Me.TabPage2.Controls.Add(Me.DataGridView31)
        Me.TabPage2.Controls.Add(Me.DataGridView32)
        Me.TabPage2.Controls.Add(Me.DataGridView33)
        Me.TabPage2.Controls.Add(Me.DataGridView34)
        Me.TabPage2.Controls.Add(Me.DataGridView35)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.DataGridView36)
        Me.TabPage2.Controls.Add(Me.DataGridView37)
        Me.TabPage2.Controls.Add(Me.DataGridView38)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(910, 501)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "職歴2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView20
        '
        Me.DataGridView20.AutoGenerateColumns = False
        Me.DataGridView20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView20.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView20.ColumnHeadersVisible = False
        Me.DataGridView20.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.DataGridView20.DataSource = Me.JobBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView20.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView20.Location = New System.Drawing.Point(102, 469)
        Me.DataGridView20.Name = "DataGridView20"
        Me.DataGridView20.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView20.RowHeadersVisible = False
        Me.DataGridView20.RowHeadersWidth = 50
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView20.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView20.RowTemplate.Height = 21
        Me.DataGridView20.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView20.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView20.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView20.TabIndex = 77
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 300
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 900
        '
        'DataGridView21
        '
        Me.DataGridView21.AutoGenerateColumns = False
        Me.DataGridView21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView21.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView21.ColumnHeadersVisible = False
        Me.DataGridView21.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.DataGridView21.DataSource = Me.JobBindingSource
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView21.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView21.Location = New System.Drawing.Point(102, 445)
        Me.DataGridView21.Name = "DataGridView21"
        Me.DataGridView21.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView21.RowHeadersVisible = False
        Me.DataGridView21.RowHeadersWidth = 50
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView21.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView21.RowTemplate.Height = 21
        Me.DataGridView21.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView21.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView21.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView21.TabIndex = 76
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 900
        '
        'DataGridView22
        '
        Me.DataGridView22.AutoGenerateColumns = False
        Me.DataGridView22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView22.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView22.ColumnHeadersVisible = False
        Me.DataGridView22.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3})
        Me.DataGridView22.DataSource = Me.JobBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView22.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView22.Location = New System.Drawing.Point(102, 421)
        Me.DataGridView22.Name = "DataGridView22"
        Me.DataGridView22.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView22.RowHeadersVisible = False
        Me.DataGridView22.RowHeadersWidth = 50
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView22.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView22.RowTemplate.Height = 21
        Me.DataGridView22.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView22.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView22.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView22.TabIndex = 75
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 900
        '
        'DataGridView23
        '
        Me.DataGridView23.AutoGenerateColumns = False
        Me.DataGridView23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView23.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView23.ColumnHeadersVisible = False
        Me.DataGridView23.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4})
        Me.DataGridView23.DataSource = Me.JobBindingSource
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView23.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView23.Location = New System.Drawing.Point(102, 397)
        Me.DataGridView23.Name = "DataGridView23"
        Me.DataGridView23.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView23.RowHeadersVisible = False
        Me.DataGridView23.RowHeadersWidth = 50
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView23.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView23.RowTemplate.Height = 21
        Me.DataGridView23.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView23.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView23.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView23.TabIndex = 74
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 900
        '
        'DataGridView24
        '
        Me.DataGridView24.AutoGenerateColumns = False
        Me.DataGridView24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView24.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView24.ColumnHeadersVisible = False
        Me.DataGridView24.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5})
        Me.DataGridView24.DataSource = Me.JobBindingSource
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView24.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView24.Location = New System.Drawing.Point(102, 373)
        Me.DataGridView24.Name = "DataGridView24"
        Me.DataGridView24.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView24.RowHeadersVisible = False
        Me.DataGridView24.RowHeadersWidth = 50
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView24.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView24.RowTemplate.Height = 21
        Me.DataGridView24.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView24.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView24.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView24.TabIndex = 73
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 900
        '
        'DataGridView25
        '
        Me.DataGridView25.AutoGenerateColumns = False
        Me.DataGridView25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView25.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView25.ColumnHeadersVisible = False
        Me.DataGridView25.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6})
        Me.DataGridView25.DataSource = Me.JobBindingSource
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView25.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView25.Location = New System.Drawing.Point(102, 349)
        Me.DataGridView25.Name = "DataGridView25"
        Me.DataGridView25.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView25.RowHeadersVisible = False
        Me.DataGridView25.RowHeadersWidth = 50
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView25.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView25.RowTemplate.Height = 21
        Me.DataGridView25.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView25.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView25.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView25.TabIndex = 72
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 900
        '
        'DataGridView26
        '
        Me.DataGridView26.AutoGenerateColumns = False
        Me.DataGridView26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView26.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView26.ColumnHeadersVisible = False
        Me.DataGridView26.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7})
        Me.DataGridView26.DataSource = Me.JobBindingSource
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView26.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView26.Location = New System.Drawing.Point(102, 325)
        Me.DataGridView26.Name = "DataGridView26"
        Me.DataGridView26.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView26.RowHeadersVisible = False
        Me.DataGridView26.RowHeadersWidth = 50
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView26.RowsDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView26.RowTemplate.Height = 21
        Me.DataGridView26.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView26.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView26.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView26.TabIndex = 71
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 900
        '
        'DataGridView27
        '
        Me.DataGridView27.AutoGenerateColumns = False
        Me.DataGridView27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView27.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView27.ColumnHeadersVisible = False
        Me.DataGridView27.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9})
        Me.DataGridView27.DataSource = Me.JobBindingSource
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView27.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView27.Location = New System.Drawing.Point(102, 301)
        Me.DataGridView27.Name = "DataGridView27"
        Me.DataGridView27.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView27.RowHeadersVisible = False
        Me.DataGridView27.RowHeadersWidth = 50
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView27.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView27.RowTemplate.Height = 21
        Me.DataGridView27.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView27.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView27.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView27.TabIndex = 70
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn9.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 900
        '
        'DataGridView28
        '
        Me.DataGridView28.AutoGenerateColumns = False
        Me.DataGridView28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView28.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView28.ColumnHeadersVisible = False
        Me.DataGridView28.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10})
        Me.DataGridView28.DataSource = Me.JobBindingSource
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView28.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView28.Location = New System.Drawing.Point(102, 277)
        Me.DataGridView28.Name = "DataGridView28"
        Me.DataGridView28.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView28.RowHeadersVisible = False
        Me.DataGridView28.RowHeadersWidth = 50
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView28.RowsDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView28.RowTemplate.Height = 21
        Me.DataGridView28.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView28.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView28.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView28.TabIndex = 69
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn10.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 900
        '
        'DataGridView29
        '
        Me.DataGridView29.AutoGenerateColumns = False
        Me.DataGridView29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView29.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView29.ColumnHeadersVisible = False
        Me.DataGridView29.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11})
        Me.DataGridView29.DataSource = Me.JobBindingSource
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView29.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView29.Location = New System.Drawing.Point(102, 253)
        Me.DataGridView29.Name = "DataGridView29"
        Me.DataGridView29.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView29.RowHeadersVisible = False
        Me.DataGridView29.RowHeadersWidth = 50
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView29.RowsDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView29.RowTemplate.Height = 21
        Me.DataGridView29.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView29.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView29.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView29.TabIndex = 68
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn11.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 900
        '
        'DataGridView30
        '
        Me.DataGridView30.AutoGenerateColumns = False
        Me.DataGridView30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView30.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView30.ColumnHeadersVisible = False
        Me.DataGridView30.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12})
        Me.DataGridView30.DataSource = Me.JobBindingSource
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView30.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView30.Location = New System.Drawing.Point(102, 229)
        Me.DataGridView30.Name = "DataGridView30"
        Me.DataGridView30.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView30.RowHeadersVisible = False
        Me.DataGridView30.RowHeadersWidth = 50
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView30.RowsDefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridView30.RowTemplate.Height = 21
        Me.DataGridView30.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView30.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView30.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView30.TabIndex = 67
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn12.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 900
        '
        'DataGridView31
        '
        Me.DataGridView31.AutoGenerateColumns = False
        Me.DataGridView31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView31.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView31.ColumnHeadersVisible = False
        Me.DataGridView31.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13})
        Me.DataGridView31.DataSource = Me.JobBindingSource
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView31.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridView31.Location = New System.Drawing.Point(102, 205)
        Me.DataGridView31.Name = "DataGridView31"
        Me.DataGridView31.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView31.RowHeadersVisible = False
        Me.DataGridView31.RowHeadersWidth = 50
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView31.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridView31.RowTemplate.Height = 21
        Me.DataGridView31.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView31.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView31.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView31.TabIndex = 66
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn13.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn13.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 900
        '
        'DataGridView32
        '
        Me.DataGridView32.AutoGenerateColumns = False
        Me.DataGridView32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView32.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView32.ColumnHeadersVisible = False
        Me.DataGridView32.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14})
        Me.DataGridView32.DataSource = Me.JobBindingSource
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView32.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridView32.Location = New System.Drawing.Point(102, 181)
        Me.DataGridView32.Name = "DataGridView32"
        Me.DataGridView32.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView32.RowHeadersVisible = False
        Me.DataGridView32.RowHeadersWidth = 50
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView32.RowsDefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridView32.RowTemplate.Height = 21
        Me.DataGridView32.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView32.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView32.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView32.TabIndex = 65
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn14.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 900
        '
        'DataGridView33
        '
        Me.DataGridView33.AutoGenerateColumns = False
        Me.DataGridView33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView33.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView33.ColumnHeadersVisible = False
        Me.DataGridView33.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15})
        Me.DataGridView33.DataSource = Me.JobBindingSource
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView33.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridView33.Location = New System.Drawing.Point(102, 157)
        Me.DataGridView33.Name = "DataGridView33"
        Me.DataGridView33.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView33.RowHeadersVisible = False
        Me.DataGridView33.RowHeadersWidth = 50
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView33.RowsDefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridView33.RowTemplate.Height = 21
        Me.DataGridView33.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView33.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView33.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView33.TabIndex = 64
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn15.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 900
        '
        'DataGridView34
        '
        Me.DataGridView34.AutoGenerateColumns = False
        Me.DataGridView34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView34.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView34.ColumnHeadersVisible = False
        Me.DataGridView34.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16})
        Me.DataGridView34.DataSource = Me.JobBindingSource
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView34.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridView34.Location = New System.Drawing.Point(102, 133)
        Me.DataGridView34.Name = "DataGridView34"
        Me.DataGridView34.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView34.RowHeadersVisible = False
        Me.DataGridView34.RowHeadersWidth = 50
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView34.RowsDefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridView34.RowTemplate.Height = 21
        Me.DataGridView34.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView34.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView34.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView34.TabIndex = 63
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn16.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn16.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 900
        '
        'DataGridView35
        '
        Me.DataGridView35.AutoGenerateColumns = False
        Me.DataGridView35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView35.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView35.ColumnHeadersVisible = False
        Me.DataGridView35.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17})
        Me.DataGridView35.DataSource = Me.JobBindingSource
        Me.DataGridView35.Location = New System.Drawing.Point(306, 92)
        Me.DataGridView35.Name = "DataGridView35"
        Me.DataGridView35.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView35.RowHeadersVisible = False
        Me.DataGridView35.RowHeadersWidth = 50
        Me.DataGridView35.RowTemplate.Height = 21
        Me.DataGridView35.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView35.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView35.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView35.TabIndex = 62
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn17.HeaderText = "End"
        Me.DataGridViewTextBoxColumn17.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn17.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 150
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(262, 98)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(11, 12)
        Me.Label13.TabIndex = 61
        Me.Label13.Text = "-"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(112, 71)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 12)
        Me.Label14.TabIndex = 60
        Me.Label14.Text = "例: Sales Manager"
        '
        'DataGridView36
        '
        Me.DataGridView36.AutoGenerateColumns = False
        Me.DataGridView36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView36.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView36.ColumnHeadersVisible = False
        Me.DataGridView36.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18})
        Me.DataGridView36.DataSource = Me.JobBindingSource
        Me.DataGridView36.Location = New System.Drawing.Point(102, 92)
        Me.DataGridView36.Name = "DataGridView36"
        Me.DataGridView36.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView36.RowHeadersVisible = False
        Me.DataGridView36.RowHeadersWidth = 50
        Me.DataGridView36.RowTemplate.Height = 21
        Me.DataGridView36.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView36.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView36.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView36.TabIndex = 59
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn18.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn18.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 150
        '
        'DataGridView37
        '
        Me.DataGridView37.AutoGenerateColumns = False
        Me.DataGridView37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView37.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView37.ColumnHeadersVisible = False
        Me.DataGridView37.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40})
        Me.DataGridView37.DataSource = Me.JobBindingSource
        Me.DataGridView37.Location = New System.Drawing.Point(102, 50)
        Me.DataGridView37.Name = "DataGridView37"
        Me.DataGridView37.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView37.RowHeadersVisible = False
        Me.DataGridView37.RowHeadersWidth = 50
        Me.DataGridView37.RowTemplate.Height = 21
        Me.DataGridView37.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView37.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView37.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView37.TabIndex = 58
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn19.MaxInputLength = 150
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 400
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn20.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn22.HeaderText = "End"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
    End Sub
End Class
