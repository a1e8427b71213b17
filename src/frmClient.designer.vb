<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClient
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents combGender As System.Windows.Forms.ComboBox
    Public WithEvents combCountry As System.Windows.Forms.ComboBox
    Public WithEvents ImageList1 As System.Windows.Forms.ImageList
    Public WithEvents ClientNewBtn As System.Windows.Forms.ToolStripButton
    Public WithEvents ClientEditBtn As System.Windows.Forms.ToolStripButton
    Public WithEvents ClientSaveBtn As System.Windows.Forms.ToolStripButton
    Public WithEvents ClientDeleteBtn As System.Windows.Forms.ToolStripButton
    Public WithEvents ClientCancelBtn As System.Windows.Forms.ToolStripButton
    Public WithEvents Toolbar1 As System.Windows.Forms.ToolStrip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CountryLabel As System.Windows.Forms.Label
        Dim GenderLabel1 As System.Windows.Forms.Label
        Dim PostCodeLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim ClientIdLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim HeightLabel As System.Windows.Forms.Label
        Dim Phone2Label As System.Windows.Forms.Label
        Dim LastSavedDateTimeLabel As System.Windows.Forms.Label
        Dim Address1Label As System.Windows.Forms.Label
        Dim Phone1Label As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim WeightLabel As System.Windows.Forms.Label
        Dim DOBLabel As System.Windows.Forms.Label
        Dim MobileLabel As System.Windows.Forms.Label
        Dim InitialLabel As System.Windows.Forms.Label
        Dim LastMeasuredDateLabel As System.Windows.Forms.Label
        Dim UsernameLabel As System.Windows.Forms.Label
        Dim PasswordLabel As System.Windows.Forms.Label
        Dim SNameLabel As System.Windows.Forms.Label
        Dim FNameLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenlerexDataSet = New zenlerex.zenlerexDataSet()
        Me.combGender = New System.Windows.Forms.ComboBox()
        Me.combCountry = New System.Windows.Forms.ComboBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip()
        Me.ClientNewBtn = New System.Windows.Forms.ToolStripButton()
        Me.ClientEditBtn = New System.Windows.Forms.ToolStripButton()
        Me.ClientSaveBtn = New System.Windows.Forms.ToolStripButton()
        Me.ClientDeleteBtn = New System.Windows.Forms.ToolStripButton()
        Me.ClientCancelBtn = New System.Windows.Forms.ToolStripButton()
        Me.ClientDataGridView = New System.Windows.Forms.DataGridView()
        Me.ClientClientIdCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientDOBCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientGenderCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientCountryCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientTableAdapter = New zenlerex.zenlerexDataSetTableAdapters.ClientTableAdapter()
        Me.TableAdapterManager = New zenlerex.zenlerexDataSetTableAdapters.TableAdapterManager()
        Me.ClientIdTextBox = New System.Windows.Forms.TextBox()
        Me.LastSavedDateTimeDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.LastMeasuredDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.UsernameTextBox = New System.Windows.Forms.TextBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.SNameTextBox = New System.Windows.Forms.TextBox()
        Me.FNameTextBox = New System.Windows.Forms.TextBox()
        Me.InitialTextBox = New System.Windows.Forms.TextBox()
        Me.DOBDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Address1TextBox = New System.Windows.Forms.TextBox()
        Me.Address2TextBox = New System.Windows.Forms.TextBox()
        Me.Address3TextBox = New System.Windows.Forms.TextBox()
        Me.CityTextBox = New System.Windows.Forms.TextBox()
        Me.StateTextBox = New System.Windows.Forms.TextBox()
        Me.PostCodeTextBox = New System.Windows.Forms.TextBox()
        Me.Phone1TextBox = New System.Windows.Forms.TextBox()
        Me.Phone2TextBox = New System.Windows.Forms.TextBox()
        Me.MobileTextBox = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.ClientInactiveCardCheckBox = New System.Windows.Forms.CheckBox()
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Me.WeightTextBox = New System.Windows.Forms.TextBox()
        Me.HeightTextBox = New System.Windows.Forms.TextBox()
        Me.GenderTextBox = New System.Windows.Forms.TextBox()
        Me.ImageListClient = New System.Windows.Forms.ImageList(Me.components)
        Me.AgeTextBox = New System.Windows.Forms.TextBox()
        Me.ClientInactiveCardLabel = New System.Windows.Forms.Label()
        Me.AdminModeLabel = New System.Windows.Forms.Label()
        ClientIdLabel = New System.Windows.Forms.Label()
        LastSavedDateTimeLabel = New System.Windows.Forms.Label()
        LastMeasuredDateLabel = New System.Windows.Forms.Label()
        UsernameLabel = New System.Windows.Forms.Label()
        PasswordLabel = New System.Windows.Forms.Label()
        SNameLabel = New System.Windows.Forms.Label()
        FNameLabel = New System.Windows.Forms.Label()
        GenderLabel1 = New System.Windows.Forms.Label()
        InitialLabel = New System.Windows.Forms.Label()
        DOBLabel = New System.Windows.Forms.Label()
        Address1Label = New System.Windows.Forms.Label()
        CityLabel = New System.Windows.Forms.Label()
        StateLabel = New System.Windows.Forms.Label()
        PostCodeLabel = New System.Windows.Forms.Label()
        CountryLabel = New System.Windows.Forms.Label()
        Phone1Label = New System.Windows.Forms.Label()
        Phone2Label = New System.Windows.Forms.Label()
        MobileLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        WeightLabel = New System.Windows.Forms.Label()
        HeightLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Toolbar1.SuspendLayout()
        CType(Me.ClientDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClientIdLabel
        '
        ClientIdLabel.AutoSize = True
        ClientIdLabel.Location = New System.Drawing.Point(880, 87)
        ClientIdLabel.Name = "ClientIdLabel"
        ClientIdLabel.Size = New System.Drawing.Size(48, 13)
        ClientIdLabel.TabIndex = 41
        ClientIdLabel.Text = "Client Id:"
        ClientIdLabel.Visible = False
        '
        'LastSavedDateTimeLabel
        '
        LastSavedDateTimeLabel.AutoSize = True
        LastSavedDateTimeLabel.Location = New System.Drawing.Point(880, 114)
        LastSavedDateTimeLabel.Name = "LastSavedDateTimeLabel"
        LastSavedDateTimeLabel.Size = New System.Drawing.Size(116, 13)
        LastSavedDateTimeLabel.TabIndex = 43
        LastSavedDateTimeLabel.Text = "Last Saved Date Time:"
        LastSavedDateTimeLabel.Visible = False
        '
        'LastMeasuredDateLabel
        '
        LastMeasuredDateLabel.AutoSize = True
        LastMeasuredDateLabel.Location = New System.Drawing.Point(880, 140)
        LastMeasuredDateLabel.Name = "LastMeasuredDateLabel"
        LastMeasuredDateLabel.Size = New System.Drawing.Size(106, 13)
        LastMeasuredDateLabel.TabIndex = 45
        LastMeasuredDateLabel.Text = "Last Measured Date:"
        LastMeasuredDateLabel.Visible = False
        '
        'UsernameLabel
        '
        UsernameLabel.AutoSize = True
        UsernameLabel.Location = New System.Drawing.Point(880, 165)
        UsernameLabel.Name = "UsernameLabel"
        UsernameLabel.Size = New System.Drawing.Size(56, 13)
        UsernameLabel.TabIndex = 47
        UsernameLabel.Text = "username:"
        UsernameLabel.Visible = False
        '
        'PasswordLabel
        '
        PasswordLabel.AutoSize = True
        PasswordLabel.Location = New System.Drawing.Point(880, 191)
        PasswordLabel.Name = "PasswordLabel"
        PasswordLabel.Size = New System.Drawing.Size(55, 13)
        PasswordLabel.TabIndex = 49
        PasswordLabel.Text = "password:"
        PasswordLabel.Visible = False
        '
        'SNameLabel
        '
        SNameLabel.AutoSize = True
        SNameLabel.Location = New System.Drawing.Point(371, 105)
        SNameLabel.Name = "SNameLabel"
        SNameLabel.Size = New System.Drawing.Size(65, 13)
        SNameLabel.TabIndex = 51
        SNameLabel.Text = "Last Name:*"
        '
        'FNameLabel
        '
        FNameLabel.AutoSize = True
        FNameLabel.Location = New System.Drawing.Point(371, 133)
        FNameLabel.Name = "FNameLabel"
        FNameLabel.Size = New System.Drawing.Size(64, 13)
        FNameLabel.TabIndex = 53
        FNameLabel.Text = "First Name:*"
        '
        'GenderLabel1
        '
        GenderLabel1.AutoSize = True
        GenderLabel1.Location = New System.Drawing.Point(386, 211)
        GenderLabel1.Name = "GenderLabel"
        GenderLabel1.Size = New System.Drawing.Size(49, 13)
        GenderLabel1.TabIndex = 55
        GenderLabel1.Text = "Gender:*"
        '
        'InitialLabel
        '
        InitialLabel.AutoSize = True
        InitialLabel.Location = New System.Drawing.Point(667, 105)
        InitialLabel.Name = "InitialLabel"
        InitialLabel.Size = New System.Drawing.Size(34, 13)
        InitialLabel.TabIndex = 57
        InitialLabel.Text = "Initial:"
        '
        'DOBLabel
        '
        DOBLabel.AutoSize = True
        DOBLabel.Location = New System.Drawing.Point(360, 156)
        DOBLabel.Name = "DOBLabel"
        DOBLabel.Size = New System.Drawing.Size(75, 13)
        DOBLabel.TabIndex = 59
        DOBLabel.Text = "Date Of Birth:*"
        '
        'Address1Label
        '
        Address1Label.AutoSize = True
        Address1Label.Location = New System.Drawing.Point(383, 234)
        Address1Label.Name = "Address1Label"
        Address1Label.Size = New System.Drawing.Size(52, 13)
        Address1Label.TabIndex = 61
        Address1Label.Text = "Address:*"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Location = New System.Drawing.Point(408, 317)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(27, 13)
        CityLabel.TabIndex = 67
        CityLabel.Text = "City:"
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Location = New System.Drawing.Point(353, 345)
        StateLabel.Name = "StateLabel"
        StateLabel.Size = New System.Drawing.Size(82, 13)
        StateLabel.TabIndex = 69
        StateLabel.Text = "State/Province:"
        '
        'PostCodeLabel
        '
        PostCodeLabel.AutoSize = True
        PostCodeLabel.Location = New System.Drawing.Point(358, 371)
        PostCodeLabel.Name = "PostCodeLabel"
        PostCodeLabel.Size = New System.Drawing.Size(77, 13)
        PostCodeLabel.TabIndex = 71
        PostCodeLabel.Text = "ZIP/Postcode:"
        '
        'CountryLabel
        '
        CountryLabel.AutoSize = True
        CountryLabel.Location = New System.Drawing.Point(537, 368)
        CountryLabel.Name = "CountryLabel"
        CountryLabel.Size = New System.Drawing.Size(85, 13)
        CountryLabel.TabIndex = 73
        CountryLabel.Text = "Country/Region:"
        '
        'Phone1Label
        '
        Phone1Label.AutoSize = True
        Phone1Label.Location = New System.Drawing.Point(341, 394)
        Phone1Label.Name = "Phone1Label"
        Phone1Label.Size = New System.Drawing.Size(91, 13)
        Phone1Label.TabIndex = 75
        Phone1Label.Text = "Phone#1 (Home):"
        '
        'Phone2Label
        '
        Phone2Label.AutoSize = True
        Phone2Label.Location = New System.Drawing.Point(341, 423)
        Phone2Label.Name = "Phone2Label"
        Phone2Label.Size = New System.Drawing.Size(89, 13)
        Phone2Label.TabIndex = 77
        Phone2Label.Text = "Phone#2 (Work):"
        '
        'MobileLabel
        '
        MobileLabel.AutoSize = True
        MobileLabel.Location = New System.Drawing.Point(341, 454)
        MobileLabel.Name = "MobileLabel"
        MobileLabel.Size = New System.Drawing.Size(94, 13)
        MobileLabel.TabIndex = 79
        MobileLabel.Text = "Phone#3 (Mobile):"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(403, 478)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(27, 13)
        FaxLabel.TabIndex = 81
        FaxLabel.Text = "Fax:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(393, 507)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(39, 13)
        EmailLabel.TabIndex = 83
        EmailLabel.Text = "E-Mail:"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Location = New System.Drawing.Point(392, 536)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(38, 13)
        NotesLabel.TabIndex = 87
        NotesLabel.Text = "Notes:"
        '
        'WeightLabel
        '
        WeightLabel.AutoSize = True
        WeightLabel.Location = New System.Drawing.Point(625, 206)
        WeightLabel.Name = "WeightLabel"
        WeightLabel.Size = New System.Drawing.Size(96, 13)
        WeightLabel.TabIndex = 89
        WeightLabel.Text = "Initial Weight (kg):*"
        '
        'HeightLabel
        '
        HeightLabel.AutoSize = True
        HeightLabel.Location = New System.Drawing.Point(626, 181)
        HeightLabel.Name = "HeightLabel"
        HeightLabel.Size = New System.Drawing.Size(95, 13)
        HeightLabel.TabIndex = 91
        HeightLabel.Text = "Initial Height (cm):*"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(881, 218)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(74, 13)
        Label1.TabIndex = 94
        Label1.Text = "Gender Index:"
        Label1.Visible = False
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(692, 157)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(29, 13)
        Label2.TabIndex = 96
        Label2.Text = "Age:"
        '
        'ClientBindingSource
        '
        Me.ClientBindingSource.DataMember = "Client"
        Me.ClientBindingSource.DataSource = Me.ZenlerexDataSet
        '
        'ZenlerexDataSet
        '
        Me.ZenlerexDataSet.DataSetName = "zenlerexDataSet"
        Me.ZenlerexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'combGender
        '
        Me.combGender.BackColor = System.Drawing.SystemColors.Window
        Me.combGender.Cursor = System.Windows.Forms.Cursors.Default
        Me.combGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combGender.ForeColor = System.Drawing.SystemColors.WindowText
        Me.combGender.Items.AddRange(New Object() {"Male", "Female"})
        Me.combGender.Location = New System.Drawing.Point(442, 206)
        Me.combGender.Name = "combGender"
        Me.combGender.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.combGender.Size = New System.Drawing.Size(82, 21)
        Me.combGender.TabIndex = 7
        '
        'combCountry
        '
        Me.combCountry.BackColor = System.Drawing.SystemColors.Window
        Me.combCountry.Cursor = System.Windows.Forms.Cursors.Default
        Me.combCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combCountry.ForeColor = System.Drawing.SystemColors.WindowText
        Me.combCountry.Items.AddRange(New Object() {"Afghanistan", "Albania", "Algeria", "American Samoa", "Andorra", "Angola", "Anguilla", "Antarctica", "Antigua and Barbuda", "Argentina", "Armenia", "Arctic Ocean", "Aruba", "Ashmore and Cartier Islands", "Atlantic Ocean", "Australia", "Austria", "Azerbaijan", "Bahamas", "Bahrain", "Baker Island", "Bangladesh", "Barbados", "Bassas da India", "Belarus", "Belgium", "Belize", "Benin", "Bermuda", "Bhutan", "Bolivia", "Bosnia and Herzegovina", "Botswana", "Bouvet Island", "Brazil", "British Virgin Islands", "Brunei", "Bulgaria", "Burkina Faso", "Burundi", "Cambodia", "Cameroon", "Canada", "Cape Verde", "Cayman Islands", "Central African Republic", "Chad", "Chile", "China", "Christmas Island", "Clipperton Island", "Cocos Islands", "Colombia", "Comoros", "Cook Islands", "Coral Sea Islands", "Costa Rica", "Cote d'Ivoire", "Croatia", "Cuba", "Cyprus", "Czech Republic", "Denmark", "Democratic Republic of the Congo", "Djibouti", "Dominica", "Dominican Republic", "East Timor", "Ecuador", "Egypt", "El Salvador", "Equatorial Guinea", "Eritrea", "Estonia", "Ethiopia", "Europa Island", "Falkland Islands (Islas Malvinas)", "Faroe Islands", "Fiji", "Finland", "France", "French Guiana", "French Polynesia", "French Southern and Antarctic Lands", "Gabon", "Gambia", "Gaza Strip", "Georgia", "Germany", "Ghana", "Gibraltar", "Glorioso Islands", "Greece", "Greenland", "Grenada", "Guadeloupe", "Guam", "Guatemala", "Guernsey", "Guinea", "Guinea-Bissau", "Guyana", "Haiti", "Heard Island and McDonald Islands", "Honduras", "Hong Kong", "Howland Island", "Hungary", "Iceland", "India", "Indian Ocean", "Indonesia", "Iran", "Iraq", "Ireland", "Isle of Man", "Israel", "Italy", "Jamaica", "Jan Mayen", "Japan", "Jarvis Island", "Jersey", "Johnston Atoll", "Jordan", "Juan de Nova Island", "Kazakhstan", "Kenya", "Kingman Reef", "Kiribati", "Kerguelen Archipelago ", "Kuwait", "Kyrgyzstan", "Laos", "Latvia", "Lebanon", "Lesotho", "Liberia", "Libya", "Liechtenstein", "Lithuania", "Luxembourg", "Macau", "Macedonia", "Madagascar", "Malawi", "Malaysia", "Maldives", "Mali", "Malta", "Marshall Islands", "Martinique", "Mauritania", "Mauritius", "Mayotte", "Mexico", "Micronesia", "Midway Islands", "Moldova", "Monaco", "Mongolia", "Montserrat", "Morocco", "Mozambique", "Myanmar", "Namibia", "Nauru", "Navassa Island", "Nepal", "Netherlands", "Netherlands Antilles", "New Caledonia", "New Zealand", "Nicaragua", "Niger", "Nigeria", "Niue", "Norfolk Island", "North Korea", "Northern Mariana Islands", "Norway", "Oman", "Pacific Ocean", "Pakistan", "Palau", "Palmyra Atoll", "Panama", "Papua New Guinea", "Paracel Islands", "Paraguay", "Peru", "Philippines", "Pitcairn Islands", "Poland", "Portugal", "Puerto Rico", "Qatar", "Reunion", "Republic of the Congo", "Romania", "Russia", "Rwanda", "Saint Helena", "Saint Kitts and Nevis", "Saint Lucia", "Saint Pierre and Miquelon", "Saint Vincent and the Grenadines", "Samoa", "San Marino", "Sao Tome and Principe", "Saudi Arabia", "Senegal", "Serbia and Montenegro", "Seychelles", "Sierra Leone", "Singapore", "Slovakia", "Slovenia", "Solomon Islands", "Somalia", "South Africa", "South Georgia and the South Sandwich Islands", "South Korea", "Spain", "Spratly Islands", "Sri Lanka", "Sudan", "Suriname", "Svalbard", "Swaziland", "Sweden", "Switzerland", "Syria", "Taiwan", "Tajikistan", "Tanzania", "Thailand", "Togo", "Tokelau", "Tonga", "Trinidad and Tobago", "Tromelin Island", "Tunisia", "Turkey", "Turkmenistan", "Turks and Caicos Islands", "Tuvalu", "Uganda", "Ukraine", "United Arab Emirates", "United Kingdom", "USA", "Uruguay", "Uzbekistan", "Vanuatu", "Venezuela", "Viet Nam", "Virgin Islands", "Wake Island", "Wallis and Futuna", "West Bank", "Western Sahara", "Yemen", "Yugoslavia", "Zambia", "Zimbabwe"})
        Me.combCountry.Location = New System.Drawing.Point(628, 365)
        Me.combCountry.Name = "combCountry"
        Me.combCountry.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.combCountry.Size = New System.Drawing.Size(170, 21)
        Me.combCountry.TabIndex = 15
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageList1.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        'Toolbar1
        '
        Me.Toolbar1.ImageList = Me.ImageList1
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClientNewBtn, Me.ClientEditBtn, Me.ClientSaveBtn, Me.ClientDeleteBtn, Me.ClientCancelBtn})
        Me.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.Size = New System.Drawing.Size(823, 56)
        Me.Toolbar1.TabIndex = 0
        '
        'ClientNewBtn
        '
        Me.ClientNewBtn.AutoSize = False
        Me.ClientNewBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ClientNewBtn.Name = "ClientNewBtn"
        Me.ClientNewBtn.Size = New System.Drawing.Size(40, 53)
        Me.ClientNewBtn.Text = "New"
        Me.ClientNewBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ClientEditBtn
        '
        Me.ClientEditBtn.AutoSize = False
        Me.ClientEditBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ClientEditBtn.Name = "ClientEditBtn"
        Me.ClientEditBtn.Size = New System.Drawing.Size(40, 53)
        Me.ClientEditBtn.Text = "Edit"
        Me.ClientEditBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ClientSaveBtn
        '
        Me.ClientSaveBtn.AutoSize = False
        Me.ClientSaveBtn.Enabled = False
        Me.ClientSaveBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ClientSaveBtn.Name = "ClientSaveBtn"
        Me.ClientSaveBtn.Size = New System.Drawing.Size(40, 53)
        Me.ClientSaveBtn.Text = "Save"
        Me.ClientSaveBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ClientDeleteBtn
        '
        Me.ClientDeleteBtn.AutoSize = False
        Me.ClientDeleteBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ClientDeleteBtn.Name = "ClientDeleteBtn"
        Me.ClientDeleteBtn.Size = New System.Drawing.Size(40, 53)
        Me.ClientDeleteBtn.Text = "Delete"
        Me.ClientDeleteBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ClientDeleteBtn.Visible = False
        '
        'ClientCancelBtn
        '
        Me.ClientCancelBtn.AutoSize = False
        Me.ClientCancelBtn.Enabled = False
        Me.ClientCancelBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ClientCancelBtn.Name = "ClientCancelBtn"
        Me.ClientCancelBtn.Size = New System.Drawing.Size(40, 53)
        Me.ClientCancelBtn.Text = "Cancel"
        Me.ClientCancelBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ClientDataGridView
        '
        Me.ClientDataGridView.AllowUserToAddRows = False
        Me.ClientDataGridView.AllowUserToDeleteRows = False
        Me.ClientDataGridView.AutoGenerateColumns = False
        Me.ClientDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ClientDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClientClientIdCol, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.ClientDOBCol, Me.ClientGenderCol, Me.ClientCountryCol})
        Me.ClientDataGridView.DataSource = Me.ClientBindingSource
        Me.ClientDataGridView.Location = New System.Drawing.Point(0, 84)
        Me.ClientDataGridView.MultiSelect = False
        Me.ClientDataGridView.Name = "ClientDataGridView"
        Me.ClientDataGridView.ReadOnly = True
        Me.ClientDataGridView.RowHeadersVisible = False
        Me.ClientDataGridView.RowHeadersWidth = 21
        Me.ClientDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ClientDataGridView.Size = New System.Drawing.Size(300, 410)
        Me.ClientDataGridView.TabIndex = 41
        '
        'ClientClientIdCol
        '
        Me.ClientClientIdCol.DataPropertyName = "ClientId"
        Me.ClientClientIdCol.HeaderText = "ClientID"
        Me.ClientClientIdCol.Name = "ClientClientIdCol"
        Me.ClientClientIdCol.ReadOnly = True
        Me.ClientClientIdCol.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SName"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Surname"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "FName"
        Me.DataGridViewTextBoxColumn7.HeaderText = "First Name"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'ClientDOBCol
        '
        Me.ClientDOBCol.DataPropertyName = "DOB"
        Me.ClientDOBCol.HeaderText = "DOB"
        Me.ClientDOBCol.Name = "ClientDOBCol"
        Me.ClientDOBCol.ReadOnly = True
        '
        'ClientGenderCol
        '
        Me.ClientGenderCol.DataPropertyName = "Gender"
        Me.ClientGenderCol.HeaderText = "Gender"
        Me.ClientGenderCol.Name = "ClientGenderCol"
        Me.ClientGenderCol.ReadOnly = True
        Me.ClientGenderCol.Visible = False
        '
        'ClientCountryCol
        '
        Me.ClientCountryCol.DataPropertyName = "Country"
        Me.ClientCountryCol.HeaderText = "Country"
        Me.ClientCountryCol.Name = "ClientCountryCol"
        Me.ClientCountryCol.ReadOnly = True
        Me.ClientCountryCol.Visible = False
        '
        'ClientTableAdapter
        '
        Me.ClientTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientTableAdapter = Me.ClientTableAdapter
        Me.TableAdapterManager.CompanyInfoTableAdapter = Nothing
        Me.TableAdapterManager.ZenleRexMeasurementsTableAdapter = Nothing
        Me.TableAdapterManager.PasswordsTableAdapter = Nothing
        Me.TableAdapterManager.TestTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = zenlerex.zenlerexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ClientIdTextBox
        '
        Me.ClientIdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "ClientId", True))
        Me.ClientIdTextBox.Location = New System.Drawing.Point(1002, 84)
        Me.ClientIdTextBox.Name = "ClientIdTextBox"
        Me.ClientIdTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ClientIdTextBox.TabIndex = 42
        '
        'LastSavedDateTimeDateTimePicker
        '
        Me.LastSavedDateTimeDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "LastSavedDateTime", True))
        Me.LastSavedDateTimeDateTimePicker.Location = New System.Drawing.Point(1002, 110)
        Me.LastSavedDateTimeDateTimePicker.Name = "LastSavedDateTimeDateTimePicker"
        Me.LastSavedDateTimeDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.LastSavedDateTimeDateTimePicker.TabIndex = 44
        Me.LastSavedDateTimeDateTimePicker.Visible = False
        '
        'LastMeasuredDateDateTimePicker
        '
        Me.LastMeasuredDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "LastMeasuredDate", True))
        Me.LastMeasuredDateDateTimePicker.Location = New System.Drawing.Point(1002, 136)
        Me.LastMeasuredDateDateTimePicker.Name = "LastMeasuredDateDateTimePicker"
        Me.LastMeasuredDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.LastMeasuredDateDateTimePicker.TabIndex = 46
        Me.LastMeasuredDateDateTimePicker.Visible = False
        '
        'UsernameTextBox
        '
        Me.UsernameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "username", True))
        Me.UsernameTextBox.Location = New System.Drawing.Point(1002, 162)
        Me.UsernameTextBox.Name = "UsernameTextBox"
        Me.UsernameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.UsernameTextBox.TabIndex = 48
        Me.UsernameTextBox.Visible = False
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "password", True))
        Me.PasswordTextBox.Location = New System.Drawing.Point(1002, 188)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PasswordTextBox.TabIndex = 50
        Me.PasswordTextBox.Visible = False
        '
        'SNameTextBox
        '
        Me.SNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "SName", True))
        Me.SNameTextBox.Location = New System.Drawing.Point(443, 102)
        Me.SNameTextBox.Name = "SNameTextBox"
        Me.SNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SNameTextBox.TabIndex = 52
        '
        'FNameTextBox
        '
        Me.FNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "FName", True))
        Me.FNameTextBox.Location = New System.Drawing.Point(443, 130)
        Me.FNameTextBox.Name = "FNameTextBox"
        Me.FNameTextBox.Size = New System.Drawing.Size(355, 20)
        Me.FNameTextBox.TabIndex = 54
        '
        'InitialTextBox
        '
        Me.InitialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Initial", True))
        Me.InitialTextBox.Location = New System.Drawing.Point(707, 102)
        Me.InitialTextBox.Name = "InitialTextBox"
        Me.InitialTextBox.Size = New System.Drawing.Size(91, 20)
        Me.InitialTextBox.TabIndex = 58
        '
        'DOBDateTimePicker
        '
        Me.DOBDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "DOB", True))
        Me.DOBDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DOBDateTimePicker.Location = New System.Drawing.Point(442, 154)
        Me.DOBDateTimePicker.Name = "DOBDateTimePicker"
        Me.DOBDateTimePicker.Size = New System.Drawing.Size(134, 20)
        Me.DOBDateTimePicker.TabIndex = 60
        '
        'Address1TextBox
        '
        Me.Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Address1", True))
        Me.Address1TextBox.Location = New System.Drawing.Point(443, 231)
        Me.Address1TextBox.Name = "Address1TextBox"
        Me.Address1TextBox.Size = New System.Drawing.Size(355, 20)
        Me.Address1TextBox.TabIndex = 62
        '
        'Address2TextBox
        '
        Me.Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Address2", True))
        Me.Address2TextBox.Location = New System.Drawing.Point(442, 260)
        Me.Address2TextBox.Name = "Address2TextBox"
        Me.Address2TextBox.Size = New System.Drawing.Size(355, 20)
        Me.Address2TextBox.TabIndex = 64
        '
        'Address3TextBox
        '
        Me.Address3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Address3", True))
        Me.Address3TextBox.Location = New System.Drawing.Point(442, 288)
        Me.Address3TextBox.Name = "Address3TextBox"
        Me.Address3TextBox.Size = New System.Drawing.Size(355, 20)
        Me.Address3TextBox.TabIndex = 66
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "City", True))
        Me.CityTextBox.Location = New System.Drawing.Point(443, 314)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(355, 20)
        Me.CityTextBox.TabIndex = 68
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "State", True))
        Me.StateTextBox.Location = New System.Drawing.Point(442, 342)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(355, 20)
        Me.StateTextBox.TabIndex = 70
        '
        'PostCodeTextBox
        '
        Me.PostCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "PostCode", True))
        Me.PostCodeTextBox.Location = New System.Drawing.Point(443, 368)
        Me.PostCodeTextBox.Name = "PostCodeTextBox"
        Me.PostCodeTextBox.Size = New System.Drawing.Size(81, 20)
        Me.PostCodeTextBox.TabIndex = 72
        '
        'Phone1TextBox
        '
        Me.Phone1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Phone1", True))
        Me.Phone1TextBox.Location = New System.Drawing.Point(442, 391)
        Me.Phone1TextBox.Name = "Phone1TextBox"
        Me.Phone1TextBox.Size = New System.Drawing.Size(355, 20)
        Me.Phone1TextBox.TabIndex = 76
        '
        'Phone2TextBox
        '
        Me.Phone2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Phone2", True))
        Me.Phone2TextBox.Location = New System.Drawing.Point(442, 420)
        Me.Phone2TextBox.Name = "Phone2TextBox"
        Me.Phone2TextBox.Size = New System.Drawing.Size(355, 20)
        Me.Phone2TextBox.TabIndex = 78
        '
        'MobileTextBox
        '
        Me.MobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Mobile", True))
        Me.MobileTextBox.Location = New System.Drawing.Point(442, 451)
        Me.MobileTextBox.Name = "MobileTextBox"
        Me.MobileTextBox.Size = New System.Drawing.Size(355, 20)
        Me.MobileTextBox.TabIndex = 80
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(442, 475)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(355, 20)
        Me.FaxTextBox.TabIndex = 82
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(443, 504)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(354, 20)
        Me.EmailTextBox.TabIndex = 84
        '
        'ClientInactiveCardCheckBox
        '
        Me.ClientInactiveCardCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ClientBindingSource, "InActiveCard", True))
        Me.ClientInactiveCardCheckBox.Location = New System.Drawing.Point(443, 178)
        Me.ClientInactiveCardCheckBox.Name = "ClientInactiveCardCheckBox"
        Me.ClientInactiveCardCheckBox.Size = New System.Drawing.Size(49, 24)
        Me.ClientInactiveCardCheckBox.TabIndex = 86
        Me.ClientInactiveCardCheckBox.UseVisualStyleBackColor = True
        Me.ClientInactiveCardCheckBox.Visible = False
        '
        'NotesTextBox
        '
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Notes", True))
        Me.NotesTextBox.Location = New System.Drawing.Point(442, 533)
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Size = New System.Drawing.Size(355, 20)
        Me.NotesTextBox.TabIndex = 88
        '
        'WeightTextBox
        '
        Me.WeightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Weight", True))
        Me.WeightTextBox.Location = New System.Drawing.Point(730, 203)
        Me.WeightTextBox.Name = "WeightTextBox"
        Me.WeightTextBox.Size = New System.Drawing.Size(68, 20)
        Me.WeightTextBox.TabIndex = 90
        '
        'HeightTextBox
        '
        Me.HeightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Height", True))
        Me.HeightTextBox.Location = New System.Drawing.Point(730, 178)
        Me.HeightTextBox.Name = "HeightTextBox"
        Me.HeightTextBox.Size = New System.Drawing.Size(68, 20)
        Me.HeightTextBox.TabIndex = 92
        '
        'GenderTextBox
        '
        Me.GenderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Gender", True))
        Me.GenderTextBox.Location = New System.Drawing.Point(1002, 214)
        Me.GenderTextBox.Name = "GenderTextBox"
        Me.GenderTextBox.Size = New System.Drawing.Size(200, 20)
        Me.GenderTextBox.TabIndex = 93
        Me.GenderTextBox.Visible = False
        '
        'ImageListClient
        '
        Me.ImageListClient.ImageStream = CType(resources.GetObject("ImageListClient.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListClient.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ImageListClient.Images.SetKeyName(0, "")
        Me.ImageListClient.Images.SetKeyName(1, "")
        Me.ImageListClient.Images.SetKeyName(2, "")
        Me.ImageListClient.Images.SetKeyName(3, "")
        Me.ImageListClient.Images.SetKeyName(4, "")
        '
        'AgeTextBox
        '
        Me.AgeTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.AgeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AgeTextBox.CausesValidation = False
        Me.AgeTextBox.Cursor = System.Windows.Forms.Cursors.No
        Me.AgeTextBox.Enabled = False
        Me.AgeTextBox.Location = New System.Drawing.Point(728, 157)
        Me.AgeTextBox.Name = "AgeTextBox"
        Me.AgeTextBox.ReadOnly = True
        Me.AgeTextBox.Size = New System.Drawing.Size(70, 13)
        Me.AgeTextBox.TabIndex = 95
        '
        'ClientInactiveCardLabel
        '
        Me.ClientInactiveCardLabel.AutoSize = True
        Me.ClientInactiveCardLabel.Location = New System.Drawing.Point(359, 183)
        Me.ClientInactiveCardLabel.Name = "ClientInactiveCardLabel"
        Me.ClientInactiveCardLabel.Size = New System.Drawing.Size(73, 13)
        Me.ClientInactiveCardLabel.TabIndex = 97
        Me.ClientInactiveCardLabel.Text = "Inactive Card:"
        Me.ClientInactiveCardLabel.Visible = False
        '
        'AdminModeLabel
        '
        Me.AdminModeLabel.AutoSize = True
        Me.AdminModeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdminModeLabel.ForeColor = System.Drawing.Color.Red
        Me.AdminModeLabel.Location = New System.Drawing.Point(82, 56)
        Me.AdminModeLabel.Name = "AdminModeLabel"
        Me.AdminModeLabel.Size = New System.Drawing.Size(119, 24)
        Me.AdminModeLabel.TabIndex = 98
        Me.AdminModeLabel.Text = "Admin Mode"
        Me.AdminModeLabel.Visible = False
        '
        'frmClient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(823, 1044)
        Me.ControlBox = False
        Me.Controls.Add(Me.AdminModeLabel)
        Me.Controls.Add(Me.ClientInactiveCardLabel)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.AgeTextBox)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.GenderTextBox)
        Me.Controls.Add(ClientIdLabel)
        Me.Controls.Add(Me.ClientIdTextBox)
        Me.Controls.Add(LastSavedDateTimeLabel)
        Me.Controls.Add(Me.LastSavedDateTimeDateTimePicker)
        Me.Controls.Add(LastMeasuredDateLabel)
        Me.Controls.Add(Me.LastMeasuredDateDateTimePicker)
        Me.Controls.Add(UsernameLabel)
        Me.Controls.Add(Me.UsernameTextBox)
        Me.Controls.Add(PasswordLabel)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(SNameLabel)
        Me.Controls.Add(Me.SNameTextBox)
        Me.Controls.Add(FNameLabel)
        Me.Controls.Add(Me.FNameTextBox)
        Me.Controls.Add(GenderLabel1)
        Me.Controls.Add(InitialLabel)
        Me.Controls.Add(Me.InitialTextBox)
        Me.Controls.Add(DOBLabel)
        Me.Controls.Add(Me.DOBDateTimePicker)
        Me.Controls.Add(Address1Label)
        Me.Controls.Add(Me.Address1TextBox)
        Me.Controls.Add(Me.Address2TextBox)
        Me.Controls.Add(Me.Address3TextBox)
        Me.Controls.Add(CityLabel)
        Me.Controls.Add(Me.CityTextBox)
        Me.Controls.Add(StateLabel)
        Me.Controls.Add(Me.StateTextBox)
        Me.Controls.Add(PostCodeLabel)
        Me.Controls.Add(Me.PostCodeTextBox)
        Me.Controls.Add(CountryLabel)
        Me.Controls.Add(Phone1Label)
        Me.Controls.Add(Me.Phone1TextBox)
        Me.Controls.Add(Phone2Label)
        Me.Controls.Add(Me.Phone2TextBox)
        Me.Controls.Add(MobileLabel)
        Me.Controls.Add(Me.MobileTextBox)
        Me.Controls.Add(FaxLabel)
        Me.Controls.Add(Me.FaxTextBox)
        Me.Controls.Add(EmailLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(Me.ClientInactiveCardCheckBox)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.NotesTextBox)
        Me.Controls.Add(WeightLabel)
        Me.Controls.Add(Me.WeightTextBox)
        Me.Controls.Add(HeightLabel)
        Me.Controls.Add(Me.HeightTextBox)
        Me.Controls.Add(Me.ClientDataGridView)
        Me.Controls.Add(Me.combGender)
        Me.Controls.Add(Me.combCountry)
        Me.Controls.Add(Me.Toolbar1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(-8, -23)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClient"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Client"
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        CType(Me.ClientDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ZenlerexDataSet As zenlerex.zenlerexDataSet
    Friend WithEvents ClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientTableAdapter As zenlerex.zenlerexDataSetTableAdapters.ClientTableAdapter
    Friend WithEvents TableAdapterManager As zenlerex.zenlerexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ClientDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ClientIdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LastSavedDateTimeDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents LastMeasuredDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents UsernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InitialTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DOBDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Address1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PostCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Phone1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Phone2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents MobileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClientInactiveCardCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GenderTextBox As System.Windows.Forms.TextBox
    Public WithEvents ImageListClient As System.Windows.Forms.ImageList
    Friend WithEvents ClientClientIdCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientDOBCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientGenderCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientCountryCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AgeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClientInactiveCardLabel As System.Windows.Forms.Label
    Friend WithEvents AdminModeLabel As System.Windows.Forms.Label
End Class
