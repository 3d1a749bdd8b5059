<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JobAssist
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JobAssist))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.JobDBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EresumeDataSet = New eeResume.eresumeDataSet()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.JobDBTableAdapter = New eeResume.eresumeDataSetTableAdapters.JobDBTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.CategoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.JobDBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EresumeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(279, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(205, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = """Control + C""でコピーしてご利用ください。"
        '
        'JobDBBindingSource
        '
        Me.JobDBBindingSource.AllowNew = False
        Me.JobDBBindingSource.DataMember = "JobDB"
        Me.JobDBBindingSource.DataSource = Me.EresumeDataSet
        '
        'EresumeDataSet
        '
        Me.EresumeDataSet.DataSetName = "eresumeDataSet"
        Me.EresumeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(475, 12)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(178, 4)
        Me.ListBox1.TabIndex = 4
        Me.ListBox1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(832, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 12)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = """カテゴリー絞り込み"""
        Me.Label2.Visible = False
        '
        'JobDBTableAdapter
        '
        Me.JobDBTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(27, 22)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 20)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "コピー"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(209, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 12)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "または"
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CategoryDataGridViewTextBoxColumn, Me.DescriptionEDataGridViewTextBoxColumn, Me.DescriptionJDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.JobDBBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(27, 68)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(759, 417)
        Me.DataGridView1.TabIndex = 9
        '
        'CategoryDataGridViewTextBoxColumn
        '
        Me.CategoryDataGridViewTextBoxColumn.DataPropertyName = "Category"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.CategoryDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.CategoryDataGridViewTextBoxColumn.HeaderText = "カテゴリー"
        Me.CategoryDataGridViewTextBoxColumn.Name = "CategoryDataGridViewTextBoxColumn"
        '
        'DescriptionEDataGridViewTextBoxColumn
        '
        Me.DescriptionEDataGridViewTextBoxColumn.DataPropertyName = "DescriptionE"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DescriptionEDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.DescriptionEDataGridViewTextBoxColumn.HeaderText = "英語"
        Me.DescriptionEDataGridViewTextBoxColumn.Name = "DescriptionEDataGridViewTextBoxColumn"
        Me.DescriptionEDataGridViewTextBoxColumn.Width = 300
        '
        'DescriptionJDataGridViewTextBoxColumn
        '
        Me.DescriptionJDataGridViewTextBoxColumn.DataPropertyName = "DescriptionJ"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DescriptionJDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.DescriptionJDataGridViewTextBoxColumn.HeaderText = "日本語"
        Me.DescriptionJDataGridViewTextBoxColumn.Name = "DescriptionJDataGridViewTextBoxColumn"
        Me.DescriptionJDataGridViewTextBoxColumn.Width = 300
        '
        'JobAssist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(818, 506)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "JobAssist"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "英文職歴アシスト"
        CType(Me.JobDBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EresumeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EresumeDataSet As eeResume.eresumeDataSet
    Friend WithEvents JobDBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JobDBTableAdapter As eeResume.eresumeDataSetTableAdapters.JobDBTableAdapter
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CategoryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
