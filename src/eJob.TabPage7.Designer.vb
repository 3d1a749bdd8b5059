Partial Class eJob
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.DataGridView116.DataSource = Me.JobBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView116.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView116.Location = New System.Drawing.Point(102, 442)
        Me.DataGridView116.Name = "DataGridView116"
        Me.DataGridView116.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView116.RowHeadersVisible = False
        Me.DataGridView116.RowHeadersWidth = 50
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView116.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView116.RowTemplate.Height = 21
        Me.DataGridView116.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView116.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView116.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView116.TabIndex = 76
        '
        'DataGridViewTextBoxColumn207
        '
        Me.DataGridViewTextBoxColumn207.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn207.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn207.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn207.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn207.Name = "DataGridViewTextBoxColumn207"
        Me.DataGridViewTextBoxColumn207.Width = 900
        '
        'DataGridView117
        '
        Me.DataGridView117.AutoGenerateColumns = False
        Me.DataGridView117.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView117.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView117.ColumnHeadersVisible = False
        Me.DataGridView117.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn208})
        Me.DataGridView117.DataSource = Me.JobBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView117.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView117.Location = New System.Drawing.Point(102, 418)
        Me.DataGridView117.Name = "DataGridView117"
        Me.DataGridView117.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView117.RowHeadersVisible = False
        Me.DataGridView117.RowHeadersWidth = 50
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView117.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView117.RowTemplate.Height = 21
        Me.DataGridView117.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView117.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView117.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView117.TabIndex = 75
        'DataGridViewTextBoxColumn208
        '
        Me.DataGridViewTextBoxColumn208.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn208.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn208.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn208.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn208.Name = "DataGridViewTextBoxColumn208"
        Me.DataGridViewTextBoxColumn208.Width = 900
        '
        'DataGridView118
        '
        Me.DataGridView118.AutoGenerateColumns = False
        Me.DataGridView118.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView118.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView118.ColumnHeadersVisible = False
        Me.DataGridView118.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn209})
        Me.DataGridView118.DataSource = Me.JobBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView118.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView118.Location = New System.Drawing.Point(102, 394)
        Me.DataGridView118.Name = "DataGridView118"
        Me.DataGridView118.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView118.RowHeadersVisible = False
        Me.DataGridView118.RowHeadersWidth = 50
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView118.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView118.RowTemplate.Height = 21
        Me.DataGridView118.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView118.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView118.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView118.TabIndex = 74
        'DataGridViewTextBoxColumn209
        '
        Me.DataGridViewTextBoxColumn209.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn209.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn209.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn209.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn209.Name = "DataGridViewTextBoxColumn209"
        Me.DataGridViewTextBoxColumn209.Width = 900
        '
        'DataGridView119
        '
        Me.DataGridView119.AutoGenerateColumns = False
        Me.DataGridView119.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView119.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView119.ColumnHeadersVisible = False
        Me.DataGridView119.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn210})
        Me.DataGridView119.DataSource = Me.JobBindingSource
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView119.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView119.Location = New System.Drawing.Point(102, 370)
        Me.DataGridView119.Name = "DataGridView119"
        Me.DataGridView119.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView119.RowHeadersVisible = False
        Me.DataGridView119.RowHeadersWidth = 50
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView119.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView119.RowTemplate.Height = 21
        Me.DataGridView119.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView119.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView119.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView119.TabIndex = 73
        'DataGridViewTextBoxColumn210
        '
        Me.DataGridViewTextBoxColumn210.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn210.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn210.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn210.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn210.Name = "DataGridViewTextBoxColumn210"
        Me.DataGridViewTextBoxColumn210.Width = 900
        '
        'DataGridView120
        '
        Me.DataGridView120.AutoGenerateColumns = False
        Me.DataGridView120.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView120.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView120.ColumnHeadersVisible = False
        Me.DataGridView120.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn211})
        Me.DataGridView120.DataSource = Me.JobBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView120.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView120.Location = New System.Drawing.Point(102, 346)
        Me.DataGridView120.Name = "DataGridView120"
        Me.DataGridView120.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView120.RowHeadersVisible = False
        Me.DataGridView120.RowHeadersWidth = 50
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView120.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView120.RowTemplate.Height = 21
        Me.DataGridView120.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView120.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView120.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView120.TabIndex = 72
        'DataGridViewTextBoxColumn211
        '
        Me.DataGridViewTextBoxColumn211.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn211.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn211.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn211.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn211.Name = "DataGridViewTextBoxColumn211"
        Me.DataGridViewTextBoxColumn211.Width = 900
        '
        'DataGridView121
        '
        Me.DataGridView121.AutoGenerateColumns = False
        Me.DataGridView121.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView121.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView121.ColumnHeadersVisible = False
        Me.DataGridView121.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn212})
        Me.DataGridView121.DataSource = Me.JobBindingSource
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView121.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView121.Location = New System.Drawing.Point(102, 322)
        Me.DataGridView121.Name = "DataGridView121"
        Me.DataGridView121.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView121.RowHeadersVisible = False
        Me.DataGridView121.RowHeadersWidth = 50
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView121.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView121.RowTemplate.Height = 21
        Me.DataGridView121.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView121.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView121.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView121.TabIndex = 71
        'DataGridViewTextBoxColumn212
        '
        Me.DataGridViewTextBoxColumn212.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn212.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn212.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn212.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn212.Name = "DataGridViewTextBoxColumn212"
        Me.DataGridViewTextBoxColumn212.Width = 900
        '
        'DataGridView122
        '
        Me.DataGridView122.AutoGenerateColumns = False
        Me.DataGridView122.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView122.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView122.ColumnHeadersVisible = False
        Me.DataGridView122.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn213})
        Me.DataGridView122.DataSource = Me.JobBindingSource
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView122.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView122.Location = New System.Drawing.Point(102, 298)
        Me.DataGridView122.Name = "DataGridView122"
        Me.DataGridView122.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView122.RowHeadersVisible = False
        Me.DataGridView122.RowHeadersWidth = 50
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView122.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView122.RowTemplate.Height = 21
        Me.DataGridView122.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView122.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView122.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView122.TabIndex = 70
        'DataGridViewTextBoxColumn213
        '
        Me.DataGridViewTextBoxColumn213.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn213.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn213.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn213.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn213.Name = "DataGridViewTextBoxColumn213"
        Me.DataGridViewTextBoxColumn213.Width = 900
        '
        'DataGridView123
        '
        Me.DataGridView123.AutoGenerateColumns = False
        Me.DataGridView123.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView123.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView123.ColumnHeadersVisible = False
        Me.DataGridView123.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn214})
        Me.DataGridView123.DataSource = Me.JobBindingSource
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView123.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView123.Location = New System.Drawing.Point(102, 274)
        Me.DataGridView123.Name = "DataGridView123"
        Me.DataGridView123.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView123.RowHeadersVisible = False
        Me.DataGridView123.RowHeadersWidth = 50
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView123.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView123.RowTemplate.Height = 21
        Me.DataGridView123.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView123.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView123.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView123.TabIndex = 69
        'DataGridViewTextBoxColumn214
        '
        Me.DataGridViewTextBoxColumn214.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn214.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn214.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn214.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn214.Name = "DataGridViewTextBoxColumn214"
        Me.DataGridViewTextBoxColumn214.Width = 900
        '
        'DataGridView124
        '
        Me.DataGridView124.AutoGenerateColumns = False
        Me.DataGridView124.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView124.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView124.ColumnHeadersVisible = False
        Me.DataGridView124.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn215})
        Me.DataGridView124.DataSource = Me.JobBindingSource
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView124.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView124.Location = New System.Drawing.Point(102, 250)
        Me.DataGridView124.Name = "DataGridView124"
        Me.DataGridView124.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView124.RowHeadersVisible = False
        Me.DataGridView124.RowHeadersWidth = 50
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView124.RowsDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView124.RowTemplate.Height = 21
        Me.DataGridView124.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView124.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView124.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView124.TabIndex = 68
        'DataGridViewTextBoxColumn215
        '
        Me.DataGridViewTextBoxColumn215.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn215.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn215.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn215.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn215.Name = "DataGridViewTextBoxColumn215"
        Me.DataGridViewTextBoxColumn215.Width = 900
        '
        'DataGridView125
        '
        Me.DataGridView125.AutoGenerateColumns = False
        Me.DataGridView125.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView125.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView125.ColumnHeadersVisible = False
        Me.DataGridView125.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn216})
        Me.DataGridView125.DataSource = Me.JobBindingSource
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView125.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView125.Location = New System.Drawing.Point(102, 226)
        Me.DataGridView125.Name = "DataGridView125"
        Me.DataGridView125.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView125.RowHeadersVisible = False
        Me.DataGridView125.RowHeadersWidth = 50
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView125.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView125.RowTemplate.Height = 21
        Me.DataGridView125.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView125.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView125.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView125.TabIndex = 67
        'DataGridViewTextBoxColumn216
        '
        Me.DataGridViewTextBoxColumn216.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn216.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn216.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn216.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn216.Name = "DataGridViewTextBoxColumn216"
        Me.DataGridViewTextBoxColumn216.Width = 900
        '
        'DataGridView126
        '
        Me.DataGridView126.AutoGenerateColumns = False
        Me.DataGridView126.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView126.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView126.ColumnHeadersVisible = False
        Me.DataGridView126.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn217})
        Me.DataGridView126.DataSource = Me.JobBindingSource
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView126.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView126.Location = New System.Drawing.Point(102, 202)
        Me.DataGridView126.Name = "DataGridView126"
        Me.DataGridView126.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView126.RowHeadersVisible = False
        Me.DataGridView126.RowHeadersWidth = 50
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView126.RowsDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView126.RowTemplate.Height = 21
        Me.DataGridView126.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView126.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView126.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView126.TabIndex = 66
        'DataGridViewTextBoxColumn217
        '
        Me.DataGridViewTextBoxColumn217.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn217.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn217.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn217.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn217.Name = "DataGridViewTextBoxColumn217"
        Me.DataGridViewTextBoxColumn217.Width = 900
        '
        'DataGridView127
        '
        Me.DataGridView127.AutoGenerateColumns = False
        Me.DataGridView127.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView127.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView127.ColumnHeadersVisible = False
        Me.DataGridView127.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn218})
        Me.DataGridView127.DataSource = Me.JobBindingSource
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView127.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView127.Location = New System.Drawing.Point(102, 178)
        Me.DataGridView127.Name = "DataGridView127"
        Me.DataGridView127.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView127.RowHeadersVisible = False
        Me.DataGridView127.RowHeadersWidth = 50
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView127.RowsDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView127.RowTemplate.Height = 21
        Me.DataGridView127.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView127.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView127.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView127.TabIndex = 65
        'DataGridViewTextBoxColumn218
        '
        Me.DataGridViewTextBoxColumn218.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn218.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn218.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn218.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn218.Name = "DataGridViewTextBoxColumn218"
        Me.DataGridViewTextBoxColumn218.Width = 900
        '
        'DataGridView128
        '
        Me.DataGridView128.AutoGenerateColumns = False
        Me.DataGridView128.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView128.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView128.ColumnHeadersVisible = False
        Me.DataGridView128.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn219})
        Me.DataGridView128.DataSource = Me.JobBindingSource
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView128.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView128.Location = New System.Drawing.Point(102, 154)
        Me.DataGridView128.Name = "DataGridView128"
        Me.DataGridView128.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView128.RowHeadersVisible = False
        Me.DataGridView128.RowHeadersWidth = 50
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView128.RowsDefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridView128.RowTemplate.Height = 21
        Me.DataGridView128.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView128.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView128.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView128.TabIndex = 64
        'DataGridViewTextBoxColumn219
        '
        Me.DataGridViewTextBoxColumn219.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn219.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn219.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn219.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn219.Name = "DataGridViewTextBoxColumn219"
        Me.DataGridViewTextBoxColumn219.Width = 900
        '
        'DataGridView129
        '
        Me.DataGridView129.AutoGenerateColumns = False
        Me.DataGridView129.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView129.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView129.ColumnHeadersVisible = False
        Me.DataGridView129.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn220})
        Me.DataGridView129.DataSource = Me.JobBindingSource
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView129.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridView129.Location = New System.Drawing.Point(102, 130)
        Me.DataGridView129.Name = "DataGridView129"
        Me.DataGridView129.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView129.RowHeadersVisible = False
        Me.DataGridView129.RowHeadersWidth = 50
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView129.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridView129.RowTemplate.Height = 21
        Me.DataGridView129.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView129.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView129.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView129.TabIndex = 63
        'DataGridViewTextBoxColumn220
        '
        Me.DataGridViewTextBoxColumn220.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn220.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn220.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn220.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn220.Name = "DataGridViewTextBoxColumn220"
        Me.DataGridViewTextBoxColumn220.Width = 900
        '
        'DataGridView130
        '
        Me.DataGridView130.AutoGenerateColumns = False
        Me.DataGridView130.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView130.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView130.ColumnHeadersVisible = False
        Me.DataGridView130.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn221})
        Me.DataGridView130.DataSource = Me.JobBindingSource
        Me.DataGridView130.Location = New System.Drawing.Point(306, 89)
        Me.DataGridView130.Name = "DataGridView130"
        Me.DataGridView130.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView130.RowHeadersVisible = False
        Me.DataGridView130.RowHeadersWidth = 50
        Me.DataGridView130.RowTemplate.Height = 21
        Me.DataGridView130.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView130.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView130.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView130.TabIndex = 62
        'DataGridViewTextBoxColumn221
        '
        Me.DataGridViewTextBoxColumn221.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn221.HeaderText = "End"
        Me.DataGridViewTextBoxColumn221.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn221.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn221.Name = "DataGridViewTextBoxColumn221"
        Me.DataGridViewTextBoxColumn221.Width = 150
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(262, 95)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(11, 12)
        Me.Label23.TabIndex = 61
        Me.Label23.Text = "-"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(112, 68)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(98, 12)
        Me.Label24.TabIndex = 60
        Me.Label24.Text = "例: Sales Manager"
        '
        'DataGridView131
        '
        Me.DataGridView131.AutoGenerateColumns = False
        Me.DataGridView131.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView131.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView131.ColumnHeadersVisible = False
        Me.DataGridView131.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn222})
        Me.DataGridView131.DataSource = Me.JobBindingSource
        Me.DataGridView131.Location = New System.Drawing.Point(102, 89)
        Me.DataGridView131.Name = "DataGridView131"
        Me.DataGridView131.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView131.RowHeadersVisible = False
        Me.DataGridView131.RowHeadersWidth = 50
        Me.DataGridView131.RowTemplate.Height = 21
        Me.DataGridView131.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView131.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView131.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView131.TabIndex = 59
        'DataGridViewTextBoxColumn222
        '
        Me.DataGridViewTextBoxColumn222.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn222.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn222.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn222.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn222.Name = "DataGridViewTextBoxColumn222"
        Me.DataGridViewTextBoxColumn222.Width = 150
        '
        'DataGridView132
        '
        Me.DataGridView132.AutoGenerateColumns = False
        Me.DataGridView132.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView132.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView132.ColumnHeadersVisible = False
        Me.DataGridView132.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn223, Me.DataGridViewTextBoxColumn224, Me.DataGridViewTextBoxColumn225, Me.DataGridViewTextBoxColumn226, Me.DataGridViewTextBoxColumn227, Me.DataGridViewTextBoxColumn229, Me.DataGridViewTextBoxColumn230, Me.DataGridViewTextBoxColumn231, Me.DataGridViewTextBoxColumn232, Me.DataGridViewTextBoxColumn233, Me.DataGridViewTextBoxColumn234, Me.DataGridViewTextBoxColumn235, Me.DataGridViewTextBoxColumn236, Me.DataGridViewTextBoxColumn237, Me.DataGridViewTextBoxColumn238, Me.DataGridViewTextBoxColumn239, Me.DataGridViewTextBoxColumn240, Me.DataGridViewTextBoxColumn241, Me.DataGridViewTextBoxColumn242, Me.DataGridViewTextBoxColumn243, Me.DataGridViewTextBoxColumn244})
        Me.DataGridView132.DataSource = Me.JobBindingSource
        Me.DataGridView132.Location = New System.Drawing.Point(102, 47)
        Me.DataGridView132.Name = "DataGridView132"
        Me.DataGridView132.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView132.RowHeadersVisible = False
        Me.DataGridView132.RowHeadersWidth = 50
        Me.DataGridView132.RowTemplate.Height = 21
        Me.DataGridView132.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView132.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView132.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView132.TabIndex = 58
        'DataGridViewTextBoxColumn223
        '
        Me.DataGridViewTextBoxColumn223.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn223.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn223.MaxInputLength = 150
        Me.DataGridViewTextBoxColumn223.Name = "DataGridViewTextBoxColumn223"
        Me.DataGridViewTextBoxColumn223.Width = 400
        '
        'DataGridViewTextBoxColumn224
        '
        Me.DataGridViewTextBoxColumn224.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn224.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn224.Name = "DataGridViewTextBoxColumn224"
        '
        'DataGridViewTextBoxColumn225
        '
        Me.DataGridViewTextBoxColumn225.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn225.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn225.Name = "DataGridViewTextBoxColumn225"
        '
        'DataGridViewTextBoxColumn226
        '
        Me.DataGridViewTextBoxColumn226.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn226.HeaderText = "End"
        Me.DataGridViewTextBoxColumn226.Name = "DataGridViewTextBoxColumn226"
        '
        'DataGridViewTextBoxColumn227
        '
        Me.DataGridViewTextBoxColumn227.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn227.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn227.Name = "DataGridViewTextBoxColumn227"
        '
        'DataGridViewTextBoxColumn229
        '
        Me.DataGridViewTextBoxColumn229.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn229.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn229.Name = "DataGridViewTextBoxColumn229"
        '
        'DataGridViewTextBoxColumn230
        '
        Me.DataGridViewTextBoxColumn230.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn230.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn230.Name = "DataGridViewTextBoxColumn230"
        '
        'DataGridViewTextBoxColumn231
        '
        Me.DataGridViewTextBoxColumn231.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn231.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn231.Name = "DataGridViewTextBoxColumn231"
        '
        'DataGridViewTextBoxColumn232
        '
        Me.DataGridViewTextBoxColumn232.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn232.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn232.Name = "DataGridViewTextBoxColumn232"
        '
        'DataGridViewTextBoxColumn233
        '
        Me.DataGridViewTextBoxColumn233.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn233.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn233.Name = "DataGridViewTextBoxColumn233"
        '
        'DataGridViewTextBoxColumn234
        '
        Me.DataGridViewTextBoxColumn234.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn234.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn234.Name = "DataGridViewTextBoxColumn234"
        '
        'DataGridViewTextBoxColumn235
        '
        Me.DataGridViewTextBoxColumn235.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn235.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn235.Name = "DataGridViewTextBoxColumn235"
        '
        'DataGridViewTextBoxColumn236
        '
        Me.DataGridViewTextBoxColumn236.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn236.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn236.Name = "DataGridViewTextBoxColumn236"
        '
        'DataGridViewTextBoxColumn237
        '
        Me.DataGridViewTextBoxColumn237.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn237.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn237.Name = "DataGridViewTextBoxColumn237"
        '
        'DataGridViewTextBoxColumn238
        '
        Me.DataGridViewTextBoxColumn238.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn238.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn238.Name = "DataGridViewTextBoxColumn238"
        '
        'DataGridViewTextBoxColumn239
        '
        Me.DataGridViewTextBoxColumn239.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn239.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn239.Name = "DataGridViewTextBoxColumn239"
        '
        'DataGridViewTextBoxColumn240
        '
        Me.DataGridViewTextBoxColumn240.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn240.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn240.Name = "DataGridViewTextBoxColumn240"
        '
        'DataGridViewTextBoxColumn241
        '
        Me.DataGridViewTextBoxColumn241.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn241.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn241.Name = "DataGridViewTextBoxColumn241"
        '
        'DataGridViewTextBoxColumn242
        '
        Me.DataGridViewTextBoxColumn242.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn242.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn242.Name = "DataGridViewTextBoxColumn242"
        '
        'DataGridViewTextBoxColumn243
        '
        Me.DataGridViewTextBoxColumn243.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn243.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn243.Name = "DataGridViewTextBoxColumn243"
        '
        'DataGridViewTextBoxColumn244
        '
        Me.DataGridViewTextBoxColumn244.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn244.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn244.Name = "DataGridViewTextBoxColumn244"
        '
        'DataGridView133
        '
        Me.DataGridView133.AutoGenerateColumns = False
        Me.DataGridView133.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView133.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView133.ColumnHeadersVisible = False
        Me.DataGridView133.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn245})
        Me.DataGridView133.DataSource = Me.JobBindingSource
        Me.DataGridView133.Location = New System.Drawing.Point(102, 16)
        Me.DataGridView133.Name = "DataGridView133"
        Me.DataGridView133.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView133.RowHeadersVisible = False
        Me.DataGridView133.RowHeadersWidth = 50
        Me.DataGridView133.RowTemplate.Height = 21
        Me.DataGridView133.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView133.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView133.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView133.TabIndex = 57
        'DataGridViewTextBoxColumn245
        '
        Me.DataGridViewTextBoxColumn245.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn245.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn245.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn245.Name = "DataGridViewTextBoxColumn245"
        Me.DataGridViewTextBoxColumn245.Width = 400
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label56)
        Me.TabPage8.Controls.Add(Me.Label57)
        Me.TabPage8.Controls.Add(Me.Label58)
        Me.TabPage8.Controls.Add(Me.Label59)
        Me.TabPage8.Controls.Add(Me.Label60)
        Me.TabPage8.Controls.Add(Me.DataGridView134)
        Me.TabPage8.Controls.Add(Me.DataGridView135)
        Me.TabPage8.Controls.Add(Me.DataGridView136)
        Me.TabPage8.Controls.Add(Me.DataGridView137)
        Me.TabPage8.Controls.Add(Me.DataGridView138)
        Me.TabPage8.Controls.Add(Me.DataGridView139)
        Me.TabPage8.Controls.Add(Me.DataGridView140)
        Me.TabPage8.Controls.Add(Me.DataGridView141)
        Me.TabPage8.Controls.Add(Me.DataGridView142)
        Me.TabPage8.Controls.Add(Me.DataGridView143)
        Me.TabPage8.Controls.Add(Me.DataGridView144)
        Me.TabPage8.Controls.Add(Me.DataGridView145)
        Me.TabPage8.Controls.Add(Me.DataGridView146)
        Me.TabPage8.Controls.Add(Me.DataGridView147)
        Me.TabPage8.Controls.Add(Me.DataGridView148)
        Me.TabPage8.Controls.Add(Me.DataGridView149)
        Me.TabPage8.Controls.Add(Me.Label25)
        Me.TabPage8.Controls.Add(Me.Label26)
        Me.TabPage8.Controls.Add(Me.DataGridView150)
        Me.TabPage8.Controls.Add(Me.DataGridView151)
        Me.TabPage8.Controls.Add(Me.DataGridView152)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(910, 501)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "職歴8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(20, 152)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(79, 11)
        Me.Label56.TabIndex = 82
        Me.Label56.Text = "（各150字以内）"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(7, 137)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(53, 12)
        Me.Label57.TabIndex = 81
        Me.Label57.Text = "職務内容"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(7, 96)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(29, 12)
        Me.Label58.TabIndex = 80
        Me.Label58.Text = "期間"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(7, 54)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(65, 12)
        Me.Label59.TabIndex = 79
        Me.Label59.Text = "ジョブタイトル"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(6, 23)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(41, 12)
        Me.Label60.TabIndex = 78
        Me.Label60.Text = "会社名"
        '
        'DataGridView134
        '
        Me.DataGridView134.AutoGenerateColumns = False
        Me.DataGridView134.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView134.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView134.ColumnHeadersVisible = False
        Me.DataGridView134.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn246})
        Me.DataGridView134.DataSource = Me.JobBindingSource
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView134.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridView134.Location = New System.Drawing.Point(101, 467)
        Me.DataGridView134.Name = "DataGridView134"
        Me.DataGridView134.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView134.RowHeadersVisible = False
        Me.DataGridView134.RowHeadersWidth = 50
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView134.RowsDefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridView134.RowTemplate.Height = 21
        Me.DataGridView134.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView134.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView134.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView134.TabIndex = 77
        'DataGridViewTextBoxColumn246
        '
        Me.DataGridViewTextBoxColumn246.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn246.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn246.MaxInputLength = 300
        Me.DataGridViewTextBoxColumn246.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn246.Name = "DataGridViewTextBoxColumn246"
        Me.DataGridViewTextBoxColumn246.Width = 900
        '
        'DataGridView135
        '
        Me.DataGridView135.AutoGenerateColumns = False
        Me.DataGridView135.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView135.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView135.ColumnHeadersVisible = False
        Me.DataGridView135.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn247})
        Me.DataGridView135.DataSource = Me.JobBindingSource
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView135.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridView135.Location = New System.Drawing.Point(101, 443)
        Me.DataGridView135.Name = "DataGridView135"
        Me.DataGridView135.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView135.RowHeadersVisible = False
        Me.DataGridView135.RowHeadersWidth = 50
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView135.RowsDefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridView135.RowTemplate.Height = 21
        Me.DataGridView135.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView135.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView135.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView135.TabIndex = 76
        'DataGridViewTextBoxColumn247
        '
        Me.DataGridViewTextBoxColumn247.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn247.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn247.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn247.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn247.Name = "DataGridViewTextBoxColumn247"
        Me.DataGridViewTextBoxColumn247.Width = 900
        '
        'DataGridView136
        '
        Me.DataGridView136.AutoGenerateColumns = False
        Me.DataGridView136.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView136.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView136.ColumnHeadersVisible = False
    End Sub
End Class
