Imports melralin.solutions.swwindowcontrols

Partial Class EmployeesEdit
#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.txtFirstName = New melralin.solutions.swwindowcontrols.swTextBox
        Me.SwLabel1 = New melralin.solutions.swwindowcontrols.swLabel
        Me.SwLabel2 = New melralin.solutions.swwindowcontrols.swLabel
        Me.txtLastName = New melralin.solutions.swwindowcontrols.swTextBox
        Me.SwLabel3 = New melralin.solutions.swwindowcontrols.swLabel
        Me.txtTitle = New melralin.solutions.swwindowcontrols.swTextBox
        Me.SwLabel4 = New melralin.solutions.swwindowcontrols.swLabel
        Me.txtEmployeeId = New melralin.solutions.swwindowcontrols.swTextBox
        Me.SwLabel5 = New melralin.solutions.swwindowcontrols.swLabel
        Me.dtPasswordExpiry = New melralin.solutions.swwindowcontrols.swTextBox
        Me.SwLabel7 = New melralin.solutions.swwindowcontrols.swLabel
        Me.txtUserName = New melralin.solutions.swwindowcontrols.swTextBox
        Me.SwLabel8 = New melralin.solutions.swwindowcontrols.swLabel
        Me.txtPassword = New melralin.solutions.swwindowcontrols.swTextBox
        Me.SwLabel9 = New melralin.solutions.swwindowcontrols.swLabel
        Me.txtVerifyPassword = New melralin.solutions.swwindowcontrols.swTextBox
        Me.dtSupendDate = New melralin.solutions.swwindowcontrols.swTextBox
        Me.ckActive = New melralin.solutions.swwindowcontrols.swCheckBox
        Me.txtLang = New melralin.solutions.swwindowcontrols.swComboBox
        Me.SwLabel10 = New melralin.solutions.swwindowcontrols.swLabel
        Me.ckForcePasswordChange = New melralin.solutions.swwindowcontrols.swCheckBox
        Me.ckReset = New melralin.solutions.swwindowcontrols.swCheckBox
        Me.ckSuspend = New melralin.solutions.swwindowcontrols.swCheckBox
        Me.SwLabel6 = New melralin.solutions.swwindowcontrols.swLabel
        Me.cmbSecurity = New melralin.solutions.swwindowcontrols.swComboBox
        Me.SwCheckBox1 = New melralin.solutions.swwindowcontrols.swCheckBox
        Me.cmbEmergencySecurity = New melralin.solutions.swwindowcontrols.swComboBox
        Me.SwLabel11 = New melralin.solutions.swwindowcontrols.swLabel
        Me.cmbProviders = New melralin.solutions.swwindowcontrols.swComboBox
        Me.SwLabel12 = New melralin.solutions.swwindowcontrols.swLabel
        Me.SwTextBox1 = New melralin.solutions.swwindowcontrols.swTextBox
        Me.SwLabel13 = New melralin.solutions.swwindowcontrols.swLabel
        Me.SwLabel14 = New melralin.solutions.swwindowcontrols.swLabel
        Me.txtPinVerify = New melralin.solutions.swwindowcontrols.swTextBox
        Me.SwLabel15 = New melralin.solutions.swwindowcontrols.swLabel
        Me.txtPin = New melralin.solutions.swwindowcontrols.swTextBox
        Me.btnHours = New melralin.solutions.swwindowcontrols.swButtonGeneric
        Me.SwCheckBox2 = New melralin.solutions.swwindowcontrols.swCheckBox
        Me.SwCheckBox3 = New melralin.solutions.swwindowcontrols.swCheckBox
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.btnHours)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 527)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnHours, 0)
        '
        'swButtonClose
        '
        Me.swButtonClose.TabIndex = 2
        '
        'txtFirstName
        '
        Me.txtFirstName.EnableSpellChecking = False
        Me.txtFirstName.Location = New System.Drawing.Point(232, 39)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(224, 24)
        Me.txtFirstName.TabIndex = 1
        Me.txtFirstName.Z_Val_FieldReference = Nothing
        Me.txtFirstName.Z_Val_MaskEdit = ""
        Me.txtFirstName.Z_Val_RegExPattern = melralin.solutions.swwindowcontrols.swTextBox.RegularExpressionModes.None
        Me.txtFirstName.Z_Val_Required = False
        Me.txtFirstName.Z_Val_ShowErrorIcon = False
        Me.txtFirstName.Z_Val_ValidationMode = melralin.solutions.swwindowcontrols.swTextBox.ValidationModes.none
        Me.txtFirstName.Z_Val_ValidText = Nothing
        Me.txtFirstName.ZColumnName = "first_name"
        Me.txtFirstName.ZControlId = 0
        Me.txtFirstName.ZDataType = Nothing
        Me.txtFirstName.ZIsKey = False
        Me.txtFirstName.ZNotesMiscKey = False
        Me.txtFirstName.ZScreenPartId = 0
        Me.txtFirstName.ZTableName = Nothing
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(88, 39)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 2
        Me.SwLabel1.Text = "First Name:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(88, 71)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel2.TabIndex = 2
        Me.SwLabel2.Text = "Last Name:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'txtLastName
        '
        Me.txtLastName.EnableSpellChecking = False
        Me.txtLastName.Location = New System.Drawing.Point(232, 70)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(224, 24)
        Me.txtLastName.TabIndex = 2
        Me.txtLastName.Z_Val_FieldReference = Nothing
        Me.txtLastName.Z_Val_MaskEdit = ""
        Me.txtLastName.Z_Val_RegExPattern = melralin.solutions.swwindowcontrols.swTextBox.RegularExpressionModes.None
        Me.txtLastName.Z_Val_Required = False
        Me.txtLastName.Z_Val_ShowErrorIcon = False
        Me.txtLastName.Z_Val_ValidationMode = melralin.solutions.swwindowcontrols.swTextBox.ValidationModes.none
        Me.txtLastName.Z_Val_ValidText = Nothing
        Me.txtLastName.ZColumnName = "last_name"
        Me.txtLastName.ZControlId = 0
        Me.txtLastName.ZDataType = Nothing
        Me.txtLastName.ZIsKey = False
        Me.txtLastName.ZNotesMiscKey = False
        Me.txtLastName.ZScreenPartId = 0
        Me.txtLastName.ZTableName = Nothing
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(360, 527)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel3.TabIndex = 4
        Me.SwLabel3.Text = "Title:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.Visible = False
        Me.SwLabel3.ZControlId = 0
        '
        'txtTitle
        '
        Me.txtTitle.EnableSpellChecking = False
        Me.txtTitle.Location = New System.Drawing.Point(496, 392)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(224, 24)
        Me.txtTitle.TabIndex = 5
        Me.txtTitle.Visible = False
        Me.txtTitle.Z_Val_FieldReference = Nothing
        Me.txtTitle.Z_Val_MaskEdit = ""
        Me.txtTitle.Z_Val_RegExPattern = melralin.solutions.swwindowcontrols.swTextBox.RegularExpressionModes.None
        Me.txtTitle.Z_Val_Required = False
        Me.txtTitle.Z_Val_ShowErrorIcon = False
        Me.txtTitle.Z_Val_ValidationMode = melralin.solutions.swwindowcontrols.swTextBox.ValidationModes.none
        Me.txtTitle.Z_Val_ValidText = Nothing
        Me.txtTitle.ZColumnName = "Title"
        Me.txtTitle.ZControlId = 0
        Me.txtTitle.ZDataType = Nothing
        Me.txtTitle.ZIsKey = False
        Me.txtTitle.ZNotesMiscKey = False
        Me.txtTitle.ZScreenPartId = 0
        Me.txtTitle.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(88, 8)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(96, 23)
        Me.SwLabel4.TabIndex = 13
        Me.SwLabel4.Text = "Employee Id:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'txtEmployeeId
        '
        Me.txtEmployeeId.EnableSpellChecking = False
        Me.txtEmployeeId.Location = New System.Drawing.Point(232, 8)
        Me.txtEmployeeId.Name = "txtEmployeeId"
        Me.txtEmployeeId.ReadOnly = True
        Me.txtEmployeeId.Size = New System.Drawing.Size(40, 24)
        Me.txtEmployeeId.TabIndex = 0
        Me.txtEmployeeId.Z_Val_FieldReference = Nothing
        Me.txtEmployeeId.Z_Val_MaskEdit = ""
        Me.txtEmployeeId.Z_Val_RegExPattern = melralin.solutions.swwindowcontrols.swTextBox.RegularExpressionModes.None
        Me.txtEmployeeId.Z_Val_Required = False
        Me.txtEmployeeId.Z_Val_ShowErrorIcon = False
        Me.txtEmployeeId.Z_Val_ValidationMode = melralin.solutions.swwindowcontrols.swTextBox.ValidationModes.none
        Me.txtEmployeeId.Z_Val_ValidText = Nothing
        Me.txtEmployeeId.ZColumnName = "employee_id"
        Me.txtEmployeeId.ZControlId = 0
        Me.txtEmployeeId.ZDataType = "Number"
        Me.txtEmployeeId.ZIsKey = True
        Me.txtEmployeeId.ZNotesMiscKey = False
        Me.txtEmployeeId.ZScreenPartId = 0
        Me.txtEmployeeId.ZTableName = ""
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Location = New System.Drawing.Point(88, 258)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(64, 23)
        Me.SwLabel5.TabIndex = 18
        Me.SwLabel5.Text = "Expires:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'dtPasswordExpiry
        '
        Me.dtPasswordExpiry.EnableSpellChecking = False
        Me.dtPasswordExpiry.Location = New System.Drawing.Point(232, 258)
        Me.dtPasswordExpiry.Name = "dtPasswordExpiry"
        Me.dtPasswordExpiry.Size = New System.Drawing.Size(104, 24)
        Me.dtPasswordExpiry.TabIndex = 8
        Me.dtPasswordExpiry.Text = "__/__/____"
        Me.dtPasswordExpiry.Z_Val_FieldReference = Nothing
        Me.dtPasswordExpiry.Z_Val_MaskEdit = "##/##/####"
        Me.dtPasswordExpiry.Z_Val_RegExPattern = melralin.solutions.swwindowcontrols.swTextBox.RegularExpressionModes.None
        Me.dtPasswordExpiry.Z_Val_Required = False
        Me.dtPasswordExpiry.Z_Val_ShowErrorIcon = False
        Me.dtPasswordExpiry.Z_Val_ValidationMode = melralin.solutions.swwindowcontrols.swTextBox.ValidationModes.date
        Me.dtPasswordExpiry.Z_Val_ValidText = Nothing
        Me.dtPasswordExpiry.ZColumnName = "Expiration_dt"
        Me.dtPasswordExpiry.ZControlId = 0
        Me.dtPasswordExpiry.ZDataType = "Date"
        Me.dtPasswordExpiry.ZIsKey = False
        Me.dtPasswordExpiry.ZNotesMiscKey = False
        Me.dtPasswordExpiry.ZScreenPartId = 0
        Me.dtPasswordExpiry.ZTableName = Nothing
        '
        'SwLabel7
        '
        Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel7.Location = New System.Drawing.Point(88, 133)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel7.TabIndex = 5
        Me.SwLabel7.Text = "User Name:"
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel7.ZControlId = 0
        '
        'txtUserName
        '
        Me.txtUserName.EnableSpellChecking = False
        Me.txtUserName.Location = New System.Drawing.Point(232, 132)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(224, 24)
        Me.txtUserName.TabIndex = 4
        Me.txtUserName.Z_Val_FieldReference = Nothing
        Me.txtUserName.Z_Val_MaskEdit = ""
        Me.txtUserName.Z_Val_RegExPattern = melralin.solutions.swwindowcontrols.swTextBox.RegularExpressionModes.None
        Me.txtUserName.Z_Val_Required = False
        Me.txtUserName.Z_Val_ShowErrorIcon = False
        Me.txtUserName.Z_Val_ValidationMode = melralin.solutions.swwindowcontrols.swTextBox.ValidationModes.none
        Me.txtUserName.Z_Val_ValidText = Nothing
        Me.txtUserName.ZColumnName = "logon_id"
        Me.txtUserName.ZControlId = 0
        Me.txtUserName.ZDataType = Nothing
        Me.txtUserName.ZIsKey = False
        Me.txtUserName.ZNotesMiscKey = False
        Me.txtUserName.ZScreenPartId = 0
        Me.txtUserName.ZTableName = Nothing
        '
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Location = New System.Drawing.Point(88, 164)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel8.TabIndex = 7
        Me.SwLabel8.Text = "Password:"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel8.ZControlId = 0
        '
        'txtPassword
        '
        Me.txtPassword.EnableSpellChecking = False
        Me.txtPassword.Location = New System.Drawing.Point(232, 163)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(224, 24)
        Me.txtPassword.TabIndex = 5
        Me.txtPassword.Z_Val_FieldReference = Nothing
        Me.txtPassword.Z_Val_MaskEdit = ""
        Me.txtPassword.Z_Val_RegExPattern = melralin.solutions.swwindowcontrols.swTextBox.RegularExpressionModes.None
        Me.txtPassword.Z_Val_Required = False
        Me.txtPassword.Z_Val_ShowErrorIcon = False
        Me.txtPassword.Z_Val_ValidationMode = melralin.solutions.swwindowcontrols.swTextBox.ValidationModes.none
        Me.txtPassword.Z_Val_ValidText = Nothing
        Me.txtPassword.ZColumnName = "password"
        Me.txtPassword.ZControlId = 0
        Me.txtPassword.ZDataType = Nothing
        Me.txtPassword.ZIsKey = False
        Me.txtPassword.ZNotesMiscKey = False
        Me.txtPassword.ZScreenPartId = 0
        Me.txtPassword.ZTableName = Nothing
        '
        'SwLabel9
        '
        Me.SwLabel9.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel9.Location = New System.Drawing.Point(88, 195)
        Me.SwLabel9.Name = "SwLabel9"
        Me.SwLabel9.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel9.TabIndex = 9
        Me.SwLabel9.Text = "Verify Password:"
        Me.SwLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel9.ZControlId = 0
        '
        'txtVerifyPassword
        '
        Me.txtVerifyPassword.EnableSpellChecking = False
        Me.txtVerifyPassword.Location = New System.Drawing.Point(232, 194)
        Me.txtVerifyPassword.Name = "txtVerifyPassword"
        Me.txtVerifyPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtVerifyPassword.Size = New System.Drawing.Size(224, 24)
        Me.txtVerifyPassword.TabIndex = 6
        Me.txtVerifyPassword.Z_Val_FieldReference = Nothing
        Me.txtVerifyPassword.Z_Val_MaskEdit = ""
        Me.txtVerifyPassword.Z_Val_RegExPattern = melralin.solutions.swwindowcontrols.swTextBox.RegularExpressionModes.None
        Me.txtVerifyPassword.Z_Val_Required = False
        Me.txtVerifyPassword.Z_Val_ShowErrorIcon = False
        Me.txtVerifyPassword.Z_Val_ValidationMode = melralin.solutions.swwindowcontrols.swTextBox.ValidationModes.none
        Me.txtVerifyPassword.Z_Val_ValidText = Nothing
        Me.txtVerifyPassword.ZColumnName = Nothing
        Me.txtVerifyPassword.ZControlId = 0
        Me.txtVerifyPassword.ZDataType = Nothing
        Me.txtVerifyPassword.ZIsKey = False
        Me.txtVerifyPassword.ZNotesMiscKey = False
        Me.txtVerifyPassword.ZScreenPartId = 0
        Me.txtVerifyPassword.ZTableName = Nothing
        '
        'dtSupendDate
        '
        Me.dtSupendDate.EnableSpellChecking = False
        Me.dtSupendDate.Location = New System.Drawing.Point(616, 264)
        Me.dtSupendDate.Name = "dtSupendDate"
        Me.dtSupendDate.Size = New System.Drawing.Size(104, 24)
        Me.dtSupendDate.TabIndex = 23
        Me.dtSupendDate.Text = "__/__/____"
        Me.dtSupendDate.Visible = False
        Me.dtSupendDate.Z_Val_FieldReference = Nothing
        Me.dtSupendDate.Z_Val_MaskEdit = "##/##/####"
        Me.dtSupendDate.Z_Val_RegExPattern = melralin.solutions.swwindowcontrols.swTextBox.RegularExpressionModes.None
        Me.dtSupendDate.Z_Val_Required = False
        Me.dtSupendDate.Z_Val_ShowErrorIcon = False
        Me.dtSupendDate.Z_Val_ValidationMode = melralin.solutions.swwindowcontrols.swTextBox.ValidationModes.date
        Me.dtSupendDate.Z_Val_ValidText = Nothing
        Me.dtSupendDate.ZColumnName = "Suspense_clear_dt"
        Me.dtSupendDate.ZControlId = 0
        Me.dtSupendDate.ZDataType = "Date"
        Me.dtSupendDate.ZIsKey = False
        Me.dtSupendDate.ZNotesMiscKey = False
        Me.dtSupendDate.ZScreenPartId = 0
        Me.dtSupendDate.ZTableName = Nothing
        '
        'ckActive
        '
        Me.ckActive.BackColor = System.Drawing.Color.Transparent
        Me.ckActive.Location = New System.Drawing.Point(232, 341)
        Me.ckActive.Name = "ckActive"
        Me.ckActive.Size = New System.Drawing.Size(80, 24)
        Me.ckActive.TabIndex = 11
        Me.ckActive.Text = "Closed"
        Me.ckActive.UseVisualStyleBackColor = False
        Me.ckActive.ZCheckedColor = 0
        Me.ckActive.ZColumnName = "Active"
        Me.ckActive.ZControlId = 0
        Me.ckActive.ZDatabaseValue = Nothing
        Me.ckActive.ZIsKey = False
        Me.ckActive.ZSaveValue = ""
        Me.ckActive.ZTableName = Nothing
        '
        'txtLang
        '
        Me.txtLang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtLang.Location = New System.Drawing.Point(616, 40)
        Me.txtLang.Name = "txtLang"
        Me.txtLang.Size = New System.Drawing.Size(104, 26)
        Me.txtLang.TabIndex = 17
        Me.txtLang.Visible = False
        Me.txtLang.ZColumnName = "pref_lang"
        Me.txtLang.ZComboBoxId = 0
        Me.txtLang.ZControlId = 0
        Me.txtLang.ZDataType = "Number"
        Me.txtLang.ZIsKey = False
        Me.txtLang.ZTableName = Nothing
        '
        'SwLabel10
        '
        Me.SwLabel10.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel10.Location = New System.Drawing.Point(464, 40)
        Me.SwLabel10.Name = "SwLabel10"
        Me.SwLabel10.Size = New System.Drawing.Size(152, 23)
        Me.SwLabel10.TabIndex = 16
        Me.SwLabel10.Text = "Preferred Language:"
        Me.SwLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel10.Visible = False
        Me.SwLabel10.ZControlId = 0
        '
        'ckForcePasswordChange
        '
        Me.ckForcePasswordChange.BackColor = System.Drawing.Color.Transparent
        Me.ckForcePasswordChange.Location = New System.Drawing.Point(520, 312)
        Me.ckForcePasswordChange.Name = "ckForcePasswordChange"
        Me.ckForcePasswordChange.Size = New System.Drawing.Size(184, 40)
        Me.ckForcePasswordChange.TabIndex = 20
        Me.ckForcePasswordChange.Text = "Force Password Change at Next Login"
        Me.ckForcePasswordChange.UseVisualStyleBackColor = False
        Me.ckForcePasswordChange.Visible = False
        Me.ckForcePasswordChange.ZCheckedColor = 0
        Me.ckForcePasswordChange.ZColumnName = "force_password_change"
        Me.ckForcePasswordChange.ZControlId = 0
        Me.ckForcePasswordChange.ZDatabaseValue = Nothing
        Me.ckForcePasswordChange.ZIsKey = False
        Me.ckForcePasswordChange.ZSaveValue = "Y"
        Me.ckForcePasswordChange.ZTableName = Nothing
        '
        'ckReset
        '
        Me.ckReset.BackColor = System.Drawing.Color.Transparent
        Me.ckReset.Location = New System.Drawing.Point(536, 360)
        Me.ckReset.Name = "ckReset"
        Me.ckReset.Size = New System.Drawing.Size(152, 24)
        Me.ckReset.TabIndex = 21
        Me.ckReset.Text = "Reset Password"
        Me.ckReset.UseVisualStyleBackColor = False
        Me.ckReset.Visible = False
        Me.ckReset.ZCheckedColor = 0
        Me.ckReset.ZColumnName = "reset_password"
        Me.ckReset.ZControlId = 0
        Me.ckReset.ZDatabaseValue = Nothing
        Me.ckReset.ZIsKey = False
        Me.ckReset.ZSaveValue = "Y"
        Me.ckReset.ZTableName = Nothing
        '
        'ckSuspend
        '
        Me.ckSuspend.BackColor = System.Drawing.Color.Transparent
        Me.ckSuspend.Location = New System.Drawing.Point(464, 264)
        Me.ckSuspend.Name = "ckSuspend"
        Me.ckSuspend.Size = New System.Drawing.Size(128, 24)
        Me.ckSuspend.TabIndex = 22
        Me.ckSuspend.Text = "Suspend Until:"
        Me.ckSuspend.UseVisualStyleBackColor = False
        Me.ckSuspend.Visible = False
        Me.ckSuspend.ZCheckedColor = 0
        Me.ckSuspend.ZColumnName = "suspended"
        Me.ckSuspend.ZControlId = 0
        Me.ckSuspend.ZDatabaseValue = Nothing
        Me.ckSuspend.ZIsKey = False
        Me.ckSuspend.ZSaveValue = "Y"
        Me.ckSuspend.ZTableName = Nothing
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(88, 228)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel6.TabIndex = 11
        Me.SwLabel6.Text = "Security Level:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'cmbSecurity
        '
        Me.cmbSecurity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSecurity.Location = New System.Drawing.Point(232, 225)
        Me.cmbSecurity.Name = "cmbSecurity"
        Me.cmbSecurity.Size = New System.Drawing.Size(224, 26)
        Me.cmbSecurity.TabIndex = 7
        Me.cmbSecurity.ZColumnName = "security_id"
        Me.cmbSecurity.ZComboBoxId = 10
        Me.cmbSecurity.ZControlId = 0
        Me.cmbSecurity.ZDataType = "Number"
        Me.cmbSecurity.ZIsKey = False
        Me.cmbSecurity.ZTableName = Nothing
        '
        'SwCheckBox1
        '
        Me.SwCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox1.Location = New System.Drawing.Point(232, 289)
        Me.SwCheckBox1.Name = "SwCheckBox1"
        Me.SwCheckBox1.Size = New System.Drawing.Size(232, 24)
        Me.SwCheckBox1.TabIndex = 9
        Me.SwCheckBox1.Text = "Listen For Alerts"
        Me.SwCheckBox1.UseVisualStyleBackColor = False
        Me.SwCheckBox1.ZCheckedColor = 0
        Me.SwCheckBox1.ZColumnName = "listen_for_alerts"
        Me.SwCheckBox1.ZControlId = 0
        Me.SwCheckBox1.ZDatabaseValue = Nothing
        Me.SwCheckBox1.ZIsKey = False
        Me.SwCheckBox1.ZSaveValue = "Y"
        Me.SwCheckBox1.ZTableName = Nothing
        '
        'cmbEmergencySecurity
        '
        Me.cmbEmergencySecurity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEmergencySecurity.Location = New System.Drawing.Point(232, 395)
        Me.cmbEmergencySecurity.Name = "cmbEmergencySecurity"
        Me.cmbEmergencySecurity.Size = New System.Drawing.Size(224, 26)
        Me.cmbEmergencySecurity.TabIndex = 13
        Me.cmbEmergencySecurity.ZColumnName = "emergency_security_id"
        Me.cmbEmergencySecurity.ZComboBoxId = 10
        Me.cmbEmergencySecurity.ZControlId = 0
        Me.cmbEmergencySecurity.ZDataType = "Number"
        Me.cmbEmergencySecurity.ZIsKey = False
        Me.cmbEmergencySecurity.ZTableName = Nothing
        '
        'SwLabel11
        '
        Me.SwLabel11.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel11.Location = New System.Drawing.Point(88, 398)
        Me.SwLabel11.Name = "SwLabel11"
        Me.SwLabel11.Size = New System.Drawing.Size(152, 23)
        Me.SwLabel11.TabIndex = 25
        Me.SwLabel11.Text = "Emergency Security:"
        Me.SwLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel11.ZControlId = 0
        '
        'cmbProviders
        '
        Me.cmbProviders.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProviders.Location = New System.Drawing.Point(232, 428)
        Me.cmbProviders.Name = "cmbProviders"
        Me.cmbProviders.Size = New System.Drawing.Size(224, 26)
        Me.cmbProviders.TabIndex = 14
        Me.cmbProviders.ZColumnName = "provider_id"
        Me.cmbProviders.ZComboBoxId = 5
        Me.cmbProviders.ZControlId = 0
        Me.cmbProviders.ZDataType = "Number"
        Me.cmbProviders.ZIsKey = False
        Me.cmbProviders.ZTableName = Nothing
        '
        'SwLabel12
        '
        Me.SwLabel12.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel12.Location = New System.Drawing.Point(88, 432)
        Me.SwLabel12.Name = "SwLabel12"
        Me.SwLabel12.Size = New System.Drawing.Size(104, 23)
        Me.SwLabel12.TabIndex = 27
        Me.SwLabel12.Text = "Provider:"
        Me.SwLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel12.ZControlId = 0
        '
        'SwTextBox1
        '
        Me.SwTextBox1.EnableSpellChecking = False
        Me.SwTextBox1.Location = New System.Drawing.Point(232, 101)
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.Size = New System.Drawing.Size(224, 24)
        Me.SwTextBox1.TabIndex = 3
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = melralin.solutions.swwindowcontrols.swTextBox.RegularExpressionModes.None
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = melralin.solutions.swwindowcontrols.swTextBox.ValidationModes.none
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "middle_initial"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 0
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwLabel13
        '
        Me.SwLabel13.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel13.Location = New System.Drawing.Point(88, 102)
        Me.SwLabel13.Name = "SwLabel13"
        Me.SwLabel13.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel13.TabIndex = 30
        Me.SwLabel13.Text = "Middle Initial:"
        Me.SwLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel13.ZControlId = 0
        '
        'SwLabel14
        '
        Me.SwLabel14.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel14.Location = New System.Drawing.Point(88, 493)
        Me.SwLabel14.Name = "SwLabel14"
        Me.SwLabel14.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel14.TabIndex = 33
        Me.SwLabel14.Text = "Verify Pin:"
        Me.SwLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel14.ZControlId = 0
        '
        'txtPinVerify
        '
        Me.txtPinVerify.EnableSpellChecking = False
        Me.txtPinVerify.Location = New System.Drawing.Point(232, 492)
        Me.txtPinVerify.MaxLength = 4
        Me.txtPinVerify.Name = "txtPinVerify"
        Me.txtPinVerify.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPinVerify.Size = New System.Drawing.Size(224, 24)
        Me.txtPinVerify.TabIndex = 16
        Me.txtPinVerify.Z_Val_FieldReference = Nothing
        Me.txtPinVerify.Z_Val_MaskEdit = ""
        Me.txtPinVerify.Z_Val_RegExPattern = melralin.solutions.swwindowcontrols.swTextBox.RegularExpressionModes.None
        Me.txtPinVerify.Z_Val_Required = False
        Me.txtPinVerify.Z_Val_ShowErrorIcon = False
        Me.txtPinVerify.Z_Val_ValidationMode = melralin.solutions.swwindowcontrols.swTextBox.ValidationModes.none
        Me.txtPinVerify.Z_Val_ValidText = Nothing
        Me.txtPinVerify.ZColumnName = "verify_pin"
        Me.txtPinVerify.ZControlId = 0
        Me.txtPinVerify.ZDataType = Nothing
        Me.txtPinVerify.ZIsKey = False
        Me.txtPinVerify.ZNotesMiscKey = False
        Me.txtPinVerify.ZScreenPartId = 0
        Me.txtPinVerify.ZTableName = ""
        '
        'SwLabel15
        '
        Me.SwLabel15.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel15.Location = New System.Drawing.Point(88, 463)
        Me.SwLabel15.Name = "SwLabel15"
        Me.SwLabel15.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel15.TabIndex = 31
        Me.SwLabel15.Text = "Pin:"
        Me.SwLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel15.ZControlId = 0
        '
        'txtPin
        '
        Me.txtPin.EnableSpellChecking = False
        Me.txtPin.Location = New System.Drawing.Point(232, 462)
        Me.txtPin.MaxLength = 4
        Me.txtPin.Name = "txtPin"
        Me.txtPin.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPin.Size = New System.Drawing.Size(224, 24)
        Me.txtPin.TabIndex = 15
        Me.txtPin.Z_Val_FieldReference = Nothing
        Me.txtPin.Z_Val_MaskEdit = ""
        Me.txtPin.Z_Val_RegExPattern = melralin.solutions.swwindowcontrols.swTextBox.RegularExpressionModes.None
        Me.txtPin.Z_Val_Required = False
        Me.txtPin.Z_Val_ShowErrorIcon = False
        Me.txtPin.Z_Val_ValidationMode = melralin.solutions.swwindowcontrols.swTextBox.ValidationModes.none
        Me.txtPin.Z_Val_ValidText = Nothing
        Me.txtPin.ZColumnName = "pin_number"
        Me.txtPin.ZControlId = 0
        Me.txtPin.ZDataType = Nothing
        Me.txtPin.ZIsKey = False
        Me.txtPin.ZNotesMiscKey = False
        Me.txtPin.ZScreenPartId = 0
        Me.txtPin.ZTableName = Nothing
        '
        'btnHours
        '
        Me.btnHours.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnHours.Location = New System.Drawing.Point(8, 195)
        Me.btnHours.Name = "btnHours"
        Me.btnHours.Size = New System.Drawing.Size(64, 64)
        Me.btnHours.TabIndex = 0
        Me.btnHours.Text = "Hours"
        Me.btnHours.ZControlId = 0
        '
        'SwCheckBox2
        '
        Me.SwCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox2.Location = New System.Drawing.Point(232, 315)
        Me.SwCheckBox2.Name = "SwCheckBox2"
        Me.SwCheckBox2.Size = New System.Drawing.Size(246, 24)
        Me.SwCheckBox2.TabIndex = 10
        Me.SwCheckBox2.Text = "Listen For Kiosk Check-In Alerts"
        Me.SwCheckBox2.UseVisualStyleBackColor = False
        Me.SwCheckBox2.ZCheckedColor = 0
        Me.SwCheckBox2.ZColumnName = "listen_for_kiosk_checkin_alerts"
        Me.SwCheckBox2.ZControlId = 0
        Me.SwCheckBox2.ZDatabaseValue = Nothing
        Me.SwCheckBox2.ZIsKey = False
        Me.SwCheckBox2.ZSaveValue = "Y"
        Me.SwCheckBox2.ZTableName = Nothing
        '
        'SwCheckBox3
        '
        Me.SwCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox3.Location = New System.Drawing.Point(232, 367)
        Me.SwCheckBox3.Name = "SwCheckBox3"
        Me.SwCheckBox3.Size = New System.Drawing.Size(178, 24)
        Me.SwCheckBox3.TabIndex = 12
        Me.SwCheckBox3.Text = "Sends Reminders"
        Me.SwCheckBox3.UseVisualStyleBackColor = False
        Me.SwCheckBox3.ZCheckedColor = 0
        Me.SwCheckBox3.ZColumnName = "sends_reminders"
        Me.SwCheckBox3.ZControlId = 0
        Me.SwCheckBox3.ZDatabaseValue = Nothing
        Me.SwCheckBox3.ZIsKey = False
        Me.SwCheckBox3.ZSaveValue = "Y"
        Me.SwCheckBox3.ZTableName = Nothing
        '
        'EmployeesEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(474, 527)
        Me.Controls.Add(Me.SwCheckBox3)
        Me.Controls.Add(Me.SwCheckBox2)
        Me.Controls.Add(Me.SwLabel14)
        Me.Controls.Add(Me.txtPinVerify)
        Me.Controls.Add(Me.SwLabel15)
        Me.Controls.Add(Me.txtPin)
        Me.Controls.Add(Me.SwLabel13)
        Me.Controls.Add(Me.SwTextBox1)
        Me.Controls.Add(Me.cmbProviders)
        Me.Controls.Add(Me.SwLabel12)
        Me.Controls.Add(Me.cmbEmergencySecurity)
        Me.Controls.Add(Me.SwLabel11)
        Me.Controls.Add(Me.SwCheckBox1)
        Me.Controls.Add(Me.cmbSecurity)
        Me.Controls.Add(Me.SwLabel6)
        Me.Controls.Add(Me.ckSuspend)
        Me.Controls.Add(Me.ckReset)
        Me.Controls.Add(Me.ckForcePasswordChange)
        Me.Controls.Add(Me.txtLang)
        Me.Controls.Add(Me.SwLabel10)
        Me.Controls.Add(Me.ckActive)
        Me.Controls.Add(Me.dtSupendDate)
        Me.Controls.Add(Me.SwLabel9)
        Me.Controls.Add(Me.txtVerifyPassword)
        Me.Controls.Add(Me.SwLabel8)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.SwLabel7)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.SwLabel5)
        Me.Controls.Add(Me.dtPasswordExpiry)
        Me.Controls.Add(Me.SwLabel4)
        Me.Controls.Add(Me.txtEmployeeId)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.txtLastName)
        Me.Controls.Add(Me.SwLabel1)
        Me.Controls.Add(Me.txtFirstName)
        Me.Name = "EmployeesEdit"
        Me.Text = " Employees Edit"
        Me.ZScreenId = 506
        Me.ZTableName = "Employees"
        Me.Controls.SetChildIndex(Me.txtFirstName, 0)
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtLastName, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.txtTitle, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.txtEmployeeId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel4, 0)
        Me.Controls.SetChildIndex(Me.dtPasswordExpiry, 0)
        Me.Controls.SetChildIndex(Me.SwLabel5, 0)
        Me.Controls.SetChildIndex(Me.txtUserName, 0)
        Me.Controls.SetChildIndex(Me.SwLabel7, 0)
        Me.Controls.SetChildIndex(Me.txtPassword, 0)
        Me.Controls.SetChildIndex(Me.SwLabel8, 0)
        Me.Controls.SetChildIndex(Me.txtVerifyPassword, 0)
        Me.Controls.SetChildIndex(Me.SwLabel9, 0)
        Me.Controls.SetChildIndex(Me.dtSupendDate, 0)
        Me.Controls.SetChildIndex(Me.ckActive, 0)
        Me.Controls.SetChildIndex(Me.SwLabel10, 0)
        Me.Controls.SetChildIndex(Me.txtLang, 0)
        Me.Controls.SetChildIndex(Me.ckForcePasswordChange, 0)
        Me.Controls.SetChildIndex(Me.ckReset, 0)
        Me.Controls.SetChildIndex(Me.ckSuspend, 0)
        Me.Controls.SetChildIndex(Me.SwLabel6, 0)
        Me.Controls.SetChildIndex(Me.cmbSecurity, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.SwLabel11, 0)
        Me.Controls.SetChildIndex(Me.cmbEmergencySecurity, 0)
        Me.Controls.SetChildIndex(Me.SwLabel12, 0)
        Me.Controls.SetChildIndex(Me.cmbProviders, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox1, 0)
        Me.Controls.SetChildIndex(Me.SwLabel13, 0)
        Me.Controls.SetChildIndex(Me.txtPin, 0)
        Me.Controls.SetChildIndex(Me.SwLabel15, 0)
        Me.Controls.SetChildIndex(Me.txtPinVerify, 0)
        Me.Controls.SetChildIndex(Me.SwLabel14, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox2, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox3, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

    Friend WithEvents SwLabel1 As melralin.solutions.swwindowcontrols.swLabel
    Friend WithEvents SwLabel2 As melralin.solutions.swwindowcontrols.swLabel
    Friend WithEvents SwLabel3 As melralin.solutions.swwindowcontrols.swLabel
    Friend WithEvents SwLabel4 As melralin.solutions.swwindowcontrols.swLabel
    Friend WithEvents SwLabel5 As melralin.solutions.swwindowcontrols.swLabel
    Friend WithEvents SwLabel7 As melralin.solutions.swwindowcontrols.swLabel
    Friend WithEvents SwLabel8 As melralin.solutions.swwindowcontrols.swLabel
    Friend WithEvents SwLabel9 As melralin.solutions.swwindowcontrols.swLabel
    Friend WithEvents SwLabel10 As melralin.solutions.swwindowcontrols.swLabel
    Friend WithEvents txtEmployeeId As melralin.solutions.swwindowcontrols.swTextBox
    Friend WithEvents txtTitle As melralin.solutions.swwindowcontrols.swTextBox
    Friend WithEvents txtUserName As melralin.solutions.swwindowcontrols.swTextBox
    Friend WithEvents txtPassword As melralin.solutions.swwindowcontrols.swTextBox
    Friend WithEvents txtVerifyPassword As melralin.solutions.swwindowcontrols.swTextBox
    Friend WithEvents txtFirstName As melralin.solutions.swwindowcontrols.swTextBox
    Friend WithEvents txtLastName As melralin.solutions.swwindowcontrols.swTextBox
    Friend WithEvents dtPasswordExpiry As melralin.solutions.swwindowcontrols.swTextBox
    Friend WithEvents dtSupendDate As melralin.solutions.swwindowcontrols.swTextBox
    Friend WithEvents txtLang As melralin.solutions.swwindowcontrols.swComboBox
    Friend WithEvents ckForcePasswordChange As melralin.solutions.swwindowcontrols.swCheckBox
    Friend WithEvents ckReset As melralin.solutions.swwindowcontrols.swCheckBox
    Friend WithEvents ckSuspend As melralin.solutions.swwindowcontrols.swCheckBox
    Friend WithEvents ckActive As melralin.solutions.swwindowcontrols.swCheckBox
    Friend WithEvents SwLabel6 As melralin.solutions.swwindowcontrols.swLabel
    Friend WithEvents cmbSecurity As melralin.solutions.swwindowcontrols.swComboBox
    Friend WithEvents SwCheckBox1 As melralin.solutions.swwindowcontrols.swCheckBox
    Friend WithEvents cmbEmergencySecurity As melralin.solutions.swwindowcontrols.swComboBox
    Friend WithEvents SwLabel11 As melralin.solutions.swwindowcontrols.swLabel
    Friend WithEvents SwLabel12 As melralin.solutions.swwindowcontrols.swLabel
    Friend WithEvents SwTextBox1 As melralin.solutions.swwindowcontrols.swTextBox
    Friend WithEvents SwLabel13 As melralin.solutions.swwindowcontrols.swLabel
    Friend WithEvents SwLabel14 As melralin.solutions.swwindowcontrols.swLabel
    Friend WithEvents txtPinVerify As melralin.solutions.swwindowcontrols.swTextBox
    Friend WithEvents SwLabel15 As melralin.solutions.swwindowcontrols.swLabel
    Friend WithEvents txtPin As melralin.solutions.swwindowcontrols.swTextBox
    Friend WithEvents btnHours As melralin.solutions.swwindowcontrols.swButtonGeneric
    Friend WithEvents SwCheckBox2 As melralin.solutions.swwindowcontrols.swCheckBox
    Friend WithEvents SwCheckBox3 As melralin.solutions.swwindowcontrols.swCheckBox
    Friend WithEvents cmbProviders As melralin.solutions.swwindowcontrols.swComboBox
End Class
