Partial Class eJob
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView136.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn248})
        Me.DataGridView136.DataSource = Me.JobBindingSource
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle73.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle73.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle73.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle73.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle73.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle73.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView136.DefaultCellStyle = DataGridViewCellStyle73
        Me.DataGridView136.Location = New System.Drawing.Point(101, 419)
        Me.DataGridView136.Name = "DataGridView136"
        Me.DataGridView136.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView136.RowHeadersVisible = False
        Me.DataGridView136.RowHeadersWidth = 50
        DataGridViewCellStyle74.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView136.RowsDefaultCellStyle = DataGridViewCellStyle74
        Me.DataGridView136.RowTemplate.Height = 21
        Me.DataGridView136.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView136.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView136.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView136.TabIndex = 75
        '
        'DataGridViewTextBoxColumn248
        '
        Me.DataGridViewTextBoxColumn248.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn248.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn248.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn248.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn248.Name = "DataGridViewTextBoxColumn248"
        Me.DataGridViewTextBoxColumn248.Width = 900
        '
        'DataGridView137
        '
        Me.DataGridView137.AutoGenerateColumns = False
        Me.DataGridView137.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView137.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView137.ColumnHeadersVisible = False
        Me.DataGridView137.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn249})
        Me.DataGridView137.DataSource = Me.JobBindingSource
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle75.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle75.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle75.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle75.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle75.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle75.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView137.DefaultCellStyle = DataGridViewCellStyle75
        Me.DataGridView137.Location = New System.Drawing.Point(101, 395)
        Me.DataGridView137.Name = "DataGridView137"
        Me.DataGridView137.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView137.RowHeadersVisible = False
        Me.DataGridView137.RowHeadersWidth = 50
        DataGridViewCellStyle76.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView137.RowsDefaultCellStyle = DataGridViewCellStyle76
        Me.DataGridView137.RowTemplate.Height = 21
        Me.DataGridView137.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView137.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView137.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView137.TabIndex = 74
        '
        'DataGridViewTextBoxColumn249
        '
        Me.DataGridViewTextBoxColumn249.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn249.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn249.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn249.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn249.Name = "DataGridViewTextBoxColumn249"
        Me.DataGridViewTextBoxColumn249.Width = 900
        '
        'DataGridView138
        '
        Me.DataGridView138.AutoGenerateColumns = False
        Me.DataGridView138.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView138.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView138.ColumnHeadersVisible = False
        Me.DataGridView138.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn251})
        Me.DataGridView138.DataSource = Me.JobBindingSource
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle77.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle77.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle77.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle77.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle77.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle77.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView138.DefaultCellStyle = DataGridViewCellStyle77
        Me.DataGridView138.Location = New System.Drawing.Point(101, 371)
        Me.DataGridView138.Name = "DataGridView138"
        Me.DataGridView138.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView138.RowHeadersVisible = False
        Me.DataGridView138.RowHeadersWidth = 50
        DataGridViewCellStyle78.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView138.RowsDefaultCellStyle = DataGridViewCellStyle78
        Me.DataGridView138.RowTemplate.Height = 21
        Me.DataGridView138.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView138.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView138.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView138.TabIndex = 73
        '
        'DataGridViewTextBoxColumn251
        '
        Me.DataGridViewTextBoxColumn251.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn251.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn251.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn251.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn251.Name = "DataGridViewTextBoxColumn251"
        Me.DataGridViewTextBoxColumn251.Width = 900
        '
        'DataGridView139
        '
        Me.DataGridView139.AutoGenerateColumns = False
        Me.DataGridView139.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView139.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView139.ColumnHeadersVisible = False
        Me.DataGridView139.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn252})
        Me.DataGridView139.DataSource = Me.JobBindingSource
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle79.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle79.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle79.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle79.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle79.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle79.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView139.DefaultCellStyle = DataGridViewCellStyle79
        Me.DataGridView139.Location = New System.Drawing.Point(101, 347)
        Me.DataGridView139.Name = "DataGridView139"
        Me.DataGridView139.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView139.RowHeadersVisible = False
        Me.DataGridView139.RowHeadersWidth = 50
        DataGridViewCellStyle100.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView139.RowsDefaultCellStyle = DataGridViewCellStyle100
        Me.DataGridView139.RowTemplate.Height = 21
        Me.DataGridView139.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView139.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView139.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView139.TabIndex = 72
        '
        'DataGridViewTextBoxColumn252
        '
        Me.DataGridViewTextBoxColumn252.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn252.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn252.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn252.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn252.Name = "DataGridViewTextBoxColumn252"
        Me.DataGridViewTextBoxColumn252.Width = 900
        '
        'DataGridView140
        '
        Me.DataGridView140.AutoGenerateColumns = False
        Me.DataGridView140.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView140.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView140.ColumnHeadersVisible = False
        Me.DataGridView140.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn253})
        Me.DataGridView140.DataSource = Me.JobBindingSource
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle80.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle80.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle80.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle80.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle80.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle80.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView140.DefaultCellStyle = DataGridViewCellStyle80
        Me.DataGridView140.Location = New System.Drawing.Point(101, 323)
        Me.DataGridView140.Name = "DataGridView140"
        Me.DataGridView140.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView140.RowHeadersVisible = False
        Me.DataGridView140.RowHeadersWidth = 50
        DataGridViewCellStyle81.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView140.RowsDefaultCellStyle = DataGridViewCellStyle81
        Me.DataGridView140.RowTemplate.Height = 21
        Me.DataGridView140.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView140.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView140.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView140.TabIndex = 71
        '
        'DataGridViewTextBoxColumn253
        '
        Me.DataGridViewTextBoxColumn253.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn253.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn253.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn253.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn253.Name = "DataGridViewTextBoxColumn253"
        Me.DataGridViewTextBoxColumn253.Width = 900
        '
        'DataGridView141
        '
        Me.DataGridView141.AutoGenerateColumns = False
        Me.DataGridView141.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView141.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView141.ColumnHeadersVisible = False
        Me.DataGridView141.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn254})
        Me.DataGridView141.DataSource = Me.JobBindingSource
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle82.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle82.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle82.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle82.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle82.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle82.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView141.DefaultCellStyle = DataGridViewCellStyle82
        Me.DataGridView141.Location = New System.Drawing.Point(101, 299)
        Me.DataGridView141.Name = "DataGridView141"
        Me.DataGridView141.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView141.RowHeadersVisible = False
        Me.DataGridView141.RowHeadersWidth = 50
        DataGridViewCellStyle83.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView141.RowsDefaultCellStyle = DataGridViewCellStyle83
        Me.DataGridView141.RowTemplate.Height = 21
        Me.DataGridView141.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView141.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView141.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView141.TabIndex = 70
        '
        'DataGridViewTextBoxColumn254
        '
        Me.DataGridViewTextBoxColumn254.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn254.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn254.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn254.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn254.Name = "DataGridViewTextBoxColumn254"
        Me.DataGridViewTextBoxColumn254.Width = 900
        '
        'DataGridView142
        '
        Me.DataGridView142.AutoGenerateColumns = False
        Me.DataGridView142.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView142.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView142.ColumnHeadersVisible = False
        Me.DataGridView142.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn255})
        Me.DataGridView142.DataSource = Me.JobBindingSource
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle84.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle84.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle84.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle84.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle84.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle84.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView142.DefaultCellStyle = DataGridViewCellStyle84
        Me.DataGridView142.Location = New System.Drawing.Point(101, 275)
        Me.DataGridView142.Name = "DataGridView142"
        Me.DataGridView142.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView142.RowHeadersVisible = False
        Me.DataGridView142.RowHeadersWidth = 50
        DataGridViewCellStyle85.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView142.RowsDefaultCellStyle = DataGridViewCellStyle85
        Me.DataGridView142.RowTemplate.Height = 21
        Me.DataGridView142.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView142.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView142.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView142.TabIndex = 69
        '
        'DataGridViewTextBoxColumn255
        '
        Me.DataGridViewTextBoxColumn255.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn255.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn255.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn255.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn255.Name = "DataGridViewTextBoxColumn255"
        Me.DataGridViewTextBoxColumn255.Width = 900
        '
        'DataGridView143
        '
        Me.DataGridView143.AutoGenerateColumns = False
        Me.DataGridView143.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView143.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView143.ColumnHeadersVisible = False
        Me.DataGridView143.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn256})
        Me.DataGridView143.DataSource = Me.JobBindingSource
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle86.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle86.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle86.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle86.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle86.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle86.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView143.DefaultCellStyle = DataGridViewCellStyle86
        Me.DataGridView143.Location = New System.Drawing.Point(101, 251)
        Me.DataGridView143.Name = "DataGridView143"
        Me.DataGridView143.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView143.RowHeadersVisible = False
        Me.DataGridView143.RowHeadersWidth = 50
        DataGridViewCellStyle87.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView143.RowsDefaultCellStyle = DataGridViewCellStyle87
        Me.DataGridView143.RowTemplate.Height = 21
        Me.DataGridView143.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView143.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView143.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView143.TabIndex = 68
        '
        'DataGridViewTextBoxColumn256
        '
        Me.DataGridViewTextBoxColumn256.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn256.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn256.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn256.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn256.Name = "DataGridViewTextBoxColumn256"
        Me.DataGridViewTextBoxColumn256.Width = 900
        '
        'DataGridView144
        '
        Me.DataGridView144.AutoGenerateColumns = False
        Me.DataGridView144.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView144.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView144.ColumnHeadersVisible = False
        Me.DataGridView144.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn257})
        Me.DataGridView144.DataSource = Me.JobBindingSource
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle88.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle88.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle88.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle88.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle88.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle88.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView144.DefaultCellStyle = DataGridViewCellStyle88
        Me.DataGridView144.Location = New System.Drawing.Point(101, 227)
        Me.DataGridView144.Name = "DataGridView144"
        Me.DataGridView144.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView144.RowHeadersVisible = False
        Me.DataGridView144.RowHeadersWidth = 50
        DataGridViewCellStyle89.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView144.RowsDefaultCellStyle = DataGridViewCellStyle89
        Me.DataGridView144.RowTemplate.Height = 21
        Me.DataGridView144.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView144.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView144.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView144.TabIndex = 67
        '
        'DataGridViewTextBoxColumn257
        '
        Me.DataGridViewTextBoxColumn257.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn257.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn257.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn257.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn257.Name = "DataGridViewTextBoxColumn257"
        Me.DataGridViewTextBoxColumn257.Width = 900
        '
        'DataGridView145
        '
        Me.DataGridView145.AutoGenerateColumns = False
        Me.DataGridView145.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView145.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView145.ColumnHeadersVisible = False
        Me.DataGridView145.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn258})
        Me.DataGridView145.DataSource = Me.JobBindingSource
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle90.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle90.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle90.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle90.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle90.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle90.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView145.DefaultCellStyle = DataGridViewCellStyle90
        Me.DataGridView145.Location = New System.Drawing.Point(101, 203)
        Me.DataGridView145.Name = "DataGridView145"
        Me.DataGridView145.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView145.RowHeadersVisible = False
        Me.DataGridView145.RowHeadersWidth = 50
        DataGridViewCellStyle91.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView145.RowsDefaultCellStyle = DataGridViewCellStyle91
        Me.DataGridView145.RowTemplate.Height = 21
        Me.DataGridView145.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView145.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView145.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView145.TabIndex = 66
        '
        'DataGridViewTextBoxColumn258
        '
        Me.DataGridViewTextBoxColumn258.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn258.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn258.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn258.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn258.Name = "DataGridViewTextBoxColumn258"
        Me.DataGridViewTextBoxColumn258.Width = 900
        '
        'DataGridView146
        '
        Me.DataGridView146.AutoGenerateColumns = False
        Me.DataGridView146.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView146.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView146.ColumnHeadersVisible = False
        Me.DataGridView146.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn259})
        Me.DataGridView146.DataSource = Me.JobBindingSource
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle92.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle92.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle92.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle92.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle92.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle92.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView146.DefaultCellStyle = DataGridViewCellStyle92
        Me.DataGridView146.Location = New System.Drawing.Point(101, 179)
        Me.DataGridView146.Name = "DataGridView146"
        Me.DataGridView146.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView146.RowHeadersVisible = False
        Me.DataGridView146.RowHeadersWidth = 50
        DataGridViewCellStyle93.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView146.RowsDefaultCellStyle = DataGridViewCellStyle93
        Me.DataGridView146.RowTemplate.Height = 21
        Me.DataGridView146.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView146.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView146.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView146.TabIndex = 65
        '
        'DataGridViewTextBoxColumn259
        '
        Me.DataGridViewTextBoxColumn259.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn259.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn259.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn259.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn259.Name = "DataGridViewTextBoxColumn259"
        Me.DataGridViewTextBoxColumn259.Width = 900
        '
        'DataGridView147
        '
        Me.DataGridView147.AutoGenerateColumns = False
        Me.DataGridView147.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView147.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView147.ColumnHeadersVisible = False
        Me.DataGridView147.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn260})
        Me.DataGridView147.DataSource = Me.JobBindingSource
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle94.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle94.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle94.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle94.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle94.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle94.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView147.DefaultCellStyle = DataGridViewCellStyle94
        Me.DataGridView147.Location = New System.Drawing.Point(101, 155)
        Me.DataGridView147.Name = "DataGridView147"
        Me.DataGridView147.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView147.RowHeadersVisible = False
        Me.DataGridView147.RowHeadersWidth = 50
        DataGridViewCellStyle95.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView147.RowsDefaultCellStyle = DataGridViewCellStyle95
        Me.DataGridView147.RowTemplate.Height = 21
        Me.DataGridView147.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView147.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView147.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView147.TabIndex = 64
        '
        'DataGridViewTextBoxColumn260
        '
        Me.DataGridViewTextBoxColumn260.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn260.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn260.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn260.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn260.Name = "DataGridViewTextBoxColumn260"
        Me.DataGridViewTextBoxColumn260.Width = 900
        '
        'DataGridView148
        '
        Me.DataGridView148.AutoGenerateColumns = False
        Me.DataGridView148.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView148.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView148.ColumnHeadersVisible = False
        Me.DataGridView148.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn261})
        Me.DataGridView148.DataSource = Me.JobBindingSource
        DataGridViewCellStyle96.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle96.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle96.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle96.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle96.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle96.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle96.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView148.DefaultCellStyle = DataGridViewCellStyle96
        Me.DataGridView148.Location = New System.Drawing.Point(101, 131)
        Me.DataGridView148.Name = "DataGridView148"
        Me.DataGridView148.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView148.RowHeadersVisible = False
        Me.DataGridView148.RowHeadersWidth = 50
        DataGridViewCellStyle97.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView148.RowsDefaultCellStyle = DataGridViewCellStyle97
        Me.DataGridView148.RowTemplate.Height = 21
        Me.DataGridView148.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView148.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView148.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView148.TabIndex = 63
        '
        'DataGridViewTextBoxColumn261
        '
        Me.DataGridViewTextBoxColumn261.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn261.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn261.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn261.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn261.Name = "DataGridViewTextBoxColumn261"
        Me.DataGridViewTextBoxColumn261.Width = 900
        '
        'DataGridView149
        '
        Me.DataGridView149.AutoGenerateColumns = False
        Me.DataGridView149.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView149.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView149.ColumnHeadersVisible = False
        Me.DataGridView149.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn262})
        Me.DataGridView149.DataSource = Me.JobBindingSource
        Me.DataGridView149.Location = New System.Drawing.Point(305, 90)
        Me.DataGridView149.Name = "DataGridView149"
        Me.DataGridView149.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView149.RowHeadersVisible = False
        Me.DataGridView149.RowHeadersWidth = 50
        Me.DataGridView149.RowTemplate.Height = 21
        Me.DataGridView149.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView149.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView149.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView149.TabIndex = 62
        '
        'DataGridViewTextBoxColumn262
        '
        Me.DataGridViewTextBoxColumn262.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn262.HeaderText = "End"
        Me.DataGridViewTextBoxColumn262.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn262.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn262.Name = "DataGridViewTextBoxColumn262"
        Me.DataGridViewTextBoxColumn262.Width = 150
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(261, 96)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(11, 12)
        Me.Label25.TabIndex = 61
        Me.Label25.Text = "-"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(111, 69)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(98, 12)
        Me.Label26.TabIndex = 60
        Me.Label26.Text = "例: Sales Manager"
        '
        'DataGridView150
        '
        Me.DataGridView150.AutoGenerateColumns = False
        Me.DataGridView150.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView150.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView150.ColumnHeadersVisible = False
        Me.DataGridView150.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn263})
        Me.DataGridView150.DataSource = Me.JobBindingSource
        Me.DataGridView150.Location = New System.Drawing.Point(101, 90)
        Me.DataGridView150.Name = "DataGridView150"
        Me.DataGridView150.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView150.RowHeadersVisible = False
        Me.DataGridView150.RowHeadersWidth = 50
        Me.DataGridView150.RowTemplate.Height = 21
        Me.DataGridView150.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView150.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView150.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView150.TabIndex = 59
        '
        'DataGridViewTextBoxColumn263
        '
        Me.DataGridViewTextBoxColumn263.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn263.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn263.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn263.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn263.Name = "DataGridViewTextBoxColumn263"
        Me.DataGridViewTextBoxColumn263.Width = 150
        '
        'DataGridView151
        '
        Me.DataGridView151.AutoGenerateColumns = False
        Me.DataGridView151.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView151.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView151.ColumnHeadersVisible = False
        Me.DataGridView151.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn264, Me.DataGridViewTextBoxColumn265, Me.DataGridViewTextBoxColumn266, Me.DataGridViewTextBoxColumn267, Me.DataGridViewTextBoxColumn268, Me.DataGridViewTextBoxColumn269, Me.DataGridViewTextBoxColumn270, Me.DataGridViewTextBoxColumn271, Me.DataGridViewTextBoxColumn273, Me.DataGridViewTextBoxColumn274, Me.DataGridViewTextBoxColumn275, Me.DataGridViewTextBoxColumn276, Me.DataGridViewTextBoxColumn277, Me.DataGridViewTextBoxColumn278, Me.DataGridViewTextBoxColumn279, Me.DataGridViewTextBoxColumn280, Me.DataGridViewTextBoxColumn281, Me.DataGridViewTextBoxColumn282, Me.DataGridViewTextBoxColumn283, Me.DataGridViewTextBoxColumn284, Me.DataGridViewTextBoxColumn285})
        Me.DataGridView151.DataSource = Me.JobBindingSource
        Me.DataGridView151.Location = New System.Drawing.Point(101, 48)
        Me.DataGridView151.Name = "DataGridView151"
        Me.DataGridView151.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView151.RowHeadersVisible = False
        Me.DataGridView151.RowHeadersWidth = 50
        Me.DataGridView151.RowTemplate.Height = 21
        Me.DataGridView151.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView151.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView151.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView151.TabIndex = 58
        '
        'DataGridViewTextBoxColumn264
        '
        Me.DataGridViewTextBoxColumn264.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn264.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn264.MaxInputLength = 150
        Me.DataGridViewTextBoxColumn264.Name = "DataGridViewTextBoxColumn264"
        Me.DataGridViewTextBoxColumn264.Width = 400
        '
        'DataGridViewTextBoxColumn265
        '
        Me.DataGridViewTextBoxColumn265.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn265.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn265.Name = "DataGridViewTextBoxColumn265"
        '
        'DataGridViewTextBoxColumn266
        '
        Me.DataGridViewTextBoxColumn266.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn266.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn266.Name = "DataGridViewTextBoxColumn266"
        '
        'DataGridViewTextBoxColumn267
        '
        Me.DataGridViewTextBoxColumn267.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn267.HeaderText = "End"
        Me.DataGridViewTextBoxColumn267.Name = "DataGridViewTextBoxColumn267"
        '
        'DataGridViewTextBoxColumn268
        '
        Me.DataGridViewTextBoxColumn268.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn268.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn268.Name = "DataGridViewTextBoxColumn268"
        '
        'DataGridViewTextBoxColumn269
        '
        Me.DataGridViewTextBoxColumn269.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn269.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn269.Name = "DataGridViewTextBoxColumn269"
        '
        'DataGridViewTextBoxColumn270
        '
        Me.DataGridViewTextBoxColumn270.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn270.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn270.Name = "DataGridViewTextBoxColumn270"
        '
        'DataGridViewTextBoxColumn271
        '
        Me.DataGridViewTextBoxColumn271.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn271.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn271.Name = "DataGridViewTextBoxColumn271"
        '
        'DataGridViewTextBoxColumn273
        '
        Me.DataGridViewTextBoxColumn273.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn273.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn273.Name = "DataGridViewTextBoxColumn273"
        '
        'DataGridViewTextBoxColumn274
        '
        Me.DataGridViewTextBoxColumn274.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn274.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn274.Name = "DataGridViewTextBoxColumn274"
        '
        'DataGridViewTextBoxColumn275
        '
        Me.DataGridViewTextBoxColumn275.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn275.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn275.Name = "DataGridViewTextBoxColumn275"
        '
        'DataGridViewTextBoxColumn276
        '
        Me.DataGridViewTextBoxColumn276.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn276.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn276.Name = "DataGridViewTextBoxColumn276"
        '
        'DataGridViewTextBoxColumn277
        '
        Me.DataGridViewTextBoxColumn277.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn277.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn277.Name = "DataGridViewTextBoxColumn277"
        '
        'DataGridViewTextBoxColumn278
        '
        Me.DataGridViewTextBoxColumn278.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn278.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn278.Name = "DataGridViewTextBoxColumn278"
        '
        'DataGridViewTextBoxColumn279
        '
        Me.DataGridViewTextBoxColumn279.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn279.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn279.Name = "DataGridViewTextBoxColumn279"
        '
        'DataGridViewTextBoxColumn280
        '
        Me.DataGridViewTextBoxColumn280.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn280.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn280.Name = "DataGridViewTextBoxColumn280"
        '
        'DataGridViewTextBoxColumn281
        '
        Me.DataGridViewTextBoxColumn281.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn281.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn281.Name = "DataGridViewTextBoxColumn281"
        '
        'DataGridViewTextBoxColumn282
        '
        Me.DataGridViewTextBoxColumn282.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn282.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn282.Name = "DataGridViewTextBoxColumn282"
        '
        'DataGridViewTextBoxColumn283
        '
        Me.DataGridViewTextBoxColumn283.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn283.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn283.Name = "DataGridViewTextBoxColumn283"
        '
        'DataGridViewTextBoxColumn284
        '
        Me.DataGridViewTextBoxColumn284.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn284.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn284.Name = "DataGridViewTextBoxColumn284"
        '
        'DataGridViewTextBoxColumn285
        '
        Me.DataGridViewTextBoxColumn285.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn285.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn285.Name = "DataGridViewTextBoxColumn285"
        '
        'DataGridView152
        '
        Me.DataGridView152.AutoGenerateColumns = False
        Me.DataGridView152.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView152.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView152.ColumnHeadersVisible = False
        Me.DataGridView152.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn286})
        Me.DataGridView152.DataSource = Me.JobBindingSource
        Me.DataGridView152.Location = New System.Drawing.Point(101, 17)
        Me.DataGridView152.Name = "DataGridView152"
        Me.DataGridView152.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView152.RowHeadersVisible = False
        Me.DataGridView152.RowHeadersWidth = 50
        Me.DataGridView152.RowTemplate.Height = 21
        Me.DataGridView152.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView152.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView152.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView152.TabIndex = 57
        '
        'DataGridViewTextBoxColumn286
        '
        Me.DataGridViewTextBoxColumn286.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn286.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn286.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn286.Name = "DataGridViewTextBoxColumn286"
        Me.DataGridViewTextBoxColumn286.Width = 400
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Label61)
        Me.TabPage9.Controls.Add(Me.Label62)
        Me.TabPage9.Controls.Add(Me.Label63)
        Me.TabPage9.Controls.Add(Me.Label64)
        Me.TabPage9.Controls.Add(Me.Label65)
        Me.TabPage9.Controls.Add(Me.DataGridView153)
        Me.TabPage9.Controls.Add(Me.DataGridView154)
        Me.TabPage9.Controls.Add(Me.DataGridView155)
        Me.TabPage9.Controls.Add(Me.DataGridView156)
        Me.TabPage9.Controls.Add(Me.DataGridView157)
        Me.TabPage9.Controls.Add(Me.DataGridView158)
        Me.TabPage9.Controls.Add(Me.DataGridView159)
        Me.TabPage9.Controls.Add(Me.DataGridView160)
        Me.TabPage9.Controls.Add(Me.DataGridView161)
        Me.TabPage9.Controls.Add(Me.DataGridView162)
        Me.TabPage9.Controls.Add(Me.DataGridView163)
        Me.TabPage9.Controls.Add(Me.DataGridView164)
        Me.TabPage9.Controls.Add(Me.DataGridView165)
        Me.TabPage9.Controls.Add(Me.DataGridView166)
        Me.TabPage9.Controls.Add(Me.DataGridView167)
        Me.TabPage9.Controls.Add(Me.DataGridView168)
        Me.TabPage9.Controls.Add(Me.Label27)
        Me.TabPage9.Controls.Add(Me.Label28)
        Me.TabPage9.Controls.Add(Me.DataGridView169)
        Me.TabPage9.Controls.Add(Me.DataGridView170)
        Me.TabPage9.Controls.Add(Me.DataGridView171)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(910, 501)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "職歴9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(20, 152)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(79, 11)
        Me.Label61.TabIndex = 82
        Me.Label61.Text = "（各150字以内）"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(7, 137)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(53, 12)
        Me.Label62.TabIndex = 81
        Me.Label62.Text = "職務内容"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(7, 96)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(29, 12)
        Me.Label63.TabIndex = 80
        Me.Label63.Text = "期間"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(7, 54)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(65, 12)
        Me.Label64.TabIndex = 79
        Me.Label64.Text = "ジョブタイトル"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(6, 23)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(41, 12)
        Me.Label65.TabIndex = 78
        Me.Label65.Text = "会社名"
        '
        'DataGridView153
        '
        Me.DataGridView153.AutoGenerateColumns = False
        Me.DataGridView153.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView153.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView153.ColumnHeadersVisible = False
        Me.DataGridView153.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn287})
        Me.DataGridView153.DataSource = Me.JobBindingSource
        DataGridViewCellStyle98.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle98.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle98.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle98.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle98.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle98.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle98.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView153.DefaultCellStyle = DataGridViewCellStyle98
        Me.DataGridView153.Location = New System.Drawing.Point(100, 467)
        Me.DataGridView153.Name = "DataGridView153"
        Me.DataGridView153.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView153.RowHeadersVisible = False
        Me.DataGridView153.RowHeadersWidth = 50
        DataGridViewCellStyle99.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView153.RowsDefaultCellStyle = DataGridViewCellStyle99
        Me.DataGridView153.RowTemplate.Height = 21
        Me.DataGridView153.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView153.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView153.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView153.TabIndex = 77
        '
        'DataGridViewTextBoxColumn287
        '
        Me.DataGridViewTextBoxColumn287.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn287.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn287.MaxInputLength = 300
        Me.DataGridViewTextBoxColumn287.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn287.Name = "DataGridViewTextBoxColumn287"
        Me.DataGridViewTextBoxColumn287.Width = 900
        '
        'DataGridView154
        '
        Me.DataGridView154.AutoGenerateColumns = False
        Me.DataGridView154.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView154.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView154.ColumnHeadersVisible = False
        Me.DataGridView154.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn288})
        Me.DataGridView154.DataSource = Me.JobBindingSource
        DataGridViewCellStyle101.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle101.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle101.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle101.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle101.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle101.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView154.DefaultCellStyle = DataGridViewCellStyle101
        Me.DataGridView154.Location = New System.Drawing.Point(100, 443)
        Me.DataGridView154.Name = "DataGridView154"
        Me.DataGridView154.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView154.RowHeadersVisible = False
        Me.DataGridView154.RowHeadersWidth = 50
        DataGridViewCellStyle102.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView154.RowsDefaultCellStyle = DataGridViewCellStyle102
        Me.DataGridView154.RowTemplate.Height = 21
        Me.DataGridView154.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView154.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView154.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView154.TabIndex = 76
        '
        'DataGridViewTextBoxColumn288
        '
        Me.DataGridViewTextBoxColumn288.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn288.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn288.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn288.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn288.Name = "DataGridViewTextBoxColumn288"
        Me.DataGridViewTextBoxColumn288.Width = 900
        '
        'DataGridView155
        '
        Me.DataGridView155.AutoGenerateColumns = False
        Me.DataGridView155.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView155.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView155.ColumnHeadersVisible = False
        Me.DataGridView155.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn289})
        Me.DataGridView155.DataSource = Me.JobBindingSource
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle103.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle103.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle103.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle103.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle103.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle103.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView155.DefaultCellStyle = DataGridViewCellStyle103
        Me.DataGridView155.Location = New System.Drawing.Point(100, 419)
        Me.DataGridView155.Name = "DataGridView155"
        Me.DataGridView155.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView155.RowHeadersVisible = False
        Me.DataGridView155.RowHeadersWidth = 50
        DataGridViewCellStyle104.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView155.RowsDefaultCellStyle = DataGridViewCellStyle104
        Me.DataGridView155.RowTemplate.Height = 21
        Me.DataGridView155.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView155.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView155.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView155.TabIndex = 75
        '
        'DataGridViewTextBoxColumn289
        '
        Me.DataGridViewTextBoxColumn289.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn289.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn289.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn289.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn289.Name = "DataGridViewTextBoxColumn289"
        Me.DataGridViewTextBoxColumn289.Width = 900
        '
        'DataGridView156
        '
        Me.DataGridView156.AutoGenerateColumns = False
        Me.DataGridView156.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub


End Class
