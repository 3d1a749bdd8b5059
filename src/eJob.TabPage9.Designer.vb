Partial Class eJob
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim DataGridViewCellStyle191 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle192 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle193 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle194 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle195 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle196 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle197 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle198 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle199 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle200 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle201 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle202 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle204 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle205 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle206 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle207 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle208 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle209 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle210 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle211 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle212 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle213 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle214 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle215 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle217 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle218 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle219 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle220 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle221 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle222 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle223 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle224 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()

        '
        'DataGridView156
        '
        Me.DataGridView156.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView156.ColumnHeadersVisible = False
        Me.DataGridView156.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn290})
        Me.DataGridView156.DataSource = Me.JobBindingSource
        DataGridViewCellStyle191.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle191.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle191.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle191.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle191.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle191.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle191.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView156.DefaultCellStyle = DataGridViewCellStyle191
        Me.DataGridView156.Location = New System.Drawing.Point(100, 395)
        Me.DataGridView156.Name = "DataGridView156"
        Me.DataGridView156.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView156.RowHeadersVisible = False
        Me.DataGridView156.RowHeadersWidth = 50
        DataGridViewCellStyle192.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView156.RowsDefaultCellStyle = DataGridViewCellStyle192
        Me.DataGridView156.RowTemplate.Height = 21
        Me.DataGridView156.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView156.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView156.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView156.TabIndex = 74
        '
        'DataGridViewTextBoxColumn290
        '
        Me.DataGridViewTextBoxColumn290.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn290.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn290.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn290.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn290.Name = "DataGridViewTextBoxColumn290"
        Me.DataGridViewTextBoxColumn290.Width = 900
        '
        'DataGridView157
        '
        Me.DataGridView157.AutoGenerateColumns = False
        Me.DataGridView157.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView157.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView157.ColumnHeadersVisible = False
        Me.DataGridView157.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn291})
        Me.DataGridView157.DataSource = Me.JobBindingSource
        DataGridViewCellStyle193.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle193.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle193.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle193.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle193.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle193.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle193.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView157.DefaultCellStyle = DataGridViewCellStyle193
        Me.DataGridView157.Location = New System.Drawing.Point(100, 371)
        Me.DataGridView157.Name = "DataGridView157"
        Me.DataGridView157.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView157.RowHeadersVisible = False
        Me.DataGridView157.RowHeadersWidth = 50
        DataGridViewCellStyle194.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView157.RowsDefaultCellStyle = DataGridViewCellStyle194
        Me.DataGridView157.RowTemplate.Height = 21
        Me.DataGridView157.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView157.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView157.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView157.TabIndex = 73
        '
        'DataGridViewTextBoxColumn291
        '
        Me.DataGridViewTextBoxColumn291.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn291.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn291.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn291.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn291.Name = "DataGridViewTextBoxColumn291"
        Me.DataGridViewTextBoxColumn291.Width = 900
        '
        'DataGridView158
        '
        Me.DataGridView158.AutoGenerateColumns = False
        Me.DataGridView158.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView158.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView158.ColumnHeadersVisible = False
        Me.DataGridView158.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn292})
        Me.DataGridView158.DataSource = Me.JobBindingSource
        DataGridViewCellStyle195.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle195.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle195.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle195.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle195.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle195.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle195.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView158.DefaultCellStyle = DataGridViewCellStyle195
        Me.DataGridView158.Location = New System.Drawing.Point(100, 347)
        Me.DataGridView158.Name = "DataGridView158"
        Me.DataGridView158.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView158.RowHeadersVisible = False
        Me.DataGridView158.RowHeadersWidth = 50
        DataGridViewCellStyle196.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView158.RowsDefaultCellStyle = DataGridViewCellStyle196
        Me.DataGridView158.RowTemplate.Height = 21
        Me.DataGridView158.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView158.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView158.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView158.TabIndex = 72
        '
        'DataGridViewTextBoxColumn292
        '
        Me.DataGridViewTextBoxColumn292.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn292.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn292.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn292.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn292.Name = "DataGridViewTextBoxColumn292"
        Me.DataGridViewTextBoxColumn292.Width = 900
        '
        'DataGridView159
        '
        Me.DataGridView159.AutoGenerateColumns = False
        Me.DataGridView159.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView159.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView159.ColumnHeadersVisible = False
        Me.DataGridView159.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn293})
        Me.DataGridView159.DataSource = Me.JobBindingSource
        DataGridViewCellStyle197.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle197.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle197.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle197.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle197.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle197.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle197.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView159.DefaultCellStyle = DataGridViewCellStyle197
        Me.DataGridView159.Location = New System.Drawing.Point(100, 323)
        Me.DataGridView159.Name = "DataGridView159"
        Me.DataGridView159.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView159.RowHeadersVisible = False
        Me.DataGridView159.RowHeadersWidth = 50
        DataGridViewCellStyle198.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView159.RowsDefaultCellStyle = DataGridViewCellStyle198
        Me.DataGridView159.RowTemplate.Height = 21
        Me.DataGridView159.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView159.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView159.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView159.TabIndex = 71
        '
        'DataGridViewTextBoxColumn293
        '
        Me.DataGridViewTextBoxColumn293.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn293.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn293.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn293.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn293.Name = "DataGridViewTextBoxColumn293"
        Me.DataGridViewTextBoxColumn293.Width = 900
        '
        'DataGridView160
        '
        Me.DataGridView160.AutoGenerateColumns = False
        Me.DataGridView160.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView160.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView160.ColumnHeadersVisible = False
        Me.DataGridView160.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn295})
        Me.DataGridView160.DataSource = Me.JobBindingSource
        DataGridViewCellStyle199.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle199.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle199.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle199.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle199.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle199.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle199.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView160.DefaultCellStyle = DataGridViewCellStyle199
        Me.DataGridView160.Location = New System.Drawing.Point(100, 299)
        Me.DataGridView160.Name = "DataGridView160"
        Me.DataGridView160.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView160.RowHeadersVisible = False
        Me.DataGridView160.RowHeadersWidth = 50
        DataGridViewCellStyle200.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView160.RowsDefaultCellStyle = DataGridViewCellStyle200
        Me.DataGridView160.RowTemplate.Height = 21
        Me.DataGridView160.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView160.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView160.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView160.TabIndex = 70
        '
        'DataGridViewTextBoxColumn295
        '
        Me.DataGridViewTextBoxColumn295.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn295.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn295.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn295.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn295.Name = "DataGridViewTextBoxColumn295"
        Me.DataGridViewTextBoxColumn295.Width = 900
        '
        'DataGridView161
        '
        Me.DataGridView161.AutoGenerateColumns = False
        Me.DataGridView161.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView161.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView161.ColumnHeadersVisible = False
        Me.DataGridView161.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn296})
        Me.DataGridView161.DataSource = Me.JobBindingSource
        DataGridViewCellStyle201.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle201.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle201.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle201.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle201.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle201.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle201.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView161.DefaultCellStyle = DataGridViewCellStyle201
        Me.DataGridView161.Location = New System.Drawing.Point(100, 275)
        Me.DataGridView161.Name = "DataGridView161"
        Me.DataGridView161.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView161.RowHeadersVisible = False
        Me.DataGridView161.RowHeadersWidth = 50
        DataGridViewCellStyle202.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView161.RowsDefaultCellStyle = DataGridViewCellStyle202
        Me.DataGridView161.RowTemplate.Height = 21
        Me.DataGridView161.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView161.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView161.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView161.TabIndex = 69
        '
        'DataGridViewTextBoxColumn296
        '
        Me.DataGridViewTextBoxColumn296.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn296.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn296.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn296.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn296.Name = "DataGridViewTextBoxColumn296"
        Me.DataGridViewTextBoxColumn296.Width = 900
        '
        'DataGridView162
        '
        Me.DataGridView162.AutoGenerateColumns = False
        Me.DataGridView162.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView162.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView162.ColumnHeadersVisible = False
        Me.DataGridView162.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn297})
        Me.DataGridView162.DataSource = Me.JobBindingSource
        DataGridViewCellStyle204.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle204.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle204.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle204.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle204.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle204.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle204.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView162.DefaultCellStyle = DataGridViewCellStyle204
        Me.DataGridView162.Location = New System.Drawing.Point(100, 251)
        Me.DataGridView162.Name = "DataGridView162"
        Me.DataGridView162.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView162.RowHeadersVisible = False
        Me.DataGridView162.RowHeadersWidth = 50
        DataGridViewCellStyle205.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView162.RowsDefaultCellStyle = DataGridViewCellStyle205
        Me.DataGridView162.RowTemplate.Height = 21
        Me.DataGridView162.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView162.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView162.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView162.TabIndex = 68
        '
        'DataGridViewTextBoxColumn297
        '
        Me.DataGridViewTextBoxColumn297.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn297.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn297.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn297.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn297.Name = "DataGridViewTextBoxColumn297"
        Me.DataGridViewTextBoxColumn297.Width = 900
        '
        'DataGridView163
        '
        Me.DataGridView163.AutoGenerateColumns = False
        Me.DataGridView163.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView163.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView163.ColumnHeadersVisible = False
        Me.DataGridView163.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn298})
        Me.DataGridView163.DataSource = Me.JobBindingSource
        DataGridViewCellStyle206.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle206.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle206.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle206.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle206.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle206.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle206.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView163.DefaultCellStyle = DataGridViewCellStyle206
        Me.DataGridView163.Location = New System.Drawing.Point(100, 227)
        Me.DataGridView163.Name = "DataGridView163"
        Me.DataGridView163.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView163.RowHeadersVisible = False
        Me.DataGridView163.RowHeadersWidth = 50
        DataGridViewCellStyle207.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView163.RowsDefaultCellStyle = DataGridViewCellStyle207
        Me.DataGridView163.RowTemplate.Height = 21
        Me.DataGridView163.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView163.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView163.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView163.TabIndex = 67
        '
        'DataGridViewTextBoxColumn298
        '
        Me.DataGridViewTextBoxColumn298.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn298.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn298.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn298.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn298.Name = "DataGridViewTextBoxColumn298"
        Me.DataGridViewTextBoxColumn298.Width = 900
        '
        'DataGridView164
        '
        Me.DataGridView164.AutoGenerateColumns = False
        Me.DataGridView164.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView164.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView164.ColumnHeadersVisible = False
        Me.DataGridView164.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn299})
        Me.DataGridView164.DataSource = Me.JobBindingSource
        DataGridViewCellStyle208.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle208.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle208.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle208.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle208.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle208.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle208.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView164.DefaultCellStyle = DataGridViewCellStyle208
        Me.DataGridView164.Location = New System.Drawing.Point(100, 203)
        Me.DataGridView164.Name = "DataGridView164"
        Me.DataGridView164.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView164.RowHeadersVisible = False
        Me.DataGridView164.RowHeadersWidth = 50
        DataGridViewCellStyle209.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView164.RowsDefaultCellStyle = DataGridViewCellStyle209
        Me.DataGridView164.RowTemplate.Height = 21
        Me.DataGridView164.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView164.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView164.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView164.TabIndex = 66
        '
        'DataGridViewTextBoxColumn299
        '
        Me.DataGridViewTextBoxColumn299.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn299.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn299.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn299.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn299.Name = "DataGridViewTextBoxColumn299"
        Me.DataGridViewTextBoxColumn299.Width = 900
        '
        'DataGridView165
        '
        Me.DataGridView165.AutoGenerateColumns = False
        Me.DataGridView165.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView165.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView165.ColumnHeadersVisible = False
        Me.DataGridView165.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn300})
        Me.DataGridView165.DataSource = Me.JobBindingSource
        DataGridViewCellStyle210.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle210.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle210.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle210.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle210.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle210.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle210.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView165.DefaultCellStyle = DataGridViewCellStyle210
        Me.DataGridView165.Location = New System.Drawing.Point(100, 179)
        Me.DataGridView165.Name = "DataGridView165"
        Me.DataGridView165.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView165.RowHeadersVisible = False
        Me.DataGridView165.RowHeadersWidth = 50
        DataGridViewCellStyle211.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView165.RowsDefaultCellStyle = DataGridViewCellStyle211
        Me.DataGridView165.RowTemplate.Height = 21
        Me.DataGridView165.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView165.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView165.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView165.TabIndex = 65
        '
        'DataGridViewTextBoxColumn300
        '
        Me.DataGridViewTextBoxColumn300.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn300.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn300.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn300.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn300.Name = "DataGridViewTextBoxColumn300"
        Me.DataGridViewTextBoxColumn300.Width = 900
        '
        'DataGridView166
        '
        Me.DataGridView166.AutoGenerateColumns = False
        Me.DataGridView166.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView166.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView166.ColumnHeadersVisible = False
        Me.DataGridView166.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn301})
        Me.DataGridView166.DataSource = Me.JobBindingSource
        DataGridViewCellStyle212.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle212.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle212.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle212.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle212.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle212.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle212.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView166.DefaultCellStyle = DataGridViewCellStyle212
        Me.DataGridView166.Location = New System.Drawing.Point(100, 155)
        Me.DataGridView166.Name = "DataGridView166"
        Me.DataGridView166.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView166.RowHeadersVisible = False
        Me.DataGridView166.RowHeadersWidth = 50
        DataGridViewCellStyle213.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView166.RowsDefaultCellStyle = DataGridViewCellStyle213
        Me.DataGridView166.RowTemplate.Height = 21
        Me.DataGridView166.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView166.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView166.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView166.TabIndex = 64
        '
        'DataGridViewTextBoxColumn301
        '
        Me.DataGridViewTextBoxColumn301.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn301.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn301.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn301.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn301.Name = "DataGridViewTextBoxColumn301"
        Me.DataGridViewTextBoxColumn301.Width = 900
        '
        'DataGridView167
        '
        Me.DataGridView167.AutoGenerateColumns = False
        Me.DataGridView167.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView167.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView167.ColumnHeadersVisible = False
        Me.DataGridView167.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn302})
        Me.DataGridView167.DataSource = Me.JobBindingSource
        DataGridViewCellStyle214.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle214.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle214.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle214.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle214.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle214.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle214.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView167.DefaultCellStyle = DataGridViewCellStyle214
        Me.DataGridView167.Location = New System.Drawing.Point(100, 131)
        Me.DataGridView167.Name = "DataGridView167"
        Me.DataGridView167.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView167.RowHeadersVisible = False
        Me.DataGridView167.RowHeadersWidth = 50
        DataGridViewCellStyle215.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView167.RowsDefaultCellStyle = DataGridViewCellStyle215
        Me.DataGridView167.RowTemplate.Height = 21
        Me.DataGridView167.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView167.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView167.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView167.TabIndex = 63
        '
        'DataGridViewTextBoxColumn302
        '
        Me.DataGridViewTextBoxColumn302.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn302.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn302.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn302.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn302.Name = "DataGridViewTextBoxColumn302"
        Me.DataGridViewTextBoxColumn302.Width = 900
        '
        'DataGridView168
        '
        Me.DataGridView168.AutoGenerateColumns = False
        Me.DataGridView168.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView168.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView168.ColumnHeadersVisible = False
        Me.DataGridView168.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn303})
        Me.DataGridView168.DataSource = Me.JobBindingSource
        Me.DataGridView168.Location = New System.Drawing.Point(304, 90)
        Me.DataGridView168.Name = "DataGridView168"
        Me.DataGridView168.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView168.RowHeadersVisible = False
        Me.DataGridView168.RowHeadersWidth = 50
        Me.DataGridView168.RowTemplate.Height = 21
        Me.DataGridView168.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView168.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView168.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView168.TabIndex = 62
        '
        'DataGridViewTextBoxColumn303
        '
        Me.DataGridViewTextBoxColumn303.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn303.HeaderText = "End"
        Me.DataGridViewTextBoxColumn303.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn303.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn303.Name = "DataGridViewTextBoxColumn303"
        Me.DataGridViewTextBoxColumn303.Width = 150
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(260, 96)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(11, 12)
        Me.Label27.TabIndex = 61
        Me.Label27.Text = "-"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(110, 69)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(98, 12)
        Me.Label28.TabIndex = 60
        Me.Label28.Text = "例: Sales Manager"
        '
        'DataGridView169
        '
        Me.DataGridView169.AutoGenerateColumns = False
        Me.DataGridView169.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView169.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView169.ColumnHeadersVisible = False
        Me.DataGridView169.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn304})
        Me.DataGridView169.DataSource = Me.JobBindingSource
        Me.DataGridView169.Location = New System.Drawing.Point(100, 90)
        Me.DataGridView169.Name = "DataGridView169"
        Me.DataGridView169.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView169.RowHeadersVisible = False
        Me.DataGridView169.RowHeadersWidth = 50
        Me.DataGridView169.RowTemplate.Height = 21
        Me.DataGridView169.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView169.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView169.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView169.TabIndex = 59
        '
        'DataGridViewTextBoxColumn304
        '
        Me.DataGridViewTextBoxColumn304.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn304.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn304.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn304.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn304.Name = "DataGridViewTextBoxColumn304"
        Me.DataGridViewTextBoxColumn304.Width = 150
        '
        'DataGridView170
        '
        Me.DataGridView170.AutoGenerateColumns = False
        Me.DataGridView170.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView170.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView170.ColumnHeadersVisible = False
        Me.DataGridView170.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn305, Me.DataGridViewTextBoxColumn306, Me.DataGridViewTextBoxColumn307, Me.DataGridViewTextBoxColumn308, Me.DataGridViewTextBoxColumn309, Me.DataGridViewTextBoxColumn310, Me.DataGridViewTextBoxColumn311, Me.DataGridViewTextBoxColumn312, Me.DataGridViewTextBoxColumn313, Me.DataGridViewTextBoxColumn314, Me.DataGridViewTextBoxColumn315, Me.DataGridViewTextBoxColumn316, Me.DataGridViewTextBoxColumn317, Me.DataGridViewTextBoxColumn318, Me.DataGridViewTextBoxColumn319, Me.DataGridViewTextBoxColumn320, Me.DataGridViewTextBoxColumn321, Me.DataGridViewTextBoxColumn322, Me.DataGridViewTextBoxColumn323, Me.DataGridViewTextBoxColumn324, Me.DataGridViewTextBoxColumn325})
        Me.DataGridView170.DataSource = Me.JobBindingSource
        Me.DataGridView170.Location = New System.Drawing.Point(100, 48)
        Me.DataGridView170.Name = "DataGridView170"
        Me.DataGridView170.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView170.RowHeadersVisible = False
        Me.DataGridView170.RowHeadersWidth = 50
        Me.DataGridView170.RowTemplate.Height = 21
        Me.DataGridView170.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView170.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView170.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView170.TabIndex = 58
        '
        'DataGridViewTextBoxColumn305
        '
        Me.DataGridViewTextBoxColumn305.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn305.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn305.MaxInputLength = 150
        Me.DataGridViewTextBoxColumn305.Name = "DataGridViewTextBoxColumn305"
        Me.DataGridViewTextBoxColumn305.Width = 400
        '
        'DataGridViewTextBoxColumn306
        '
        Me.DataGridViewTextBoxColumn306.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn306.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn306.Name = "DataGridViewTextBoxColumn306"
        '
        'DataGridViewTextBoxColumn307
        '
        Me.DataGridViewTextBoxColumn307.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn307.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn307.Name = "DataGridViewTextBoxColumn307"
        '
        'DataGridViewTextBoxColumn308
        '
        Me.DataGridViewTextBoxColumn308.DataPropertyName = "End"
        Me.DataGridViewTextBoxColumn308.HeaderText = "End"
        Me.DataGridViewTextBoxColumn308.Name = "DataGridViewTextBoxColumn308"
        '
        'DataGridViewTextBoxColumn309
        '
        Me.DataGridViewTextBoxColumn309.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn309.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn309.Name = "DataGridViewTextBoxColumn309"
        '
        'DataGridViewTextBoxColumn310
        '
        Me.DataGridViewTextBoxColumn310.DataPropertyName = "Title"
        Me.DataGridViewTextBoxColumn310.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn310.Name = "DataGridViewTextBoxColumn310"
        '
        'DataGridViewTextBoxColumn311
        '
        Me.DataGridViewTextBoxColumn311.DataPropertyName = "Description1"
        Me.DataGridViewTextBoxColumn311.HeaderText = "Description1"
        Me.DataGridViewTextBoxColumn311.Name = "DataGridViewTextBoxColumn311"
        '
        'DataGridViewTextBoxColumn312
        '
        Me.DataGridViewTextBoxColumn312.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn312.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn312.Name = "DataGridViewTextBoxColumn312"
        '
        'DataGridViewTextBoxColumn313
        '
        Me.DataGridViewTextBoxColumn313.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn313.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn313.Name = "DataGridViewTextBoxColumn313"
        '
        'DataGridViewTextBoxColumn314
        '
        Me.DataGridViewTextBoxColumn314.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn314.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn314.Name = "DataGridViewTextBoxColumn314"
        '
        'DataGridViewTextBoxColumn315
        '
        Me.DataGridViewTextBoxColumn315.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn315.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn315.Name = "DataGridViewTextBoxColumn315"
        '
        'DataGridViewTextBoxColumn316
        '
        Me.DataGridViewTextBoxColumn316.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn316.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn316.Name = "DataGridViewTextBoxColumn316"
        '
        'DataGridViewTextBoxColumn317
        '
        Me.DataGridViewTextBoxColumn317.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn317.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn317.Name = "DataGridViewTextBoxColumn317"
        '
        'DataGridViewTextBoxColumn318
        '
        Me.DataGridViewTextBoxColumn318.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn318.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn318.Name = "DataGridViewTextBoxColumn318"
        '
        'DataGridViewTextBoxColumn319
        '
        Me.DataGridViewTextBoxColumn319.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn319.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn319.Name = "DataGridViewTextBoxColumn319"
        '
        'DataGridViewTextBoxColumn320
        '
        Me.DataGridViewTextBoxColumn320.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn320.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn320.Name = "DataGridViewTextBoxColumn320"
        '
        'DataGridViewTextBoxColumn321
        '
        Me.DataGridViewTextBoxColumn321.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn321.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn321.Name = "DataGridViewTextBoxColumn321"
        '
        'DataGridViewTextBoxColumn322
        '
        Me.DataGridViewTextBoxColumn322.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn322.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn322.Name = "DataGridViewTextBoxColumn322"
        '
        'DataGridViewTextBoxColumn323
        '
        Me.DataGridViewTextBoxColumn323.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn323.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn323.Name = "DataGridViewTextBoxColumn323"
        '
        'DataGridViewTextBoxColumn324
        '
        Me.DataGridViewTextBoxColumn324.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn324.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn324.Name = "DataGridViewTextBoxColumn324"
        '
        'DataGridViewTextBoxColumn325
        '
        Me.DataGridViewTextBoxColumn325.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn325.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn325.Name = "DataGridViewTextBoxColumn325"
        '
        'DataGridView171
        '
        Me.DataGridView171.AutoGenerateColumns = False
        Me.DataGridView171.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView171.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView171.ColumnHeadersVisible = False
        Me.DataGridView171.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn326})
        Me.DataGridView171.DataSource = Me.JobBindingSource
        Me.DataGridView171.Location = New System.Drawing.Point(100, 17)
        Me.DataGridView171.Name = "DataGridView171"
        Me.DataGridView171.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView171.RowHeadersVisible = False
        Me.DataGridView171.RowHeadersWidth = 50
        Me.DataGridView171.RowTemplate.Height = 21
        Me.DataGridView171.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView171.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView171.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView171.TabIndex = 57
        '
        'DataGridViewTextBoxColumn326
        '
        Me.DataGridViewTextBoxColumn326.DataPropertyName = "Company"
        Me.DataGridViewTextBoxColumn326.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn326.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn326.Name = "DataGridViewTextBoxColumn326"
        Me.DataGridViewTextBoxColumn326.Width = 400
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Label66)
        Me.TabPage10.Controls.Add(Me.Label67)
        Me.TabPage10.Controls.Add(Me.Label68)
        Me.TabPage10.Controls.Add(Me.Label69)
        Me.TabPage10.Controls.Add(Me.Label70)
        Me.TabPage10.Controls.Add(Me.DataGridView172)
        Me.TabPage10.Controls.Add(Me.DataGridView173)
        Me.TabPage10.Controls.Add(Me.DataGridView174)
        Me.TabPage10.Controls.Add(Me.DataGridView175)
        Me.TabPage10.Controls.Add(Me.DataGridView176)
        Me.TabPage10.Controls.Add(Me.DataGridView177)
        Me.TabPage10.Controls.Add(Me.DataGridView178)
        Me.TabPage10.Controls.Add(Me.DataGridView179)
        Me.TabPage10.Controls.Add(Me.DataGridView180)
        Me.TabPage10.Controls.Add(Me.DataGridView181)
        Me.TabPage10.Controls.Add(Me.DataGridView182)
        Me.TabPage10.Controls.Add(Me.DataGridView183)
        Me.TabPage10.Controls.Add(Me.DataGridView184)
        Me.TabPage10.Controls.Add(Me.DataGridView185)
        Me.TabPage10.Controls.Add(Me.DataGridView186)
        Me.TabPage10.Controls.Add(Me.DataGridView187)
        Me.TabPage10.Controls.Add(Me.Label29)
        Me.TabPage10.Controls.Add(Me.Label30)
        Me.TabPage10.Controls.Add(Me.DataGridView188)
        Me.TabPage10.Controls.Add(Me.DataGridView189)
        Me.TabPage10.Controls.Add(Me.DataGridView190)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(910, 501)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "職歴10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(20, 153)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(79, 11)
        Me.Label66.TabIndex = 82
        Me.Label66.Text = "（各150字以内）"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(7, 138)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(53, 12)
        Me.Label67.TabIndex = 81
        Me.Label67.Text = "職務内容"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(7, 97)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(29, 12)
        Me.Label68.TabIndex = 80
        Me.Label68.Text = "期間"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(7, 55)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(65, 12)
        Me.Label69.TabIndex = 79
        Me.Label69.Text = "ジョブタイトル"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(6, 24)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(41, 12)
        Me.Label70.TabIndex = 78
        Me.Label70.Text = "会社名"
        '
        'DataGridView172
        '
        Me.DataGridView172.AutoGenerateColumns = False
        Me.DataGridView172.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView172.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView172.ColumnHeadersVisible = False
        Me.DataGridView172.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn327})
        Me.DataGridView172.DataSource = Me.JobBindingSource
        DataGridViewCellStyle217.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle217.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle217.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle217.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle217.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle217.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle217.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView172.DefaultCellStyle = DataGridViewCellStyle217
        Me.DataGridView172.Location = New System.Drawing.Point(100, 468)
        Me.DataGridView172.Name = "DataGridView172"
        Me.DataGridView172.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView172.RowHeadersVisible = False
        Me.DataGridView172.RowHeadersWidth = 50
        DataGridViewCellStyle218.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView172.RowsDefaultCellStyle = DataGridViewCellStyle218
        Me.DataGridView172.RowTemplate.Height = 21
        Me.DataGridView172.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView172.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView172.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView172.TabIndex = 77
        '
        'DataGridViewTextBoxColumn327
        '
        Me.DataGridViewTextBoxColumn327.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn327.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn327.MaxInputLength = 300
        Me.DataGridViewTextBoxColumn327.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn327.Name = "DataGridViewTextBoxColumn327"
        Me.DataGridViewTextBoxColumn327.Width = 900
        '
        'DataGridView173
        '
        Me.DataGridView173.AutoGenerateColumns = False
        Me.DataGridView173.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView173.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView173.ColumnHeadersVisible = False
        Me.DataGridView173.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn328})
        Me.DataGridView173.DataSource = Me.JobBindingSource
        DataGridViewCellStyle219.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle219.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle219.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle219.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle219.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle219.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle219.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView173.DefaultCellStyle = DataGridViewCellStyle219
        Me.DataGridView173.Location = New System.Drawing.Point(100, 444)
        Me.DataGridView173.Name = "DataGridView173"
        Me.DataGridView173.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView173.RowHeadersVisible = False
        Me.DataGridView173.RowHeadersWidth = 50
        DataGridViewCellStyle220.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView173.RowsDefaultCellStyle = DataGridViewCellStyle220
        Me.DataGridView173.RowTemplate.Height = 21
        Me.DataGridView173.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView173.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView173.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView173.TabIndex = 76
        '
        'DataGridViewTextBoxColumn328
        '
        Me.DataGridViewTextBoxColumn328.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn328.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn328.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn328.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn328.Name = "DataGridViewTextBoxColumn328"
        Me.DataGridViewTextBoxColumn328.Width = 900
        '
        'DataGridView174
        '
        Me.DataGridView174.AutoGenerateColumns = False
        Me.DataGridView174.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView174.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView174.ColumnHeadersVisible = False
        Me.DataGridView174.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn329})
        Me.DataGridView174.DataSource = Me.JobBindingSource
        DataGridViewCellStyle221.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle221.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle221.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle221.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle221.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle221.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle221.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView174.DefaultCellStyle = DataGridViewCellStyle221
        Me.DataGridView174.Location = New System.Drawing.Point(100, 420)
        Me.DataGridView174.Name = "DataGridView174"
        Me.DataGridView174.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView174.RowHeadersVisible = False
        Me.DataGridView174.RowHeadersWidth = 50
        DataGridViewCellStyle222.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView174.RowsDefaultCellStyle = DataGridViewCellStyle222
        Me.DataGridView174.RowTemplate.Height = 21
        Me.DataGridView174.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView174.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView174.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView174.TabIndex = 75
        '
        'DataGridViewTextBoxColumn329
        '
        Me.DataGridViewTextBoxColumn329.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn329.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn329.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn329.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn329.Name = "DataGridViewTextBoxColumn329"
        Me.DataGridViewTextBoxColumn329.Width = 900
        '
        'DataGridView175
        '
        Me.DataGridView175.AutoGenerateColumns = False
        Me.DataGridView175.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView175.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView175.ColumnHeadersVisible = False
        Me.DataGridView175.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn330})
        Me.DataGridView175.DataSource = Me.JobBindingSource
        DataGridViewCellStyle223.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle223.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle223.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle223.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle223.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle223.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle223.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView175.DefaultCellStyle = DataGridViewCellStyle223
        Me.DataGridView175.Location = New System.Drawing.Point(100, 396)
        Me.DataGridView175.Name = "DataGridView175"
        Me.DataGridView175.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView175.RowHeadersVisible = False
        Me.DataGridView175.RowHeadersWidth = 50
        DataGridViewCellStyle224.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView175.RowsDefaultCellStyle = DataGridViewCellStyle224
        Me.DataGridView175.RowTemplate.Height = 21
        Me.DataGridView175.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView175.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView175.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView175.TabIndex = 74
        '
        'DataGridViewTextBoxColumn330
        '
        Me.DataGridViewTextBoxColumn330.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn330.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn330.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn330.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn330.Name = "DataGridViewTextBoxColumn330"
    End Sub

End Class
