<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BasicPayDataSet = New test1dno.basicPayDataSet()
        Me.PayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PayTableAdapter = New test1dno.basicPayDataSetTableAdapters.payTableAdapter()
        Me.IdnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaycodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayperhrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HoursDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalaryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BasicPayDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdnoDataGridViewTextBoxColumn, Me.NamDataGridViewTextBoxColumn, Me.PaycodeDataGridViewTextBoxColumn, Me.PayperhrDataGridViewTextBoxColumn, Me.HoursDataGridViewTextBoxColumn, Me.SalaryDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.PayBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(284, 262)
        Me.DataGridView1.TabIndex = 0
        '
        'BasicPayDataSet
        '
        Me.BasicPayDataSet.DataSetName = "basicPayDataSet"
        Me.BasicPayDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PayBindingSource
        '
        Me.PayBindingSource.DataMember = "pay"
        Me.PayBindingSource.DataSource = Me.BasicPayDataSet
        '
        'PayTableAdapter
        '
        Me.PayTableAdapter.ClearBeforeFill = True
        '
        'IdnoDataGridViewTextBoxColumn
        '
        Me.IdnoDataGridViewTextBoxColumn.DataPropertyName = "idno"
        Me.IdnoDataGridViewTextBoxColumn.HeaderText = "idno"
        Me.IdnoDataGridViewTextBoxColumn.Name = "IdnoDataGridViewTextBoxColumn"
        '
        'NamDataGridViewTextBoxColumn
        '
        Me.NamDataGridViewTextBoxColumn.DataPropertyName = "nam"
        Me.NamDataGridViewTextBoxColumn.HeaderText = "nam"
        Me.NamDataGridViewTextBoxColumn.Name = "NamDataGridViewTextBoxColumn"
        '
        'PaycodeDataGridViewTextBoxColumn
        '
        Me.PaycodeDataGridViewTextBoxColumn.DataPropertyName = "paycode"
        Me.PaycodeDataGridViewTextBoxColumn.HeaderText = "paycode"
        Me.PaycodeDataGridViewTextBoxColumn.Name = "PaycodeDataGridViewTextBoxColumn"
        '
        'PayperhrDataGridViewTextBoxColumn
        '
        Me.PayperhrDataGridViewTextBoxColumn.DataPropertyName = "payperhr"
        Me.PayperhrDataGridViewTextBoxColumn.HeaderText = "payperhr"
        Me.PayperhrDataGridViewTextBoxColumn.Name = "PayperhrDataGridViewTextBoxColumn"
        '
        'HoursDataGridViewTextBoxColumn
        '
        Me.HoursDataGridViewTextBoxColumn.DataPropertyName = "hours"
        Me.HoursDataGridViewTextBoxColumn.HeaderText = "hours"
        Me.HoursDataGridViewTextBoxColumn.Name = "HoursDataGridViewTextBoxColumn"
        '
        'SalaryDataGridViewTextBoxColumn
        '
        Me.SalaryDataGridViewTextBoxColumn.DataPropertyName = "salary"
        Me.SalaryDataGridViewTextBoxColumn.HeaderText = "salary"
        Me.SalaryDataGridViewTextBoxColumn.Name = "SalaryDataGridViewTextBoxColumn"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BasicPayDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BasicPayDataSet As test1dno.basicPayDataSet
    Friend WithEvents PayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PayTableAdapter As test1dno.basicPayDataSetTableAdapters.payTableAdapter
    Friend WithEvents IdnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NamDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaycodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayperhrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HoursDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalaryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
