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
        Dim DIdnoLabel As System.Windows.Forms.Label
        Dim DNameLabel As System.Windows.Forms.Label
        Dim DYrFirstLabel As System.Windows.Forms.Label
        Dim DIdnoLabel1 As System.Windows.Forms.Label
        Dim DNameLabel1 As System.Windows.Forms.Label
        Dim DStAdrLabel As System.Windows.Forms.Label
        Dim DCityLabel As System.Windows.Forms.Label
        Dim DStateLabel As System.Windows.Forms.Label
        Dim DZipLabel As System.Windows.Forms.Label
        Dim DYrFirstLabel1 As System.Windows.Forms.Label
        Dim DContactLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.DonorDBDataSet = New DonorMisc3.DonorDBDataSet()
        Me.DonorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DonorTableAdapter = New DonorMisc3.DonorDBDataSetTableAdapters.DonorTableAdapter()
        Me.TableAdapterManager = New DonorMisc3.DonorDBDataSetTableAdapters.TableAdapterManager()
        Me.DonorBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.DonorBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.DonorDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIdnoTextBox = New System.Windows.Forms.TextBox()
        Me.DNameTextBox = New System.Windows.Forms.TextBox()
        Me.DYrFirstTextBox = New System.Windows.Forms.TextBox()
        Me.DIdnoTextBox1 = New System.Windows.Forms.TextBox()
        Me.DNameTextBox1 = New System.Windows.Forms.TextBox()
        Me.DStAdrTextBox = New System.Windows.Forms.TextBox()
        Me.DCityTextBox = New System.Windows.Forms.TextBox()
        Me.DStateTextBox = New System.Windows.Forms.TextBox()
        Me.DZipTextBox = New System.Windows.Forms.TextBox()
        Me.DYrFirstTextBox1 = New System.Windows.Forms.TextBox()
        Me.DContactTextBox = New System.Windows.Forms.TextBox()
        DIdnoLabel = New System.Windows.Forms.Label()
        DNameLabel = New System.Windows.Forms.Label()
        DYrFirstLabel = New System.Windows.Forms.Label()
        DIdnoLabel1 = New System.Windows.Forms.Label()
        DNameLabel1 = New System.Windows.Forms.Label()
        DStAdrLabel = New System.Windows.Forms.Label()
        DCityLabel = New System.Windows.Forms.Label()
        DStateLabel = New System.Windows.Forms.Label()
        DZipLabel = New System.Windows.Forms.Label()
        DYrFirstLabel1 = New System.Windows.Forms.Label()
        DContactLabel = New System.Windows.Forms.Label()
        CType(Me.DonorDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DonorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DonorBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DonorBindingNavigator.SuspendLayout()
        CType(Me.DonorDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DonorDBDataSet
        '
        Me.DonorDBDataSet.DataSetName = "DonorDBDataSet"
        Me.DonorDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DonorBindingSource
        '
        Me.DonorBindingSource.DataMember = "Donor"
        Me.DonorBindingSource.DataSource = Me.DonorDBDataSet
        '
        'DonorTableAdapter
        '
        Me.DonorTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DonorTableAdapter = Me.DonorTableAdapter
        Me.TableAdapterManager.UpdateOrder = DonorMisc3.DonorDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DonorBindingNavigator
        '
        Me.DonorBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.DonorBindingNavigator.BindingSource = Me.DonorBindingSource
        Me.DonorBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DonorBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.DonorBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.DonorBindingNavigatorSaveItem})
        Me.DonorBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DonorBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DonorBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DonorBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DonorBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DonorBindingNavigator.Name = "DonorBindingNavigator"
        Me.DonorBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DonorBindingNavigator.Size = New System.Drawing.Size(717, 25)
        Me.DonorBindingNavigator.TabIndex = 0
        Me.DonorBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 15)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'DonorBindingNavigatorSaveItem
        '
        Me.DonorBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DonorBindingNavigatorSaveItem.Image = CType(resources.GetObject("DonorBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.DonorBindingNavigatorSaveItem.Name = "DonorBindingNavigatorSaveItem"
        Me.DonorBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.DonorBindingNavigatorSaveItem.Text = "Save Data"
        '
        'DonorDataGridView
        '
        Me.DonorDataGridView.AutoGenerateColumns = False
        Me.DonorDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DonorDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.DonorDataGridView.DataSource = Me.DonorBindingSource
        Me.DonorDataGridView.Location = New System.Drawing.Point(67, 46)
        Me.DonorDataGridView.Name = "DonorDataGridView"
        Me.DonorDataGridView.Size = New System.Drawing.Size(610, 220)
        Me.DonorDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "DIdno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "DIdno"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "DName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DStAdr"
        Me.DataGridViewTextBoxColumn3.HeaderText = "DStAdr"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DCity"
        Me.DataGridViewTextBoxColumn4.HeaderText = "DCity"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DState"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DState"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "DZip"
        Me.DataGridViewTextBoxColumn6.HeaderText = "DZip"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DYrFirst"
        Me.DataGridViewTextBoxColumn7.HeaderText = "DYrFirst"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "DContact"
        Me.DataGridViewTextBoxColumn8.HeaderText = "DContact"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DIdnoLabel
        '
        DIdnoLabel.AutoSize = True
        DIdnoLabel.Location = New System.Drawing.Point(100, 316)
        DIdnoLabel.Name = "DIdnoLabel"
        DIdnoLabel.Size = New System.Drawing.Size(39, 13)
        DIdnoLabel.TabIndex = 2
        DIdnoLabel.Text = "DIdno:"
        '
        'DIdnoTextBox
        '
        Me.DIdnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DIdno", True))
        Me.DIdnoTextBox.Location = New System.Drawing.Point(145, 313)
        Me.DIdnoTextBox.Name = "DIdnoTextBox"
        Me.DIdnoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DIdnoTextBox.TabIndex = 3
        '
        'DNameLabel
        '
        DNameLabel.AutoSize = True
        DNameLabel.Location = New System.Drawing.Point(280, 319)
        DNameLabel.Name = "DNameLabel"
        DNameLabel.Size = New System.Drawing.Size(46, 13)
        DNameLabel.TabIndex = 4
        DNameLabel.Text = "DName:"
        '
        'DNameTextBox
        '
        Me.DNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DName", True))
        Me.DNameTextBox.Location = New System.Drawing.Point(332, 316)
        Me.DNameTextBox.Name = "DNameTextBox"
        Me.DNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DNameTextBox.TabIndex = 5
        '
        'DYrFirstLabel
        '
        DYrFirstLabel.AutoSize = True
        DYrFirstLabel.Location = New System.Drawing.Point(489, 321)
        DYrFirstLabel.Name = "DYrFirstLabel"
        DYrFirstLabel.Size = New System.Drawing.Size(50, 13)
        DYrFirstLabel.TabIndex = 6
        DYrFirstLabel.Text = "DYr First:"
        '
        'DYrFirstTextBox
        '
        Me.DYrFirstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DYrFirst", True))
        Me.DYrFirstTextBox.Location = New System.Drawing.Point(545, 318)
        Me.DYrFirstTextBox.Name = "DYrFirstTextBox"
        Me.DYrFirstTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DYrFirstTextBox.TabIndex = 7
        '
        'DIdnoLabel1
        '
        DIdnoLabel1.AutoSize = True
        DIdnoLabel1.Location = New System.Drawing.Point(97, 381)
        DIdnoLabel1.Name = "DIdnoLabel1"
        DIdnoLabel1.Size = New System.Drawing.Size(39, 13)
        DIdnoLabel1.TabIndex = 8
        DIdnoLabel1.Text = "DIdno:"
        '
        'DIdnoTextBox1
        '
        Me.DIdnoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DIdno", True))
        Me.DIdnoTextBox1.Location = New System.Drawing.Point(158, 378)
        Me.DIdnoTextBox1.Name = "DIdnoTextBox1"
        Me.DIdnoTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.DIdnoTextBox1.TabIndex = 9
        '
        'DNameLabel1
        '
        DNameLabel1.AutoSize = True
        DNameLabel1.Location = New System.Drawing.Point(97, 407)
        DNameLabel1.Name = "DNameLabel1"
        DNameLabel1.Size = New System.Drawing.Size(46, 13)
        DNameLabel1.TabIndex = 10
        DNameLabel1.Text = "DName:"
        '
        'DNameTextBox1
        '
        Me.DNameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DName", True))
        Me.DNameTextBox1.Location = New System.Drawing.Point(158, 404)
        Me.DNameTextBox1.Name = "DNameTextBox1"
        Me.DNameTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.DNameTextBox1.TabIndex = 11
        '
        'DStAdrLabel
        '
        DStAdrLabel.AutoSize = True
        DStAdrLabel.Location = New System.Drawing.Point(97, 433)
        DStAdrLabel.Name = "DStAdrLabel"
        DStAdrLabel.Size = New System.Drawing.Size(47, 13)
        DStAdrLabel.TabIndex = 12
        DStAdrLabel.Text = "DSt Adr:"
        '
        'DStAdrTextBox
        '
        Me.DStAdrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DStAdr", True))
        Me.DStAdrTextBox.Location = New System.Drawing.Point(158, 430)
        Me.DStAdrTextBox.Name = "DStAdrTextBox"
        Me.DStAdrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DStAdrTextBox.TabIndex = 13
        '
        'DCityLabel
        '
        DCityLabel.AutoSize = True
        DCityLabel.Location = New System.Drawing.Point(97, 459)
        DCityLabel.Name = "DCityLabel"
        DCityLabel.Size = New System.Drawing.Size(35, 13)
        DCityLabel.TabIndex = 14
        DCityLabel.Text = "DCity:"
        '
        'DCityTextBox
        '
        Me.DCityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DCity", True))
        Me.DCityTextBox.Location = New System.Drawing.Point(158, 456)
        Me.DCityTextBox.Name = "DCityTextBox"
        Me.DCityTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DCityTextBox.TabIndex = 15
        '
        'DStateLabel
        '
        DStateLabel.AutoSize = True
        DStateLabel.Location = New System.Drawing.Point(97, 485)
        DStateLabel.Name = "DStateLabel"
        DStateLabel.Size = New System.Drawing.Size(43, 13)
        DStateLabel.TabIndex = 16
        DStateLabel.Text = "DState:"
        '
        'DStateTextBox
        '
        Me.DStateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DState", True))
        Me.DStateTextBox.Location = New System.Drawing.Point(158, 482)
        Me.DStateTextBox.Name = "DStateTextBox"
        Me.DStateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DStateTextBox.TabIndex = 17
        '
        'DZipLabel
        '
        DZipLabel.AutoSize = True
        DZipLabel.Location = New System.Drawing.Point(97, 511)
        DZipLabel.Name = "DZipLabel"
        DZipLabel.Size = New System.Drawing.Size(33, 13)
        DZipLabel.TabIndex = 18
        DZipLabel.Text = "DZip:"
        '
        'DZipTextBox
        '
        Me.DZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DZip", True))
        Me.DZipTextBox.Location = New System.Drawing.Point(158, 508)
        Me.DZipTextBox.Name = "DZipTextBox"
        Me.DZipTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DZipTextBox.TabIndex = 19
        '
        'DYrFirstLabel1
        '
        DYrFirstLabel1.AutoSize = True
        DYrFirstLabel1.Location = New System.Drawing.Point(97, 537)
        DYrFirstLabel1.Name = "DYrFirstLabel1"
        DYrFirstLabel1.Size = New System.Drawing.Size(50, 13)
        DYrFirstLabel1.TabIndex = 20
        DYrFirstLabel1.Text = "DYr First:"
        '
        'DYrFirstTextBox1
        '
        Me.DYrFirstTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DYrFirst", True))
        Me.DYrFirstTextBox1.Location = New System.Drawing.Point(158, 534)
        Me.DYrFirstTextBox1.Name = "DYrFirstTextBox1"
        Me.DYrFirstTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.DYrFirstTextBox1.TabIndex = 21
        '
        'DContactLabel
        '
        DContactLabel.AutoSize = True
        DContactLabel.Location = New System.Drawing.Point(97, 563)
        DContactLabel.Name = "DContactLabel"
        DContactLabel.Size = New System.Drawing.Size(55, 13)
        DContactLabel.TabIndex = 22
        DContactLabel.Text = "DContact:"
        '
        'DContactTextBox
        '
        Me.DContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DContact", True))
        Me.DContactTextBox.Location = New System.Drawing.Point(158, 560)
        Me.DContactTextBox.Name = "DContactTextBox"
        Me.DContactTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DContactTextBox.TabIndex = 23
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(717, 606)
        Me.Controls.Add(DIdnoLabel1)
        Me.Controls.Add(Me.DIdnoTextBox1)
        Me.Controls.Add(DNameLabel1)
        Me.Controls.Add(Me.DNameTextBox1)
        Me.Controls.Add(DStAdrLabel)
        Me.Controls.Add(Me.DStAdrTextBox)
        Me.Controls.Add(DCityLabel)
        Me.Controls.Add(Me.DCityTextBox)
        Me.Controls.Add(DStateLabel)
        Me.Controls.Add(Me.DStateTextBox)
        Me.Controls.Add(DZipLabel)
        Me.Controls.Add(Me.DZipTextBox)
        Me.Controls.Add(DYrFirstLabel1)
        Me.Controls.Add(Me.DYrFirstTextBox1)
        Me.Controls.Add(DContactLabel)
        Me.Controls.Add(Me.DContactTextBox)
        Me.Controls.Add(DYrFirstLabel)
        Me.Controls.Add(Me.DYrFirstTextBox)
        Me.Controls.Add(DNameLabel)
        Me.Controls.Add(Me.DNameTextBox)
        Me.Controls.Add(DIdnoLabel)
        Me.Controls.Add(Me.DIdnoTextBox)
        Me.Controls.Add(Me.DonorDataGridView)
        Me.Controls.Add(Me.DonorBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.DonorDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DonorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DonorBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DonorBindingNavigator.ResumeLayout(False)
        Me.DonorBindingNavigator.PerformLayout()
        CType(Me.DonorDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DonorDBDataSet As DonorMisc3.DonorDBDataSet
    Friend WithEvents DonorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DonorTableAdapter As DonorMisc3.DonorDBDataSetTableAdapters.DonorTableAdapter
    Friend WithEvents TableAdapterManager As DonorMisc3.DonorDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DonorBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DonorBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DonorDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIdnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DYrFirstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DIdnoTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DNameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DStAdrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DCityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DStateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DYrFirstTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DContactTextBox As System.Windows.Forms.TextBox

End Class
