<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NameLabel As System.Windows.Forms.Label
        Dim ALabel As System.Windows.Forms.Label
        Dim BLabel As System.Windows.Forms.Label
        Dim CLabel As System.Windows.Forms.Label
        Dim DLabel As System.Windows.Forms.Label
        Dim TILabel As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.KTYDataset = New KTY81.DataSet1
        Me.KTY81_XBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KTY81DataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.KTY81DataDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btApply = New System.Windows.Forms.Button
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.ATextBox = New System.Windows.Forms.TextBox
        Me.BTextBox = New System.Windows.Forms.TextBox
        Me.CTextBox = New System.Windows.Forms.TextBox
        Me.DTextBox = New System.Windows.Forms.TextBox
        Me.TITextBox = New System.Windows.Forms.TextBox
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.KTY81_XBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.KTY81_XBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.tbVs = New System.Windows.Forms.TextBox
        Me.tbIs = New System.Windows.Forms.TextBox
        Me.btCalculate = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbRp = New System.Windows.Forms.TextBox
        Me.tbRs = New System.Windows.Forms.TextBox
        Me.tbRl = New System.Windows.Forms.TextBox
        Me.cmBRc = New System.Windows.Forms.ComboBox
        Me.RcDataSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmBRb = New System.Windows.Forms.ComboBox
        Me.RbDataSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmBRa = New System.Windows.Forms.ComboBox
        Me.RaDataSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.PlotSurface2D1 = New NPlot.Windows.PlotSurface2D
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btDraw = New System.Windows.Forms.Button
        Me.lbXAxis = New System.Windows.Forms.Label
        Me.lblYAxis = New System.Windows.Forms.Label
        Me.KTYDatasetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TextBox1 = New System.Windows.Forms.TextBox
        NameLabel = New System.Windows.Forms.Label
        ALabel = New System.Windows.Forms.Label
        BLabel = New System.Windows.Forms.Label
        CLabel = New System.Windows.Forms.Label
        DLabel = New System.Windows.Forms.Label
        TILabel = New System.Windows.Forms.Label
        IDLabel = New System.Windows.Forms.Label
        CType(Me.KTYDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KTY81_XBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KTY81DataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.KTY81DataDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.KTY81_XBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KTY81_XBindingNavigator.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.RcDataSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbDataSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaDataSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.KTYDatasetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(8, 17)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(38, 13)
        NameLabel.TabIndex = 15
        NameLabel.Text = "Name:"
        '
        'ALabel
        '
        ALabel.AutoSize = True
        ALabel.Location = New System.Drawing.Point(8, 36)
        ALabel.Name = "ALabel"
        ALabel.Size = New System.Drawing.Size(17, 13)
        ALabel.TabIndex = 17
        ALabel.Text = "A:"
        '
        'BLabel
        '
        BLabel.AutoSize = True
        BLabel.Location = New System.Drawing.Point(96, 37)
        BLabel.Name = "BLabel"
        BLabel.Size = New System.Drawing.Size(17, 13)
        BLabel.TabIndex = 19
        BLabel.Text = "B:"
        '
        'CLabel
        '
        CLabel.AutoSize = True
        CLabel.Location = New System.Drawing.Point(184, 37)
        CLabel.Name = "CLabel"
        CLabel.Size = New System.Drawing.Size(17, 13)
        CLabel.TabIndex = 21
        CLabel.Text = "C:"
        '
        'DLabel
        '
        DLabel.AutoSize = True
        DLabel.Location = New System.Drawing.Point(272, 36)
        DLabel.Name = "DLabel"
        DLabel.Size = New System.Drawing.Size(18, 13)
        DLabel.TabIndex = 23
        DLabel.Text = "D:"
        '
        'TILabel
        '
        TILabel.AutoSize = True
        TILabel.Location = New System.Drawing.Point(360, 36)
        TILabel.Name = "TILabel"
        TILabel.Size = New System.Drawing.Size(20, 13)
        TILabel.TabIndex = 25
        TILabel.Text = "TI:"
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(185, 17)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 27
        IDLabel.Text = "ID:"
        '
        'KTYDataset
        '
        Me.KTYDataset.DataSetName = "KTYDataset1"
        Me.KTYDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KTY81_XBindingSource
        '
        Me.KTY81_XBindingSource.DataMember = "KTY81_X"
        Me.KTY81_XBindingSource.DataSource = Me.KTYDataset
        '
        'KTY81DataBindingSource
        '
        Me.KTY81DataBindingSource.DataSource = Me.KTY81_XBindingSource
        Me.KTY81DataBindingSource.DataMember = "KTYDataSet"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(634, 402)
        Me.TabControl1.TabIndex = 16
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.KTY81DataDataGridView)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.KTY81_XBindingNavigator)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(626, 376)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "KTY-Series Data"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'KTY81DataDataGridView
        '
        Me.KTY81DataDataGridView.AutoGenerateColumns = False
        Me.KTY81DataDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.KTY81DataDataGridView.DataSource = Me.KTY81DataBindingSource
        Me.KTY81DataDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KTY81DataDataGridView.Location = New System.Drawing.Point(3, 119)
        Me.KTY81DataDataGridView.Name = "KTY81DataDataGridView"
        Me.KTY81DataDataGridView.Size = New System.Drawing.Size(620, 254)
        Me.KTY81DataDataGridView.TabIndex = 17
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn7.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Temperature"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Temperature"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TempCoeff"
        Me.DataGridViewTextBoxColumn2.HeaderText = "TempCoeff"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "RMin"
        Me.DataGridViewTextBoxColumn3.HeaderText = "RMin"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "RTyp"
        Me.DataGridViewTextBoxColumn4.HeaderText = "RTyp"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "RMax"
        Me.DataGridViewTextBoxColumn5.HeaderText = "RMax"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "TempError"
        Me.DataGridViewTextBoxColumn6.HeaderText = "TempError"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btApply)
        Me.GroupBox1.Controls.Add(NameLabel)
        Me.GroupBox1.Controls.Add(Me.NameTextBox)
        Me.GroupBox1.Controls.Add(ALabel)
        Me.GroupBox1.Controls.Add(Me.ATextBox)
        Me.GroupBox1.Controls.Add(BLabel)
        Me.GroupBox1.Controls.Add(Me.BTextBox)
        Me.GroupBox1.Controls.Add(CLabel)
        Me.GroupBox1.Controls.Add(Me.CTextBox)
        Me.GroupBox1.Controls.Add(DLabel)
        Me.GroupBox1.Controls.Add(Me.DTextBox)
        Me.GroupBox1.Controls.Add(TILabel)
        Me.GroupBox1.Controls.Add(Me.TITextBox)
        Me.GroupBox1.Controls.Add(IDLabel)
        Me.GroupBox1.Controls.Add(Me.IDTextBox)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(3, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(620, 91)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "General Data"
        '
        'btApply
        '
        Me.btApply.Location = New System.Drawing.Point(468, 51)
        Me.btApply.Name = "btApply"
        Me.btApply.Size = New System.Drawing.Size(138, 23)
        Me.btApply.TabIndex = 29
        Me.btApply.Text = "Apply Changes"
        Me.btApply.UseVisualStyleBackColor = True
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KTY81_XBindingSource, "Name", True))
        Me.NameTextBox.Location = New System.Drawing.Point(52, 14)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(127, 20)
        Me.NameTextBox.TabIndex = 16
        '
        'ATextBox
        '
        Me.ATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KTY81_XBindingSource, "A", True))
        Me.ATextBox.Location = New System.Drawing.Point(11, 53)
        Me.ATextBox.Name = "ATextBox"
        Me.ATextBox.Size = New System.Drawing.Size(82, 20)
        Me.ATextBox.TabIndex = 18
        '
        'BTextBox
        '
        Me.BTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KTY81_XBindingSource, "B", True))
        Me.BTextBox.Location = New System.Drawing.Point(99, 53)
        Me.BTextBox.Name = "BTextBox"
        Me.BTextBox.Size = New System.Drawing.Size(82, 20)
        Me.BTextBox.TabIndex = 20
        '
        'CTextBox
        '
        Me.CTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KTY81_XBindingSource, "C", True))
        Me.CTextBox.Location = New System.Drawing.Point(187, 53)
        Me.CTextBox.Name = "CTextBox"
        Me.CTextBox.Size = New System.Drawing.Size(82, 20)
        Me.CTextBox.TabIndex = 22
        '
        'DTextBox
        '
        Me.DTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KTY81_XBindingSource, "D", True))
        Me.DTextBox.Location = New System.Drawing.Point(275, 53)
        Me.DTextBox.Name = "DTextBox"
        Me.DTextBox.Size = New System.Drawing.Size(82, 20)
        Me.DTextBox.TabIndex = 24
        '
        'TITextBox
        '
        Me.TITextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KTY81_XBindingSource, "TI", True))
        Me.TITextBox.Location = New System.Drawing.Point(363, 53)
        Me.TITextBox.Name = "TITextBox"
        Me.TITextBox.Size = New System.Drawing.Size(82, 20)
        Me.TITextBox.TabIndex = 26
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KTY81_XBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(212, 14)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(82, 20)
        Me.IDTextBox.TabIndex = 28
        '
        'KTY81_XBindingNavigator
        '
        Me.KTY81_XBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.KTY81_XBindingNavigator.BindingSource = Me.KTY81_XBindingSource
        Me.KTY81_XBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.KTY81_XBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.KTY81_XBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.KTY81_XBindingNavigatorSaveItem})
        Me.KTY81_XBindingNavigator.Location = New System.Drawing.Point(3, 3)
        Me.KTY81_XBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.KTY81_XBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.KTY81_XBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.KTY81_XBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.KTY81_XBindingNavigator.Name = "KTY81_XBindingNavigator"
        Me.KTY81_XBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.KTY81_XBindingNavigator.Size = New System.Drawing.Size(620, 25)
        Me.KTY81_XBindingNavigator.TabIndex = 1
        Me.KTY81_XBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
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
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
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
        'KTY81_XBindingNavigatorSaveItem
        '
        Me.KTY81_XBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.KTY81_XBindingNavigatorSaveItem.Image = CType(resources.GetObject("KTY81_XBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.KTY81_XBindingNavigatorSaveItem.Name = "KTY81_XBindingNavigatorSaveItem"
        Me.KTY81_XBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.KTY81_XBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.tbVs)
        Me.TabPage2.Controls.Add(Me.tbIs)
        Me.TabPage2.Controls.Add(Me.btCalculate)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.tbRp)
        Me.TabPage2.Controls.Add(Me.tbRs)
        Me.TabPage2.Controls.Add(Me.tbRl)
        Me.TabPage2.Controls.Add(Me.cmBRc)
        Me.TabPage2.Controls.Add(Me.cmBRb)
        Me.TabPage2.Controls.Add(Me.cmBRa)
        Me.TabPage2.Controls.Add(Me.RichTextBox3)
        Me.TabPage2.Controls.Add(Me.RichTextBox2)
        Me.TabPage2.Controls.Add(Me.RichTextBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(626, 376)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Resistor Calculation"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'tbVs
        '
        Me.tbVs.Location = New System.Drawing.Point(32, 220)
        Me.tbVs.Name = "tbVs"
        Me.tbVs.Size = New System.Drawing.Size(121, 20)
        Me.tbVs.TabIndex = 22
        '
        'tbIs
        '
        Me.tbIs.Location = New System.Drawing.Point(183, 219)
        Me.tbIs.Name = "tbIs"
        Me.tbIs.Size = New System.Drawing.Size(120, 20)
        Me.tbIs.TabIndex = 21
        '
        'btCalculate
        '
        Me.btCalculate.Location = New System.Drawing.Point(480, 281)
        Me.btCalculate.Name = "btCalculate"
        Me.btCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btCalculate.TabIndex = 20
        Me.btCalculate.Text = "Calculate"
        Me.btCalculate.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(29, 263)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Rl"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(29, 120)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Ra"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(31, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Vs"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(180, 263)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Rs"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(326, 263)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Rp"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(180, 203)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Is"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(180, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Rb"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(326, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Rc"
        '
        'tbRp
        '
        Me.tbRp.Enabled = False
        Me.tbRp.Location = New System.Drawing.Point(329, 281)
        Me.tbRp.Name = "tbRp"
        Me.tbRp.Size = New System.Drawing.Size(100, 20)
        Me.tbRp.TabIndex = 11
        '
        'tbRs
        '
        Me.tbRs.Enabled = False
        Me.tbRs.Location = New System.Drawing.Point(183, 281)
        Me.tbRs.Name = "tbRs"
        Me.tbRs.Size = New System.Drawing.Size(100, 20)
        Me.tbRs.TabIndex = 10
        '
        'tbRl
        '
        Me.tbRl.Location = New System.Drawing.Point(32, 281)
        Me.tbRl.Name = "tbRl"
        Me.tbRl.Size = New System.Drawing.Size(100, 20)
        Me.tbRl.TabIndex = 9
        '
        'cmBRc
        '
        Me.cmBRc.DataSource = Me.RcDataSource
        Me.cmBRc.DisplayMember = "Temperature"
        Me.cmBRc.FormattingEnabled = True
        Me.cmBRc.Location = New System.Drawing.Point(329, 136)
        Me.cmBRc.Name = "cmBRc"
        Me.cmBRc.Size = New System.Drawing.Size(121, 21)
        Me.cmBRc.TabIndex = 6
        '
        'RcDataSource
        '
        Me.RcDataSource.DataMember = "KTY81Data"
        Me.RcDataSource.DataSource = Me.KTYDataset
        '
        'cmBRb
        '
        Me.cmBRb.DataSource = Me.RbDataSource
        Me.cmBRb.DisplayMember = "Temperature"
        Me.cmBRb.FormattingEnabled = True
        Me.cmBRb.Location = New System.Drawing.Point(183, 136)
        Me.cmBRb.Name = "cmBRb"
        Me.cmBRb.Size = New System.Drawing.Size(121, 21)
        Me.cmBRb.TabIndex = 5
        '
        'RbDataSource
        '
        Me.RbDataSource.AllowNew = False
        Me.RbDataSource.DataMember = "KTY81Data"
        Me.RbDataSource.DataSource = Me.KTYDataset
        '
        'cmBRa
        '
        Me.cmBRa.DataSource = Me.RaDataSource
        Me.cmBRa.DisplayMember = "Temperature"
        Me.cmBRa.FormattingEnabled = True
        Me.cmBRa.Location = New System.Drawing.Point(32, 136)
        Me.cmBRa.Name = "cmBRa"
        Me.cmBRa.Size = New System.Drawing.Size(121, 21)
        Me.cmBRa.TabIndex = 4
        '
        'RaDataSource
        '
        Me.RaDataSource.AllowNew = False
        Me.RaDataSource.DataMember = "KTY81Data"
        Me.RaDataSource.DataSource = Me.KTYDataset
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Enabled = False
        Me.RichTextBox3.Location = New System.Drawing.Point(405, 24)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(124, 72)
        Me.RichTextBox3.TabIndex = 3
        Me.RichTextBox3.Text = Global.Microsoft.VisualBasic.ChrW(9) & "       1" & Global.Microsoft.VisualBasic.ChrW(10) & "Rp =-------------------------------" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & " 1         1" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "----  -  ----" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "Rl       Rs"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Enabled = False
        Me.RichTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RichTextBox2.Location = New System.Drawing.Point(260, 24)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox2.Size = New System.Drawing.Size(124, 72)
        Me.RichTextBox2.TabIndex = 2
        Me.RichTextBox2.Tag = ""
        Me.RichTextBox2.Text = Global.Microsoft.VisualBasic.ChrW(9) & "    Vs" & Global.Microsoft.VisualBasic.ChrW(10) & "Rs = ------------------------" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "|  Rt" & Global.Microsoft.VisualBasic.ChrW(9) & "|" & Global.Microsoft.VisualBasic.ChrW(10) & "       Is x  " & Global.Microsoft.VisualBasic.ChrW(9) & "| ----   +1" & Global.Microsoft.VisualBasic.ChrW(9) & "|" & Global.Microsoft.VisualBasic.ChrW(10) & "              " & Global.Microsoft.VisualBasic.ChrW(9) & "|  Rl" & Global.Microsoft.VisualBasic.ChrW(9) & "|"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Enabled = False
        Me.RichTextBox1.Location = New System.Drawing.Point(32, 24)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(204, 48)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = "           Rb x ( Ra + Rc) - 2Ra x Rc" & Global.Microsoft.VisualBasic.ChrW(10) & "RL= ---------------------------------------------------------" & Global.Microsoft.VisualBasic.ChrW(10) & "                  Ra + Rc - 2Rb"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PlotSurface2D1)
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(626, 376)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Malen"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PlotSurface2D1
        '
        Me.PlotSurface2D1.AutoScaleAutoGeneratedAxes = False
        Me.PlotSurface2D1.AutoScaleTitle = False
        Me.PlotSurface2D1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PlotSurface2D1.DateTimeToolTip = False
        Me.PlotSurface2D1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlotSurface2D1.Legend = Nothing
        Me.PlotSurface2D1.LegendZOrder = -1
        Me.PlotSurface2D1.Location = New System.Drawing.Point(0, 0)
        Me.PlotSurface2D1.Name = "PlotSurface2D1"
        Me.PlotSurface2D1.RightMenu = Nothing
        Me.PlotSurface2D1.ShowCoordinates = False
        Me.PlotSurface2D1.Size = New System.Drawing.Size(626, 338)
        Me.PlotSurface2D1.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality
        Me.PlotSurface2D1.TabIndex = 6
        Me.PlotSurface2D1.Text = "PlotSurface2D1"
        Me.PlotSurface2D1.Title = ""
        Me.PlotSurface2D1.TitleFont = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.PlotSurface2D1.XAxis1 = Nothing
        Me.PlotSurface2D1.XAxis2 = Nothing
        Me.PlotSurface2D1.YAxis1 = Nothing
        Me.PlotSurface2D1.YAxis2 = Nothing
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btDraw)
        Me.Panel1.Controls.Add(Me.lbXAxis)
        Me.Panel1.Controls.Add(Me.lblYAxis)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 338)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(626, 38)
        Me.Panel1.TabIndex = 5
        '
        'btDraw
        '
        Me.btDraw.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btDraw.Location = New System.Drawing.Point(543, 7)
        Me.btDraw.Name = "btDraw"
        Me.btDraw.Size = New System.Drawing.Size(75, 23)
        Me.btDraw.TabIndex = 4
        Me.btDraw.Text = "Draw"
        Me.btDraw.UseVisualStyleBackColor = True
        '
        'lbXAxis
        '
        Me.lbXAxis.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXAxis.AutoSize = True
        Me.lbXAxis.Location = New System.Drawing.Point(447, 12)
        Me.lbXAxis.Name = "lbXAxis"
        Me.lbXAxis.Size = New System.Drawing.Size(39, 13)
        Me.lbXAxis.TabIndex = 2
        Me.lbXAxis.Text = "Label9"
        '
        'lblYAxis
        '
        Me.lblYAxis.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblYAxis.AutoSize = True
        Me.lblYAxis.Location = New System.Drawing.Point(492, 12)
        Me.lblYAxis.Name = "lblYAxis"
        Me.lblYAxis.Size = New System.Drawing.Size(45, 13)
        Me.lblYAxis.TabIndex = 3
        Me.lblYAxis.Text = "Label10"
        '
        'KTYDatasetBindingSource
        '
        Me.KTYDatasetBindingSource.DataSource = Me.KTYDataset
        Me.KTYDatasetBindingSource.Position = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TextBox1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(626, 376)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "About"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(49, 19)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(553, 255)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 402)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "MainForm"
        Me.Text = "KTY81"
        CType(Me.KTYDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KTY81_XBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KTY81DataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.KTY81DataDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.KTY81_XBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KTY81_XBindingNavigator.ResumeLayout(False)
        Me.KTY81_XBindingNavigator.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.RcDataSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbDataSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaDataSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.KTYDatasetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KTYDataset As KTY81.DataSet1
    Friend WithEvents KTY81_XBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KTY81DataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents KTY81DataDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btApply As System.Windows.Forms.Button
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TITextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KTY81_XBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents KTY81_XBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents cmBRc As System.Windows.Forms.ComboBox
    Friend WithEvents cmBRb As System.Windows.Forms.ComboBox
    Friend WithEvents cmBRa As System.Windows.Forms.ComboBox
    Friend WithEvents KTYDatasetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RaDataSource As System.Windows.Forms.BindingSource
    Friend WithEvents RcDataSource As System.Windows.Forms.BindingSource
    Friend WithEvents RbDataSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbRp As System.Windows.Forms.TextBox
    Friend WithEvents tbRs As System.Windows.Forms.TextBox
    Friend WithEvents tbRl As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btCalculate As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbXAxis As System.Windows.Forms.Label
    Friend WithEvents lblYAxis As System.Windows.Forms.Label
    Friend WithEvents PlotSurface2D1 As NPlot.Windows.PlotSurface2D
    Friend WithEvents btDraw As System.Windows.Forms.Button
    Friend WithEvents tbVs As System.Windows.Forms.TextBox
    Friend WithEvents tbIs As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
