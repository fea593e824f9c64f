Partial Class ProviderEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderEdit))
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtFirstName = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtLastName = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtPhone1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtPhone2 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox5 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtProviderId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwTextBox1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox2 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel7 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox3 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel8 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox4 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel9 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox6 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel10 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel11 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox7 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel12 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen5 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwLabel13 = New Melralin.Solutions.swWindowControls.swLabel
        Me.ipSignature = New melralin.solutions.inkcontrols.swInkPicture
        Me.pbClearSignature = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.SwTextBox8 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel14 = New Melralin.Solutions.swWindowControls.swLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.SwTextBox9 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel15 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel16 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel17 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox10 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel18 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox4 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.txtRcopiaId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.lblRcopiaId = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtRcopiaPassword = New Melralin.Solutions.swWindowControls.swTextBox
        Me.lblRcopiaPassword = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbStatus = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel29 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox13 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel21 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbStage = New Melralin.Solutions.swWindowControls.swComboBox
        Me.lblMuStage = New Melralin.Solutions.swWindowControls.swLabel
        Me.TabControl1 = New Melralin.Solutions.swWindowControls.swTabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.cbAddedToPhysiotec = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbMainProvider = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.txtSeqNo = New Melralin.Solutions.swWindowControls.swTextBox
        Me.tabPageGoogleSync = New System.Windows.Forms.TabPage
        Me.btnConfigGoogleSync = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.txtEmail = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel19 = New Melralin.Solutions.swWindowControls.swLabel
        Me.TabPageBilling = New System.Windows.Forms.TabPage
        Me.SwTextBox15 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel28 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox14 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel27 = New Melralin.Solutions.swWindowControls.swLabel
        Me.pbRemove = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pbEdit = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pbNew = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.lvOverrideOptions = New Melralin.Solutions.swWindowControls.swListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.SwLabel20 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox11 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtTaxonomyCode = New Melralin.Solutions.swWindowControls.swTextBox
        Me.lblTaxonomyCode = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtSSN = New Melralin.Solutions.swWindowControls.swTextBox
        Me.lblSSN = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel22 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox12 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.SwCheckBox2 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel24 = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblState = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtZip = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwCheckBox1 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.txtAddress1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.cmbState = New Melralin.Solutions.swWindowControls.swComboBox
        Me.lblZip = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel25 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtCity = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel26 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtAddress2 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.TabPageWorkDays = New System.Windows.Forms.TabPage
        Me.SwLabel23 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cbMonday = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTuesday = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbWednesday = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbThursday = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbFriday = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSaturday = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSunday = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cmbMondayStartTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbMondayBreakStartTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbTuesdayStartTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbTuesdayBreakStartTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbWednesdayStartTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbWednesdayBreakStartTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbThursdayStartTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbThursdayBreakStartTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbFridayStartTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbFridayBreakStartTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbSaturdayStartTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbSaturdayBreakStartTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbSundayStartTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbSundayBreakStartTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.Label2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.Label3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbMondayBreakEndTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbMondayEndTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbTuesdayBreakEndTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbTuesdayEndTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbWednesdayBreakEndTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbWednesdayEndTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbThursdayBreakEndTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbThursdayEndTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbFridayBreakEndTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbFridayEndTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbSaturdayBreakEndTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbSaturdayEndTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbSundayBreakEndTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbSundayEndTime = New Melralin.Solutions.swWindowControls.swComboBox
        Me.Label7 = New Melralin.Solutions.swWindowControls.swLabel
        Me.Label6 = New Melralin.Solutions.swWindowControls.swLabel
        Me.btnPhysiotec = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.SwButtonGeneric1 = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ipSignature, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.tabPageGoogleSync.SuspendLayout()
        Me.TabPageBilling.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabPageWorkDays.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.btnPhysiotec)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 604)
        Me.pnlStandard.TabIndex = 19
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnPhysiotec, 0)
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(6, 3)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 0
        Me.SwLabel1.Text = "First Name:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(6, 32)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel2.TabIndex = 4
        Me.SwLabel2.Text = "Last Name:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(6, 60)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel3.TabIndex = 6
        Me.SwLabel3.Text = "Phone 1:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(254, 60)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(72, 23)
        Me.SwLabel4.TabIndex = 8
        Me.SwLabel4.Text = "Phone 2:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'txtFirstName
        '
        Me.txtFirstName.EnableSpellChecking = False
        Me.txtFirstName.Location = New System.Drawing.Point(110, 3)
        Me.txtFirstName.MaxLength = 30
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(304, 24)
        Me.txtFirstName.TabIndex = 1
        Me.txtFirstName.Z_Val_FieldReference = Nothing
        Me.txtFirstName.Z_Val_MaskEdit = ""
        Me.txtFirstName.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtFirstName.Z_Val_Required = False
        Me.txtFirstName.Z_Val_ShowErrorIcon = False
        Me.txtFirstName.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtFirstName.Z_Val_ValidText = Nothing
        Me.txtFirstName.ZColumnName = "first_name"
        Me.txtFirstName.ZControlId = 0
        Me.txtFirstName.ZDataType = Nothing
        Me.txtFirstName.ZIsKey = False
        Me.txtFirstName.ZNotesMiscKey = False
        Me.txtFirstName.ZScreenPartId = 0
        Me.txtFirstName.ZTableName = Nothing
        '
        'txtLastName
        '
        Me.txtLastName.EnableSpellChecking = False
        Me.txtLastName.Location = New System.Drawing.Point(110, 32)
        Me.txtLastName.MaxLength = 30
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(304, 24)
        Me.txtLastName.TabIndex = 5
        Me.txtLastName.Z_Val_FieldReference = Nothing
        Me.txtLastName.Z_Val_MaskEdit = ""
        Me.txtLastName.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtLastName.Z_Val_Required = False
        Me.txtLastName.Z_Val_ShowErrorIcon = False
        Me.txtLastName.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtLastName.Z_Val_ValidText = Nothing
        Me.txtLastName.ZColumnName = "last_name"
        Me.txtLastName.ZControlId = 0
        Me.txtLastName.ZDataType = Nothing
        Me.txtLastName.ZIsKey = False
        Me.txtLastName.ZNotesMiscKey = False
        Me.txtLastName.ZScreenPartId = 0
        Me.txtLastName.ZTableName = Nothing
        '
        'txtPhone1
        '
        Me.txtPhone1.EnableSpellChecking = False
        Me.txtPhone1.Location = New System.Drawing.Point(110, 60)
        Me.txtPhone1.MaxLength = 30
        Me.txtPhone1.Name = "txtPhone1"
        Me.txtPhone1.Size = New System.Drawing.Size(136, 24)
        Me.txtPhone1.TabIndex = 7
        Me.txtPhone1.Text = "(___) ___-____"
        Me.txtPhone1.Z_Val_FieldReference = Nothing
        Me.txtPhone1.Z_Val_MaskEdit = "(###) ###-####"
        Me.txtPhone1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPhone1.Z_Val_Required = False
        Me.txtPhone1.Z_Val_ShowErrorIcon = False
        Me.txtPhone1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.PhoneNumber
        Me.txtPhone1.Z_Val_ValidText = Nothing
        Me.txtPhone1.ZColumnName = "phone1"
        Me.txtPhone1.ZControlId = 0
        Me.txtPhone1.ZDataType = Nothing
        Me.txtPhone1.ZIsKey = False
        Me.txtPhone1.ZNotesMiscKey = False
        Me.txtPhone1.ZScreenPartId = 0
        Me.txtPhone1.ZTableName = Nothing
        '
        'txtPhone2
        '
        Me.txtPhone2.EnableSpellChecking = False
        Me.txtPhone2.Location = New System.Drawing.Point(326, 60)
        Me.txtPhone2.MaxLength = 30
        Me.txtPhone2.Name = "txtPhone2"
        Me.txtPhone2.Size = New System.Drawing.Size(136, 24)
        Me.txtPhone2.TabIndex = 9
        Me.txtPhone2.Text = "(___) ___-____"
        Me.txtPhone2.Z_Val_FieldReference = Nothing
        Me.txtPhone2.Z_Val_MaskEdit = "(###) ###-####"
        Me.txtPhone2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPhone2.Z_Val_Required = False
        Me.txtPhone2.Z_Val_ShowErrorIcon = False
        Me.txtPhone2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.PhoneNumber
        Me.txtPhone2.Z_Val_ValidText = Nothing
        Me.txtPhone2.ZColumnName = "phone2"
        Me.txtPhone2.ZControlId = 0
        Me.txtPhone2.ZDataType = Nothing
        Me.txtPhone2.ZIsKey = False
        Me.txtPhone2.ZNotesMiscKey = False
        Me.txtPhone2.ZScreenPartId = 0
        Me.txtPhone2.ZTableName = Nothing
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Location = New System.Drawing.Point(6, 177)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel5.TabIndex = 20
        Me.SwLabel5.Text = "Misc:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'SwTextBox5
        '
        Me.SwTextBox5.EnableSpellChecking = False
        Me.SwTextBox5.Location = New System.Drawing.Point(110, 177)
        Me.SwTextBox5.MaxLength = 200
        Me.SwTextBox5.Multiline = True
        Me.SwTextBox5.Name = "SwTextBox5"
        Me.SwTextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox5.Size = New System.Drawing.Size(304, 56)
        Me.SwTextBox5.TabIndex = 21
        Me.SwTextBox5.Z_Val_FieldReference = Nothing
        Me.SwTextBox5.Z_Val_MaskEdit = ""
        Me.SwTextBox5.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox5.Z_Val_Required = False
        Me.SwTextBox5.Z_Val_ShowErrorIcon = False
        Me.SwTextBox5.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox5.Z_Val_ValidText = Nothing
        Me.SwTextBox5.ZColumnName = "misc"
        Me.SwTextBox5.ZControlId = 0
        Me.SwTextBox5.ZDataType = Nothing
        Me.SwTextBox5.ZIsKey = False
        Me.SwTextBox5.ZNotesMiscKey = False
        Me.SwTextBox5.ZScreenPartId = 0
        Me.SwTextBox5.ZTableName = Nothing
        '
        'txtProviderId
        '
        Me.txtProviderId.EnableSpellChecking = False
        Me.txtProviderId.Location = New System.Drawing.Point(14, 209)
        Me.txtProviderId.MaxLength = 14
        Me.txtProviderId.Name = "txtProviderId"
        Me.txtProviderId.Size = New System.Drawing.Size(59, 24)
        Me.txtProviderId.TabIndex = 22
        Me.txtProviderId.Visible = False
        Me.txtProviderId.Z_Val_FieldReference = Nothing
        Me.txtProviderId.Z_Val_MaskEdit = ""
        Me.txtProviderId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtProviderId.Z_Val_Required = False
        Me.txtProviderId.Z_Val_ShowErrorIcon = False
        Me.txtProviderId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtProviderId.Z_Val_ValidText = Nothing
        Me.txtProviderId.ZColumnName = "provider_id"
        Me.txtProviderId.ZControlId = 0
        Me.txtProviderId.ZDataType = "Number"
        Me.txtProviderId.ZIsKey = True
        Me.txtProviderId.ZNotesMiscKey = False
        Me.txtProviderId.ZScreenPartId = 0
        Me.txtProviderId.ZTableName = Nothing
        '
        'SwTextBox1
        '
        Me.SwTextBox1.EnableSpellChecking = False
        Me.SwTextBox1.Location = New System.Drawing.Point(110, 89)
        Me.SwTextBox1.MaxLength = 30
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.Size = New System.Drawing.Size(136, 24)
        Me.SwTextBox1.TabIndex = 11
        Me.SwTextBox1.Text = "(___) ___-____"
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = "(###) ###-####"
        Me.SwTextBox1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.PhoneNumber
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "fax"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 0
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(6, 89)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel6.TabIndex = 10
        Me.SwLabel6.Text = "Fax:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'SwTextBox2
        '
        Me.SwTextBox2.EnableSpellChecking = False
        Me.SwTextBox2.Location = New System.Drawing.Point(110, 147)
        Me.SwTextBox2.MaxLength = 30
        Me.SwTextBox2.Name = "SwTextBox2"
        Me.SwTextBox2.Size = New System.Drawing.Size(208, 24)
        Me.SwTextBox2.TabIndex = 17
        Me.SwTextBox2.Z_Val_FieldReference = Nothing
        Me.SwTextBox2.Z_Val_MaskEdit = ""
        Me.SwTextBox2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox2.Z_Val_Required = False
        Me.SwTextBox2.Z_Val_ShowErrorIcon = False
        Me.SwTextBox2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox2.Z_Val_ValidText = Nothing
        Me.SwTextBox2.ZColumnName = "upin"
        Me.SwTextBox2.ZControlId = 0
        Me.SwTextBox2.ZDataType = Nothing
        Me.SwTextBox2.ZIsKey = False
        Me.SwTextBox2.ZNotesMiscKey = False
        Me.SwTextBox2.ZScreenPartId = 0
        Me.SwTextBox2.ZTableName = Nothing
        '
        'SwLabel7
        '
        Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel7.Location = New System.Drawing.Point(6, 147)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel7.TabIndex = 16
        Me.SwLabel7.Text = "UPIN:"
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel7.ZControlId = 0
        '
        'SwTextBox3
        '
        Me.SwTextBox3.EnableSpellChecking = False
        Me.SwTextBox3.Location = New System.Drawing.Point(406, 118)
        Me.SwTextBox3.MaxLength = 30
        Me.SwTextBox3.Name = "SwTextBox3"
        Me.SwTextBox3.Size = New System.Drawing.Size(200, 24)
        Me.SwTextBox3.TabIndex = 15
        Me.SwTextBox3.Z_Val_FieldReference = Nothing
        Me.SwTextBox3.Z_Val_MaskEdit = ""
        Me.SwTextBox3.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox3.Z_Val_Required = False
        Me.SwTextBox3.Z_Val_ShowErrorIcon = False
        Me.SwTextBox3.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox3.Z_Val_ValidText = Nothing
        Me.SwTextBox3.ZColumnName = "tax_ein_no"
        Me.SwTextBox3.ZControlId = 0
        Me.SwTextBox3.ZDataType = Nothing
        Me.SwTextBox3.ZIsKey = False
        Me.SwTextBox3.ZNotesMiscKey = False
        Me.SwTextBox3.ZScreenPartId = 0
        Me.SwTextBox3.ZTableName = Nothing
        '
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Location = New System.Drawing.Point(334, 118)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(72, 23)
        Me.SwLabel8.TabIndex = 14
        Me.SwLabel8.Text = "Tax/EIN:"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel8.ZControlId = 0
        '
        'SwTextBox4
        '
        Me.SwTextBox4.EnableSpellChecking = False
        Me.SwTextBox4.Location = New System.Drawing.Point(110, 118)
        Me.SwTextBox4.MaxLength = 30
        Me.SwTextBox4.Name = "SwTextBox4"
        Me.SwTextBox4.Size = New System.Drawing.Size(208, 24)
        Me.SwTextBox4.TabIndex = 13
        Me.SwTextBox4.Z_Val_FieldReference = Nothing
        Me.SwTextBox4.Z_Val_MaskEdit = ""
        Me.SwTextBox4.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox4.Z_Val_Required = False
        Me.SwTextBox4.Z_Val_ShowErrorIcon = False
        Me.SwTextBox4.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox4.Z_Val_ValidText = Nothing
        Me.SwTextBox4.ZColumnName = "license_no"
        Me.SwTextBox4.ZControlId = 0
        Me.SwTextBox4.ZDataType = Nothing
        Me.SwTextBox4.ZIsKey = False
        Me.SwTextBox4.ZNotesMiscKey = False
        Me.SwTextBox4.ZScreenPartId = 0
        Me.SwTextBox4.ZTableName = Nothing
        '
        'SwLabel9
        '
        Me.SwLabel9.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel9.Location = New System.Drawing.Point(6, 118)
        Me.SwLabel9.Name = "SwLabel9"
        Me.SwLabel9.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel9.TabIndex = 12
        Me.SwLabel9.Text = "License No:"
        Me.SwLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel9.ZControlId = 0
        '
        'SwTextBox6
        '
        Me.SwTextBox6.EnableSpellChecking = False
        Me.SwTextBox6.Location = New System.Drawing.Point(110, 486)
        Me.SwTextBox6.MaxLength = 30
        Me.SwTextBox6.Name = "SwTextBox6"
        Me.SwTextBox6.Size = New System.Drawing.Size(64, 24)
        Me.SwTextBox6.TabIndex = 36
        Me.SwTextBox6.Z_Val_FieldReference = Nothing
        Me.SwTextBox6.Z_Val_MaskEdit = ""
        Me.SwTextBox6.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox6.Z_Val_Required = False
        Me.SwTextBox6.Z_Val_ShowErrorIcon = False
        Me.SwTextBox6.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox6.Z_Val_ValidText = Nothing
        Me.SwTextBox6.ZColumnName = "external_provider_id"
        Me.SwTextBox6.ZControlId = 0
        Me.SwTextBox6.ZDataType = Nothing
        Me.SwTextBox6.ZIsKey = False
        Me.SwTextBox6.ZNotesMiscKey = False
        Me.SwTextBox6.ZScreenPartId = 0
        Me.SwTextBox6.ZTableName = Nothing
        '
        'SwLabel10
        '
        Me.SwLabel10.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel10.Location = New System.Drawing.Point(6, 486)
        Me.SwLabel10.Name = "SwLabel10"
        Me.SwLabel10.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel10.TabIndex = 35
        Me.SwLabel10.Text = "External Id:"
        Me.SwLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel10.ZControlId = 0
        '
        'SwLabel11
        '
        Me.SwLabel11.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel11.Location = New System.Drawing.Point(190, 486)
        Me.SwLabel11.Name = "SwLabel11"
        Me.SwLabel11.Size = New System.Drawing.Size(224, 23)
        Me.SwLabel11.TabIndex = 37
        Me.SwLabel11.Text = "(Used by external interfaces)"
        Me.SwLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel11.ZControlId = 0
        '
        'SwTextBox7
        '
        Me.SwTextBox7.EnableSpellChecking = False
        Me.SwTextBox7.Location = New System.Drawing.Point(110, 240)
        Me.SwTextBox7.MaxLength = 100
        Me.SwTextBox7.Name = "SwTextBox7"
        Me.SwTextBox7.Size = New System.Drawing.Size(464, 24)
        Me.SwTextBox7.TabIndex = 24
        Me.SwTextBox7.Z_Val_FieldReference = Nothing
        Me.SwTextBox7.Z_Val_MaskEdit = ""
        Me.SwTextBox7.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox7.Z_Val_Required = False
        Me.SwTextBox7.Z_Val_ShowErrorIcon = False
        Me.SwTextBox7.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox7.Z_Val_ValidText = Nothing
        Me.SwTextBox7.ZColumnName = "signature_file"
        Me.SwTextBox7.ZControlId = 0
        Me.SwTextBox7.ZDataType = Nothing
        Me.SwTextBox7.ZIsKey = False
        Me.SwTextBox7.ZNotesMiscKey = False
        Me.SwTextBox7.ZScreenPartId = 0
        Me.SwTextBox7.ZTableName = Nothing
        '
        'SwLabel12
        '
        Me.SwLabel12.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel12.Location = New System.Drawing.Point(6, 240)
        Me.SwLabel12.Name = "SwLabel12"
        Me.SwLabel12.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel12.TabIndex = 23
        Me.SwLabel12.Text = "Signature File:"
        Me.SwLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel12.ZControlId = 0
        '
        'SwFileOpen5
        '
        Me.SwFileOpen5.Image = CType(resources.GetObject("SwFileOpen5.Image"), System.Drawing.Image)
        Me.SwFileOpen5.Location = New System.Drawing.Point(574, 240)
        Me.SwFileOpen5.MyFieldToUpdate = Me.SwTextBox7
        Me.SwFileOpen5.Name = "SwFileOpen5"
        Me.SwFileOpen5.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen5.TabIndex = 25
        Me.SwFileOpen5.ZFolderOnly = False
        '
        'SwLabel13
        '
        Me.SwLabel13.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel13.Location = New System.Drawing.Point(6, 269)
        Me.SwLabel13.Name = "SwLabel13"
        Me.SwLabel13.Size = New System.Drawing.Size(96, 23)
        Me.SwLabel13.TabIndex = 26
        Me.SwLabel13.Text = "Signature:"
        Me.SwLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel13.ZControlId = 0
        '
        'ipSignature
        '
        Me.ipSignature.BackColor = System.Drawing.Color.White
        Me.ipSignature.InkEnabled = False
        Me.ipSignature.Location = New System.Drawing.Point(110, 269)
        Me.ipSignature.MarginX = -2147483648
        Me.ipSignature.MarginY = -2147483648
        Me.ipSignature.Name = "ipSignature"
        Me.ipSignature.Size = New System.Drawing.Size(424, 72)
        Me.ipSignature.TabIndex = 27
        Me.ipSignature.ZColumnName = "signature"
        Me.ipSignature.ZControlId = 0
        Me.ipSignature.ZTableName = Nothing
        '
        'pbClearSignature
        '
        Me.pbClearSignature.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbClearSignature.Location = New System.Drawing.Point(534, 269)
        Me.pbClearSignature.Name = "pbClearSignature"
        Me.pbClearSignature.Size = New System.Drawing.Size(72, 72)
        Me.pbClearSignature.TabIndex = 27
        Me.pbClearSignature.Text = "Clear Signature"
        Me.pbClearSignature.ZControlId = 0
        '
        'SwTextBox8
        '
        Me.SwTextBox8.EnableSpellChecking = False
        Me.SwTextBox8.Location = New System.Drawing.Point(110, 403)
        Me.SwTextBox8.MaxLength = 500
        Me.SwTextBox8.Name = "SwTextBox8"
        Me.SwTextBox8.Size = New System.Drawing.Size(496, 24)
        Me.SwTextBox8.TabIndex = 30
        Me.SwTextBox8.Z_Val_FieldReference = Nothing
        Me.SwTextBox8.Z_Val_MaskEdit = ""
        Me.SwTextBox8.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox8.Z_Val_Required = False
        Me.SwTextBox8.Z_Val_ShowErrorIcon = False
        Me.SwTextBox8.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox8.Z_Val_ValidText = Nothing
        Me.SwTextBox8.ZColumnName = "signature_text"
        Me.SwTextBox8.ZControlId = 0
        Me.SwTextBox8.ZDataType = Nothing
        Me.SwTextBox8.ZIsKey = False
        Me.SwTextBox8.ZNotesMiscKey = False
        Me.SwTextBox8.ZScreenPartId = 0
        Me.SwTextBox8.ZTableName = Nothing
        '
        'SwLabel14
        '
        Me.SwLabel14.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel14.Location = New System.Drawing.Point(6, 403)
        Me.SwLabel14.Name = "SwLabel14"
        Me.SwLabel14.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel14.TabIndex = 29
        Me.SwLabel14.Text = "Signature Text:"
        Me.SwLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel14.ZControlId = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(110, 333)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(424, 2)
        Me.Panel1.TabIndex = 31
        '
        'SwTextBox9
        '
        Me.SwTextBox9.EnableSpellChecking = False
        Me.SwTextBox9.Location = New System.Drawing.Point(110, 432)
        Me.SwTextBox9.MaxLength = 30
        Me.SwTextBox9.Name = "SwTextBox9"
        Me.SwTextBox9.Size = New System.Drawing.Size(304, 24)
        Me.SwTextBox9.TabIndex = 32
        Me.SwTextBox9.Z_Val_FieldReference = Nothing
        Me.SwTextBox9.Z_Val_MaskEdit = ""
        Me.SwTextBox9.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox9.Z_Val_Required = False
        Me.SwTextBox9.Z_Val_ShowErrorIcon = False
        Me.SwTextBox9.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox9.Z_Val_ValidText = Nothing
        Me.SwTextBox9.ZColumnName = "provider_header"
        Me.SwTextBox9.ZControlId = 0
        Me.SwTextBox9.ZDataType = Nothing
        Me.SwTextBox9.ZIsKey = False
        Me.SwTextBox9.ZNotesMiscKey = False
        Me.SwTextBox9.ZScreenPartId = 0
        Me.SwTextBox9.ZTableName = Nothing
        '
        'SwLabel15
        '
        Me.SwLabel15.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel15.Location = New System.Drawing.Point(6, 432)
        Me.SwLabel15.Name = "SwLabel15"
        Me.SwLabel15.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel15.TabIndex = 31
        Me.SwLabel15.Text = "Print Header:"
        Me.SwLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel15.ZControlId = 0
        '
        'SwLabel16
        '
        Me.SwLabel16.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel16.Location = New System.Drawing.Point(422, 432)
        Me.SwLabel16.Name = "SwLabel16"
        Me.SwLabel16.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel16.TabIndex = 33
        Me.SwLabel16.Text = "(Example - Provider:)"
        Me.SwLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel16.ZControlId = 0
        '
        'SwLabel17
        '
        Me.SwLabel17.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel17.Location = New System.Drawing.Point(110, 346)
        Me.SwLabel17.Name = "SwLabel17"
        Me.SwLabel17.Size = New System.Drawing.Size(512, 56)
        Me.SwLabel17.TabIndex = 28
        Me.SwLabel17.Text = "Use the tag <SignedDate> below if you wish to include the date in the Signature Te" & _
            "xt the note was considered signed.  The visit date will be used unless there is " & _
            "an actual signed date for the note."
        Me.SwLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel17.ZControlId = 0
        '
        'SwTextBox10
        '
        Me.SwTextBox10.EnableSpellChecking = False
        Me.SwTextBox10.Location = New System.Drawing.Point(406, 147)
        Me.SwTextBox10.MaxLength = 10
        Me.SwTextBox10.Name = "SwTextBox10"
        Me.SwTextBox10.Size = New System.Drawing.Size(200, 24)
        Me.SwTextBox10.TabIndex = 19
        Me.SwTextBox10.Z_Val_FieldReference = Nothing
        Me.SwTextBox10.Z_Val_MaskEdit = ""
        Me.SwTextBox10.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox10.Z_Val_Required = False
        Me.SwTextBox10.Z_Val_ShowErrorIcon = False
        Me.SwTextBox10.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox10.Z_Val_ValidText = Nothing
        Me.SwTextBox10.ZColumnName = "npi"
        Me.SwTextBox10.ZControlId = 0
        Me.SwTextBox10.ZDataType = Nothing
        Me.SwTextBox10.ZIsKey = False
        Me.SwTextBox10.ZNotesMiscKey = False
        Me.SwTextBox10.ZScreenPartId = 0
        Me.SwTextBox10.ZTableName = Nothing
        '
        'SwLabel18
        '
        Me.SwLabel18.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel18.Location = New System.Drawing.Point(334, 147)
        Me.SwLabel18.Name = "SwLabel18"
        Me.SwLabel18.Size = New System.Drawing.Size(72, 23)
        Me.SwLabel18.TabIndex = 18
        Me.SwLabel18.Text = "NPI:"
        Me.SwLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel18.ZControlId = 0
        '
        'SwCheckBox4
        '
        Me.SwCheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox4.Location = New System.Drawing.Point(110, 460)
        Me.SwCheckBox4.Name = "SwCheckBox4"
        Me.SwCheckBox4.Size = New System.Drawing.Size(304, 24)
        Me.SwCheckBox4.TabIndex = 34
        Me.SwCheckBox4.Text = "Note Signer"
        Me.SwCheckBox4.UseVisualStyleBackColor = False
        Me.SwCheckBox4.ZCheckedColor = 0
        Me.SwCheckBox4.ZColumnName = "note_signer"
        Me.SwCheckBox4.ZControlId = 0
        Me.SwCheckBox4.ZDatabaseValue = Nothing
        Me.SwCheckBox4.ZIsKey = False
        Me.SwCheckBox4.ZSaveValue = "Y"
        Me.SwCheckBox4.ZTableName = Nothing
        '
        'txtRcopiaId
        '
        Me.txtRcopiaId.EnableSpellChecking = False
        Me.txtRcopiaId.Location = New System.Drawing.Point(110, 514)
        Me.txtRcopiaId.MaxLength = 30
        Me.txtRcopiaId.Name = "txtRcopiaId"
        Me.txtRcopiaId.Size = New System.Drawing.Size(176, 24)
        Me.txtRcopiaId.TabIndex = 39
        Me.txtRcopiaId.Z_Val_FieldReference = Nothing
        Me.txtRcopiaId.Z_Val_MaskEdit = ""
        Me.txtRcopiaId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtRcopiaId.Z_Val_Required = False
        Me.txtRcopiaId.Z_Val_ShowErrorIcon = False
        Me.txtRcopiaId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtRcopiaId.Z_Val_ValidText = Nothing
        Me.txtRcopiaId.ZColumnName = "rcopia_user_id"
        Me.txtRcopiaId.ZControlId = 0
        Me.txtRcopiaId.ZDataType = Nothing
        Me.txtRcopiaId.ZIsKey = False
        Me.txtRcopiaId.ZNotesMiscKey = False
        Me.txtRcopiaId.ZScreenPartId = 0
        Me.txtRcopiaId.ZTableName = Nothing
        '
        'lblRcopiaId
        '
        Me.lblRcopiaId.BackColor = System.Drawing.Color.Transparent
        Me.lblRcopiaId.Location = New System.Drawing.Point(6, 514)
        Me.lblRcopiaId.Name = "lblRcopiaId"
        Me.lblRcopiaId.Size = New System.Drawing.Size(100, 23)
        Me.lblRcopiaId.TabIndex = 38
        Me.lblRcopiaId.Text = "Rcopia Id:"
        Me.lblRcopiaId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcopiaId.ZControlId = 0
        '
        'txtRcopiaPassword
        '
        Me.txtRcopiaPassword.EnableSpellChecking = False
        Me.txtRcopiaPassword.Location = New System.Drawing.Point(438, 514)
        Me.txtRcopiaPassword.MaxLength = 30
        Me.txtRcopiaPassword.Name = "txtRcopiaPassword"
        Me.txtRcopiaPassword.Size = New System.Drawing.Size(168, 24)
        Me.txtRcopiaPassword.TabIndex = 41
        Me.txtRcopiaPassword.Z_Val_FieldReference = Nothing
        Me.txtRcopiaPassword.Z_Val_MaskEdit = ""
        Me.txtRcopiaPassword.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtRcopiaPassword.Z_Val_Required = False
        Me.txtRcopiaPassword.Z_Val_ShowErrorIcon = False
        Me.txtRcopiaPassword.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtRcopiaPassword.Z_Val_ValidText = Nothing
        Me.txtRcopiaPassword.ZColumnName = "rcopia_password"
        Me.txtRcopiaPassword.ZControlId = 0
        Me.txtRcopiaPassword.ZDataType = Nothing
        Me.txtRcopiaPassword.ZIsKey = False
        Me.txtRcopiaPassword.ZNotesMiscKey = False
        Me.txtRcopiaPassword.ZScreenPartId = 0
        Me.txtRcopiaPassword.ZTableName = Nothing
        '
        'lblRcopiaPassword
        '
        Me.lblRcopiaPassword.BackColor = System.Drawing.Color.Transparent
        Me.lblRcopiaPassword.Location = New System.Drawing.Point(310, 514)
        Me.lblRcopiaPassword.Name = "lblRcopiaPassword"
        Me.lblRcopiaPassword.Size = New System.Drawing.Size(136, 23)
        Me.lblRcopiaPassword.TabIndex = 40
        Me.lblRcopiaPassword.Text = "Rcopia Password:"
        Me.lblRcopiaPassword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcopiaPassword.ZControlId = 0
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Location = New System.Drawing.Point(110, 542)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 26)
        Me.cmbStatus.TabIndex = 43
        Me.cmbStatus.ZColumnName = "status"
        Me.cmbStatus.ZComboBoxId = -11
        Me.cmbStatus.ZControlId = 0
        Me.cmbStatus.ZDataType = Nothing
        Me.cmbStatus.ZIsKey = False
        Me.cmbStatus.ZTableName = Nothing
        '
        'SwLabel29
        '
        Me.SwLabel29.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel29.Location = New System.Drawing.Point(6, 542)
        Me.SwLabel29.Name = "SwLabel29"
        Me.SwLabel29.Size = New System.Drawing.Size(72, 23)
        Me.SwLabel29.TabIndex = 42
        Me.SwLabel29.Text = "Status:"
        Me.SwLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel29.ZControlId = 0
        '
        'SwTextBox13
        '
        Me.SwTextBox13.EnableSpellChecking = False
        Me.SwTextBox13.Location = New System.Drawing.Point(532, 3)
        Me.SwTextBox13.MaxLength = 30
        Me.SwTextBox13.Name = "SwTextBox13"
        Me.SwTextBox13.Size = New System.Drawing.Size(42, 24)
        Me.SwTextBox13.TabIndex = 3
        Me.SwTextBox13.Z_Val_FieldReference = Nothing
        Me.SwTextBox13.Z_Val_MaskEdit = ""
        Me.SwTextBox13.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox13.Z_Val_Required = False
        Me.SwTextBox13.Z_Val_ShowErrorIcon = False
        Me.SwTextBox13.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox13.Z_Val_ValidText = Nothing
        Me.SwTextBox13.ZColumnName = "initial"
        Me.SwTextBox13.ZControlId = 0
        Me.SwTextBox13.ZDataType = Nothing
        Me.SwTextBox13.ZIsKey = False
        Me.SwTextBox13.ZNotesMiscKey = False
        Me.SwTextBox13.ZScreenPartId = 0
        Me.SwTextBox13.ZTableName = Nothing
        '
        'SwLabel21
        '
        Me.SwLabel21.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel21.Location = New System.Drawing.Point(429, 4)
        Me.SwLabel21.Name = "SwLabel21"
        Me.SwLabel21.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel21.TabIndex = 2
        Me.SwLabel21.Text = "Middle Initial:"
        Me.SwLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel21.ZControlId = 0
        '
        'cmbStage
        '
        Me.cmbStage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStage.Location = New System.Drawing.Point(438, 542)
        Me.cmbStage.Name = "cmbStage"
        Me.cmbStage.Size = New System.Drawing.Size(168, 26)
        Me.cmbStage.TabIndex = 45
        Me.cmbStage.ZColumnName = "MUStage"
        Me.cmbStage.ZComboBoxId = -70
        Me.cmbStage.ZControlId = 0
        Me.cmbStage.ZDataType = Nothing
        Me.cmbStage.ZIsKey = False
        Me.cmbStage.ZTableName = Nothing
        '
        'lblMuStage
        '
        Me.lblMuStage.BackColor = System.Drawing.Color.Transparent
        Me.lblMuStage.Location = New System.Drawing.Point(310, 543)
        Me.lblMuStage.Name = "lblMuStage"
        Me.lblMuStage.Size = New System.Drawing.Size(88, 23)
        Me.lblMuStage.TabIndex = 44
        Me.lblMuStage.Text = "MU Stage:"
        Me.lblMuStage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMuStage.ZControlId = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.tabPageGoogleSync)
        Me.TabControl1.Controls.Add(Me.TabPageBilling)
        Me.TabControl1.Controls.Add(Me.TabPageWorkDays)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(80, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(823, 604)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.cbAddedToPhysiotec)
        Me.TabPage2.Controls.Add(Me.cbMainProvider)
        Me.TabPage2.Controls.Add(Me.txtSeqNo)
        Me.TabPage2.Controls.Add(Me.cmbStage)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.SwLabel1)
        Me.TabPage2.Controls.Add(Me.lblMuStage)
        Me.TabPage2.Controls.Add(Me.SwLabel2)
        Me.TabPage2.Controls.Add(Me.SwLabel21)
        Me.TabPage2.Controls.Add(Me.SwLabel3)
        Me.TabPage2.Controls.Add(Me.SwTextBox13)
        Me.TabPage2.Controls.Add(Me.SwLabel4)
        Me.TabPage2.Controls.Add(Me.cmbStatus)
        Me.TabPage2.Controls.Add(Me.txtFirstName)
        Me.TabPage2.Controls.Add(Me.SwLabel29)
        Me.TabPage2.Controls.Add(Me.txtLastName)
        Me.TabPage2.Controls.Add(Me.txtRcopiaPassword)
        Me.TabPage2.Controls.Add(Me.txtPhone1)
        Me.TabPage2.Controls.Add(Me.lblRcopiaPassword)
        Me.TabPage2.Controls.Add(Me.txtPhone2)
        Me.TabPage2.Controls.Add(Me.txtRcopiaId)
        Me.TabPage2.Controls.Add(Me.SwLabel5)
        Me.TabPage2.Controls.Add(Me.lblRcopiaId)
        Me.TabPage2.Controls.Add(Me.SwTextBox5)
        Me.TabPage2.Controls.Add(Me.SwCheckBox4)
        Me.TabPage2.Controls.Add(Me.txtProviderId)
        Me.TabPage2.Controls.Add(Me.SwTextBox10)
        Me.TabPage2.Controls.Add(Me.SwLabel6)
        Me.TabPage2.Controls.Add(Me.SwLabel18)
        Me.TabPage2.Controls.Add(Me.SwTextBox1)
        Me.TabPage2.Controls.Add(Me.SwLabel17)
        Me.TabPage2.Controls.Add(Me.SwLabel7)
        Me.TabPage2.Controls.Add(Me.SwLabel16)
        Me.TabPage2.Controls.Add(Me.SwTextBox2)
        Me.TabPage2.Controls.Add(Me.SwTextBox9)
        Me.TabPage2.Controls.Add(Me.SwLabel8)
        Me.TabPage2.Controls.Add(Me.SwLabel15)
        Me.TabPage2.Controls.Add(Me.SwTextBox3)
        Me.TabPage2.Controls.Add(Me.SwLabel9)
        Me.TabPage2.Controls.Add(Me.SwTextBox8)
        Me.TabPage2.Controls.Add(Me.SwTextBox4)
        Me.TabPage2.Controls.Add(Me.SwLabel14)
        Me.TabPage2.Controls.Add(Me.SwLabel10)
        Me.TabPage2.Controls.Add(Me.pbClearSignature)
        Me.TabPage2.Controls.Add(Me.SwTextBox6)
        Me.TabPage2.Controls.Add(Me.ipSignature)
        Me.TabPage2.Controls.Add(Me.SwLabel11)
        Me.TabPage2.Controls.Add(Me.SwLabel13)
        Me.TabPage2.Controls.Add(Me.SwFileOpen5)
        Me.TabPage2.Controls.Add(Me.SwTextBox7)
        Me.TabPage2.Controls.Add(Me.SwLabel12)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(815, 573)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Information"
        '
        'cbAddedToPhysiotec
        '
        Me.cbAddedToPhysiotec.BackColor = System.Drawing.SystemColors.Control
        Me.cbAddedToPhysiotec.Location = New System.Drawing.Point(420, 196)
        Me.cbAddedToPhysiotec.Name = "cbAddedToPhysiotec"
        Me.cbAddedToPhysiotec.Size = New System.Drawing.Size(178, 24)
        Me.cbAddedToPhysiotec.TabIndex = 48
        Me.cbAddedToPhysiotec.Text = "Added to Physiotec"
        Me.cbAddedToPhysiotec.UseVisualStyleBackColor = False
        Me.cbAddedToPhysiotec.Visible = False
        Me.cbAddedToPhysiotec.ZCheckedColor = 0
        Me.cbAddedToPhysiotec.ZColumnName = "added_to_physiotec"
        Me.cbAddedToPhysiotec.ZControlId = 0
        Me.cbAddedToPhysiotec.ZDatabaseValue = Nothing
        Me.cbAddedToPhysiotec.ZIsKey = False
        Me.cbAddedToPhysiotec.ZSaveValue = "Y"
        Me.cbAddedToPhysiotec.ZTableName = Nothing
        '
        'cbMainProvider
        '
        Me.cbMainProvider.BackColor = System.Drawing.Color.Transparent
        Me.cbMainProvider.Location = New System.Drawing.Point(432, 31)
        Me.cbMainProvider.Name = "cbMainProvider"
        Me.cbMainProvider.Size = New System.Drawing.Size(146, 24)
        Me.cbMainProvider.TabIndex = 47
        Me.cbMainProvider.Text = "Main Provider"
        Me.cbMainProvider.UseVisualStyleBackColor = False
        Me.cbMainProvider.ZCheckedColor = 0
        Me.cbMainProvider.ZColumnName = "main_provider"
        Me.cbMainProvider.ZControlId = 0
        Me.cbMainProvider.ZDatabaseValue = Nothing
        Me.cbMainProvider.ZIsKey = False
        Me.cbMainProvider.ZSaveValue = "Y"
        Me.cbMainProvider.ZTableName = Nothing
        '
        'txtSeqNo
        '
        Me.txtSeqNo.EnableSpellChecking = False
        Me.txtSeqNo.Location = New System.Drawing.Point(14, 317)
        Me.txtSeqNo.MaxLength = 14
        Me.txtSeqNo.Name = "txtSeqNo"
        Me.txtSeqNo.Size = New System.Drawing.Size(59, 24)
        Me.txtSeqNo.TabIndex = 46
        Me.txtSeqNo.Visible = False
        Me.txtSeqNo.Z_Val_FieldReference = Nothing
        Me.txtSeqNo.Z_Val_MaskEdit = ""
        Me.txtSeqNo.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtSeqNo.Z_Val_Required = False
        Me.txtSeqNo.Z_Val_ShowErrorIcon = False
        Me.txtSeqNo.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtSeqNo.Z_Val_ValidText = Nothing
        Me.txtSeqNo.ZColumnName = "seq_no"
        Me.txtSeqNo.ZControlId = 0
        Me.txtSeqNo.ZDataType = "Number"
        Me.txtSeqNo.ZIsKey = False
        Me.txtSeqNo.ZNotesMiscKey = False
        Me.txtSeqNo.ZScreenPartId = 0
        Me.txtSeqNo.ZTableName = Nothing
        '
        'tabPageGoogleSync
        '
        Me.tabPageGoogleSync.BackColor = System.Drawing.SystemColors.Control
        Me.tabPageGoogleSync.Controls.Add(Me.btnConfigGoogleSync)
        Me.tabPageGoogleSync.Controls.Add(Me.txtEmail)
        Me.tabPageGoogleSync.Controls.Add(Me.SwLabel19)
        Me.tabPageGoogleSync.Location = New System.Drawing.Point(4, 27)
        Me.tabPageGoogleSync.Name = "tabPageGoogleSync"
        Me.tabPageGoogleSync.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageGoogleSync.Size = New System.Drawing.Size(815, 573)
        Me.tabPageGoogleSync.TabIndex = 2
        Me.tabPageGoogleSync.Text = "Google Sync"
        Me.tabPageGoogleSync.ToolTipText = "www.example123@gmail.com"
        '
        'btnConfigGoogleSync
        '
        Me.btnConfigGoogleSync.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnConfigGoogleSync.Location = New System.Drawing.Point(209, 100)
        Me.btnConfigGoogleSync.Name = "btnConfigGoogleSync"
        Me.btnConfigGoogleSync.Size = New System.Drawing.Size(147, 72)
        Me.btnConfigGoogleSync.TabIndex = 33
        Me.btnConfigGoogleSync.Text = "Configure"
        Me.btnConfigGoogleSync.ZControlId = 0
        '
        'txtEmail
        '
        Me.txtEmail.EnableSpellChecking = False
        Me.txtEmail.Location = New System.Drawing.Point(62, 61)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(496, 24)
        Me.txtEmail.TabIndex = 32
        Me.txtEmail.Z_Val_FieldReference = Nothing
        Me.txtEmail.Z_Val_MaskEdit = ""
        Me.txtEmail.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtEmail.Z_Val_Required = False
        Me.txtEmail.Z_Val_ShowErrorIcon = False
        Me.txtEmail.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtEmail.Z_Val_ValidText = Nothing
        Me.txtEmail.ZColumnName = "email_address"
        Me.txtEmail.ZControlId = 0
        Me.txtEmail.ZDataType = Nothing
        Me.txtEmail.ZIsKey = False
        Me.txtEmail.ZNotesMiscKey = False
        Me.txtEmail.ZScreenPartId = 0
        Me.txtEmail.ZTableName = Nothing
        '
        'SwLabel19
        '
        Me.SwLabel19.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel19.Location = New System.Drawing.Point(6, 30)
        Me.SwLabel19.Name = "SwLabel19"
        Me.SwLabel19.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel19.TabIndex = 31
        Me.SwLabel19.Text = "Provider Email:"
        Me.SwLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel19.ZControlId = 0
        '
        'TabPageBilling
        '
        Me.TabPageBilling.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageBilling.Controls.Add(Me.SwTextBox15)
        Me.TabPageBilling.Controls.Add(Me.SwLabel28)
        Me.TabPageBilling.Controls.Add(Me.SwTextBox14)
        Me.TabPageBilling.Controls.Add(Me.SwLabel27)
        Me.TabPageBilling.Controls.Add(Me.pbRemove)
        Me.TabPageBilling.Controls.Add(Me.pbEdit)
        Me.TabPageBilling.Controls.Add(Me.pbNew)
        Me.TabPageBilling.Controls.Add(Me.lvOverrideOptions)
        Me.TabPageBilling.Controls.Add(Me.SwLabel20)
        Me.TabPageBilling.Controls.Add(Me.SwTextBox11)
        Me.TabPageBilling.Controls.Add(Me.txtTaxonomyCode)
        Me.TabPageBilling.Controls.Add(Me.lblTaxonomyCode)
        Me.TabPageBilling.Controls.Add(Me.txtSSN)
        Me.TabPageBilling.Controls.Add(Me.lblSSN)
        Me.TabPageBilling.Controls.Add(Me.SwLabel22)
        Me.TabPageBilling.Controls.Add(Me.SwTextBox12)
        Me.TabPageBilling.Controls.Add(Me.Panel2)
        Me.TabPageBilling.Location = New System.Drawing.Point(4, 27)
        Me.TabPageBilling.Name = "TabPageBilling"
        Me.TabPageBilling.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageBilling.Size = New System.Drawing.Size(815, 573)
        Me.TabPageBilling.TabIndex = 3
        Me.TabPageBilling.Text = "Billing Overrides"
        '
        'SwTextBox15
        '
        Me.SwTextBox15.EnableSpellChecking = False
        Me.SwTextBox15.Location = New System.Drawing.Point(623, 103)
        Me.SwTextBox15.MaxLength = 3
        Me.SwTextBox15.Name = "SwTextBox15"
        Me.SwTextBox15.Size = New System.Drawing.Size(32, 24)
        Me.SwTextBox15.TabIndex = 7
        Me.SwTextBox15.Z_Val_FieldReference = Nothing
        Me.SwTextBox15.Z_Val_MaskEdit = ""
        Me.SwTextBox15.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox15.Z_Val_Required = False
        Me.SwTextBox15.Z_Val_ShowErrorIcon = False
        Me.SwTextBox15.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox15.Z_Val_ValidText = Nothing
        Me.SwTextBox15.ZColumnName = "type_of_bill_2"
        Me.SwTextBox15.ZControlId = 0
        Me.SwTextBox15.ZDataType = ""
        Me.SwTextBox15.ZIsKey = False
        Me.SwTextBox15.ZNotesMiscKey = False
        Me.SwTextBox15.ZScreenPartId = 0
        Me.SwTextBox15.ZTableName = Nothing
        '
        'SwLabel28
        '
        Me.SwLabel28.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel28.Location = New System.Drawing.Point(457, 102)
        Me.SwLabel28.Name = "SwLabel28"
        Me.SwLabel28.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel28.TabIndex = 6
        Me.SwLabel28.Text = "Type Of Bill:"
        Me.SwLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel28.ZControlId = 0
        '
        'SwTextBox14
        '
        Me.SwTextBox14.EnableSpellChecking = False
        Me.SwTextBox14.Location = New System.Drawing.Point(623, 70)
        Me.SwTextBox14.MaxLength = 10
        Me.SwTextBox14.Name = "SwTextBox14"
        Me.SwTextBox14.Size = New System.Drawing.Size(184, 24)
        Me.SwTextBox14.TabIndex = 5
        Me.SwTextBox14.Z_Val_FieldReference = Nothing
        Me.SwTextBox14.Z_Val_MaskEdit = ""
        Me.SwTextBox14.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox14.Z_Val_Required = False
        Me.SwTextBox14.Z_Val_ShowErrorIcon = False
        Me.SwTextBox14.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox14.Z_Val_ValidText = Nothing
        Me.SwTextBox14.ZColumnName = "revenue_code"
        Me.SwTextBox14.ZControlId = 0
        Me.SwTextBox14.ZDataType = Nothing
        Me.SwTextBox14.ZIsKey = False
        Me.SwTextBox14.ZNotesMiscKey = False
        Me.SwTextBox14.ZScreenPartId = 0
        Me.SwTextBox14.ZTableName = Nothing
        '
        'SwLabel27
        '
        Me.SwLabel27.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel27.Location = New System.Drawing.Point(457, 71)
        Me.SwLabel27.Name = "SwLabel27"
        Me.SwLabel27.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel27.TabIndex = 4
        Me.SwLabel27.Text = "Revenue Code:"
        Me.SwLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel27.ZControlId = 0
        '
        'pbRemove
        '
        Me.pbRemove.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbRemove.Location = New System.Drawing.Point(540, 137)
        Me.pbRemove.Name = "pbRemove"
        Me.pbRemove.Size = New System.Drawing.Size(64, 28)
        Me.pbRemove.TabIndex = 10
        Me.pbRemove.Text = "Remove"
        Me.pbRemove.ZControlId = 0
        '
        'pbEdit
        '
        Me.pbEdit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbEdit.Location = New System.Drawing.Point(470, 137)
        Me.pbEdit.Name = "pbEdit"
        Me.pbEdit.Size = New System.Drawing.Size(64, 28)
        Me.pbEdit.TabIndex = 9
        Me.pbEdit.Text = "Edit"
        Me.pbEdit.ZControlId = 0
        '
        'pbNew
        '
        Me.pbNew.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbNew.Location = New System.Drawing.Point(400, 137)
        Me.pbNew.Name = "pbNew"
        Me.pbNew.Size = New System.Drawing.Size(64, 28)
        Me.pbNew.TabIndex = 8
        Me.pbNew.Text = "New"
        Me.pbNew.ZControlId = 0
        '
        'lvOverrideOptions
        '
        Me.lvOverrideOptions.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvOverrideOptions.FullRowSelect = True
        Me.lvOverrideOptions.GridLines = True
        Me.lvOverrideOptions.HideSelection = False
        Me.lvOverrideOptions.Location = New System.Drawing.Point(6, 171)
        Me.lvOverrideOptions.MultiSelect = False
        Me.lvOverrideOptions.Name = "lvOverrideOptions"
        Me.lvOverrideOptions.Size = New System.Drawing.Size(596, 168)
        Me.lvOverrideOptions.TabIndex = 11
        Me.lvOverrideOptions.UseCompatibleStateImageBehavior = False
        Me.lvOverrideOptions.View = System.Windows.Forms.View.Details
        Me.lvOverrideOptions.ZAllowDelete = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Insurance"
        Me.ColumnHeader2.Width = 301
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Bill With"
        Me.ColumnHeader3.Width = 145
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Tax ID"
        Me.ColumnHeader4.Width = 132
        '
        'SwLabel20
        '
        Me.SwLabel20.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel20.Location = New System.Drawing.Point(9, 103)
        Me.SwLabel20.Name = "SwLabel20"
        Me.SwLabel20.Size = New System.Drawing.Size(195, 23)
        Me.SwLabel20.TabIndex = 56
        Me.SwLabel20.Text = "Industrial Accident Number:"
        Me.SwLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel20.ZControlId = 0
        '
        'SwTextBox11
        '
        Me.SwTextBox11.EnableSpellChecking = False
        Me.SwTextBox11.Location = New System.Drawing.Point(210, 102)
        Me.SwTextBox11.MaxLength = 15
        Me.SwTextBox11.Name = "SwTextBox11"
        Me.SwTextBox11.Size = New System.Drawing.Size(184, 24)
        Me.SwTextBox11.TabIndex = 3
        Me.SwTextBox11.Z_Val_FieldReference = Nothing
        Me.SwTextBox11.Z_Val_MaskEdit = ""
        Me.SwTextBox11.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox11.Z_Val_Required = False
        Me.SwTextBox11.Z_Val_ShowErrorIcon = False
        Me.SwTextBox11.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox11.Z_Val_ValidText = Nothing
        Me.SwTextBox11.ZColumnName = "industrial_acc_no"
        Me.SwTextBox11.ZControlId = 0
        Me.SwTextBox11.ZDataType = Nothing
        Me.SwTextBox11.ZIsKey = False
        Me.SwTextBox11.ZNotesMiscKey = False
        Me.SwTextBox11.ZScreenPartId = 0
        Me.SwTextBox11.ZTableName = Nothing
        '
        'txtTaxonomyCode
        '
        Me.txtTaxonomyCode.EnableSpellChecking = False
        Me.txtTaxonomyCode.Location = New System.Drawing.Point(210, 38)
        Me.txtTaxonomyCode.MaxLength = 15
        Me.txtTaxonomyCode.Name = "txtTaxonomyCode"
        Me.txtTaxonomyCode.Size = New System.Drawing.Size(184, 24)
        Me.txtTaxonomyCode.TabIndex = 1
        Me.txtTaxonomyCode.Z_Val_FieldReference = Nothing
        Me.txtTaxonomyCode.Z_Val_MaskEdit = ""
        Me.txtTaxonomyCode.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtTaxonomyCode.Z_Val_Required = False
        Me.txtTaxonomyCode.Z_Val_ShowErrorIcon = False
        Me.txtTaxonomyCode.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtTaxonomyCode.Z_Val_ValidText = Nothing
        Me.txtTaxonomyCode.ZColumnName = "taxonomy_code"
        Me.txtTaxonomyCode.ZControlId = 0
        Me.txtTaxonomyCode.ZDataType = Nothing
        Me.txtTaxonomyCode.ZIsKey = False
        Me.txtTaxonomyCode.ZNotesMiscKey = False
        Me.txtTaxonomyCode.ZScreenPartId = 0
        Me.txtTaxonomyCode.ZTableName = Nothing
        '
        'lblTaxonomyCode
        '
        Me.lblTaxonomyCode.BackColor = System.Drawing.Color.Transparent
        Me.lblTaxonomyCode.Location = New System.Drawing.Point(9, 39)
        Me.lblTaxonomyCode.Name = "lblTaxonomyCode"
        Me.lblTaxonomyCode.Size = New System.Drawing.Size(130, 23)
        Me.lblTaxonomyCode.TabIndex = 54
        Me.lblTaxonomyCode.Text = "Taxonomy Code:"
        Me.lblTaxonomyCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTaxonomyCode.ZControlId = 0
        '
        'txtSSN
        '
        Me.txtSSN.EnableSpellChecking = False
        Me.txtSSN.Location = New System.Drawing.Point(210, 6)
        Me.txtSSN.MaxLength = 11
        Me.txtSSN.Name = "txtSSN"
        Me.txtSSN.Size = New System.Drawing.Size(184, 24)
        Me.txtSSN.TabIndex = 0
        Me.txtSSN.Z_Val_FieldReference = Nothing
        Me.txtSSN.Z_Val_MaskEdit = ""
        Me.txtSSN.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtSSN.Z_Val_Required = False
        Me.txtSSN.Z_Val_ShowErrorIcon = False
        Me.txtSSN.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtSSN.Z_Val_ValidText = Nothing
        Me.txtSSN.ZColumnName = "ssn"
        Me.txtSSN.ZControlId = 0
        Me.txtSSN.ZDataType = Nothing
        Me.txtSSN.ZIsKey = False
        Me.txtSSN.ZNotesMiscKey = False
        Me.txtSSN.ZScreenPartId = 0
        Me.txtSSN.ZTableName = Nothing
        '
        'lblSSN
        '
        Me.lblSSN.BackColor = System.Drawing.Color.Transparent
        Me.lblSSN.Location = New System.Drawing.Point(9, 7)
        Me.lblSSN.Name = "lblSSN"
        Me.lblSSN.Size = New System.Drawing.Size(120, 23)
        Me.lblSSN.TabIndex = 52
        Me.lblSSN.Text = "SSN:"
        Me.lblSSN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSSN.ZControlId = 0
        '
        'SwLabel22
        '
        Me.SwLabel22.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel22.Location = New System.Drawing.Point(9, 71)
        Me.SwLabel22.Name = "SwLabel22"
        Me.SwLabel22.Size = New System.Drawing.Size(162, 23)
        Me.SwLabel22.TabIndex = 50
        Me.SwLabel22.Text = "Commercial Number:"
        Me.SwLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel22.ZControlId = 0
        '
        'SwTextBox12
        '
        Me.SwTextBox12.EnableSpellChecking = False
        Me.SwTextBox12.Location = New System.Drawing.Point(210, 70)
        Me.SwTextBox12.MaxLength = 15
        Me.SwTextBox12.Name = "SwTextBox12"
        Me.SwTextBox12.Size = New System.Drawing.Size(184, 24)
        Me.SwTextBox12.TabIndex = 2
        Me.SwTextBox12.Z_Val_FieldReference = Nothing
        Me.SwTextBox12.Z_Val_MaskEdit = ""
        Me.SwTextBox12.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox12.Z_Val_Required = False
        Me.SwTextBox12.Z_Val_ShowErrorIcon = False
        Me.SwTextBox12.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox12.Z_Val_ValidText = Nothing
        Me.SwTextBox12.ZColumnName = "commercial_no"
        Me.SwTextBox12.ZControlId = 0
        Me.SwTextBox12.ZDataType = Nothing
        Me.SwTextBox12.ZIsKey = False
        Me.SwTextBox12.ZNotesMiscKey = False
        Me.SwTextBox12.ZScreenPartId = 0
        Me.SwTextBox12.ZTableName = Nothing
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.SwCheckBox2)
        Me.Panel2.Controls.Add(Me.SwLabel24)
        Me.Panel2.Controls.Add(Me.lblState)
        Me.Panel2.Controls.Add(Me.txtZip)
        Me.Panel2.Controls.Add(Me.SwCheckBox1)
        Me.Panel2.Controls.Add(Me.txtAddress1)
        Me.Panel2.Controls.Add(Me.cmbState)
        Me.Panel2.Controls.Add(Me.lblZip)
        Me.Panel2.Controls.Add(Me.SwLabel25)
        Me.Panel2.Controls.Add(Me.txtCity)
        Me.Panel2.Controls.Add(Me.SwLabel26)
        Me.Panel2.Controls.Add(Me.txtAddress2)
        Me.Panel2.Location = New System.Drawing.Point(6, 358)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(596, 207)
        Me.Panel2.TabIndex = 60
        '
        'SwCheckBox2
        '
        Me.SwCheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.SwCheckBox2.Location = New System.Drawing.Point(337, 3)
        Me.SwCheckBox2.Name = "SwCheckBox2"
        Me.SwCheckBox2.Size = New System.Drawing.Size(233, 24)
        Me.SwCheckBox2.TabIndex = 1
        Me.SwCheckBox2.Text = "Use as pay-to-address in eFile"
        Me.SwCheckBox2.UseVisualStyleBackColor = False
        Me.SwCheckBox2.ZCheckedColor = 0
        Me.SwCheckBox2.ZColumnName = "pay_to_address_in_efile"
        Me.SwCheckBox2.ZControlId = 0
        Me.SwCheckBox2.ZDatabaseValue = Nothing
        Me.SwCheckBox2.ZIsKey = False
        Me.SwCheckBox2.ZSaveValue = "Y"
        Me.SwCheckBox2.ZTableName = Nothing
        '
        'SwLabel24
        '
        Me.SwLabel24.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel24.Location = New System.Drawing.Point(3, 47)
        Me.SwLabel24.Name = "SwLabel24"
        Me.SwLabel24.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel24.TabIndex = 2
        Me.SwLabel24.Text = "Address Line 1:"
        Me.SwLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel24.ZControlId = 0
        '
        'lblState
        '
        Me.lblState.BackColor = System.Drawing.Color.Transparent
        Me.lblState.Location = New System.Drawing.Point(3, 143)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(120, 23)
        Me.lblState.TabIndex = 8
        Me.lblState.Text = "State:"
        Me.lblState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblState.ZControlId = 0
        '
        'txtZip
        '
        Me.txtZip.EnableSpellChecking = False
        Me.txtZip.Location = New System.Drawing.Point(123, 175)
        Me.txtZip.MaxLength = 10
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(144, 24)
        Me.txtZip.TabIndex = 11
        Me.txtZip.Z_Val_FieldReference = Nothing
        Me.txtZip.Z_Val_MaskEdit = ""
        Me.txtZip.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtZip.Z_Val_Required = False
        Me.txtZip.Z_Val_ShowErrorIcon = False
        Me.txtZip.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtZip.Z_Val_ValidText = ""
        Me.txtZip.ZColumnName = "zip"
        Me.txtZip.ZControlId = 0
        Me.txtZip.ZDataType = Nothing
        Me.txtZip.ZIsKey = False
        Me.txtZip.ZNotesMiscKey = False
        Me.txtZip.ZScreenPartId = 0
        Me.txtZip.ZTableName = Nothing
        '
        'SwCheckBox1
        '
        Me.SwCheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.SwCheckBox1.Location = New System.Drawing.Point(3, 3)
        Me.SwCheckBox1.Name = "SwCheckBox1"
        Me.SwCheckBox1.Size = New System.Drawing.Size(314, 24)
        Me.SwCheckBox1.TabIndex = 0
        Me.SwCheckBox1.Text = "Use Provider Address as Default Address"
        Me.SwCheckBox1.UseVisualStyleBackColor = False
        Me.SwCheckBox1.ZCheckedColor = 0
        Me.SwCheckBox1.ZColumnName = "use_default_provider_address"
        Me.SwCheckBox1.ZControlId = 0
        Me.SwCheckBox1.ZDatabaseValue = Nothing
        Me.SwCheckBox1.ZIsKey = False
        Me.SwCheckBox1.ZSaveValue = "Y"
        Me.SwCheckBox1.ZTableName = Nothing
        '
        'txtAddress1
        '
        Me.txtAddress1.EnableSpellChecking = False
        Me.txtAddress1.Location = New System.Drawing.Point(123, 47)
        Me.txtAddress1.MaxLength = 40
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(344, 24)
        Me.txtAddress1.TabIndex = 3
        Me.txtAddress1.Z_Val_FieldReference = Nothing
        Me.txtAddress1.Z_Val_MaskEdit = ""
        Me.txtAddress1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtAddress1.Z_Val_Required = False
        Me.txtAddress1.Z_Val_ShowErrorIcon = False
        Me.txtAddress1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtAddress1.Z_Val_ValidText = Nothing
        Me.txtAddress1.ZColumnName = "address1"
        Me.txtAddress1.ZControlId = 0
        Me.txtAddress1.ZDataType = Nothing
        Me.txtAddress1.ZIsKey = False
        Me.txtAddress1.ZNotesMiscKey = False
        Me.txtAddress1.ZScreenPartId = 0
        Me.txtAddress1.ZTableName = Nothing
        '
        'cmbState
        '
        Me.cmbState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbState.Location = New System.Drawing.Point(123, 143)
        Me.cmbState.Name = "cmbState"
        Me.cmbState.Size = New System.Drawing.Size(146, 26)
        Me.cmbState.TabIndex = 9
        Me.cmbState.ZColumnName = "state"
        Me.cmbState.ZComboBoxId = 2
        Me.cmbState.ZControlId = 0
        Me.cmbState.ZDataType = "String"
        Me.cmbState.ZIsKey = False
        Me.cmbState.ZTableName = Nothing
        '
        'lblZip
        '
        Me.lblZip.BackColor = System.Drawing.Color.Transparent
        Me.lblZip.Location = New System.Drawing.Point(3, 175)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Size = New System.Drawing.Size(120, 23)
        Me.lblZip.TabIndex = 10
        Me.lblZip.Text = "ZIP:"
        Me.lblZip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblZip.ZControlId = 0
        '
        'SwLabel25
        '
        Me.SwLabel25.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel25.Location = New System.Drawing.Point(3, 79)
        Me.SwLabel25.Name = "SwLabel25"
        Me.SwLabel25.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel25.TabIndex = 4
        Me.SwLabel25.Text = "Address Line 2:"
        Me.SwLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel25.ZControlId = 0
        '
        'txtCity
        '
        Me.txtCity.EnableSpellChecking = False
        Me.txtCity.Location = New System.Drawing.Point(123, 111)
        Me.txtCity.MaxLength = 40
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(344, 24)
        Me.txtCity.TabIndex = 7
        Me.txtCity.Z_Val_FieldReference = Nothing
        Me.txtCity.Z_Val_MaskEdit = ""
        Me.txtCity.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtCity.Z_Val_Required = False
        Me.txtCity.Z_Val_ShowErrorIcon = False
        Me.txtCity.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtCity.Z_Val_ValidText = Nothing
        Me.txtCity.ZColumnName = "city"
        Me.txtCity.ZControlId = 0
        Me.txtCity.ZDataType = Nothing
        Me.txtCity.ZIsKey = False
        Me.txtCity.ZNotesMiscKey = False
        Me.txtCity.ZScreenPartId = 0
        Me.txtCity.ZTableName = Nothing
        '
        'SwLabel26
        '
        Me.SwLabel26.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel26.Location = New System.Drawing.Point(3, 111)
        Me.SwLabel26.Name = "SwLabel26"
        Me.SwLabel26.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel26.TabIndex = 6
        Me.SwLabel26.Text = "City:"
        Me.SwLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel26.ZControlId = 0
        '
        'txtAddress2
        '
        Me.txtAddress2.EnableSpellChecking = False
        Me.txtAddress2.Location = New System.Drawing.Point(123, 79)
        Me.txtAddress2.MaxLength = 40
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(344, 24)
        Me.txtAddress2.TabIndex = 5
        Me.txtAddress2.Z_Val_FieldReference = Nothing
        Me.txtAddress2.Z_Val_MaskEdit = ""
        Me.txtAddress2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtAddress2.Z_Val_Required = False
        Me.txtAddress2.Z_Val_ShowErrorIcon = False
        Me.txtAddress2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtAddress2.Z_Val_ValidText = Nothing
        Me.txtAddress2.ZColumnName = "address2"
        Me.txtAddress2.ZControlId = 0
        Me.txtAddress2.ZDataType = Nothing
        Me.txtAddress2.ZIsKey = False
        Me.txtAddress2.ZNotesMiscKey = False
        Me.txtAddress2.ZScreenPartId = 0
        Me.txtAddress2.ZTableName = Nothing
        '
        'TabPageWorkDays
        '
        Me.TabPageWorkDays.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageWorkDays.Controls.Add(Me.SwLabel23)
        Me.TabPageWorkDays.Controls.Add(Me.cbMonday)
        Me.TabPageWorkDays.Controls.Add(Me.cbTuesday)
        Me.TabPageWorkDays.Controls.Add(Me.cbWednesday)
        Me.TabPageWorkDays.Controls.Add(Me.cbThursday)
        Me.TabPageWorkDays.Controls.Add(Me.cbFriday)
        Me.TabPageWorkDays.Controls.Add(Me.cbSaturday)
        Me.TabPageWorkDays.Controls.Add(Me.cbSunday)
        Me.TabPageWorkDays.Controls.Add(Me.cmbMondayStartTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbMondayBreakStartTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbTuesdayStartTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbTuesdayBreakStartTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbWednesdayStartTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbWednesdayBreakStartTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbThursdayStartTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbThursdayBreakStartTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbFridayStartTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbFridayBreakStartTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbSaturdayStartTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbSaturdayBreakStartTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbSundayStartTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbSundayBreakStartTime)
        Me.TabPageWorkDays.Controls.Add(Me.Label2)
        Me.TabPageWorkDays.Controls.Add(Me.Label3)
        Me.TabPageWorkDays.Controls.Add(Me.cmbMondayBreakEndTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbMondayEndTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbTuesdayBreakEndTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbTuesdayEndTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbWednesdayBreakEndTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbWednesdayEndTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbThursdayBreakEndTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbThursdayEndTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbFridayBreakEndTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbFridayEndTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbSaturdayBreakEndTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbSaturdayEndTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbSundayBreakEndTime)
        Me.TabPageWorkDays.Controls.Add(Me.cmbSundayEndTime)
        Me.TabPageWorkDays.Controls.Add(Me.Label7)
        Me.TabPageWorkDays.Controls.Add(Me.Label6)
        Me.TabPageWorkDays.Location = New System.Drawing.Point(4, 27)
        Me.TabPageWorkDays.Name = "TabPageWorkDays"
        Me.TabPageWorkDays.Size = New System.Drawing.Size(815, 573)
        Me.TabPageWorkDays.TabIndex = 4
        Me.TabPageWorkDays.Text = "Work Days"
        '
        'SwLabel23
        '
        Me.SwLabel23.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel23.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel23.Location = New System.Drawing.Point(346, 13)
        Me.SwLabel23.Name = "SwLabel23"
        Me.SwLabel23.Size = New System.Drawing.Size(113, 24)
        Me.SwLabel23.TabIndex = 40
        Me.SwLabel23.Text = "Work Days"
        Me.SwLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel23.ZControlId = 0
        '
        'cbMonday
        '
        Me.cbMonday.AutoSize = True
        Me.cbMonday.BackColor = System.Drawing.Color.Transparent
        Me.cbMonday.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cbMonday.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMonday.Location = New System.Drawing.Point(135, 44)
        Me.cbMonday.Margin = New System.Windows.Forms.Padding(4)
        Me.cbMonday.Name = "cbMonday"
        Me.cbMonday.Size = New System.Drawing.Size(62, 35)
        Me.cbMonday.TabIndex = 0
        Me.cbMonday.Text = "Monday"
        Me.cbMonday.UseVisualStyleBackColor = False
        Me.cbMonday.ZCheckedColor = 0
        Me.cbMonday.ZColumnName = "monday"
        Me.cbMonday.ZControlId = 0
        Me.cbMonday.ZDatabaseValue = Nothing
        Me.cbMonday.ZIsKey = False
        Me.cbMonday.ZSaveValue = "Y"
        Me.cbMonday.ZTableName = Nothing
        '
        'cbTuesday
        '
        Me.cbTuesday.AutoSize = True
        Me.cbTuesday.BackColor = System.Drawing.Color.Transparent
        Me.cbTuesday.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cbTuesday.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTuesday.Location = New System.Drawing.Point(231, 44)
        Me.cbTuesday.Margin = New System.Windows.Forms.Padding(4)
        Me.cbTuesday.Name = "cbTuesday"
        Me.cbTuesday.Size = New System.Drawing.Size(67, 35)
        Me.cbTuesday.TabIndex = 5
        Me.cbTuesday.Text = "Tuesday"
        Me.cbTuesday.UseVisualStyleBackColor = False
        Me.cbTuesday.ZCheckedColor = 0
        Me.cbTuesday.ZColumnName = "tuesday"
        Me.cbTuesday.ZControlId = 0
        Me.cbTuesday.ZDatabaseValue = Nothing
        Me.cbTuesday.ZIsKey = False
        Me.cbTuesday.ZSaveValue = "Y"
        Me.cbTuesday.ZTableName = Nothing
        '
        'cbWednesday
        '
        Me.cbWednesday.AutoSize = True
        Me.cbWednesday.BackColor = System.Drawing.Color.Transparent
        Me.cbWednesday.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cbWednesday.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbWednesday.Location = New System.Drawing.Point(326, 44)
        Me.cbWednesday.Margin = New System.Windows.Forms.Padding(4)
        Me.cbWednesday.Name = "cbWednesday"
        Me.cbWednesday.Size = New System.Drawing.Size(87, 35)
        Me.cbWednesday.TabIndex = 10
        Me.cbWednesday.Text = "Wednesday"
        Me.cbWednesday.UseVisualStyleBackColor = False
        Me.cbWednesday.ZCheckedColor = 0
        Me.cbWednesday.ZColumnName = "wednesday"
        Me.cbWednesday.ZControlId = 0
        Me.cbWednesday.ZDatabaseValue = Nothing
        Me.cbWednesday.ZIsKey = False
        Me.cbWednesday.ZSaveValue = "Y"
        Me.cbWednesday.ZTableName = Nothing
        '
        'cbThursday
        '
        Me.cbThursday.AutoSize = True
        Me.cbThursday.BackColor = System.Drawing.Color.Transparent
        Me.cbThursday.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cbThursday.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbThursday.Location = New System.Drawing.Point(434, 44)
        Me.cbThursday.Margin = New System.Windows.Forms.Padding(4)
        Me.cbThursday.Name = "cbThursday"
        Me.cbThursday.Size = New System.Drawing.Size(72, 35)
        Me.cbThursday.TabIndex = 15
        Me.cbThursday.Text = "Thursday"
        Me.cbThursday.UseVisualStyleBackColor = False
        Me.cbThursday.ZCheckedColor = 0
        Me.cbThursday.ZColumnName = "thursday"
        Me.cbThursday.ZControlId = 0
        Me.cbThursday.ZDatabaseValue = Nothing
        Me.cbThursday.ZIsKey = False
        Me.cbThursday.ZSaveValue = "Y"
        Me.cbThursday.ZTableName = Nothing
        '
        'cbFriday
        '
        Me.cbFriday.AutoSize = True
        Me.cbFriday.BackColor = System.Drawing.Color.Transparent
        Me.cbFriday.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cbFriday.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFriday.Location = New System.Drawing.Point(544, 44)
        Me.cbFriday.Margin = New System.Windows.Forms.Padding(4)
        Me.cbFriday.Name = "cbFriday"
        Me.cbFriday.Size = New System.Drawing.Size(51, 35)
        Me.cbFriday.TabIndex = 20
        Me.cbFriday.Text = "Friday"
        Me.cbFriday.UseVisualStyleBackColor = False
        Me.cbFriday.ZCheckedColor = 0
        Me.cbFriday.ZColumnName = "friday"
        Me.cbFriday.ZControlId = 0
        Me.cbFriday.ZDatabaseValue = Nothing
        Me.cbFriday.ZIsKey = False
        Me.cbFriday.ZSaveValue = "Y"
        Me.cbFriday.ZTableName = Nothing
        '
        'cbSaturday
        '
        Me.cbSaturday.AutoSize = True
        Me.cbSaturday.BackColor = System.Drawing.Color.Transparent
        Me.cbSaturday.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cbSaturday.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSaturday.Location = New System.Drawing.Point(629, 44)
        Me.cbSaturday.Margin = New System.Windows.Forms.Padding(4)
        Me.cbSaturday.Name = "cbSaturday"
        Me.cbSaturday.Size = New System.Drawing.Size(69, 35)
        Me.cbSaturday.TabIndex = 25
        Me.cbSaturday.Text = "Saturday"
        Me.cbSaturday.UseVisualStyleBackColor = False
        Me.cbSaturday.ZCheckedColor = 0
        Me.cbSaturday.ZColumnName = "saturday"
        Me.cbSaturday.ZControlId = 0
        Me.cbSaturday.ZDatabaseValue = Nothing
        Me.cbSaturday.ZIsKey = False
        Me.cbSaturday.ZSaveValue = "Y"
        Me.cbSaturday.ZTableName = Nothing
        '
        'cbSunday
        '
        Me.cbSunday.AutoSize = True
        Me.cbSunday.BackColor = System.Drawing.Color.Transparent
        Me.cbSunday.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cbSunday.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSunday.Location = New System.Drawing.Point(728, 44)
        Me.cbSunday.Margin = New System.Windows.Forms.Padding(4)
        Me.cbSunday.Name = "cbSunday"
        Me.cbSunday.Size = New System.Drawing.Size(60, 35)
        Me.cbSunday.TabIndex = 30
        Me.cbSunday.Text = "Sunday"
        Me.cbSunday.UseVisualStyleBackColor = False
        Me.cbSunday.ZCheckedColor = 0
        Me.cbSunday.ZColumnName = "sunday"
        Me.cbSunday.ZControlId = 0
        Me.cbSunday.ZDatabaseValue = Nothing
        Me.cbSunday.ZIsKey = False
        Me.cbSunday.ZSaveValue = "Y"
        Me.cbSunday.ZTableName = Nothing
        '
        'cmbMondayStartTime
        '
        Me.cmbMondayStartTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMondayStartTime.Enabled = False
        Me.cmbMondayStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMondayStartTime.FormattingEnabled = True
        Me.cmbMondayStartTime.Location = New System.Drawing.Point(123, 86)
        Me.cmbMondayStartTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMondayStartTime.Name = "cmbMondayStartTime"
        Me.cmbMondayStartTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbMondayStartTime.TabIndex = 1
        Me.cmbMondayStartTime.ZColumnName = "monday_start_time"
        Me.cmbMondayStartTime.ZComboBoxId = -131
        Me.cmbMondayStartTime.ZControlId = 0
        Me.cmbMondayStartTime.ZDataType = "String"
        Me.cmbMondayStartTime.ZIsKey = False
        Me.cmbMondayStartTime.ZTableName = Nothing
        '
        'cmbMondayBreakStartTime
        '
        Me.cmbMondayBreakStartTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMondayBreakStartTime.Enabled = False
        Me.cmbMondayBreakStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMondayBreakStartTime.FormattingEnabled = True
        Me.cmbMondayBreakStartTime.Location = New System.Drawing.Point(123, 118)
        Me.cmbMondayBreakStartTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMondayBreakStartTime.Name = "cmbMondayBreakStartTime"
        Me.cmbMondayBreakStartTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbMondayBreakStartTime.TabIndex = 2
        Me.cmbMondayBreakStartTime.ZColumnName = "monday_break_start_time"
        Me.cmbMondayBreakStartTime.ZComboBoxId = -131
        Me.cmbMondayBreakStartTime.ZControlId = 0
        Me.cmbMondayBreakStartTime.ZDataType = "String"
        Me.cmbMondayBreakStartTime.ZIsKey = False
        Me.cmbMondayBreakStartTime.ZTableName = Nothing
        '
        'cmbTuesdayStartTime
        '
        Me.cmbTuesdayStartTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTuesdayStartTime.Enabled = False
        Me.cmbTuesdayStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTuesdayStartTime.FormattingEnabled = True
        Me.cmbTuesdayStartTime.Location = New System.Drawing.Point(221, 86)
        Me.cmbTuesdayStartTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbTuesdayStartTime.Name = "cmbTuesdayStartTime"
        Me.cmbTuesdayStartTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbTuesdayStartTime.TabIndex = 6
        Me.cmbTuesdayStartTime.ZColumnName = "tuesday_start_time"
        Me.cmbTuesdayStartTime.ZComboBoxId = -131
        Me.cmbTuesdayStartTime.ZControlId = 0
        Me.cmbTuesdayStartTime.ZDataType = "String"
        Me.cmbTuesdayStartTime.ZIsKey = False
        Me.cmbTuesdayStartTime.ZTableName = Nothing
        '
        'cmbTuesdayBreakStartTime
        '
        Me.cmbTuesdayBreakStartTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTuesdayBreakStartTime.Enabled = False
        Me.cmbTuesdayBreakStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTuesdayBreakStartTime.FormattingEnabled = True
        Me.cmbTuesdayBreakStartTime.Location = New System.Drawing.Point(221, 118)
        Me.cmbTuesdayBreakStartTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbTuesdayBreakStartTime.Name = "cmbTuesdayBreakStartTime"
        Me.cmbTuesdayBreakStartTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbTuesdayBreakStartTime.TabIndex = 7
        Me.cmbTuesdayBreakStartTime.ZColumnName = "tuesday_break_start_time"
        Me.cmbTuesdayBreakStartTime.ZComboBoxId = -131
        Me.cmbTuesdayBreakStartTime.ZControlId = 0
        Me.cmbTuesdayBreakStartTime.ZDataType = "String"
        Me.cmbTuesdayBreakStartTime.ZIsKey = False
        Me.cmbTuesdayBreakStartTime.ZTableName = Nothing
        '
        'cmbWednesdayStartTime
        '
        Me.cmbWednesdayStartTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWednesdayStartTime.Enabled = False
        Me.cmbWednesdayStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbWednesdayStartTime.FormattingEnabled = True
        Me.cmbWednesdayStartTime.Location = New System.Drawing.Point(326, 86)
        Me.cmbWednesdayStartTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbWednesdayStartTime.Name = "cmbWednesdayStartTime"
        Me.cmbWednesdayStartTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbWednesdayStartTime.TabIndex = 11
        Me.cmbWednesdayStartTime.ZColumnName = "wednesday_start_time"
        Me.cmbWednesdayStartTime.ZComboBoxId = -131
        Me.cmbWednesdayStartTime.ZControlId = 0
        Me.cmbWednesdayStartTime.ZDataType = "String"
        Me.cmbWednesdayStartTime.ZIsKey = False
        Me.cmbWednesdayStartTime.ZTableName = Nothing
        '
        'cmbWednesdayBreakStartTime
        '
        Me.cmbWednesdayBreakStartTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWednesdayBreakStartTime.Enabled = False
        Me.cmbWednesdayBreakStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbWednesdayBreakStartTime.FormattingEnabled = True
        Me.cmbWednesdayBreakStartTime.Location = New System.Drawing.Point(326, 118)
        Me.cmbWednesdayBreakStartTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbWednesdayBreakStartTime.Name = "cmbWednesdayBreakStartTime"
        Me.cmbWednesdayBreakStartTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbWednesdayBreakStartTime.TabIndex = 12
        Me.cmbWednesdayBreakStartTime.ZColumnName = "wednesday_break_start_time"
        Me.cmbWednesdayBreakStartTime.ZComboBoxId = -131
        Me.cmbWednesdayBreakStartTime.ZControlId = 0
        Me.cmbWednesdayBreakStartTime.ZDataType = "String"
        Me.cmbWednesdayBreakStartTime.ZIsKey = False
        Me.cmbWednesdayBreakStartTime.ZTableName = Nothing
        '
        'cmbThursdayStartTime
        '
        Me.cmbThursdayStartTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThursdayStartTime.Enabled = False
        Me.cmbThursdayStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbThursdayStartTime.FormattingEnabled = True
        Me.cmbThursdayStartTime.Location = New System.Drawing.Point(428, 86)
        Me.cmbThursdayStartTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbThursdayStartTime.Name = "cmbThursdayStartTime"
        Me.cmbThursdayStartTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbThursdayStartTime.TabIndex = 16
        Me.cmbThursdayStartTime.ZColumnName = "thursday_start_time"
        Me.cmbThursdayStartTime.ZComboBoxId = -131
        Me.cmbThursdayStartTime.ZControlId = 0
        Me.cmbThursdayStartTime.ZDataType = "String"
        Me.cmbThursdayStartTime.ZIsKey = False
        Me.cmbThursdayStartTime.ZTableName = Nothing
        '
        'cmbThursdayBreakStartTime
        '
        Me.cmbThursdayBreakStartTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThursdayBreakStartTime.Enabled = False
        Me.cmbThursdayBreakStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbThursdayBreakStartTime.FormattingEnabled = True
        Me.cmbThursdayBreakStartTime.Location = New System.Drawing.Point(428, 118)
        Me.cmbThursdayBreakStartTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbThursdayBreakStartTime.Name = "cmbThursdayBreakStartTime"
        Me.cmbThursdayBreakStartTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbThursdayBreakStartTime.TabIndex = 17
        Me.cmbThursdayBreakStartTime.ZColumnName = "thursday_break_start_time"
        Me.cmbThursdayBreakStartTime.ZComboBoxId = -131
        Me.cmbThursdayBreakStartTime.ZControlId = 0
        Me.cmbThursdayBreakStartTime.ZDataType = "String"
        Me.cmbThursdayBreakStartTime.ZIsKey = False
        Me.cmbThursdayBreakStartTime.ZTableName = Nothing
        '
        'cmbFridayStartTime
        '
        Me.cmbFridayStartTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFridayStartTime.Enabled = False
        Me.cmbFridayStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFridayStartTime.FormattingEnabled = True
        Me.cmbFridayStartTime.Location = New System.Drawing.Point(526, 86)
        Me.cmbFridayStartTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbFridayStartTime.Name = "cmbFridayStartTime"
        Me.cmbFridayStartTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbFridayStartTime.TabIndex = 21
        Me.cmbFridayStartTime.ZColumnName = "friday_start_time"
        Me.cmbFridayStartTime.ZComboBoxId = -131
        Me.cmbFridayStartTime.ZControlId = 0
        Me.cmbFridayStartTime.ZDataType = "String"
        Me.cmbFridayStartTime.ZIsKey = False
        Me.cmbFridayStartTime.ZTableName = Nothing
        '
        'cmbFridayBreakStartTime
        '
        Me.cmbFridayBreakStartTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFridayBreakStartTime.Enabled = False
        Me.cmbFridayBreakStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFridayBreakStartTime.FormattingEnabled = True
        Me.cmbFridayBreakStartTime.Location = New System.Drawing.Point(526, 118)
        Me.cmbFridayBreakStartTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbFridayBreakStartTime.Name = "cmbFridayBreakStartTime"
        Me.cmbFridayBreakStartTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbFridayBreakStartTime.TabIndex = 22
        Me.cmbFridayBreakStartTime.ZColumnName = "friday_break_start_time"
        Me.cmbFridayBreakStartTime.ZComboBoxId = -131
        Me.cmbFridayBreakStartTime.ZControlId = 0
        Me.cmbFridayBreakStartTime.ZDataType = "String"
        Me.cmbFridayBreakStartTime.ZIsKey = False
        Me.cmbFridayBreakStartTime.ZTableName = Nothing
        '
        'cmbSaturdayStartTime
        '
        Me.cmbSaturdayStartTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSaturdayStartTime.Enabled = False
        Me.cmbSaturdayStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSaturdayStartTime.FormattingEnabled = True
        Me.cmbSaturdayStartTime.Location = New System.Drawing.Point(622, 86)
        Me.cmbSaturdayStartTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbSaturdayStartTime.Name = "cmbSaturdayStartTime"
        Me.cmbSaturdayStartTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbSaturdayStartTime.TabIndex = 26
        Me.cmbSaturdayStartTime.ZColumnName = "saturday_start_time"
        Me.cmbSaturdayStartTime.ZComboBoxId = -131
        Me.cmbSaturdayStartTime.ZControlId = 0
        Me.cmbSaturdayStartTime.ZDataType = "String"
        Me.cmbSaturdayStartTime.ZIsKey = False
        Me.cmbSaturdayStartTime.ZTableName = Nothing
        '
        'cmbSaturdayBreakStartTime
        '
        Me.cmbSaturdayBreakStartTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSaturdayBreakStartTime.Enabled = False
        Me.cmbSaturdayBreakStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSaturdayBreakStartTime.FormattingEnabled = True
        Me.cmbSaturdayBreakStartTime.Location = New System.Drawing.Point(622, 118)
        Me.cmbSaturdayBreakStartTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbSaturdayBreakStartTime.Name = "cmbSaturdayBreakStartTime"
        Me.cmbSaturdayBreakStartTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbSaturdayBreakStartTime.TabIndex = 27
        Me.cmbSaturdayBreakStartTime.ZColumnName = "saturday_break_start_time"
        Me.cmbSaturdayBreakStartTime.ZComboBoxId = -131
        Me.cmbSaturdayBreakStartTime.ZControlId = 0
        Me.cmbSaturdayBreakStartTime.ZDataType = "String"
        Me.cmbSaturdayBreakStartTime.ZIsKey = False
        Me.cmbSaturdayBreakStartTime.ZTableName = Nothing
        '
        'cmbSundayStartTime
        '
        Me.cmbSundayStartTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSundayStartTime.Enabled = False
        Me.cmbSundayStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSundayStartTime.FormattingEnabled = True
        Me.cmbSundayStartTime.Location = New System.Drawing.Point(717, 86)
        Me.cmbSundayStartTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbSundayStartTime.Name = "cmbSundayStartTime"
        Me.cmbSundayStartTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbSundayStartTime.TabIndex = 31
        Me.cmbSundayStartTime.ZColumnName = "sunday_start_time"
        Me.cmbSundayStartTime.ZComboBoxId = -131
        Me.cmbSundayStartTime.ZControlId = 0
        Me.cmbSundayStartTime.ZDataType = "String"
        Me.cmbSundayStartTime.ZIsKey = False
        Me.cmbSundayStartTime.ZTableName = Nothing
        '
        'cmbSundayBreakStartTime
        '
        Me.cmbSundayBreakStartTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSundayBreakStartTime.Enabled = False
        Me.cmbSundayBreakStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSundayBreakStartTime.FormattingEnabled = True
        Me.cmbSundayBreakStartTime.Location = New System.Drawing.Point(717, 118)
        Me.cmbSundayBreakStartTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbSundayBreakStartTime.Name = "cmbSundayBreakStartTime"
        Me.cmbSundayBreakStartTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbSundayBreakStartTime.TabIndex = 32
        Me.cmbSundayBreakStartTime.ZColumnName = "sunday_break_start_time"
        Me.cmbSundayBreakStartTime.ZComboBoxId = -131
        Me.cmbSundayBreakStartTime.ZControlId = 0
        Me.cmbSundayBreakStartTime.ZDataType = "String"
        Me.cmbSundayBreakStartTime.ZIsKey = False
        Me.cmbSundayBreakStartTime.ZTableName = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 91)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 17)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Start Time:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.ZControlId = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 122)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 17)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Lunch Time:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.ZControlId = 0
        '
        'cmbMondayBreakEndTime
        '
        Me.cmbMondayBreakEndTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMondayBreakEndTime.Enabled = False
        Me.cmbMondayBreakEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMondayBreakEndTime.FormattingEnabled = True
        Me.cmbMondayBreakEndTime.Location = New System.Drawing.Point(123, 151)
        Me.cmbMondayBreakEndTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMondayBreakEndTime.Name = "cmbMondayBreakEndTime"
        Me.cmbMondayBreakEndTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbMondayBreakEndTime.TabIndex = 3
        Me.cmbMondayBreakEndTime.ZColumnName = "monday_break_end_time"
        Me.cmbMondayBreakEndTime.ZComboBoxId = -131
        Me.cmbMondayBreakEndTime.ZControlId = 0
        Me.cmbMondayBreakEndTime.ZDataType = "String"
        Me.cmbMondayBreakEndTime.ZIsKey = False
        Me.cmbMondayBreakEndTime.ZTableName = Nothing
        '
        'cmbMondayEndTime
        '
        Me.cmbMondayEndTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMondayEndTime.Enabled = False
        Me.cmbMondayEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMondayEndTime.FormattingEnabled = True
        Me.cmbMondayEndTime.Location = New System.Drawing.Point(123, 182)
        Me.cmbMondayEndTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMondayEndTime.Name = "cmbMondayEndTime"
        Me.cmbMondayEndTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbMondayEndTime.TabIndex = 4
        Me.cmbMondayEndTime.ZColumnName = "monday_end_time"
        Me.cmbMondayEndTime.ZComboBoxId = -131
        Me.cmbMondayEndTime.ZControlId = 0
        Me.cmbMondayEndTime.ZDataType = "String"
        Me.cmbMondayEndTime.ZIsKey = False
        Me.cmbMondayEndTime.ZTableName = Nothing
        '
        'cmbTuesdayBreakEndTime
        '
        Me.cmbTuesdayBreakEndTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTuesdayBreakEndTime.Enabled = False
        Me.cmbTuesdayBreakEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTuesdayBreakEndTime.FormattingEnabled = True
        Me.cmbTuesdayBreakEndTime.Location = New System.Drawing.Point(221, 151)
        Me.cmbTuesdayBreakEndTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbTuesdayBreakEndTime.Name = "cmbTuesdayBreakEndTime"
        Me.cmbTuesdayBreakEndTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbTuesdayBreakEndTime.TabIndex = 8
        Me.cmbTuesdayBreakEndTime.ZColumnName = "tuesday_break_end_time"
        Me.cmbTuesdayBreakEndTime.ZComboBoxId = -131
        Me.cmbTuesdayBreakEndTime.ZControlId = 0
        Me.cmbTuesdayBreakEndTime.ZDataType = "String"
        Me.cmbTuesdayBreakEndTime.ZIsKey = False
        Me.cmbTuesdayBreakEndTime.ZTableName = Nothing
        '
        'cmbTuesdayEndTime
        '
        Me.cmbTuesdayEndTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTuesdayEndTime.Enabled = False
        Me.cmbTuesdayEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTuesdayEndTime.FormattingEnabled = True
        Me.cmbTuesdayEndTime.Location = New System.Drawing.Point(221, 182)
        Me.cmbTuesdayEndTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbTuesdayEndTime.Name = "cmbTuesdayEndTime"
        Me.cmbTuesdayEndTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbTuesdayEndTime.TabIndex = 9
        Me.cmbTuesdayEndTime.ZColumnName = "tuesday_end_time"
        Me.cmbTuesdayEndTime.ZComboBoxId = -131
        Me.cmbTuesdayEndTime.ZControlId = 0
        Me.cmbTuesdayEndTime.ZDataType = "String"
        Me.cmbTuesdayEndTime.ZIsKey = False
        Me.cmbTuesdayEndTime.ZTableName = Nothing
        '
        'cmbWednesdayBreakEndTime
        '
        Me.cmbWednesdayBreakEndTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWednesdayBreakEndTime.Enabled = False
        Me.cmbWednesdayBreakEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbWednesdayBreakEndTime.FormattingEnabled = True
        Me.cmbWednesdayBreakEndTime.Location = New System.Drawing.Point(326, 151)
        Me.cmbWednesdayBreakEndTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbWednesdayBreakEndTime.Name = "cmbWednesdayBreakEndTime"
        Me.cmbWednesdayBreakEndTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbWednesdayBreakEndTime.TabIndex = 13
        Me.cmbWednesdayBreakEndTime.ZColumnName = "wednesday_break_end_time"
        Me.cmbWednesdayBreakEndTime.ZComboBoxId = -131
        Me.cmbWednesdayBreakEndTime.ZControlId = 0
        Me.cmbWednesdayBreakEndTime.ZDataType = "String"
        Me.cmbWednesdayBreakEndTime.ZIsKey = False
        Me.cmbWednesdayBreakEndTime.ZTableName = Nothing
        '
        'cmbWednesdayEndTime
        '
        Me.cmbWednesdayEndTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWednesdayEndTime.Enabled = False
        Me.cmbWednesdayEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbWednesdayEndTime.FormattingEnabled = True
        Me.cmbWednesdayEndTime.Location = New System.Drawing.Point(326, 182)
        Me.cmbWednesdayEndTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbWednesdayEndTime.Name = "cmbWednesdayEndTime"
        Me.cmbWednesdayEndTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbWednesdayEndTime.TabIndex = 14
        Me.cmbWednesdayEndTime.ZColumnName = "wednesday_end_time"
        Me.cmbWednesdayEndTime.ZComboBoxId = -131
        Me.cmbWednesdayEndTime.ZControlId = 0
        Me.cmbWednesdayEndTime.ZDataType = "String"
        Me.cmbWednesdayEndTime.ZIsKey = False
        Me.cmbWednesdayEndTime.ZTableName = Nothing
        '
        'cmbThursdayBreakEndTime
        '
        Me.cmbThursdayBreakEndTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThursdayBreakEndTime.Enabled = False
        Me.cmbThursdayBreakEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbThursdayBreakEndTime.FormattingEnabled = True
        Me.cmbThursdayBreakEndTime.Location = New System.Drawing.Point(428, 151)
        Me.cmbThursdayBreakEndTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbThursdayBreakEndTime.Name = "cmbThursdayBreakEndTime"
        Me.cmbThursdayBreakEndTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbThursdayBreakEndTime.TabIndex = 18
        Me.cmbThursdayBreakEndTime.ZColumnName = "thursday_break_end_time"
        Me.cmbThursdayBreakEndTime.ZComboBoxId = -131
        Me.cmbThursdayBreakEndTime.ZControlId = 0
        Me.cmbThursdayBreakEndTime.ZDataType = "String"
        Me.cmbThursdayBreakEndTime.ZIsKey = False
        Me.cmbThursdayBreakEndTime.ZTableName = Nothing
        '
        'cmbThursdayEndTime
        '
        Me.cmbThursdayEndTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThursdayEndTime.Enabled = False
        Me.cmbThursdayEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbThursdayEndTime.FormattingEnabled = True
        Me.cmbThursdayEndTime.Location = New System.Drawing.Point(428, 182)
        Me.cmbThursdayEndTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbThursdayEndTime.Name = "cmbThursdayEndTime"
        Me.cmbThursdayEndTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbThursdayEndTime.TabIndex = 19
        Me.cmbThursdayEndTime.ZColumnName = "thursday_end_time"
        Me.cmbThursdayEndTime.ZComboBoxId = -131
        Me.cmbThursdayEndTime.ZControlId = 0
        Me.cmbThursdayEndTime.ZDataType = "String"
        Me.cmbThursdayEndTime.ZIsKey = False
        Me.cmbThursdayEndTime.ZTableName = Nothing
        '
        'cmbFridayBreakEndTime
        '
        Me.cmbFridayBreakEndTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFridayBreakEndTime.Enabled = False
        Me.cmbFridayBreakEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFridayBreakEndTime.FormattingEnabled = True
        Me.cmbFridayBreakEndTime.Location = New System.Drawing.Point(526, 151)
        Me.cmbFridayBreakEndTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbFridayBreakEndTime.Name = "cmbFridayBreakEndTime"
        Me.cmbFridayBreakEndTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbFridayBreakEndTime.TabIndex = 23
        Me.cmbFridayBreakEndTime.ZColumnName = "friday_break_end_time"
        Me.cmbFridayBreakEndTime.ZComboBoxId = -131
        Me.cmbFridayBreakEndTime.ZControlId = 0
        Me.cmbFridayBreakEndTime.ZDataType = "String"
        Me.cmbFridayBreakEndTime.ZIsKey = False
        Me.cmbFridayBreakEndTime.ZTableName = Nothing
        '
        'cmbFridayEndTime
        '
        Me.cmbFridayEndTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFridayEndTime.Enabled = False
        Me.cmbFridayEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFridayEndTime.FormattingEnabled = True
        Me.cmbFridayEndTime.Location = New System.Drawing.Point(526, 182)
        Me.cmbFridayEndTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbFridayEndTime.Name = "cmbFridayEndTime"
        Me.cmbFridayEndTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbFridayEndTime.TabIndex = 24
        Me.cmbFridayEndTime.ZColumnName = "friday_end_time"
        Me.cmbFridayEndTime.ZComboBoxId = -131
        Me.cmbFridayEndTime.ZControlId = 0
        Me.cmbFridayEndTime.ZDataType = "String"
        Me.cmbFridayEndTime.ZIsKey = False
        Me.cmbFridayEndTime.ZTableName = Nothing
        '
        'cmbSaturdayBreakEndTime
        '
        Me.cmbSaturdayBreakEndTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSaturdayBreakEndTime.Enabled = False
        Me.cmbSaturdayBreakEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSaturdayBreakEndTime.FormattingEnabled = True
        Me.cmbSaturdayBreakEndTime.Location = New System.Drawing.Point(622, 151)
        Me.cmbSaturdayBreakEndTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbSaturdayBreakEndTime.Name = "cmbSaturdayBreakEndTime"
        Me.cmbSaturdayBreakEndTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbSaturdayBreakEndTime.TabIndex = 28
        Me.cmbSaturdayBreakEndTime.ZColumnName = "saturday_break_end_time"
        Me.cmbSaturdayBreakEndTime.ZComboBoxId = -131
        Me.cmbSaturdayBreakEndTime.ZControlId = 0
        Me.cmbSaturdayBreakEndTime.ZDataType = "String"
        Me.cmbSaturdayBreakEndTime.ZIsKey = False
        Me.cmbSaturdayBreakEndTime.ZTableName = Nothing
        '
        'cmbSaturdayEndTime
        '
        Me.cmbSaturdayEndTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSaturdayEndTime.Enabled = False
        Me.cmbSaturdayEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSaturdayEndTime.FormattingEnabled = True
        Me.cmbSaturdayEndTime.Location = New System.Drawing.Point(622, 182)
        Me.cmbSaturdayEndTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbSaturdayEndTime.Name = "cmbSaturdayEndTime"
        Me.cmbSaturdayEndTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbSaturdayEndTime.TabIndex = 29
        Me.cmbSaturdayEndTime.ZColumnName = "saturday_end_time"
        Me.cmbSaturdayEndTime.ZComboBoxId = -131
        Me.cmbSaturdayEndTime.ZControlId = 0
        Me.cmbSaturdayEndTime.ZDataType = "String"
        Me.cmbSaturdayEndTime.ZIsKey = False
        Me.cmbSaturdayEndTime.ZTableName = Nothing
        '
        'cmbSundayBreakEndTime
        '
        Me.cmbSundayBreakEndTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSundayBreakEndTime.Enabled = False
        Me.cmbSundayBreakEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSundayBreakEndTime.FormattingEnabled = True
        Me.cmbSundayBreakEndTime.Location = New System.Drawing.Point(717, 151)
        Me.cmbSundayBreakEndTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbSundayBreakEndTime.Name = "cmbSundayBreakEndTime"
        Me.cmbSundayBreakEndTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbSundayBreakEndTime.TabIndex = 33
        Me.cmbSundayBreakEndTime.ZColumnName = "sunday_break_end_time"
        Me.cmbSundayBreakEndTime.ZComboBoxId = -131
        Me.cmbSundayBreakEndTime.ZControlId = 0
        Me.cmbSundayBreakEndTime.ZDataType = "String"
        Me.cmbSundayBreakEndTime.ZIsKey = False
        Me.cmbSundayBreakEndTime.ZTableName = Nothing
        '
        'cmbSundayEndTime
        '
        Me.cmbSundayEndTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSundayEndTime.Enabled = False
        Me.cmbSundayEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSundayEndTime.FormattingEnabled = True
        Me.cmbSundayEndTime.Location = New System.Drawing.Point(717, 182)
        Me.cmbSundayEndTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbSundayEndTime.Name = "cmbSundayEndTime"
        Me.cmbSundayEndTime.Size = New System.Drawing.Size(84, 24)
        Me.cmbSundayEndTime.TabIndex = 34
        Me.cmbSundayEndTime.ZColumnName = "sunday_end_time"
        Me.cmbSundayEndTime.ZComboBoxId = -131
        Me.cmbSundayEndTime.ZControlId = 0
        Me.cmbSundayEndTime.ZDataType = "String"
        Me.cmbSundayEndTime.ZIsKey = False
        Me.cmbSundayEndTime.ZTableName = Nothing
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 155)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 17)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "Lunch End Time:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.ZControlId = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 186)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 17)
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "End Time:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.ZControlId = 0
        '
        'btnPhysiotec
        '
        Me.btnPhysiotec.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnPhysiotec.Location = New System.Drawing.Point(4, 527)
        Me.btnPhysiotec.Name = "btnPhysiotec"
        Me.btnPhysiotec.Size = New System.Drawing.Size(72, 72)
        Me.btnPhysiotec.TabIndex = 28
        Me.btnPhysiotec.Text = "Add Physio Tec"
        Me.btnPhysiotec.Visible = False
        Me.btnPhysiotec.ZControlId = 0
        '
        'SwButtonGeneric1
        '
        Me.SwButtonGeneric1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SwButtonGeneric1.Location = New System.Drawing.Point(4, 527)
        Me.SwButtonGeneric1.Name = "SwButtonGeneric1"
        Me.SwButtonGeneric1.Size = New System.Drawing.Size(72, 72)
        Me.SwButtonGeneric1.TabIndex = 28
        Me.SwButtonGeneric1.Text = "Add Physio Tec"
        Me.SwButtonGeneric1.Visible = False
        Me.SwButtonGeneric1.ZControlId = 0
        '
        'ProviderEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(903, 604)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ProviderEdit"
        Me.Text = "Provider Edit"
        Me.ZScreenId = 513
        Me.ZTableName = "providers"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ipSignature, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.tabPageGoogleSync.ResumeLayout(False)
        Me.tabPageGoogleSync.PerformLayout()
        Me.TabPageBilling.ResumeLayout(False)
        Me.TabPageBilling.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabPageWorkDays.ResumeLayout(False)
        Me.TabPageWorkDays.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
