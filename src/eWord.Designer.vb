<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eWord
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eWord))
        Me.VerbTableAdapter1 = New eeResume.eresumeDataSetTableAdapters.VerbTableAdapter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.VerbEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VerbJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VerbBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EresumeDataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EresumeDataSet1 = New eeResume.eresumeDataSet1()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.VerbTableAdapter = New eeResume.eresumeDataSet1TableAdapters.VerbTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerbBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EresumeDataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EresumeDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VerbTableAdapter1
        '
        Me.VerbTableAdapter1.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VerbEDataGridViewTextBoxColumn, Me.VerbJDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.VerbBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 55)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(407, 304)
        Me.DataGridView1.TabIndex = 0
        '
        'VerbEDataGridViewTextBoxColumn
        '
        Me.VerbEDataGridViewTextBoxColumn.DataPropertyName = "VerbE"
        Me.VerbEDataGridViewTextBoxColumn.HeaderText = "英語"
        Me.VerbEDataGridViewTextBoxColumn.Name = "VerbEDataGridViewTextBoxColumn"
        Me.VerbEDataGridViewTextBoxColumn.Width = 180
        '
        'VerbJDataGridViewTextBoxColumn
        '
        Me.VerbJDataGridViewTextBoxColumn.DataPropertyName = "VerbJ"
        Me.VerbJDataGridViewTextBoxColumn.HeaderText = "日本語"
        Me.VerbJDataGridViewTextBoxColumn.Name = "VerbJDataGridViewTextBoxColumn"
        Me.VerbJDataGridViewTextBoxColumn.Width = 180
        '
        'VerbBindingSource
        '
        Me.VerbBindingSource.AllowNew = False
        Me.VerbBindingSource.DataSource = Me.EresumeDataSet1BindingSource
        Me.VerbBindingSource.DataMember = "Verb"
        '
        'EresumeDataSet1BindingSource
        '
        Me.EresumeDataSet1BindingSource.DataSource = Me.EresumeDataSet1
        Me.EresumeDataSet1BindingSource.Position = 0
        '
        'EresumeDataSet1
        '
        Me.EresumeDataSet1.DataSetName = "eresumeDataSet1"
        Me.EresumeDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource1
        '
        Me.BindingSource1.DataSource = Me.VerbBindingSource
        '
        'VerbTableAdapter
        '
        Me.VerbTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(205, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(205, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = """Control + C""でコピーしてご利用ください。"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(166, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 12)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "または"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 21)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 20)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "コピー"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'eWord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 371)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "eWord"
        Me.Text = "動詞アシスト"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerbBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EresumeDataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EresumeDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VerbTableAdapter1 As eeResume.eresumeDataSetTableAdapters.VerbTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents EresumeDataSet1 As eeResume.eresumeDataSet1
    Friend WithEvents EresumeDataSet1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents VerbBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VerbTableAdapter As eeResume.eresumeDataSet1TableAdapters.VerbTableAdapter
    Friend WithEvents VerbEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VerbJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
