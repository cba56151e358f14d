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
        Dim Order_IDLabel As System.Windows.Forms.Label
        Dim Customer_IDLabel As System.Windows.Forms.Label
        Dim Employee_IDLabel As System.Windows.Forms.Label
        Dim Ship_NameLabel As System.Windows.Forms.Label
        Dim Ship_AddressLabel As System.Windows.Forms.Label
        Dim Ship_CityLabel As System.Windows.Forms.Label
        Dim Ship_RegionLabel As System.Windows.Forms.Label
        Dim Ship_Postal_CodeLabel As System.Windows.Forms.Label
        Dim Ship_CountryLabel As System.Windows.Forms.Label
        Dim Ship_ViaLabel As System.Windows.Forms.Label
        Dim Order_DateLabel As System.Windows.Forms.Label
        Dim Required_DateLabel As System.Windows.Forms.Label
        Dim Shipped_DateLabel As System.Windows.Forms.Label
        Dim FreightLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.NorthwindCEDataSet = New acessoSQLServerCE.NorthwindCEDataSet()
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersTableAdapter = New acessoSQLServerCE.NorthwindCEDataSetTableAdapters.OrdersTableAdapter()
        Me.TableAdapterManager = New acessoSQLServerCE.NorthwindCEDataSetTableAdapters.TableAdapterManager()
        Me.OrdersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.OrdersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Order_IDLabel = New System.Windows.Forms.Label()
        Customer_IDLabel = New System.Windows.Forms.Label()
        Me.Order_IDLabel1 = New System.Windows.Forms.Label()
        Me.Customer_IDComboBox = New System.Windows.Forms.ComboBox()
        Employee_IDLabel = New System.Windows.Forms.Label()
        Me.Employee_IDComboBox = New System.Windows.Forms.ComboBox()
        Ship_NameLabel = New System.Windows.Forms.Label()
        Me.Ship_NameTextBox = New System.Windows.Forms.TextBox()
        Ship_AddressLabel = New System.Windows.Forms.Label()
        Me.Ship_AddressTextBox = New System.Windows.Forms.TextBox()
        Ship_CityLabel = New System.Windows.Forms.Label()
        Me.Ship_CityTextBox = New System.Windows.Forms.TextBox()
        Ship_RegionLabel = New System.Windows.Forms.Label()
        Me.Ship_RegionTextBox = New System.Windows.Forms.TextBox()
        Ship_Postal_CodeLabel = New System.Windows.Forms.Label()
        Me.Ship_Postal_CodeTextBox = New System.Windows.Forms.TextBox()
        Ship_CountryLabel = New System.Windows.Forms.Label()
        Me.Ship_CountryTextBox = New System.Windows.Forms.TextBox()
        Ship_ViaLabel = New System.Windows.Forms.Label()
        Me.Ship_ViaTextBox = New System.Windows.Forms.TextBox()
        Order_DateLabel = New System.Windows.Forms.Label()
        Me.Order_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Required_DateLabel = New System.Windows.Forms.Label()
        Me.Required_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Shipped_DateLabel = New System.Windows.Forms.Label()
        Me.Shipped_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        FreightLabel = New System.Windows.Forms.Label()
        Me.FreightTextBox = New System.Windows.Forms.TextBox()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersTableAdapter = New acessoSQLServerCE.NorthwindCEDataSetTableAdapters.CustomersTableAdapter()
        Me.EmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmployeesTableAdapter = New acessoSQLServerCE.NorthwindCEDataSetTableAdapters.EmployeesTableAdapter()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.NorthwindCEDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OrdersBindingNavigator.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NorthwindCEDataSet
        '
        Me.NorthwindCEDataSet.DataSetName = "NorthwindCEDataSet"
        Me.NorthwindCEDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "Orders"
        Me.OrdersBindingSource.DataSource = Me.NorthwindCEDataSet
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CustomersTableAdapter = Me.CustomersTableAdapter
        Me.TableAdapterManager.EmployeesTableAdapter = Me.EmployeesTableAdapter
        Me.TableAdapterManager.OrdersTableAdapter = Me.OrdersTableAdapter
        Me.TableAdapterManager.ShippersTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = acessoSQLServerCE.NorthwindCEDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OrdersBindingNavigator
        '
        Me.OrdersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.OrdersBindingNavigator.BindingSource = Me.OrdersBindingSource
        Me.OrdersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.OrdersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.OrdersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.OrdersBindingNavigatorSaveItem})
        Me.OrdersBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.OrdersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.OrdersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.OrdersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.OrdersBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.OrdersBindingNavigator.Name = "OrdersBindingNavigator"
        Me.OrdersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.OrdersBindingNavigator.Size = New System.Drawing.Size(523, 25)
        Me.OrdersBindingNavigator.TabIndex = 0
        Me.OrdersBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 13)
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
        'OrdersBindingNavigatorSaveItem
        '
        Me.OrdersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OrdersBindingNavigatorSaveItem.Image = CType(resources.GetObject("OrdersBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.OrdersBindingNavigatorSaveItem.Name = "OrdersBindingNavigatorSaveItem"
        Me.OrdersBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.OrdersBindingNavigatorSaveItem.Text = "Salvar Dados"
        '
        'Order_IDLabel
        '
        Order_IDLabel.AutoSize = True
        Order_IDLabel.Location = New System.Drawing.Point(21, 37)
        Order_IDLabel.Name = "Order_IDLabel"
        Order_IDLabel.Size = New System.Drawing.Size(50, 13)
        Order_IDLabel.TabIndex = 1
        Order_IDLabel.Text = "Order ID:"
        '
        'Customer_IDLabel
        '
        Customer_IDLabel.AutoSize = True
        Customer_IDLabel.Location = New System.Drawing.Point(21, 66)
        Customer_IDLabel.Name = "Customer_IDLabel"
        Customer_IDLabel.Size = New System.Drawing.Size(68, 13)
        Customer_IDLabel.TabIndex = 3
        Customer_IDLabel.Text = "Customer ID:"
        '
        'Order_IDLabel1
        '
        Me.Order_IDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Order ID", True))
        Me.Order_IDLabel1.Location = New System.Drawing.Point(118, 37)
        Me.Order_IDLabel1.Name = "Order_IDLabel1"
        Me.Order_IDLabel1.Size = New System.Drawing.Size(200, 23)
        Me.Order_IDLabel1.TabIndex = 2
        Me.Order_IDLabel1.Text = "Label1"
        '
        'Customer_IDComboBox
        '
        Me.Customer_IDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OrdersBindingSource, "Customer ID", True))
        Me.Customer_IDComboBox.DataSource = Me.CustomersBindingSource
        Me.Customer_IDComboBox.DisplayMember = "Company Name"
        Me.Customer_IDComboBox.FormattingEnabled = True
        Me.Customer_IDComboBox.Location = New System.Drawing.Point(118, 63)
        Me.Customer_IDComboBox.Name = "Customer_IDComboBox"
        Me.Customer_IDComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Customer_IDComboBox.TabIndex = 4
        Me.Customer_IDComboBox.ValueMember = "Customer ID"
        '
        'Employee_IDLabel
        '
        Employee_IDLabel.AutoSize = True
        Employee_IDLabel.Location = New System.Drawing.Point(21, 93)
        Employee_IDLabel.Name = "Employee_IDLabel"
        Employee_IDLabel.Size = New System.Drawing.Size(70, 13)
        Employee_IDLabel.TabIndex = 5
        Employee_IDLabel.Text = "Employee ID:"
        '
        'Employee_IDComboBox
        '
        Me.Employee_IDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OrdersBindingSource, "Employee ID", True))
        Me.Employee_IDComboBox.DataSource = Me.EmployeesBindingSource
        Me.Employee_IDComboBox.DisplayMember = "Last Name"
        Me.Employee_IDComboBox.FormattingEnabled = True
        Me.Employee_IDComboBox.Location = New System.Drawing.Point(118, 90)
        Me.Employee_IDComboBox.Name = "Employee_IDComboBox"
        Me.Employee_IDComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Employee_IDComboBox.TabIndex = 6
        Me.Employee_IDComboBox.ValueMember = "Employee ID"
        '
        'Ship_NameLabel
        '
        Ship_NameLabel.AutoSize = True
        Ship_NameLabel.Location = New System.Drawing.Point(21, 120)
        Ship_NameLabel.Name = "Ship_NameLabel"
        Ship_NameLabel.Size = New System.Drawing.Size(62, 13)
        Ship_NameLabel.TabIndex = 7
        Ship_NameLabel.Text = "Ship Name:"
        '
        'Ship_NameTextBox
        '
        Me.Ship_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Ship Name", True))
        Me.Ship_NameTextBox.Location = New System.Drawing.Point(118, 117)
        Me.Ship_NameTextBox.Name = "Ship_NameTextBox"
        Me.Ship_NameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Ship_NameTextBox.TabIndex = 8
        '
        'Ship_AddressLabel
        '
        Ship_AddressLabel.AutoSize = True
        Ship_AddressLabel.Location = New System.Drawing.Point(21, 146)
        Ship_AddressLabel.Name = "Ship_AddressLabel"
        Ship_AddressLabel.Size = New System.Drawing.Size(72, 13)
        Ship_AddressLabel.TabIndex = 9
        Ship_AddressLabel.Text = "Ship Address:"
        '
        'Ship_AddressTextBox
        '
        Me.Ship_AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Ship Address", True))
        Me.Ship_AddressTextBox.Location = New System.Drawing.Point(118, 143)
        Me.Ship_AddressTextBox.Name = "Ship_AddressTextBox"
        Me.Ship_AddressTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Ship_AddressTextBox.TabIndex = 10
        '
        'Ship_CityLabel
        '
        Ship_CityLabel.AutoSize = True
        Ship_CityLabel.Location = New System.Drawing.Point(21, 172)
        Ship_CityLabel.Name = "Ship_CityLabel"
        Ship_CityLabel.Size = New System.Drawing.Size(51, 13)
        Ship_CityLabel.TabIndex = 11
        Ship_CityLabel.Text = "Ship City:"
        '
        'Ship_CityTextBox
        '
        Me.Ship_CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Ship City", True))
        Me.Ship_CityTextBox.Location = New System.Drawing.Point(118, 169)
        Me.Ship_CityTextBox.Name = "Ship_CityTextBox"
        Me.Ship_CityTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Ship_CityTextBox.TabIndex = 12
        '
        'Ship_RegionLabel
        '
        Ship_RegionLabel.AutoSize = True
        Ship_RegionLabel.Location = New System.Drawing.Point(21, 198)
        Ship_RegionLabel.Name = "Ship_RegionLabel"
        Ship_RegionLabel.Size = New System.Drawing.Size(68, 13)
        Ship_RegionLabel.TabIndex = 13
        Ship_RegionLabel.Text = "Ship Region:"
        '
        'Ship_RegionTextBox
        '
        Me.Ship_RegionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Ship Region", True))
        Me.Ship_RegionTextBox.Location = New System.Drawing.Point(118, 195)
        Me.Ship_RegionTextBox.Name = "Ship_RegionTextBox"
        Me.Ship_RegionTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Ship_RegionTextBox.TabIndex = 14
        '
        'Ship_Postal_CodeLabel
        '
        Ship_Postal_CodeLabel.AutoSize = True
        Ship_Postal_CodeLabel.Location = New System.Drawing.Point(21, 224)
        Ship_Postal_CodeLabel.Name = "Ship_Postal_CodeLabel"
        Ship_Postal_CodeLabel.Size = New System.Drawing.Size(91, 13)
        Ship_Postal_CodeLabel.TabIndex = 15
        Ship_Postal_CodeLabel.Text = "Ship Postal Code:"
        '
        'Ship_Postal_CodeTextBox
        '
        Me.Ship_Postal_CodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Ship Postal Code", True))
        Me.Ship_Postal_CodeTextBox.Location = New System.Drawing.Point(118, 221)
        Me.Ship_Postal_CodeTextBox.Name = "Ship_Postal_CodeTextBox"
        Me.Ship_Postal_CodeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Ship_Postal_CodeTextBox.TabIndex = 16
        '
        'Ship_CountryLabel
        '
        Ship_CountryLabel.AutoSize = True
        Ship_CountryLabel.Location = New System.Drawing.Point(21, 250)
        Ship_CountryLabel.Name = "Ship_CountryLabel"
        Ship_CountryLabel.Size = New System.Drawing.Size(70, 13)
        Ship_CountryLabel.TabIndex = 17
        Ship_CountryLabel.Text = "Ship Country:"
        '
        'Ship_CountryTextBox
        '
        Me.Ship_CountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Ship Country", True))
        Me.Ship_CountryTextBox.Location = New System.Drawing.Point(118, 247)
        Me.Ship_CountryTextBox.Name = "Ship_CountryTextBox"
        Me.Ship_CountryTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Ship_CountryTextBox.TabIndex = 18
        '
        'Ship_ViaLabel
        '
        Ship_ViaLabel.AutoSize = True
        Ship_ViaLabel.Location = New System.Drawing.Point(21, 276)
        Ship_ViaLabel.Name = "Ship_ViaLabel"
        Ship_ViaLabel.Size = New System.Drawing.Size(49, 13)
        Ship_ViaLabel.TabIndex = 19
        Ship_ViaLabel.Text = "Ship Via:"
        '
        'Ship_ViaTextBox
        '
        Me.Ship_ViaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Ship Via", True))
        Me.Ship_ViaTextBox.Location = New System.Drawing.Point(118, 273)
        Me.Ship_ViaTextBox.Name = "Ship_ViaTextBox"
        Me.Ship_ViaTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Ship_ViaTextBox.TabIndex = 20
        '
        'Order_DateLabel
        '
        Order_DateLabel.AutoSize = True
        Order_DateLabel.Location = New System.Drawing.Point(21, 303)
        Order_DateLabel.Name = "Order_DateLabel"
        Order_DateLabel.Size = New System.Drawing.Size(62, 13)
        Order_DateLabel.TabIndex = 21
        Order_DateLabel.Text = "Order Date:"
        '
        'Order_DateDateTimePicker
        '
        Me.Order_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdersBindingSource, "Order Date", True))
        Me.Order_DateDateTimePicker.Location = New System.Drawing.Point(118, 299)
        Me.Order_DateDateTimePicker.Name = "Order_DateDateTimePicker"
        Me.Order_DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Order_DateDateTimePicker.TabIndex = 22
        '
        'Required_DateLabel
        '
        Required_DateLabel.AutoSize = True
        Required_DateLabel.Location = New System.Drawing.Point(21, 329)
        Required_DateLabel.Name = "Required_DateLabel"
        Required_DateLabel.Size = New System.Drawing.Size(79, 13)
        Required_DateLabel.TabIndex = 23
        Required_DateLabel.Text = "Required Date:"
        '
        'Required_DateDateTimePicker
        '
        Me.Required_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdersBindingSource, "Required Date", True))
        Me.Required_DateDateTimePicker.Location = New System.Drawing.Point(118, 325)
        Me.Required_DateDateTimePicker.Name = "Required_DateDateTimePicker"
        Me.Required_DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Required_DateDateTimePicker.TabIndex = 24
        '
        'Shipped_DateLabel
        '
        Shipped_DateLabel.AutoSize = True
        Shipped_DateLabel.Location = New System.Drawing.Point(21, 355)
        Shipped_DateLabel.Name = "Shipped_DateLabel"
        Shipped_DateLabel.Size = New System.Drawing.Size(75, 13)
        Shipped_DateLabel.TabIndex = 25
        Shipped_DateLabel.Text = "Shipped Date:"
        '
        'Shipped_DateDateTimePicker
        '
        Me.Shipped_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdersBindingSource, "Shipped Date", True))
        Me.Shipped_DateDateTimePicker.Location = New System.Drawing.Point(118, 351)
        Me.Shipped_DateDateTimePicker.Name = "Shipped_DateDateTimePicker"
        Me.Shipped_DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Shipped_DateDateTimePicker.TabIndex = 26
        '
        'FreightLabel
        '
        FreightLabel.AutoSize = True
        FreightLabel.Location = New System.Drawing.Point(21, 380)
        FreightLabel.Name = "FreightLabel"
        FreightLabel.Size = New System.Drawing.Size(42, 13)
        FreightLabel.TabIndex = 27
        FreightLabel.Text = "Freight:"
        '
        'FreightTextBox
        '
        Me.FreightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Freight", True))
        Me.FreightTextBox.Location = New System.Drawing.Point(118, 377)
        Me.FreightTextBox.Name = "FreightTextBox"
        Me.FreightTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FreightTextBox.TabIndex = 28
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.NorthwindCEDataSet
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'EmployeesBindingSource
        '
        Me.EmployeesBindingSource.DataMember = "Employees"
        Me.EmployeesBindingSource.DataSource = Me.NorthwindCEDataSet
        '
        'EmployeesTableAdapter
        '
        Me.EmployeesTableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.EmployeesBindingSource, "Photo", True))
        Me.PictureBox1.Location = New System.Drawing.Point(355, 66)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(156, 145)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 29
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(523, 416)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Order_IDLabel)
        Me.Controls.Add(Me.Order_IDLabel1)
        Me.Controls.Add(Customer_IDLabel)
        Me.Controls.Add(Me.Customer_IDComboBox)
        Me.Controls.Add(Employee_IDLabel)
        Me.Controls.Add(Me.Employee_IDComboBox)
        Me.Controls.Add(Ship_NameLabel)
        Me.Controls.Add(Me.Ship_NameTextBox)
        Me.Controls.Add(Ship_AddressLabel)
        Me.Controls.Add(Me.Ship_AddressTextBox)
        Me.Controls.Add(Ship_CityLabel)
        Me.Controls.Add(Me.Ship_CityTextBox)
        Me.Controls.Add(Ship_RegionLabel)
        Me.Controls.Add(Me.Ship_RegionTextBox)
        Me.Controls.Add(Ship_Postal_CodeLabel)
        Me.Controls.Add(Me.Ship_Postal_CodeTextBox)
        Me.Controls.Add(Ship_CountryLabel)
        Me.Controls.Add(Me.Ship_CountryTextBox)
        Me.Controls.Add(Ship_ViaLabel)
        Me.Controls.Add(Me.Ship_ViaTextBox)
        Me.Controls.Add(Order_DateLabel)
        Me.Controls.Add(Me.Order_DateDateTimePicker)
        Me.Controls.Add(Required_DateLabel)
        Me.Controls.Add(Me.Required_DateDateTimePicker)
        Me.Controls.Add(Shipped_DateLabel)
        Me.Controls.Add(Me.Shipped_DateDateTimePicker)
        Me.Controls.Add(FreightLabel)
        Me.Controls.Add(Me.FreightTextBox)
        Me.Controls.Add(Me.OrdersBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.NorthwindCEDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OrdersBindingNavigator.ResumeLayout(False)
        Me.OrdersBindingNavigator.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NorthwindCEDataSet As acessoSQLServerCE.NorthwindCEDataSet
    Friend WithEvents OrdersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersTableAdapter As acessoSQLServerCE.NorthwindCEDataSetTableAdapters.OrdersTableAdapter
    Friend WithEvents TableAdapterManager As acessoSQLServerCE.NorthwindCEDataSetTableAdapters.TableAdapterManager
    Friend WithEvents OrdersBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents OrdersBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Order_IDLabel1 As System.Windows.Forms.Label
    Friend WithEvents Customer_IDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Employee_IDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Ship_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ship_AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ship_CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ship_RegionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ship_Postal_CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ship_CountryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ship_ViaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Order_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Required_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Shipped_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FreightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomersTableAdapter As acessoSQLServerCE.NorthwindCEDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmployeesTableAdapter As acessoSQLServerCE.NorthwindCEDataSetTableAdapters.EmployeesTableAdapter
    Friend WithEvents EmployeesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
