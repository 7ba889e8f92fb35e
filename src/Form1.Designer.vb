Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim CompanyOrDepartmentLabel As System.Windows.Forms.Label
        Dim CompanyNameLabel As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim ContactLastNameLabel As System.Windows.Forms.Label
        Dim ContactFirstNameLabel As System.Windows.Forms.Label
        Dim ContactTitleLabel As System.Windows.Forms.Label
        Dim BillingAddressLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim EmailAddressLabel As System.Windows.Forms.Label
        Dim FaxNumberLabel As System.Windows.Forms.Label
        Dim ExtensionLabel As System.Windows.Forms.Label
        Dim PhoneNumberLabel As System.Windows.Forms.Label
        Dim EmployeeIDLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim ContactLabel As System.Windows.Forms.Label
        Dim FirstNameLabel As System.Windows.Forms.Label
        Dim TitleLabel As System.Windows.Forms.Label
        Dim LastNameLabel As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim DiscountLabel As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim ChargeLabel As System.Windows.Forms.Label
        Dim SalesTaxRateLabel As System.Windows.Forms.Label
        Dim CcChargesLabel As System.Windows.Forms.Label
        Dim DriverPaidLabel As System.Windows.Forms.Label
        Dim PayRateLabel As System.Windows.Forms.Label
        Dim OrderDateLabel As System.Windows.Forms.Label
        Dim OnDateLabel As System.Windows.Forms.Label
        Dim NotesLabel1 As System.Windows.Forms.Label
        Dim SetDownPostCodeLabel As System.Windows.Forms.Label
        Dim SetDownTownLabel As System.Windows.Forms.Label
        Dim SetDownStreetLabel As System.Windows.Forms.Label
        Dim PickUpStreetLabel As System.Windows.Forms.Label
        Dim PickUpPostCodeLabel As System.Windows.Forms.Label
        Dim PickUpTownLabel As System.Windows.Forms.Label
        Dim OrderIdLabel As System.Windows.Forms.Label
        Dim Customer_NameLabel As System.Windows.Forms.Label
        Dim EmployeeIDLabel1 As System.Windows.Forms.Label
        Dim CustomerIDLabel1 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim CustomerIDLabel2 As System.Windows.Forms.Label
        Dim CompanyNameLabel1 As System.Windows.Forms.Label
        Dim AddressLabel1 As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim WebLabel As System.Windows.Forms.Label
        Dim BankDetailsLabel As System.Windows.Forms.Label
        Dim PaymentTermsLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label21 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CabdataDataSet = New CabBookings.cabdataDataSet
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CustomerIDTextBox = New System.Windows.Forms.TextBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.CompanyOrDepartmentTextBox = New System.Windows.Forms.TextBox
        Me.CompanyNameTextBox = New System.Windows.Forms.TextBox
        Me.ContactTitleTextBox = New System.Windows.Forms.TextBox
        Me.ContactLastNameTextBox = New System.Windows.Forms.TextBox
        Me.ContactFirstNameTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BillingAddressTextBox = New System.Windows.Forms.TextBox
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.EmailAddressTextBox = New System.Windows.Forms.TextBox
        Me.FaxNumberTextBox = New System.Windows.Forms.TextBox
        Me.ExtensionTextBox = New System.Windows.Forms.TextBox
        Me.PhoneNumberTextBox = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.EmployeesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.EmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.EmployeeIDTextBox = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.ContactTextBox = New System.Windows.Forms.TextBox
        Me.TitleTextBox = New System.Windows.Forms.TextBox
        Me.FirstNameTextBox = New System.Windows.Forms.TextBox
        Me.LastNameTextBox = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.JobBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.CcChargesTextBox = New System.Windows.Forms.TextBox
        Me.DiscountTextBox = New System.Windows.Forms.TextBox
        Me.TotalFareTextBox = New System.Windows.Forms.TextBox
        Me.ChargeTextBox = New System.Windows.Forms.TextBox
        Me.SalesTaxRateTextBox = New System.Windows.Forms.TextBox
        Me.PayRateTextBox = New System.Windows.Forms.TextBox
        Me.DriverPaidTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.OrderDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.OnDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.NotesTextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.SetDownPostCodeTextBox = New System.Windows.Forms.TextBox
        Me.SetDownTownTextBox = New System.Windows.Forms.TextBox
        Me.SetDownStreetTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.PickUpPostCodeTextBox = New System.Windows.Forms.TextBox
        Me.PickUpTownTextBox = New System.Windows.Forms.TextBox
        Me.PickUpStreetTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.EmployeeIDTextBox1 = New System.Windows.Forms.TextBox
        Me.CustomerIDTextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.OrderIdTextBox = New System.Windows.Forms.TextBox
        Me.Customer_NameTextBox = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.Button13 = New System.Windows.Forms.Button
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.CompanyNameTextBox1 = New System.Windows.Forms.TextBox
        Me.CompanyInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AddressTextBox1 = New System.Windows.Forms.TextBox
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.FaxTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.WebTextBox = New System.Windows.Forms.TextBox
        Me.BankDetailsTextBox = New System.Windows.Forms.TextBox
        Me.PaymentTermsTextBox = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.EmployeesTableAdapter = New CabBookings.cabdataDataSetTableAdapters.EmployeesTableAdapter
        Me.TableAdapterManager = New CabBookings.cabdataDataSetTableAdapters.TableAdapterManager
        Me.CompanyInfoTableAdapter = New CabBookings.cabdataDataSetTableAdapters.CompanyInfoTableAdapter
        Me.CustomersTableAdapter = New CabBookings.cabdataDataSetTableAdapters.CustomersTableAdapter
        Me.JobTableAdapter = New CabBookings.cabdataDataSetTableAdapters.JobTableAdapter
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        CompanyOrDepartmentLabel = New System.Windows.Forms.Label
        CompanyNameLabel = New System.Windows.Forms.Label
        CustomerIDLabel = New System.Windows.Forms.Label
        ContactLastNameLabel = New System.Windows.Forms.Label
        ContactFirstNameLabel = New System.Windows.Forms.Label
        ContactTitleLabel = New System.Windows.Forms.Label
        BillingAddressLabel = New System.Windows.Forms.Label
        NotesLabel = New System.Windows.Forms.Label
        EmailAddressLabel = New System.Windows.Forms.Label
        FaxNumberLabel = New System.Windows.Forms.Label
        ExtensionLabel = New System.Windows.Forms.Label
        PhoneNumberLabel = New System.Windows.Forms.Label
        EmployeeIDLabel = New System.Windows.Forms.Label
        AddressLabel = New System.Windows.Forms.Label
        ContactLabel = New System.Windows.Forms.Label
        FirstNameLabel = New System.Windows.Forms.Label
        TitleLabel = New System.Windows.Forms.Label
        LastNameLabel = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        DiscountLabel = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        ChargeLabel = New System.Windows.Forms.Label
        SalesTaxRateLabel = New System.Windows.Forms.Label
        CcChargesLabel = New System.Windows.Forms.Label
        DriverPaidLabel = New System.Windows.Forms.Label
        PayRateLabel = New System.Windows.Forms.Label
        OrderDateLabel = New System.Windows.Forms.Label
        OnDateLabel = New System.Windows.Forms.Label
        NotesLabel1 = New System.Windows.Forms.Label
        SetDownPostCodeLabel = New System.Windows.Forms.Label
        SetDownTownLabel = New System.Windows.Forms.Label
        SetDownStreetLabel = New System.Windows.Forms.Label
        PickUpStreetLabel = New System.Windows.Forms.Label
        PickUpPostCodeLabel = New System.Windows.Forms.Label
        PickUpTownLabel = New System.Windows.Forms.Label
        OrderIdLabel = New System.Windows.Forms.Label
        Customer_NameLabel = New System.Windows.Forms.Label
        EmployeeIDLabel1 = New System.Windows.Forms.Label
        CustomerIDLabel1 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        CustomerIDLabel2 = New System.Windows.Forms.Label
        CompanyNameLabel1 = New System.Windows.Forms.Label
        AddressLabel1 = New System.Windows.Forms.Label
        PhoneLabel = New System.Windows.Forms.Label
        FaxLabel = New System.Windows.Forms.Label
        EmailLabel = New System.Windows.Forms.Label
        WebLabel = New System.Windows.Forms.Label
        BankDetailsLabel = New System.Windows.Forms.Label
        PaymentTermsLabel = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CabdataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.EmployeesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EmployeesBindingNavigator.SuspendLayout()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        CType(Me.JobBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.CompanyInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(418, 52)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(65, 13)
        Label3.TabIndex = 16
        Label3.Text = "Department:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(418, 20)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(85, 13)
        Label4.TabIndex = 4
        Label4.Text = "Company Name:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(5, 27)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(68, 13)
        Label5.TabIndex = 0
        Label5.Text = "Customer ID:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(6, 123)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(61, 13)
        Label6.TabIndex = 14
        Label6.Text = "Last Name:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(6, 88)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(60, 13)
        Label7.TabIndex = 12
        Label7.Text = "First Name:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(5, 56)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(30, 13)
        Label8.TabIndex = 8
        Label8.Text = "Title:"
        '
        'CompanyOrDepartmentLabel
        '
        CompanyOrDepartmentLabel.AutoSize = True
        CompanyOrDepartmentLabel.Location = New System.Drawing.Point(418, 52)
        CompanyOrDepartmentLabel.Name = "CompanyOrDepartmentLabel"
        CompanyOrDepartmentLabel.Size = New System.Drawing.Size(65, 13)
        CompanyOrDepartmentLabel.TabIndex = 16
        CompanyOrDepartmentLabel.Text = "Department:"
        '
        'CompanyNameLabel
        '
        CompanyNameLabel.AutoSize = True
        CompanyNameLabel.Location = New System.Drawing.Point(418, 20)
        CompanyNameLabel.Name = "CompanyNameLabel"
        CompanyNameLabel.Size = New System.Drawing.Size(85, 13)
        CompanyNameLabel.TabIndex = 4
        CompanyNameLabel.Text = "Company Name:"
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.Location = New System.Drawing.Point(5, 27)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(68, 13)
        CustomerIDLabel.TabIndex = 0
        CustomerIDLabel.Text = "Customer ID:"
        '
        'ContactLastNameLabel
        '
        ContactLastNameLabel.AutoSize = True
        ContactLastNameLabel.Location = New System.Drawing.Point(6, 123)
        ContactLastNameLabel.Name = "ContactLastNameLabel"
        ContactLastNameLabel.Size = New System.Drawing.Size(61, 13)
        ContactLastNameLabel.TabIndex = 14
        ContactLastNameLabel.Text = "Last Name:"
        '
        'ContactFirstNameLabel
        '
        ContactFirstNameLabel.AutoSize = True
        ContactFirstNameLabel.Location = New System.Drawing.Point(6, 88)
        ContactFirstNameLabel.Name = "ContactFirstNameLabel"
        ContactFirstNameLabel.Size = New System.Drawing.Size(60, 13)
        ContactFirstNameLabel.TabIndex = 12
        ContactFirstNameLabel.Text = "First Name:"
        '
        'ContactTitleLabel
        '
        ContactTitleLabel.AutoSize = True
        ContactTitleLabel.Location = New System.Drawing.Point(5, 56)
        ContactTitleLabel.Name = "ContactTitleLabel"
        ContactTitleLabel.Size = New System.Drawing.Size(30, 13)
        ContactTitleLabel.TabIndex = 8
        ContactTitleLabel.Text = "Title:"
        '
        'BillingAddressLabel
        '
        BillingAddressLabel.AutoSize = True
        BillingAddressLabel.Location = New System.Drawing.Point(11, 34)
        BillingAddressLabel.Name = "BillingAddressLabel"
        BillingAddressLabel.Size = New System.Drawing.Size(48, 13)
        BillingAddressLabel.TabIndex = 18
        BillingAddressLabel.Text = "Address:"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Location = New System.Drawing.Point(418, 68)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(38, 13)
        NotesLabel.TabIndex = 38
        NotesLabel.Text = "Notes:"
        '
        'EmailAddressLabel
        '
        EmailAddressLabel.AutoSize = True
        EmailAddressLabel.Location = New System.Drawing.Point(418, 30)
        EmailAddressLabel.Name = "EmailAddressLabel"
        EmailAddressLabel.Size = New System.Drawing.Size(76, 13)
        EmailAddressLabel.TabIndex = 36
        EmailAddressLabel.Text = "Email Address:"
        '
        'FaxNumberLabel
        '
        FaxNumberLabel.AutoSize = True
        FaxNumberLabel.Location = New System.Drawing.Point(14, 214)
        FaxNumberLabel.Name = "FaxNumberLabel"
        FaxNumberLabel.Size = New System.Drawing.Size(67, 13)
        FaxNumberLabel.TabIndex = 34
        FaxNumberLabel.Text = "Fax Number:"
        '
        'ExtensionLabel
        '
        ExtensionLabel.AutoSize = True
        ExtensionLabel.Location = New System.Drawing.Point(14, 182)
        ExtensionLabel.Name = "ExtensionLabel"
        ExtensionLabel.Size = New System.Drawing.Size(56, 13)
        ExtensionLabel.TabIndex = 32
        ExtensionLabel.Text = "Extension:"
        '
        'PhoneNumberLabel
        '
        PhoneNumberLabel.AutoSize = True
        PhoneNumberLabel.Location = New System.Drawing.Point(14, 148)
        PhoneNumberLabel.Name = "PhoneNumberLabel"
        PhoneNumberLabel.Size = New System.Drawing.Size(81, 13)
        PhoneNumberLabel.TabIndex = 30
        PhoneNumberLabel.Text = "Phone Number:"
        '
        'EmployeeIDLabel
        '
        EmployeeIDLabel.AutoSize = True
        EmployeeIDLabel.Location = New System.Drawing.Point(53, 53)
        EmployeeIDLabel.Name = "EmployeeIDLabel"
        EmployeeIDLabel.Size = New System.Drawing.Size(70, 13)
        EmployeeIDLabel.TabIndex = 4
        EmployeeIDLabel.Text = "Employee ID:"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(52, 230)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(48, 13)
        AddressLabel.TabIndex = 16
        AddressLabel.Text = "Address:"
        '
        'ContactLabel
        '
        ContactLabel.AutoSize = True
        ContactLabel.Location = New System.Drawing.Point(53, 195)
        ContactLabel.Name = "ContactLabel"
        ContactLabel.Size = New System.Drawing.Size(47, 13)
        ContactLabel.TabIndex = 14
        ContactLabel.Text = "Contact:"
        '
        'FirstNameLabel
        '
        FirstNameLabel.AutoSize = True
        FirstNameLabel.Location = New System.Drawing.Point(53, 127)
        FirstNameLabel.Name = "FirstNameLabel"
        FirstNameLabel.Size = New System.Drawing.Size(60, 13)
        FirstNameLabel.TabIndex = 6
        FirstNameLabel.Text = "First Name:"
        '
        'TitleLabel
        '
        TitleLabel.AutoSize = True
        TitleLabel.Location = New System.Drawing.Point(53, 90)
        TitleLabel.Name = "TitleLabel"
        TitleLabel.Size = New System.Drawing.Size(30, 13)
        TitleLabel.TabIndex = 12
        TitleLabel.Text = "Title:"
        '
        'LastNameLabel
        '
        LastNameLabel.AutoSize = True
        LastNameLabel.Location = New System.Drawing.Point(53, 161)
        LastNameLabel.Name = "LastNameLabel"
        LastNameLabel.Size = New System.Drawing.Size(61, 13)
        LastNameLabel.TabIndex = 10
        LastNameLabel.Text = "Last Name:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(210, 117)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(15, 13)
        Label15.TabIndex = 14
        Label15.Text = "%"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(210, 86)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(15, 13)
        Label14.TabIndex = 10
        Label14.Text = "%"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(334, 23)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(15, 13)
        Label13.TabIndex = 4
        Label13.Text = "%"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(211, 55)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(15, 13)
        Label12.TabIndex = 7
        Label12.Text = "%"
        '
        'DiscountLabel
        '
        DiscountLabel.AutoSize = True
        DiscountLabel.Location = New System.Drawing.Point(22, 53)
        DiscountLabel.Name = "DiscountLabel"
        DiscountLabel.Size = New System.Drawing.Size(52, 13)
        DiscountLabel.TabIndex = 5
        DiscountLabel.Text = "Discount:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(232, 86)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(34, 13)
        Label11.TabIndex = 94
        Label11.Text = "Total:"
        '
        'ChargeLabel
        '
        ChargeLabel.AutoSize = True
        ChargeLabel.Location = New System.Drawing.Point(22, 23)
        ChargeLabel.Name = "ChargeLabel"
        ChargeLabel.Size = New System.Drawing.Size(31, 13)
        ChargeLabel.TabIndex = 0
        ChargeLabel.Text = "Fare:"
        '
        'SalesTaxRateLabel
        '
        SalesTaxRateLabel.AutoSize = True
        SalesTaxRateLabel.Location = New System.Drawing.Point(232, 26)
        SalesTaxRateLabel.Name = "SalesTaxRateLabel"
        SalesTaxRateLabel.Size = New System.Drawing.Size(31, 13)
        SalesTaxRateLabel.TabIndex = 2
        SalesTaxRateLabel.Text = "VAT:"
        '
        'CcChargesLabel
        '
        CcChargesLabel.AutoSize = True
        CcChargesLabel.Location = New System.Drawing.Point(22, 84)
        CcChargesLabel.Name = "CcChargesLabel"
        CcChargesLabel.Size = New System.Drawing.Size(65, 13)
        CcChargesLabel.TabIndex = 8
        CcChargesLabel.Text = "CC charges:"
        '
        'DriverPaidLabel
        '
        DriverPaidLabel.AutoSize = True
        DriverPaidLabel.Location = New System.Drawing.Point(232, 117)
        DriverPaidLabel.Name = "DriverPaidLabel"
        DriverPaidLabel.Size = New System.Drawing.Size(31, 13)
        DriverPaidLabel.TabIndex = 90
        DriverPaidLabel.Text = "Paid:"
        '
        'PayRateLabel
        '
        PayRateLabel.AutoSize = True
        PayRateLabel.Location = New System.Drawing.Point(22, 117)
        PayRateLabel.Name = "PayRateLabel"
        PayRateLabel.Size = New System.Drawing.Size(85, 13)
        PayRateLabel.TabIndex = 12
        PayRateLabel.Text = "Driver Pay Rate:"
        '
        'OrderDateLabel
        '
        OrderDateLabel.AutoSize = True
        OrderDateLabel.Location = New System.Drawing.Point(23, 23)
        OrderDateLabel.Name = "OrderDateLabel"
        OrderDateLabel.Size = New System.Drawing.Size(75, 13)
        OrderDateLabel.TabIndex = 0
        OrderDateLabel.Text = "Booking Date:"
        '
        'OnDateLabel
        '
        OnDateLabel.AutoSize = True
        OnDateLabel.Location = New System.Drawing.Point(23, 52)
        OnDateLabel.Name = "OnDateLabel"
        OnDateLabel.Size = New System.Drawing.Size(79, 13)
        OnDateLabel.TabIndex = 2
        OnDateLabel.Text = "Required Date:"
        '
        'NotesLabel1
        '
        NotesLabel1.AutoSize = True
        NotesLabel1.Location = New System.Drawing.Point(23, 84)
        NotesLabel1.Name = "NotesLabel1"
        NotesLabel1.Size = New System.Drawing.Size(38, 13)
        NotesLabel1.TabIndex = 4
        NotesLabel1.Text = "Notes:"
        '
        'SetDownPostCodeLabel
        '
        SetDownPostCodeLabel.AutoSize = True
        SetDownPostCodeLabel.Location = New System.Drawing.Point(22, 90)
        SetDownPostCodeLabel.Name = "SetDownPostCodeLabel"
        SetDownPostCodeLabel.Size = New System.Drawing.Size(59, 13)
        SetDownPostCodeLabel.TabIndex = 80
        SetDownPostCodeLabel.Text = "Post Code:"
        '
        'SetDownTownLabel
        '
        SetDownTownLabel.AutoSize = True
        SetDownTownLabel.Location = New System.Drawing.Point(22, 64)
        SetDownTownLabel.Name = "SetDownTownLabel"
        SetDownTownLabel.Size = New System.Drawing.Size(37, 13)
        SetDownTownLabel.TabIndex = 78
        SetDownTownLabel.Text = "Town:"
        '
        'SetDownStreetLabel
        '
        SetDownStreetLabel.AutoSize = True
        SetDownStreetLabel.Location = New System.Drawing.Point(22, 38)
        SetDownStreetLabel.Name = "SetDownStreetLabel"
        SetDownStreetLabel.Size = New System.Drawing.Size(38, 13)
        SetDownStreetLabel.TabIndex = 76
        SetDownStreetLabel.Text = "Street:"
        '
        'PickUpStreetLabel
        '
        PickUpStreetLabel.AutoSize = True
        PickUpStreetLabel.Location = New System.Drawing.Point(23, 32)
        PickUpStreetLabel.Name = "PickUpStreetLabel"
        PickUpStreetLabel.Size = New System.Drawing.Size(38, 13)
        PickUpStreetLabel.TabIndex = 68
        PickUpStreetLabel.Text = "Street:"
        '
        'PickUpPostCodeLabel
        '
        PickUpPostCodeLabel.AutoSize = True
        PickUpPostCodeLabel.Location = New System.Drawing.Point(23, 84)
        PickUpPostCodeLabel.Name = "PickUpPostCodeLabel"
        PickUpPostCodeLabel.Size = New System.Drawing.Size(59, 13)
        PickUpPostCodeLabel.TabIndex = 72
        PickUpPostCodeLabel.Text = "Post Code:"
        '
        'PickUpTownLabel
        '
        PickUpTownLabel.AutoSize = True
        PickUpTownLabel.Location = New System.Drawing.Point(23, 58)
        PickUpTownLabel.Name = "PickUpTownLabel"
        PickUpTownLabel.Size = New System.Drawing.Size(37, 13)
        PickUpTownLabel.TabIndex = 70
        PickUpTownLabel.Text = "Town:"
        '
        'OrderIdLabel
        '
        OrderIdLabel.AutoSize = True
        OrderIdLabel.Location = New System.Drawing.Point(414, 22)
        OrderIdLabel.Name = "OrderIdLabel"
        OrderIdLabel.Size = New System.Drawing.Size(48, 13)
        OrderIdLabel.TabIndex = 46
        OrderIdLabel.Text = "Order Id:"
        '
        'Customer_NameLabel
        '
        Customer_NameLabel.AutoSize = True
        Customer_NameLabel.Location = New System.Drawing.Point(414, 62)
        Customer_NameLabel.Name = "Customer_NameLabel"
        Customer_NameLabel.Size = New System.Drawing.Size(62, 13)
        Customer_NameLabel.TabIndex = 86
        Customer_NameLabel.Text = "Booked By:"
        '
        'EmployeeIDLabel1
        '
        EmployeeIDLabel1.AutoSize = True
        EmployeeIDLabel1.Location = New System.Drawing.Point(23, 62)
        EmployeeIDLabel1.Name = "EmployeeIDLabel1"
        EmployeeIDLabel1.Size = New System.Drawing.Size(70, 13)
        EmployeeIDLabel1.TabIndex = 52
        EmployeeIDLabel1.Text = "Employee ID:"
        '
        'CustomerIDLabel1
        '
        CustomerIDLabel1.AutoSize = True
        CustomerIDLabel1.Location = New System.Drawing.Point(23, 25)
        CustomerIDLabel1.Name = "CustomerIDLabel1"
        CustomerIDLabel1.Size = New System.Drawing.Size(68, 13)
        CustomerIDLabel1.TabIndex = 48
        CustomerIDLabel1.Text = "Customer ID:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(501, 80)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(69, 13)
        Label18.TabIndex = 49
        Label18.Text = "Ending Date:"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(211, 80)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(72, 13)
        Label17.TabIndex = 47
        Label17.Text = "Starting Date:"
        '
        'CustomerIDLabel2
        '
        CustomerIDLabel2.AutoSize = True
        CustomerIDLabel2.Location = New System.Drawing.Point(6, 80)
        CustomerIDLabel2.Name = "CustomerIDLabel2"
        CustomerIDLabel2.Size = New System.Drawing.Size(68, 13)
        CustomerIDLabel2.TabIndex = 45
        CustomerIDLabel2.Text = "Customer ID:"
        '
        'CompanyNameLabel1
        '
        CompanyNameLabel1.AutoSize = True
        CompanyNameLabel1.Location = New System.Drawing.Point(181, 206)
        CompanyNameLabel1.Name = "CompanyNameLabel1"
        CompanyNameLabel1.Size = New System.Drawing.Size(85, 13)
        CompanyNameLabel1.TabIndex = 46
        CompanyNameLabel1.Text = "Company Name:"
        '
        'AddressLabel1
        '
        AddressLabel1.AutoSize = True
        AddressLabel1.Location = New System.Drawing.Point(181, 235)
        AddressLabel1.Name = "AddressLabel1"
        AddressLabel1.Size = New System.Drawing.Size(48, 13)
        AddressLabel1.TabIndex = 48
        AddressLabel1.Text = "Address:"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(181, 263)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(41, 13)
        PhoneLabel.TabIndex = 50
        PhoneLabel.Text = "Phone:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(467, 263)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(27, 13)
        FaxLabel.TabIndex = 52
        FaxLabel.Text = "Fax:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(181, 291)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 54
        EmailLabel.Text = "Email:"
        '
        'WebLabel
        '
        WebLabel.AutoSize = True
        WebLabel.Location = New System.Drawing.Point(467, 295)
        WebLabel.Name = "WebLabel"
        WebLabel.Size = New System.Drawing.Size(33, 13)
        WebLabel.TabIndex = 56
        WebLabel.Text = "Web:"
        '
        'BankDetailsLabel
        '
        BankDetailsLabel.AutoSize = True
        BankDetailsLabel.Location = New System.Drawing.Point(181, 318)
        BankDetailsLabel.Name = "BankDetailsLabel"
        BankDetailsLabel.Size = New System.Drawing.Size(70, 13)
        BankDetailsLabel.TabIndex = 62
        BankDetailsLabel.Text = "Bank Details:"
        '
        'PaymentTermsLabel
        '
        PaymentTermsLabel.AutoSize = True
        PaymentTermsLabel.Location = New System.Drawing.Point(181, 350)
        PaymentTermsLabel.Name = "PaymentTermsLabel"
        PaymentTermsLabel.Size = New System.Drawing.Size(83, 13)
        PaymentTermsLabel.TabIndex = 64
        PaymentTermsLabel.Text = "Payment Terms:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(868, 578)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label21)
        Me.TabPage5.Controls.Add(Me.PictureBox1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(860, 552)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Welcome"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 536)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(0, 13)
        Me.Label21.TabIndex = 5
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.welcome2
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(-4, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(868, 556)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.BindingNavigator1)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(860, 552)
        Me.TabPage1.TabIndex = 5
        Me.TabPage1.Text = "Customers Account"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(7, 7)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(841, 55)
        Me.Panel2.TabIndex = 42
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Window
        Me.Label2.Location = New System.Drawing.Point(15, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(253, 31)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Customers Account"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.CustomersBindingSource
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel1
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton3, Me.ToolStripButton4})
        Me.BindingNavigator1.Location = New System.Drawing.Point(633, 65)
        Me.BindingNavigator1.MoveFirstItem = Me.ToolStripButton1
        Me.BindingNavigator1.MoveLastItem = Me.ToolStripButton4
        Me.BindingNavigator1.MoveNextItem = Me.ToolStripButton3
        Me.BindingNavigator1.MovePreviousItem = Me.ToolStripButton2
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox1
        Me.BindingNavigator1.Size = New System.Drawing.Size(203, 25)
        Me.BindingNavigator1.TabIndex = 0
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.CabdataDataSet
        '
        'CabdataDataSet
        '
        Me.CabdataDataSet.DataSetName = "cabdataDataSet"
        Me.CabdataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel1.Text = "of {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Move first"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Move previous"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Move next"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Move last"
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Location = New System.Drawing.Point(239, 513)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "&Delete"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(58, 513)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = "&New"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.Location = New System.Drawing.Point(148, 513)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "&Save"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(321, 513)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 3
        Me.Button8.Text = "&Edit"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CustomerIDTextBox)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(CompanyOrDepartmentLabel)
        Me.GroupBox1.Controls.Add(CompanyNameLabel)
        Me.GroupBox1.Controls.Add(Me.CompanyOrDepartmentTextBox)
        Me.GroupBox1.Controls.Add(Me.CompanyNameTextBox)
        Me.GroupBox1.Controls.Add(CustomerIDLabel)
        Me.GroupBox1.Controls.Add(Me.ContactTitleTextBox)
        Me.GroupBox1.Controls.Add(ContactLastNameLabel)
        Me.GroupBox1.Controls.Add(ContactFirstNameLabel)
        Me.GroupBox1.Controls.Add(Me.ContactLastNameTextBox)
        Me.GroupBox1.Controls.Add(ContactTitleLabel)
        Me.GroupBox1.Controls.Add(Me.ContactFirstNameTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(58, 93)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(749, 160)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Personal Details"
        '
        'CustomerIDTextBox
        '
        Me.CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CustomerID", True))
        Me.CustomerIDTextBox.Location = New System.Drawing.Point(101, 24)
        Me.CustomerIDTextBox.Name = "CustomerIDTextBox"
        Me.CustomerIDTextBox.Size = New System.Drawing.Size(105, 20)
        Me.CustomerIDTextBox.TabIndex = 0
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.CustomersBindingSource
        Me.ComboBox2.DisplayMember = "CustomerID"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(101, 24)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox2.TabIndex = 18
        Me.ComboBox2.Visible = False
        '
        'CompanyOrDepartmentTextBox
        '
        Me.CompanyOrDepartmentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CompanyOrDepartment", True))
        Me.CompanyOrDepartmentTextBox.Location = New System.Drawing.Point(514, 49)
        Me.CompanyOrDepartmentTextBox.Name = "CompanyOrDepartmentTextBox"
        Me.CompanyOrDepartmentTextBox.Size = New System.Drawing.Size(215, 20)
        Me.CompanyOrDepartmentTextBox.TabIndex = 5
        '
        'CompanyNameTextBox
        '
        Me.CompanyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CompanyName", True))
        Me.CompanyNameTextBox.Location = New System.Drawing.Point(514, 17)
        Me.CompanyNameTextBox.Name = "CompanyNameTextBox"
        Me.CompanyNameTextBox.Size = New System.Drawing.Size(215, 20)
        Me.CompanyNameTextBox.TabIndex = 4
        '
        'ContactTitleTextBox
        '
        Me.ContactTitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ContactTitle", True))
        Me.ContactTitleTextBox.Location = New System.Drawing.Point(101, 53)
        Me.ContactTitleTextBox.Name = "ContactTitleTextBox"
        Me.ContactTitleTextBox.Size = New System.Drawing.Size(105, 20)
        Me.ContactTitleTextBox.TabIndex = 1
        '
        'ContactLastNameTextBox
        '
        Me.ContactLastNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ContactLastName", True))
        Me.ContactLastNameTextBox.Location = New System.Drawing.Point(102, 120)
        Me.ContactLastNameTextBox.Name = "ContactLastNameTextBox"
        Me.ContactLastNameTextBox.Size = New System.Drawing.Size(223, 20)
        Me.ContactLastNameTextBox.TabIndex = 3
        '
        'ContactFirstNameTextBox
        '
        Me.ContactFirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ContactFirstName", True))
        Me.ContactFirstNameTextBox.Location = New System.Drawing.Point(102, 85)
        Me.ContactFirstNameTextBox.Name = "ContactFirstNameTextBox"
        Me.ContactFirstNameTextBox.Size = New System.Drawing.Size(223, 20)
        Me.ContactFirstNameTextBox.TabIndex = 2
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BillingAddressTextBox)
        Me.GroupBox2.Controls.Add(BillingAddressLabel)
        Me.GroupBox2.Controls.Add(NotesLabel)
        Me.GroupBox2.Controls.Add(Me.NotesTextBox)
        Me.GroupBox2.Controls.Add(EmailAddressLabel)
        Me.GroupBox2.Controls.Add(FaxNumberLabel)
        Me.GroupBox2.Controls.Add(Me.EmailAddressTextBox)
        Me.GroupBox2.Controls.Add(ExtensionLabel)
        Me.GroupBox2.Controls.Add(Me.FaxNumberTextBox)
        Me.GroupBox2.Controls.Add(PhoneNumberLabel)
        Me.GroupBox2.Controls.Add(Me.ExtensionTextBox)
        Me.GroupBox2.Controls.Add(Me.PhoneNumberTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(58, 259)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(749, 238)
        Me.GroupBox2.TabIndex = 41
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Contact Details"
        '
        'BillingAddressTextBox
        '
        Me.BillingAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "BillingAddress", True))
        Me.BillingAddressTextBox.Location = New System.Drawing.Point(107, 31)
        Me.BillingAddressTextBox.Multiline = True
        Me.BillingAddressTextBox.Name = "BillingAddressTextBox"
        Me.BillingAddressTextBox.Size = New System.Drawing.Size(218, 104)
        Me.BillingAddressTextBox.TabIndex = 6
        '
        'NotesTextBox
        '
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Notes", True))
        Me.NotesTextBox.Location = New System.Drawing.Point(514, 64)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Size = New System.Drawing.Size(215, 154)
        Me.NotesTextBox.TabIndex = 14
        '
        'EmailAddressTextBox
        '
        Me.EmailAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "EmailAddress", True))
        Me.EmailAddressTextBox.Location = New System.Drawing.Point(514, 27)
        Me.EmailAddressTextBox.Name = "EmailAddressTextBox"
        Me.EmailAddressTextBox.Size = New System.Drawing.Size(215, 20)
        Me.EmailAddressTextBox.TabIndex = 13
        '
        'FaxNumberTextBox
        '
        Me.FaxNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "FaxNumber", True))
        Me.FaxNumberTextBox.Location = New System.Drawing.Point(106, 212)
        Me.FaxNumberTextBox.Name = "FaxNumberTextBox"
        Me.FaxNumberTextBox.Size = New System.Drawing.Size(219, 20)
        Me.FaxNumberTextBox.TabIndex = 12
        '
        'ExtensionTextBox
        '
        Me.ExtensionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Extension", True))
        Me.ExtensionTextBox.Location = New System.Drawing.Point(107, 179)
        Me.ExtensionTextBox.Name = "ExtensionTextBox"
        Me.ExtensionTextBox.Size = New System.Drawing.Size(218, 20)
        Me.ExtensionTextBox.TabIndex = 11
        '
        'PhoneNumberTextBox
        '
        Me.PhoneNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "PhoneNumber", True))
        Me.PhoneNumberTextBox.Location = New System.Drawing.Point(107, 148)
        Me.PhoneNumberTextBox.Name = "PhoneNumberTextBox"
        Me.PhoneNumberTextBox.Size = New System.Drawing.Size(218, 20)
        Me.PhoneNumberTextBox.TabIndex = 10
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.EmployeesBindingNavigator)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(860, 552)
        Me.TabPage2.TabIndex = 6
        Me.TabPage2.Text = "Employees Account"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Crimson
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(7, 7)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(841, 55)
        Me.Panel1.TabIndex = 43
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Window
        Me.Label1.Location = New System.Drawing.Point(15, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(255, 31)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Employees Account"
        '
        'EmployeesBindingNavigator
        '
        Me.EmployeesBindingNavigator.AddNewItem = Nothing
        Me.EmployeesBindingNavigator.BindingSource = Me.EmployeesBindingSource
        Me.EmployeesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.EmployeesBindingNavigator.DeleteItem = Nothing
        Me.EmployeesBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.EmployeesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem})
        Me.EmployeesBindingNavigator.Location = New System.Drawing.Point(633, 65)
        Me.EmployeesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.EmployeesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.EmployeesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.EmployeesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.EmployeesBindingNavigator.Name = "EmployeesBindingNavigator"
        Me.EmployeesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.EmployeesBindingNavigator.Size = New System.Drawing.Size(203, 25)
        Me.EmployeesBindingNavigator.TabIndex = 10
        Me.EmployeesBindingNavigator.Text = "BindingNavigator1"
        '
        'EmployeesBindingSource
        '
        Me.EmployeesBindingSource.DataMember = "Employees"
        Me.EmployeesBindingSource.DataSource = Me.CabdataDataSet
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(239, 513)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "&Delete"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(58, 513)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "&New"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(148, 513)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "&Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(321, 513)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "&Edit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(EmployeeIDLabel)
        Me.GroupBox3.Controls.Add(Me.EmployeeIDTextBox)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.AddressTextBox)
        Me.GroupBox3.Controls.Add(AddressLabel)
        Me.GroupBox3.Controls.Add(Me.ContactTextBox)
        Me.GroupBox3.Controls.Add(ContactLabel)
        Me.GroupBox3.Controls.Add(FirstNameLabel)
        Me.GroupBox3.Controls.Add(Me.TitleTextBox)
        Me.GroupBox3.Controls.Add(Me.FirstNameTextBox)
        Me.GroupBox3.Controls.Add(TitleLabel)
        Me.GroupBox3.Controls.Add(LastNameLabel)
        Me.GroupBox3.Controls.Add(Me.LastNameTextBox)
        Me.GroupBox3.Location = New System.Drawing.Point(58, 93)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(747, 373)
        Me.GroupBox3.TabIndex = 44
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Employees Details"
        '
        'EmployeeIDTextBox
        '
        Me.EmployeeIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "EmployeeID", True))
        Me.EmployeeIDTextBox.Location = New System.Drawing.Point(134, 53)
        Me.EmployeeIDTextBox.Name = "EmployeeIDTextBox"
        Me.EmployeeIDTextBox.Size = New System.Drawing.Size(105, 20)
        Me.EmployeeIDTextBox.TabIndex = 0
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.EmployeesBindingSource
        Me.ComboBox1.DisplayMember = "EmployeeID"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(134, 53)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.Visible = False
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(133, 233)
        Me.AddressTextBox.Multiline = True
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(182, 67)
        Me.AddressTextBox.TabIndex = 5
        '
        'ContactTextBox
        '
        Me.ContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "Contact", True))
        Me.ContactTextBox.Location = New System.Drawing.Point(134, 195)
        Me.ContactTextBox.Name = "ContactTextBox"
        Me.ContactTextBox.Size = New System.Drawing.Size(182, 20)
        Me.ContactTextBox.TabIndex = 4
        '
        'TitleTextBox
        '
        Me.TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "Title", True))
        Me.TitleTextBox.Location = New System.Drawing.Point(134, 90)
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TitleTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TitleTextBox.TabIndex = 1
        '
        'FirstNameTextBox
        '
        Me.FirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "FirstName", True))
        Me.FirstNameTextBox.Location = New System.Drawing.Point(134, 127)
        Me.FirstNameTextBox.Name = "FirstNameTextBox"
        Me.FirstNameTextBox.Size = New System.Drawing.Size(182, 20)
        Me.FirstNameTextBox.TabIndex = 2
        '
        'LastNameTextBox
        '
        Me.LastNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "LastName", True))
        Me.LastNameTextBox.Location = New System.Drawing.Point(134, 161)
        Me.LastNameTextBox.Name = "LastNameTextBox"
        Me.LastNameTextBox.Size = New System.Drawing.Size(182, 20)
        Me.LastNameTextBox.TabIndex = 3
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.BindingNavigator2)
        Me.TabPage3.Controls.Add(Me.Button9)
        Me.TabPage3.Controls.Add(Me.Button10)
        Me.TabPage3.Controls.Add(Me.Button11)
        Me.TabPage3.Controls.Add(Me.Button12)
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(860, 552)
        Me.TabPage3.TabIndex = 7
        Me.TabPage3.Text = "Booking new Jobs"
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Nothing
        Me.BindingNavigator2.BindingSource = Me.JobBindingSource
        Me.BindingNavigator2.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator2.DeleteItem = Nothing
        Me.BindingNavigator2.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator2, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1})
        Me.BindingNavigator2.Location = New System.Drawing.Point(633, 62)
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator2.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator2.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator2.Size = New System.Drawing.Size(203, 25)
        Me.BindingNavigator2.TabIndex = 103
        Me.BindingNavigator2.Text = "BindingNavigator2"
        '
        'JobBindingSource
        '
        Me.JobBindingSource.DataMember = "Job"
        Me.JobBindingSource.DataSource = Me.CabdataDataSet
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "Move previous"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = "Move last"
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.Location = New System.Drawing.Point(236, 513)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 101
        Me.Button9.Text = "&Delete"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(58, 513)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 99
        Me.Button10.Text = "&New"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Enabled = False
        Me.Button11.Location = New System.Drawing.Point(146, 513)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 100
        Me.Button11.Text = "&Save"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(325, 513)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 102
        Me.Button12.Text = "&Edit"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CcChargesTextBox)
        Me.GroupBox8.Controls.Add(Label15)
        Me.GroupBox8.Controls.Add(Label14)
        Me.GroupBox8.Controls.Add(Label13)
        Me.GroupBox8.Controls.Add(Label12)
        Me.GroupBox8.Controls.Add(DiscountLabel)
        Me.GroupBox8.Controls.Add(Me.DiscountTextBox)
        Me.GroupBox8.Controls.Add(Me.TotalFareTextBox)
        Me.GroupBox8.Controls.Add(Label11)
        Me.GroupBox8.Controls.Add(ChargeLabel)
        Me.GroupBox8.Controls.Add(Me.ChargeTextBox)
        Me.GroupBox8.Controls.Add(SalesTaxRateLabel)
        Me.GroupBox8.Controls.Add(Me.SalesTaxRateTextBox)
        Me.GroupBox8.Controls.Add(CcChargesLabel)
        Me.GroupBox8.Controls.Add(Me.PayRateTextBox)
        Me.GroupBox8.Controls.Add(DriverPaidLabel)
        Me.GroupBox8.Controls.Add(PayRateLabel)
        Me.GroupBox8.Controls.Add(Me.DriverPaidTextBox)
        Me.GroupBox8.Location = New System.Drawing.Point(439, 331)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(371, 156)
        Me.GroupBox8.TabIndex = 98
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Fare charges"
        '
        'CcChargesTextBox
        '
        Me.CcChargesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "ccCharges", True))
        Me.CcChargesTextBox.Location = New System.Drawing.Point(136, 82)
        Me.CcChargesTextBox.Name = "CcChargesTextBox"
        Me.CcChargesTextBox.Size = New System.Drawing.Size(71, 20)
        Me.CcChargesTextBox.TabIndex = 9
        Me.CcChargesTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DiscountTextBox
        '
        Me.DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "Discount", True))
        Me.DiscountTextBox.Location = New System.Drawing.Point(136, 50)
        Me.DiscountTextBox.Name = "DiscountTextBox"
        Me.DiscountTextBox.Size = New System.Drawing.Size(71, 20)
        Me.DiscountTextBox.TabIndex = 6
        Me.DiscountTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalFareTextBox
        '
        Me.TotalFareTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TotalFareTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "TotalFare", True))
        Me.TotalFareTextBox.Enabled = False
        Me.TotalFareTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalFareTextBox.ForeColor = System.Drawing.Color.Black
        Me.TotalFareTextBox.Location = New System.Drawing.Point(268, 81)
        Me.TotalFareTextBox.Name = "TotalFareTextBox"
        Me.TotalFareTextBox.Size = New System.Drawing.Size(79, 20)
        Me.TotalFareTextBox.TabIndex = 11
        Me.TotalFareTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChargeTextBox
        '
        Me.ChargeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "Charge", True))
        Me.ChargeTextBox.Location = New System.Drawing.Point(136, 19)
        Me.ChargeTextBox.Name = "ChargeTextBox"
        Me.ChargeTextBox.Size = New System.Drawing.Size(71, 20)
        Me.ChargeTextBox.TabIndex = 1
        Me.ChargeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SalesTaxRateTextBox
        '
        Me.SalesTaxRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "SalesTaxRate", True))
        Me.SalesTaxRateTextBox.Location = New System.Drawing.Point(268, 19)
        Me.SalesTaxRateTextBox.Name = "SalesTaxRateTextBox"
        Me.SalesTaxRateTextBox.Size = New System.Drawing.Size(62, 20)
        Me.SalesTaxRateTextBox.TabIndex = 3
        Me.SalesTaxRateTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayRateTextBox
        '
        Me.PayRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "PayRate", True))
        Me.PayRateTextBox.Location = New System.Drawing.Point(136, 114)
        Me.PayRateTextBox.Name = "PayRateTextBox"
        Me.PayRateTextBox.Size = New System.Drawing.Size(71, 20)
        Me.PayRateTextBox.TabIndex = 13
        Me.PayRateTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DriverPaidTextBox
        '
        Me.DriverPaidTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DriverPaidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "DriverPaid", True))
        Me.DriverPaidTextBox.Enabled = False
        Me.DriverPaidTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverPaidTextBox.ForeColor = System.Drawing.Color.Black
        Me.DriverPaidTextBox.Location = New System.Drawing.Point(268, 114)
        Me.DriverPaidTextBox.Name = "DriverPaidTextBox"
        Me.DriverPaidTextBox.Size = New System.Drawing.Size(79, 20)
        Me.DriverPaidTextBox.TabIndex = 15
        Me.DriverPaidTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.OrderDateDateTimePicker)
        Me.GroupBox7.Controls.Add(OrderDateLabel)
        Me.GroupBox7.Controls.Add(Me.OnDateDateTimePicker)
        Me.GroupBox7.Controls.Add(OnDateLabel)
        Me.GroupBox7.Controls.Add(NotesLabel1)
        Me.GroupBox7.Controls.Add(Me.NotesTextBox1)
        Me.GroupBox7.Location = New System.Drawing.Point(47, 331)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(371, 156)
        Me.GroupBox7.TabIndex = 97
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Booking Details"
        '
        'OrderDateDateTimePicker
        '
        Me.OrderDateDateTimePicker.Checked = False
        Me.OrderDateDateTimePicker.CustomFormat = "dd/MM/yyyy           HH: mm"
        Me.OrderDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JobBindingSource, "OrderDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Now))
        Me.OrderDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.OrderDateDateTimePicker.Location = New System.Drawing.Point(136, 16)
        Me.OrderDateDateTimePicker.Name = "OrderDateDateTimePicker"
        Me.OrderDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.OrderDateDateTimePicker.TabIndex = 1
        '
        'OnDateDateTimePicker
        '
        Me.OnDateDateTimePicker.CustomFormat = "dd/MM/yyyy           HH: mm"
        Me.OnDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JobBindingSource, "onDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Now))
        Me.OnDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.OnDateDateTimePicker.Location = New System.Drawing.Point(136, 48)
        Me.OnDateDateTimePicker.Name = "OnDateDateTimePicker"
        Me.OnDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.OnDateDateTimePicker.TabIndex = 3
        Me.OnDateDateTimePicker.Value = New Date(2009, 1, 31, 19, 53, 4, 0)
        '
        'NotesTextBox1
        '
        Me.NotesTextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.NotesTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "Notes", True))
        Me.NotesTextBox1.Location = New System.Drawing.Point(136, 81)
        Me.NotesTextBox1.Multiline = True
        Me.NotesTextBox1.Name = "NotesTextBox1"
        Me.NotesTextBox1.Size = New System.Drawing.Size(200, 56)
        Me.NotesTextBox1.TabIndex = 5
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(SetDownPostCodeLabel)
        Me.GroupBox6.Controls.Add(Me.SetDownPostCodeTextBox)
        Me.GroupBox6.Controls.Add(Me.SetDownTownTextBox)
        Me.GroupBox6.Controls.Add(SetDownTownLabel)
        Me.GroupBox6.Controls.Add(Me.SetDownStreetTextBox)
        Me.GroupBox6.Controls.Add(SetDownStreetLabel)
        Me.GroupBox6.Location = New System.Drawing.Point(439, 195)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(371, 126)
        Me.GroupBox6.TabIndex = 96
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Destination"
        '
        'SetDownPostCodeTextBox
        '
        Me.SetDownPostCodeTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.SetDownPostCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "SetDownPostCode", True))
        Me.SetDownPostCodeTextBox.Location = New System.Drawing.Point(136, 87)
        Me.SetDownPostCodeTextBox.Name = "SetDownPostCodeTextBox"
        Me.SetDownPostCodeTextBox.Size = New System.Drawing.Size(213, 20)
        Me.SetDownPostCodeTextBox.TabIndex = 81
        '
        'SetDownTownTextBox
        '
        Me.SetDownTownTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.SetDownTownTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "SetDownTown", True))
        Me.SetDownTownTextBox.Location = New System.Drawing.Point(136, 61)
        Me.SetDownTownTextBox.Name = "SetDownTownTextBox"
        Me.SetDownTownTextBox.Size = New System.Drawing.Size(213, 20)
        Me.SetDownTownTextBox.TabIndex = 79
        '
        'SetDownStreetTextBox
        '
        Me.SetDownStreetTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.SetDownStreetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "SetDownStreet", True))
        Me.SetDownStreetTextBox.Location = New System.Drawing.Point(136, 35)
        Me.SetDownStreetTextBox.Name = "SetDownStreetTextBox"
        Me.SetDownStreetTextBox.Size = New System.Drawing.Size(213, 20)
        Me.SetDownStreetTextBox.TabIndex = 77
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(PickUpStreetLabel)
        Me.GroupBox5.Controls.Add(Me.PickUpPostCodeTextBox)
        Me.GroupBox5.Controls.Add(PickUpPostCodeLabel)
        Me.GroupBox5.Controls.Add(Me.PickUpTownTextBox)
        Me.GroupBox5.Controls.Add(PickUpTownLabel)
        Me.GroupBox5.Controls.Add(Me.PickUpStreetTextBox)
        Me.GroupBox5.Location = New System.Drawing.Point(47, 195)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(371, 126)
        Me.GroupBox5.TabIndex = 95
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Pickup Address"
        '
        'PickUpPostCodeTextBox
        '
        Me.PickUpPostCodeTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.PickUpPostCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "PickUpPostCode", True))
        Me.PickUpPostCodeTextBox.Location = New System.Drawing.Point(136, 81)
        Me.PickUpPostCodeTextBox.Name = "PickUpPostCodeTextBox"
        Me.PickUpPostCodeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PickUpPostCodeTextBox.TabIndex = 73
        '
        'PickUpTownTextBox
        '
        Me.PickUpTownTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.PickUpTownTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "PickUpTown", True))
        Me.PickUpTownTextBox.Location = New System.Drawing.Point(136, 55)
        Me.PickUpTownTextBox.Name = "PickUpTownTextBox"
        Me.PickUpTownTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PickUpTownTextBox.TabIndex = 71
        '
        'PickUpStreetTextBox
        '
        Me.PickUpStreetTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.PickUpStreetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "PickUpStreet", True))
        Me.PickUpStreetTextBox.Location = New System.Drawing.Point(136, 29)
        Me.PickUpStreetTextBox.Name = "PickUpStreetTextBox"
        Me.PickUpStreetTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PickUpStreetTextBox.TabIndex = 69
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.EmployeeIDTextBox1)
        Me.GroupBox4.Controls.Add(Me.CustomerIDTextBox1)
        Me.GroupBox4.Controls.Add(Me.ComboBox4)
        Me.GroupBox4.Controls.Add(Me.ComboBox3)
        Me.GroupBox4.Controls.Add(OrderIdLabel)
        Me.GroupBox4.Controls.Add(Me.OrderIdTextBox)
        Me.GroupBox4.Controls.Add(Customer_NameLabel)
        Me.GroupBox4.Controls.Add(Me.Customer_NameTextBox)
        Me.GroupBox4.Controls.Add(EmployeeIDLabel1)
        Me.GroupBox4.Controls.Add(CustomerIDLabel1)
        Me.GroupBox4.Location = New System.Drawing.Point(47, 85)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(763, 100)
        Me.GroupBox4.TabIndex = 94
        Me.GroupBox4.TabStop = False
        '
        'EmployeeIDTextBox1
        '
        Me.EmployeeIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "EmployeeID", True))
        Me.EmployeeIDTextBox1.Location = New System.Drawing.Point(136, 59)
        Me.EmployeeIDTextBox1.Name = "EmployeeIDTextBox1"
        Me.EmployeeIDTextBox1.Size = New System.Drawing.Size(105, 20)
        Me.EmployeeIDTextBox1.TabIndex = 53
        '
        'CustomerIDTextBox1
        '
        Me.CustomerIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "CustomerID", True))
        Me.CustomerIDTextBox1.Location = New System.Drawing.Point(136, 22)
        Me.CustomerIDTextBox1.Name = "CustomerIDTextBox1"
        Me.CustomerIDTextBox1.Size = New System.Drawing.Size(105, 20)
        Me.CustomerIDTextBox1.TabIndex = 49
        '
        'ComboBox4
        '
        Me.ComboBox4.DataSource = Me.EmployeesBindingSource
        Me.ComboBox4.DisplayMember = "EmployeeID"
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(136, 59)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox4.TabIndex = 55
        Me.ComboBox4.Visible = False
        '
        'ComboBox3
        '
        Me.ComboBox3.DataSource = Me.CustomersBindingSource
        Me.ComboBox3.DisplayMember = "CustomerID"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(136, 22)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox3.TabIndex = 54
        Me.ComboBox3.Visible = False
        '
        'OrderIdTextBox
        '
        Me.OrderIdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "OrderId", True))
        Me.OrderIdTextBox.Enabled = False
        Me.OrderIdTextBox.Location = New System.Drawing.Point(528, 19)
        Me.OrderIdTextBox.Name = "OrderIdTextBox"
        Me.OrderIdTextBox.Size = New System.Drawing.Size(71, 20)
        Me.OrderIdTextBox.TabIndex = 47
        '
        'Customer_NameTextBox
        '
        Me.Customer_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobBindingSource, "Customer Name", True))
        Me.Customer_NameTextBox.Location = New System.Drawing.Point(528, 60)
        Me.Customer_NameTextBox.Name = "Customer_NameTextBox"
        Me.Customer_NameTextBox.Size = New System.Drawing.Size(213, 20)
        Me.Customer_NameTextBox.TabIndex = 87
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.MidnightBlue
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Location = New System.Drawing.Point(7, 7)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(841, 55)
        Me.Panel3.TabIndex = 44
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.Window
        Me.Label10.Location = New System.Drawing.Point(15, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(227, 31)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Booking new jobs"
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.DateTimePicker2)
        Me.TabPage4.Controls.Add(Me.DateTimePicker1)
        Me.TabPage4.Controls.Add(Me.CrystalReportViewer1)
        Me.TabPage4.Controls.Add(Me.Button13)
        Me.TabPage4.Controls.Add(Label18)
        Me.TabPage4.Controls.Add(Label17)
        Me.TabPage4.Controls.Add(Me.ComboBox5)
        Me.TabPage4.Controls.Add(CustomerIDLabel2)
        Me.TabPage4.Controls.Add(Me.Panel4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(860, 552)
        Me.TabPage4.TabIndex = 8
        Me.TabPage4.Text = "Print job invoices"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(577, 77)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker2.TabIndex = 54
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(290, 77)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 53
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(7, 117)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(841, 429)
        Me.CrystalReportViewer1.TabIndex = 52
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(785, 74)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(63, 23)
        Me.Button13.TabIndex = 51
        Me.Button13.Text = "&Preview"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'ComboBox5
        '
        Me.ComboBox5.DataSource = Me.CustomersBindingSource
        Me.ComboBox5.DisplayMember = "CustomerID"
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(80, 77)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox5.TabIndex = 46
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Blue
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Location = New System.Drawing.Point(7, 7)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(841, 55)
        Me.Panel4.TabIndex = 45
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.Window
        Me.Label16.Location = New System.Drawing.Point(15, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(163, 31)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Print invoice"
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.Add(Me.Button15)
        Me.TabPage6.Controls.Add(Me.Button14)
        Me.TabPage6.Controls.Add(Me.Label20)
        Me.TabPage6.Controls.Add(CompanyNameLabel1)
        Me.TabPage6.Controls.Add(Me.CompanyNameTextBox1)
        Me.TabPage6.Controls.Add(AddressLabel1)
        Me.TabPage6.Controls.Add(Me.AddressTextBox1)
        Me.TabPage6.Controls.Add(PhoneLabel)
        Me.TabPage6.Controls.Add(Me.PhoneTextBox)
        Me.TabPage6.Controls.Add(FaxLabel)
        Me.TabPage6.Controls.Add(Me.FaxTextBox)
        Me.TabPage6.Controls.Add(EmailLabel)
        Me.TabPage6.Controls.Add(Me.EmailTextBox)
        Me.TabPage6.Controls.Add(WebLabel)
        Me.TabPage6.Controls.Add(Me.WebTextBox)
        Me.TabPage6.Controls.Add(BankDetailsLabel)
        Me.TabPage6.Controls.Add(Me.BankDetailsTextBox)
        Me.TabPage6.Controls.Add(PaymentTermsLabel)
        Me.TabPage6.Controls.Add(Me.PaymentTermsTextBox)
        Me.TabPage6.Controls.Add(Me.Panel5)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(860, 552)
        Me.TabPage6.TabIndex = 9
        Me.TabPage6.Text = "Preferences"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(370, 400)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 23)
        Me.Button15.TabIndex = 68
        Me.Button15.Text = "&Modify"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(470, 400)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 67
        Me.Button14.Text = "&Save"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(131, 110)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(658, 16)
        Me.Label20.TabIndex = 66
        Me.Label20.Text = "This information is printed at the top of your invoice. Fill in the required fie" & _
            "lds and leave the others blank"
        '
        'CompanyNameTextBox1
        '
        Me.CompanyNameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "CompanyName", True))
        Me.CompanyNameTextBox1.Enabled = False
        Me.CompanyNameTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyNameTextBox1.Location = New System.Drawing.Point(272, 203)
        Me.CompanyNameTextBox1.Name = "CompanyNameTextBox1"
        Me.CompanyNameTextBox1.Size = New System.Drawing.Size(386, 20)
        Me.CompanyNameTextBox1.TabIndex = 47
        '
        'CompanyInfoBindingSource
        '
        Me.CompanyInfoBindingSource.DataMember = "CompanyInfo"
        Me.CompanyInfoBindingSource.DataSource = Me.CabdataDataSet
        '
        'AddressTextBox1
        '
        Me.AddressTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "Address", True))
        Me.AddressTextBox1.Enabled = False
        Me.AddressTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressTextBox1.Location = New System.Drawing.Point(272, 232)
        Me.AddressTextBox1.Name = "AddressTextBox1"
        Me.AddressTextBox1.Size = New System.Drawing.Size(386, 20)
        Me.AddressTextBox1.TabIndex = 49
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "Phone", True))
        Me.PhoneTextBox.Enabled = False
        Me.PhoneTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneTextBox.Location = New System.Drawing.Point(272, 260)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(173, 20)
        Me.PhoneTextBox.TabIndex = 51
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "Fax", True))
        Me.FaxTextBox.Enabled = False
        Me.FaxTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxTextBox.Location = New System.Drawing.Point(500, 260)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(158, 20)
        Me.FaxTextBox.TabIndex = 53
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "Email", True))
        Me.EmailTextBox.Enabled = False
        Me.EmailTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailTextBox.Location = New System.Drawing.Point(272, 288)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(173, 20)
        Me.EmailTextBox.TabIndex = 55
        '
        'WebTextBox
        '
        Me.WebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "Web", True))
        Me.WebTextBox.Enabled = False
        Me.WebTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebTextBox.Location = New System.Drawing.Point(500, 288)
        Me.WebTextBox.Name = "WebTextBox"
        Me.WebTextBox.Size = New System.Drawing.Size(158, 20)
        Me.WebTextBox.TabIndex = 57
        '
        'BankDetailsTextBox
        '
        Me.BankDetailsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "BankDetails", True))
        Me.BankDetailsTextBox.Enabled = False
        Me.BankDetailsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankDetailsTextBox.Location = New System.Drawing.Point(272, 315)
        Me.BankDetailsTextBox.Name = "BankDetailsTextBox"
        Me.BankDetailsTextBox.Size = New System.Drawing.Size(386, 20)
        Me.BankDetailsTextBox.TabIndex = 63
        '
        'PaymentTermsTextBox
        '
        Me.PaymentTermsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "PaymentTerms", True))
        Me.PaymentTermsTextBox.Enabled = False
        Me.PaymentTermsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentTermsTextBox.Location = New System.Drawing.Point(272, 347)
        Me.PaymentTermsTextBox.Multiline = True
        Me.PaymentTermsTextBox.Name = "PaymentTermsTextBox"
        Me.PaymentTermsTextBox.Size = New System.Drawing.Size(386, 20)
        Me.PaymentTermsTextBox.TabIndex = 65
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.ForestGreen
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Location = New System.Drawing.Point(7, 7)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(841, 55)
        Me.Panel5.TabIndex = 46
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.Window
        Me.Label19.Location = New System.Drawing.Point(15, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(200, 31)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Invoice header "
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CustomerID", True))
        Me.TextBox1.Location = New System.Drawing.Point(101, 24)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 1
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CompanyOrDepartment", True))
        Me.TextBox2.Location = New System.Drawing.Point(514, 49)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(215, 20)
        Me.TextBox2.TabIndex = 17
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CompanyName", True))
        Me.TextBox3.Location = New System.Drawing.Point(514, 17)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(215, 20)
        Me.TextBox3.TabIndex = 5
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ContactTitle", True))
        Me.TextBox4.Location = New System.Drawing.Point(101, 53)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 9
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ContactLastName", True))
        Me.TextBox5.Location = New System.Drawing.Point(102, 120)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(223, 20)
        Me.TextBox5.TabIndex = 15
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ContactFirstName", True))
        Me.TextBox6.Location = New System.Drawing.Point(102, 85)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(223, 20)
        Me.TextBox6.TabIndex = 13
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.Window
        Me.Label9.Location = New System.Drawing.Point(15, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(253, 31)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Customers Account"
        '
        'EmployeesTableAdapter
        '
        Me.EmployeesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CompanyInfoTableAdapter = Me.CompanyInfoTableAdapter
        Me.TableAdapterManager.CustomersTableAdapter = Me.CustomersTableAdapter
        Me.TableAdapterManager.EmployeesTableAdapter = Me.EmployeesTableAdapter
        Me.TableAdapterManager.IDTableAdapter = Nothing
        Me.TableAdapterManager.JobTableAdapter = Me.JobTableAdapter
        Me.TableAdapterManager.loginTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = CabBookings.cabdataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CompanyInfoTableAdapter
        '
        Me.CompanyInfoTableAdapter.ClearBeforeFill = True
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'JobTableAdapter
        '
        Me.JobTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(892, 611)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TalviTix Cab Booking System"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CabdataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.EmployeesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EmployeesBindingNavigator.ResumeLayout(False)
        Me.EmployeesBindingNavigator.PerformLayout()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        CType(Me.JobBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.CompanyInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
