Partial Class InsuranceEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtName = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtAddress1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtPhone1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtPhone2 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtInsuranceId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtAddress2 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtCity = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtZip = New Melralin.Solutions.swWindowControls.swTextBox
        Me.lblZip = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblState = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbState = New Melralin.Solutions.swWindowControls.swComboBox
        Me.txtFax2 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtFax1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel9 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel10 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox3 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel27 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox2 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel26 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbSopId = New Melralin.Solutions.swWindowControls.swComboBox
        Me.lblSopCode = New Melralin.Solutions.swWindowControls.swLabel
        Me.TabControl1 = New Melralin.Solutions.swWindowControls.swTabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.cbGroupInsurance = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cmbStatus = New Melralin.Solutions.swWindowControls.swComboBox
        Me.lblStatus = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel7 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.SwCheckBox19 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox18 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox17 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox16 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox12 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox10 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel34 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbAllowedProfiles = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cbAlwaysUseCaseProvider = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox7 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSigOnFileBox31 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbBlankAddress2 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox2 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel31 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtPayerSubID = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel30 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtPayerID = New Melralin.Solutions.swWindowControls.swTextBox
        Me.cmbNonPrimaryClaimsSent = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel29 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbBox24j = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbBox31 = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbClaimsSent = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel24 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel28 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbBox29 = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cbDontDuplicateInfo = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel25 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbBox33b = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbPayorType = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel23 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel8 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbBox33a = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbBox25 = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel22 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel11 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbBox33 = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbBox15 = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel21 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel12 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbBox32b = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbBox17a = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel20 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel13 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbBox32a = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbBox17b = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel19 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel14 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbBox32 = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbBox24e = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel18 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel15 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbBox24i = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel17 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel16 = New Melralin.Solutions.swWindowControls.swLabel
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.SwCheckBox15 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox14 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox13 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel35 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox4 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwCheckBox6 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox1 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox11 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel33 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmdClearinghouse = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel32 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox9 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox8 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbNM182Provider = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox5 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox4 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox3 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cmbTaxonomyType = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cbTaxonomy = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbUseRenderingProviderForReferring = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.btnLinkInsurance = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.SwCheckBox20 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'swfrmStandard.pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.btnLinkInsurance)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 563)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnLinkInsurance, 0)
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(8, 13)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 1
        Me.SwLabel1.Text = "Name:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(8, 45)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel2.TabIndex = 3
        Me.SwLabel2.Text = "Address Line 1:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(8, 205)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel3.TabIndex = 13
        Me.SwLabel3.Text = "Phone 1:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(8, 237)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel4.TabIndex = 17
        Me.SwLabel4.Text = "Phone 2:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'txtName
        '
        Me.txtName.EnableSpellChecking = False
        Me.txtName.Location = New System.Drawing.Point(128, 13)
        Me.txtName.MaxLength = 60
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(344, 24)
        Me.txtName.TabIndex = 2
        Me.txtName.Z_Val_FieldReference = Nothing
        Me.txtName.Z_Val_MaskEdit = ""
        Me.txtName.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtName.Z_Val_Required = False
        Me.txtName.Z_Val_ShowErrorIcon = False
        Me.txtName.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtName.Z_Val_ValidText = Nothing
        Me.txtName.ZColumnName = "name"
        Me.txtName.ZControlId = 0
        Me.txtName.ZDataType = Nothing
        Me.txtName.ZIsKey = False
        Me.txtName.ZNotesMiscKey = False
        Me.txtName.ZScreenPartId = 0
        Me.txtName.ZTableName = Nothing
        '
        'txtAddress1
        '
        Me.txtAddress1.EnableSpellChecking = False
        Me.txtAddress1.Location = New System.Drawing.Point(128, 45)
        Me.txtAddress1.MaxLength = 40
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(344, 24)
        Me.txtAddress1.TabIndex = 4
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
        'txtPhone1
        '
        Me.txtPhone1.EnableSpellChecking = False
        Me.txtPhone1.Location = New System.Drawing.Point(128, 205)
        Me.txtPhone1.MaxLength = 30
        Me.txtPhone1.Name = "txtPhone1"
        Me.txtPhone1.Size = New System.Drawing.Size(144, 24)
        Me.txtPhone1.TabIndex = 14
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
        Me.txtPhone2.Location = New System.Drawing.Point(128, 237)
        Me.txtPhone2.MaxLength = 30
        Me.txtPhone2.Name = "txtPhone2"
        Me.txtPhone2.Size = New System.Drawing.Size(144, 24)
        Me.txtPhone2.TabIndex = 18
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
        'txtInsuranceId
        '
        Me.txtInsuranceId.EnableSpellChecking = False
        Me.txtInsuranceId.Location = New System.Drawing.Point(91, 388)
        Me.txtInsuranceId.MaxLength = 14
        Me.txtInsuranceId.Name = "txtInsuranceId"
        Me.txtInsuranceId.Size = New System.Drawing.Size(59, 24)
        Me.txtInsuranceId.TabIndex = 11
        Me.txtInsuranceId.Visible = False
        Me.txtInsuranceId.Z_Val_FieldReference = Nothing
        Me.txtInsuranceId.Z_Val_MaskEdit = ""
        Me.txtInsuranceId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtInsuranceId.Z_Val_Required = False
        Me.txtInsuranceId.Z_Val_ShowErrorIcon = False
        Me.txtInsuranceId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtInsuranceId.Z_Val_ValidText = Nothing
        Me.txtInsuranceId.ZColumnName = "insurance_id"
        Me.txtInsuranceId.ZControlId = 0
        Me.txtInsuranceId.ZDataType = "Number"
        Me.txtInsuranceId.ZIsKey = True
        Me.txtInsuranceId.ZNotesMiscKey = False
        Me.txtInsuranceId.ZScreenPartId = 0
        Me.txtInsuranceId.ZTableName = Nothing
        '
        'txtAddress2
        '
        Me.txtAddress2.EnableSpellChecking = False
        Me.txtAddress2.Location = New System.Drawing.Point(128, 77)
        Me.txtAddress2.MaxLength = 40
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(344, 24)
        Me.txtAddress2.TabIndex = 6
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
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(8, 77)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel6.TabIndex = 5
        Me.SwLabel6.Text = "Address Line 2:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'txtCity
        '
        Me.txtCity.EnableSpellChecking = False
        Me.txtCity.Location = New System.Drawing.Point(128, 109)
        Me.txtCity.MaxLength = 40
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(344, 24)
        Me.txtCity.TabIndex = 8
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
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Location = New System.Drawing.Point(8, 109)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel5.TabIndex = 7
        Me.SwLabel5.Text = "City:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'txtZip
        '
        Me.txtZip.EnableSpellChecking = False
        Me.txtZip.Location = New System.Drawing.Point(128, 173)
        Me.txtZip.MaxLength = 10
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(144, 24)
        Me.txtZip.TabIndex = 12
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
        'lblZip
        '
        Me.lblZip.BackColor = System.Drawing.Color.Transparent
        Me.lblZip.Location = New System.Drawing.Point(8, 173)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Size = New System.Drawing.Size(120, 23)
        Me.lblZip.TabIndex = 11
        Me.lblZip.Text = "ZIP:"
        Me.lblZip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblZip.ZControlId = 0
        '
        'lblState
        '
        Me.lblState.BackColor = System.Drawing.Color.Transparent
        Me.lblState.Location = New System.Drawing.Point(8, 141)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(120, 23)
        Me.lblState.TabIndex = 9
        Me.lblState.Text = "State:"
        Me.lblState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblState.ZControlId = 0
        '
        'cmbState
        '
        Me.cmbState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbState.Location = New System.Drawing.Point(128, 141)
        Me.cmbState.Name = "cmbState"
        Me.cmbState.Size = New System.Drawing.Size(146, 26)
        Me.cmbState.TabIndex = 10
        Me.cmbState.ZColumnName = "state"
        Me.cmbState.ZComboBoxId = 2
        Me.cmbState.ZControlId = 0
        Me.cmbState.ZDataType = "String"
        Me.cmbState.ZIsKey = False
        Me.cmbState.ZTableName = Nothing
        '
        'txtFax2
        '
        Me.txtFax2.EnableSpellChecking = False
        Me.txtFax2.Location = New System.Drawing.Point(128, 301)
        Me.txtFax2.MaxLength = 30
        Me.txtFax2.Name = "txtFax2"
        Me.txtFax2.Size = New System.Drawing.Size(144, 24)
        Me.txtFax2.TabIndex = 24
        Me.txtFax2.Text = "(___) ___-____"
        Me.txtFax2.Z_Val_FieldReference = Nothing
        Me.txtFax2.Z_Val_MaskEdit = "(###) ###-####"
        Me.txtFax2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtFax2.Z_Val_Required = False
        Me.txtFax2.Z_Val_ShowErrorIcon = False
        Me.txtFax2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.PhoneNumber
        Me.txtFax2.Z_Val_ValidText = Nothing
        Me.txtFax2.ZColumnName = "fax2"
        Me.txtFax2.ZControlId = 0
        Me.txtFax2.ZDataType = Nothing
        Me.txtFax2.ZIsKey = False
        Me.txtFax2.ZNotesMiscKey = False
        Me.txtFax2.ZScreenPartId = 0
        Me.txtFax2.ZTableName = Nothing
        '
        'txtFax1
        '
        Me.txtFax1.EnableSpellChecking = False
        Me.txtFax1.Location = New System.Drawing.Point(128, 269)
        Me.txtFax1.MaxLength = 30
        Me.txtFax1.Name = "txtFax1"
        Me.txtFax1.Size = New System.Drawing.Size(144, 24)
        Me.txtFax1.TabIndex = 22
        Me.txtFax1.Text = "(___) ___-____"
        Me.txtFax1.Z_Val_FieldReference = Nothing
        Me.txtFax1.Z_Val_MaskEdit = "(###) ###-####"
        Me.txtFax1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtFax1.Z_Val_Required = False
        Me.txtFax1.Z_Val_ShowErrorIcon = False
        Me.txtFax1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.PhoneNumber
        Me.txtFax1.Z_Val_ValidText = Nothing
        Me.txtFax1.ZColumnName = "fax1"
        Me.txtFax1.ZControlId = 0
        Me.txtFax1.ZDataType = Nothing
        Me.txtFax1.ZIsKey = False
        Me.txtFax1.ZNotesMiscKey = False
        Me.txtFax1.ZScreenPartId = 0
        Me.txtFax1.ZTableName = Nothing
        '
        'SwLabel9
        '
        Me.SwLabel9.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel9.Location = New System.Drawing.Point(8, 301)
        Me.SwLabel9.Name = "SwLabel9"
        Me.SwLabel9.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel9.TabIndex = 23
        Me.SwLabel9.Text = "Fax 2:"
        Me.SwLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel9.ZControlId = 0
        '
        'SwLabel10
        '
        Me.SwLabel10.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel10.Location = New System.Drawing.Point(8, 269)
        Me.SwLabel10.Name = "SwLabel10"
        Me.SwLabel10.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel10.TabIndex = 21
        Me.SwLabel10.Text = "Fax 1:"
        Me.SwLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel10.ZControlId = 0
        '
        'SwTextBox3
        '
        Me.SwTextBox3.EnableSpellChecking = False
        Me.SwTextBox3.Location = New System.Drawing.Point(328, 237)
        Me.SwTextBox3.MaxLength = 10
        Me.SwTextBox3.Name = "SwTextBox3"
        Me.SwTextBox3.Size = New System.Drawing.Size(56, 24)
        Me.SwTextBox3.TabIndex = 20
        Me.SwTextBox3.Z_Val_FieldReference = Nothing
        Me.SwTextBox3.Z_Val_MaskEdit = ""
        Me.SwTextBox3.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox3.Z_Val_Required = False
        Me.SwTextBox3.Z_Val_ShowErrorIcon = False
        Me.SwTextBox3.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox3.Z_Val_ValidText = Nothing
        Me.SwTextBox3.ZColumnName = "ext_2"
        Me.SwTextBox3.ZControlId = 0
        Me.SwTextBox3.ZDataType = Nothing
        Me.SwTextBox3.ZIsKey = False
        Me.SwTextBox3.ZNotesMiscKey = False
        Me.SwTextBox3.ZScreenPartId = 0
        Me.SwTextBox3.ZTableName = Nothing
        '
        'SwLabel27
        '
        Me.SwLabel27.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel27.Location = New System.Drawing.Point(280, 237)
        Me.SwLabel27.Name = "SwLabel27"
        Me.SwLabel27.Size = New System.Drawing.Size(40, 23)
        Me.SwLabel27.TabIndex = 19
        Me.SwLabel27.Text = "Ext.:"
        Me.SwLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel27.ZControlId = 0
        '
        'SwTextBox2
        '
        Me.SwTextBox2.EnableSpellChecking = False
        Me.SwTextBox2.Location = New System.Drawing.Point(328, 205)
        Me.SwTextBox2.MaxLength = 10
        Me.SwTextBox2.Name = "SwTextBox2"
        Me.SwTextBox2.Size = New System.Drawing.Size(56, 24)
        Me.SwTextBox2.TabIndex = 16
        Me.SwTextBox2.Z_Val_FieldReference = Nothing
        Me.SwTextBox2.Z_Val_MaskEdit = ""
        Me.SwTextBox2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox2.Z_Val_Required = False
        Me.SwTextBox2.Z_Val_ShowErrorIcon = False
        Me.SwTextBox2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox2.Z_Val_ValidText = Nothing
        Me.SwTextBox2.ZColumnName = "ext_1"
        Me.SwTextBox2.ZControlId = 0
        Me.SwTextBox2.ZDataType = Nothing
        Me.SwTextBox2.ZIsKey = False
        Me.SwTextBox2.ZNotesMiscKey = False
        Me.SwTextBox2.ZScreenPartId = 0
        Me.SwTextBox2.ZTableName = Nothing
        '
        'SwLabel26
        '
        Me.SwLabel26.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel26.Location = New System.Drawing.Point(280, 205)
        Me.SwLabel26.Name = "SwLabel26"
        Me.SwLabel26.Size = New System.Drawing.Size(40, 23)
        Me.SwLabel26.TabIndex = 15
        Me.SwLabel26.Text = "Ext.:"
        Me.SwLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel26.ZControlId = 0
        '
        'cmbSopId
        '
        Me.cmbSopId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSopId.Location = New System.Drawing.Point(128, 331)
        Me.cmbSopId.Name = "cmbSopId"
        Me.cmbSopId.Size = New System.Drawing.Size(772, 26)
        Me.cmbSopId.TabIndex = 26
        Me.cmbSopId.ZColumnName = "sop_id"
        Me.cmbSopId.ZComboBoxId = 60
        Me.cmbSopId.ZControlId = 0
        Me.cmbSopId.ZDataType = "String"
        Me.cmbSopId.ZIsKey = False
        Me.cmbSopId.ZTableName = Nothing
        '
        'lblSopCode
        '
        Me.lblSopCode.BackColor = System.Drawing.Color.Transparent
        Me.lblSopCode.Location = New System.Drawing.Point(8, 331)
        Me.lblSopCode.Name = "lblSopCode"
        Me.lblSopCode.Size = New System.Drawing.Size(120, 23)
        Me.lblSopCode.TabIndex = 25
        Me.lblSopCode.Text = "SOP Code:"
        Me.lblSopCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSopCode.ZControlId = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(80, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(912, 563)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.cbGroupInsurance)
        Me.TabPage1.Controls.Add(Me.cmbStatus)
        Me.TabPage1.Controls.Add(Me.lblStatus)
        Me.TabPage1.Controls.Add(Me.SwLabel7)
        Me.TabPage1.Controls.Add(Me.SwTextBox1)
        Me.TabPage1.Controls.Add(Me.txtCity)
        Me.TabPage1.Controls.Add(Me.cmbSopId)
        Me.TabPage1.Controls.Add(Me.SwLabel1)
        Me.TabPage1.Controls.Add(Me.lblSopCode)
        Me.TabPage1.Controls.Add(Me.SwLabel2)
        Me.TabPage1.Controls.Add(Me.SwTextBox3)
        Me.TabPage1.Controls.Add(Me.SwLabel3)
        Me.TabPage1.Controls.Add(Me.SwLabel27)
        Me.TabPage1.Controls.Add(Me.SwLabel4)
        Me.TabPage1.Controls.Add(Me.SwTextBox2)
        Me.TabPage1.Controls.Add(Me.txtName)
        Me.TabPage1.Controls.Add(Me.SwLabel26)
        Me.TabPage1.Controls.Add(Me.txtAddress1)
        Me.TabPage1.Controls.Add(Me.txtFax2)
        Me.TabPage1.Controls.Add(Me.txtPhone1)
        Me.TabPage1.Controls.Add(Me.txtFax1)
        Me.TabPage1.Controls.Add(Me.txtPhone2)
        Me.TabPage1.Controls.Add(Me.SwLabel9)
        Me.TabPage1.Controls.Add(Me.SwLabel6)
        Me.TabPage1.Controls.Add(Me.SwLabel10)
        Me.TabPage1.Controls.Add(Me.txtAddress2)
        Me.TabPage1.Controls.Add(Me.cmbState)
        Me.TabPage1.Controls.Add(Me.SwLabel5)
        Me.TabPage1.Controls.Add(Me.lblState)
        Me.TabPage1.Controls.Add(Me.lblZip)
        Me.TabPage1.Controls.Add(Me.txtZip)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(904, 532)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Main"
        '
        'cbGroupInsurance
        '
        Me.cbGroupInsurance.BackColor = System.Drawing.Color.Transparent
        Me.cbGroupInsurance.Location = New System.Drawing.Point(547, 14)
        Me.cbGroupInsurance.Name = "cbGroupInsurance"
        Me.cbGroupInsurance.Size = New System.Drawing.Size(263, 24)
        Me.cbGroupInsurance.TabIndex = 31
        Me.cbGroupInsurance.Text = "Group Insurance"
        Me.cbGroupInsurance.UseVisualStyleBackColor = False
        Me.cbGroupInsurance.ZCheckedColor = 0
        Me.cbGroupInsurance.ZColumnName = "group_insurance"
        Me.cbGroupInsurance.ZControlId = 0
        Me.cbGroupInsurance.ZDatabaseValue = Nothing
        Me.cbGroupInsurance.ZIsKey = False
        Me.cbGroupInsurance.ZSaveValue = "Y"
        Me.cbGroupInsurance.ZTableName = Nothing
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Location = New System.Drawing.Point(128, 498)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 26)
        Me.cmbStatus.TabIndex = 30
        Me.cmbStatus.ZColumnName = "status"
        Me.cmbStatus.ZComboBoxId = -11
        Me.cmbStatus.ZControlId = 0
        Me.cmbStatus.ZDataType = Nothing
        Me.cmbStatus.ZIsKey = False
        Me.cmbStatus.ZTableName = Nothing
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Location = New System.Drawing.Point(4, 499)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(64, 23)
        Me.lblStatus.TabIndex = 29
        Me.lblStatus.Text = "Status:"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStatus.ZControlId = 0
        '
        'SwLabel7
        '
        Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel7.Location = New System.Drawing.Point(8, 363)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel7.TabIndex = 27
        Me.SwLabel7.Text = "Comments:"
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel7.ZControlId = 0
        '
        'SwTextBox1
        '
        Me.SwTextBox1.EnableSpellChecking = False
        Me.SwTextBox1.Location = New System.Drawing.Point(128, 363)
        Me.SwTextBox1.MaxLength = 500
        Me.SwTextBox1.Multiline = True
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.Size = New System.Drawing.Size(770, 129)
        Me.SwTextBox1.TabIndex = 28
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "comments"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 0
        Me.SwTextBox1.ZTableName = Nothing
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.SwCheckBox20)
        Me.TabPage2.Controls.Add(Me.SwCheckBox19)
        Me.TabPage2.Controls.Add(Me.SwCheckBox18)
        Me.TabPage2.Controls.Add(Me.SwCheckBox17)
        Me.TabPage2.Controls.Add(Me.SwCheckBox16)
        Me.TabPage2.Controls.Add(Me.SwCheckBox12)
        Me.TabPage2.Controls.Add(Me.SwCheckBox10)
        Me.TabPage2.Controls.Add(Me.SwLabel34)
        Me.TabPage2.Controls.Add(Me.cmbAllowedProfiles)
        Me.TabPage2.Controls.Add(Me.cbAlwaysUseCaseProvider)
        Me.TabPage2.Controls.Add(Me.SwCheckBox7)
        Me.TabPage2.Controls.Add(Me.cbSigOnFileBox31)
        Me.TabPage2.Controls.Add(Me.cbBlankAddress2)
        Me.TabPage2.Controls.Add(Me.SwCheckBox2)
        Me.TabPage2.Controls.Add(Me.SwLabel31)
        Me.TabPage2.Controls.Add(Me.txtPayerSubID)
        Me.TabPage2.Controls.Add(Me.SwLabel30)
        Me.TabPage2.Controls.Add(Me.txtPayerID)
        Me.TabPage2.Controls.Add(Me.cmbNonPrimaryClaimsSent)
        Me.TabPage2.Controls.Add(Me.SwLabel29)
        Me.TabPage2.Controls.Add(Me.cmbBox24j)
        Me.TabPage2.Controls.Add(Me.cmbBox31)
        Me.TabPage2.Controls.Add(Me.cmbClaimsSent)
        Me.TabPage2.Controls.Add(Me.SwLabel24)
        Me.TabPage2.Controls.Add(Me.SwLabel28)
        Me.TabPage2.Controls.Add(Me.cmbBox29)
        Me.TabPage2.Controls.Add(Me.cbDontDuplicateInfo)
        Me.TabPage2.Controls.Add(Me.SwLabel25)
        Me.TabPage2.Controls.Add(Me.cmbBox33b)
        Me.TabPage2.Controls.Add(Me.cmbPayorType)
        Me.TabPage2.Controls.Add(Me.SwLabel23)
        Me.TabPage2.Controls.Add(Me.SwLabel8)
        Me.TabPage2.Controls.Add(Me.cmbBox33a)
        Me.TabPage2.Controls.Add(Me.cmbBox25)
        Me.TabPage2.Controls.Add(Me.SwLabel22)
        Me.TabPage2.Controls.Add(Me.SwLabel11)
        Me.TabPage2.Controls.Add(Me.cmbBox33)
        Me.TabPage2.Controls.Add(Me.cmbBox15)
        Me.TabPage2.Controls.Add(Me.SwLabel21)
        Me.TabPage2.Controls.Add(Me.SwLabel12)
        Me.TabPage2.Controls.Add(Me.cmbBox32b)
        Me.TabPage2.Controls.Add(Me.cmbBox17a)
        Me.TabPage2.Controls.Add(Me.SwLabel20)
        Me.TabPage2.Controls.Add(Me.SwLabel13)
        Me.TabPage2.Controls.Add(Me.cmbBox32a)
        Me.TabPage2.Controls.Add(Me.cmbBox17b)
        Me.TabPage2.Controls.Add(Me.SwLabel19)
        Me.TabPage2.Controls.Add(Me.SwLabel14)
        Me.TabPage2.Controls.Add(Me.cmbBox32)
        Me.TabPage2.Controls.Add(Me.cmbBox24e)
        Me.TabPage2.Controls.Add(Me.SwLabel18)
        Me.TabPage2.Controls.Add(Me.SwLabel15)
        Me.TabPage2.Controls.Add(Me.cmbBox24i)
        Me.TabPage2.Controls.Add(Me.SwLabel17)
        Me.TabPage2.Controls.Add(Me.SwLabel16)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(904, 532)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Billing"
        '
        'SwCheckBox19
        '
        Me.SwCheckBox19.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox19.Location = New System.Drawing.Point(372, 331)
        Me.SwCheckBox19.Name = "SwCheckBox19"
        Me.SwCheckBox19.Size = New System.Drawing.Size(263, 24)
        Me.SwCheckBox19.TabIndex = 52
        Me.SwCheckBox19.Text = "Box 12 print 2 digit year"
        Me.SwCheckBox19.UseVisualStyleBackColor = False
        Me.SwCheckBox19.ZCheckedColor = 0
        Me.SwCheckBox19.ZColumnName = "box_12_two_digit_year"
        Me.SwCheckBox19.ZControlId = 0
        Me.SwCheckBox19.ZDatabaseValue = Nothing
        Me.SwCheckBox19.ZIsKey = False
        Me.SwCheckBox19.ZSaveValue = "Y"
        Me.SwCheckBox19.ZTableName = Nothing
        '
        'SwCheckBox18
        '
        Me.SwCheckBox18.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox18.Location = New System.Drawing.Point(656, 361)
        Me.SwCheckBox18.Name = "SwCheckBox18"
        Me.SwCheckBox18.Size = New System.Drawing.Size(263, 24)
        Me.SwCheckBox18.TabIndex = 51
        Me.SwCheckBox18.Text = "Box 24i Do NOT print qualifier"
        Me.SwCheckBox18.UseVisualStyleBackColor = False
        Me.SwCheckBox18.ZCheckedColor = 0
        Me.SwCheckBox18.ZColumnName = "box_24i_blank_qualifier"
        Me.SwCheckBox18.ZControlId = 0
        Me.SwCheckBox18.ZDatabaseValue = Nothing
        Me.SwCheckBox18.ZIsKey = False
        Me.SwCheckBox18.ZSaveValue = "Y"
        Me.SwCheckBox18.ZTableName = Nothing
        '
        'SwCheckBox17
        '
        Me.SwCheckBox17.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox17.Location = New System.Drawing.Point(372, 362)
        Me.SwCheckBox17.Name = "SwCheckBox17"
        Me.SwCheckBox17.Size = New System.Drawing.Size(263, 24)
        Me.SwCheckBox17.TabIndex = 50
        Me.SwCheckBox17.Text = "Do Not file zero dollar charges"
        Me.SwCheckBox17.UseVisualStyleBackColor = False
        Me.SwCheckBox17.ZCheckedColor = 0
        Me.SwCheckBox17.ZColumnName = "do_not_send_zero_charges"
        Me.SwCheckBox17.ZControlId = 0
        Me.SwCheckBox17.ZDatabaseValue = Nothing
        Me.SwCheckBox17.ZIsKey = False
        Me.SwCheckBox17.ZSaveValue = "Y"
        Me.SwCheckBox17.ZTableName = Nothing
        '
        'SwCheckBox16
        '
        Me.SwCheckBox16.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox16.Location = New System.Drawing.Point(372, 391)
        Me.SwCheckBox16.Name = "SwCheckBox16"
        Me.SwCheckBox16.Size = New System.Drawing.Size(400, 24)
        Me.SwCheckBox16.TabIndex = 24
        Me.SwCheckBox16.Text = "Do Not Remove Period Characters In Diagnosis Codes"
        Me.SwCheckBox16.UseVisualStyleBackColor = False
        Me.SwCheckBox16.ZCheckedColor = 0
        Me.SwCheckBox16.ZColumnName = "do_not_remove_dx_chars"
        Me.SwCheckBox16.ZControlId = 0
        Me.SwCheckBox16.ZDatabaseValue = Nothing
        Me.SwCheckBox16.ZIsKey = False
        Me.SwCheckBox16.ZSaveValue = "Y"
        Me.SwCheckBox16.ZTableName = Nothing
        '
        'SwCheckBox12
        '
        Me.SwCheckBox12.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox12.Location = New System.Drawing.Point(372, 420)
        Me.SwCheckBox12.Name = "SwCheckBox12"
        Me.SwCheckBox12.Size = New System.Drawing.Size(263, 24)
        Me.SwCheckBox12.TabIndex = 26
        Me.SwCheckBox12.Text = "Do Not Show Physician name"
        Me.SwCheckBox12.UseVisualStyleBackColor = False
        Me.SwCheckBox12.ZCheckedColor = 0
        Me.SwCheckBox12.ZColumnName = "do_not_show_phys_name"
        Me.SwCheckBox12.ZControlId = 0
        Me.SwCheckBox12.ZDatabaseValue = Nothing
        Me.SwCheckBox12.ZIsKey = False
        Me.SwCheckBox12.ZSaveValue = "Y"
        Me.SwCheckBox12.ZTableName = Nothing
        '
        'SwCheckBox10
        '
        Me.SwCheckBox10.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox10.Location = New System.Drawing.Point(656, 420)
        Me.SwCheckBox10.Name = "SwCheckBox10"
        Me.SwCheckBox10.Size = New System.Drawing.Size(240, 24)
        Me.SwCheckBox10.TabIndex = 27
        Me.SwCheckBox10.Text = "Use Physician First Name First"
        Me.SwCheckBox10.UseVisualStyleBackColor = False
        Me.SwCheckBox10.ZCheckedColor = 0
        Me.SwCheckBox10.ZColumnName = "phys_sig_first_name_first"
        Me.SwCheckBox10.ZControlId = 0
        Me.SwCheckBox10.ZDatabaseValue = Nothing
        Me.SwCheckBox10.ZIsKey = False
        Me.SwCheckBox10.ZSaveValue = "Y"
        Me.SwCheckBox10.ZTableName = Nothing
        '
        'SwLabel34
        '
        Me.SwLabel34.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel34.Location = New System.Drawing.Point(369, 454)
        Me.SwLabel34.Name = "SwLabel34"
        Me.SwLabel34.Size = New System.Drawing.Size(132, 23)
        Me.SwLabel34.TabIndex = 49
        Me.SwLabel34.Text = "Allowed Profile:"
        Me.SwLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel34.ZControlId = 0
        '
        'cmbAllowedProfiles
        '
        Me.cmbAllowedProfiles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAllowedProfiles.Location = New System.Drawing.Point(504, 453)
        Me.cmbAllowedProfiles.Name = "cmbAllowedProfiles"
        Me.cmbAllowedProfiles.Size = New System.Drawing.Size(394, 26)
        Me.cmbAllowedProfiles.TabIndex = 30
        Me.cmbAllowedProfiles.ZColumnName = "allowed_profile_id"
        Me.cmbAllowedProfiles.ZComboBoxId = 86
        Me.cmbAllowedProfiles.ZControlId = 0
        Me.cmbAllowedProfiles.ZDataType = "Number"
        Me.cmbAllowedProfiles.ZIsKey = False
        Me.cmbAllowedProfiles.ZTableName = Nothing
        '
        'cbAlwaysUseCaseProvider
        '
        Me.cbAlwaysUseCaseProvider.BackColor = System.Drawing.Color.Transparent
        Me.cbAlwaysUseCaseProvider.Location = New System.Drawing.Point(34, 361)
        Me.cbAlwaysUseCaseProvider.Name = "cbAlwaysUseCaseProvider"
        Me.cbAlwaysUseCaseProvider.Size = New System.Drawing.Size(263, 24)
        Me.cbAlwaysUseCaseProvider.TabIndex = 22
        Me.cbAlwaysUseCaseProvider.Text = "Always use case provider"
        Me.cbAlwaysUseCaseProvider.UseVisualStyleBackColor = False
        Me.cbAlwaysUseCaseProvider.ZCheckedColor = 0
        Me.cbAlwaysUseCaseProvider.ZColumnName = "always_use_case_provider"
        Me.cbAlwaysUseCaseProvider.ZControlId = 0
        Me.cbAlwaysUseCaseProvider.ZDatabaseValue = Nothing
        Me.cbAlwaysUseCaseProvider.ZIsKey = False
        Me.cbAlwaysUseCaseProvider.ZSaveValue = "Y"
        Me.cbAlwaysUseCaseProvider.ZTableName = Nothing
        '
        'SwCheckBox7
        '
        Me.SwCheckBox7.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox7.Location = New System.Drawing.Point(34, 391)
        Me.SwCheckBox7.Name = "SwCheckBox7"
        Me.SwCheckBox7.Size = New System.Drawing.Size(409, 24)
        Me.SwCheckBox7.TabIndex = 23
        Me.SwCheckBox7.Text = "Box 11b - Show Insurance Claim Number"
        Me.SwCheckBox7.UseVisualStyleBackColor = False
        Me.SwCheckBox7.ZCheckedColor = 0
        Me.SwCheckBox7.ZColumnName = "box11_b_claim_no"
        Me.SwCheckBox7.ZControlId = 0
        Me.SwCheckBox7.ZDatabaseValue = Nothing
        Me.SwCheckBox7.ZIsKey = False
        Me.SwCheckBox7.ZSaveValue = "Y"
        Me.SwCheckBox7.ZTableName = Nothing
        '
        'cbSigOnFileBox31
        '
        Me.cbSigOnFileBox31.BackColor = System.Drawing.Color.Transparent
        Me.cbSigOnFileBox31.Location = New System.Drawing.Point(34, 420)
        Me.cbSigOnFileBox31.Name = "cbSigOnFileBox31"
        Me.cbSigOnFileBox31.Size = New System.Drawing.Size(263, 24)
        Me.cbSigOnFileBox31.TabIndex = 25
        Me.cbSigOnFileBox31.Text = "Box 31 - Show Signature On File"
        Me.cbSigOnFileBox31.UseVisualStyleBackColor = False
        Me.cbSigOnFileBox31.ZCheckedColor = 0
        Me.cbSigOnFileBox31.ZColumnName = "box31_file_sig"
        Me.cbSigOnFileBox31.ZControlId = 0
        Me.cbSigOnFileBox31.ZDatabaseValue = Nothing
        Me.cbSigOnFileBox31.ZIsKey = False
        Me.cbSigOnFileBox31.ZSaveValue = "Y"
        Me.cbSigOnFileBox31.ZTableName = Nothing
        '
        'cbBlankAddress2
        '
        Me.cbBlankAddress2.BackColor = System.Drawing.Color.Transparent
        Me.cbBlankAddress2.Location = New System.Drawing.Point(34, 331)
        Me.cbBlankAddress2.Name = "cbBlankAddress2"
        Me.cbBlankAddress2.Size = New System.Drawing.Size(263, 24)
        Me.cbBlankAddress2.TabIndex = 21
        Me.cbBlankAddress2.Text = "Remove Address2 line if blank"
        Me.cbBlankAddress2.UseVisualStyleBackColor = False
        Me.cbBlankAddress2.ZCheckedColor = 0
        Me.cbBlankAddress2.ZColumnName = "remove_addr2_blank"
        Me.cbBlankAddress2.ZControlId = 0
        Me.cbBlankAddress2.ZDatabaseValue = Nothing
        Me.cbBlankAddress2.ZIsKey = False
        Me.cbBlankAddress2.ZSaveValue = "Y"
        Me.cbBlankAddress2.ZTableName = Nothing
        '
        'SwCheckBox2
        '
        Me.SwCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox2.Location = New System.Drawing.Point(34, 301)
        Me.SwCheckBox2.Name = "SwCheckBox2"
        Me.SwCheckBox2.Size = New System.Drawing.Size(263, 24)
        Me.SwCheckBox2.TabIndex = 20
        Me.SwCheckBox2.Text = "Limit claims to 1 date of service"
        Me.SwCheckBox2.UseVisualStyleBackColor = False
        Me.SwCheckBox2.ZCheckedColor = 0
        Me.SwCheckBox2.ZColumnName = "limit_claims_to_1_date"
        Me.SwCheckBox2.ZControlId = 0
        Me.SwCheckBox2.ZDatabaseValue = Nothing
        Me.SwCheckBox2.ZIsKey = False
        Me.SwCheckBox2.ZSaveValue = "Y"
        Me.SwCheckBox2.ZTableName = Nothing
        '
        'SwLabel31
        '
        Me.SwLabel31.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel31.Location = New System.Drawing.Point(6, 80)
        Me.SwLabel31.Name = "SwLabel31"
        Me.SwLabel31.Size = New System.Drawing.Size(131, 23)
        Me.SwLabel31.TabIndex = 46
        Me.SwLabel31.Text = "Payer Sub ID:"
        Me.SwLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel31.ZControlId = 0
        '
        'txtPayerSubID
        '
        Me.txtPayerSubID.EnableSpellChecking = False
        Me.txtPayerSubID.Location = New System.Drawing.Point(143, 79)
        Me.txtPayerSubID.MaxLength = 60
        Me.txtPayerSubID.Name = "txtPayerSubID"
        Me.txtPayerSubID.Size = New System.Drawing.Size(117, 24)
        Me.txtPayerSubID.TabIndex = 3
        Me.txtPayerSubID.Z_Val_FieldReference = Nothing
        Me.txtPayerSubID.Z_Val_MaskEdit = ""
        Me.txtPayerSubID.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPayerSubID.Z_Val_Required = False
        Me.txtPayerSubID.Z_Val_ShowErrorIcon = False
        Me.txtPayerSubID.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtPayerSubID.Z_Val_ValidText = Nothing
        Me.txtPayerSubID.ZColumnName = "payer_sub_id"
        Me.txtPayerSubID.ZControlId = 0
        Me.txtPayerSubID.ZDataType = Nothing
        Me.txtPayerSubID.ZIsKey = False
        Me.txtPayerSubID.ZNotesMiscKey = False
        Me.txtPayerSubID.ZScreenPartId = 0
        Me.txtPayerSubID.ZTableName = Nothing
        '
        'SwLabel30
        '
        Me.SwLabel30.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel30.Location = New System.Drawing.Point(6, 48)
        Me.SwLabel30.Name = "SwLabel30"
        Me.SwLabel30.Size = New System.Drawing.Size(131, 23)
        Me.SwLabel30.TabIndex = 44
        Me.SwLabel30.Text = "Payer ID:"
        Me.SwLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel30.ZControlId = 0
        '
        'txtPayerID
        '
        Me.txtPayerID.EnableSpellChecking = False
        Me.txtPayerID.Location = New System.Drawing.Point(143, 47)
        Me.txtPayerID.MaxLength = 60
        Me.txtPayerID.Name = "txtPayerID"
        Me.txtPayerID.Size = New System.Drawing.Size(117, 24)
        Me.txtPayerID.TabIndex = 2
        Me.txtPayerID.Z_Val_FieldReference = Nothing
        Me.txtPayerID.Z_Val_MaskEdit = ""
        Me.txtPayerID.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPayerID.Z_Val_Required = False
        Me.txtPayerID.Z_Val_ShowErrorIcon = False
        Me.txtPayerID.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtPayerID.Z_Val_ValidText = Nothing
        Me.txtPayerID.ZColumnName = "payer_id"
        Me.txtPayerID.ZControlId = 0
        Me.txtPayerID.ZDataType = Nothing
        Me.txtPayerID.ZIsKey = False
        Me.txtPayerID.ZNotesMiscKey = False
        Me.txtPayerID.ZScreenPartId = 0
        Me.txtPayerID.ZTableName = Nothing
        '
        'cmbNonPrimaryClaimsSent
        '
        Me.cmbNonPrimaryClaimsSent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNonPrimaryClaimsSent.Location = New System.Drawing.Point(217, 485)
        Me.cmbNonPrimaryClaimsSent.Name = "cmbNonPrimaryClaimsSent"
        Me.cmbNonPrimaryClaimsSent.Size = New System.Drawing.Size(122, 26)
        Me.cmbNonPrimaryClaimsSent.TabIndex = 29
        Me.cmbNonPrimaryClaimsSent.ZColumnName = "non_primary_claims_sent"
        Me.cmbNonPrimaryClaimsSent.ZComboBoxId = -110
        Me.cmbNonPrimaryClaimsSent.ZControlId = 0
        Me.cmbNonPrimaryClaimsSent.ZDataType = "String"
        Me.cmbNonPrimaryClaimsSent.ZIsKey = False
        Me.cmbNonPrimaryClaimsSent.ZTableName = Nothing
        '
        'SwLabel29
        '
        Me.SwLabel29.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel29.Location = New System.Drawing.Point(8, 485)
        Me.SwLabel29.Name = "SwLabel29"
        Me.SwLabel29.Size = New System.Drawing.Size(227, 23)
        Me.SwLabel29.TabIndex = 28
        Me.SwLabel29.Text = "Non Primary Claims are sent:"
        Me.SwLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel29.ZControlId = 0
        '
        'cmbBox24j
        '
        Me.cmbBox24j.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox24j.Location = New System.Drawing.Point(369, 116)
        Me.cmbBox24j.Name = "cmbBox24j"
        Me.cmbBox24j.Size = New System.Drawing.Size(216, 26)
        Me.cmbBox24j.TabIndex = 9
        Me.cmbBox24j.ZColumnName = "box_24_j"
        Me.cmbBox24j.ZComboBoxId = -99
        Me.cmbBox24j.ZControlId = 0
        Me.cmbBox24j.ZDataType = "String"
        Me.cmbBox24j.ZIsKey = False
        Me.cmbBox24j.ZTableName = Nothing
        '
        'cmbBox31
        '
        Me.cmbBox31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox31.Location = New System.Drawing.Point(369, 206)
        Me.cmbBox31.Name = "cmbBox31"
        Me.cmbBox31.Size = New System.Drawing.Size(216, 26)
        Me.cmbBox31.TabIndex = 12
        Me.cmbBox31.ZColumnName = "box_31"
        Me.cmbBox31.ZComboBoxId = -108
        Me.cmbBox31.ZControlId = 0
        Me.cmbBox31.ZDataType = "String"
        Me.cmbBox31.ZIsKey = False
        Me.cmbBox31.ZTableName = Nothing
        '
        'cmbClaimsSent
        '
        Me.cmbClaimsSent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClaimsSent.Location = New System.Drawing.Point(217, 453)
        Me.cmbClaimsSent.Name = "cmbClaimsSent"
        Me.cmbClaimsSent.Size = New System.Drawing.Size(122, 26)
        Me.cmbClaimsSent.TabIndex = 28
        Me.cmbClaimsSent.ZColumnName = "claims_sent"
        Me.cmbClaimsSent.ZComboBoxId = -110
        Me.cmbClaimsSent.ZControlId = 0
        Me.cmbClaimsSent.ZDataType = "String"
        Me.cmbClaimsSent.ZIsKey = False
        Me.cmbClaimsSent.ZTableName = Nothing
        '
        'SwLabel24
        '
        Me.SwLabel24.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel24.Location = New System.Drawing.Point(303, 206)
        Me.SwLabel24.Name = "SwLabel24"
        Me.SwLabel24.Size = New System.Drawing.Size(60, 23)
        Me.SwLabel24.TabIndex = 41
        Me.SwLabel24.Text = "Box 31:"
        Me.SwLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel24.ZControlId = 0
        '
        'SwLabel28
        '
        Me.SwLabel28.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel28.Location = New System.Drawing.Point(8, 454)
        Me.SwLabel28.Name = "SwLabel28"
        Me.SwLabel28.Size = New System.Drawing.Size(122, 23)
        Me.SwLabel28.TabIndex = 26
        Me.SwLabel28.Text = "Claims are sent:"
        Me.SwLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel28.ZControlId = 0
        '
        'cmbBox29
        '
        Me.cmbBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox29.Location = New System.Drawing.Point(369, 176)
        Me.cmbBox29.Name = "cmbBox29"
        Me.cmbBox29.Size = New System.Drawing.Size(216, 26)
        Me.cmbBox29.TabIndex = 11
        Me.cmbBox29.ZColumnName = "box_29"
        Me.cmbBox29.ZComboBoxId = -107
        Me.cmbBox29.ZControlId = 0
        Me.cmbBox29.ZDataType = "String"
        Me.cmbBox29.ZIsKey = False
        Me.cmbBox29.ZTableName = Nothing
        '
        'cbDontDuplicateInfo
        '
        Me.cbDontDuplicateInfo.BackColor = System.Drawing.Color.Transparent
        Me.cbDontDuplicateInfo.Location = New System.Drawing.Point(34, 271)
        Me.cbDontDuplicateInfo.Name = "cbDontDuplicateInfo"
        Me.cbDontDuplicateInfo.Size = New System.Drawing.Size(754, 24)
        Me.cbDontDuplicateInfo.TabIndex = 19
        Me.cbDontDuplicateInfo.Text = "If insured is ""Self"", do NOT print name, address, DOB, sex under Insured section"
        Me.cbDontDuplicateInfo.UseVisualStyleBackColor = False
        Me.cbDontDuplicateInfo.ZCheckedColor = 0
        Me.cbDontDuplicateInfo.ZColumnName = "do_not_duplicate_self"
        Me.cbDontDuplicateInfo.ZControlId = 0
        Me.cbDontDuplicateInfo.ZDatabaseValue = Nothing
        Me.cbDontDuplicateInfo.ZIsKey = False
        Me.cbDontDuplicateInfo.ZSaveValue = "Y"
        Me.cbDontDuplicateInfo.ZTableName = Nothing
        '
        'SwLabel25
        '
        Me.SwLabel25.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel25.Location = New System.Drawing.Point(303, 176)
        Me.SwLabel25.Name = "SwLabel25"
        Me.SwLabel25.Size = New System.Drawing.Size(60, 23)
        Me.SwLabel25.TabIndex = 40
        Me.SwLabel25.Text = "Box 29:"
        Me.SwLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel25.ZControlId = 0
        '
        'cmbBox33b
        '
        Me.cmbBox33b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox33b.Location = New System.Drawing.Point(657, 237)
        Me.cmbBox33b.Name = "cmbBox33b"
        Me.cmbBox33b.Size = New System.Drawing.Size(216, 26)
        Me.cmbBox33b.TabIndex = 18
        Me.cmbBox33b.ZColumnName = "box_33_b"
        Me.cmbBox33b.ZComboBoxId = -106
        Me.cmbBox33b.ZControlId = 0
        Me.cmbBox33b.ZDataType = "String"
        Me.cmbBox33b.ZIsKey = False
        Me.cmbBox33b.ZTableName = Nothing
        '
        'cmbPayorType
        '
        Me.cmbPayorType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPayorType.Location = New System.Drawing.Point(143, 15)
        Me.cmbPayorType.Name = "cmbPayorType"
        Me.cmbPayorType.Size = New System.Drawing.Size(507, 26)
        Me.cmbPayorType.TabIndex = 1
        Me.cmbPayorType.ZColumnName = "payer_type"
        Me.cmbPayorType.ZComboBoxId = 81
        Me.cmbPayorType.ZControlId = 0
        Me.cmbPayorType.ZDataType = "String"
        Me.cmbPayorType.ZIsKey = False
        Me.cmbPayorType.ZTableName = Nothing
        '
        'SwLabel23
        '
        Me.SwLabel23.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel23.Location = New System.Drawing.Point(591, 237)
        Me.SwLabel23.Name = "SwLabel23"
        Me.SwLabel23.Size = New System.Drawing.Size(73, 23)
        Me.SwLabel23.TabIndex = 37
        Me.SwLabel23.Text = "Box 33b:"
        Me.SwLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel23.ZControlId = 0
        '
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Location = New System.Drawing.Point(8, 15)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel8.TabIndex = 0
        Me.SwLabel8.Text = "Payer Type:"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel8.ZControlId = 0
        '
        'cmbBox33a
        '
        Me.cmbBox33a.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox33a.Location = New System.Drawing.Point(657, 207)
        Me.cmbBox33a.Name = "cmbBox33a"
        Me.cmbBox33a.Size = New System.Drawing.Size(216, 26)
        Me.cmbBox33a.TabIndex = 17
        Me.cmbBox33a.ZColumnName = "box_33_a"
        Me.cmbBox33a.ZComboBoxId = -105
        Me.cmbBox33a.ZControlId = 0
        Me.cmbBox33a.ZDataType = "String"
        Me.cmbBox33a.ZIsKey = False
        Me.cmbBox33a.ZTableName = Nothing
        '
        'cmbBox25
        '
        Me.cmbBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox25.Location = New System.Drawing.Point(369, 146)
        Me.cmbBox25.Name = "cmbBox25"
        Me.cmbBox25.Size = New System.Drawing.Size(216, 26)
        Me.cmbBox25.TabIndex = 10
        Me.cmbBox25.ZColumnName = "box_25"
        Me.cmbBox25.ZComboBoxId = -100
        Me.cmbBox25.ZControlId = 0
        Me.cmbBox25.ZDataType = "String"
        Me.cmbBox25.ZIsKey = False
        Me.cmbBox25.ZTableName = Nothing
        '
        'SwLabel22
        '
        Me.SwLabel22.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel22.Location = New System.Drawing.Point(591, 207)
        Me.SwLabel22.Name = "SwLabel22"
        Me.SwLabel22.Size = New System.Drawing.Size(73, 23)
        Me.SwLabel22.TabIndex = 35
        Me.SwLabel22.Text = "Box 33a:"
        Me.SwLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel22.ZControlId = 0
        '
        'SwLabel11
        '
        Me.SwLabel11.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel11.Location = New System.Drawing.Point(8, 115)
        Me.SwLabel11.Name = "SwLabel11"
        Me.SwLabel11.Size = New System.Drawing.Size(60, 23)
        Me.SwLabel11.TabIndex = 13
        Me.SwLabel11.Text = "Box 15:"
        Me.SwLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel11.ZControlId = 0
        '
        'cmbBox33
        '
        Me.cmbBox33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox33.Location = New System.Drawing.Point(657, 176)
        Me.cmbBox33.Name = "cmbBox33"
        Me.cmbBox33.Size = New System.Drawing.Size(216, 26)
        Me.cmbBox33.TabIndex = 16
        Me.cmbBox33.ZColumnName = "box_33"
        Me.cmbBox33.ZComboBoxId = -104
        Me.cmbBox33.ZControlId = 0
        Me.cmbBox33.ZDataType = "String"
        Me.cmbBox33.ZIsKey = False
        Me.cmbBox33.ZTableName = Nothing
        '
        'cmbBox15
        '
        Me.cmbBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox15.Location = New System.Drawing.Point(81, 115)
        Me.cmbBox15.Name = "cmbBox15"
        Me.cmbBox15.Size = New System.Drawing.Size(216, 26)
        Me.cmbBox15.TabIndex = 4
        Me.cmbBox15.ZColumnName = "box_15"
        Me.cmbBox15.ZComboBoxId = -94
        Me.cmbBox15.ZControlId = 0
        Me.cmbBox15.ZDataType = "String"
        Me.cmbBox15.ZIsKey = False
        Me.cmbBox15.ZTableName = Nothing
        '
        'SwLabel21
        '
        Me.SwLabel21.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel21.Location = New System.Drawing.Point(591, 176)
        Me.SwLabel21.Name = "SwLabel21"
        Me.SwLabel21.Size = New System.Drawing.Size(60, 23)
        Me.SwLabel21.TabIndex = 33
        Me.SwLabel21.Text = "Box 33:"
        Me.SwLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel21.ZControlId = 0
        '
        'SwLabel12
        '
        Me.SwLabel12.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel12.Location = New System.Drawing.Point(8, 145)
        Me.SwLabel12.Name = "SwLabel12"
        Me.SwLabel12.Size = New System.Drawing.Size(70, 23)
        Me.SwLabel12.TabIndex = 15
        Me.SwLabel12.Text = "Box 17a:"
        Me.SwLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel12.ZControlId = 0
        '
        'cmbBox32b
        '
        Me.cmbBox32b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox32b.Location = New System.Drawing.Point(657, 147)
        Me.cmbBox32b.Name = "cmbBox32b"
        Me.cmbBox32b.Size = New System.Drawing.Size(216, 26)
        Me.cmbBox32b.TabIndex = 15
        Me.cmbBox32b.ZColumnName = "box_32_b"
        Me.cmbBox32b.ZComboBoxId = -103
        Me.cmbBox32b.ZControlId = 0
        Me.cmbBox32b.ZDataType = "String"
        Me.cmbBox32b.ZIsKey = False
        Me.cmbBox32b.ZTableName = Nothing
        '
        'cmbBox17a
        '
        Me.cmbBox17a.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox17a.Location = New System.Drawing.Point(81, 145)
        Me.cmbBox17a.Name = "cmbBox17a"
        Me.cmbBox17a.Size = New System.Drawing.Size(216, 26)
        Me.cmbBox17a.TabIndex = 5
        Me.cmbBox17a.ZColumnName = "box_17_a"
        Me.cmbBox17a.ZComboBoxId = -95
        Me.cmbBox17a.ZControlId = 0
        Me.cmbBox17a.ZDataType = "String"
        Me.cmbBox17a.ZIsKey = False
        Me.cmbBox17a.ZTableName = Nothing
        '
        'SwLabel20
        '
        Me.SwLabel20.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel20.Location = New System.Drawing.Point(591, 147)
        Me.SwLabel20.Name = "SwLabel20"
        Me.SwLabel20.Size = New System.Drawing.Size(70, 23)
        Me.SwLabel20.TabIndex = 31
        Me.SwLabel20.Text = "Box 32b:"
        Me.SwLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel20.ZControlId = 0
        '
        'SwLabel13
        '
        Me.SwLabel13.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel13.Location = New System.Drawing.Point(8, 175)
        Me.SwLabel13.Name = "SwLabel13"
        Me.SwLabel13.Size = New System.Drawing.Size(70, 23)
        Me.SwLabel13.TabIndex = 17
        Me.SwLabel13.Text = "Box 17b:"
        Me.SwLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel13.ZControlId = 0
        '
        'cmbBox32a
        '
        Me.cmbBox32a.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox32a.Location = New System.Drawing.Point(657, 117)
        Me.cmbBox32a.Name = "cmbBox32a"
        Me.cmbBox32a.Size = New System.Drawing.Size(216, 26)
        Me.cmbBox32a.TabIndex = 14
        Me.cmbBox32a.ZColumnName = "box_32_a"
        Me.cmbBox32a.ZComboBoxId = -102
        Me.cmbBox32a.ZControlId = 0
        Me.cmbBox32a.ZDataType = "String"
        Me.cmbBox32a.ZIsKey = False
        Me.cmbBox32a.ZTableName = Nothing
        '
        'cmbBox17b
        '
        Me.cmbBox17b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox17b.Location = New System.Drawing.Point(81, 175)
        Me.cmbBox17b.Name = "cmbBox17b"
        Me.cmbBox17b.Size = New System.Drawing.Size(216, 26)
        Me.cmbBox17b.TabIndex = 6
        Me.cmbBox17b.ZColumnName = "box_17_b"
        Me.cmbBox17b.ZComboBoxId = -96
        Me.cmbBox17b.ZControlId = 0
        Me.cmbBox17b.ZDataType = "String"
        Me.cmbBox17b.ZIsKey = False
        Me.cmbBox17b.ZTableName = Nothing
        '
        'SwLabel19
        '
        Me.SwLabel19.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel19.Location = New System.Drawing.Point(591, 117)
        Me.SwLabel19.Name = "SwLabel19"
        Me.SwLabel19.Size = New System.Drawing.Size(70, 23)
        Me.SwLabel19.TabIndex = 29
        Me.SwLabel19.Text = "Box 32a:"
        Me.SwLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel19.ZControlId = 0
        '
        'SwLabel14
        '
        Me.SwLabel14.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel14.Location = New System.Drawing.Point(8, 205)
        Me.SwLabel14.Name = "SwLabel14"
        Me.SwLabel14.Size = New System.Drawing.Size(70, 23)
        Me.SwLabel14.TabIndex = 19
        Me.SwLabel14.Text = "Box 24e:"
        Me.SwLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel14.ZControlId = 0
        '
        'cmbBox32
        '
        Me.cmbBox32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox32.Location = New System.Drawing.Point(369, 236)
        Me.cmbBox32.Name = "cmbBox32"
        Me.cmbBox32.Size = New System.Drawing.Size(216, 26)
        Me.cmbBox32.TabIndex = 13
        Me.cmbBox32.ZColumnName = "box_32"
        Me.cmbBox32.ZComboBoxId = -101
        Me.cmbBox32.ZControlId = 0
        Me.cmbBox32.ZDataType = "String"
        Me.cmbBox32.ZIsKey = False
        Me.cmbBox32.ZTableName = Nothing
        '
        'cmbBox24e
        '
        Me.cmbBox24e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox24e.Location = New System.Drawing.Point(81, 205)
        Me.cmbBox24e.Name = "cmbBox24e"
        Me.cmbBox24e.Size = New System.Drawing.Size(216, 26)
        Me.cmbBox24e.TabIndex = 7
        Me.cmbBox24e.ZColumnName = "box_24_e"
        Me.cmbBox24e.ZComboBoxId = -97
        Me.cmbBox24e.ZControlId = 0
        Me.cmbBox24e.ZDataType = "String"
        Me.cmbBox24e.ZIsKey = False
        Me.cmbBox24e.ZTableName = Nothing
        '
        'SwLabel18
        '
        Me.SwLabel18.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel18.Location = New System.Drawing.Point(303, 236)
        Me.SwLabel18.Name = "SwLabel18"
        Me.SwLabel18.Size = New System.Drawing.Size(60, 23)
        Me.SwLabel18.TabIndex = 27
        Me.SwLabel18.Text = "Box 32:"
        Me.SwLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel18.ZControlId = 0
        '
        'SwLabel15
        '
        Me.SwLabel15.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel15.Location = New System.Drawing.Point(8, 235)
        Me.SwLabel15.Name = "SwLabel15"
        Me.SwLabel15.Size = New System.Drawing.Size(70, 23)
        Me.SwLabel15.TabIndex = 21
        Me.SwLabel15.Text = "Box 24i:"
        Me.SwLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel15.ZControlId = 0
        '
        'cmbBox24i
        '
        Me.cmbBox24i.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBox24i.Location = New System.Drawing.Point(81, 235)
        Me.cmbBox24i.Name = "cmbBox24i"
        Me.cmbBox24i.Size = New System.Drawing.Size(216, 26)
        Me.cmbBox24i.TabIndex = 8
        Me.cmbBox24i.ZColumnName = "box_24_i"
        Me.cmbBox24i.ZComboBoxId = -98
        Me.cmbBox24i.ZControlId = 0
        Me.cmbBox24i.ZDataType = "String"
        Me.cmbBox24i.ZIsKey = False
        Me.cmbBox24i.ZTableName = Nothing
        '
        'SwLabel17
        '
        Me.SwLabel17.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel17.Location = New System.Drawing.Point(303, 146)
        Me.SwLabel17.Name = "SwLabel17"
        Me.SwLabel17.Size = New System.Drawing.Size(60, 23)
        Me.SwLabel17.TabIndex = 25
        Me.SwLabel17.Text = "Box 25:"
        Me.SwLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel17.ZControlId = 0
        '
        'SwLabel16
        '
        Me.SwLabel16.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel16.Location = New System.Drawing.Point(303, 116)
        Me.SwLabel16.Name = "SwLabel16"
        Me.SwLabel16.Size = New System.Drawing.Size(71, 23)
        Me.SwLabel16.TabIndex = 23
        Me.SwLabel16.Text = "Box 24j:"
        Me.SwLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel16.ZControlId = 0
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.SwCheckBox15)
        Me.TabPage3.Controls.Add(Me.SwCheckBox14)
        Me.TabPage3.Controls.Add(Me.SwCheckBox13)
        Me.TabPage3.Controls.Add(Me.SwLabel35)
        Me.TabPage3.Controls.Add(Me.SwTextBox4)
        Me.TabPage3.Controls.Add(Me.SwCheckBox6)
        Me.TabPage3.Controls.Add(Me.SwCheckBox1)
        Me.TabPage3.Controls.Add(Me.SwCheckBox11)
        Me.TabPage3.Controls.Add(Me.SwLabel33)
        Me.TabPage3.Controls.Add(Me.cmdClearinghouse)
        Me.TabPage3.Controls.Add(Me.SwLabel32)
        Me.TabPage3.Controls.Add(Me.SwCheckBox9)
        Me.TabPage3.Controls.Add(Me.SwCheckBox8)
        Me.TabPage3.Controls.Add(Me.cbNM182Provider)
        Me.TabPage3.Controls.Add(Me.SwCheckBox5)
        Me.TabPage3.Controls.Add(Me.SwCheckBox4)
        Me.TabPage3.Controls.Add(Me.SwCheckBox3)
        Me.TabPage3.Controls.Add(Me.cmbTaxonomyType)
        Me.TabPage3.Controls.Add(Me.cbTaxonomy)
        Me.TabPage3.Controls.Add(Me.cbUseRenderingProviderForReferring)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(904, 532)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Electronic Filing"
        '
        'SwCheckBox15
        '
        Me.SwCheckBox15.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox15.Location = New System.Drawing.Point(7, 346)
        Me.SwCheckBox15.Name = "SwCheckBox15"
        Me.SwCheckBox15.Size = New System.Drawing.Size(349, 24)
        Me.SwCheckBox15.TabIndex = 76
        Me.SwCheckBox15.Text = "Include AMT/F5 segment (Patient Payment)"
        Me.SwCheckBox15.UseVisualStyleBackColor = False
        Me.SwCheckBox15.ZCheckedColor = 0
        Me.SwCheckBox15.ZColumnName = "efile_amt_f5_segment"
        Me.SwCheckBox15.ZControlId = 0
        Me.SwCheckBox15.ZDatabaseValue = Nothing
        Me.SwCheckBox15.ZIsKey = False
        Me.SwCheckBox15.ZSaveValue = "Y"
        Me.SwCheckBox15.ZTableName = Nothing
        '
        'SwCheckBox14
        '
        Me.SwCheckBox14.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox14.Location = New System.Drawing.Point(408, 318)
        Me.SwCheckBox14.Name = "SwCheckBox14"
        Me.SwCheckBox14.Size = New System.Drawing.Size(464, 24)
        Me.SwCheckBox14.TabIndex = 75
        Me.SwCheckBox14.Text = "Do NOT include DMG (Date of birth) when insured is not self"
        Me.SwCheckBox14.UseVisualStyleBackColor = False
        Me.SwCheckBox14.ZCheckedColor = 0
        Me.SwCheckBox14.ZColumnName = "no_dmg_2010ba_when_non_self"
        Me.SwCheckBox14.ZControlId = 0
        Me.SwCheckBox14.ZDatabaseValue = Nothing
        Me.SwCheckBox14.ZIsKey = False
        Me.SwCheckBox14.ZSaveValue = "Y"
        Me.SwCheckBox14.ZTableName = Nothing
        '
        'SwCheckBox13
        '
        Me.SwCheckBox13.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox13.Location = New System.Drawing.Point(7, 316)
        Me.SwCheckBox13.Name = "SwCheckBox13"
        Me.SwCheckBox13.Size = New System.Drawing.Size(349, 24)
        Me.SwCheckBox13.TabIndex = 74
        Me.SwCheckBox13.Text = "Do NOT include Place of Service on SV1"
        Me.SwCheckBox13.UseVisualStyleBackColor = False
        Me.SwCheckBox13.ZCheckedColor = 0
        Me.SwCheckBox13.ZColumnName = "no_place_service_sv1"
        Me.SwCheckBox13.ZControlId = 0
        Me.SwCheckBox13.ZDatabaseValue = Nothing
        Me.SwCheckBox13.ZIsKey = False
        Me.SwCheckBox13.ZSaveValue = "Y"
        Me.SwCheckBox13.ZTableName = Nothing
        '
        'SwLabel35
        '
        Me.SwLabel35.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel35.Location = New System.Drawing.Point(550, 75)
        Me.SwLabel35.Name = "SwLabel35"
        Me.SwLabel35.Size = New System.Drawing.Size(145, 23)
        Me.SwLabel35.TabIndex = 73
        Me.SwLabel35.Text = "Facility Taxonomy:"
        Me.SwLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel35.ZControlId = 0
        '
        'SwTextBox4
        '
        Me.SwTextBox4.EnableSpellChecking = False
        Me.SwTextBox4.Location = New System.Drawing.Point(701, 74)
        Me.SwTextBox4.MaxLength = 15
        Me.SwTextBox4.Name = "SwTextBox4"
        Me.SwTextBox4.Size = New System.Drawing.Size(171, 24)
        Me.SwTextBox4.TabIndex = 72
        Me.SwTextBox4.Z_Val_FieldReference = Nothing
        Me.SwTextBox4.Z_Val_MaskEdit = ""
        Me.SwTextBox4.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox4.Z_Val_Required = False
        Me.SwTextBox4.Z_Val_ShowErrorIcon = False
        Me.SwTextBox4.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox4.Z_Val_ValidText = Nothing
        Me.SwTextBox4.ZColumnName = "facility_taxonomy"
        Me.SwTextBox4.ZControlId = 0
        Me.SwTextBox4.ZDataType = Nothing
        Me.SwTextBox4.ZIsKey = False
        Me.SwTextBox4.ZNotesMiscKey = False
        Me.SwTextBox4.ZScreenPartId = 0
        Me.SwTextBox4.ZTableName = Nothing
        '
        'SwCheckBox6
        '
        Me.SwCheckBox6.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox6.Location = New System.Drawing.Point(7, 286)
        Me.SwCheckBox6.Name = "SwCheckBox6"
        Me.SwCheckBox6.Size = New System.Drawing.Size(545, 24)
        Me.SwCheckBox6.TabIndex = 71
        Me.SwCheckBox6.Text = "Do NOT include Initial Treatment date (454) when same as treatment date"
        Me.SwCheckBox6.UseVisualStyleBackColor = False
        Me.SwCheckBox6.ZCheckedColor = 0
        Me.SwCheckBox6.ZColumnName = "do_not_send_initial_dt"
        Me.SwCheckBox6.ZControlId = 0
        Me.SwCheckBox6.ZDatabaseValue = Nothing
        Me.SwCheckBox6.ZIsKey = False
        Me.SwCheckBox6.ZSaveValue = "Y"
        Me.SwCheckBox6.ZTableName = Nothing
        '
        'SwCheckBox1
        '
        Me.SwCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox1.Location = New System.Drawing.Point(7, 256)
        Me.SwCheckBox1.Name = "SwCheckBox1"
        Me.SwCheckBox1.Size = New System.Drawing.Size(504, 24)
        Me.SwCheckBox1.TabIndex = 70
        Me.SwCheckBox1.Text = "Do NOT include Onset date (431) when same as treatment date"
        Me.SwCheckBox1.UseVisualStyleBackColor = False
        Me.SwCheckBox1.ZCheckedColor = 0
        Me.SwCheckBox1.ZColumnName = "do_not_send_onset_dt"
        Me.SwCheckBox1.ZControlId = 0
        Me.SwCheckBox1.ZDatabaseValue = Nothing
        Me.SwCheckBox1.ZIsKey = False
        Me.SwCheckBox1.ZSaveValue = "Y"
        Me.SwCheckBox1.ZTableName = Nothing
        '
        'SwCheckBox11
        '
        Me.SwCheckBox11.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox11.Location = New System.Drawing.Point(33, 46)
        Me.SwCheckBox11.Name = "SwCheckBox11"
        Me.SwCheckBox11.Size = New System.Drawing.Size(244, 24)
        Me.SwCheckBox11.TabIndex = 69
        Me.SwCheckBox11.Text = "Use DK instead of DN"
        Me.SwCheckBox11.UseVisualStyleBackColor = False
        Me.SwCheckBox11.ZCheckedColor = 0
        Me.SwCheckBox11.ZColumnName = "use_dk_rendering_provider"
        Me.SwCheckBox11.ZControlId = 0
        Me.SwCheckBox11.ZDatabaseValue = Nothing
        Me.SwCheckBox11.ZIsKey = False
        Me.SwCheckBox11.ZSaveValue = "Y"
        Me.SwCheckBox11.ZTableName = Nothing
        '
        'SwLabel33
        '
        Me.SwLabel33.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel33.Location = New System.Drawing.Point(411, 376)
        Me.SwLabel33.Name = "SwLabel33"
        Me.SwLabel33.Size = New System.Drawing.Size(485, 23)
        Me.SwLabel33.TabIndex = 68
        Me.SwLabel33.Text = "(Required if using multiple clearinghouses)"
        Me.SwLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel33.ZControlId = 0
        '
        'cmdClearinghouse
        '
        Me.cmdClearinghouse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmdClearinghouse.Location = New System.Drawing.Point(124, 376)
        Me.cmdClearinghouse.Name = "cmdClearinghouse"
        Me.cmdClearinghouse.Size = New System.Drawing.Size(281, 26)
        Me.cmdClearinghouse.TabIndex = 67
        Me.cmdClearinghouse.ZColumnName = "clearinghouse_id"
        Me.cmdClearinghouse.ZComboBoxId = 85
        Me.cmdClearinghouse.ZControlId = 0
        Me.cmdClearinghouse.ZDataType = "Number"
        Me.cmdClearinghouse.ZIsKey = False
        Me.cmdClearinghouse.ZTableName = Nothing
        '
        'SwLabel32
        '
        Me.SwLabel32.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel32.Location = New System.Drawing.Point(4, 376)
        Me.SwLabel32.Name = "SwLabel32"
        Me.SwLabel32.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel32.TabIndex = 66
        Me.SwLabel32.Text = "Clearinghouse:"
        Me.SwLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel32.ZControlId = 0
        '
        'SwCheckBox9
        '
        Me.SwCheckBox9.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox9.Location = New System.Drawing.Point(7, 226)
        Me.SwCheckBox9.Name = "SwCheckBox9"
        Me.SwCheckBox9.Size = New System.Drawing.Size(398, 24)
        Me.SwCheckBox9.TabIndex = 65
        Me.SwCheckBox9.Text = "Include secondary insurance when billing primary"
        Me.SwCheckBox9.UseVisualStyleBackColor = False
        Me.SwCheckBox9.ZCheckedColor = 0
        Me.SwCheckBox9.ZColumnName = "efile_include_secondary"
        Me.SwCheckBox9.ZControlId = 0
        Me.SwCheckBox9.ZDatabaseValue = Nothing
        Me.SwCheckBox9.ZIsKey = False
        Me.SwCheckBox9.ZSaveValue = "Y"
        Me.SwCheckBox9.ZTableName = Nothing
        '
        'SwCheckBox8
        '
        Me.SwCheckBox8.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox8.Location = New System.Drawing.Point(408, 196)
        Me.SwCheckBox8.Name = "SwCheckBox8"
        Me.SwCheckBox8.Size = New System.Drawing.Size(244, 24)
        Me.SwCheckBox8.TabIndex = 62
        Me.SwCheckBox8.Text = "Make NM1*82 as facility"
        Me.SwCheckBox8.UseVisualStyleBackColor = False
        Me.SwCheckBox8.ZCheckedColor = 0
        Me.SwCheckBox8.ZColumnName = "efile_nm1_82_as_facility"
        Me.SwCheckBox8.ZControlId = 0
        Me.SwCheckBox8.ZDatabaseValue = Nothing
        Me.SwCheckBox8.ZIsKey = False
        Me.SwCheckBox8.ZSaveValue = "Y"
        Me.SwCheckBox8.ZTableName = Nothing
        '
        'cbNM182Provider
        '
        Me.cbNM182Provider.BackColor = System.Drawing.Color.Transparent
        Me.cbNM182Provider.Location = New System.Drawing.Point(7, 196)
        Me.cbNM182Provider.Name = "cbNM182Provider"
        Me.cbNM182Provider.Size = New System.Drawing.Size(349, 24)
        Me.cbNM182Provider.TabIndex = 61
        Me.cbNM182Provider.Text = "Include NM1*82 segment (Rendering Provider)"
        Me.cbNM182Provider.UseVisualStyleBackColor = False
        Me.cbNM182Provider.ZCheckedColor = 0
        Me.cbNM182Provider.ZColumnName = "efile_force_nm1_82"
        Me.cbNM182Provider.ZControlId = 0
        Me.cbNM182Provider.ZDatabaseValue = Nothing
        Me.cbNM182Provider.ZIsKey = False
        Me.cbNM182Provider.ZSaveValue = "Y"
        Me.cbNM182Provider.ZTableName = Nothing
        '
        'SwCheckBox5
        '
        Me.SwCheckBox5.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox5.Location = New System.Drawing.Point(7, 166)
        Me.SwCheckBox5.Name = "SwCheckBox5"
        Me.SwCheckBox5.Size = New System.Drawing.Size(504, 24)
        Me.SwCheckBox5.TabIndex = 60
        Me.SwCheckBox5.Text = "Include NM1*77 segment (Service Facility)"
        Me.SwCheckBox5.UseVisualStyleBackColor = False
        Me.SwCheckBox5.ZCheckedColor = 0
        Me.SwCheckBox5.ZColumnName = "efile_force_nm1_77"
        Me.SwCheckBox5.ZControlId = 0
        Me.SwCheckBox5.ZDatabaseValue = Nothing
        Me.SwCheckBox5.ZIsKey = False
        Me.SwCheckBox5.ZSaveValue = "Y"
        Me.SwCheckBox5.ZTableName = Nothing
        '
        'SwCheckBox4
        '
        Me.SwCheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox4.Location = New System.Drawing.Point(7, 106)
        Me.SwCheckBox4.Name = "SwCheckBox4"
        Me.SwCheckBox4.Size = New System.Drawing.Size(239, 24)
        Me.SwCheckBox4.TabIndex = 59
        Me.SwCheckBox4.Text = "Add CR2 Segment to 5010"
        Me.SwCheckBox4.UseVisualStyleBackColor = False
        Me.SwCheckBox4.ZCheckedColor = 0
        Me.SwCheckBox4.ZColumnName = "efile_cr2_segment"
        Me.SwCheckBox4.ZControlId = 0
        Me.SwCheckBox4.ZDatabaseValue = Nothing
        Me.SwCheckBox4.ZIsKey = False
        Me.SwCheckBox4.ZSaveValue = "Y"
        Me.SwCheckBox4.ZTableName = Nothing
        '
        'SwCheckBox3
        '
        Me.SwCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox3.Location = New System.Drawing.Point(7, 136)
        Me.SwCheckBox3.Name = "SwCheckBox3"
        Me.SwCheckBox3.Size = New System.Drawing.Size(359, 24)
        Me.SwCheckBox3.TabIndex = 58
        Me.SwCheckBox3.Text = "Include NM1*DQ segment (Supervising Provider)"
        Me.SwCheckBox3.UseVisualStyleBackColor = False
        Me.SwCheckBox3.ZCheckedColor = 0
        Me.SwCheckBox3.ZColumnName = "efile_supervising_provider"
        Me.SwCheckBox3.ZControlId = 0
        Me.SwCheckBox3.ZDatabaseValue = Nothing
        Me.SwCheckBox3.ZIsKey = False
        Me.SwCheckBox3.ZSaveValue = "Y"
        Me.SwCheckBox3.ZTableName = Nothing
        '
        'cmbTaxonomyType
        '
        Me.cmbTaxonomyType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTaxonomyType.Location = New System.Drawing.Point(295, 74)
        Me.cmbTaxonomyType.Name = "cmbTaxonomyType"
        Me.cmbTaxonomyType.Size = New System.Drawing.Size(216, 26)
        Me.cmbTaxonomyType.TabIndex = 57
        Me.cmbTaxonomyType.ZColumnName = "efile_taxonomy_type"
        Me.cmbTaxonomyType.ZComboBoxId = -123
        Me.cmbTaxonomyType.ZControlId = 0
        Me.cmbTaxonomyType.ZDataType = "String"
        Me.cmbTaxonomyType.ZIsKey = False
        Me.cmbTaxonomyType.ZTableName = Nothing
        '
        'cbTaxonomy
        '
        Me.cbTaxonomy.BackColor = System.Drawing.Color.Transparent
        Me.cbTaxonomy.Location = New System.Drawing.Point(7, 76)
        Me.cbTaxonomy.Name = "cbTaxonomy"
        Me.cbTaxonomy.Size = New System.Drawing.Size(270, 24)
        Me.cbTaxonomy.TabIndex = 56
        Me.cbTaxonomy.Text = "Always EFile Taxonomy in Section:"
        Me.cbTaxonomy.UseVisualStyleBackColor = False
        Me.cbTaxonomy.ZCheckedColor = 0
        Me.cbTaxonomy.ZColumnName = "efile_taxonomy"
        Me.cbTaxonomy.ZControlId = 0
        Me.cbTaxonomy.ZDatabaseValue = Nothing
        Me.cbTaxonomy.ZIsKey = False
        Me.cbTaxonomy.ZSaveValue = "Y"
        Me.cbTaxonomy.ZTableName = Nothing
        '
        'cbUseRenderingProviderForReferring
        '
        Me.cbUseRenderingProviderForReferring.BackColor = System.Drawing.Color.Transparent
        Me.cbUseRenderingProviderForReferring.Location = New System.Drawing.Point(7, 19)
        Me.cbUseRenderingProviderForReferring.Name = "cbUseRenderingProviderForReferring"
        Me.cbUseRenderingProviderForReferring.Size = New System.Drawing.Size(889, 24)
        Me.cbUseRenderingProviderForReferring.TabIndex = 55
        Me.cbUseRenderingProviderForReferring.Text = "Use Rendering provider information as Referring Provider information if claim does" & _
            " not have any referring provider (NM1*DN)"
        Me.cbUseRenderingProviderForReferring.UseVisualStyleBackColor = False
        Me.cbUseRenderingProviderForReferring.ZCheckedColor = 0
        Me.cbUseRenderingProviderForReferring.ZColumnName = "use_rendering_for_refer_prov"
        Me.cbUseRenderingProviderForReferring.ZControlId = 0
        Me.cbUseRenderingProviderForReferring.ZDatabaseValue = Nothing
        Me.cbUseRenderingProviderForReferring.ZIsKey = False
        Me.cbUseRenderingProviderForReferring.ZSaveValue = "Y"
        Me.cbUseRenderingProviderForReferring.ZTableName = Nothing
        '
        'btnLinkInsurance
        '
        Me.btnLinkInsurance.Enabled = False
        Me.btnLinkInsurance.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnLinkInsurance.Location = New System.Drawing.Point(8, 249)
        Me.btnLinkInsurance.Name = "btnLinkInsurance"
        Me.btnLinkInsurance.Size = New System.Drawing.Size(64, 64)
        Me.btnLinkInsurance.TabIndex = 2
        Me.btnLinkInsurance.Text = "Link Other Ins"
        Me.btnLinkInsurance.ZControlId = 0
        '
        'SwCheckBox20
        '
        Me.SwCheckBox20.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox20.Location = New System.Drawing.Point(372, 484)
        Me.SwCheckBox20.Name = "SwCheckBox20"
        Me.SwCheckBox20.Size = New System.Drawing.Size(472, 24)
        Me.SwCheckBox20.TabIndex = 53
        Me.SwCheckBox20.Text = "Set Non Primary Claims to Filed during Paying Claims"
        Me.SwCheckBox20.UseVisualStyleBackColor = False
        Me.SwCheckBox20.ZCheckedColor = 0
        Me.SwCheckBox20.ZColumnName = "auto_set_secondary_to_filed"
        Me.SwCheckBox20.ZControlId = 0
        Me.SwCheckBox20.ZDatabaseValue = Nothing
        Me.SwCheckBox20.ZIsKey = False
        Me.SwCheckBox20.ZSaveValue = "Y"
        Me.SwCheckBox20.ZTableName = Nothing
        '
        'InsuranceEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(992, 563)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.txtInsuranceId)
        Me.Name = "InsuranceEdit"
        Me.Text = "Insurance & Payers Edit"
        Me.ZScreenId = 509
        Me.ZTableName = "Insurance"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtInsuranceId, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
