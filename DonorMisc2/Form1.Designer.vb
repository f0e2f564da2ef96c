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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DIdnoLabel As System.Windows.Forms.Label
        Dim DNameLabel As System.Windows.Forms.Label
        Dim DStAdrLabel As System.Windows.Forms.Label
        Dim DCityLabel As System.Windows.Forms.Label
        Dim DStateLabel As System.Windows.Forms.Label
        Dim DZipLabel As System.Windows.Forms.Label
        Dim DYrFirstLabel As System.Windows.Forms.Label
        Dim DContactLabel As System.Windows.Forms.Label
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
        Me.DIdnoTextBox = New System.Windows.Forms.TextBox()
        Me.DNameTextBox = New System.Windows.Forms.TextBox()
        Me.DStAdrTextBox = New System.Windows.Forms.TextBox()
        Me.DCityTextBox = New System.Windows.Forms.TextBox()
        Me.DStateTextBox = New System.Windows.Forms.TextBox()
        Me.DZipTextBox = New System.Windows.Forms.TextBox()
        Me.DYrFirstTextBox = New System.Windows.Forms.TextBox()
        Me.DContactTextBox = New System.Windows.Forms.TextBox()
        DIdnoLabel = New System.Windows.Forms.Label()
        DNameLabel = New System.Windows.Forms.Label()
        DStAdrLabel = New System.Windows.Forms.Label()
        DCityLabel = New System.Windows.Forms.Label()
        DStateLabel = New System.Windows.Forms.Label()
        DZipLabel = New System.Windows.Forms.Label()
        DYrFirstLabel = New System.Windows.Forms.Label()
        DContactLabel = New System.Windows.Forms.Label()
        CType(Me.DonorDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DonorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DonorBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DonorBindingNavigator.SuspendLayout()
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
        Me.DonorBindingNavigator.Size = New System.Drawing.Size(290, 25)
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
        'DIdnoLabel
        '
        DIdnoLabel.AutoSize = True
        DIdnoLabel.Location = New System.Drawing.Point(36, 52)
        DIdnoLabel.Name = "DIdnoLabel"
        DIdnoLabel.Size = New System.Drawing.Size(39, 13)
        DIdnoLabel.TabIndex = 1
        DIdnoLabel.Text = "DIdno:"
        '
        'DIdnoTextBox
        '
        Me.DIdnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DIdno", True))
        Me.DIdnoTextBox.Location = New System.Drawing.Point(97, 49)
        Me.DIdnoTextBox.Name = "DIdnoTextBox"
        Me.DIdnoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DIdnoTextBox.TabIndex = 2
        '
        'DNameLabel
        '
        DNameLabel.AutoSize = True
        DNameLabel.Location = New System.Drawing.Point(36, 78)
        DNameLabel.Name = "DNameLabel"
        DNameLabel.Size = New System.Drawing.Size(46, 13)
        DNameLabel.TabIndex = 3
        DNameLabel.Text = "DName:"
        '
        'DNameTextBox
        '
        Me.DNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DName", True))
        Me.DNameTextBox.Location = New System.Drawing.Point(97, 75)
        Me.DNameTextBox.Name = "DNameTextBox"
        Me.DNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DNameTextBox.TabIndex = 4
        '
        'DStAdrLabel
        '
        DStAdrLabel.AutoSize = True
        DStAdrLabel.Location = New System.Drawing.Point(36, 104)
        DStAdrLabel.Name = "DStAdrLabel"
        DStAdrLabel.Size = New System.Drawing.Size(47, 13)
        DStAdrLabel.TabIndex = 5
        DStAdrLabel.Text = "DSt Adr:"
        '
        'DStAdrTextBox
        '
        Me.DStAdrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DStAdr", True))
        Me.DStAdrTextBox.Location = New System.Drawing.Point(97, 101)
        Me.DStAdrTextBox.Name = "DStAdrTextBox"
        Me.DStAdrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DStAdrTextBox.TabIndex = 6
        '
        'DCityLabel
        '
        DCityLabel.AutoSize = True
        DCityLabel.Location = New System.Drawing.Point(36, 130)
        DCityLabel.Name = "DCityLabel"
        DCityLabel.Size = New System.Drawing.Size(35, 13)
        DCityLabel.TabIndex = 7
        DCityLabel.Text = "DCity:"
        '
        'DCityTextBox
        '
        Me.DCityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DCity", True))
        Me.DCityTextBox.Location = New System.Drawing.Point(97, 127)
        Me.DCityTextBox.Name = "DCityTextBox"
        Me.DCityTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DCityTextBox.TabIndex = 8
        '
        'DStateLabel
        '
        DStateLabel.AutoSize = True
        DStateLabel.Location = New System.Drawing.Point(36, 156)
        DStateLabel.Name = "DStateLabel"
        DStateLabel.Size = New System.Drawing.Size(43, 13)
        DStateLabel.TabIndex = 9
        DStateLabel.Text = "DState:"
        '
        'DStateTextBox
        '
        Me.DStateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DState", True))
        Me.DStateTextBox.Location = New System.Drawing.Point(97, 153)
        Me.DStateTextBox.Name = "DStateTextBox"
        Me.DStateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DStateTextBox.TabIndex = 10
        '
        'DZipLabel
        '
        DZipLabel.AutoSize = True
        DZipLabel.Location = New System.Drawing.Point(36, 182)
        DZipLabel.Name = "DZipLabel"
        DZipLabel.Size = New System.Drawing.Size(33, 13)
        DZipLabel.TabIndex = 11
        DZipLabel.Text = "DZip:"
        '
        'DZipTextBox
        '
        Me.DZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DZip", True))
        Me.DZipTextBox.Location = New System.Drawing.Point(97, 179)
        Me.DZipTextBox.Name = "DZipTextBox"
        Me.DZipTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DZipTextBox.TabIndex = 12
        '
        'DYrFirstLabel
        '
        DYrFirstLabel.AutoSize = True
        DYrFirstLabel.Location = New System.Drawing.Point(36, 208)
        DYrFirstLabel.Name = "DYrFirstLabel"
        DYrFirstLabel.Size = New System.Drawing.Size(50, 13)
        DYrFirstLabel.TabIndex = 13
        DYrFirstLabel.Text = "DYr First:"
        '
        'DYrFirstTextBox
        '
        Me.DYrFirstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DYrFirst", True))
        Me.DYrFirstTextBox.Location = New System.Drawing.Point(97, 205)
        Me.DYrFirstTextBox.Name = "DYrFirstTextBox"
        Me.DYrFirstTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DYrFirstTextBox.TabIndex = 14
        '
        'DContactLabel
        '
        DContactLabel.AutoSize = True
        DContactLabel.Location = New System.Drawing.Point(36, 234)
        DContactLabel.Name = "DContactLabel"
        DContactLabel.Size = New System.Drawing.Size(55, 13)
        DContactLabel.TabIndex = 15
        DContactLabel.Text = "DContact:"
        '
        'DContactTextBox
        '
        Me.DContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DonorBindingSource, "DContact", True))
        Me.DContactTextBox.Location = New System.Drawing.Point(97, 231)
        Me.DContactTextBox.Name = "DContactTextBox"
        Me.DContactTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DContactTextBox.TabIndex = 16
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(290, 281)
        Me.Controls.Add(DIdnoLabel)
        Me.Controls.Add(Me.DIdnoTextBox)
        Me.Controls.Add(DNameLabel)
        Me.Controls.Add(Me.DNameTextBox)
        Me.Controls.Add(DStAdrLabel)
        Me.Controls.Add(Me.DStAdrTextBox)
        Me.Controls.Add(DCityLabel)
        Me.Controls.Add(Me.DCityTextBox)
        Me.Controls.Add(DStateLabel)
        Me.Controls.Add(Me.DStateTextBox)
        Me.Controls.Add(DZipLabel)
        Me.Controls.Add(Me.DZipTextBox)
        Me.Controls.Add(DYrFirstLabel)
        Me.Controls.Add(Me.DYrFirstTextBox)
        Me.Controls.Add(DContactLabel)
        Me.Controls.Add(Me.DContactTextBox)
        Me.Controls.Add(Me.DonorBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.DonorDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DonorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DonorBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DonorBindingNavigator.ResumeLayout(False)
        Me.DonorBindingNavigator.PerformLayout()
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
    Friend WithEvents DIdnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DStAdrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DCityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DStateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DYrFirstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DContactTextBox As System.Windows.Forms.TextBox

End Class
