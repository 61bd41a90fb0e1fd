<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim RecNumLabel As System.Windows.Forms.Label
        Dim CatagoryLabel As System.Windows.Forms.Label
        Dim RCPNameLabel As System.Windows.Forms.Label
        Dim RCPDetailLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.CytetixTableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.CytetixTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CytetixDataDataSet = New CyteTix.CytetixDataDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CytetixTableBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CytetixTableDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecNumTextBox = New System.Windows.Forms.TextBox()
        Me.CatagoryTextBox = New System.Windows.Forms.TextBox()
        Me.RCPNameTextBox = New System.Windows.Forms.TextBox()
        Me.CytetixTableTableAdapter = New CyteTix.CytetixDataDataSetTableAdapters.CytetixTableTableAdapter()
        Me.TableAdapterManager = New CyteTix.CytetixDataDataSetTableAdapters.TableAdapterManager()
        Me.RCPDetailRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.LBlSearch = New System.Windows.Forms.Label()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.PrtPrevButton = New System.Windows.Forms.Button()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.BtnPageSetup = New System.Windows.Forms.Button()
        Me.LblCopyright = New System.Windows.Forms.Label()
        Me.TxtBoxSerchC = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BtnAbout = New System.Windows.Forms.Button()
        RecNumLabel = New System.Windows.Forms.Label()
        CatagoryLabel = New System.Windows.Forms.Label()
        RCPNameLabel = New System.Windows.Forms.Label()
        RCPDetailLabel = New System.Windows.Forms.Label()
        CType(Me.CytetixTableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CytetixTableBindingNavigator.SuspendLayout()
        CType(Me.CytetixTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CytetixDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CytetixTableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RecNumLabel
        '
        RecNumLabel.AutoSize = True
        RecNumLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RecNumLabel.Location = New System.Drawing.Point(372, 103)
        RecNumLabel.Name = "RecNumLabel"
        RecNumLabel.Size = New System.Drawing.Size(68, 17)
        RecNumLabel.TabIndex = 3
        RecNumLabel.Text = "Recipe # "
        RecNumLabel.Visible = False
        '
        'CatagoryLabel
        '
        CatagoryLabel.AutoSize = True
        CatagoryLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CatagoryLabel.Location = New System.Drawing.Point(12, 110)
        CatagoryLabel.Name = "CatagoryLabel"
        CatagoryLabel.Size = New System.Drawing.Size(69, 17)
        CatagoryLabel.TabIndex = 5
        CatagoryLabel.Text = "Catagory:"
        '
        'RCPNameLabel
        '
        RCPNameLabel.AutoSize = True
        RCPNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RCPNameLabel.Location = New System.Drawing.Point(25, 170)
        RCPNameLabel.Name = "RCPNameLabel"
        RCPNameLabel.Size = New System.Drawing.Size(56, 17)
        RCPNameLabel.TabIndex = 7
        RCPNameLabel.Text = "Recipe:"
        '
        'RCPDetailLabel
        '
        RCPDetailLabel.AutoSize = True
        RCPDetailLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RCPDetailLabel.Location = New System.Drawing.Point(683, 75)
        RCPDetailLabel.Name = "RCPDetailLabel"
        RCPDetailLabel.Size = New System.Drawing.Size(147, 17)
        RCPDetailLabel.TabIndex = 9
        RCPDetailLabel.Text = "Recipe Instructions"
        '
        'LblTitle
        '
        Me.LblTitle.AutoSize = True
        Me.LblTitle.Font = New System.Drawing.Font("Tahoma", 25.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.ForeColor = System.Drawing.Color.Black
        Me.LblTitle.Location = New System.Drawing.Point(329, 30)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(312, 41)
        Me.LblTitle.TabIndex = 0
        Me.LblTitle.Text = "Martha's Cookbook"
        '
        'CytetixTableBindingNavigator
        '
        Me.CytetixTableBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CytetixTableBindingNavigator.BackColor = System.Drawing.Color.LightBlue
        Me.CytetixTableBindingNavigator.BindingSource = Me.CytetixTableBindingSource
        Me.CytetixTableBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CytetixTableBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CytetixTableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CytetixTableBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripTextBox1, Me.ToolStripSeparator2, Me.ToolStripSeparator3, Me.ToolStripSeparator4})
        Me.CytetixTableBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CytetixTableBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CytetixTableBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CytetixTableBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CytetixTableBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CytetixTableBindingNavigator.Name = "CytetixTableBindingNavigator"
        Me.CytetixTableBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CytetixTableBindingNavigator.Size = New System.Drawing.Size(992, 25)
        Me.CytetixTableBindingNavigator.TabIndex = 1
        Me.CytetixTableBindingNavigator.Text = "BindingNavigator1"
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
        'CytetixTableBindingSource
        '
        Me.CytetixTableBindingSource.DataMember = "CytetixTable"
        Me.CytetixTableBindingSource.DataSource = Me.CytetixDataDataSet
        '
        'CytetixDataDataSet
        '
        Me.CytetixDataDataSet.DataSetName = "CytetixDataDataSet"
        Me.CytetixDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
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
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CytetixTableBindingNavigatorSaveItem
        '
        Me.CytetixTableBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CytetixTableBindingNavigatorSaveItem.Image = CType(resources.GetObject("CytetixTableBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CytetixTableBindingNavigatorSaveItem.Name = "CytetixTableBindingNavigatorSaveItem"
        Me.CytetixTableBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CytetixTableBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripLabel1.Text = "Search Recipes >"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.MistyRose
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        ' Mono's ToolStrip lays the box out at its TextBox's preferred size, 0 wide while it is empty.
        Me.ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'CytetixTableDataGridView
        '
        ' Mono's DataGridView takes the filling of the list for a user entering the new-row line and adds
        ' a blank recipe; recipes are added with the navigator's Add new.
        Me.CytetixTableDataGridView.AllowUserToAddRows = False
        Me.CytetixTableDataGridView.AutoGenerateColumns = False
        Me.CytetixTableDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CytetixTableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.CytetixTableDataGridView.DataSource = Me.CytetixTableBindingSource
        Me.CytetixTableDataGridView.Location = New System.Drawing.Point(12, 220)
        Me.CytetixTableDataGridView.Name = "CytetixTableDataGridView"
        Me.CytetixTableDataGridView.Size = New System.Drawing.Size(531, 220)
        Me.CytetixTableDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "RecNum"
        Me.DataGridViewTextBoxColumn1.HeaderText = "RecNum"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Catagory"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Catagory"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "RCPName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "RCPName"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "RCPDetail"
        Me.DataGridViewTextBoxColumn4.HeaderText = "RCPDetail"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'RecNumTextBox
        '
        Me.RecNumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CytetixTableBindingSource, "RecNum", True))
        Me.RecNumTextBox.Location = New System.Drawing.Point(443, 102)
        Me.RecNumTextBox.Name = "RecNumTextBox"
        Me.RecNumTextBox.Size = New System.Drawing.Size(61, 20)
        Me.RecNumTextBox.TabIndex = 4
        Me.RecNumTextBox.Visible = False
        '
        'CatagoryTextBox
        '
        Me.CatagoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CytetixTableBindingSource, "Catagory", True))
        Me.CatagoryTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CatagoryTextBox.Location = New System.Drawing.Point(88, 105)
        Me.CatagoryTextBox.Multiline = True
        Me.CatagoryTextBox.Name = "CatagoryTextBox"
        Me.CatagoryTextBox.Size = New System.Drawing.Size(159, 27)
        Me.CatagoryTextBox.TabIndex = 6
        '
        'RCPNameTextBox
        '
        Me.RCPNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CytetixTableBindingSource, "RCPName", True))
        Me.RCPNameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPNameTextBox.Location = New System.Drawing.Point(87, 166)
        Me.RCPNameTextBox.Multiline = True
        Me.RCPNameTextBox.Name = "RCPNameTextBox"
        Me.RCPNameTextBox.Size = New System.Drawing.Size(350, 27)
        Me.RCPNameTextBox.TabIndex = 8
        '
        'CytetixTableTableAdapter
        '
        Me.CytetixTableTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CytetixTableTableAdapter = Me.CytetixTableTableAdapter
        Me.TableAdapterManager.UpdateOrder = CyteTix.CytetixDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RCPDetailRichTextBox
        '
        Me.RCPDetailRichTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CytetixTableBindingSource, "RCPDetail", True))
        Me.RCPDetailRichTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPDetailRichTextBox.Location = New System.Drawing.Point(562, 99)
        Me.RCPDetailRichTextBox.Name = "RCPDetailRichTextBox"
        Me.RCPDetailRichTextBox.Size = New System.Drawing.Size(406, 433)
        Me.RCPDetailRichTextBox.TabIndex = 11
        Me.RCPDetailRichTextBox.Text = "CytetixTabelBindingSource - RCPDetail"
        '
        'LBlSearch
        '
        Me.LBlSearch.AutoSize = True
        Me.LBlSearch.BackColor = System.Drawing.Color.LightBlue
        Me.LBlSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBlSearch.Location = New System.Drawing.Point(596, 2)
        Me.LBlSearch.Name = "LBlSearch"
        Me.LBlSearch.Size = New System.Drawing.Size(124, 15)
        Me.LBlSearch.TabIndex = 12
        Me.LBlSearch.Text = "Search Catagory >"
        '
        'PrintButton
        '
        Me.PrintButton.BackColor = System.Drawing.Color.LightBlue
        Me.PrintButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Location = New System.Drawing.Point(883, 549)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(83, 33)
        Me.PrintButton.TabIndex = 15
        Me.PrintButton.Text = "Print"
        Me.PrintButton.UseVisualStyleBackColor = False
        '
        'PrtPrevButton
        '
        Me.PrtPrevButton.BackColor = System.Drawing.Color.LightGreen
        Me.PrtPrevButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrtPrevButton.Location = New System.Drawing.Point(725, 549)
        Me.PrtPrevButton.Name = "PrtPrevButton"
        Me.PrtPrevButton.Size = New System.Drawing.Size(115, 34)
        Me.PrtPrevButton.TabIndex = 16
        Me.PrtPrevButton.Text = "Print Preview"
        Me.PrtPrevButton.UseVisualStyleBackColor = False
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'BtnPageSetup
        '
        Me.BtnPageSetup.BackColor = System.Drawing.Color.LightGreen
        Me.BtnPageSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPageSetup.Location = New System.Drawing.Point(573, 549)
        Me.BtnPageSetup.Name = "BtnPageSetup"
        Me.BtnPageSetup.Size = New System.Drawing.Size(109, 35)
        Me.BtnPageSetup.TabIndex = 20
        Me.BtnPageSetup.Text = "Page Setup"
        Me.BtnPageSetup.UseVisualStyleBackColor = False
        '
        'LblCopyright
        '
        Me.LblCopyright.AutoSize = True
        Me.LblCopyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCopyright.Location = New System.Drawing.Point(61, 573)
        Me.LblCopyright.Name = "LblCopyright"
        Me.LblCopyright.Size = New System.Drawing.Size(167, 13)
        Me.LblCopyright.TabIndex = 21
        Me.LblCopyright.Text = "Copyright 2021 NorriVel Software"
        '
        'TxtBoxSerchC
        '
        Me.TxtBoxSerchC.BackColor = System.Drawing.Color.MistyRose
        Me.TxtBoxSerchC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBoxSerchC.Location = New System.Drawing.Point(728, -1)
        Me.TxtBoxSerchC.Multiline = True
        Me.TxtBoxSerchC.Name = "TxtBoxSerchC"
        Me.TxtBoxSerchC.Size = New System.Drawing.Size(112, 24)
        Me.TxtBoxSerchC.TabIndex = 22
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(10, 549)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 41)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'BtnAbout
        '
        Me.BtnAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAbout.Location = New System.Drawing.Point(270, 561)
        Me.BtnAbout.Name = "BtnAbout"
        Me.BtnAbout.Size = New System.Drawing.Size(103, 29)
        Me.BtnAbout.TabIndex = 24
        Me.BtnAbout.Text = "Instructions"
        Me.BtnAbout.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tan
        Me.ClientSize = New System.Drawing.Size(992, 596)
        Me.Controls.Add(Me.BtnAbout)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TxtBoxSerchC)
        Me.Controls.Add(Me.LblCopyright)
        Me.Controls.Add(Me.BtnPageSetup)
        Me.Controls.Add(Me.PrtPrevButton)
        Me.Controls.Add(Me.PrintButton)
        Me.Controls.Add(Me.LBlSearch)
        Me.Controls.Add(Me.RCPDetailRichTextBox)
        Me.Controls.Add(RecNumLabel)
        Me.Controls.Add(Me.RecNumTextBox)
        Me.Controls.Add(CatagoryLabel)
        Me.Controls.Add(Me.CatagoryTextBox)
        Me.Controls.Add(RCPNameLabel)
        Me.Controls.Add(Me.RCPNameTextBox)
        Me.Controls.Add(RCPDetailLabel)
        Me.Controls.Add(Me.CytetixTableDataGridView)
        Me.Controls.Add(Me.CytetixTableBindingNavigator)
        Me.Controls.Add(Me.LblTitle)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EvraTo"
        CType(Me.CytetixTableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CytetixTableBindingNavigator.ResumeLayout(False)
        Me.CytetixTableBindingNavigator.PerformLayout()
        CType(Me.CytetixTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CytetixDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CytetixTableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitle As Label
    Friend WithEvents CytetixDataDataSet As CytetixDataDataSet
    Friend WithEvents CytetixTableBindingSource As BindingSource
    Friend WithEvents CytetixTableTableAdapter As CytetixDataDataSetTableAdapters.CytetixTableTableAdapter
    Friend WithEvents TableAdapterManager As CytetixDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CytetixTableBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents CytetixTableBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents CytetixTableDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents RecNumTextBox As TextBox
    Friend WithEvents CatagoryTextBox As TextBox
    Friend WithEvents RCPNameTextBox As TextBox
    Friend WithEvents RCPDetailRichTextBox As RichTextBox
    Friend WithEvents LBlSearch As Label
    Friend WithEvents PrintButton As Button
    Friend WithEvents PrtPrevButton As Button
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents PageSetupDialog1 As PageSetupDialog
    Friend WithEvents BtnPageSetup As Button
    Friend WithEvents LblCopyright As Label
    Friend WithEvents TxtBoxSerchC As TextBox
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents BtnAbout As Button
End Class
