Partial Class eJob
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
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
        CType(Me.DataGridView88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView95, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.DataGridView96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView114, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.DataGridView115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView133, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.DataGridView134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView152, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.DataGridView153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView171, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.DataGridView172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JobBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Location = New System.Drawing.Point(14, 46)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(918, 527)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView19)
        Me.TabPage1.Controls.Add(Me.DataGridView18)
        Me.TabPage1.Controls.Add(Me.DataGridView17)
        Me.TabPage1.Controls.Add(Me.DataGridView16)
        Me.TabPage1.Controls.Add(Me.DataGridView15)
        Me.TabPage1.Controls.Add(Me.DataGridView14)
        Me.TabPage1.Controls.Add(Me.DataGridView13)
        Me.TabPage1.Controls.Add(Me.DataGridView12)
        Me.TabPage1.Controls.Add(Me.DataGridView11)
        Me.TabPage1.Controls.Add(Me.DataGridView10)
        Me.TabPage1.Controls.Add(Me.DataGridView9)
        Me.TabPage1.Controls.Add(Me.DataGridView8)
        Me.TabPage1.Controls.Add(Me.DataGridView7)
        Me.TabPage1.Controls.Add(Me.DataGridView6)
        Me.TabPage1.Controls.Add(Me.DataGridView5)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.DataGridView4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.DataGridView3)
        Me.TabPage1.Controls.Add(Me.DataGridView2)
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(910, 501)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "職歴1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView19
        '
        Me.DataGridView19.AutoGenerateColumns = False
        Me.DataGridView19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView19.ColumnHeadersVisible = False
        Me.DataGridView19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn294})
        Me.DataGridView19.DataSource = Me.JobBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView19.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView19.Location = New System.Drawing.Point(97, 470)
        Me.DataGridView19.Name = "DataGridView19"
        Me.DataGridView19.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView19.RowHeadersVisible = False
        Me.DataGridView19.RowHeadersWidth = 50
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView19.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView19.RowTemplate.Height = 21
        Me.DataGridView19.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView19.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView19.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView19.TabIndex = 56
        '
        'DataGridViewTextBoxColumn294
        '
        Me.DataGridViewTextBoxColumn294.DataPropertyName = "Description15"
        Me.DataGridViewTextBoxColumn294.HeaderText = "Description15"
        Me.DataGridViewTextBoxColumn294.MaxInputLength = 300
        Me.DataGridViewTextBoxColumn294.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn294.Name = "DataGridViewTextBoxColumn294"
        Me.DataGridViewTextBoxColumn294.Width = 900
        '
        'JobBindingSource
        '
        Me.JobBindingSource.AllowNew = False
        Me.JobBindingSource.DataMember = "Job"
        Me.JobBindingSource.DataSource = Me.EresumeDataSet
        '
        'EresumeDataSet
        '
        Me.EresumeDataSet.DataSetName = "eresumeDataSet"
        Me.EresumeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView18
        '
        Me.DataGridView18.AutoGenerateColumns = False
        Me.DataGridView18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView18.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView18.ColumnHeadersVisible = False
        Me.DataGridView18.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn272})
        Me.DataGridView18.DataSource = Me.JobBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView18.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView18.Location = New System.Drawing.Point(97, 446)
        Me.DataGridView18.Name = "DataGridView18"
        Me.DataGridView18.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView18.RowHeadersVisible = False
        Me.DataGridView18.RowHeadersWidth = 50
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView18.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView18.RowTemplate.Height = 21
        Me.DataGridView18.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView18.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView18.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView18.TabIndex = 55
        '
        'DataGridViewTextBoxColumn272
        '
        Me.DataGridViewTextBoxColumn272.DataPropertyName = "Description14"
        Me.DataGridViewTextBoxColumn272.HeaderText = "Description14"
        Me.DataGridViewTextBoxColumn272.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn272.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn272.Name = "DataGridViewTextBoxColumn272"
        Me.DataGridViewTextBoxColumn272.Width = 900
        '
        'DataGridView17
        '
        Me.DataGridView17.AutoGenerateColumns = False
        Me.DataGridView17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView17.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView17.ColumnHeadersVisible = False
        Me.DataGridView17.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn250})
        Me.DataGridView17.DataSource = Me.JobBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView17.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView17.Location = New System.Drawing.Point(97, 422)
        Me.DataGridView17.Name = "DataGridView17"
        Me.DataGridView17.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView17.RowHeadersVisible = False
        Me.DataGridView17.RowHeadersWidth = 50
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView17.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView17.RowTemplate.Height = 21
        Me.DataGridView17.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView17.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView17.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView17.TabIndex = 54
        '
        'DataGridViewTextBoxColumn250
        '
        Me.DataGridViewTextBoxColumn250.DataPropertyName = "Description13"
        Me.DataGridViewTextBoxColumn250.HeaderText = "Description13"
        Me.DataGridViewTextBoxColumn250.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn250.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn250.Name = "DataGridViewTextBoxColumn250"
        Me.DataGridViewTextBoxColumn250.Width = 900
        '
        'DataGridView16
        '
        Me.DataGridView16.AutoGenerateColumns = False
        Me.DataGridView16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView16.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView16.ColumnHeadersVisible = False
        Me.DataGridView16.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn228})
        Me.DataGridView16.DataSource = Me.JobBindingSource
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView16.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView16.Location = New System.Drawing.Point(97, 398)
        Me.DataGridView16.Name = "DataGridView16"
        Me.DataGridView16.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView16.RowHeadersVisible = False
        Me.DataGridView16.RowHeadersWidth = 50
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView16.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView16.RowTemplate.Height = 21
        Me.DataGridView16.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView16.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView16.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView16.TabIndex = 53
        '
        'DataGridViewTextBoxColumn228
        '
        Me.DataGridViewTextBoxColumn228.DataPropertyName = "Description12"
        Me.DataGridViewTextBoxColumn228.HeaderText = "Description12"
        Me.DataGridViewTextBoxColumn228.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn228.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn228.Name = "DataGridViewTextBoxColumn228"
        Me.DataGridViewTextBoxColumn228.Width = 900
        '
        'DataGridView15
        '
        Me.DataGridView15.AutoGenerateColumns = False
        Me.DataGridView15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView15.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView15.ColumnHeadersVisible = False
        Me.DataGridView15.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn206})
        Me.DataGridView15.DataSource = Me.JobBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView15.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView15.Location = New System.Drawing.Point(97, 374)
        Me.DataGridView15.Name = "DataGridView15"
        Me.DataGridView15.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView15.RowHeadersVisible = False
        Me.DataGridView15.RowHeadersWidth = 50
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView15.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView15.RowTemplate.Height = 21
        Me.DataGridView15.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView15.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView15.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView15.TabIndex = 52
        '
        'DataGridViewTextBoxColumn206
        '
        Me.DataGridViewTextBoxColumn206.DataPropertyName = "Description11"
        Me.DataGridViewTextBoxColumn206.HeaderText = "Description11"
        Me.DataGridViewTextBoxColumn206.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn206.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn206.Name = "DataGridViewTextBoxColumn206"
        Me.DataGridViewTextBoxColumn206.Width = 900
        '
        'DataGridView14
        '
        Me.DataGridView14.AutoGenerateColumns = False
        Me.DataGridView14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView14.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView14.ColumnHeadersVisible = False
        Me.DataGridView14.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn184})
        Me.DataGridView14.DataSource = Me.JobBindingSource
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView14.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView14.Location = New System.Drawing.Point(97, 350)
        Me.DataGridView14.Name = "DataGridView14"
        Me.DataGridView14.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView14.RowHeadersVisible = False
        Me.DataGridView14.RowHeadersWidth = 50
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView14.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView14.RowTemplate.Height = 21
        Me.DataGridView14.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView14.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView14.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView14.TabIndex = 51
        '
        'DataGridViewTextBoxColumn184
        '
        Me.DataGridViewTextBoxColumn184.DataPropertyName = "Description10"
        Me.DataGridViewTextBoxColumn184.HeaderText = "Description10"
        Me.DataGridViewTextBoxColumn184.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn184.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn184.Name = "DataGridViewTextBoxColumn184"
        Me.DataGridViewTextBoxColumn184.Width = 900
        '
        'DataGridView13
        '
        Me.DataGridView13.AutoGenerateColumns = False
        Me.DataGridView13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView13.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView13.ColumnHeadersVisible = False
        Me.DataGridView13.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn162})
        Me.DataGridView13.DataSource = Me.JobBindingSource
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView13.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView13.Location = New System.Drawing.Point(97, 326)
        Me.DataGridView13.Name = "DataGridView13"
        Me.DataGridView13.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView13.RowHeadersVisible = False
        Me.DataGridView13.RowHeadersWidth = 50
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView13.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView13.RowTemplate.Height = 21
        Me.DataGridView13.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView13.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView13.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView13.TabIndex = 50
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.DataPropertyName = "Description9"
        Me.DataGridViewTextBoxColumn162.HeaderText = "Description9"
        Me.DataGridViewTextBoxColumn162.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn162.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        Me.DataGridViewTextBoxColumn162.Width = 900
        '
        'DataGridView12
        '
        Me.DataGridView12.AutoGenerateColumns = False
        Me.DataGridView12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView12.ColumnHeadersVisible = False
        Me.DataGridView12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn140})
        Me.DataGridView12.DataSource = Me.JobBindingSource
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView12.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView12.Location = New System.Drawing.Point(97, 302)
        Me.DataGridView12.Name = "DataGridView12"
        Me.DataGridView12.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView12.RowHeadersVisible = False
        Me.DataGridView12.RowHeadersWidth = 50
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView12.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView12.RowTemplate.Height = 21
        Me.DataGridView12.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView12.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView12.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView12.TabIndex = 49
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.DataPropertyName = "Description8"
        Me.DataGridViewTextBoxColumn140.HeaderText = "Description8"
        Me.DataGridViewTextBoxColumn140.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn140.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        Me.DataGridViewTextBoxColumn140.Width = 900
        '
        'DataGridView11
        '
        Me.DataGridView11.AutoGenerateColumns = False
        Me.DataGridView11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView11.ColumnHeadersVisible = False
        Me.DataGridView11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn118})
        Me.DataGridView11.DataSource = Me.JobBindingSource
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView11.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView11.Location = New System.Drawing.Point(97, 278)
        Me.DataGridView11.Name = "DataGridView11"
        Me.DataGridView11.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView11.RowHeadersVisible = False
        Me.DataGridView11.RowHeadersWidth = 50
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView11.RowsDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView11.RowTemplate.Height = 21
        Me.DataGridView11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView11.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView11.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView11.TabIndex = 48
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "Description7"
        Me.DataGridViewTextBoxColumn118.HeaderText = "Description7"
        Me.DataGridViewTextBoxColumn118.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn118.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.Width = 900
        '
        'DataGridView10
        '
        Me.DataGridView10.AutoGenerateColumns = False
        Me.DataGridView10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView10.ColumnHeadersVisible = False
        Me.DataGridView10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn96})
        Me.DataGridView10.DataSource = Me.JobBindingSource
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView10.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView10.Location = New System.Drawing.Point(97, 254)
        Me.DataGridView10.Name = "DataGridView10"
        Me.DataGridView10.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView10.RowHeadersVisible = False
        Me.DataGridView10.RowHeadersWidth = 50
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView10.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView10.RowTemplate.Height = 21
        Me.DataGridView10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView10.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView10.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView10.TabIndex = 47
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "Description6"
        Me.DataGridViewTextBoxColumn96.HeaderText = "Description6"
        Me.DataGridViewTextBoxColumn96.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn96.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.Width = 900
        '
        'DataGridView9
        '
        Me.DataGridView9.AutoGenerateColumns = False
        Me.DataGridView9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView9.ColumnHeadersVisible = False
        Me.DataGridView9.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn74})
        Me.DataGridView9.DataSource = Me.JobBindingSource
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView9.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView9.Location = New System.Drawing.Point(97, 230)
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView9.RowHeadersVisible = False
        Me.DataGridView9.RowHeadersWidth = 50
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView9.RowsDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView9.RowTemplate.Height = 21
        Me.DataGridView9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView9.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView9.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView9.TabIndex = 46
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "Description5"
        Me.DataGridViewTextBoxColumn74.HeaderText = "Description5"
        Me.DataGridViewTextBoxColumn74.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn74.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.Width = 900
        '
        'DataGridView8
        '
        Me.DataGridView8.AutoGenerateColumns = False
        Me.DataGridView8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.ColumnHeadersVisible = False
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn52})
        Me.DataGridView8.DataSource = Me.JobBindingSource
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView8.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView8.Location = New System.Drawing.Point(97, 206)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView8.RowHeadersVisible = False
        Me.DataGridView8.RowHeadersWidth = 50
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView8.RowsDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView8.RowTemplate.Height = 21
        Me.DataGridView8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView8.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView8.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView8.TabIndex = 45
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "Description4"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Description4"
        Me.DataGridViewTextBoxColumn52.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn52.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Width = 900
        '
        'DataGridView7
        '
        Me.DataGridView7.AutoGenerateColumns = False
        Me.DataGridView7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.ColumnHeadersVisible = False
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30})
        Me.DataGridView7.DataSource = Me.JobBindingSource
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView7.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView7.Location = New System.Drawing.Point(97, 182)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView7.RowHeadersVisible = False
        Me.DataGridView7.RowHeadersWidth = 50
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView7.RowsDefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridView7.RowTemplate.Height = 21
        Me.DataGridView7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView7.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView7.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView7.TabIndex = 44
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Description3"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Description3"
        Me.DataGridViewTextBoxColumn30.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn30.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 900
        '
        'DataGridView6
        '
        Me.DataGridView6.AutoGenerateColumns = False
        Me.DataGridView6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.ColumnHeadersVisible = False
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8})
        Me.DataGridView6.DataSource = Me.JobBindingSource
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView6.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridView6.Location = New System.Drawing.Point(97, 158)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView6.RowHeadersVisible = False
        Me.DataGridView6.RowHeadersWidth = 50
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView6.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridView6.RowTemplate.Height = 21
        Me.DataGridView6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView6.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView6.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView6.TabIndex = 43
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Description2"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Description2"
        Me.DataGridViewTextBoxColumn8.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 900
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 900
        '
        'DataGridView5
        '
        Me.DataGridView5.AutoGenerateColumns = False
        Me.DataGridView5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.ColumnHeadersVisible = False
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Description1DataGridViewTextBoxColumn1})
        Me.DataGridView5.DataSource = Me.JobBindingSource
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView5.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridView5.Location = New System.Drawing.Point(97, 134)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView5.RowHeadersVisible = False
        Me.DataGridView5.RowHeadersWidth = 50
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView5.RowsDefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridView5.RowTemplate.Height = 21
        Me.DataGridView5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView5.Size = New System.Drawing.Size(798, 18)
        Me.DataGridView5.TabIndex = 42
        '
        'Description1DataGridViewTextBoxColumn1
        '
        Me.Description1DataGridViewTextBoxColumn1.DataPropertyName = "Description1"
        Me.Description1DataGridViewTextBoxColumn1.HeaderText = "Description1"
        Me.Description1DataGridViewTextBoxColumn1.MaxInputLength = 250
        Me.Description1DataGridViewTextBoxColumn1.MinimumWidth = 900
        Me.Description1DataGridViewTextBoxColumn1.Name = "Description1DataGridViewTextBoxColumn1"
        Me.Description1DataGridViewTextBoxColumn1.Width = 900
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 155)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 11)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "（各150字以内）"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "職務内容"
        '
        'DataGridView4
        '
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.ColumnHeadersVisible = False
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EndDataGridViewTextBoxColumn})
        Me.DataGridView4.DataSource = Me.JobBindingSource
        Me.DataGridView4.Location = New System.Drawing.Point(301, 93)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView4.RowHeadersVisible = False
        Me.DataGridView4.RowHeadersWidth = 50
        Me.DataGridView4.RowTemplate.Height = 21
        Me.DataGridView4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView4.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView4.TabIndex = 38
        '
        'EndDataGridViewTextBoxColumn
        '
        Me.EndDataGridViewTextBoxColumn.DataPropertyName = "End"
        Me.EndDataGridViewTextBoxColumn.HeaderText = "End"
        Me.EndDataGridViewTextBoxColumn.MaxInputLength = 100
        Me.EndDataGridViewTextBoxColumn.MinimumWidth = 150
        Me.EndDataGridViewTextBoxColumn.Name = "EndDataGridViewTextBoxColumn"
        Me.EndDataGridViewTextBoxColumn.Width = 150
        '
        'JobBindingSource2
        '
        Me.JobBindingSource2.AllowNew = False
        Me.JobBindingSource2.DataMember = "Job"
        Me.JobBindingSource2.DataSource = Me.EresumeDataSet
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(257, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 12)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(107, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 12)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "例: Sales Manager"
        '
        'DataGridView3
        '
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.ColumnHeadersVisible = False
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StartDataGridViewTextBoxColumn})
        Me.DataGridView3.DataSource = Me.JobBindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(97, 93)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.RowHeadersWidth = 50
        Me.DataGridView3.RowTemplate.Height = 21
        Me.DataGridView3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(127, 18)
        Me.DataGridView3.TabIndex = 34
        '
        'StartDataGridViewTextBoxColumn
        '
        Me.StartDataGridViewTextBoxColumn.DataPropertyName = "Start"
        Me.StartDataGridViewTextBoxColumn.HeaderText = "Start"
        Me.StartDataGridViewTextBoxColumn.MaxInputLength = 100
        Me.StartDataGridViewTextBoxColumn.MinimumWidth = 150
        Me.StartDataGridViewTextBoxColumn.Name = "StartDataGridViewTextBoxColumn"
        Me.StartDataGridViewTextBoxColumn.Width = 150
        '
        'DataGridView2
        '
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.ColumnHeadersVisible = False
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Title, Me.IDDataGridViewTextBoxColumn, Me.StartDataGridViewTextBoxColumn1, Me.EndDataGridViewTextBoxColumn1, Me.CompanyDataGridViewTextBoxColumn1, Me.TitleDataGridViewTextBoxColumn, Me.Description1DataGridViewTextBoxColumn, Me.Description2DataGridViewTextBoxColumn, Me.Description3DataGridViewTextBoxColumn, Me.Description4DataGridViewTextBoxColumn, Me.Description5DataGridViewTextBoxColumn, Me.Description6DataGridViewTextBoxColumn, Me.Description7DataGridViewTextBoxColumn, Me.Description8DataGridViewTextBoxColumn, Me.Description9DataGridViewTextBoxColumn, Me.Description10DataGridViewTextBoxColumn, Me.Description11DataGridViewTextBoxColumn, Me.Description12DataGridViewTextBoxColumn, Me.Description13DataGridViewTextBoxColumn, Me.Description14DataGridViewTextBoxColumn, Me.Description15DataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.JobBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(97, 51)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidth = 50
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(402, 18)
        Me.DataGridView2.TabIndex = 33
        '
        'Title
        '
        Me.Title.DataPropertyName = "Title"
        Me.Title.HeaderText = "Title"
        Me.Title.MaxInputLength = 150
        Me.Title.Name = "Title"
        Me.Title.Width = 400
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
    End Sub
End Class
