Partial Class eJob
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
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
        '
        'TabPage5
        '
        Me.TabPage5.Text = "職歴5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(20, 153)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(79, 11)
        Me.Label41.TabIndex = 82
        Me.Label41.Text = "（各150字以内）"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(7, 138)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(53, 12)
        Me.Label42.TabIndex = 81
        Me.Label42.Text = "職務内容"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(7, 97)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(29, 12)
        Me.Label43.TabIndex = 80
        Me.Label43.Text = "期間"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(7, 55)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(65, 12)
        Me.Label44.TabIndex = 79
        Me.Label44.Text = "ジョブタイトル"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 24)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(41, 12)
        Me.Label45.TabIndex = 78
        Me.Label45.Text = "会社名"
        '
        'DataGridView77
        '
        Me.DataGridView77.AutoGenerateColumns = False
        Me.DataGridView77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView77.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView77.ColumnHeadersVisible = False
        Me.DataGridView77.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn124})
        Me.DataGridView77.DataSource = Me.JobBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView77.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView77.Location = New System.Drawing.Point(99, 468)
        Me.DataGridView77.Name = "DataGridView77"
        Me.DataGridView77.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView77.RowHeadersVisible = False
        Me.DataGridView77.RowHeadersWidth = 50
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView77.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView77.RowTemplate.Height = 21
        Me.DataGridView77.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView77.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView77.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView77.TabIndex = 77
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn124.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn124.MaxInputLength = 300
        Me.DataGridViewTextBoxColumn124.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        Me.DataGridViewTextBoxColumn124.Width = 900
        '
        'DataGridView78
        '
        Me.DataGridView78.AutoGenerateColumns = False
        Me.DataGridView78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView78.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView78.ColumnHeadersVisible = False
        Me.DataGridView78.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn125})
        Me.DataGridView78.DataSource = Me.JobBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView78.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView78.Location = New System.Drawing.Point(99, 444)
        Me.DataGridView78.Name = "DataGridView78"
        Me.DataGridView78.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView78.RowHeadersVisible = False
        Me.DataGridView78.RowHeadersWidth = 50
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView78.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView78.RowTemplate.Height = 21
        Me.DataGridView78.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView78.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView78.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView78.TabIndex = 76
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn125.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn125.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn125.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        Me.DataGridViewTextBoxColumn125.Width = 900
        '
        'DataGridView79
        '
        Me.DataGridView79.AutoGenerateColumns = False
        Me.DataGridView79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView79.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView79.ColumnHeadersVisible = False
        Me.DataGridView79.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn126})
        Me.DataGridView79.DataSource = Me.JobBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView79.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView79.Location = New System.Drawing.Point(99, 420)
        Me.DataGridView79.Name = "DataGridView79"
        Me.DataGridView79.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView79.RowHeadersVisible = False
        Me.DataGridView79.RowHeadersWidth = 50
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView79.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView79.RowTemplate.Height = 21
        Me.DataGridView79.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView79.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView79.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView79.TabIndex = 75
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn126.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn126.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn126.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        Me.DataGridViewTextBoxColumn126.Width = 900
        '
        'DataGridView80
        '
        Me.DataGridView80.AutoGenerateColumns = False
        Me.DataGridView80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView80.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView80.ColumnHeadersVisible = False
        Me.DataGridView80.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn127})
        Me.DataGridView80.DataSource = Me.JobBindingSource
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView80.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView80.Location = New System.Drawing.Point(99, 396)
        Me.DataGridView80.Name = "DataGridView80"
        Me.DataGridView80.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView80.RowHeadersVisible = False
        Me.DataGridView80.RowHeadersWidth = 50
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView80.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView80.RowTemplate.Height = 21
        Me.DataGridView80.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView80.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView80.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView80.TabIndex = 74
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn127.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn127.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn127.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        Me.DataGridViewTextBoxColumn127.Width = 900
        '
        'DataGridView81
        '
        Me.DataGridView81.AutoGenerateColumns = False
        Me.DataGridView81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView81.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView81.ColumnHeadersVisible = False
        Me.DataGridView81.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn128})
        Me.DataGridView81.DataSource = Me.JobBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView81.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView81.Location = New System.Drawing.Point(99, 372)
        Me.DataGridView81.Name = "DataGridView81"
        Me.DataGridView81.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView81.RowHeadersVisible = False
        Me.DataGridView81.RowHeadersWidth = 50
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView81.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView81.RowTemplate.Height = 21
        Me.DataGridView81.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView81.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView81.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView81.TabIndex = 73
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn128.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn128.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn128.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        Me.DataGridViewTextBoxColumn128.Width = 900
        '
        'DataGridView82
        '
        Me.DataGridView82.AutoGenerateColumns = False
        Me.DataGridView82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView82.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView82.ColumnHeadersVisible = False
        Me.DataGridView82.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn129})
        Me.DataGridView82.DataSource = Me.JobBindingSource
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView82.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView82.Location = New System.Drawing.Point(99, 348)
        Me.DataGridView82.Name = "DataGridView82"
        Me.DataGridView82.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView82.RowHeadersVisible = False
        Me.DataGridView82.RowHeadersWidth = 50
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView82.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView82.RowTemplate.Height = 21
        Me.DataGridView82.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView82.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView82.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView82.TabIndex = 72
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn129.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn129.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn129.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        Me.DataGridViewTextBoxColumn129.Width = 900
        '
        'DataGridView83
        '
        Me.DataGridView83.AutoGenerateColumns = False
        Me.DataGridView83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView83.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView83.ColumnHeadersVisible = False
        Me.DataGridView83.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn130})
        Me.DataGridView83.DataSource = Me.JobBindingSource
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView83.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView83.Location = New System.Drawing.Point(99, 324)
        Me.DataGridView83.Name = "DataGridView83"
        Me.DataGridView83.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView83.RowHeadersVisible = False
        Me.DataGridView83.RowHeadersWidth = 50
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView83.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView83.RowTemplate.Height = 21
        Me.DataGridView83.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView83.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView83.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView83.TabIndex = 71
        '
        'DataGridViewTextBoxColumn130
        '
        Me.DataGridViewTextBoxColumn130.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn130.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn130.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn130.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        Me.DataGridViewTextBoxColumn130.Width = 900
        '
        'DataGridView84
        '
        Me.DataGridView84.AutoGenerateColumns = False
        Me.DataGridView84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView84.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView84.ColumnHeadersVisible = False
        Me.DataGridView84.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn131})
        Me.DataGridView84.DataSource = Me.JobBindingSource
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView84.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView84.Location = New System.Drawing.Point(99, 300)
        Me.DataGridView84.Name = "DataGridView84"
        Me.DataGridView84.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView84.RowHeadersVisible = False
        Me.DataGridView84.RowHeadersWidth = 50
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView84.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView84.RowTemplate.Height = 21
        Me.DataGridView84.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView84.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView84.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView84.TabIndex = 70
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn131.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn131.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn131.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        Me.DataGridViewTextBoxColumn131.Width = 900
        '
        'DataGridView85
        '
        Me.DataGridView85.AutoGenerateColumns = False
        Me.DataGridView85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView85.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView85.ColumnHeadersVisible = False
        Me.DataGridView85.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn132})
        Me.DataGridView85.DataSource = Me.JobBindingSource
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView85.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView85.Location = New System.Drawing.Point(99, 276)
        Me.DataGridView85.Name = "DataGridView85"
        Me.DataGridView85.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView85.RowHeadersVisible = False
        Me.DataGridView85.RowHeadersWidth = 50
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView85.RowsDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView85.RowTemplate.Height = 21
        Me.DataGridView85.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView85.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView85.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView85.TabIndex = 69
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn132.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn132.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn132.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        Me.DataGridViewTextBoxColumn132.Width = 900
        '
        'DataGridView86
        '
        Me.DataGridView86.AutoGenerateColumns = False
        Me.DataGridView86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView86.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView86.ColumnHeadersVisible = False
        Me.DataGridView86.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn133})
        Me.DataGridView86.DataSource = Me.JobBindingSource
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView86.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView86.Location = New System.Drawing.Point(99, 252)
        Me.DataGridView86.Name = "DataGridView86"
        Me.DataGridView86.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView86.RowHeadersVisible = False
        Me.DataGridView86.RowHeadersWidth = 50
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView86.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView86.RowTemplate.Height = 21
        Me.DataGridView86.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView86.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView86.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView86.TabIndex = 68
        '
        'DataGridViewTextBoxColumn133
        '
        Me.DataGridViewTextBoxColumn133.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn133.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn133.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn133.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        Me.DataGridViewTextBoxColumn133.Width = 900
        '
        'DataGridView87
        '
        Me.DataGridView87.AutoGenerateColumns = False
        Me.DataGridView87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView87.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView87.ColumnHeadersVisible = False
        Me.DataGridView87.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn134})
        Me.DataGridView87.DataSource = Me.JobBindingSource
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView87.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView87.Location = New System.Drawing.Point(99, 228)
        Me.DataGridView87.Name = "DataGridView87"
        Me.DataGridView87.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView87.RowHeadersVisible = False
        Me.DataGridView87.RowHeadersWidth = 50
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView87.RowsDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView87.RowTemplate.Height = 21
        Me.DataGridView87.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView87.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView87.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView87.TabIndex = 67
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn134.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn134.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn134.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        Me.DataGridViewTextBoxColumn134.Width = 900
        '
        'DataGridView88
        '
        Me.DataGridView88.AutoGenerateColumns = False
        Me.DataGridView88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView88.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView88.ColumnHeadersVisible = False
        Me.DataGridView88.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn135})
        Me.DataGridView88.DataSource = Me.JobBindingSource
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView88.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView88.Location = New System.Drawing.Point(99, 204)
        Me.DataGridView88.Name = "DataGridView88"
        Me.DataGridView88.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView88.RowHeadersVisible = False
        Me.DataGridView88.RowHeadersWidth = 50
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView88.RowsDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView88.RowTemplate.Height = 21
        Me.DataGridView88.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView88.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView88.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView88.TabIndex = 66
        '
        'DataGridViewTextBoxColumn135
        '
        Me.DataGridViewTextBoxColumn135.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn135.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn135.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn135.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        Me.DataGridViewTextBoxColumn135.Width = 900
        '
        'DataGridView89
        '
        Me.DataGridView89.AutoGenerateColumns = False
        Me.DataGridView89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView89.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView89.ColumnHeadersVisible = False
        Me.DataGridView89.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn136})
        Me.DataGridView89.DataSource = Me.JobBindingSource
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView89.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView89.Location = New System.Drawing.Point(99, 180)
        Me.DataGridView89.Name = "DataGridView89"
        Me.DataGridView89.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView89.RowHeadersVisible = False
        Me.DataGridView89.RowHeadersWidth = 50
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView89.RowsDefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridView89.RowTemplate.Height = 21
        Me.DataGridView89.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView89.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView89.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView89.TabIndex = 65
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn136.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn136.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn136.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        Me.DataGridViewTextBoxColumn136.Width = 900
        '
        'DataGridView90
        '
        Me.DataGridView90.AutoGenerateColumns = False
        Me.DataGridView90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView90.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView90.ColumnHeadersVisible = False
        Me.DataGridView90.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn137})
        Me.DataGridView90.DataSource = Me.JobBindingSource
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView90.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridView90.Location = New System.Drawing.Point(99, 156)
        Me.DataGridView90.Name = "DataGridView90"
        Me.DataGridView90.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView90.RowHeadersVisible = False
        Me.DataGridView90.RowHeadersWidth = 50
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView90.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridView90.RowTemplate.Height = 21
        Me.DataGridView90.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView90.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView90.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView90.TabIndex = 64
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn137.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn137.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn137.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        Me.DataGridViewTextBoxColumn137.Width = 900
        '
        'DataGridView91
        '
        Me.DataGridView91.AutoGenerateColumns = False
        Me.DataGridView91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView91.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView91.ColumnHeadersVisible = False
        Me.DataGridView91.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn138})
        Me.DataGridView91.DataSource = Me.JobBindingSource
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView91.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridView91.Location = New System.Drawing.Point(99, 132)
        Me.DataGridView91.Name = "DataGridView91"
        Me.DataGridView91.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView91.RowHeadersVisible = False
        Me.DataGridView91.RowHeadersWidth = 50
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView91.RowsDefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridView91.RowTemplate.Height = 21
        Me.DataGridView91.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView91.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView91.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView91.TabIndex = 63
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn138.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn138.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn138.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        Me.DataGridViewTextBoxColumn138.Width = 900
        '
        'DataGridView92
        '
        Me.DataGridView92.AutoGenerateColumns = False
        Me.DataGridView92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView92.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView92.ColumnHeadersVisible = False
        Me.DataGridView92.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn139})
        Me.DataGridView92.DataSource = Me.JobBindingSource
        Me.DataGridView92.Location = New System.Drawing.Point(303, 91)
        Me.DataGridView92.Name = "DataGridView92"
        Me.DataGridView92.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView92.RowHeadersVisible = False
        Me.DataGridView92.RowHeadersWidth = 50
        Me.DataGridView92.RowTemplate.Height = 21
        Me.DataGridView92.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView92.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView92.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView92.TabIndex = 62
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn139.HeaderText = "End"
        Me.DataGridViewTextBoxColumn139.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn139.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        Me.DataGridViewTextBoxColumn139.Width = 150
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(259, 97)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(11, 12)
        Me.Label19.TabIndex = 61
        Me.Label19.Text = "-"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(109, 70)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(98, 12)
        Me.Label20.TabIndex = 60
        Me.Label20.Text = "例: Sales Manager"
        '
        'DataGridView93
        '
        Me.DataGridView93.AutoGenerateColumns = False
        Me.DataGridView93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView93.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView93.ColumnHeadersVisible = False
        Me.DataGridView93.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn141})
        Me.DataGridView93.DataSource = Me.JobBindingSource
        Me.DataGridView93.Location = New System.Drawing.Point(99, 91)
        Me.DataGridView93.Name = "DataGridView93"
        Me.DataGridView93.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView93.RowHeadersVisible = False
        Me.DataGridView93.RowHeadersWidth = 50
        Me.DataGridView93.RowTemplate.Height = 21
        Me.DataGridView93.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView93.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView93.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView93.TabIndex = 59
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn141.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn141.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn141.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        Me.DataGridViewTextBoxColumn141.Width = 150
        '
        'DataGridView94
        '
        Me.DataGridView94.AutoGenerateColumns = False
        Me.DataGridView94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView94.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView94.ColumnHeadersVisible = False
        Me.DataGridView94.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145, Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150, Me.DataGridViewTextBoxColumn151, Me.DataGridViewTextBoxColumn152, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154, Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn158, Me.DataGridViewTextBoxColumn159, Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn163})
        Me.DataGridView94.DataSource = Me.JobBindingSource
        Me.DataGridView94.Location = New System.Drawing.Point(99, 49)
        Me.DataGridView94.Name = "DataGridView94"
        Me.DataGridView94.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView94.RowHeadersVisible = False
        Me.DataGridView94.RowHeadersWidth = 50
        Me.DataGridView94.RowTemplate.Height = 21
        Me.DataGridView94.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView94.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView94.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView94.TabIndex = 58
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn142.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn142.MaxInputLength = 150
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        Me.DataGridViewTextBoxColumn142.Width = 400
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn143.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn144.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        '
        'DataGridViewTextBoxColumn145
        '
        Me.DataGridViewTextBoxColumn145.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn145.HeaderText = "End"
        Me.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn146.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn147.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn148.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn149.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn150.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        '
        'DataGridViewTextBoxColumn151
        '
        Me.DataGridViewTextBoxColumn151.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn151.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151"
        '
        'DataGridViewTextBoxColumn152
        '
        Me.DataGridViewTextBoxColumn152.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn152.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        '
        'DataGridViewTextBoxColumn153
        '
        Me.DataGridViewTextBoxColumn153.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn153.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        '
        'DataGridViewTextBoxColumn154
        '
        Me.DataGridViewTextBoxColumn154.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn154.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        '
        'DataGridViewTextBoxColumn155
        '
        Me.DataGridViewTextBoxColumn155.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn155.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn156.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn157.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        '
        'DataGridViewTextBoxColumn158
        '
        Me.DataGridViewTextBoxColumn158.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn158.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn159.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn160.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        '
        'DataGridViewTextBoxColumn161
        '
        Me.DataGridViewTextBoxColumn161.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn161.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn163.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        '
        'DataGridView95
        '
        Me.DataGridView95.AutoGenerateColumns = False
        Me.DataGridView95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView95.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView95.ColumnHeadersVisible = False
        Me.DataGridView95.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn164})
        Me.DataGridView95.DataSource = Me.JobBindingSource
        Me.DataGridView95.Location = New System.Drawing.Point(99, 18)
        Me.DataGridView95.Name = "DataGridView95"
        Me.DataGridView95.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView95.RowHeadersVisible = False
        Me.DataGridView95.RowHeadersWidth = 50
        Me.DataGridView95.RowTemplate.Height = 21
        Me.DataGridView95.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView95.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView95.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView95.TabIndex = 57
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn164.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn164.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        Me.DataGridViewTextBoxColumn164.Width = 400
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label46)
        Me.TabPage6.Controls.Add(Me.Label47)
        Me.TabPage6.Controls.Add(Me.Label48)
        Me.TabPage6.Controls.Add(Me.Label49)
        Me.TabPage6.Controls.Add(Me.Label50)
        Me.TabPage6.Controls.Add(Me.DataGridView96)
        Me.TabPage6.Controls.Add(Me.DataGridView97)
        Me.TabPage6.Controls.Add(Me.DataGridView98)
        Me.TabPage6.Controls.Add(Me.DataGridView99)
        Me.TabPage6.Controls.Add(Me.DataGridView100)
        Me.TabPage6.Controls.Add(Me.DataGridView101)
        Me.TabPage6.Controls.Add(Me.DataGridView102)
        Me.TabPage6.Controls.Add(Me.DataGridView103)
        Me.TabPage6.Controls.Add(Me.DataGridView104)
        Me.TabPage6.Controls.Add(Me.DataGridView105)
        Me.TabPage6.Controls.Add(Me.DataGridView106)
        Me.TabPage6.Controls.Add(Me.DataGridView107)
        Me.TabPage6.Controls.Add(Me.DataGridView108)
        Me.TabPage6.Controls.Add(Me.DataGridView109)
        Me.TabPage6.Controls.Add(Me.DataGridView110)
        Me.TabPage6.Controls.Add(Me.DataGridView111)
        Me.TabPage6.Controls.Add(Me.Label21)
        Me.TabPage6.Controls.Add(Me.Label22)
        Me.TabPage6.Controls.Add(Me.DataGridView112)
        Me.TabPage6.Controls.Add(Me.DataGridView113)
        Me.TabPage6.Controls.Add(Me.DataGridView114)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(910, 501)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "職歴6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(20, 152)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(79, 11)
        Me.Label46.TabIndex = 82
        Me.Label46.Text = "（各150字以内）"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(7, 137)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(53, 12)
        Me.Label47.TabIndex = 81
        Me.Label47.Text = "職務内容"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(7, 96)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(29, 12)
        Me.Label48.TabIndex = 80
        Me.Label48.Text = "期間"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(7, 54)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(65, 12)
        Me.Label49.TabIndex = 79
        Me.Label49.Text = "ジョブタイトル"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 23)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(41, 12)
        Me.Label50.TabIndex = 78
        Me.Label50.Text = "会社名"
        '
        'DataGridView96
        '
        Me.DataGridView96.AutoGenerateColumns = False
        Me.DataGridView96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView96.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView96.ColumnHeadersVisible = False
        Me.DataGridView96.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn165})
        Me.DataGridView96.DataSource = Me.JobBindingSource
    End Sub

End Class
