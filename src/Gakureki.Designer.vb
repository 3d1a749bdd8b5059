<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gakureki
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Gakureki))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.EducationBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.EresumeDataSet = New eeResume.eresumeDataSet()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.DataGridView9 = New System.Windows.Forms.DataGridView()
        Me.DataGridView8 = New System.Windows.Forms.DataGridView()
        Me.DataGridView7 = New System.Windows.Forms.DataGridView()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DataGridView14 = New System.Windows.Forms.DataGridView()
        Me.QualificationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView13 = New System.Windows.Forms.DataGridView()
        Me.DataGridView12 = New System.Windows.Forms.DataGridView()
        Me.DataGridView11 = New System.Windows.Forms.DataGridView()
        Me.DataGridView10 = New System.Windows.Forms.DataGridView()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FillBy1ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.FillBy1ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.EducationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EducationTableAdapter = New eeResume.eresumeDataSetTableAdapters.EducationTableAdapter()
        Me.PasswordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PasswordTableAdapter = New eeResume.eresumeDataSetTableAdapters.PasswordTableAdapter()
        Me.EducationBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.QualificationTableAdapter = New eeResume.eresumeDataSetTableAdapters.QualificationTableAdapter()
        Me.EducationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Major = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EducationDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MajorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YearDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Year = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EducationDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MajorDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YearDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EducationDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MajorDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YearDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EducationDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MajorDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YearDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EducationDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MajorDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YearDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EducationDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MajorDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YearDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qualification1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qualification2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qualification1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qualification2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qualification3DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qualification4DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qualification5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qualification3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qualification4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qualification5DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EducationBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EresumeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QualificationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillBy1ToolStrip.SuspendLayout()
        CType(Me.EducationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PasswordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EducationBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(23, 35)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(611, 249)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView4)
        Me.TabPage1.Controls.Add(Me.DataGridView3)
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(603, 223)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "学歴1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView4
        '
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.ColumnHeadersVisible = False
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Year, Me.IDDataGridViewTextBoxColumn6, Me.EducationDataGridViewTextBoxColumn6, Me.MajorDataGridViewTextBoxColumn5, Me.YearDataGridViewTextBoxColumn5})
        Me.DataGridView4.DataSource = Me.EducationBindingSource2
        Me.DataGridView4.Location = New System.Drawing.Point(89, 90)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView4.RowHeadersVisible = False
        Me.DataGridView4.RowHeadersWidth = 50
        Me.DataGridView4.RowTemplate.Height = 21
        Me.DataGridView4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView4.Size = New System.Drawing.Size(480, 18)
        Me.DataGridView4.TabIndex = 33
        '
        'EducationBindingSource2
        '
        Me.EducationBindingSource2.AllowNew = False
        Me.EducationBindingSource2.DataMember = "Education"
        Me.EducationBindingSource2.DataSource = Me.EresumeDataSet
        '
        'EresumeDataSet
        '
        Me.EresumeDataSet.DataSetName = "eresumeDataSet"
        Me.EresumeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView3
        '
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.ColumnHeadersVisible = False
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Major, Me.IDDataGridViewTextBoxColumn, Me.EducationDataGridViewTextBoxColumn1, Me.MajorDataGridViewTextBoxColumn, Me.YearDataGridViewTextBoxColumn})
        Me.DataGridView3.DataSource = Me.EducationBindingSource2
        Me.DataGridView3.Location = New System.Drawing.Point(89, 58)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.RowHeadersWidth = 50
        Me.DataGridView3.RowTemplate.Height = 21
        Me.DataGridView3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(480, 18)
        Me.DataGridView3.TabIndex = 32
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EducationDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.EducationBindingSource2
        Me.DataGridView1.Location = New System.Drawing.Point(89, 30)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 50
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(480, 18)
        Me.DataGridView1.TabIndex = 31
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "卒業年"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "学部"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "学校名"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView6)
        Me.TabPage2.Controls.Add(Me.DataGridView5)
        Me.TabPage2.Controls.Add(Me.DataGridView2)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(603, 223)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "学歴2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView6
        '
        Me.DataGridView6.AutoGenerateColumns = False
        Me.DataGridView6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.ColumnHeadersVisible = False
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.IDDataGridViewTextBoxColumn1, Me.EducationDataGridViewTextBoxColumn2, Me.MajorDataGridViewTextBoxColumn1, Me.YearDataGridViewTextBoxColumn1})
        Me.DataGridView6.DataSource = Me.EducationBindingSource2
        Me.DataGridView6.Location = New System.Drawing.Point(91, 88)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView6.RowHeadersVisible = False
        Me.DataGridView6.RowHeadersWidth = 50
        Me.DataGridView6.RowTemplate.Height = 21
        Me.DataGridView6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView6.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView6.Size = New System.Drawing.Size(480, 18)
        Me.DataGridView6.TabIndex = 34
        '
        'DataGridView5
        '
        Me.DataGridView5.AutoGenerateColumns = False
        Me.DataGridView5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.ColumnHeadersVisible = False
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.IDDataGridViewTextBoxColumn2, Me.EducationDataGridViewTextBoxColumn3, Me.MajorDataGridViewTextBoxColumn2, Me.YearDataGridViewTextBoxColumn2})
        Me.DataGridView5.DataSource = Me.EducationBindingSource2
        Me.DataGridView5.Location = New System.Drawing.Point(91, 58)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView5.RowHeadersVisible = False
        Me.DataGridView5.RowHeadersWidth = 50
        Me.DataGridView5.RowTemplate.Height = 21
        Me.DataGridView5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView5.Size = New System.Drawing.Size(480, 18)
        Me.DataGridView5.TabIndex = 33
        '
        'DataGridView2
        '
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.ColumnHeadersVisible = False
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.DataGridView2.DataSource = Me.EducationBindingSource2
        Me.DataGridView2.Location = New System.Drawing.Point(91, 30)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidth = 50
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(480, 18)
        Me.DataGridView2.TabIndex = 32
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(26, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "卒業年"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(26, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "学部"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(26, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "学校名"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView9)
        Me.TabPage3.Controls.Add(Me.DataGridView8)
        Me.TabPage3.Controls.Add(Me.DataGridView7)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(603, 223)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "学歴3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridView9
        '
        Me.DataGridView9.AutoGenerateColumns = False
        Me.DataGridView9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView9.ColumnHeadersVisible = False
        Me.DataGridView9.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.IDDataGridViewTextBoxColumn3, Me.EducationDataGridViewTextBoxColumn4, Me.MajorDataGridViewTextBoxColumn3, Me.YearDataGridViewTextBoxColumn3})
        Me.DataGridView9.DataSource = Me.EducationBindingSource2
        Me.DataGridView9.Location = New System.Drawing.Point(79, 85)
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView9.RowHeadersVisible = False
        Me.DataGridView9.RowHeadersWidth = 50
        Me.DataGridView9.RowTemplate.Height = 21
        Me.DataGridView9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView9.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView9.Size = New System.Drawing.Size(480, 18)
        Me.DataGridView9.TabIndex = 35
        '
        'DataGridView8
        '
        Me.DataGridView8.AutoGenerateColumns = False
        Me.DataGridView8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.ColumnHeadersVisible = False
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.IDDataGridViewTextBoxColumn4, Me.EducationDataGridViewTextBoxColumn5, Me.MajorDataGridViewTextBoxColumn4, Me.YearDataGridViewTextBoxColumn4})
        Me.DataGridView8.DataSource = Me.EducationBindingSource2
        Me.DataGridView8.Location = New System.Drawing.Point(79, 59)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView8.RowHeadersVisible = False
        Me.DataGridView8.RowHeadersWidth = 50
        Me.DataGridView8.RowTemplate.Height = 21
        Me.DataGridView8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView8.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView8.Size = New System.Drawing.Size(480, 18)
        Me.DataGridView8.TabIndex = 34
        '
        'DataGridView7
        '
        Me.DataGridView7.AutoGenerateColumns = False
        Me.DataGridView7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.ColumnHeadersVisible = False
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4})
        Me.DataGridView7.DataSource = Me.EducationBindingSource2
        Me.DataGridView7.Location = New System.Drawing.Point(79, 34)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView7.RowHeadersVisible = False
        Me.DataGridView7.RowHeadersWidth = 50
        Me.DataGridView7.RowTemplate.Height = 21
        Me.DataGridView7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView7.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView7.Size = New System.Drawing.Size(480, 18)
        Me.DataGridView7.TabIndex = 33
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(21, 91)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 12)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "卒業年"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(21, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "学部"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(21, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 12)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "学校名"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridView14)
        Me.TabPage4.Controls.Add(Me.DataGridView13)
        Me.TabPage4.Controls.Add(Me.DataGridView12)
        Me.TabPage4.Controls.Add(Me.DataGridView11)
        Me.TabPage4.Controls.Add(Me.DataGridView10)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Controls.Add(Me.Label12)
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(603, 223)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "資格"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DataGridView14
        '
        Me.DataGridView14.AutoGenerateColumns = False
        Me.DataGridView14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView14.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView14.ColumnHeadersVisible = False
        Me.DataGridView14.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Qualification5DataGridViewTextBoxColumn1})
        Me.DataGridView14.DataSource = Me.QualificationBindingSource
        Me.DataGridView14.Location = New System.Drawing.Point(75, 150)
        Me.DataGridView14.Name = "DataGridView14"
        Me.DataGridView14.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView14.RowHeadersVisible = False
        Me.DataGridView14.RowHeadersWidth = 50
        Me.DataGridView14.RowTemplate.Height = 21
        Me.DataGridView14.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView14.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView14.Size = New System.Drawing.Size(480, 18)
        Me.DataGridView14.TabIndex = 36
        '
        'QualificationBindingSource
        '
        Me.QualificationBindingSource.AllowNew = False
        Me.QualificationBindingSource.DataMember = "Qualification"
        Me.QualificationBindingSource.DataSource = Me.EresumeDataSet
        '
        'DataGridView13
        '
        Me.DataGridView13.AutoGenerateColumns = False
        Me.DataGridView13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView13.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView13.ColumnHeadersVisible = False
        Me.DataGridView13.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Qualification4DataGridViewTextBoxColumn})
        Me.DataGridView13.DataSource = Me.QualificationBindingSource
        Me.DataGridView13.Location = New System.Drawing.Point(75, 114)
        Me.DataGridView13.Name = "DataGridView13"
        Me.DataGridView13.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView13.RowHeadersVisible = False
        Me.DataGridView13.RowHeadersWidth = 50
        Me.DataGridView13.RowTemplate.Height = 21
        Me.DataGridView13.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView13.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView13.Size = New System.Drawing.Size(480, 18)
        Me.DataGridView13.TabIndex = 35
        '
        'DataGridView12
        '
        Me.DataGridView12.AutoGenerateColumns = False
        Me.DataGridView12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView12.ColumnHeadersVisible = False
        Me.DataGridView12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Qualification3DataGridViewTextBoxColumn})
        Me.DataGridView12.DataSource = Me.QualificationBindingSource
        Me.DataGridView12.Location = New System.Drawing.Point(75, 80)
        Me.DataGridView12.Name = "DataGridView12"
        Me.DataGridView12.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView12.RowHeadersVisible = False
        Me.DataGridView12.RowHeadersWidth = 50
        Me.DataGridView12.RowTemplate.Height = 21
        Me.DataGridView12.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView12.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView12.Size = New System.Drawing.Size(480, 18)
        Me.DataGridView12.TabIndex = 34
        '
        'DataGridView11
        '
        Me.DataGridView11.AutoGenerateColumns = False
        Me.DataGridView11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView11.ColumnHeadersVisible = False
        Me.DataGridView11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Qualification2, Me.IDDataGridViewTextBoxColumn5, Me.Qualification1DataGridViewTextBoxColumn1, Me.Qualification2DataGridViewTextBoxColumn, Me.Qualification3DataGridViewTextBoxColumn1, Me.Qualification4DataGridViewTextBoxColumn1, Me.Qualification5DataGridViewTextBoxColumn})
        Me.DataGridView11.DataSource = Me.QualificationBindingSource
        Me.DataGridView11.Location = New System.Drawing.Point(75, 49)
        Me.DataGridView11.Name = "DataGridView11"
        Me.DataGridView11.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView11.RowHeadersVisible = False
        Me.DataGridView11.RowHeadersWidth = 50
        Me.DataGridView11.RowTemplate.Height = 21
        Me.DataGridView11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView11.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView11.Size = New System.Drawing.Size(480, 18)
        Me.DataGridView11.TabIndex = 33
        '
        'DataGridView10
        '
        Me.DataGridView10.AutoGenerateColumns = False
        Me.DataGridView10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView10.ColumnHeadersVisible = False
        Me.DataGridView10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Qualification1DataGridViewTextBoxColumn})
        Me.DataGridView10.DataSource = Me.QualificationBindingSource
        Me.DataGridView10.Location = New System.Drawing.Point(75, 18)
        Me.DataGridView10.Name = "DataGridView10"
        Me.DataGridView10.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView10.RowHeadersVisible = False
        Me.DataGridView10.RowHeadersWidth = 50
        Me.DataGridView10.RowTemplate.Height = 21
        Me.DataGridView10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView10.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView10.Size = New System.Drawing.Size(480, 18)
        Me.DataGridView10.TabIndex = 32
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(15, 156)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 12)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "資格5"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(15, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 12)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "資格4"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(15, 86)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 12)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "資格3"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(15, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 12)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "資格2"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(15, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 12)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "資格1"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(33, 303)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 49
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(326, 303)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 48
        Me.Button3.Text = "終了"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(231, 303)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 47
        Me.Button2.Text = "次へ"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(132, 303)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 46
        Me.Button1.Text = "メニュー"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FillBy1ToolStrip
        '
        Me.FillBy1ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FillBy1ToolStripButton})
        Me.FillBy1ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillBy1ToolStrip.Name = "FillBy1ToolStrip"
        Me.FillBy1ToolStrip.Size = New System.Drawing.Size(443, 25)
        Me.FillBy1ToolStrip.TabIndex = 50
        Me.FillBy1ToolStrip.Text = "FillBy1ToolStrip"
        Me.FillBy1ToolStrip.Visible = False
        '
        'FillBy1ToolStripButton
        '
        Me.FillBy1ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillBy1ToolStripButton.Name = "FillBy1ToolStripButton"
        Me.FillBy1ToolStripButton.Size = New System.Drawing.Size(50, 22)
        Me.FillBy1ToolStripButton.Text = "FillBy1"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(310, 12)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(105, 23)
        Me.Button5.TabIndex = 51
        Me.Button5.Text = "学部英語アシスト"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(25, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(215, 12)
        Me.Label15.TabIndex = 52
        Me.Label15.Text = """Control + V""でペーストしてご利用ください。"
        '
        'EducationBindingSource
        '
        Me.EducationBindingSource.DataMember = "Education"
        Me.EducationBindingSource.DataSource = Me.EresumeDataSet
        '
        'EducationTableAdapter
        '
        Me.EducationTableAdapter.ClearBeforeFill = True
        '
        'PasswordBindingSource
        '
        Me.PasswordBindingSource.DataMember = "Password"
        Me.PasswordBindingSource.DataSource = Me.EresumeDataSet
        '
        'PasswordTableAdapter
        '
        Me.PasswordTableAdapter.ClearBeforeFill = True
        '
        'EducationBindingSource1
        '
        Me.EducationBindingSource1.DataMember = "Education"
        Me.EducationBindingSource1.DataSource = Me.EresumeDataSet
        '
        'QualificationTableAdapter
        '
        Me.QualificationTableAdapter.ClearBeforeFill = True
        '
        'EducationDataGridViewTextBoxColumn
        '
        Me.EducationDataGridViewTextBoxColumn.DataPropertyName = "Education"
        Me.EducationDataGridViewTextBoxColumn.HeaderText = "Education"
        Me.EducationDataGridViewTextBoxColumn.Name = "EducationDataGridViewTextBoxColumn"
        Me.EducationDataGridViewTextBoxColumn.Width = 800
        '
        'Major
        '
        Me.Major.DataPropertyName = "Major"
        Me.Major.HeaderText = "Major"
        Me.Major.MaxInputLength = 200
        Me.Major.Name = "Major"
        Me.Major.Width = 800
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'EducationDataGridViewTextBoxColumn1
        '
        Me.EducationDataGridViewTextBoxColumn1.DataPropertyName = "Education"
        Me.EducationDataGridViewTextBoxColumn1.HeaderText = "Education"
        Me.EducationDataGridViewTextBoxColumn1.Name = "EducationDataGridViewTextBoxColumn1"
        '
        'MajorDataGridViewTextBoxColumn
        '
        Me.MajorDataGridViewTextBoxColumn.DataPropertyName = "Major"
        Me.MajorDataGridViewTextBoxColumn.HeaderText = "Major"
        Me.MajorDataGridViewTextBoxColumn.Name = "MajorDataGridViewTextBoxColumn"
        '
        'YearDataGridViewTextBoxColumn
        '
        Me.YearDataGridViewTextBoxColumn.DataPropertyName = "Year"
        Me.YearDataGridViewTextBoxColumn.HeaderText = "Year"
        Me.YearDataGridViewTextBoxColumn.Name = "YearDataGridViewTextBoxColumn"
        '
        'Year
        '
        Me.Year.DataPropertyName = "Year"
        Me.Year.HeaderText = "Year"
        Me.Year.MaxInputLength = 200
        Me.Year.Name = "Year"
        Me.Year.Width = 800
        '
        'IDDataGridViewTextBoxColumn6
        '
        Me.IDDataGridViewTextBoxColumn6.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn6.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn6.Name = "IDDataGridViewTextBoxColumn6"
        '
        'EducationDataGridViewTextBoxColumn6
        '
        Me.EducationDataGridViewTextBoxColumn6.DataPropertyName = "Education"
        Me.EducationDataGridViewTextBoxColumn6.HeaderText = "Education"
        Me.EducationDataGridViewTextBoxColumn6.Name = "EducationDataGridViewTextBoxColumn6"
        '
        'MajorDataGridViewTextBoxColumn5
        '
        Me.MajorDataGridViewTextBoxColumn5.DataPropertyName = "Major"
        Me.MajorDataGridViewTextBoxColumn5.HeaderText = "Major"
        Me.MajorDataGridViewTextBoxColumn5.Name = "MajorDataGridViewTextBoxColumn5"
        '
        'YearDataGridViewTextBoxColumn5
        '
        Me.YearDataGridViewTextBoxColumn5.DataPropertyName = "Year"
        Me.YearDataGridViewTextBoxColumn5.HeaderText = "Year"
        Me.YearDataGridViewTextBoxColumn5.Name = "YearDataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Education"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Education"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 800
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Major"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Major"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 200
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 800
        '
        'IDDataGridViewTextBoxColumn2
        '
        Me.IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
        '
        'EducationDataGridViewTextBoxColumn3
        '
        Me.EducationDataGridViewTextBoxColumn3.DataPropertyName = "Education"
        Me.EducationDataGridViewTextBoxColumn3.HeaderText = "Education"
        Me.EducationDataGridViewTextBoxColumn3.Name = "EducationDataGridViewTextBoxColumn3"
        '
        'MajorDataGridViewTextBoxColumn2
        '
        Me.MajorDataGridViewTextBoxColumn2.DataPropertyName = "Major"
        Me.MajorDataGridViewTextBoxColumn2.HeaderText = "Major"
        Me.MajorDataGridViewTextBoxColumn2.Name = "MajorDataGridViewTextBoxColumn2"
        '
        'YearDataGridViewTextBoxColumn2
        '
        Me.YearDataGridViewTextBoxColumn2.DataPropertyName = "Year"
        Me.YearDataGridViewTextBoxColumn2.HeaderText = "Year"
        Me.YearDataGridViewTextBoxColumn2.Name = "YearDataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Year"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Year"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 200
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 800
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        '
        'EducationDataGridViewTextBoxColumn2
        '
        Me.EducationDataGridViewTextBoxColumn2.DataPropertyName = "Education"
        Me.EducationDataGridViewTextBoxColumn2.HeaderText = "Education"
        Me.EducationDataGridViewTextBoxColumn2.Name = "EducationDataGridViewTextBoxColumn2"
        '
        'MajorDataGridViewTextBoxColumn1
        '
        Me.MajorDataGridViewTextBoxColumn1.DataPropertyName = "Major"
        Me.MajorDataGridViewTextBoxColumn1.HeaderText = "Major"
        Me.MajorDataGridViewTextBoxColumn1.Name = "MajorDataGridViewTextBoxColumn1"
        '
        'YearDataGridViewTextBoxColumn1
        '
        Me.YearDataGridViewTextBoxColumn1.DataPropertyName = "Year"
        Me.YearDataGridViewTextBoxColumn1.HeaderText = "Year"
        Me.YearDataGridViewTextBoxColumn1.Name = "YearDataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Education"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Education"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 200
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 800
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Major"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Major"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 200
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 800
        '
        'IDDataGridViewTextBoxColumn4
        '
        Me.IDDataGridViewTextBoxColumn4.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn4.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn4.Name = "IDDataGridViewTextBoxColumn4"
        '
        'EducationDataGridViewTextBoxColumn5
        '
        Me.EducationDataGridViewTextBoxColumn5.DataPropertyName = "Education"
        Me.EducationDataGridViewTextBoxColumn5.HeaderText = "Education"
        Me.EducationDataGridViewTextBoxColumn5.Name = "EducationDataGridViewTextBoxColumn5"
        '
        'MajorDataGridViewTextBoxColumn4
        '
        Me.MajorDataGridViewTextBoxColumn4.DataPropertyName = "Major"
        Me.MajorDataGridViewTextBoxColumn4.HeaderText = "Major"
        Me.MajorDataGridViewTextBoxColumn4.Name = "MajorDataGridViewTextBoxColumn4"
        '
        'YearDataGridViewTextBoxColumn4
        '
        Me.YearDataGridViewTextBoxColumn4.DataPropertyName = "Year"
        Me.YearDataGridViewTextBoxColumn4.HeaderText = "Year"
        Me.YearDataGridViewTextBoxColumn4.Name = "YearDataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Year"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Year"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 200
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 800
        '
        'IDDataGridViewTextBoxColumn3
        '
        Me.IDDataGridViewTextBoxColumn3.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn3.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn3.Name = "IDDataGridViewTextBoxColumn3"
        '
        'EducationDataGridViewTextBoxColumn4
        '
        Me.EducationDataGridViewTextBoxColumn4.DataPropertyName = "Education"
        Me.EducationDataGridViewTextBoxColumn4.HeaderText = "Education"
        Me.EducationDataGridViewTextBoxColumn4.Name = "EducationDataGridViewTextBoxColumn4"
        '
        'MajorDataGridViewTextBoxColumn3
        '
        Me.MajorDataGridViewTextBoxColumn3.DataPropertyName = "Major"
        Me.MajorDataGridViewTextBoxColumn3.HeaderText = "Major"
        Me.MajorDataGridViewTextBoxColumn3.Name = "MajorDataGridViewTextBoxColumn3"
        '
        'YearDataGridViewTextBoxColumn3
        '
        Me.YearDataGridViewTextBoxColumn3.DataPropertyName = "Year"
        Me.YearDataGridViewTextBoxColumn3.HeaderText = "Year"
        Me.YearDataGridViewTextBoxColumn3.Name = "YearDataGridViewTextBoxColumn3"
        '
        'Qualification1DataGridViewTextBoxColumn
        '
        Me.Qualification1DataGridViewTextBoxColumn.DataPropertyName = "Qualification1"
        Me.Qualification1DataGridViewTextBoxColumn.HeaderText = "Qualification1"
        Me.Qualification1DataGridViewTextBoxColumn.MaxInputLength = 250
        Me.Qualification1DataGridViewTextBoxColumn.Name = "Qualification1DataGridViewTextBoxColumn"
        Me.Qualification1DataGridViewTextBoxColumn.Width = 800
        '
        'Qualification2
        '
        Me.Qualification2.DataPropertyName = "Qualification2"
        Me.Qualification2.HeaderText = "Qualification2"
        Me.Qualification2.MaxInputLength = 200
        Me.Qualification2.Name = "Qualification2"
        Me.Qualification2.Width = 800
        '
        'IDDataGridViewTextBoxColumn5
        '
        Me.IDDataGridViewTextBoxColumn5.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn5.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn5.Name = "IDDataGridViewTextBoxColumn5"
        '
        'Qualification1DataGridViewTextBoxColumn1
        '
        Me.Qualification1DataGridViewTextBoxColumn1.DataPropertyName = "Qualification1"
        Me.Qualification1DataGridViewTextBoxColumn1.HeaderText = "Qualification1"
        Me.Qualification1DataGridViewTextBoxColumn1.Name = "Qualification1DataGridViewTextBoxColumn1"
        '
        'Qualification2DataGridViewTextBoxColumn
        '
        Me.Qualification2DataGridViewTextBoxColumn.DataPropertyName = "Qualification2"
        Me.Qualification2DataGridViewTextBoxColumn.HeaderText = "Qualification2"
        Me.Qualification2DataGridViewTextBoxColumn.Name = "Qualification2DataGridViewTextBoxColumn"
        '
        'Qualification3DataGridViewTextBoxColumn1
        '
        Me.Qualification3DataGridViewTextBoxColumn1.DataPropertyName = "Qualification3"
        Me.Qualification3DataGridViewTextBoxColumn1.HeaderText = "Qualification3"
        Me.Qualification3DataGridViewTextBoxColumn1.Name = "Qualification3DataGridViewTextBoxColumn1"
        '
        'Qualification4DataGridViewTextBoxColumn1
        '
        Me.Qualification4DataGridViewTextBoxColumn1.DataPropertyName = "Qualification4"
        Me.Qualification4DataGridViewTextBoxColumn1.HeaderText = "Qualification4"
        Me.Qualification4DataGridViewTextBoxColumn1.Name = "Qualification4DataGridViewTextBoxColumn1"
        '
        'Qualification5DataGridViewTextBoxColumn
        '
        Me.Qualification5DataGridViewTextBoxColumn.DataPropertyName = "Qualification5"
        Me.Qualification5DataGridViewTextBoxColumn.HeaderText = "Qualification5"
        Me.Qualification5DataGridViewTextBoxColumn.Name = "Qualification5DataGridViewTextBoxColumn"
        '
        'Qualification3DataGridViewTextBoxColumn
        '
        Me.Qualification3DataGridViewTextBoxColumn.DataPropertyName = "Qualification3"
        Me.Qualification3DataGridViewTextBoxColumn.HeaderText = "Qualification3"
        Me.Qualification3DataGridViewTextBoxColumn.MaxInputLength = 200
        Me.Qualification3DataGridViewTextBoxColumn.Name = "Qualification3DataGridViewTextBoxColumn"
        Me.Qualification3DataGridViewTextBoxColumn.Width = 800
        '
        'Qualification4DataGridViewTextBoxColumn
        '
        Me.Qualification4DataGridViewTextBoxColumn.DataPropertyName = "Qualification4"
        Me.Qualification4DataGridViewTextBoxColumn.HeaderText = "Qualification4"
        Me.Qualification4DataGridViewTextBoxColumn.MaxInputLength = 200
        Me.Qualification4DataGridViewTextBoxColumn.Name = "Qualification4DataGridViewTextBoxColumn"
        Me.Qualification4DataGridViewTextBoxColumn.Width = 800
        '
        'Qualification5DataGridViewTextBoxColumn1
        '
        Me.Qualification5DataGridViewTextBoxColumn1.DataPropertyName = "Qualification5"
        Me.Qualification5DataGridViewTextBoxColumn1.HeaderText = "Qualification5"
        Me.Qualification5DataGridViewTextBoxColumn1.MaxInputLength = 200
        Me.Qualification5DataGridViewTextBoxColumn1.Name = "Qualification5DataGridViewTextBoxColumn1"
        Me.Qualification5DataGridViewTextBoxColumn1.Width = 800
        '
        'Gakureki
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(662, 338)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.FillBy1ToolStrip)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Gakureki"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "学歴・資格"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EducationBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EresumeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.DataGridView14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QualificationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillBy1ToolStrip.ResumeLayout(False)
        Me.FillBy1ToolStrip.PerformLayout()
        CType(Me.EducationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PasswordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EducationBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EresumeDataSet As eeResume.eresumeDataSet
    Friend WithEvents EducationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EducationTableAdapter As eeResume.eresumeDataSetTableAdapters.EducationTableAdapter
    Friend WithEvents PasswordBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PasswordTableAdapter As eeResume.eresumeDataSetTableAdapters.PasswordTableAdapter
    Friend WithEvents EducationBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents EducationBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents FillBy1ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents FillBy1ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView6 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView9 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView8 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DataGridView10 As System.Windows.Forms.DataGridView
    Friend WithEvents QualificationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QualificationTableAdapter As eeResume.eresumeDataSetTableAdapters.QualificationTableAdapter
    Friend WithEvents DataGridView14 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView13 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView12 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView11 As System.Windows.Forms.DataGridView
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Year As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EducationDataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MajorDataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearDataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Major As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EducationDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MajorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EducationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EducationDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MajorDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EducationDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MajorDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EducationDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MajorDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EducationDataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MajorDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qualification5DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qualification4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qualification3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qualification2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qualification1DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qualification2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qualification3DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qualification4DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qualification5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qualification1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
