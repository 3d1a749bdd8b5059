Partial Class eJob
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle108 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle111 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle112 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle113 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle114 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle115 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle116 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eJob))
        Me.DataGridViewTextBoxColumn330.Width = 900
        Me.DataGridView176.AutoGenerateColumns = False
        Me.DataGridView176.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView176.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView176.ColumnHeadersVisible = False
        Me.DataGridView176.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn331})
        Me.DataGridView176.DataSource = Me.JobBindingSource
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle95.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle95.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle95.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle95.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle95.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle95.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView176.DefaultCellStyle = DataGridViewCellStyle95
        Me.DataGridView176.Location = New System.Drawing.Point(100, 372)
        Me.DataGridView176.Name = "DataGridView176"
        Me.DataGridView176.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView176.RowHeadersVisible = False
        Me.DataGridView176.RowHeadersWidth = 50
        DataGridViewCellStyle96.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView176.RowsDefaultCellStyle = DataGridViewCellStyle96
        Me.DataGridView176.RowTemplate.Height = 21
        Me.DataGridView176.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView176.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView176.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView176.TabIndex = 73
        '
        'DataGridViewTextBoxColumn331
        '
        Me.DataGridViewTextBoxColumn331.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn331.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn331.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn331.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn331.Name = "DataGridViewTextBoxColumn331"
        Me.DataGridViewTextBoxColumn331.Width = 900
        '
        'DataGridView177
        '
        Me.DataGridView177.AutoGenerateColumns = False
        Me.DataGridView177.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView177.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView177.ColumnHeadersVisible = False
        Me.DataGridView177.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn332})
        Me.DataGridView177.DataSource = Me.JobBindingSource
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle97.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle97.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle97.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle97.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle97.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle97.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView177.DefaultCellStyle = DataGridViewCellStyle97
        Me.DataGridView177.Location = New System.Drawing.Point(100, 348)
        Me.DataGridView177.Name = "DataGridView177"
        Me.DataGridView177.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView177.RowHeadersVisible = False
        Me.DataGridView177.RowHeadersWidth = 50
        DataGridViewCellStyle98.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView177.RowsDefaultCellStyle = DataGridViewCellStyle98
        Me.DataGridView177.RowTemplate.Height = 21
        Me.DataGridView177.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView177.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView177.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView177.TabIndex = 72
        '
        'DataGridViewTextBoxColumn332
        '
        Me.DataGridViewTextBoxColumn332.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn332.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn332.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn332.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn332.Name = "DataGridViewTextBoxColumn332"
        Me.DataGridViewTextBoxColumn332.Width = 900
        '
        'DataGridView178
        '
        Me.DataGridView178.AutoGenerateColumns = False
        Me.DataGridView178.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView178.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView178.ColumnHeadersVisible = False
        Me.DataGridView178.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn333})
        Me.DataGridView178.DataSource = Me.JobBindingSource
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle99.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle99.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle99.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle99.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle99.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle99.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView178.DefaultCellStyle = DataGridViewCellStyle99
        Me.DataGridView178.Location = New System.Drawing.Point(100, 324)
        Me.DataGridView178.Name = "DataGridView178"
        Me.DataGridView178.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView178.RowHeadersVisible = False
        Me.DataGridView178.RowHeadersWidth = 50
        DataGridViewCellStyle100.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView178.RowsDefaultCellStyle = DataGridViewCellStyle100
        Me.DataGridView178.RowTemplate.Height = 21
        Me.DataGridView178.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView178.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView178.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView178.TabIndex = 71
        '
        'DataGridViewTextBoxColumn333
        '
        Me.DataGridViewTextBoxColumn333.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn333.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn333.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn333.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn333.Name = "DataGridViewTextBoxColumn333"
        Me.DataGridViewTextBoxColumn333.Width = 900
        '
        'DataGridView179
        '
        Me.DataGridView179.AutoGenerateColumns = False
        Me.DataGridView179.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView179.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView179.ColumnHeadersVisible = False
        Me.DataGridView179.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn334})
        Me.DataGridView179.DataSource = Me.JobBindingSource
        DataGridViewCellStyle101.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle101.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle101.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle101.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle101.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle101.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView179.DefaultCellStyle = DataGridViewCellStyle101
        Me.DataGridView179.Location = New System.Drawing.Point(100, 300)
        Me.DataGridView179.Name = "DataGridView179"
        Me.DataGridView179.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView179.RowHeadersVisible = False
        Me.DataGridView179.RowHeadersWidth = 50
        DataGridViewCellStyle102.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView179.RowsDefaultCellStyle = DataGridViewCellStyle102
        Me.DataGridView179.RowTemplate.Height = 21
        Me.DataGridView179.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView179.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView179.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView179.TabIndex = 70
        '
        'DataGridViewTextBoxColumn334
        '
        Me.DataGridViewTextBoxColumn334.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn334.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn334.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn334.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn334.Name = "DataGridViewTextBoxColumn334"
        Me.DataGridViewTextBoxColumn334.Width = 900
        '
        'DataGridView180
        '
        Me.DataGridView180.AutoGenerateColumns = False
        Me.DataGridView180.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView180.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView180.ColumnHeadersVisible = False
        Me.DataGridView180.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn335})
        Me.DataGridView180.DataSource = Me.JobBindingSource
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle103.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle103.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle103.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle103.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle103.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle103.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView180.DefaultCellStyle = DataGridViewCellStyle103
        Me.DataGridView180.Location = New System.Drawing.Point(100, 276)
        Me.DataGridView180.Name = "DataGridView180"
        Me.DataGridView180.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView180.RowHeadersVisible = False
        Me.DataGridView180.RowHeadersWidth = 50
        DataGridViewCellStyle104.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView180.RowsDefaultCellStyle = DataGridViewCellStyle104
        Me.DataGridView180.RowTemplate.Height = 21
        Me.DataGridView180.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView180.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView180.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView180.TabIndex = 69
        '
        'DataGridViewTextBoxColumn335
        '
        Me.DataGridViewTextBoxColumn335.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn335.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn335.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn335.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn335.Name = "DataGridViewTextBoxColumn335"
        Me.DataGridViewTextBoxColumn335.Width = 900
        '
        'DataGridView181
        '
        Me.DataGridView181.AutoGenerateColumns = False
        Me.DataGridView181.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView181.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView181.ColumnHeadersVisible = False
        Me.DataGridView181.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn336})
        Me.DataGridView181.DataSource = Me.JobBindingSource
        DataGridViewCellStyle105.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle105.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle105.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle105.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle105.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle105.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle105.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView181.DefaultCellStyle = DataGridViewCellStyle105
        Me.DataGridView181.Location = New System.Drawing.Point(100, 252)
        Me.DataGridView181.Name = "DataGridView181"
        Me.DataGridView181.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView181.RowHeadersVisible = False
        Me.DataGridView181.RowHeadersWidth = 50
        DataGridViewCellStyle106.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView181.RowsDefaultCellStyle = DataGridViewCellStyle106
        Me.DataGridView181.RowTemplate.Height = 21
        Me.DataGridView181.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView181.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView181.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView181.TabIndex = 68
        '
        'DataGridViewTextBoxColumn336
        '
        Me.DataGridViewTextBoxColumn336.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn336.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn336.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn336.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn336.Name = "DataGridViewTextBoxColumn336"
        Me.DataGridViewTextBoxColumn336.Width = 900
        '
        'DataGridView182
        '
        Me.DataGridView182.AutoGenerateColumns = False
        Me.DataGridView182.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView182.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView182.ColumnHeadersVisible = False
        Me.DataGridView182.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn337})
        Me.DataGridView182.DataSource = Me.JobBindingSource
        DataGridViewCellStyle107.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle107.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle107.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle107.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle107.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle107.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle107.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView182.DefaultCellStyle = DataGridViewCellStyle107
        Me.DataGridView182.Location = New System.Drawing.Point(100, 228)
        Me.DataGridView182.Name = "DataGridView182"
        Me.DataGridView182.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView182.RowHeadersVisible = False
        Me.DataGridView182.RowHeadersWidth = 50
        DataGridViewCellStyle108.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView182.RowsDefaultCellStyle = DataGridViewCellStyle108
        Me.DataGridView182.RowTemplate.Height = 21
        Me.DataGridView182.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView182.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView182.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView182.TabIndex = 67
        '
        'DataGridViewTextBoxColumn337
        '
        Me.DataGridViewTextBoxColumn337.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn337.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn337.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn337.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn337.Name = "DataGridViewTextBoxColumn337"
        Me.DataGridViewTextBoxColumn337.Width = 900
        '
        'DataGridView183
        '
        Me.DataGridView183.AutoGenerateColumns = False
        Me.DataGridView183.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView183.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView183.ColumnHeadersVisible = False
        Me.DataGridView183.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn338})
        Me.DataGridView183.DataSource = Me.JobBindingSource
        DataGridViewCellStyle109.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle109.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle109.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle109.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle109.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle109.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle109.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView183.DefaultCellStyle = DataGridViewCellStyle109
        Me.DataGridView183.Location = New System.Drawing.Point(100, 204)
        Me.DataGridView183.Name = "DataGridView183"
        Me.DataGridView183.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView183.RowHeadersVisible = False
        Me.DataGridView183.RowHeadersWidth = 50
        DataGridViewCellStyle110.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView183.RowsDefaultCellStyle = DataGridViewCellStyle110
        Me.DataGridView183.RowTemplate.Height = 21
        Me.DataGridView183.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView183.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView183.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView183.TabIndex = 66
        '
        'DataGridViewTextBoxColumn338
        '
        Me.DataGridViewTextBoxColumn338.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn338.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn338.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn338.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn338.Name = "DataGridViewTextBoxColumn338"
        Me.DataGridViewTextBoxColumn338.Width = 900
        '
        'DataGridView184
        '
        Me.DataGridView184.AutoGenerateColumns = False
        Me.DataGridView184.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView184.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView184.ColumnHeadersVisible = False
        Me.DataGridView184.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn339})
        Me.DataGridView184.DataSource = Me.JobBindingSource
        DataGridViewCellStyle111.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle111.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle111.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle111.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle111.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle111.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle111.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView184.DefaultCellStyle = DataGridViewCellStyle111
        Me.DataGridView184.Location = New System.Drawing.Point(100, 180)
        Me.DataGridView184.Name = "DataGridView184"
        Me.DataGridView184.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView184.RowHeadersVisible = False
        Me.DataGridView184.RowHeadersWidth = 50
        DataGridViewCellStyle112.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView184.RowsDefaultCellStyle = DataGridViewCellStyle112
        Me.DataGridView184.RowTemplate.Height = 21
        Me.DataGridView184.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView184.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView184.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView184.TabIndex = 65
        '
        'DataGridViewTextBoxColumn339
        '
        Me.DataGridViewTextBoxColumn339.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn339.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn339.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn339.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn339.Name = "DataGridViewTextBoxColumn339"
        Me.DataGridViewTextBoxColumn339.Width = 900
        '
        'DataGridView185
        '
        Me.DataGridView185.AutoGenerateColumns = False
        Me.DataGridView185.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView185.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView185.ColumnHeadersVisible = False
        Me.DataGridView185.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn340})
        Me.DataGridView185.DataSource = Me.JobBindingSource
        DataGridViewCellStyle113.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle113.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle113.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle113.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle113.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle113.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle113.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView185.DefaultCellStyle = DataGridViewCellStyle113
        Me.DataGridView185.Location = New System.Drawing.Point(100, 156)
        Me.DataGridView185.Name = "DataGridView185"
        Me.DataGridView185.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView185.RowHeadersVisible = False
        Me.DataGridView185.RowHeadersWidth = 50
        DataGridViewCellStyle114.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView185.RowsDefaultCellStyle = DataGridViewCellStyle114
        Me.DataGridView185.RowTemplate.Height = 21
        Me.DataGridView185.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView185.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView185.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView185.TabIndex = 64
        '
        'DataGridViewTextBoxColumn340
        '
        Me.DataGridViewTextBoxColumn340.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn340.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn340.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn340.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn340.Name = "DataGridViewTextBoxColumn340"
        Me.DataGridViewTextBoxColumn340.Width = 900
        '
        'DataGridView186
        '
        Me.DataGridView186.AutoGenerateColumns = False
        Me.DataGridView186.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView186.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView186.ColumnHeadersVisible = False
        Me.DataGridView186.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn341})
        Me.DataGridView186.DataSource = Me.JobBindingSource
        DataGridViewCellStyle115.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle115.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle115.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle115.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle115.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle115.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle115.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView186.DefaultCellStyle = DataGridViewCellStyle115
        Me.DataGridView186.Location = New System.Drawing.Point(100, 132)
        Me.DataGridView186.Name = "DataGridView186"
        Me.DataGridView186.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView186.RowHeadersVisible = False
        Me.DataGridView186.RowHeadersWidth = 50
        DataGridViewCellStyle116.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView186.RowsDefaultCellStyle = DataGridViewCellStyle116
        Me.DataGridView186.RowTemplate.Height = 21
        Me.DataGridView186.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView186.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView186.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView186.TabIndex = 63
        '
        'DataGridViewTextBoxColumn341
        '
        Me.DataGridViewTextBoxColumn341.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn341.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn341.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn341.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn341.Name = "DataGridViewTextBoxColumn341"
        Me.DataGridViewTextBoxColumn341.Width = 900
        '
        'DataGridView187
        '
        Me.DataGridView187.AutoGenerateColumns = False
        Me.DataGridView187.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView187.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView187.ColumnHeadersVisible = False
        Me.DataGridView187.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn342})
        Me.DataGridView187.DataSource = Me.JobBindingSource
        Me.DataGridView187.Location = New System.Drawing.Point(304, 91)
        Me.DataGridView187.Name = "DataGridView187"
        Me.DataGridView187.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView187.RowHeadersVisible = False
        Me.DataGridView187.RowHeadersWidth = 50
        Me.DataGridView187.RowTemplate.Height = 21
        Me.DataGridView187.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView187.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView187.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView187.TabIndex = 62
        '
        'DataGridViewTextBoxColumn342
        '
        Me.DataGridViewTextBoxColumn342.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn342.HeaderText = "End"
        Me.DataGridViewTextBoxColumn342.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn342.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn342.Name = "DataGridViewTextBoxColumn342"
        Me.DataGridViewTextBoxColumn342.Width = 150
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(260, 97)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(11, 12)
        Me.Label29.TabIndex = 61
        Me.Label29.Text = "-"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(110, 70)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(98, 12)
        Me.Label30.TabIndex = 60
        Me.Label30.Text = "例: Sales Manager"
        '
        'DataGridView188
        '
        Me.DataGridView188.AutoGenerateColumns = False
        Me.DataGridView188.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView188.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView188.ColumnHeadersVisible = False
        Me.DataGridView188.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn343})
        Me.DataGridView188.DataSource = Me.JobBindingSource
        Me.DataGridView188.Location = New System.Drawing.Point(100, 91)
        Me.DataGridView188.Name = "DataGridView188"
        Me.DataGridView188.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView188.RowHeadersVisible = False
        Me.DataGridView188.RowHeadersWidth = 50
        Me.DataGridView188.RowTemplate.Height = 21
        Me.DataGridView188.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView188.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView188.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView188.TabIndex = 59
        '
        'DataGridViewTextBoxColumn343
        '
        Me.DataGridViewTextBoxColumn343.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn343.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn343.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn343.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn343.Name = "DataGridViewTextBoxColumn343"
        Me.DataGridViewTextBoxColumn343.Width = 150
        '
        'DataGridView189
        '
        Me.DataGridView189.AutoGenerateColumns = False
        Me.DataGridView189.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView189.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView189.ColumnHeadersVisible = False
        Me.DataGridView189.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn344, Me.DataGridViewTextBoxColumn345, Me.DataGridViewTextBoxColumn346, Me.DataGridViewTextBoxColumn347, Me.DataGridViewTextBoxColumn348, Me.DataGridViewTextBoxColumn349, Me.DataGridViewTextBoxColumn350, Me.DataGridViewTextBoxColumn351, Me.DataGridViewTextBoxColumn352, Me.DataGridViewTextBoxColumn353, Me.DataGridViewTextBoxColumn354, Me.DataGridViewTextBoxColumn355, Me.DataGridViewTextBoxColumn356, Me.DataGridViewTextBoxColumn357, Me.DataGridViewTextBoxColumn358, Me.DataGridViewTextBoxColumn359, Me.DataGridViewTextBoxColumn360, Me.DataGridViewTextBoxColumn361, Me.DataGridViewTextBoxColumn362, Me.DataGridViewTextBoxColumn363, Me.DataGridViewTextBoxColumn364})
        Me.DataGridView189.DataSource = Me.JobBindingSource
        Me.DataGridView189.Location = New System.Drawing.Point(100, 49)
        Me.DataGridView189.Name = "DataGridView189"
        Me.DataGridView189.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView189.RowHeadersVisible = False
        Me.DataGridView189.RowHeadersWidth = 50
        Me.DataGridView189.RowTemplate.Height = 21
        Me.DataGridView189.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView189.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView189.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView189.TabIndex = 58
        '
        'DataGridViewTextBoxColumn344
        '
        Me.DataGridViewTextBoxColumn344.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn344.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn344.MaxInputLength = 150
        Me.DataGridViewTextBoxColumn344.Name = "DataGridViewTextBoxColumn344"
        Me.DataGridViewTextBoxColumn344.Width = 400
        '
        'DataGridViewTextBoxColumn345
        '
        Me.DataGridViewTextBoxColumn345.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn345.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn345.Name = "DataGridViewTextBoxColumn345"
        '
        'DataGridViewTextBoxColumn346
        '
        Me.DataGridViewTextBoxColumn346.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn346.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn346.Name = "DataGridViewTextBoxColumn346"
        '
        'DataGridViewTextBoxColumn347
        '
        Me.DataGridViewTextBoxColumn347.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn347.HeaderText = "End"
        Me.DataGridViewTextBoxColumn347.Name = "DataGridViewTextBoxColumn347"
        '
        'DataGridViewTextBoxColumn348
        '
        Me.DataGridViewTextBoxColumn348.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn348.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn348.Name = "DataGridViewTextBoxColumn348"
        '
        'DataGridViewTextBoxColumn349
        '
        Me.DataGridViewTextBoxColumn349.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn349.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn349.Name = "DataGridViewTextBoxColumn349"
        '
        'DataGridViewTextBoxColumn350
        '
        Me.DataGridViewTextBoxColumn350.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn350.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn350.Name = "DataGridViewTextBoxColumn350"
        '
        'DataGridViewTextBoxColumn351
        '
        Me.DataGridViewTextBoxColumn351.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn351.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn351.Name = "DataGridViewTextBoxColumn351"
        '
        'DataGridViewTextBoxColumn352
        '
        Me.DataGridViewTextBoxColumn352.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn352.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn352.Name = "DataGridViewTextBoxColumn352"
        '
        'DataGridViewTextBoxColumn353
        '
        Me.DataGridViewTextBoxColumn353.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn353.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn353.Name = "DataGridViewTextBoxColumn353"
        '
        'DataGridViewTextBoxColumn354
        '
        Me.DataGridViewTextBoxColumn354.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn354.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn354.Name = "DataGridViewTextBoxColumn354"
        '
        'DataGridViewTextBoxColumn355
        '
        Me.DataGridViewTextBoxColumn355.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn355.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn355.Name = "DataGridViewTextBoxColumn355"
        '
        'DataGridViewTextBoxColumn356
        '
        Me.DataGridViewTextBoxColumn356.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn356.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn356.Name = "DataGridViewTextBoxColumn356"
        '
        'DataGridViewTextBoxColumn357
        '
        Me.DataGridViewTextBoxColumn357.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn357.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn357.Name = "DataGridViewTextBoxColumn357"
        '
        'DataGridViewTextBoxColumn358
        '
        Me.DataGridViewTextBoxColumn358.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn358.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn358.Name = "DataGridViewTextBoxColumn358"
        '
        'DataGridViewTextBoxColumn359
        '
        Me.DataGridViewTextBoxColumn359.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn359.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn359.Name = "DataGridViewTextBoxColumn359"
        '
        'DataGridViewTextBoxColumn360
        '
        Me.DataGridViewTextBoxColumn360.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn360.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn360.Name = "DataGridViewTextBoxColumn360"
        '
        'DataGridViewTextBoxColumn361
        '
        Me.DataGridViewTextBoxColumn361.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn361.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn361.Name = "DataGridViewTextBoxColumn361"
        '
        'DataGridViewTextBoxColumn362
        '
        Me.DataGridViewTextBoxColumn362.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn362.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn362.Name = "DataGridViewTextBoxColumn362"
        '
        'DataGridViewTextBoxColumn363
        '
        Me.DataGridViewTextBoxColumn363.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn363.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn363.Name = "DataGridViewTextBoxColumn363"
        '
        'DataGridViewTextBoxColumn364
        '
        Me.DataGridViewTextBoxColumn364.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn364.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn364.Name = "DataGridViewTextBoxColumn364"
        '
        'DataGridView190
        '
        Me.DataGridView190.AutoGenerateColumns = False
        Me.DataGridView190.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView190.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView190.ColumnHeadersVisible = False
        Me.DataGridView190.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn365})
        Me.DataGridView190.DataSource = Me.JobBindingSource
        Me.DataGridView190.Location = New System.Drawing.Point(100, 18)
        Me.DataGridView190.Name = "DataGridView190"
        Me.DataGridView190.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView190.RowHeadersVisible = False
        Me.DataGridView190.RowHeadersWidth = 50
        Me.DataGridView190.RowTemplate.Height = 21
        Me.DataGridView190.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView190.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView190.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView190.TabIndex = 57
        '
        'DataGridViewTextBoxColumn365
        '
        Me.DataGridViewTextBoxColumn365.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn365.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn365.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn365.Name = "DataGridViewTextBoxColumn365"
        Me.DataGridViewTextBoxColumn365.Width = 400
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(66, 17)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(215, 12)
        Me.Label72.TabIndex = 57
        Me.Label72.Text = """Control + V""でペーストしてご利用ください。"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(68, 584)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 53
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(361, 584)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 52
        Me.Button3.Text = "終了"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(264, 584)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 51
        Me.Button2.Text = "次へ"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(167, 584)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 50
        Me.Button1.Text = "メニュー"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'JobBindingSource1
        '
        Me.JobBindingSource1.DataMember = "Job"
        Me.JobBindingSource1.DataSource = Me.EresumeDataSet
        '
        'JobTableAdapter
        '
        Me.JobTableAdapter.ClearBeforeFill = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(543, 12)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(123, 23)
        Me.Button5.TabIndex = 54
        Me.Button5.Text = "英文職歴アシスト"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(754, 12)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(113, 23)
        Me.Button6.TabIndex = 55
        Me.Button6.Text = "英語動詞アシスト"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'eJob
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(944, 619)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "eJob"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "職歴"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DataGridView19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JobBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EresumeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView14, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
