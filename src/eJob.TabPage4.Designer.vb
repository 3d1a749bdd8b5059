Partial Class eJob
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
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
        Me.DataGridView57.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView57.RowHeadersVisible = False
        Me.DataGridView57.RowHeadersWidth = 50
        Me.DataGridView57.RowTemplate.Height = 21
        Me.DataGridView57.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView57.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView57.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView57.TabIndex = 57
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn82.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn82.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.Width = 400
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.Label37)
        Me.TabPage4.Controls.Add(Me.Label38)
        Me.TabPage4.Controls.Add(Me.Label39)
        Me.TabPage4.Controls.Add(Me.Label40)
        Me.TabPage4.Controls.Add(Me.DataGridView58)
        Me.TabPage4.Controls.Add(Me.DataGridView59)
        Me.TabPage4.Controls.Add(Me.DataGridView60)
        Me.TabPage4.Controls.Add(Me.DataGridView61)
        Me.TabPage4.Controls.Add(Me.DataGridView62)
        Me.TabPage4.Controls.Add(Me.DataGridView63)
        Me.TabPage4.Controls.Add(Me.DataGridView64)
        Me.TabPage4.Controls.Add(Me.DataGridView65)
        Me.TabPage4.Controls.Add(Me.DataGridView66)
        Me.TabPage4.Controls.Add(Me.DataGridView67)
        Me.TabPage4.Controls.Add(Me.DataGridView68)
        Me.TabPage4.Controls.Add(Me.DataGridView69)
        Me.TabPage4.Controls.Add(Me.DataGridView70)
        Me.TabPage4.Controls.Add(Me.DataGridView71)
        Me.TabPage4.Controls.Add(Me.DataGridView72)
        Me.TabPage4.Controls.Add(Me.DataGridView73)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.DataGridView74)
        Me.TabPage4.Controls.Add(Me.DataGridView75)
        Me.TabPage4.Controls.Add(Me.DataGridView76)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(910, 501)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "職歴4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(20, 150)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(79, 11)
        Me.Label36.TabIndex = 82
        Me.Label36.Text = "（各150字以内）"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(7, 135)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(53, 12)
        Me.Label37.TabIndex = 81
        Me.Label37.Text = "職務内容"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(7, 94)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(29, 12)
        Me.Label38.TabIndex = 80
        Me.Label38.Text = "期間"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(7, 52)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 12)
        Me.Label39.TabIndex = 79
        Me.Label39.Text = "ジョブタイトル"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 21)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(41, 12)
        Me.Label40.TabIndex = 78
        Me.Label40.Text = "会社名"
        '
        'DataGridView58
        '
        Me.DataGridView58.AutoGenerateColumns = False
        Me.DataGridView58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView58.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView58.ColumnHeadersVisible = False
        Me.DataGridView58.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn83})
        Me.DataGridView58.DataSource = Me.JobBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView58.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView58.Location = New System.Drawing.Point(100, 465)
        Me.DataGridView58.Name = "DataGridView58"
        Me.DataGridView58.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView58.RowHeadersVisible = False
        Me.DataGridView58.RowHeadersWidth = 50
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView58.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView58.RowTemplate.Height = 21
        Me.DataGridView58.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView58.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView58.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView58.TabIndex = 77
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn83.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn83.MaxInputLength = 300
        Me.DataGridViewTextBoxColumn83.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.Width = 900
        '
        'DataGridView59
        '
        Me.DataGridView59.AutoGenerateColumns = False
        Me.DataGridView59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView59.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView59.ColumnHeadersVisible = False
        Me.DataGridView59.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn84})
        Me.DataGridView59.DataSource = Me.JobBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView59.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView59.Location = New System.Drawing.Point(100, 441)
        Me.DataGridView59.Name = "DataGridView59"
        Me.DataGridView59.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView59.RowHeadersVisible = False
        Me.DataGridView59.RowHeadersWidth = 50
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView59.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView59.RowTemplate.Height = 21
        Me.DataGridView59.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView59.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView59.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView59.TabIndex = 76
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn84.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn84.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn84.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.Width = 900
        '
        'DataGridView60
        '
        Me.DataGridView60.AutoGenerateColumns = False
        Me.DataGridView60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView60.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView60.ColumnHeadersVisible = False
        Me.DataGridView60.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn85})
        Me.DataGridView60.DataSource = Me.JobBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView60.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView60.Location = New System.Drawing.Point(100, 417)
        Me.DataGridView60.Name = "DataGridView60"
        Me.DataGridView60.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView60.RowHeadersVisible = False
        Me.DataGridView60.RowHeadersWidth = 50
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView60.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView60.RowTemplate.Height = 21
        Me.DataGridView60.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView60.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView60.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView60.TabIndex = 75
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn85.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn85.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn85.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.Width = 900
        '
        'DataGridView61
        '
        Me.DataGridView61.AutoGenerateColumns = False
        Me.DataGridView61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView61.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView61.ColumnHeadersVisible = False
        Me.DataGridView61.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn86})
        Me.DataGridView61.DataSource = Me.JobBindingSource
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView61.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView61.Location = New System.Drawing.Point(100, 393)
        Me.DataGridView61.Name = "DataGridView61"
        Me.DataGridView61.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView61.RowHeadersVisible = False
        Me.DataGridView61.RowHeadersWidth = 50
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView61.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView61.RowTemplate.Height = 21
        Me.DataGridView61.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView61.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView61.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView61.TabIndex = 74
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn86.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn86.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn86.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.Width = 900
        '
        'DataGridView62
        '
        Me.DataGridView62.AutoGenerateColumns = False
        Me.DataGridView62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView62.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView62.ColumnHeadersVisible = False
        Me.DataGridView62.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn87})
        Me.DataGridView62.DataSource = Me.JobBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView62.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView62.Location = New System.Drawing.Point(100, 369)
        Me.DataGridView62.Name = "DataGridView62"
        Me.DataGridView62.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView62.RowHeadersVisible = False
        Me.DataGridView62.RowHeadersWidth = 50
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView62.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView62.RowTemplate.Height = 21
        Me.DataGridView62.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView62.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView62.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView62.TabIndex = 73
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn87.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn87.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn87.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.Width = 900
        '
        'DataGridView63
        '
        Me.DataGridView63.AutoGenerateColumns = False
        Me.DataGridView63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView63.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView63.ColumnHeadersVisible = False
        Me.DataGridView63.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn88})
        Me.DataGridView63.DataSource = Me.JobBindingSource
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView63.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView63.Location = New System.Drawing.Point(100, 345)
        Me.DataGridView63.Name = "DataGridView63"
        Me.DataGridView63.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView63.RowHeadersVisible = False
        Me.DataGridView63.RowHeadersWidth = 50
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView63.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView63.RowTemplate.Height = 21
        Me.DataGridView63.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView63.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView63.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView63.TabIndex = 72
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn88.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn88.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn88.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.Width = 900
        '
        'DataGridView64
        '
        Me.DataGridView64.AutoGenerateColumns = False
        Me.DataGridView64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView64.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView64.ColumnHeadersVisible = False
        Me.DataGridView64.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn89})
        Me.DataGridView64.DataSource = Me.JobBindingSource
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView64.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView64.Location = New System.Drawing.Point(100, 321)
        Me.DataGridView64.Name = "DataGridView64"
        Me.DataGridView64.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView64.RowHeadersVisible = False
        Me.DataGridView64.RowHeadersWidth = 50
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView64.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView64.RowTemplate.Height = 21
        Me.DataGridView64.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView64.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView64.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView64.TabIndex = 71
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn89.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn89.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn89.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.Width = 900
        '
        'DataGridView65
        '
        Me.DataGridView65.AutoGenerateColumns = False
        Me.DataGridView65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView65.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView65.ColumnHeadersVisible = False
        Me.DataGridView65.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn90})
        Me.DataGridView65.DataSource = Me.JobBindingSource
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView65.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView65.Location = New System.Drawing.Point(100, 297)
        Me.DataGridView65.Name = "DataGridView65"
        Me.DataGridView65.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView65.RowHeadersVisible = False
        Me.DataGridView65.RowHeadersWidth = 50
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView65.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView65.RowTemplate.Height = 21
        Me.DataGridView65.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView65.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView65.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView65.TabIndex = 70
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn90.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn90.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn90.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.Width = 900
        '
        'DataGridView66
        '
        Me.DataGridView66.AutoGenerateColumns = False
        Me.DataGridView66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView66.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView66.ColumnHeadersVisible = False
        Me.DataGridView66.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn91})
        Me.DataGridView66.DataSource = Me.JobBindingSource
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView66.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView66.Location = New System.Drawing.Point(100, 273)
        Me.DataGridView66.Name = "DataGridView66"
        Me.DataGridView66.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView66.RowHeadersVisible = False
        Me.DataGridView66.RowHeadersWidth = 50
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView66.RowsDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView66.RowTemplate.Height = 21
        Me.DataGridView66.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView66.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView66.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView66.TabIndex = 69
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn91.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn91.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn91.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.Width = 900
        '
        'DataGridView67
        '
        Me.DataGridView67.AutoGenerateColumns = False
        Me.DataGridView67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView67.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView67.ColumnHeadersVisible = False
        Me.DataGridView67.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn92})
        Me.DataGridView67.DataSource = Me.JobBindingSource
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView67.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView67.Location = New System.Drawing.Point(100, 249)
        Me.DataGridView67.Name = "DataGridView67"
        Me.DataGridView67.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView67.RowHeadersVisible = False
        Me.DataGridView67.RowHeadersWidth = 50
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView67.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView67.RowTemplate.Height = 21
        Me.DataGridView67.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView67.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView67.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView67.TabIndex = 68
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn92.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn92.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn92.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.Width = 900
        '
        'DataGridView68
        '
        Me.DataGridView68.AutoGenerateColumns = False
        Me.DataGridView68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView68.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView68.ColumnHeadersVisible = False
        Me.DataGridView68.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn93})
        Me.DataGridView68.DataSource = Me.JobBindingSource
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView68.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView68.Location = New System.Drawing.Point(100, 225)
        Me.DataGridView68.Name = "DataGridView68"
        Me.DataGridView68.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView68.RowHeadersVisible = False
        Me.DataGridView68.RowHeadersWidth = 50
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView68.RowsDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView68.RowTemplate.Height = 21
        Me.DataGridView68.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView68.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView68.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView68.TabIndex = 67
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn93.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn93.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn93.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.Width = 900
        '
        'DataGridView69
        '
        Me.DataGridView69.AutoGenerateColumns = False
        Me.DataGridView69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView69.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView69.ColumnHeadersVisible = False
        Me.DataGridView69.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn94})
        Me.DataGridView69.DataSource = Me.JobBindingSource
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView69.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView69.Location = New System.Drawing.Point(100, 201)
        Me.DataGridView69.Name = "DataGridView69"
        Me.DataGridView69.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView69.RowHeadersVisible = False
        Me.DataGridView69.RowHeadersWidth = 50
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView69.RowsDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView69.RowTemplate.Height = 21
        Me.DataGridView69.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView69.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView69.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView69.TabIndex = 66
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn94.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn94.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn94.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.Width = 900
        '
        'DataGridView70
        '
        Me.DataGridView70.AutoGenerateColumns = False
        Me.DataGridView70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView70.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView70.ColumnHeadersVisible = False
        Me.DataGridView70.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn95})
        Me.DataGridView70.DataSource = Me.JobBindingSource
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView70.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView70.Location = New System.Drawing.Point(100, 177)
        Me.DataGridView70.Name = "DataGridView70"
        Me.DataGridView70.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView70.RowHeadersVisible = False
        Me.DataGridView70.RowHeadersWidth = 50
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView70.RowsDefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridView70.RowTemplate.Height = 21
        Me.DataGridView70.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView70.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView70.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView70.TabIndex = 65
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn95.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn95.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn95.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.Width = 900
        '
        'DataGridView71
        '
        Me.DataGridView71.AutoGenerateColumns = False
        Me.DataGridView71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView71.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView71.ColumnHeadersVisible = False
        Me.DataGridView71.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn97})
        Me.DataGridView71.DataSource = Me.JobBindingSource
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView71.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridView71.Location = New System.Drawing.Point(100, 153)
        Me.DataGridView71.Name = "DataGridView71"
        Me.DataGridView71.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView71.RowHeadersVisible = False
        Me.DataGridView71.RowHeadersWidth = 50
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView71.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridView71.RowTemplate.Height = 21
        Me.DataGridView71.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView71.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView71.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView71.TabIndex = 64
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn97.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn97.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn97.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.Width = 900
        '
        'DataGridView72
        '
        Me.DataGridView72.AutoGenerateColumns = False
        Me.DataGridView72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView72.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView72.ColumnHeadersVisible = False
        Me.DataGridView72.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn98})
        Me.DataGridView72.DataSource = Me.JobBindingSource
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView72.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridView72.Location = New System.Drawing.Point(100, 129)
        Me.DataGridView72.Name = "DataGridView72"
        Me.DataGridView72.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView72.RowHeadersVisible = False
        Me.DataGridView72.RowHeadersWidth = 50
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView72.RowsDefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridView72.RowTemplate.Height = 21
        Me.DataGridView72.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView72.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView72.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView72.TabIndex = 63
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn98.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn98.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn98.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.Width = 900
        '
        'DataGridView73
        '
        Me.DataGridView73.AutoGenerateColumns = False
        Me.DataGridView73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView73.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView73.ColumnHeadersVisible = False
        Me.DataGridView73.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn99})
        Me.DataGridView73.DataSource = Me.JobBindingSource
        Me.DataGridView73.Location = New System.Drawing.Point(304, 88)
        Me.DataGridView73.Name = "DataGridView73"
        Me.DataGridView73.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView73.RowHeadersVisible = False
        Me.DataGridView73.RowHeadersWidth = 50
        Me.DataGridView73.RowTemplate.Height = 21
        Me.DataGridView73.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView73.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView73.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView73.TabIndex = 62
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn99.HeaderText = "End"
        Me.DataGridViewTextBoxColumn99.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn99.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.Width = 150
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(260, 94)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(11, 12)
        Me.Label17.TabIndex = 61
        Me.Label17.Text = "-"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(110, 67)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(98, 12)
        Me.Label18.TabIndex = 60
        Me.Label18.Text = "例: Sales Manager"
        '
        'DataGridView74
        '
        Me.DataGridView74.AutoGenerateColumns = False
        Me.DataGridView74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView74.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView74.ColumnHeadersVisible = False
        Me.DataGridView74.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn100})
        Me.DataGridView74.DataSource = Me.JobBindingSource
        Me.DataGridView74.Location = New System.Drawing.Point(100, 88)
        Me.DataGridView74.Name = "DataGridView74"
        Me.DataGridView74.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView74.RowHeadersVisible = False
        Me.DataGridView74.RowHeadersWidth = 50
        Me.DataGridView74.RowTemplate.Height = 21
        Me.DataGridView74.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView74.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView74.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView74.TabIndex = 59
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn100.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn100.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn100.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.Width = 150
        '
        'DataGridView75
        '
        Me.DataGridView75.AutoGenerateColumns = False
        Me.DataGridView75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView75.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView75.ColumnHeadersVisible = False
        Me.DataGridView75.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122})
        Me.DataGridView75.DataSource = Me.JobBindingSource
        Me.DataGridView75.Location = New System.Drawing.Point(100, 46)
        Me.DataGridView75.Name = "DataGridView75"
        Me.DataGridView75.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView75.RowHeadersVisible = False
        Me.DataGridView75.RowHeadersWidth = 50
        Me.DataGridView75.RowTemplate.Height = 21
        Me.DataGridView75.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView75.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView75.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView75.TabIndex = 58
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn101.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn101.MaxInputLength = 150
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.Width = 400
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn102.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn103.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn104.HeaderText = "End"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn105.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn106.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn107.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn108.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn109.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn110.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn111.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn112.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn113.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn114.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn115.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn116.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn117.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn119.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn120.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn121.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn122.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        '
        'DataGridView76
        '
        Me.DataGridView76.AutoGenerateColumns = False
        Me.DataGridView76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView76.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView76.ColumnHeadersVisible = False
        Me.DataGridView76.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn123})
        Me.DataGridView76.DataSource = Me.JobBindingSource
        Me.DataGridView76.Location = New System.Drawing.Point(100, 15)
        Me.DataGridView76.Name = "DataGridView76"
        Me.DataGridView76.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView76.RowHeadersVisible = False
        Me.DataGridView76.RowHeadersWidth = 50
        Me.DataGridView76.RowTemplate.Height = 21
        Me.DataGridView76.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView76.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView76.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView76.TabIndex = 57
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn123.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn123.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        Me.DataGridViewTextBoxColumn123.Width = 400
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.Label42)
        Me.TabPage5.Controls.Add(Me.Label43)
        Me.TabPage5.Controls.Add(Me.Label44)
        Me.TabPage5.Controls.Add(Me.Label45)
        Me.TabPage5.Controls.Add(Me.DataGridView77)
        Me.TabPage5.Controls.Add(Me.DataGridView78)
        Me.TabPage5.Controls.Add(Me.DataGridView79)
        Me.TabPage5.Controls.Add(Me.DataGridView80)
        Me.TabPage5.Controls.Add(Me.DataGridView81)
        Me.TabPage5.Controls.Add(Me.DataGridView82)
        Me.TabPage5.Controls.Add(Me.DataGridView83)
        Me.TabPage5.Controls.Add(Me.DataGridView84)
        Me.TabPage5.Controls.Add(Me.DataGridView85)
        Me.TabPage5.Controls.Add(Me.DataGridView86)
        Me.TabPage5.Controls.Add(Me.DataGridView87)
        Me.TabPage5.Controls.Add(Me.DataGridView88)
        Me.TabPage5.Controls.Add(Me.DataGridView89)
        Me.TabPage5.Controls.Add(Me.DataGridView90)
        Me.TabPage5.Controls.Add(Me.DataGridView91)
        Me.TabPage5.Controls.Add(Me.DataGridView92)
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.Controls.Add(Me.Label20)
        Me.TabPage5.Controls.Add(Me.DataGridView93)
        Me.TabPage5.Controls.Add(Me.DataGridView94)
        Me.TabPage5.Controls.Add(Me.DataGridView95)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(910, 501)
        Me.TabPage5.TabIndex = 4
    End Sub
End Class
