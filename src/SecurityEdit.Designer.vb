<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SecurityEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtName = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.cbAllowAdmin = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cbAllowNewPatient = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cbAllowEditPatient = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cbAllowNewVisit = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cbAllowPatientReports = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cbAllowEditVisit = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cbAllowNewCase = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cbAllowEditCase = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.txtSecurityId = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.cbAllowClinicalDecisionsToShow = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cbAllowEditClinicalDecisions = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cbAllowTransactionEdit = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox1 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox2 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox3 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox4 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox5 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox6 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.TabControl1 = New Melralin.Solutions.swWindowControls.swTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.SwCheckBox7 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 489)
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(88, 16)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(80, 23)
        Me.SwLabel1.TabIndex = 1
        Me.SwLabel1.Text = "Name:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'txtName
        '
        Me.txtName.EnableSpellChecking = False
        Me.txtName.Location = New System.Drawing.Point(200, 16)
        Me.txtName.MaxLength = 40
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(296, 24)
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
        'cbAllowAdmin
        '
        Me.cbAllowAdmin.BackColor = System.Drawing.Color.Transparent
        Me.cbAllowAdmin.Location = New System.Drawing.Point(6, 7)
        Me.cbAllowAdmin.Name = "cbAllowAdmin"
        Me.cbAllowAdmin.Size = New System.Drawing.Size(208, 24)
        Me.cbAllowAdmin.TabIndex = 6
        Me.cbAllowAdmin.Text = "Allow Administration access"
        Me.cbAllowAdmin.UseVisualStyleBackColor = False
        Me.cbAllowAdmin.ZCheckedColor = 0
        Me.cbAllowAdmin.ZColumnName = "allow_admin"
        Me.cbAllowAdmin.ZControlId = 0
        Me.cbAllowAdmin.ZDatabaseValue = Nothing
        Me.cbAllowAdmin.ZIsKey = False
        Me.cbAllowAdmin.ZSaveValue = "Y"
        Me.cbAllowAdmin.ZTableName = Nothing
        '
        'cbAllowNewPatient
        '
        Me.cbAllowNewPatient.BackColor = System.Drawing.Color.Transparent
        Me.cbAllowNewPatient.Location = New System.Drawing.Point(6, 39)
        Me.cbAllowNewPatient.Name = "cbAllowNewPatient"
        Me.cbAllowNewPatient.Size = New System.Drawing.Size(208, 24)
        Me.cbAllowNewPatient.TabIndex = 7
        Me.cbAllowNewPatient.Text = "Allow New Patient"
        Me.cbAllowNewPatient.UseVisualStyleBackColor = False
        Me.cbAllowNewPatient.ZCheckedColor = 0
        Me.cbAllowNewPatient.ZColumnName = "allow_new_patient"
        Me.cbAllowNewPatient.ZControlId = 0
        Me.cbAllowNewPatient.ZDatabaseValue = Nothing
        Me.cbAllowNewPatient.ZIsKey = False
        Me.cbAllowNewPatient.ZSaveValue = "Y"
        Me.cbAllowNewPatient.ZTableName = Nothing
        '
        'cbAllowEditPatient
        '
        Me.cbAllowEditPatient.BackColor = System.Drawing.Color.Transparent
        Me.cbAllowEditPatient.Location = New System.Drawing.Point(6, 71)
        Me.cbAllowEditPatient.Name = "cbAllowEditPatient"
        Me.cbAllowEditPatient.Size = New System.Drawing.Size(208, 24)
        Me.cbAllowEditPatient.TabIndex = 10
        Me.cbAllowEditPatient.Text = "Allow Edit Patient"
        Me.cbAllowEditPatient.UseVisualStyleBackColor = False
        Me.cbAllowEditPatient.ZCheckedColor = 0
        Me.cbAllowEditPatient.ZColumnName = "allow_edit_patient"
        Me.cbAllowEditPatient.ZControlId = 0
        Me.cbAllowEditPatient.ZDatabaseValue = Nothing
        Me.cbAllowEditPatient.ZIsKey = False
        Me.cbAllowEditPatient.ZSaveValue = "Y"
        Me.cbAllowEditPatient.ZTableName = Nothing
        '
        'cbAllowNewVisit
        '
        Me.cbAllowNewVisit.BackColor = System.Drawing.Color.Transparent
        Me.cbAllowNewVisit.Location = New System.Drawing.Point(6, 167)
        Me.cbAllowNewVisit.Name = "cbAllowNewVisit"
        Me.cbAllowNewVisit.Size = New System.Drawing.Size(208, 24)
        Me.cbAllowNewVisit.TabIndex = 9
        Me.cbAllowNewVisit.Text = "Allow New Visit"
        Me.cbAllowNewVisit.UseVisualStyleBackColor = False
        Me.cbAllowNewVisit.ZCheckedColor = 0
        Me.cbAllowNewVisit.ZColumnName = "allow_new_visit"
        Me.cbAllowNewVisit.ZControlId = 0
        Me.cbAllowNewVisit.ZDatabaseValue = Nothing
        Me.cbAllowNewVisit.ZIsKey = False
        Me.cbAllowNewVisit.ZSaveValue = "Y"
        Me.cbAllowNewVisit.ZTableName = Nothing
        '
        'cbAllowPatientReports
        '
        Me.cbAllowPatientReports.BackColor = System.Drawing.Color.Transparent
        Me.cbAllowPatientReports.Location = New System.Drawing.Point(6, 231)
        Me.cbAllowPatientReports.Name = "cbAllowPatientReports"
        Me.cbAllowPatientReports.Size = New System.Drawing.Size(384, 24)
        Me.cbAllowPatientReports.TabIndex = 13
        Me.cbAllowPatientReports.Text = "Allow Patient Reporting"
        Me.cbAllowPatientReports.UseVisualStyleBackColor = False
        Me.cbAllowPatientReports.ZCheckedColor = 0
        Me.cbAllowPatientReports.ZColumnName = "allow_reports"
        Me.cbAllowPatientReports.ZControlId = 0
        Me.cbAllowPatientReports.ZDatabaseValue = Nothing
        Me.cbAllowPatientReports.ZIsKey = False
        Me.cbAllowPatientReports.ZSaveValue = "Y"
        Me.cbAllowPatientReports.ZTableName = Nothing
        '
        'cbAllowEditVisit
        '
        Me.cbAllowEditVisit.BackColor = System.Drawing.Color.Transparent
        Me.cbAllowEditVisit.Location = New System.Drawing.Point(6, 199)
        Me.cbAllowEditVisit.Name = "cbAllowEditVisit"
        Me.cbAllowEditVisit.Size = New System.Drawing.Size(208, 24)
        Me.cbAllowEditVisit.TabIndex = 12
        Me.cbAllowEditVisit.Text = "Allow Edit Visit"
        Me.cbAllowEditVisit.UseVisualStyleBackColor = False
        Me.cbAllowEditVisit.ZCheckedColor = 0
        Me.cbAllowEditVisit.ZColumnName = "allow_edit_visit"
        Me.cbAllowEditVisit.ZControlId = 0
        Me.cbAllowEditVisit.ZDatabaseValue = Nothing
        Me.cbAllowEditVisit.ZIsKey = False
        Me.cbAllowEditVisit.ZSaveValue = "Y"
        Me.cbAllowEditVisit.ZTableName = Nothing
        '
        'cbAllowNewCase
        '
        Me.cbAllowNewCase.BackColor = System.Drawing.Color.Transparent
        Me.cbAllowNewCase.Location = New System.Drawing.Point(6, 103)
        Me.cbAllowNewCase.Name = "cbAllowNewCase"
        Me.cbAllowNewCase.Size = New System.Drawing.Size(208, 24)
        Me.cbAllowNewCase.TabIndex = 15
        Me.cbAllowNewCase.Text = "Allow New Case"
        Me.cbAllowNewCase.UseVisualStyleBackColor = False
        Me.cbAllowNewCase.ZCheckedColor = 0
        Me.cbAllowNewCase.ZColumnName = "allow_new_case"
        Me.cbAllowNewCase.ZControlId = 0
        Me.cbAllowNewCase.ZDatabaseValue = Nothing
        Me.cbAllowNewCase.ZIsKey = False
        Me.cbAllowNewCase.ZSaveValue = "Y"
        Me.cbAllowNewCase.ZTableName = Nothing
        '
        'cbAllowEditCase
        '
        Me.cbAllowEditCase.BackColor = System.Drawing.Color.Transparent
        Me.cbAllowEditCase.Location = New System.Drawing.Point(6, 135)
        Me.cbAllowEditCase.Name = "cbAllowEditCase"
        Me.cbAllowEditCase.Size = New System.Drawing.Size(208, 24)
        Me.cbAllowEditCase.TabIndex = 18
        Me.cbAllowEditCase.Text = "Allow Edit Case"
        Me.cbAllowEditCase.UseVisualStyleBackColor = False
        Me.cbAllowEditCase.ZCheckedColor = 0
        Me.cbAllowEditCase.ZColumnName = "allow_edit_case"
        Me.cbAllowEditCase.ZControlId = 0
        Me.cbAllowEditCase.ZDatabaseValue = Nothing
        Me.cbAllowEditCase.ZIsKey = False
        Me.cbAllowEditCase.ZSaveValue = "Y"
        Me.cbAllowEditCase.ZTableName = Nothing
        '
        'txtSecurityId
        '
        Me.txtSecurityId.EnableSpellChecking = False
        Me.txtSecurityId.Location = New System.Drawing.Point(496, 270)
        Me.txtSecurityId.Name = "txtSecurityId"
        Me.txtSecurityId.Size = New System.Drawing.Size(100, 24)
        Me.txtSecurityId.TabIndex = 22
        Me.txtSecurityId.Visible = False
        Me.txtSecurityId.Z_Val_FieldReference = Nothing
        Me.txtSecurityId.Z_Val_MaskEdit = ""
        Me.txtSecurityId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtSecurityId.Z_Val_Required = False
        Me.txtSecurityId.Z_Val_ShowErrorIcon = False
        Me.txtSecurityId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtSecurityId.Z_Val_ValidText = Nothing
        Me.txtSecurityId.ZColumnName = "security_id"
        Me.txtSecurityId.ZControlId = 0
        Me.txtSecurityId.ZDataType = "Number"
        Me.txtSecurityId.ZIsKey = True
        Me.txtSecurityId.ZNotesMiscKey = False
        Me.txtSecurityId.ZScreenPartId = 0
        Me.txtSecurityId.ZTableName = Nothing
        '
        'cbAllowClinicalDecisionsToShow
        '
        Me.cbAllowClinicalDecisionsToShow.BackColor = System.Drawing.Color.Transparent
        Me.cbAllowClinicalDecisionsToShow.Location = New System.Drawing.Point(6, 293)
        Me.cbAllowClinicalDecisionsToShow.Name = "cbAllowClinicalDecisionsToShow"
        Me.cbAllowClinicalDecisionsToShow.Size = New System.Drawing.Size(248, 24)
        Me.cbAllowClinicalDecisionsToShow.TabIndex = 24
        Me.cbAllowClinicalDecisionsToShow.Text = "Allow Clinicial Decisions To Show"
        Me.cbAllowClinicalDecisionsToShow.UseVisualStyleBackColor = False
        Me.cbAllowClinicalDecisionsToShow.ZCheckedColor = 0
        Me.cbAllowClinicalDecisionsToShow.ZColumnName = "allow_see_clinical_decisions"
        Me.cbAllowClinicalDecisionsToShow.ZControlId = 0
        Me.cbAllowClinicalDecisionsToShow.ZDatabaseValue = Nothing
        Me.cbAllowClinicalDecisionsToShow.ZIsKey = False
        Me.cbAllowClinicalDecisionsToShow.ZSaveValue = "Y"
        Me.cbAllowClinicalDecisionsToShow.ZTableName = Nothing
        '
        'cbAllowEditClinicalDecisions
        '
        Me.cbAllowEditClinicalDecisions.BackColor = System.Drawing.Color.Transparent
        Me.cbAllowEditClinicalDecisions.Location = New System.Drawing.Point(6, 261)
        Me.cbAllowEditClinicalDecisions.Name = "cbAllowEditClinicalDecisions"
        Me.cbAllowEditClinicalDecisions.Size = New System.Drawing.Size(223, 24)
        Me.cbAllowEditClinicalDecisions.TabIndex = 23
        Me.cbAllowEditClinicalDecisions.Text = "Allow Edit Clinical Decisions"
        Me.cbAllowEditClinicalDecisions.UseVisualStyleBackColor = False
        Me.cbAllowEditClinicalDecisions.ZCheckedColor = 0
        Me.cbAllowEditClinicalDecisions.ZColumnName = "allow_edit_clinical_decisions"
        Me.cbAllowEditClinicalDecisions.ZControlId = 0
        Me.cbAllowEditClinicalDecisions.ZDatabaseValue = Nothing
        Me.cbAllowEditClinicalDecisions.ZIsKey = False
        Me.cbAllowEditClinicalDecisions.ZSaveValue = "Y"
        Me.cbAllowEditClinicalDecisions.ZTableName = Nothing
        '
        'cbAllowTransactionEdit
        '
        Me.cbAllowTransactionEdit.BackColor = System.Drawing.Color.Transparent
        Me.cbAllowTransactionEdit.Location = New System.Drawing.Point(6, 321)
        Me.cbAllowTransactionEdit.Name = "cbAllowTransactionEdit"
        Me.cbAllowTransactionEdit.Size = New System.Drawing.Size(208, 24)
        Me.cbAllowTransactionEdit.TabIndex = 25
        Me.cbAllowTransactionEdit.Text = "Allow Edit Transactions"
        Me.cbAllowTransactionEdit.UseVisualStyleBackColor = False
        Me.cbAllowTransactionEdit.ZCheckedColor = 0
        Me.cbAllowTransactionEdit.ZColumnName = "allow_transaction_edit"
        Me.cbAllowTransactionEdit.ZControlId = 0
        Me.cbAllowTransactionEdit.ZDatabaseValue = Nothing
        Me.cbAllowTransactionEdit.ZIsKey = False
        Me.cbAllowTransactionEdit.ZSaveValue = "Y"
        Me.cbAllowTransactionEdit.ZTableName = Nothing
        '
        'SwCheckBox1
        '
        Me.SwCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox1.Location = New System.Drawing.Point(6, 351)
        Me.SwCheckBox1.Name = "SwCheckBox1"
        Me.SwCheckBox1.Size = New System.Drawing.Size(208, 24)
        Me.SwCheckBox1.TabIndex = 26
        Me.SwCheckBox1.Text = "Allow Edit Transaction Date"
        Me.SwCheckBox1.UseVisualStyleBackColor = False
        Me.SwCheckBox1.ZCheckedColor = 0
        Me.SwCheckBox1.ZColumnName = "allow_transaction_dt_edit"
        Me.SwCheckBox1.ZControlId = 0
        Me.SwCheckBox1.ZDatabaseValue = Nothing
        Me.SwCheckBox1.ZIsKey = False
        Me.SwCheckBox1.ZSaveValue = "Y"
        Me.SwCheckBox1.ZTableName = Nothing
        '
        'SwCheckBox2
        '
        Me.SwCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox2.Location = New System.Drawing.Point(6, 380)
        Me.SwCheckBox2.Name = "SwCheckBox2"
        Me.SwCheckBox2.Size = New System.Drawing.Size(208, 24)
        Me.SwCheckBox2.TabIndex = 27
        Me.SwCheckBox2.Text = "Allow  Employee Hours Edit"
        Me.SwCheckBox2.UseVisualStyleBackColor = False
        Me.SwCheckBox2.ZCheckedColor = 0
        Me.SwCheckBox2.ZColumnName = "allow_employee_hours_edit"
        Me.SwCheckBox2.ZControlId = 0
        Me.SwCheckBox2.ZDatabaseValue = Nothing
        Me.SwCheckBox2.ZIsKey = False
        Me.SwCheckBox2.ZSaveValue = "Y"
        Me.SwCheckBox2.ZTableName = Nothing
        '
        'SwCheckBox3
        '
        Me.SwCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox3.Location = New System.Drawing.Point(267, 7)
        Me.SwCheckBox3.Name = "SwCheckBox3"
        Me.SwCheckBox3.Size = New System.Drawing.Size(301, 24)
        Me.SwCheckBox3.TabIndex = 28
        Me.SwCheckBox3.Text = "Allow Edit Transaction From Appointment"
        Me.SwCheckBox3.UseVisualStyleBackColor = False
        Me.SwCheckBox3.ZCheckedColor = 0
        Me.SwCheckBox3.ZColumnName = "allow_transaction_frm_app_edit"
        Me.SwCheckBox3.ZControlId = 0
        Me.SwCheckBox3.ZDatabaseValue = Nothing
        Me.SwCheckBox3.ZIsKey = False
        Me.SwCheckBox3.ZSaveValue = "Y"
        Me.SwCheckBox3.ZTableName = Nothing
        '
        'SwCheckBox4
        '
        Me.SwCheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox4.Location = New System.Drawing.Point(6, 6)
        Me.SwCheckBox4.Name = "SwCheckBox4"
        Me.SwCheckBox4.Size = New System.Drawing.Size(301, 24)
        Me.SwCheckBox4.TabIndex = 29
        Me.SwCheckBox4.Text = "Dont Allow Employee Screen Access"
        Me.SwCheckBox4.UseVisualStyleBackColor = False
        Me.SwCheckBox4.ZCheckedColor = 0
        Me.SwCheckBox4.ZColumnName = "dont_allow_employee_access"
        Me.SwCheckBox4.ZControlId = 0
        Me.SwCheckBox4.ZDatabaseValue = Nothing
        Me.SwCheckBox4.ZIsKey = False
        Me.SwCheckBox4.ZSaveValue = "Y"
        Me.SwCheckBox4.ZTableName = Nothing
        '
        'SwCheckBox5
        '
        Me.SwCheckBox5.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox5.Location = New System.Drawing.Point(6, 36)
        Me.SwCheckBox5.Name = "SwCheckBox5"
        Me.SwCheckBox5.Size = New System.Drawing.Size(301, 24)
        Me.SwCheckBox5.TabIndex = 30
        Me.SwCheckBox5.Text = "Dont Allow Security Screen Access"
        Me.SwCheckBox5.UseVisualStyleBackColor = False
        Me.SwCheckBox5.ZCheckedColor = 0
        Me.SwCheckBox5.ZColumnName = "dont_allow_security_access"
        Me.SwCheckBox5.ZControlId = 0
        Me.SwCheckBox5.ZDatabaseValue = Nothing
        Me.SwCheckBox5.ZIsKey = False
        Me.SwCheckBox5.ZSaveValue = "Y"
        Me.SwCheckBox5.ZTableName = Nothing
        '
        'SwCheckBox6
        '
        Me.SwCheckBox6.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox6.Location = New System.Drawing.Point(6, 66)
        Me.SwCheckBox6.Name = "SwCheckBox6"
        Me.SwCheckBox6.Size = New System.Drawing.Size(301, 24)
        Me.SwCheckBox6.TabIndex = 31
        Me.SwCheckBox6.Text = "Dont Allow Billing Codes Screen Access"
        Me.SwCheckBox6.UseVisualStyleBackColor = False
        Me.SwCheckBox6.ZCheckedColor = 0
        Me.SwCheckBox6.ZColumnName = "dont_allow_billing_codes_access"
        Me.SwCheckBox6.ZControlId = 0
        Me.SwCheckBox6.ZDatabaseValue = Nothing
        Me.SwCheckBox6.ZIsKey = False
        Me.SwCheckBox6.ZSaveValue = "Y"
        Me.SwCheckBox6.ZTableName = Nothing
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(80, 47)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(588, 442)
        Me.TabControl1.TabIndex = 32
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.SwCheckBox7)
        Me.TabPage1.Controls.Add(Me.cbAllowAdmin)
        Me.TabPage1.Controls.Add(Me.cbAllowNewPatient)
        Me.TabPage1.Controls.Add(Me.cbAllowNewVisit)
        Me.TabPage1.Controls.Add(Me.cbAllowEditPatient)
        Me.TabPage1.Controls.Add(Me.SwCheckBox3)
        Me.TabPage1.Controls.Add(Me.cbAllowEditVisit)
        Me.TabPage1.Controls.Add(Me.SwCheckBox2)
        Me.TabPage1.Controls.Add(Me.cbAllowPatientReports)
        Me.TabPage1.Controls.Add(Me.SwCheckBox1)
        Me.TabPage1.Controls.Add(Me.cbAllowNewCase)
        Me.TabPage1.Controls.Add(Me.cbAllowTransactionEdit)
        Me.TabPage1.Controls.Add(Me.cbAllowEditCase)
        Me.TabPage1.Controls.Add(Me.cbAllowClinicalDecisionsToShow)
        Me.TabPage1.Controls.Add(Me.cbAllowEditClinicalDecisions)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(580, 411)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Allow"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.SwCheckBox4)
        Me.TabPage2.Controls.Add(Me.SwCheckBox6)
        Me.TabPage2.Controls.Add(Me.SwCheckBox5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(580, 411)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Do Not Allow"
        '
        'SwCheckBox7
        '
        Me.SwCheckBox7.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox7.Location = New System.Drawing.Point(267, 39)
        Me.SwCheckBox7.Name = "SwCheckBox7"
        Me.SwCheckBox7.Size = New System.Drawing.Size(301, 56)
        Me.SwCheckBox7.TabIndex = 29
        Me.SwCheckBox7.Text = "Allow Edit Transaction Always no matter state"
        Me.SwCheckBox7.UseVisualStyleBackColor = False
        Me.SwCheckBox7.ZCheckedColor = 0
        Me.SwCheckBox7.ZColumnName = "allow_transaction_edit_always"
        Me.SwCheckBox7.ZControlId = 0
        Me.SwCheckBox7.ZDatabaseValue = Nothing
        Me.SwCheckBox7.ZIsKey = False
        Me.SwCheckBox7.ZSaveValue = "Y"
        Me.SwCheckBox7.ZTableName = Nothing
        '
        'SecurityEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(668, 489)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.txtSecurityId)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "SecurityEdit"
        Me.Text = "Security Edit"
        Me.ZScreenId = 516
        Me.ZTableName = "security"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtName, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtSecurityId, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtName As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtSecurityId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents cbAllowAdmin As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbAllowNewPatient As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbAllowEditPatient As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbAllowNewVisit As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbAllowPatientReports As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbAllowEditVisit As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbAllowNewCase As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbAllowClinicalDecisionsToShow As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbAllowEditClinicalDecisions As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbAllowTransactionEdit As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox1 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox2 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox3 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox4 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox5 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox6 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents TabControl1 As Melralin.Solutions.swWindowControls.swTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SwCheckBox7 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbAllowEditCase As Melralin.Solutions.swWindowControls.swCheckBox
End Class
