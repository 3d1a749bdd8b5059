Partial Class eJob
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        '
        'DataGridView96
        '
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle73.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle73.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle73.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle73.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle73.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle73.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView96.DefaultCellStyle = DataGridViewCellStyle73
        Me.DataGridView96.Location = New System.Drawing.Point(101, 467)
        Me.DataGridView96.Name = "DataGridView96"
        Me.DataGridView96.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView96.RowHeadersVisible = False
        Me.DataGridView96.RowHeadersWidth = 50
        DataGridViewCellStyle74.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView96.RowsDefaultCellStyle = DataGridViewCellStyle74
        Me.DataGridView96.RowTemplate.Height = 21
        Me.DataGridView96.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView96.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView96.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView96.TabIndex = 77
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn165.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn165.MaxInputLength = 300
        Me.DataGridViewTextBoxColumn165.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        Me.DataGridViewTextBoxColumn165.Width = 900
        '
        'DataGridView97
        '
        Me.DataGridView97.AutoGenerateColumns = False
        Me.DataGridView97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView97.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView97.ColumnHeadersVisible = False
        Me.DataGridView97.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn166})
        Me.DataGridView97.DataSource = Me.JobBindingSource
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle75.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle75.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle75.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle75.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle75.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle75.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView97.DefaultCellStyle = DataGridViewCellStyle75
        Me.DataGridView97.Location = New System.Drawing.Point(101, 443)
        Me.DataGridView97.Name = "DataGridView97"
        Me.DataGridView97.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView97.RowHeadersVisible = False
        Me.DataGridView97.RowHeadersWidth = 50
        DataGridViewCellStyle76.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView97.RowsDefaultCellStyle = DataGridViewCellStyle76
        Me.DataGridView97.RowTemplate.Height = 21
        Me.DataGridView97.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView97.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView97.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView97.TabIndex = 76
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn166.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn166.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn166.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        Me.DataGridViewTextBoxColumn166.Width = 900
        '
        'DataGridView98
        '
        Me.DataGridView98.AutoGenerateColumns = False
        Me.DataGridView98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView98.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView98.ColumnHeadersVisible = False
        Me.DataGridView98.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn167})
        Me.DataGridView98.DataSource = Me.JobBindingSource
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle77.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle77.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle77.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle77.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle77.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle77.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView98.DefaultCellStyle = DataGridViewCellStyle77
        Me.DataGridView98.Location = New System.Drawing.Point(101, 419)
        Me.DataGridView98.Name = "DataGridView98"
        Me.DataGridView98.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView98.RowHeadersVisible = False
        Me.DataGridView98.RowHeadersWidth = 50
        DataGridViewCellStyle78.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView98.RowsDefaultCellStyle = DataGridViewCellStyle78
        Me.DataGridView98.RowTemplate.Height = 21
        Me.DataGridView98.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView98.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView98.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView98.TabIndex = 75
        '
        'DataGridViewTextBoxColumn167
        '
        Me.DataGridViewTextBoxColumn167.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn167.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn167.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn167.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        Me.DataGridViewTextBoxColumn167.Width = 900
        '
        'DataGridView99
        '
        Me.DataGridView99.AutoGenerateColumns = False
        Me.DataGridView99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView99.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView99.ColumnHeadersVisible = False
        Me.DataGridView99.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn168})
        Me.DataGridView99.DataSource = Me.JobBindingSource
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle79.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle79.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle79.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle79.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle79.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle79.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView99.DefaultCellStyle = DataGridViewCellStyle79
        Me.DataGridView99.Location = New System.Drawing.Point(101, 395)
        Me.DataGridView99.Name = "DataGridView99"
        Me.DataGridView99.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView99.RowHeadersVisible = False
        Me.DataGridView99.RowHeadersWidth = 50
        DataGridViewCellStyle80.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView99.RowsDefaultCellStyle = DataGridViewCellStyle80
        Me.DataGridView99.RowTemplate.Height = 21
        Me.DataGridView99.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView99.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView99.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView99.TabIndex = 74
        '
        'DataGridViewTextBoxColumn168
        '
        Me.DataGridViewTextBoxColumn168.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn168.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn168.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn168.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        Me.DataGridViewTextBoxColumn168.Width = 900
        '
        'DataGridView100
        '
        Me.DataGridView100.AutoGenerateColumns = False
        Me.DataGridView100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView100.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView100.ColumnHeadersVisible = False
        Me.DataGridView100.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn169})
        Me.DataGridView100.DataSource = Me.JobBindingSource
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle81.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle81.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle81.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle81.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle81.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle81.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView100.DefaultCellStyle = DataGridViewCellStyle81
        Me.DataGridView100.Location = New System.Drawing.Point(101, 371)
        Me.DataGridView100.Name = "DataGridView100"
        Me.DataGridView100.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView100.RowHeadersVisible = False
        Me.DataGridView100.RowHeadersWidth = 50
        DataGridViewCellStyle82.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView100.RowsDefaultCellStyle = DataGridViewCellStyle82
        Me.DataGridView100.RowTemplate.Height = 21
        Me.DataGridView100.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView100.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView100.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView100.TabIndex = 73
        '
        'DataGridViewTextBoxColumn169
        '
        Me.DataGridViewTextBoxColumn169.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn169.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn169.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn169.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169"
        Me.DataGridViewTextBoxColumn169.Width = 900
        '
        'DataGridView101
        '
        Me.DataGridView101.AutoGenerateColumns = False
        Me.DataGridView101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView101.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView101.ColumnHeadersVisible = False
        Me.DataGridView101.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn170})
        Me.DataGridView101.DataSource = Me.JobBindingSource
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle83.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle83.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle83.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle83.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle83.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle83.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView101.DefaultCellStyle = DataGridViewCellStyle83
        Me.DataGridView101.Location = New System.Drawing.Point(101, 347)
        Me.DataGridView101.Name = "DataGridView101"
        Me.DataGridView101.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView101.RowHeadersVisible = False
        Me.DataGridView101.RowHeadersWidth = 50
        DataGridViewCellStyle84.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView101.RowsDefaultCellStyle = DataGridViewCellStyle84
        Me.DataGridView101.RowTemplate.Height = 21
        Me.DataGridView101.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView101.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView101.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView101.TabIndex = 72
        '
        'DataGridViewTextBoxColumn170
        '
        Me.DataGridViewTextBoxColumn170.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn170.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn170.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn170.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170"
        Me.DataGridViewTextBoxColumn170.Width = 900
        '
        'DataGridView102
        '
        Me.DataGridView102.AutoGenerateColumns = False
        Me.DataGridView102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView102.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView102.ColumnHeadersVisible = False
        Me.DataGridView102.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn171})
        Me.DataGridView102.DataSource = Me.JobBindingSource
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle85.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle85.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle85.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle85.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle85.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle85.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView102.DefaultCellStyle = DataGridViewCellStyle85
        Me.DataGridView102.Location = New System.Drawing.Point(101, 323)
        Me.DataGridView102.Name = "DataGridView102"
        Me.DataGridView102.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView102.RowHeadersVisible = False
        Me.DataGridView102.RowHeadersWidth = 50
        DataGridViewCellStyle86.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView102.RowsDefaultCellStyle = DataGridViewCellStyle86
        Me.DataGridView102.RowTemplate.Height = 21
        Me.DataGridView102.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView102.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView102.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView102.TabIndex = 71
        '
        'DataGridViewTextBoxColumn171
        '
        Me.DataGridViewTextBoxColumn171.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn171.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn171.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn171.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        Me.DataGridViewTextBoxColumn171.Width = 900
        '
        'DataGridView103
        '
        Me.DataGridView103.AutoGenerateColumns = False
        Me.DataGridView103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView103.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView103.ColumnHeadersVisible = False
        Me.DataGridView103.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn172})
        Me.DataGridView103.DataSource = Me.JobBindingSource
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle87.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle87.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle87.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle87.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle87.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle87.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView103.DefaultCellStyle = DataGridViewCellStyle87
        Me.DataGridView103.Location = New System.Drawing.Point(101, 299)
        Me.DataGridView103.Name = "DataGridView103"
        Me.DataGridView103.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView103.RowHeadersVisible = False
        Me.DataGridView103.RowHeadersWidth = 50
        DataGridViewCellStyle88.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView103.RowsDefaultCellStyle = DataGridViewCellStyle88
        Me.DataGridView103.RowTemplate.Height = 21
        Me.DataGridView103.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView103.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView103.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView103.TabIndex = 70
        '
        'DataGridViewTextBoxColumn172
        '
        Me.DataGridViewTextBoxColumn172.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn172.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn172.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn172.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        Me.DataGridViewTextBoxColumn172.Width = 900
        '
        'DataGridView104
        '
        Me.DataGridView104.AutoGenerateColumns = False
        Me.DataGridView104.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView104.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView104.ColumnHeadersVisible = False
        Me.DataGridView104.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn173})
        Me.DataGridView104.DataSource = Me.JobBindingSource
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle89.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle89.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle89.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle89.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle89.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle89.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView104.DefaultCellStyle = DataGridViewCellStyle89
        Me.DataGridView104.Location = New System.Drawing.Point(101, 275)
        Me.DataGridView104.Name = "DataGridView104"
        Me.DataGridView104.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView104.RowHeadersVisible = False
        Me.DataGridView104.RowHeadersWidth = 50
        DataGridViewCellStyle90.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView104.RowsDefaultCellStyle = DataGridViewCellStyle90
        Me.DataGridView104.RowTemplate.Height = 21
        Me.DataGridView104.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView104.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView104.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView104.TabIndex = 69
        '
        'DataGridViewTextBoxColumn173
        '
        Me.DataGridViewTextBoxColumn173.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn173.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn173.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn173.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        Me.DataGridViewTextBoxColumn173.Width = 900
        '
        'DataGridView105
        '
        Me.DataGridView105.AutoGenerateColumns = False
        Me.DataGridView105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView105.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView105.ColumnHeadersVisible = False
        Me.DataGridView105.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn174})
        Me.DataGridView105.DataSource = Me.JobBindingSource
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle91.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle91.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle91.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle91.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle91.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle91.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView105.DefaultCellStyle = DataGridViewCellStyle91
        Me.DataGridView105.Location = New System.Drawing.Point(101, 251)
        Me.DataGridView105.Name = "DataGridView105"
        Me.DataGridView105.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView105.RowHeadersVisible = False
        Me.DataGridView105.RowHeadersWidth = 50
        DataGridViewCellStyle92.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView105.RowsDefaultCellStyle = DataGridViewCellStyle92
        Me.DataGridView105.RowTemplate.Height = 21
        Me.DataGridView105.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView105.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView105.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView105.TabIndex = 68
        '
        'DataGridViewTextBoxColumn174
        '
        Me.DataGridViewTextBoxColumn174.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn174.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn174.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn174.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174"
        Me.DataGridViewTextBoxColumn174.Width = 900
        '
        'DataGridView106
        '
        Me.DataGridView106.AutoGenerateColumns = False
        Me.DataGridView106.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView106.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView106.ColumnHeadersVisible = False
        Me.DataGridView106.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn175})
        Me.DataGridView106.DataSource = Me.JobBindingSource
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle93.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle93.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle93.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle93.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle93.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle93.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView106.DefaultCellStyle = DataGridViewCellStyle93
        Me.DataGridView106.Location = New System.Drawing.Point(101, 227)
        Me.DataGridView106.Name = "DataGridView106"
        Me.DataGridView106.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView106.RowHeadersVisible = False
        Me.DataGridView106.RowHeadersWidth = 50
        DataGridViewCellStyle94.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView106.RowsDefaultCellStyle = DataGridViewCellStyle94
        Me.DataGridView106.RowTemplate.Height = 21
        Me.DataGridView106.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView106.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView106.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView106.TabIndex = 67
        '
        'DataGridViewTextBoxColumn175
        '
        Me.DataGridViewTextBoxColumn175.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn175.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn175.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn175.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn175.Name = "DataGridViewTextBoxColumn175"
        Me.DataGridViewTextBoxColumn175.Width = 900
        '
        'DataGridView107
        '
        Me.DataGridView107.AutoGenerateColumns = False
        Me.DataGridView107.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView107.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView107.ColumnHeadersVisible = False
        Me.DataGridView107.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn176})
        Me.DataGridView107.DataSource = Me.JobBindingSource
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle95.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle95.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle95.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle95.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle95.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle95.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView107.DefaultCellStyle = DataGridViewCellStyle95
        Me.DataGridView107.Location = New System.Drawing.Point(101, 203)
        Me.DataGridView107.Name = "DataGridView107"
        Me.DataGridView107.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView107.RowHeadersVisible = False
        Me.DataGridView107.RowHeadersWidth = 50
        DataGridViewCellStyle96.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView107.RowsDefaultCellStyle = DataGridViewCellStyle96
        Me.DataGridView107.RowTemplate.Height = 21
        Me.DataGridView107.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView107.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView107.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView107.TabIndex = 66
        '
        'DataGridViewTextBoxColumn176
        '
        Me.DataGridViewTextBoxColumn176.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn176.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn176.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn176.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176"
        Me.DataGridViewTextBoxColumn176.Width = 900
        '
        'DataGridView108
        '
        Me.DataGridView108.AutoGenerateColumns = False
        Me.DataGridView108.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView108.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView108.ColumnHeadersVisible = False
        Me.DataGridView108.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn177})
        Me.DataGridView108.DataSource = Me.JobBindingSource
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle97.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle97.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle97.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle97.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle97.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle97.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView108.DefaultCellStyle = DataGridViewCellStyle97
        Me.DataGridView108.Location = New System.Drawing.Point(101, 179)
        Me.DataGridView108.Name = "DataGridView108"
        Me.DataGridView108.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView108.RowHeadersVisible = False
        Me.DataGridView108.RowHeadersWidth = 50
        DataGridViewCellStyle98.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView108.RowsDefaultCellStyle = DataGridViewCellStyle98
        Me.DataGridView108.RowTemplate.Height = 21
        Me.DataGridView108.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView108.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView108.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView108.TabIndex = 65
        '
        'DataGridViewTextBoxColumn177
        '
        Me.DataGridViewTextBoxColumn177.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn177.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn177.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn177.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177"
        Me.DataGridViewTextBoxColumn177.Width = 900
        '
        'DataGridView109
        '
        Me.DataGridView109.AutoGenerateColumns = False
        Me.DataGridView109.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView109.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView109.ColumnHeadersVisible = False
        Me.DataGridView109.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn178})
        Me.DataGridView109.DataSource = Me.JobBindingSource
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle99.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle99.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle99.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle99.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle99.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle99.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView109.DefaultCellStyle = DataGridViewCellStyle99
        Me.DataGridView109.Location = New System.Drawing.Point(101, 155)
        Me.DataGridView109.Name = "DataGridView109"
        Me.DataGridView109.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView109.RowHeadersVisible = False
        Me.DataGridView109.RowHeadersWidth = 50
        DataGridViewCellStyle100.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView109.RowsDefaultCellStyle = DataGridViewCellStyle100
        Me.DataGridView109.RowTemplate.Height = 21
        Me.DataGridView109.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView109.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView109.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView109.TabIndex = 64
        '
        'DataGridViewTextBoxColumn178
        '
        Me.DataGridViewTextBoxColumn178.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn178.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn178.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn178.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn178.Name = "DataGridViewTextBoxColumn178"
        Me.DataGridViewTextBoxColumn178.Width = 900
        '
        'DataGridView110
        '
        Me.DataGridView110.AutoGenerateColumns = False
        Me.DataGridView110.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView110.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView110.ColumnHeadersVisible = False
        Me.DataGridView110.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn179})
        Me.DataGridView110.DataSource = Me.JobBindingSource
        DataGridViewCellStyle101.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle101.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle101.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle101.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle101.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle101.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView110.DefaultCellStyle = DataGridViewCellStyle101
        Me.DataGridView110.Location = New System.Drawing.Point(101, 131)
        Me.DataGridView110.Name = "DataGridView110"
        Me.DataGridView110.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView110.RowHeadersVisible = False
        Me.DataGridView110.RowHeadersWidth = 50
        DataGridViewCellStyle102.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView110.RowsDefaultCellStyle = DataGridViewCellStyle102
        Me.DataGridView110.RowTemplate.Height = 21
        Me.DataGridView110.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView110.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView110.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView110.TabIndex = 63
        '
        'DataGridViewTextBoxColumn179
        '
        Me.DataGridViewTextBoxColumn179.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn179.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn179.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn179.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn179.Name = "DataGridViewTextBoxColumn179"
        Me.DataGridViewTextBoxColumn179.Width = 900
        '
        'DataGridView111
        '
        Me.DataGridView111.AutoGenerateColumns = False
        Me.DataGridView111.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView111.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView111.ColumnHeadersVisible = False
        Me.DataGridView111.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn180})
        Me.DataGridView111.DataSource = Me.JobBindingSource
        Me.DataGridView111.Location = New System.Drawing.Point(305, 90)
        Me.DataGridView111.Name = "DataGridView111"
        Me.DataGridView111.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView111.RowHeadersVisible = False
        Me.DataGridView111.RowHeadersWidth = 50
        Me.DataGridView111.RowTemplate.Height = 21
        Me.DataGridView111.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView111.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView111.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView111.TabIndex = 62
        '
        'DataGridViewTextBoxColumn180
        '
        Me.DataGridViewTextBoxColumn180.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn180.HeaderText = "End"
        Me.DataGridViewTextBoxColumn180.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn180.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn180.Name = "DataGridViewTextBoxColumn180"
        Me.DataGridViewTextBoxColumn180.Width = 150
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(261, 96)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 12)
        Me.Label21.TabIndex = 61
        Me.Label21.Text = "-"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(111, 69)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(98, 12)
        Me.Label22.TabIndex = 60
        Me.Label22.Text = "例: Sales Manager"
        '
        'DataGridView112
        '
        Me.DataGridView112.AutoGenerateColumns = False
        Me.DataGridView112.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView112.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView112.ColumnHeadersVisible = False
        Me.DataGridView112.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn181})
        Me.DataGridView112.DataSource = Me.JobBindingSource
        Me.DataGridView112.Location = New System.Drawing.Point(101, 90)
        Me.DataGridView112.Name = "DataGridView112"
        Me.DataGridView112.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView112.RowHeadersVisible = False
        Me.DataGridView112.RowHeadersWidth = 50
        Me.DataGridView112.RowTemplate.Height = 21
        Me.DataGridView112.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView112.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView112.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView112.TabIndex = 59
        '
        'DataGridViewTextBoxColumn181
        '
        Me.DataGridViewTextBoxColumn181.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn181.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn181.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn181.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn181.Name = "DataGridViewTextBoxColumn181"
        Me.DataGridViewTextBoxColumn181.Width = 150
        '
        'DataGridView113
        '
        Me.DataGridView113.AutoGenerateColumns = False
        Me.DataGridView113.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView113.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView113.ColumnHeadersVisible = False
        Me.DataGridView113.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn182, Me.DataGridViewTextBoxColumn183, Me.DataGridViewTextBoxColumn185, Me.DataGridViewTextBoxColumn186, Me.DataGridViewTextBoxColumn187, Me.DataGridViewTextBoxColumn188, Me.DataGridViewTextBoxColumn189, Me.DataGridViewTextBoxColumn190, Me.DataGridViewTextBoxColumn191, Me.DataGridViewTextBoxColumn192, Me.DataGridViewTextBoxColumn193, Me.DataGridViewTextBoxColumn194, Me.DataGridViewTextBoxColumn195, Me.DataGridViewTextBoxColumn196, Me.DataGridViewTextBoxColumn197, Me.DataGridViewTextBoxColumn198, Me.DataGridViewTextBoxColumn199, Me.DataGridViewTextBoxColumn200, Me.DataGridViewTextBoxColumn201, Me.DataGridViewTextBoxColumn202, Me.DataGridViewTextBoxColumn203})
        Me.DataGridView113.DataSource = Me.JobBindingSource
        Me.DataGridView113.Location = New System.Drawing.Point(101, 48)
        Me.DataGridView113.Name = "DataGridView113"
        Me.DataGridView113.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView113.RowHeadersVisible = False
        Me.DataGridView113.RowHeadersWidth = 50
        Me.DataGridView113.RowTemplate.Height = 21
        Me.DataGridView113.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView113.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView113.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView113.TabIndex = 58
        '
        'DataGridViewTextBoxColumn182
        '
        Me.DataGridViewTextBoxColumn182.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn182.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn182.MaxInputLength = 150
        Me.DataGridViewTextBoxColumn182.Name = "DataGridViewTextBoxColumn182"
        Me.DataGridViewTextBoxColumn182.Width = 400
        '
        'DataGridViewTextBoxColumn183
        '
        Me.DataGridViewTextBoxColumn183.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn183.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn183.Name = "DataGridViewTextBoxColumn183"
        '
        'DataGridViewTextBoxColumn185
        '
        Me.DataGridViewTextBoxColumn185.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn185.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn185.Name = "DataGridViewTextBoxColumn185"
        '
        'DataGridViewTextBoxColumn186
        '
        Me.DataGridViewTextBoxColumn186.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn186.HeaderText = "End"
        Me.DataGridViewTextBoxColumn186.Name = "DataGridViewTextBoxColumn186"
        '
        'DataGridViewTextBoxColumn187
        '
        Me.DataGridViewTextBoxColumn187.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn187.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn187.Name = "DataGridViewTextBoxColumn187"
        '
        'DataGridViewTextBoxColumn188
        '
        Me.DataGridViewTextBoxColumn188.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn188.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn188.Name = "DataGridViewTextBoxColumn188"
        '
        'DataGridViewTextBoxColumn189
        '
        Me.DataGridViewTextBoxColumn189.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn189.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn189.Name = "DataGridViewTextBoxColumn189"
        '
        'DataGridViewTextBoxColumn190
        '
        Me.DataGridViewTextBoxColumn190.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn190.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn190.Name = "DataGridViewTextBoxColumn190"
        '
        'DataGridViewTextBoxColumn191
        '
        Me.DataGridViewTextBoxColumn191.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn191.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn191.Name = "DataGridViewTextBoxColumn191"
        '
        'DataGridViewTextBoxColumn192
        '
        Me.DataGridViewTextBoxColumn192.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn192.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn192.Name = "DataGridViewTextBoxColumn192"
        '
        'DataGridViewTextBoxColumn193
        '
        Me.DataGridViewTextBoxColumn193.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn193.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn193.Name = "DataGridViewTextBoxColumn193"
        '
        'DataGridViewTextBoxColumn194
        '
        Me.DataGridViewTextBoxColumn194.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn194.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn194.Name = "DataGridViewTextBoxColumn194"
        '
        'DataGridViewTextBoxColumn195
        '
        Me.DataGridViewTextBoxColumn195.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn195.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn195.Name = "DataGridViewTextBoxColumn195"
        '
        'DataGridViewTextBoxColumn196
        '
        Me.DataGridViewTextBoxColumn196.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn196.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn196.Name = "DataGridViewTextBoxColumn196"
        '
        'DataGridViewTextBoxColumn197
        '
        Me.DataGridViewTextBoxColumn197.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn197.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn197.Name = "DataGridViewTextBoxColumn197"
        '
        'DataGridViewTextBoxColumn198
        '
        Me.DataGridViewTextBoxColumn198.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn198.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn198.Name = "DataGridViewTextBoxColumn198"
        '
        'DataGridViewTextBoxColumn199
        '
        Me.DataGridViewTextBoxColumn199.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn199.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn199.Name = "DataGridViewTextBoxColumn199"
        '
        'DataGridViewTextBoxColumn200
        '
        Me.DataGridViewTextBoxColumn200.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn200.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn200.Name = "DataGridViewTextBoxColumn200"
        '
        'DataGridViewTextBoxColumn201
        '
        Me.DataGridViewTextBoxColumn201.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn201.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn201.Name = "DataGridViewTextBoxColumn201"
        '
        'DataGridViewTextBoxColumn202
        '
        Me.DataGridViewTextBoxColumn202.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn202.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn202.Name = "DataGridViewTextBoxColumn202"
        '
        'DataGridViewTextBoxColumn203
        '
        Me.DataGridViewTextBoxColumn203.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn203.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn203.Name = "DataGridViewTextBoxColumn203"
        '
        'DataGridView114
        '
        Me.DataGridView114.AutoGenerateColumns = False
        Me.DataGridView114.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView114.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView114.ColumnHeadersVisible = False
        Me.DataGridView114.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn204})
        Me.DataGridView114.DataSource = Me.JobBindingSource
        Me.DataGridView114.Location = New System.Drawing.Point(101, 17)
        Me.DataGridView114.Name = "DataGridView114"
        Me.DataGridView114.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView114.RowHeadersVisible = False
        Me.DataGridView114.RowHeadersWidth = 50
        Me.DataGridView114.RowTemplate.Height = 21
        Me.DataGridView114.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView114.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView114.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView114.TabIndex = 57
        '
        'DataGridViewTextBoxColumn204
        '
        Me.DataGridViewTextBoxColumn204.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn204.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn204.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn204.Name = "DataGridViewTextBoxColumn204"
        Me.DataGridViewTextBoxColumn204.Width = 400
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label51)
        Me.TabPage7.Controls.Add(Me.Label52)
        Me.TabPage7.Controls.Add(Me.Label53)
        Me.TabPage7.Controls.Add(Me.Label54)
        Me.TabPage7.Controls.Add(Me.Label55)
        Me.TabPage7.Controls.Add(Me.DataGridView115)
        Me.TabPage7.Controls.Add(Me.DataGridView116)
        Me.TabPage7.Controls.Add(Me.DataGridView117)
        Me.TabPage7.Controls.Add(Me.DataGridView118)
        Me.TabPage7.Controls.Add(Me.DataGridView119)
        Me.TabPage7.Controls.Add(Me.DataGridView120)
        Me.TabPage7.Controls.Add(Me.DataGridView121)
        Me.TabPage7.Controls.Add(Me.DataGridView122)
        Me.TabPage7.Controls.Add(Me.DataGridView123)
        Me.TabPage7.Controls.Add(Me.DataGridView124)
        Me.TabPage7.Controls.Add(Me.DataGridView125)
        Me.TabPage7.Controls.Add(Me.DataGridView126)
        Me.TabPage7.Controls.Add(Me.DataGridView127)
        Me.TabPage7.Controls.Add(Me.DataGridView128)
        Me.TabPage7.Controls.Add(Me.DataGridView129)
        Me.TabPage7.Controls.Add(Me.DataGridView130)
        Me.TabPage7.Controls.Add(Me.Label23)
        Me.TabPage7.Controls.Add(Me.Label24)
        Me.TabPage7.Controls.Add(Me.DataGridView131)
        Me.TabPage7.Controls.Add(Me.DataGridView132)
        Me.TabPage7.Controls.Add(Me.DataGridView133)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(910, 501)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "職歴7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(20, 151)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(79, 11)
        Me.Label51.TabIndex = 82
        Me.Label51.Text = "（各150字以内）"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(7, 136)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(53, 12)
        Me.Label52.TabIndex = 81
        Me.Label52.Text = "職務内容"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(7, 95)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(29, 12)
        Me.Label53.TabIndex = 80
        Me.Label53.Text = "期間"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(7, 53)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(65, 12)
        Me.Label54.TabIndex = 79
        Me.Label54.Text = "ジョブタイトル"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 22)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(41, 12)
        Me.Label55.TabIndex = 78
        Me.Label55.Text = "会社名"
        '
        'DataGridView115
        '
        Me.DataGridView115.AutoGenerateColumns = False
        Me.DataGridView115.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView115.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView115.ColumnHeadersVisible = False
        Me.DataGridView115.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn205})
        Me.DataGridView115.DataSource = Me.JobBindingSource
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle103.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle103.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle103.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle103.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle103.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle103.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView115.DefaultCellStyle = DataGridViewCellStyle103
        Me.DataGridView115.Location = New System.Drawing.Point(102, 466)
        Me.DataGridView115.Name = "DataGridView115"
        Me.DataGridView115.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView115.RowHeadersVisible = False
        Me.DataGridView115.RowHeadersWidth = 50
        DataGridViewCellStyle104.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView115.RowsDefaultCellStyle = DataGridViewCellStyle104
        Me.DataGridView115.RowTemplate.Height = 21
        Me.DataGridView115.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView115.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView115.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView115.TabIndex = 77
        '
        'DataGridViewTextBoxColumn205
        '
        Me.DataGridViewTextBoxColumn205.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn205.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn205.MaxInputLength = 300
        Me.DataGridViewTextBoxColumn205.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn205.Name = "DataGridViewTextBoxColumn205"
        Me.DataGridViewTextBoxColumn205.Width = 900
        '
        'DataGridView116
        '
        Me.DataGridView116.AutoGenerateColumns = False
        Me.DataGridView116.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView116.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView116.ColumnHeadersVisible = False
        Me.DataGridView116.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn207})
    End Sub

End Class
