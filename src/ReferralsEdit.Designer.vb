Partial Class ReferralsEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents lblFirstName As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel6 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel5 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbState As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel9 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel10 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtPatientId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtAddress1 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtPhone1 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtPhone2 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtAddress2 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtCity As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtZip As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtFax2 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtFax1 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents lblLastName As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbTitle As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel16 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox3 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel27 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox2 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel26 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtFirstName As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtLastName As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents cbReferral As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents lblZip As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblState As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtCredentials As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtEmail As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel8 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox1 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel12 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCheckBox1 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents txtCompanyName As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox10 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel18 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel11 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox4 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents TabControl1 As Melralin.Solutions.swWindowControls.swTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SwLabel13 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox5 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel14 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox6 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwCheckBox2 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel20 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox11 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtTaxonomyCode As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents lblTaxonomyCode As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel22 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox12 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel15 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox7 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel17 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox8 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtSSN As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents lblSSN As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel40 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox9 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents btnPrintLabel As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents SwLabel7 As Melralin.Solutions.swWindowControls.swLabel
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblFirstName = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtFirstName = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtAddress1 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtPhone1 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtPhone2 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtPatientId = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtAddress2 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtCity = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtZip = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.lblZip = New Melralin.Solutions.swWindowControls.swLabel()
        Me.lblState = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbState = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.txtFax2 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtFax1 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel9 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel10 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtLastName = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.lblLastName = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbTitle = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel16 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox3 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel27 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox2 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel26 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cbReferral = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.txtCredentials = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel7 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtEmail = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel8 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox1 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel12 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox1 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.txtCompanyName = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox10 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel18 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel11 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox4 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.TabControl1 = New Melralin.Solutions.swWindowControls.swTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SwLabel40 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox9 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwCheckBox2 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtSSN = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.lblSSN = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel15 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox7 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel17 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox8 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel20 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox11 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtTaxonomyCode = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.lblTaxonomyCode = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel22 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox12 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel13 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox5 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel14 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox6 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.btnPrintLabel = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.btnPrintLabel)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 545)
        Me.pnlStandard.TabIndex = 25
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnPrintLabel, 0)
        '
        'lblFirstName
        '
        Me.lblFirstName.BackColor = System.Drawing.Color.Transparent
        Me.lblFirstName.Location = New System.Drawing.Point(3, 43)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(100, 23)
        Me.lblFirstName.TabIndex = 2
        Me.lblFirstName.Text = "First Name:"
        Me.lblFirstName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFirstName.ZControlId = 0
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(3, 165)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel2.TabIndex = 12
        Me.SwLabel2.Text = "Address Line 1:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(3, 325)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel3.TabIndex = 22
        Me.SwLabel3.Text = "Phone 1:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(3, 357)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel4.TabIndex = 26
        Me.SwLabel4.Text = "Phone 2:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'txtFirstName
        '
        Me.txtFirstName.EnableSpellChecking = False
        Me.txtFirstName.Location = New System.Drawing.Point(123, 43)
        Me.txtFirstName.MaxLength = 60
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(171, 24)
        Me.txtFirstName.TabIndex = 3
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
        'txtAddress1
        '
        Me.txtAddress1.EnableSpellChecking = False
        Me.txtAddress1.Location = New System.Drawing.Point(123, 165)
        Me.txtAddress1.MaxLength = 40
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(344, 24)
        Me.txtAddress1.TabIndex = 13
        Me.txtAddress1.Z_Val_FieldReference = Nothing
        Me.txtAddress1.Z_Val_MaskEdit = ""
        Me.txtAddress1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtAddress1.Z_Val_Required = False
        Me.txtAddress1.Z_Val_ShowErrorIcon = False
        Me.txtAddress1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtAddress1.Z_Val_ValidText = Nothing
        Me.txtAddress1.ZColumnName = "address_1"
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
        Me.txtPhone1.Location = New System.Drawing.Point(123, 325)
        Me.txtPhone1.MaxLength = 50
        Me.txtPhone1.Name = "txtPhone1"
        Me.txtPhone1.Size = New System.Drawing.Size(144, 24)
        Me.txtPhone1.TabIndex = 23
        Me.txtPhone1.Text = "(___) ___-____"
        Me.txtPhone1.Z_Val_FieldReference = Nothing
        Me.txtPhone1.Z_Val_MaskEdit = "(###) ###-####"
        Me.txtPhone1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPhone1.Z_Val_Required = False
        Me.txtPhone1.Z_Val_ShowErrorIcon = False
        Me.txtPhone1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.PhoneAndFax
        Me.txtPhone1.Z_Val_ValidText = Nothing
        Me.txtPhone1.ZColumnName = "phone_1"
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
        Me.txtPhone2.Location = New System.Drawing.Point(123, 357)
        Me.txtPhone2.MaxLength = 50
        Me.txtPhone2.Name = "txtPhone2"
        Me.txtPhone2.Size = New System.Drawing.Size(144, 24)
        Me.txtPhone2.TabIndex = 27
        Me.txtPhone2.Text = "(___) ___-____"
        Me.txtPhone2.Z_Val_FieldReference = Nothing
        Me.txtPhone2.Z_Val_MaskEdit = "(###) ###-####"
        Me.txtPhone2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPhone2.Z_Val_Required = False
        Me.txtPhone2.Z_Val_ShowErrorIcon = False
        Me.txtPhone2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.PhoneAndFax
        Me.txtPhone2.Z_Val_ValidText = Nothing
        Me.txtPhone2.ZColumnName = "phone_2"
        Me.txtPhone2.ZControlId = 0
        Me.txtPhone2.ZDataType = Nothing
        Me.txtPhone2.ZIsKey = False
        Me.txtPhone2.ZNotesMiscKey = False
        Me.txtPhone2.ZScreenPartId = 0
        Me.txtPhone2.ZTableName = Nothing
        '
        'txtPatientId
        '
        Me.txtPatientId.EnableSpellChecking = False
        Me.txtPatientId.Location = New System.Drawing.Point(363, 299)
        Me.txtPatientId.MaxLength = 14
        Me.txtPatientId.Name = "txtPatientId"
        Me.txtPatientId.Size = New System.Drawing.Size(59, 24)
        Me.txtPatientId.TabIndex = 24
        Me.txtPatientId.Visible = False
        Me.txtPatientId.Z_Val_FieldReference = Nothing
        Me.txtPatientId.Z_Val_MaskEdit = ""
        Me.txtPatientId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPatientId.Z_Val_Required = False
        Me.txtPatientId.Z_Val_ShowErrorIcon = False
        Me.txtPatientId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtPatientId.Z_Val_ValidText = Nothing
        Me.txtPatientId.ZColumnName = "patient_id"
        Me.txtPatientId.ZControlId = 0
        Me.txtPatientId.ZDataType = "Number"
        Me.txtPatientId.ZIsKey = True
        Me.txtPatientId.ZNotesMiscKey = False
        Me.txtPatientId.ZScreenPartId = 0
        Me.txtPatientId.ZTableName = Nothing
        '
        'txtAddress2
        '
        Me.txtAddress2.EnableSpellChecking = False
        Me.txtAddress2.Location = New System.Drawing.Point(123, 197)
        Me.txtAddress2.MaxLength = 40
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(344, 24)
        Me.txtAddress2.TabIndex = 15
        Me.txtAddress2.Z_Val_FieldReference = Nothing
        Me.txtAddress2.Z_Val_MaskEdit = ""
        Me.txtAddress2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtAddress2.Z_Val_Required = False
        Me.txtAddress2.Z_Val_ShowErrorIcon = False
        Me.txtAddress2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtAddress2.Z_Val_ValidText = Nothing
        Me.txtAddress2.ZColumnName = "address_2"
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
        Me.SwLabel6.Location = New System.Drawing.Point(3, 197)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel6.TabIndex = 14
        Me.SwLabel6.Text = "Address Line 2:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'txtCity
        '
        Me.txtCity.EnableSpellChecking = False
        Me.txtCity.Location = New System.Drawing.Point(123, 229)
        Me.txtCity.MaxLength = 40
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(344, 24)
        Me.txtCity.TabIndex = 17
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
        Me.SwLabel5.Location = New System.Drawing.Point(3, 229)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel5.TabIndex = 16
        Me.SwLabel5.Text = "City:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'txtZip
        '
        Me.txtZip.EnableSpellChecking = False
        Me.txtZip.Location = New System.Drawing.Point(123, 293)
        Me.txtZip.MaxLength = 10
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(144, 24)
        Me.txtZip.TabIndex = 21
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
        Me.lblZip.Location = New System.Drawing.Point(3, 293)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Size = New System.Drawing.Size(120, 23)
        Me.lblZip.TabIndex = 20
        Me.lblZip.Text = "ZIP:"
        Me.lblZip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblZip.ZControlId = 0
        '
        'lblState
        '
        Me.lblState.BackColor = System.Drawing.Color.Transparent
        Me.lblState.Location = New System.Drawing.Point(3, 261)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(120, 23)
        Me.lblState.TabIndex = 18
        Me.lblState.Text = "State:"
        Me.lblState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblState.ZControlId = 0
        '
        'cmbState
        '
        Me.cmbState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbState.Location = New System.Drawing.Point(123, 261)
        Me.cmbState.Name = "cmbState"
        Me.cmbState.Size = New System.Drawing.Size(146, 26)
        Me.cmbState.TabIndex = 19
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
        Me.txtFax2.Location = New System.Drawing.Point(123, 421)
        Me.txtFax2.MaxLength = 50
        Me.txtFax2.Name = "txtFax2"
        Me.txtFax2.Size = New System.Drawing.Size(144, 24)
        Me.txtFax2.TabIndex = 33
        Me.txtFax2.Text = "(___) ___-____"
        Me.txtFax2.Z_Val_FieldReference = Nothing
        Me.txtFax2.Z_Val_MaskEdit = "(###) ###-####"
        Me.txtFax2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtFax2.Z_Val_Required = False
        Me.txtFax2.Z_Val_ShowErrorIcon = False
        Me.txtFax2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.PhoneAndFax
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
        Me.txtFax1.Location = New System.Drawing.Point(123, 389)
        Me.txtFax1.MaxLength = 50
        Me.txtFax1.Name = "txtFax1"
        Me.txtFax1.Size = New System.Drawing.Size(144, 24)
        Me.txtFax1.TabIndex = 31
        Me.txtFax1.Text = "(___) ___-____"
        Me.txtFax1.Z_Val_FieldReference = Nothing
        Me.txtFax1.Z_Val_MaskEdit = "(###) ###-####"
        Me.txtFax1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtFax1.Z_Val_Required = False
        Me.txtFax1.Z_Val_ShowErrorIcon = False
        Me.txtFax1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.PhoneAndFax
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
        Me.SwLabel9.Location = New System.Drawing.Point(3, 421)
        Me.SwLabel9.Name = "SwLabel9"
        Me.SwLabel9.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel9.TabIndex = 32
        Me.SwLabel9.Text = "Fax 2:"
        Me.SwLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel9.ZControlId = 0
        '
        'SwLabel10
        '
        Me.SwLabel10.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel10.Location = New System.Drawing.Point(3, 389)
        Me.SwLabel10.Name = "SwLabel10"
        Me.SwLabel10.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel10.TabIndex = 30
        Me.SwLabel10.Text = "Fax 1:"
        Me.SwLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel10.ZControlId = 0
        '
        'txtLastName
        '
        Me.txtLastName.EnableSpellChecking = False
        Me.txtLastName.Location = New System.Drawing.Point(123, 75)
        Me.txtLastName.MaxLength = 60
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(344, 24)
        Me.txtLastName.TabIndex = 7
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
        'lblLastName
        '
        Me.lblLastName.BackColor = System.Drawing.Color.Transparent
        Me.lblLastName.Location = New System.Drawing.Point(3, 75)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(154, 23)
        Me.lblLastName.TabIndex = 6
        Me.lblLastName.Text = "Last Name:"
        Me.lblLastName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLastName.ZControlId = 0
        '
        'cmbTitle
        '
        Me.cmbTitle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTitle.Location = New System.Drawing.Point(123, 11)
        Me.cmbTitle.Name = "cmbTitle"
        Me.cmbTitle.Size = New System.Drawing.Size(121, 26)
        Me.cmbTitle.TabIndex = 1
        Me.cmbTitle.ZColumnName = "title"
        Me.cmbTitle.ZComboBoxId = 1
        Me.cmbTitle.ZControlId = 0
        Me.cmbTitle.ZDataType = "String"
        Me.cmbTitle.ZIsKey = False
        Me.cmbTitle.ZTableName = Nothing
        '
        'SwLabel16
        '
        Me.SwLabel16.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel16.Location = New System.Drawing.Point(3, 11)
        Me.SwLabel16.Name = "SwLabel16"
        Me.SwLabel16.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel16.TabIndex = 0
        Me.SwLabel16.Text = "Title:"
        Me.SwLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel16.ZControlId = 0
        '
        'SwTextBox3
        '
        Me.SwTextBox3.EnableSpellChecking = False
        Me.SwTextBox3.Location = New System.Drawing.Point(323, 357)
        Me.SwTextBox3.MaxLength = 10
        Me.SwTextBox3.Name = "SwTextBox3"
        Me.SwTextBox3.Size = New System.Drawing.Size(56, 24)
        Me.SwTextBox3.TabIndex = 29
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
        Me.SwLabel27.Location = New System.Drawing.Point(275, 357)
        Me.SwLabel27.Name = "SwLabel27"
        Me.SwLabel27.Size = New System.Drawing.Size(40, 23)
        Me.SwLabel27.TabIndex = 28
        Me.SwLabel27.Text = "Ext.:"
        Me.SwLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel27.ZControlId = 0
        '
        'SwTextBox2
        '
        Me.SwTextBox2.EnableSpellChecking = False
        Me.SwTextBox2.Location = New System.Drawing.Point(323, 325)
        Me.SwTextBox2.MaxLength = 10
        Me.SwTextBox2.Name = "SwTextBox2"
        Me.SwTextBox2.Size = New System.Drawing.Size(56, 24)
        Me.SwTextBox2.TabIndex = 25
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
        Me.SwLabel26.Location = New System.Drawing.Point(275, 325)
        Me.SwLabel26.Name = "SwLabel26"
        Me.SwLabel26.Size = New System.Drawing.Size(40, 23)
        Me.SwLabel26.TabIndex = 24
        Me.SwLabel26.Text = "Ext.:"
        Me.SwLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel26.ZControlId = 0
        '
        'cbReferral
        '
        Me.cbReferral.BackColor = System.Drawing.Color.Transparent
        Me.cbReferral.Location = New System.Drawing.Point(331, 355)
        Me.cbReferral.Name = "cbReferral"
        Me.cbReferral.Size = New System.Drawing.Size(104, 24)
        Me.cbReferral.TabIndex = 29
        Me.cbReferral.Text = "Y"
        Me.cbReferral.UseVisualStyleBackColor = False
        Me.cbReferral.Visible = False
        Me.cbReferral.ZCheckedColor = _
            CType(0, Long)
        Me.cbReferral.ZColumnName = "referral"
        Me.cbReferral.ZControlId = 0
        Me.cbReferral.ZDatabaseValue = Nothing
        Me.cbReferral.ZIsKey = False
        Me.cbReferral.ZSaveValue = Nothing
        Me.cbReferral.ZTableName = Nothing
        '
        'txtCredentials
        '
        Me.txtCredentials.EnableSpellChecking = False
        Me.txtCredentials.Location = New System.Drawing.Point(123, 135)
        Me.txtCredentials.MaxLength = 30
        Me.txtCredentials.Name = "txtCredentials"
        Me.txtCredentials.Size = New System.Drawing.Size(120, 24)
        Me.txtCredentials.TabIndex = 11
        Me.txtCredentials.Z_Val_FieldReference = Nothing
        Me.txtCredentials.Z_Val_MaskEdit = ""
        Me.txtCredentials.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtCredentials.Z_Val_Required = False
        Me.txtCredentials.Z_Val_ShowErrorIcon = False
        Me.txtCredentials.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtCredentials.Z_Val_ValidText = Nothing
        Me.txtCredentials.ZColumnName = "credentials"
        Me.txtCredentials.ZControlId = 0
        Me.txtCredentials.ZDataType = Nothing
        Me.txtCredentials.ZIsKey = False
        Me.txtCredentials.ZNotesMiscKey = False
        Me.txtCredentials.ZScreenPartId = 0
        Me.txtCredentials.ZTableName = Nothing
        '
        'SwLabel7
        '
        Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel7.Location = New System.Drawing.Point(3, 135)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel7.TabIndex = 10
        Me.SwLabel7.Text = "Credentials:"
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel7.ZControlId = 0
        '
        'txtEmail
        '
        Me.txtEmail.EnableSpellChecking = False
        Me.txtEmail.Location = New System.Drawing.Point(123, 452)
        Me.txtEmail.MaxLength = 40
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(344, 24)
        Me.txtEmail.TabIndex = 35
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
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Location = New System.Drawing.Point(3, 452)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel8.TabIndex = 34
        Me.SwLabel8.Text = "E-Mail"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel8.ZControlId = 0
        '
        'SwTextBox1
        '
        Me.SwTextBox1.EnableSpellChecking = False
        Me.SwTextBox1.Location = New System.Drawing.Point(123, 483)
        Me.SwTextBox1.MaxLength = 100
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.Size = New System.Drawing.Size(344, 24)
        Me.SwTextBox1.TabIndex = 37
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "direct_email"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 0
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwLabel12
        '
        Me.SwLabel12.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel12.Location = New System.Drawing.Point(3, 483)
        Me.SwLabel12.Name = "SwLabel12"
        Me.SwLabel12.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel12.TabIndex = 36
        Me.SwLabel12.Text = "Direct E-Mail"
        Me.SwLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel12.ZControlId = 0
        '
        'SwCheckBox1
        '
        Me.SwCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox1.Location = New System.Drawing.Point(363, 17)
        Me.SwCheckBox1.Name = "SwCheckBox1"
        Me.SwCheckBox1.Size = New System.Drawing.Size(157, 24)
        Me.SwCheckBox1.TabIndex = 33
        Me.SwCheckBox1.Text = "Company Referral"
        Me.SwCheckBox1.UseVisualStyleBackColor = False
        Me.SwCheckBox1.ZCheckedColor = _
            CType(0, Long)
        Me.SwCheckBox1.ZColumnName = "company_referral"
        Me.SwCheckBox1.ZControlId = 0
        Me.SwCheckBox1.ZDatabaseValue = Nothing
        Me.SwCheckBox1.ZIsKey = False
        Me.SwCheckBox1.ZSaveValue = Nothing
        Me.SwCheckBox1.ZTableName = Nothing
        '
        'txtCompanyName
        '
        Me.txtCompanyName.EnableSpellChecking = False
        Me.txtCompanyName.Location = New System.Drawing.Point(123, 105)
        Me.txtCompanyName.MaxLength = 60
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(344, 24)
        Me.txtCompanyName.TabIndex = 9
        Me.txtCompanyName.Z_Val_FieldReference = Nothing
        Me.txtCompanyName.Z_Val_MaskEdit = ""
        Me.txtCompanyName.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtCompanyName.Z_Val_Required = False
        Me.txtCompanyName.Z_Val_ShowErrorIcon = False
        Me.txtCompanyName.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtCompanyName.Z_Val_ValidText = Nothing
        Me.txtCompanyName.ZColumnName = "company_name"
        Me.txtCompanyName.ZControlId = 0
        Me.txtCompanyName.ZDataType = Nothing
        Me.txtCompanyName.ZIsKey = False
        Me.txtCompanyName.ZNotesMiscKey = False
        Me.txtCompanyName.ZScreenPartId = 0
        Me.txtCompanyName.ZTableName = Nothing
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(3, 105)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(135, 23)
        Me.SwLabel1.TabIndex = 8
        Me.SwLabel1.Text = "Company Name:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'SwTextBox10
        '
        Me.SwTextBox10.EnableSpellChecking = False
        Me.SwTextBox10.Location = New System.Drawing.Point(204, 102)
        Me.SwTextBox10.MaxLength = 10
        Me.SwTextBox10.Name = "SwTextBox10"
        Me.SwTextBox10.Size = New System.Drawing.Size(208, 24)
        Me.SwTextBox10.TabIndex = 21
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
        Me.SwLabel18.Location = New System.Drawing.Point(3, 103)
        Me.SwLabel18.Name = "SwLabel18"
        Me.SwLabel18.Size = New System.Drawing.Size(72, 23)
        Me.SwLabel18.TabIndex = 39
        Me.SwLabel18.Text = "NPI:"
        Me.SwLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel18.ZControlId = 0
        '
        'SwLabel11
        '
        Me.SwLabel11.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel11.Location = New System.Drawing.Point(3, 73)
        Me.SwLabel11.Name = "SwLabel11"
        Me.SwLabel11.Size = New System.Drawing.Size(72, 23)
        Me.SwLabel11.TabIndex = 37
        Me.SwLabel11.Text = "Tax/EIN:"
        Me.SwLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel11.ZControlId = 0
        '
        'SwTextBox4
        '
        Me.SwTextBox4.EnableSpellChecking = False
        Me.SwTextBox4.Location = New System.Drawing.Point(204, 72)
        Me.SwTextBox4.MaxLength = 30
        Me.SwTextBox4.Name = "SwTextBox4"
        Me.SwTextBox4.Size = New System.Drawing.Size(208, 24)
        Me.SwTextBox4.TabIndex = 20
        Me.SwTextBox4.Z_Val_FieldReference = Nothing
        Me.SwTextBox4.Z_Val_MaskEdit = ""
        Me.SwTextBox4.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox4.Z_Val_Required = False
        Me.SwTextBox4.Z_Val_ShowErrorIcon = False
        Me.SwTextBox4.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox4.Z_Val_ValidText = Nothing
        Me.SwTextBox4.ZColumnName = "tax_ein_no"
        Me.SwTextBox4.ZControlId = 0
        Me.SwTextBox4.ZDataType = Nothing
        Me.SwTextBox4.ZIsKey = False
        Me.SwTextBox4.ZNotesMiscKey = False
        Me.SwTextBox4.ZScreenPartId = 0
        Me.SwTextBox4.ZTableName = Nothing
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(80, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(482, 545)
        Me.TabControl1.TabIndex = 40
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SwLabel40)
        Me.TabPage1.Controls.Add(Me.SwTextBox9)
        Me.TabPage1.Controls.Add(Me.SwCheckBox2)
        Me.TabPage1.Controls.Add(Me.SwLabel16)
        Me.TabPage1.Controls.Add(Me.lblFirstName)
        Me.TabPage1.Controls.Add(Me.SwLabel2)
        Me.TabPage1.Controls.Add(Me.SwLabel3)
        Me.TabPage1.Controls.Add(Me.SwLabel4)
        Me.TabPage1.Controls.Add(Me.txtFirstName)
        Me.TabPage1.Controls.Add(Me.txtCompanyName)
        Me.TabPage1.Controls.Add(Me.txtAddress1)
        Me.TabPage1.Controls.Add(Me.SwLabel1)
        Me.TabPage1.Controls.Add(Me.txtPhone1)
        Me.TabPage1.Controls.Add(Me.SwTextBox1)
        Me.TabPage1.Controls.Add(Me.txtPhone2)
        Me.TabPage1.Controls.Add(Me.SwLabel12)
        Me.TabPage1.Controls.Add(Me.txtPatientId)
        Me.TabPage1.Controls.Add(Me.txtEmail)
        Me.TabPage1.Controls.Add(Me.SwLabel6)
        Me.TabPage1.Controls.Add(Me.SwLabel8)
        Me.TabPage1.Controls.Add(Me.txtAddress2)
        Me.TabPage1.Controls.Add(Me.txtCredentials)
        Me.TabPage1.Controls.Add(Me.SwLabel5)
        Me.TabPage1.Controls.Add(Me.SwLabel7)
        Me.TabPage1.Controls.Add(Me.txtCity)
        Me.TabPage1.Controls.Add(Me.cbReferral)
        Me.TabPage1.Controls.Add(Me.lblZip)
        Me.TabPage1.Controls.Add(Me.SwTextBox3)
        Me.TabPage1.Controls.Add(Me.txtZip)
        Me.TabPage1.Controls.Add(Me.SwLabel27)
        Me.TabPage1.Controls.Add(Me.lblState)
        Me.TabPage1.Controls.Add(Me.SwTextBox2)
        Me.TabPage1.Controls.Add(Me.cmbState)
        Me.TabPage1.Controls.Add(Me.SwLabel26)
        Me.TabPage1.Controls.Add(Me.SwLabel10)
        Me.TabPage1.Controls.Add(Me.cmbTitle)
        Me.TabPage1.Controls.Add(Me.SwLabel9)
        Me.TabPage1.Controls.Add(Me.txtFax1)
        Me.TabPage1.Controls.Add(Me.txtLastName)
        Me.TabPage1.Controls.Add(Me.txtFax2)
        Me.TabPage1.Controls.Add(Me.lblLastName)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(474, 514)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        '
        'SwLabel40
        '
        Me.SwLabel40.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel40.Location = New System.Drawing.Point(300, 43)
        Me.SwLabel40.Name = "SwLabel40"
        Me.SwLabel40.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel40.TabIndex = 4
        Me.SwLabel40.Text = "Middle:"
        Me.SwLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel40.ZControlId = 0
        '
        'SwTextBox9
        '
        Me.SwTextBox9.EnableSpellChecking = False
        Me.SwTextBox9.Location = New System.Drawing.Point(363, 45)
        Me.SwTextBox9.MaxLength = 30
        Me.SwTextBox9.Name = "SwTextBox9"
        Me.SwTextBox9.Size = New System.Drawing.Size(103, 24)
        Me.SwTextBox9.TabIndex = 5
        Me.SwTextBox9.Z_Val_FieldReference = Nothing
        Me.SwTextBox9.Z_Val_MaskEdit = ""
        Me.SwTextBox9.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox9.Z_Val_Required = False
        Me.SwTextBox9.Z_Val_ShowErrorIcon = False
        Me.SwTextBox9.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox9.Z_Val_ValidText = Nothing
        Me.SwTextBox9.ZColumnName = "middle_initial"
        Me.SwTextBox9.ZControlId = 2
        Me.SwTextBox9.ZDataType = Nothing
        Me.SwTextBox9.ZIsKey = False
        Me.SwTextBox9.ZNotesMiscKey = False
        Me.SwTextBox9.ZScreenPartId = 0
        Me.SwTextBox9.ZTableName = Nothing
        '
        'SwCheckBox2
        '
        Me.SwCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox2.Location = New System.Drawing.Point(288, 12)
        Me.SwCheckBox2.Name = "SwCheckBox2"
        Me.SwCheckBox2.Size = New System.Drawing.Size(147, 24)
        Me.SwCheckBox2.TabIndex = 32
        Me.SwCheckBox2.Text = "Lawyer"
        Me.SwCheckBox2.UseVisualStyleBackColor = False
        Me.SwCheckBox2.ZCheckedColor = _
            CType(0, Long)
        Me.SwCheckBox2.ZColumnName = "contact_type"
        Me.SwCheckBox2.ZControlId = 0
        Me.SwCheckBox2.ZDatabaseValue = Nothing
        Me.SwCheckBox2.ZIsKey = False
        Me.SwCheckBox2.ZSaveValue = ""
        Me.SwCheckBox2.ZTableName = Nothing
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtSSN)
        Me.TabPage2.Controls.Add(Me.lblSSN)
        Me.TabPage2.Controls.Add(Me.SwLabel15)
        Me.TabPage2.Controls.Add(Me.SwTextBox7)
        Me.TabPage2.Controls.Add(Me.SwLabel17)
        Me.TabPage2.Controls.Add(Me.SwTextBox8)
        Me.TabPage2.Controls.Add(Me.SwLabel20)
        Me.TabPage2.Controls.Add(Me.SwTextBox11)
        Me.TabPage2.Controls.Add(Me.txtTaxonomyCode)
        Me.TabPage2.Controls.Add(Me.lblTaxonomyCode)
        Me.TabPage2.Controls.Add(Me.SwLabel22)
        Me.TabPage2.Controls.Add(Me.SwTextBox12)
        Me.TabPage2.Controls.Add(Me.SwLabel13)
        Me.TabPage2.Controls.Add(Me.SwTextBox5)
        Me.TabPage2.Controls.Add(Me.SwLabel14)
        Me.TabPage2.Controls.Add(Me.SwTextBox6)
        Me.TabPage2.Controls.Add(Me.SwLabel11)
        Me.TabPage2.Controls.Add(Me.SwTextBox10)
        Me.TabPage2.Controls.Add(Me.SwTextBox4)
        Me.TabPage2.Controls.Add(Me.SwLabel18)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(474, 514)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Identifiers"
        '
        'txtSSN
        '
        Me.txtSSN.EnableSpellChecking = False
        Me.txtSSN.Location = New System.Drawing.Point(204, 132)
        Me.txtSSN.MaxLength = 11
        Me.txtSSN.Name = "txtSSN"
        Me.txtSSN.Size = New System.Drawing.Size(208, 24)
        Me.txtSSN.TabIndex = 69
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
        Me.lblSSN.Location = New System.Drawing.Point(3, 133)
        Me.lblSSN.Name = "lblSSN"
        Me.lblSSN.Size = New System.Drawing.Size(120, 23)
        Me.lblSSN.TabIndex = 68
        Me.lblSSN.Text = "SSN:"
        Me.lblSSN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSSN.ZControlId = 0
        '
        'SwLabel15
        '
        Me.SwLabel15.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel15.Location = New System.Drawing.Point(3, 289)
        Me.SwLabel15.Name = "SwLabel15"
        Me.SwLabel15.Size = New System.Drawing.Size(162, 23)
        Me.SwLabel15.TabIndex = 66
        Me.SwLabel15.Text = "CLIA Number:"
        Me.SwLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel15.ZControlId = 0
        '
        'SwTextBox7
        '
        Me.SwTextBox7.EnableSpellChecking = False
        Me.SwTextBox7.Location = New System.Drawing.Point(204, 288)
        Me.SwTextBox7.MaxLength = 15
        Me.SwTextBox7.Name = "SwTextBox7"
        Me.SwTextBox7.Size = New System.Drawing.Size(208, 24)
        Me.SwTextBox7.TabIndex = 67
        Me.SwTextBox7.Z_Val_FieldReference = Nothing
        Me.SwTextBox7.Z_Val_MaskEdit = ""
        Me.SwTextBox7.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox7.Z_Val_Required = False
        Me.SwTextBox7.Z_Val_ShowErrorIcon = False
        Me.SwTextBox7.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox7.Z_Val_ValidText = Nothing
        Me.SwTextBox7.ZColumnName = "clia_no"
        Me.SwTextBox7.ZControlId = 0
        Me.SwTextBox7.ZDataType = Nothing
        Me.SwTextBox7.ZIsKey = False
        Me.SwTextBox7.ZNotesMiscKey = False
        Me.SwTextBox7.ZScreenPartId = 0
        Me.SwTextBox7.ZTableName = Nothing
        '
        'SwLabel17
        '
        Me.SwLabel17.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel17.Location = New System.Drawing.Point(3, 257)
        Me.SwLabel17.Name = "SwLabel17"
        Me.SwLabel17.Size = New System.Drawing.Size(130, 23)
        Me.SwLabel17.TabIndex = 64
        Me.SwLabel17.Text = "Location Number:"
        Me.SwLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel17.ZControlId = 0
        '
        'SwTextBox8
        '
        Me.SwTextBox8.EnableSpellChecking = False
        Me.SwTextBox8.Location = New System.Drawing.Point(204, 256)
        Me.SwTextBox8.MaxLength = 15
        Me.SwTextBox8.Name = "SwTextBox8"
        Me.SwTextBox8.Size = New System.Drawing.Size(208, 24)
        Me.SwTextBox8.TabIndex = 65
        Me.SwTextBox8.Z_Val_FieldReference = Nothing
        Me.SwTextBox8.Z_Val_MaskEdit = ""
        Me.SwTextBox8.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox8.Z_Val_Required = False
        Me.SwTextBox8.Z_Val_ShowErrorIcon = False
        Me.SwTextBox8.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox8.Z_Val_ValidText = Nothing
        Me.SwTextBox8.ZColumnName = "location_no"
        Me.SwTextBox8.ZControlId = 0
        Me.SwTextBox8.ZDataType = Nothing
        Me.SwTextBox8.ZIsKey = False
        Me.SwTextBox8.ZNotesMiscKey = False
        Me.SwTextBox8.ZScreenPartId = 0
        Me.SwTextBox8.ZTableName = Nothing
        '
        'SwLabel20
        '
        Me.SwLabel20.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel20.Location = New System.Drawing.Point(3, 227)
        Me.SwLabel20.Name = "SwLabel20"
        Me.SwLabel20.Size = New System.Drawing.Size(195, 23)
        Me.SwLabel20.TabIndex = 62
        Me.SwLabel20.Text = "Industrial Accident Number:"
        Me.SwLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel20.ZControlId = 0
        '
        'SwTextBox11
        '
        Me.SwTextBox11.EnableSpellChecking = False
        Me.SwTextBox11.Location = New System.Drawing.Point(204, 226)
        Me.SwTextBox11.MaxLength = 15
        Me.SwTextBox11.Name = "SwTextBox11"
        Me.SwTextBox11.Size = New System.Drawing.Size(208, 24)
        Me.SwTextBox11.TabIndex = 63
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
        Me.txtTaxonomyCode.Location = New System.Drawing.Point(204, 162)
        Me.txtTaxonomyCode.MaxLength = 15
        Me.txtTaxonomyCode.Name = "txtTaxonomyCode"
        Me.txtTaxonomyCode.Size = New System.Drawing.Size(208, 24)
        Me.txtTaxonomyCode.TabIndex = 61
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
        Me.lblTaxonomyCode.Location = New System.Drawing.Point(3, 163)
        Me.lblTaxonomyCode.Name = "lblTaxonomyCode"
        Me.lblTaxonomyCode.Size = New System.Drawing.Size(130, 23)
        Me.lblTaxonomyCode.TabIndex = 60
        Me.lblTaxonomyCode.Text = "Taxonomy Code:"
        Me.lblTaxonomyCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTaxonomyCode.ZControlId = 0
        '
        'SwLabel22
        '
        Me.SwLabel22.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel22.Location = New System.Drawing.Point(3, 195)
        Me.SwLabel22.Name = "SwLabel22"
        Me.SwLabel22.Size = New System.Drawing.Size(162, 23)
        Me.SwLabel22.TabIndex = 58
        Me.SwLabel22.Text = "Commercial Number:"
        Me.SwLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel22.ZControlId = 0
        '
        'SwTextBox12
        '
        Me.SwTextBox12.EnableSpellChecking = False
        Me.SwTextBox12.Location = New System.Drawing.Point(204, 194)
        Me.SwTextBox12.MaxLength = 15
        Me.SwTextBox12.Name = "SwTextBox12"
        Me.SwTextBox12.Size = New System.Drawing.Size(208, 24)
        Me.SwTextBox12.TabIndex = 59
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
        'SwLabel13
        '
        Me.SwLabel13.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel13.Location = New System.Drawing.Point(3, 43)
        Me.SwLabel13.Name = "SwLabel13"
        Me.SwLabel13.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel13.TabIndex = 42
        Me.SwLabel13.Text = "UPIN:"
        Me.SwLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel13.ZControlId = 0
        '
        'SwTextBox5
        '
        Me.SwTextBox5.EnableSpellChecking = False
        Me.SwTextBox5.Location = New System.Drawing.Point(204, 42)
        Me.SwTextBox5.MaxLength = 30
        Me.SwTextBox5.Name = "SwTextBox5"
        Me.SwTextBox5.Size = New System.Drawing.Size(208, 24)
        Me.SwTextBox5.TabIndex = 43
        Me.SwTextBox5.Z_Val_FieldReference = Nothing
        Me.SwTextBox5.Z_Val_MaskEdit = ""
        Me.SwTextBox5.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox5.Z_Val_Required = False
        Me.SwTextBox5.Z_Val_ShowErrorIcon = False
        Me.SwTextBox5.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox5.Z_Val_ValidText = Nothing
        Me.SwTextBox5.ZColumnName = "upin"
        Me.SwTextBox5.ZControlId = 0
        Me.SwTextBox5.ZDataType = Nothing
        Me.SwTextBox5.ZIsKey = False
        Me.SwTextBox5.ZNotesMiscKey = False
        Me.SwTextBox5.ZScreenPartId = 0
        Me.SwTextBox5.ZTableName = Nothing
        '
        'SwLabel14
        '
        Me.SwLabel14.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel14.Location = New System.Drawing.Point(3, 14)
        Me.SwLabel14.Name = "SwLabel14"
        Me.SwLabel14.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel14.TabIndex = 40
        Me.SwLabel14.Text = "License No:"
        Me.SwLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel14.ZControlId = 0
        '
        'SwTextBox6
        '
        Me.SwTextBox6.EnableSpellChecking = False
        Me.SwTextBox6.Location = New System.Drawing.Point(204, 13)
        Me.SwTextBox6.MaxLength = 30
        Me.SwTextBox6.Name = "SwTextBox6"
        Me.SwTextBox6.Size = New System.Drawing.Size(208, 24)
        Me.SwTextBox6.TabIndex = 41
        Me.SwTextBox6.Z_Val_FieldReference = Nothing
        Me.SwTextBox6.Z_Val_MaskEdit = ""
        Me.SwTextBox6.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox6.Z_Val_Required = False
        Me.SwTextBox6.Z_Val_ShowErrorIcon = False
        Me.SwTextBox6.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox6.Z_Val_ValidText = Nothing
        Me.SwTextBox6.ZColumnName = "license_no"
        Me.SwTextBox6.ZControlId = 0
        Me.SwTextBox6.ZDataType = Nothing
        Me.SwTextBox6.ZIsKey = False
        Me.SwTextBox6.ZNotesMiscKey = False
        Me.SwTextBox6.ZScreenPartId = 0
        Me.SwTextBox6.ZTableName = Nothing
        '
        'btnPrintLabel
        '
        Me.btnPrintLabel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnPrintLabel.Location = New System.Drawing.Point(8, 240)
        Me.btnPrintLabel.Name = "btnPrintLabel"
        Me.btnPrintLabel.Size = New System.Drawing.Size(64, 64)
        Me.btnPrintLabel.TabIndex = 8
        Me.btnPrintLabel.Text = "Print Label"
        Me.btnPrintLabel.ZControlId = 0
        '
        'ReferralsEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(562, 545)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ReferralsEdit"
        Me.Text = "Referrals & Contacts Edit"
        Me.ZScreenId = 514
        Me.ZTableName = "patient"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
