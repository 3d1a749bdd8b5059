<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MajorAssist
    Inherits System.Windows.Forms.Form

    'Form は dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MajorAssist))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.MajorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EresumeDataSet = New eeResume.eresumeDataSet()
        Me.MajorTableAdapter = New eeResume.eresumeDataSetTableAdapters.MajorTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MajorJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MajorEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MajorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EresumeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MajorJDataGridViewTextBoxColumn, Me.MajorEDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.MajorBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 32)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(424, 457)
        Me.DataGridView1.TabIndex = 0
        '
        'MajorBindingSource
        '
        Me.MajorBindingSource.AllowNew = False
        Me.MajorBindingSource.DataMember = "Major"
        Me.MajorBindingSource.DataSource = Me.EresumeDataSet
        '
        'EresumeDataSet
        '
        Me.EresumeDataSet.DataSetName = "eresumeDataSet"
        Me.EresumeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MajorTableAdapter
        '
        Me.MajorTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(231, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(205, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = """Control + C""でコピーしてご利用ください。"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(176, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 12)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "または"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(22, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 20)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "コピー"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MajorJDataGridViewTextBoxColumn
        '
        Me.MajorJDataGridViewTextBoxColumn.DataPropertyName = "MajorJ"
        Me.MajorJDataGridViewTextBoxColumn.HeaderText = "学部（日本語）"
        Me.MajorJDataGridViewTextBoxColumn.Name = "MajorJDataGridViewTextBoxColumn"
        Me.MajorJDataGridViewTextBoxColumn.Width = 180
        '
        'MajorEDataGridViewTextBoxColumn
        '
        Me.MajorEDataGridViewTextBoxColumn.DataPropertyName = "MajorE"
        Me.MajorEDataGridViewTextBoxColumn.HeaderText = "学部（英語）"
        Me.MajorEDataGridViewTextBoxColumn.Name = "MajorEDataGridViewTextBoxColumn"
        Me.MajorEDataGridViewTextBoxColumn.Width = 200
        '
        'MajorAssist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(449, 501)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MajorAssist"
        Me.Text = "学部英語アシスト"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MajorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EresumeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents EresumeDataSet As eeResume.eresumeDataSet
    Friend WithEvents MajorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MajorTableAdapter As eeResume.eresumeDataSetTableAdapters.MajorTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MajorJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MajorEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
