Partial Class eJob
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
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
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridView38
        '
        Me.DataGridView38.AutoGenerateColumns = False
        Me.DataGridView38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView38.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView38.ColumnHeadersVisible = false
        Me.DataGridView38.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn41})
        Me.DataGridView38.DataSource = Me.JobBindingSource
        Me.DataGridView38.Location = New System.Drawing.Point(102, 19)
        Me.DataGridView38.Name = "DataGridView38"
        Me.DataGridView38.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView38.RowHeadersVisible = false
        Me.DataGridView38.RowHeadersWidth = 50
        Me.DataGridView38.RowTemplate.Height = 21
        Me.DataGridView38.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView38.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView38.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView38.TabIndex = 57
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn41.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Width = 400
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 154)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 11)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "（各150字以内）"
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.Location = New System.Drawing.Point(7, 139)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 45
        Me.Label9.Text = "職務内容"
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.Location = New System.Drawing.Point(7, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "期間"
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.Location = New System.Drawing.Point(7, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 12)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "ジョブタイトル"
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.Location = New System.Drawing.Point(6, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 12)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "会社名"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.Label35)
        Me.TabPage3.Controls.Add(Me.DataGridView39)
        Me.TabPage3.Controls.Add(Me.DataGridView40)
        Me.TabPage3.Controls.Add(Me.DataGridView41)
        Me.TabPage3.Controls.Add(Me.DataGridView42)
        Me.TabPage3.Controls.Add(Me.DataGridView43)
        Me.TabPage3.Controls.Add(Me.DataGridView44)
        Me.TabPage3.Controls.Add(Me.DataGridView45)
        Me.TabPage3.Controls.Add(Me.DataGridView46)
        Me.TabPage3.Controls.Add(Me.DataGridView47)
        Me.TabPage3.Controls.Add(Me.DataGridView48)
        Me.TabPage3.Controls.Add(Me.DataGridView49)
        Me.TabPage3.Controls.Add(Me.DataGridView50)
        Me.TabPage3.Controls.Add(Me.DataGridView51)
        Me.TabPage3.Controls.Add(Me.DataGridView52)
        Me.TabPage3.Controls.Add(Me.DataGridView53)
        Me.TabPage3.Controls.Add(Me.DataGridView54)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.DataGridView55)
        Me.TabPage3.Controls.Add(Me.DataGridView56)
        Me.TabPage3.Controls.Add(Me.DataGridView57)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(910, 501)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "職歴3"
        Me.TabPage3.UseVisualStyleBackColor = true
        '
        'Label31
        '
        Me.Label31.AutoSize = true
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label31.Location = New System.Drawing.Point(20, 152)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(79, 11)
        Me.Label31.TabIndex = 82
        Me.Label31.Text = "（各150字以内）"
        '
        'Label32
        '
        Me.Label32.AutoSize = true
        Me.Label32.Location = New System.Drawing.Point(7, 137)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(53, 12)
        Me.Label32.TabIndex = 81
        Me.Label32.Text = "職務内容"
        '
        'Label33
        '
        Me.Label33.AutoSize = true
        Me.Label33.Location = New System.Drawing.Point(7, 96)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(29, 12)
        Me.Label33.TabIndex = 80
        Me.Label33.Text = "期間"
        '
        'Label34
        '
        Me.Label34.AutoSize = true
        Me.Label34.Location = New System.Drawing.Point(7, 54)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(65, 12)
        Me.Label34.TabIndex = 79
        Me.Label34.Text = "ジョブタイトル"
        '
        'Label35
        '
        Me.Label35.AutoSize = true
        Me.Label35.Location = New System.Drawing.Point(6, 23)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(41, 12)
        Me.Label35.TabIndex = 78
        Me.Label35.Text = "会社名"
        '
        'DataGridView39
        '
        Me.DataGridView39.AutoGenerateColumns = False
        Me.DataGridView39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView39.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView39.ColumnHeadersVisible = false
        Me.DataGridView39.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn42})
        Me.DataGridView39.DataSource = Me.JobBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView39.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView39.Location = New System.Drawing.Point(100, 467)
        Me.DataGridView39.Name = "DataGridView39"
        Me.DataGridView39.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView39.RowHeadersVisible = false
        Me.DataGridView39.RowHeadersWidth = 50
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView39.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView39.RowTemplate.Height = 21
        Me.DataGridView39.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView39.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView39.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView39.TabIndex = 77
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn42.MaxInputLength = 300
        Me.DataGridViewTextBoxColumn42.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 900
        '
        'DataGridView40
        '
        Me.DataGridView40.AutoGenerateColumns = False
        Me.DataGridView40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView40.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView40.ColumnHeadersVisible = false
        Me.DataGridView40.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn43})
        Me.DataGridView40.DataSource = Me.JobBindingSource
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView40.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView40.Location = New System.Drawing.Point(100, 443)
        Me.DataGridView40.Name = "DataGridView40"
        Me.DataGridView40.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView40.RowHeadersVisible = false
        Me.DataGridView40.RowHeadersWidth = 50
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView40.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView40.RowTemplate.Height = 21
        Me.DataGridView40.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView40.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView40.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView40.TabIndex = 76
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn43.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn43.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 900
        '
        'DataGridView41
        '
        Me.DataGridView41.AutoGenerateColumns = False
        Me.DataGridView41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView41.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView41.ColumnHeadersVisible = false
        Me.DataGridView41.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn44})
        Me.DataGridView41.DataSource = Me.JobBindingSource
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView41.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView41.Location = New System.Drawing.Point(100, 419)
        Me.DataGridView41.Name = "DataGridView41"
        Me.DataGridView41.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView41.RowHeadersVisible = false
        Me.DataGridView41.RowHeadersWidth = 50
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView41.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView41.RowTemplate.Height = 21
        Me.DataGridView41.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView41.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView41.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView41.TabIndex = 75
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn44.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn44.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 900
        '
        'DataGridView42
        '
        Me.DataGridView42.AutoGenerateColumns = False
        Me.DataGridView42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView42.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView42.ColumnHeadersVisible = false
        Me.DataGridView42.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn45})
        Me.DataGridView42.DataSource = Me.JobBindingSource
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView42.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView42.Location = New System.Drawing.Point(100, 395)
        Me.DataGridView42.Name = "DataGridView42"
        Me.DataGridView42.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView42.RowHeadersVisible = false
        Me.DataGridView42.RowHeadersWidth = 50
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView42.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView42.RowTemplate.Height = 21
        Me.DataGridView42.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView42.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView42.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView42.TabIndex = 74
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn45.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn45.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 900
        '
        'DataGridView43
        '
        Me.DataGridView43.AutoGenerateColumns = False
        Me.DataGridView43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView43.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView43.ColumnHeadersVisible = false
        Me.DataGridView43.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn46})
        Me.DataGridView43.DataSource = Me.JobBindingSource
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView43.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView43.Location = New System.Drawing.Point(100, 371)
        Me.DataGridView43.Name = "DataGridView43"
        Me.DataGridView43.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView43.RowHeadersVisible = false
        Me.DataGridView43.RowHeadersWidth = 50
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView43.RowsDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView43.RowTemplate.Height = 21
        Me.DataGridView43.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView43.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView43.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView43.TabIndex = 73
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn46.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn46.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 900
        '
        'DataGridView44
        '
        Me.DataGridView44.AutoGenerateColumns = False
        Me.DataGridView44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView44.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView44.ColumnHeadersVisible = false
        Me.DataGridView44.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn47})
        Me.DataGridView44.DataSource = Me.JobBindingSource
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView44.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView44.Location = New System.Drawing.Point(100, 347)
        Me.DataGridView44.Name = "DataGridView44"
        Me.DataGridView44.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView44.RowHeadersVisible = false
        Me.DataGridView44.RowHeadersWidth = 50
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView44.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView44.RowTemplate.Height = 21
        Me.DataGridView44.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView44.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView44.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView44.TabIndex = 72
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn47.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn47.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 900
        '
        'DataGridView45
        '
        Me.DataGridView45.AutoGenerateColumns = False
        Me.DataGridView45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView45.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView45.ColumnHeadersVisible = false
        Me.DataGridView45.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn48})
        Me.DataGridView45.DataSource = Me.JobBindingSource
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView45.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView45.Location = New System.Drawing.Point(100, 323)
        Me.DataGridView45.Name = "DataGridView45"
        Me.DataGridView45.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView45.RowHeadersVisible = false
        Me.DataGridView45.RowHeadersWidth = 50
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView45.RowsDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView45.RowTemplate.Height = 21
        Me.DataGridView45.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView45.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView45.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView45.TabIndex = 71
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn48.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn48.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 900
        '
        'DataGridView46
        '
        Me.DataGridView46.AutoGenerateColumns = False
        Me.DataGridView46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView46.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView46.ColumnHeadersVisible = false
        Me.DataGridView46.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn49})
        Me.DataGridView46.DataSource = Me.JobBindingSource
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView46.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView46.Location = New System.Drawing.Point(100, 299)
        Me.DataGridView46.Name = "DataGridView46"
        Me.DataGridView46.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView46.RowHeadersVisible = false
        Me.DataGridView46.RowHeadersWidth = 50
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView46.RowsDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView46.RowTemplate.Height = 21
        Me.DataGridView46.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView46.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView46.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView46.TabIndex = 70
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn49.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn49.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Width = 900
        '
        'DataGridView47
        '
        Me.DataGridView47.AutoGenerateColumns = False
        Me.DataGridView47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView47.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView47.ColumnHeadersVisible = false
        Me.DataGridView47.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn50})
        Me.DataGridView47.DataSource = Me.JobBindingSource
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView47.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView47.Location = New System.Drawing.Point(100, 275)
        Me.DataGridView47.Name = "DataGridView47"
        Me.DataGridView47.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView47.RowHeadersVisible = false
        Me.DataGridView47.RowHeadersWidth = 50
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView47.RowsDefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridView47.RowTemplate.Height = 21
        Me.DataGridView47.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView47.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView47.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView47.TabIndex = 69
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn50.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn50.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Width = 900
        '
        'DataGridView48
        '
        Me.DataGridView48.AutoGenerateColumns = False
        Me.DataGridView48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView48.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView48.ColumnHeadersVisible = false
        Me.DataGridView48.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn51})
        Me.DataGridView48.DataSource = Me.JobBindingSource
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView48.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridView48.Location = New System.Drawing.Point(100, 251)
        Me.DataGridView48.Name = "DataGridView48"
        Me.DataGridView48.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView48.RowHeadersVisible = false
        Me.DataGridView48.RowHeadersWidth = 50
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView48.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridView48.RowTemplate.Height = 21
        Me.DataGridView48.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView48.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView48.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView48.TabIndex = 68
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn51.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn51.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Width = 900
        '
        'DataGridView49
        '
        Me.DataGridView49.AutoGenerateColumns = False
        Me.DataGridView49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView49.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView49.ColumnHeadersVisible = false
        Me.DataGridView49.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn53})
        Me.DataGridView49.DataSource = Me.JobBindingSource
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle29.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView49.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridView49.Location = New System.Drawing.Point(100, 227)
        Me.DataGridView49.Name = "DataGridView49"
        Me.DataGridView49.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView49.RowHeadersVisible = false
        Me.DataGridView49.RowHeadersWidth = 50
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView49.RowsDefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridView49.RowTemplate.Height = 21
        Me.DataGridView49.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView49.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView49.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView49.TabIndex = 67
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn53.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn53.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Width = 900
        '
        'DataGridView50
        '
        Me.DataGridView50.AutoGenerateColumns = False
        Me.DataGridView50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView50.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView50.ColumnHeadersVisible = false
        Me.DataGridView50.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn54})
        Me.DataGridView50.DataSource = Me.JobBindingSource
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle31.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView50.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridView50.Location = New System.Drawing.Point(100, 203)
        Me.DataGridView50.Name = "DataGridView50"
        Me.DataGridView50.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView50.RowHeadersVisible = false
        Me.DataGridView50.RowHeadersWidth = 50
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView50.RowsDefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridView50.RowTemplate.Height = 21
        Me.DataGridView50.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView50.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView50.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView50.TabIndex = 66
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn54.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn54.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Width = 900
        '
        'DataGridView51
        '
        Me.DataGridView51.AutoGenerateColumns = False
        Me.DataGridView51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView51.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView51.ColumnHeadersVisible = false
        Me.DataGridView51.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn55})
        Me.DataGridView51.DataSource = Me.JobBindingSource
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle33.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView51.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridView51.Location = New System.Drawing.Point(100, 179)
        Me.DataGridView51.Name = "DataGridView51"
        Me.DataGridView51.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView51.RowHeadersVisible = false
        Me.DataGridView51.RowHeadersWidth = 50
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView51.RowsDefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridView51.RowTemplate.Height = 21
        Me.DataGridView51.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView51.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView51.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView51.TabIndex = 65
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn55.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn55.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Width = 900
        '
        'DataGridView52
        '
        Me.DataGridView52.AutoGenerateColumns = False
        Me.DataGridView52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView52.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView52.ColumnHeadersVisible = false
        Me.DataGridView52.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn56})
        Me.DataGridView52.DataSource = Me.JobBindingSource
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle35.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView52.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridView52.Location = New System.Drawing.Point(100, 155)
        Me.DataGridView52.Name = "DataGridView52"
        Me.DataGridView52.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView52.RowHeadersVisible = false
        Me.DataGridView52.RowHeadersWidth = 50
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView52.RowsDefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridView52.RowTemplate.Height = 21
        Me.DataGridView52.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView52.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView52.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView52.TabIndex = 64
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn56.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn56.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn56.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.Width = 900
        '
        'DataGridView53
        '
        Me.DataGridView53.AutoGenerateColumns = False
        Me.DataGridView53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView53.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView53.ColumnHeadersVisible = false
        Me.DataGridView53.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn57})
        Me.DataGridView53.DataSource = Me.JobBindingSource
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle37.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView53.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridView53.Location = New System.Drawing.Point(100, 131)
        Me.DataGridView53.Name = "DataGridView53"
        Me.DataGridView53.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView53.RowHeadersVisible = false
        Me.DataGridView53.RowHeadersWidth = 50
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView53.RowsDefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridView53.RowTemplate.Height = 21
        Me.DataGridView53.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView53.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView53.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView53.TabIndex = 63
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn57.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn57.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Width = 900
        '
        'DataGridView54
        '
        Me.DataGridView54.AutoGenerateColumns = False
        Me.DataGridView54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView54.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView54.ColumnHeadersVisible = false
        Me.DataGridView54.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn58})
        Me.DataGridView54.DataSource = Me.JobBindingSource
        Me.DataGridView54.Location = New System.Drawing.Point(304, 90)
        Me.DataGridView54.Name = "DataGridView54"
        Me.DataGridView54.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView54.RowHeadersVisible = false
        Me.DataGridView54.RowHeadersWidth = 50
        Me.DataGridView54.RowTemplate.Height = 21
        Me.DataGridView54.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView54.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView54.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView54.TabIndex = 62
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn58.HeaderText = "End"
        Me.DataGridViewTextBoxColumn58.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn58.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.Width = 150
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.Location = New System.Drawing.Point(260, 96)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(11, 12)
        Me.Label15.TabIndex = 61
        Me.Label15.Text = "-"
        '
        'Label16
        '
        Me.Label16.AutoSize = true
        Me.Label16.Location = New System.Drawing.Point(110, 69)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(98, 12)
        Me.Label16.TabIndex = 60
        Me.Label16.Text = "例: Sales Manager"
        '
        'DataGridView55
        '
        Me.DataGridView55.AutoGenerateColumns = False
        Me.DataGridView55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView55.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView55.ColumnHeadersVisible = false
        Me.DataGridView55.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn59})
        Me.DataGridView55.DataSource = Me.JobBindingSource
        Me.DataGridView55.Location = New System.Drawing.Point(100, 90)
        Me.DataGridView55.Name = "DataGridView55"
        Me.DataGridView55.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView55.RowHeadersVisible = false
        Me.DataGridView55.RowHeadersWidth = 50
        Me.DataGridView55.RowTemplate.Height = 21
        Me.DataGridView55.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView55.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView55.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView55.TabIndex = 59
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn59.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn59.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Width = 150
        '
        'DataGridView56
        '
        Me.DataGridView56.AutoGenerateColumns = False
        Me.DataGridView56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView56.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView56.ColumnHeadersVisible = false
        Me.DataGridView56.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81})
        Me.DataGridView56.DataSource = Me.JobBindingSource
        Me.DataGridView56.Location = New System.Drawing.Point(100, 48)
        Me.DataGridView56.Name = "DataGridView56"
        Me.DataGridView56.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView56.RowHeadersVisible = false
        Me.DataGridView56.RowHeadersWidth = 50
        Me.DataGridView56.RowTemplate.Height = 21
        Me.DataGridView56.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView56.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView56.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView56.TabIndex = 58
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn60.MaxInputLength = 150
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Width = 400
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn61.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn63.HeaderText = "End"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn67.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn68.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn69.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn70.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn71.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn72.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn73.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn75.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn76.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn77.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn78.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn79.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn80.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn81.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'DataGridView57
        '
        Me.DataGridView57.AutoGenerateColumns = False
        Me.DataGridView57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView57.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView57.ColumnHeadersVisible = false
        Me.DataGridView57.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn82})
        Me.DataGridView57.DataSource = Me.JobBindingSource
        Me.DataGridView57.Location = New System.Drawing.Point(100, 17)
        Me.DataGridView57.Name = "DataGridView57"
    End Sub

End Class
