<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim IDLabel1 As System.Windows.Forms.Label
        Dim ItemNumberLabel1 As System.Windows.Forms.Label
        Dim DescriptionLabel1 As System.Windows.Forms.Label
        Dim UnitsLabel1 As System.Windows.Forms.Label
        Dim InStockLabel1 As System.Windows.Forms.Label
        Dim PriceLabel1 As System.Windows.Forms.Label
        Dim IDLabel2 As System.Windows.Forms.Label
        Dim ItemNumberLabel2 As System.Windows.Forms.Label
        Dim DescriptionLabel2 As System.Windows.Forms.Label
        Dim UnitsLabel2 As System.Windows.Forms.Label
        Dim InStockLabel2 As System.Windows.Forms.Label
        Dim PriceLabel2 As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim ItemNumberLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim UnitsLabel As System.Windows.Forms.Label
        Dim InStockLabel As System.Windows.Forms.Label
        Dim PriceLabel As System.Windows.Forms.Label
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryDataSet = New EZInventory.InventoryDataSet()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.InventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.ItemNumberTextBox = New System.Windows.Forms.TextBox()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.UnitsTextBox = New System.Windows.Forms.TextBox()
        Me.InStockTextBox = New System.Windows.Forms.TextBox()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryDataGridView4 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.IDTextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemNumberTextBox1 = New System.Windows.Forms.TextBox()
        Me.DescriptionTextBox1 = New System.Windows.Forms.TextBox()
        Me.UnitsTextBox1 = New System.Windows.Forms.TextBox()
        Me.InStockTextBox1 = New System.Windows.Forms.TextBox()
        Me.PriceTextBox1 = New System.Windows.Forms.TextBox()
        Me.InventoryDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.IDTextBox2 = New System.Windows.Forms.TextBox()
        Me.ItemNumberTextBox2 = New System.Windows.Forms.TextBox()
        Me.DescriptionTextBox2 = New System.Windows.Forms.TextBox()
        Me.UnitsTextBox2 = New System.Windows.Forms.TextBox()
        Me.InStockTextBox2 = New System.Windows.Forms.TextBox()
        Me.PriceTextBox2 = New System.Windows.Forms.TextBox()
        Me.InventoryDataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.InventoryTableAdapter = New EZInventory.InventoryDataSetTableAdapters.InventoryTableAdapter()
        IDLabel1 = New System.Windows.Forms.Label()
        ItemNumberLabel1 = New System.Windows.Forms.Label()
        DescriptionLabel1 = New System.Windows.Forms.Label()
        UnitsLabel1 = New System.Windows.Forms.Label()
        InStockLabel1 = New System.Windows.Forms.Label()
        PriceLabel1 = New System.Windows.Forms.Label()
        IDLabel2 = New System.Windows.Forms.Label()
        ItemNumberLabel2 = New System.Windows.Forms.Label()
        DescriptionLabel2 = New System.Windows.Forms.Label()
        UnitsLabel2 = New System.Windows.Forms.Label()
        InStockLabel2 = New System.Windows.Forms.Label()
        PriceLabel2 = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        ItemNumberLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        UnitsLabel = New System.Windows.Forms.Label()
        InStockLabel = New System.Windows.Forms.Label()
        PriceLabel = New System.Windows.Forms.Label()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.InventoryDataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.InventoryDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.InventoryDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDLabel1
        '
        IDLabel1.AutoSize = True
        IDLabel1.Location = New System.Drawing.Point(58, 33)
        IDLabel1.Name = "IDLabel1"
        IDLabel1.Size = New System.Drawing.Size(24, 13)
        IDLabel1.TabIndex = 1
        IDLabel1.Text = "ID:"
        '
        'ItemNumberLabel1
        '
        ItemNumberLabel1.AutoSize = True
        ItemNumberLabel1.Location = New System.Drawing.Point(58, 59)
        ItemNumberLabel1.Name = "ItemNumberLabel1"
        ItemNumberLabel1.Size = New System.Drawing.Size(82, 13)
        ItemNumberLabel1.TabIndex = 3
        ItemNumberLabel1.Text = "Item Number:"
        '
        'DescriptionLabel1
        '
        DescriptionLabel1.AutoSize = True
        DescriptionLabel1.Location = New System.Drawing.Point(58, 85)
        DescriptionLabel1.Name = "DescriptionLabel1"
        DescriptionLabel1.Size = New System.Drawing.Size(75, 13)
        DescriptionLabel1.TabIndex = 5
        DescriptionLabel1.Text = "Description:"
        '
        'UnitsLabel1
        '
        UnitsLabel1.AutoSize = True
        UnitsLabel1.Location = New System.Drawing.Point(58, 111)
        UnitsLabel1.Name = "UnitsLabel1"
        UnitsLabel1.Size = New System.Drawing.Size(40, 13)
        UnitsLabel1.TabIndex = 7
        UnitsLabel1.Text = "Units:"
        '
        'InStockLabel1
        '
        InStockLabel1.AutoSize = True
        InStockLabel1.Location = New System.Drawing.Point(58, 137)
        InStockLabel1.Name = "InStockLabel1"
        InStockLabel1.Size = New System.Drawing.Size(59, 13)
        InStockLabel1.TabIndex = 9
        InStockLabel1.Text = "In Stock:"
        '
        'PriceLabel1
        '
        PriceLabel1.AutoSize = True
        PriceLabel1.Location = New System.Drawing.Point(58, 163)
        PriceLabel1.Name = "PriceLabel1"
        PriceLabel1.Size = New System.Drawing.Size(40, 13)
        PriceLabel1.TabIndex = 11
        PriceLabel1.Text = "Price:"
        '
        'IDLabel2
        '
        IDLabel2.AutoSize = True
        IDLabel2.Location = New System.Drawing.Point(17, 18)
        IDLabel2.Name = "IDLabel2"
        IDLabel2.Size = New System.Drawing.Size(24, 13)
        IDLabel2.TabIndex = 1
        IDLabel2.Text = "ID:"
        '
        'ItemNumberLabel2
        '
        ItemNumberLabel2.AutoSize = True
        ItemNumberLabel2.Location = New System.Drawing.Point(17, 44)
        ItemNumberLabel2.Name = "ItemNumberLabel2"
        ItemNumberLabel2.Size = New System.Drawing.Size(82, 13)
        ItemNumberLabel2.TabIndex = 3
        ItemNumberLabel2.Text = "Item Number:"
        '
        'DescriptionLabel2
        '
        DescriptionLabel2.AutoSize = True
        DescriptionLabel2.Location = New System.Drawing.Point(17, 70)
        DescriptionLabel2.Name = "DescriptionLabel2"
        DescriptionLabel2.Size = New System.Drawing.Size(75, 13)
        DescriptionLabel2.TabIndex = 5
        DescriptionLabel2.Text = "Description:"
        '
        'UnitsLabel2
        '
        UnitsLabel2.AutoSize = True
        UnitsLabel2.Location = New System.Drawing.Point(17, 96)
        UnitsLabel2.Name = "UnitsLabel2"
        UnitsLabel2.Size = New System.Drawing.Size(40, 13)
        UnitsLabel2.TabIndex = 7
        UnitsLabel2.Text = "Units:"
        '
        'InStockLabel2
        '
        InStockLabel2.AutoSize = True
        InStockLabel2.Location = New System.Drawing.Point(17, 122)
        InStockLabel2.Name = "InStockLabel2"
        InStockLabel2.Size = New System.Drawing.Size(59, 13)
        InStockLabel2.TabIndex = 9
        InStockLabel2.Text = "In Stock:"
        '
        'PriceLabel2
        '
        PriceLabel2.AutoSize = True
        PriceLabel2.Location = New System.Drawing.Point(17, 148)
        PriceLabel2.Name = "PriceLabel2"
        PriceLabel2.Size = New System.Drawing.Size(40, 13)
        PriceLabel2.TabIndex = 11
        PriceLabel2.Text = "Price:"
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(23, 57)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(24, 13)
        IDLabel.TabIndex = 1
        IDLabel.Text = "ID:"
        '
        'ItemNumberLabel
        '
        ItemNumberLabel.AutoSize = True
        ItemNumberLabel.Location = New System.Drawing.Point(23, 83)
        ItemNumberLabel.Name = "ItemNumberLabel"
        ItemNumberLabel.Size = New System.Drawing.Size(82, 13)
        ItemNumberLabel.TabIndex = 3
        ItemNumberLabel.Text = "Item Number:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(23, 109)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(75, 13)
        DescriptionLabel.TabIndex = 5
        DescriptionLabel.Text = "Description:"
        '
        'UnitsLabel
        '
        UnitsLabel.AutoSize = True
        UnitsLabel.Location = New System.Drawing.Point(23, 135)
        UnitsLabel.Name = "UnitsLabel"
        UnitsLabel.Size = New System.Drawing.Size(40, 13)
        UnitsLabel.TabIndex = 7
        UnitsLabel.Text = "Units:"
        '
        'InStockLabel
        '
        InStockLabel.AutoSize = True
        InStockLabel.Location = New System.Drawing.Point(23, 161)
        InStockLabel.Name = "InStockLabel"
        InStockLabel.Size = New System.Drawing.Size(59, 13)
        InStockLabel.TabIndex = 9
        InStockLabel.Text = "In Stock:"
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Location = New System.Drawing.Point(23, 187)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(40, 13)
        PriceLabel.TabIndex = 11
        PriceLabel.Text = "Price:"
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.InventoryDataSet
        '
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(3, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(811, 388)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.InventoryDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(803, 362)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Current Inventory"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'InventoryDataGridView
        '
        Me.InventoryDataGridView.AllowUserToAddRows = False
        Me.InventoryDataGridView.AutoGenerateColumns = False
        Me.InventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.InventoryDataGridView.DataSource = Me.InventoryBindingSource
        Me.InventoryDataGridView.Location = New System.Drawing.Point(5, 3)
        Me.InventoryDataGridView.Name = "InventoryDataGridView"
        Me.InventoryDataGridView.Size = New System.Drawing.Size(797, 356)
        Me.InventoryDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ItemNumber"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ItemNumber"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 250
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Units"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "InStock"
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn5.HeaderText = "InStock"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Price"
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn6.HeaderText = "Price"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(IDLabel)
        Me.TabPage2.Controls.Add(Me.IDTextBox)
        Me.TabPage2.Controls.Add(ItemNumberLabel)
        Me.TabPage2.Controls.Add(Me.ItemNumberTextBox)
        Me.TabPage2.Controls.Add(DescriptionLabel)
        Me.TabPage2.Controls.Add(Me.DescriptionTextBox)
        Me.TabPage2.Controls.Add(UnitsLabel)
        Me.TabPage2.Controls.Add(Me.UnitsTextBox)
        Me.TabPage2.Controls.Add(InStockLabel)
        Me.TabPage2.Controls.Add(Me.InStockTextBox)
        Me.TabPage2.Controls.Add(PriceLabel)
        Me.TabPage2.Controls.Add(Me.PriceTextBox)
        Me.TabPage2.Controls.Add(Me.InventoryDataGridView4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(803, 362)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Add Item"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(111, 210)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 23)
        Me.Button5.TabIndex = 14
        Me.Button5.Text = "Save Item"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(111, 23)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Add New Item"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(111, 54)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox.TabIndex = 2
        '
        'ItemNumberTextBox
        '
        Me.ItemNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ItemNumber", True))
        Me.ItemNumberTextBox.Location = New System.Drawing.Point(111, 80)
        Me.ItemNumberTextBox.Name = "ItemNumberTextBox"
        Me.ItemNumberTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemNumberTextBox.TabIndex = 4
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(111, 106)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DescriptionTextBox.TabIndex = 6
        '
        'UnitsTextBox
        '
        Me.UnitsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Units", True))
        Me.UnitsTextBox.Location = New System.Drawing.Point(111, 132)
        Me.UnitsTextBox.Name = "UnitsTextBox"
        Me.UnitsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UnitsTextBox.TabIndex = 8
        '
        'InStockTextBox
        '
        Me.InStockTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InStock", True))
        Me.InStockTextBox.Location = New System.Drawing.Point(111, 158)
        Me.InStockTextBox.Name = "InStockTextBox"
        Me.InStockTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InStockTextBox.TabIndex = 10
        '
        'PriceTextBox
        '
        Me.PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Price", True))
        Me.PriceTextBox.Location = New System.Drawing.Point(111, 184)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PriceTextBox.TabIndex = 12
        '
        'InventoryDataGridView4
        '
        Me.InventoryDataGridView4.AllowUserToAddRows = False
        Me.InventoryDataGridView4.AutoGenerateColumns = False
        Me.InventoryDataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30})
        Me.InventoryDataGridView4.DataSource = Me.InventoryBindingSource
        Me.InventoryDataGridView4.Location = New System.Drawing.Point(258, 23)
        Me.InventoryDataGridView4.Name = "InventoryDataGridView4"
        Me.InventoryDataGridView4.Size = New System.Drawing.Size(539, 333)
        Me.InventoryDataGridView4.TabIndex = 0
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn25.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "ItemNumber"
        Me.DataGridViewTextBoxColumn26.HeaderText = "ItemNumber"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Units"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "InStock"
        Me.DataGridViewTextBoxColumn29.HeaderText = "InStock"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Price"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(IDLabel1)
        Me.TabPage3.Controls.Add(Me.IDTextBox1)
        Me.TabPage3.Controls.Add(ItemNumberLabel1)
        Me.TabPage3.Controls.Add(Me.ItemNumberTextBox1)
        Me.TabPage3.Controls.Add(DescriptionLabel1)
        Me.TabPage3.Controls.Add(Me.DescriptionTextBox1)
        Me.TabPage3.Controls.Add(UnitsLabel1)
        Me.TabPage3.Controls.Add(Me.UnitsTextBox1)
        Me.TabPage3.Controls.Add(InStockLabel1)
        Me.TabPage3.Controls.Add(Me.InStockTextBox1)
        Me.TabPage3.Controls.Add(PriceLabel1)
        Me.TabPage3.Controls.Add(Me.PriceTextBox1)
        Me.TabPage3.Controls.Add(Me.InventoryDataGridView1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(803, 362)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Edit Item"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(146, 196)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(144, 23)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Save Changes"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'IDTextBox1
        '
        Me.IDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ID", True))
        Me.IDTextBox1.Location = New System.Drawing.Point(146, 30)
        Me.IDTextBox1.Name = "IDTextBox1"
        Me.IDTextBox1.Size = New System.Drawing.Size(144, 20)
        Me.IDTextBox1.TabIndex = 2
        '
        'ItemNumberTextBox1
        '
        Me.ItemNumberTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ItemNumber", True))
        Me.ItemNumberTextBox1.Location = New System.Drawing.Point(146, 56)
        Me.ItemNumberTextBox1.Name = "ItemNumberTextBox1"
        Me.ItemNumberTextBox1.Size = New System.Drawing.Size(144, 20)
        Me.ItemNumberTextBox1.TabIndex = 4
        '
        'DescriptionTextBox1
        '
        Me.DescriptionTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Description", True))
        Me.DescriptionTextBox1.Location = New System.Drawing.Point(146, 82)
        Me.DescriptionTextBox1.Name = "DescriptionTextBox1"
        Me.DescriptionTextBox1.Size = New System.Drawing.Size(144, 20)
        Me.DescriptionTextBox1.TabIndex = 6
        '
        'UnitsTextBox1
        '
        Me.UnitsTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Units", True))
        Me.UnitsTextBox1.Location = New System.Drawing.Point(146, 108)
        Me.UnitsTextBox1.Name = "UnitsTextBox1"
        Me.UnitsTextBox1.Size = New System.Drawing.Size(144, 20)
        Me.UnitsTextBox1.TabIndex = 8
        '
        'InStockTextBox1
        '
        Me.InStockTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InStock", True))
        Me.InStockTextBox1.Location = New System.Drawing.Point(146, 134)
        Me.InStockTextBox1.Name = "InStockTextBox1"
        Me.InStockTextBox1.Size = New System.Drawing.Size(144, 20)
        Me.InStockTextBox1.TabIndex = 10
        '
        'PriceTextBox1
        '
        Me.PriceTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Price", True))
        Me.PriceTextBox1.Location = New System.Drawing.Point(146, 160)
        Me.PriceTextBox1.Name = "PriceTextBox1"
        Me.PriceTextBox1.Size = New System.Drawing.Size(144, 20)
        Me.PriceTextBox1.TabIndex = 12
        '
        'InventoryDataGridView1
        '
        Me.InventoryDataGridView1.AllowUserToAddRows = False
        Me.InventoryDataGridView1.AutoGenerateColumns = False
        Me.InventoryDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.InventoryDataGridView1.DataSource = Me.InventoryBindingSource
        Me.InventoryDataGridView1.Location = New System.Drawing.Point(313, 3)
        Me.InventoryDataGridView1.Name = "InventoryDataGridView1"
        Me.InventoryDataGridView1.Size = New System.Drawing.Size(540, 327)
        Me.InventoryDataGridView1.TabIndex = 0
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn7.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ItemNumber"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ItemNumber"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Units"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "InStock"
        Me.DataGridViewTextBoxColumn11.HeaderText = "InStock"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Price"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.Button3)
        Me.TabPage4.Controls.Add(IDLabel2)
        Me.TabPage4.Controls.Add(Me.IDTextBox2)
        Me.TabPage4.Controls.Add(ItemNumberLabel2)
        Me.TabPage4.Controls.Add(Me.ItemNumberTextBox2)
        Me.TabPage4.Controls.Add(DescriptionLabel2)
        Me.TabPage4.Controls.Add(Me.DescriptionTextBox2)
        Me.TabPage4.Controls.Add(UnitsLabel2)
        Me.TabPage4.Controls.Add(Me.UnitsTextBox2)
        Me.TabPage4.Controls.Add(InStockLabel2)
        Me.TabPage4.Controls.Add(Me.InStockTextBox2)
        Me.TabPage4.Controls.Add(PriceLabel2)
        Me.TabPage4.Controls.Add(Me.PriceTextBox2)
        Me.TabPage4.Controls.Add(Me.InventoryDataGridView2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(803, 362)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Delete Item"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(105, 183)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 23)
        Me.Button3.TabIndex = 13
        Me.Button3.Text = "Delete Item"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'IDTextBox2
        '
        Me.IDTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ID", True))
        Me.IDTextBox2.Location = New System.Drawing.Point(105, 15)
        Me.IDTextBox2.Name = "IDTextBox2"
        Me.IDTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox2.TabIndex = 2
        '
        'ItemNumberTextBox2
        '
        Me.ItemNumberTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ItemNumber", True))
        Me.ItemNumberTextBox2.Location = New System.Drawing.Point(105, 41)
        Me.ItemNumberTextBox2.Name = "ItemNumberTextBox2"
        Me.ItemNumberTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.ItemNumberTextBox2.TabIndex = 4
        '
        'DescriptionTextBox2
        '
        Me.DescriptionTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Description", True))
        Me.DescriptionTextBox2.Location = New System.Drawing.Point(105, 67)
        Me.DescriptionTextBox2.Name = "DescriptionTextBox2"
        Me.DescriptionTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.DescriptionTextBox2.TabIndex = 6
        '
        'UnitsTextBox2
        '
        Me.UnitsTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Units", True))
        Me.UnitsTextBox2.Location = New System.Drawing.Point(105, 93)
        Me.UnitsTextBox2.Name = "UnitsTextBox2"
        Me.UnitsTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.UnitsTextBox2.TabIndex = 8
        '
        'InStockTextBox2
        '
        Me.InStockTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InStock", True))
        Me.InStockTextBox2.Location = New System.Drawing.Point(105, 119)
        Me.InStockTextBox2.Name = "InStockTextBox2"
        Me.InStockTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.InStockTextBox2.TabIndex = 10
        '
        'PriceTextBox2
        '
        Me.PriceTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Price", True))
        Me.PriceTextBox2.Location = New System.Drawing.Point(105, 145)
        Me.PriceTextBox2.Name = "PriceTextBox2"
        Me.PriceTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.PriceTextBox2.TabIndex = 12
        '
        'InventoryDataGridView2
        '
        Me.InventoryDataGridView2.AllowUserToAddRows = False
        Me.InventoryDataGridView2.AutoGenerateColumns = False
        Me.InventoryDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.InventoryDataGridView2.DataSource = Me.InventoryBindingSource
        Me.InventoryDataGridView2.Location = New System.Drawing.Point(255, 3)
        Me.InventoryDataGridView2.Name = "InventoryDataGridView2"
        Me.InventoryDataGridView2.Size = New System.Drawing.Size(543, 353)
        Me.InventoryDataGridView2.TabIndex = 0
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn13.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ItemNumber"
        Me.DataGridViewTextBoxColumn14.HeaderText = "ItemNumber"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Units"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "InStock"
        Me.DataGridViewTextBoxColumn17.HeaderText = "InStock"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Price"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.ReportViewer1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(803, 362)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Print Current Inventory List"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "InventoryDataSet_Inventory"
        ReportDataSource1.Value = Me.InventoryBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EZInventory.Report1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.ShowFindControls = False
        Me.ReportViewer1.ShowPageNavigationControls = False
        Me.ReportViewer1.ShowPromptAreaButton = False
        Me.ReportViewer1.ShowStopButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(797, 356)
        Me.ReportViewer1.TabIndex = 0
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(817, 392)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "EZ Inventory"
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.InventoryDataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.InventoryDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.InventoryDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents InventoryDataSet As EZInventory.InventoryDataSet
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As EZInventory.InventoryDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents InventoryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ItemNumberTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents UnitsTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents InStockTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents InventoryDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents IDTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ItemNumberTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents UnitsTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents InStockTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents InventoryDataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InStockTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InventoryDataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer

End Class
