Partial Class InsuranceModifiersEdit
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
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtCopayAmt As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwCheckBox55 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel7 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtNonSpecific As Melralin.Solutions.swWindowControls.swTextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel6 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel5 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel11 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtInsuranceId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtCptCodeId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtInsName As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtMod1 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtMod2 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtMod3 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtAltCptCode As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents cmbCptCode As Melralin.Solutions.swWindowControls.swComboBox

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtMod1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtMod2 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtMod3 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtAltCptCode = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbCptCode = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel11 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtInsName = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtInsuranceId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtCptCodeId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtCopayAmt = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwCheckBox55 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel7 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtNonSpecific = New Melralin.Solutions.swWindowControls.swTextBox
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 299)
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(88, 72)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 4
        Me.SwLabel1.Text = "Modifier 1:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(88, 104)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel2.TabIndex = 6
        Me.SwLabel2.Text = "Modifier 2:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'txtMod1
        '
        Me.txtMod1.EnableSpellChecking = False
        Me.txtMod1.Location = New System.Drawing.Point(208, 72)
        Me.txtMod1.MaxLength = 10
        Me.txtMod1.Name = "txtMod1"
        Me.txtMod1.Size = New System.Drawing.Size(80, 24)
        Me.txtMod1.TabIndex = 2
        Me.txtMod1.Z_Val_FieldReference = Nothing
        Me.txtMod1.Z_Val_MaskEdit = ""
        Me.txtMod1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtMod1.Z_Val_Required = False
        Me.txtMod1.Z_Val_ShowErrorIcon = False
        Me.txtMod1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotBlank
        Me.txtMod1.Z_Val_ValidText = Nothing
        Me.txtMod1.ZColumnName = "modifier_1"
        Me.txtMod1.ZControlId = 0
        Me.txtMod1.ZDataType = Nothing
        Me.txtMod1.ZIsKey = False
        Me.txtMod1.ZNotesMiscKey = False
        Me.txtMod1.ZScreenPartId = 0
        Me.txtMod1.ZTableName = Nothing
        '
        'txtMod2
        '
        Me.txtMod2.EnableSpellChecking = False
        Me.txtMod2.Location = New System.Drawing.Point(208, 104)
        Me.txtMod2.MaxLength = 10
        Me.txtMod2.Name = "txtMod2"
        Me.txtMod2.Size = New System.Drawing.Size(80, 24)
        Me.txtMod2.TabIndex = 3
        Me.txtMod2.Z_Val_FieldReference = Nothing
        Me.txtMod2.Z_Val_MaskEdit = ""
        Me.txtMod2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtMod2.Z_Val_Required = False
        Me.txtMod2.Z_Val_ShowErrorIcon = False
        Me.txtMod2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotBlank
        Me.txtMod2.Z_Val_ValidText = Nothing
        Me.txtMod2.ZColumnName = "modifier_2"
        Me.txtMod2.ZControlId = 0
        Me.txtMod2.ZDataType = Nothing
        Me.txtMod2.ZIsKey = False
        Me.txtMod2.ZNotesMiscKey = False
        Me.txtMod2.ZScreenPartId = 0
        Me.txtMod2.ZTableName = Nothing
        '
        'txtMod3
        '
        Me.txtMod3.EnableSpellChecking = False
        Me.txtMod3.Location = New System.Drawing.Point(208, 136)
        Me.txtMod3.MaxLength = 10
        Me.txtMod3.Name = "txtMod3"
        Me.txtMod3.Size = New System.Drawing.Size(80, 24)
        Me.txtMod3.TabIndex = 4
        Me.txtMod3.Z_Val_FieldReference = Nothing
        Me.txtMod3.Z_Val_MaskEdit = ""
        Me.txtMod3.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtMod3.Z_Val_Required = False
        Me.txtMod3.Z_Val_ShowErrorIcon = False
        Me.txtMod3.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotBlank
        Me.txtMod3.Z_Val_ValidText = Nothing
        Me.txtMod3.ZColumnName = "modifier_3"
        Me.txtMod3.ZControlId = 0
        Me.txtMod3.ZDataType = Nothing
        Me.txtMod3.ZIsKey = False
        Me.txtMod3.ZNotesMiscKey = False
        Me.txtMod3.ZScreenPartId = 0
        Me.txtMod3.ZTableName = Nothing
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(88, 136)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel6.TabIndex = 8
        Me.SwLabel6.Text = "Modifier 3:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'txtAltCptCode
        '
        Me.txtAltCptCode.EnableSpellChecking = False
        Me.txtAltCptCode.Location = New System.Drawing.Point(208, 168)
        Me.txtAltCptCode.MaxLength = 20
        Me.txtAltCptCode.Name = "txtAltCptCode"
        Me.txtAltCptCode.Size = New System.Drawing.Size(80, 24)
        Me.txtAltCptCode.TabIndex = 5
        Me.txtAltCptCode.Z_Val_FieldReference = Nothing
        Me.txtAltCptCode.Z_Val_MaskEdit = ""
        Me.txtAltCptCode.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtAltCptCode.Z_Val_Required = False
        Me.txtAltCptCode.Z_Val_ShowErrorIcon = False
        Me.txtAltCptCode.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotBlank
        Me.txtAltCptCode.Z_Val_ValidText = Nothing
        Me.txtAltCptCode.ZColumnName = "alt_cpt_code"
        Me.txtAltCptCode.ZControlId = 0
        Me.txtAltCptCode.ZDataType = Nothing
        Me.txtAltCptCode.ZIsKey = False
        Me.txtAltCptCode.ZNotesMiscKey = False
        Me.txtAltCptCode.ZScreenPartId = 0
        Me.txtAltCptCode.ZTableName = Nothing
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Location = New System.Drawing.Point(88, 168)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel5.TabIndex = 10
        Me.SwLabel5.Text = "Override Code:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'cmbCptCode
        '
        Me.cmbCptCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCptCode.Location = New System.Drawing.Point(208, 40)
        Me.cmbCptCode.Name = "cmbCptCode"
        Me.cmbCptCode.Size = New System.Drawing.Size(432, 26)
        Me.cmbCptCode.TabIndex = 1
        Me.cmbCptCode.ZColumnName = ""
        Me.cmbCptCode.ZComboBoxId = 2
        Me.cmbCptCode.ZControlId = 0
        Me.cmbCptCode.ZDataType = "String"
        Me.cmbCptCode.ZIsKey = False
        Me.cmbCptCode.ZTableName = Nothing
        '
        'SwLabel11
        '
        Me.SwLabel11.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel11.Location = New System.Drawing.Point(88, 40)
        Me.SwLabel11.Name = "SwLabel11"
        Me.SwLabel11.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel11.TabIndex = 2
        Me.SwLabel11.Text = "Code:"
        Me.SwLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel11.ZControlId = 0
        '
        'txtInsName
        '
        Me.txtInsName.Enabled = False
        Me.txtInsName.EnableSpellChecking = False
        Me.txtInsName.Location = New System.Drawing.Point(208, 8)
        Me.txtInsName.MaxLength = 40
        Me.txtInsName.Name = "txtInsName"
        Me.txtInsName.Size = New System.Drawing.Size(432, 24)
        Me.txtInsName.TabIndex = 0
        Me.txtInsName.Z_Val_FieldReference = Nothing
        Me.txtInsName.Z_Val_MaskEdit = ""
        Me.txtInsName.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtInsName.Z_Val_Required = False
        Me.txtInsName.Z_Val_ShowErrorIcon = False
        Me.txtInsName.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotBlank
        Me.txtInsName.Z_Val_ValidText = Nothing
        Me.txtInsName.ZColumnName = ""
        Me.txtInsName.ZControlId = 0
        Me.txtInsName.ZDataType = Nothing
        Me.txtInsName.ZIsKey = False
        Me.txtInsName.ZNotesMiscKey = False
        Me.txtInsName.ZScreenPartId = 0
        Me.txtInsName.ZTableName = Nothing
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(88, 8)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel3.TabIndex = 0
        Me.SwLabel3.Text = "Insurer:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'txtInsuranceId
        '
        Me.txtInsuranceId.EnableSpellChecking = False
        Me.txtInsuranceId.Location = New System.Drawing.Point(552, 168)
        Me.txtInsuranceId.MaxLength = 40
        Me.txtInsuranceId.Name = "txtInsuranceId"
        Me.txtInsuranceId.Size = New System.Drawing.Size(80, 24)
        Me.txtInsuranceId.TabIndex = 12
        Me.txtInsuranceId.Visible = False
        Me.txtInsuranceId.Z_Val_FieldReference = Nothing
        Me.txtInsuranceId.Z_Val_MaskEdit = ""
        Me.txtInsuranceId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtInsuranceId.Z_Val_Required = False
        Me.txtInsuranceId.Z_Val_ShowErrorIcon = False
        Me.txtInsuranceId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotBlank
        Me.txtInsuranceId.Z_Val_ValidText = Nothing
        Me.txtInsuranceId.ZColumnName = "insurance_id"
        Me.txtInsuranceId.ZControlId = 0
        Me.txtInsuranceId.ZDataType = "Number"
        Me.txtInsuranceId.ZIsKey = True
        Me.txtInsuranceId.ZNotesMiscKey = False
        Me.txtInsuranceId.ZScreenPartId = 0
        Me.txtInsuranceId.ZTableName = Nothing
        '
        'txtCptCodeId
        '
        Me.txtCptCodeId.EnableSpellChecking = False
        Me.txtCptCodeId.Location = New System.Drawing.Point(464, 168)
        Me.txtCptCodeId.MaxLength = 40
        Me.txtCptCodeId.Name = "txtCptCodeId"
        Me.txtCptCodeId.Size = New System.Drawing.Size(80, 24)
        Me.txtCptCodeId.TabIndex = 13
        Me.txtCptCodeId.Visible = False
        Me.txtCptCodeId.Z_Val_FieldReference = Nothing
        Me.txtCptCodeId.Z_Val_MaskEdit = ""
        Me.txtCptCodeId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtCptCodeId.Z_Val_Required = False
        Me.txtCptCodeId.Z_Val_ShowErrorIcon = False
        Me.txtCptCodeId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotBlank
        Me.txtCptCodeId.Z_Val_ValidText = Nothing
        Me.txtCptCodeId.ZColumnName = "cpt_code_id"
        Me.txtCptCodeId.ZControlId = 0
        Me.txtCptCodeId.ZDataType = "Number"
        Me.txtCptCodeId.ZIsKey = True
        Me.txtCptCodeId.ZNotesMiscKey = False
        Me.txtCptCodeId.ZScreenPartId = 0
        Me.txtCptCodeId.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(88, 202)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(115, 23)
        Me.SwLabel4.TabIndex = 16
        Me.SwLabel4.Text = "Copay Amount:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'txtCopayAmt
        '
        Me.txtCopayAmt.EnableSpellChecking = False
        Me.txtCopayAmt.Location = New System.Drawing.Point(208, 201)
        Me.txtCopayAmt.MaxLength = 14
        Me.txtCopayAmt.Name = "txtCopayAmt"
        Me.txtCopayAmt.Size = New System.Drawing.Size(106, 24)
        Me.txtCopayAmt.TabIndex = 6
        Me.txtCopayAmt.Z_Val_FieldReference = Nothing
        Me.txtCopayAmt.Z_Val_MaskEdit = ""
        Me.txtCopayAmt.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtCopayAmt.Z_Val_Required = False
        Me.txtCopayAmt.Z_Val_ShowErrorIcon = False
        Me.txtCopayAmt.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotBlank
        Me.txtCopayAmt.Z_Val_ValidText = Nothing
        Me.txtCopayAmt.ZColumnName = "patient_copay"
        Me.txtCopayAmt.ZControlId = 0
        Me.txtCopayAmt.ZDataType = "Decimal"
        Me.txtCopayAmt.ZIsKey = False
        Me.txtCopayAmt.ZNotesMiscKey = False
        Me.txtCopayAmt.ZScreenPartId = 0
        Me.txtCopayAmt.ZTableName = Nothing
        '
        'SwCheckBox55
        '
        Me.SwCheckBox55.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox55.Location = New System.Drawing.Point(208, 266)
        Me.SwCheckBox55.Name = "SwCheckBox55"
        Me.SwCheckBox55.Size = New System.Drawing.Size(233, 24)
        Me.SwCheckBox55.TabIndex = 8
        Me.SwCheckBox55.Text = "Do not file to insurance"
        Me.SwCheckBox55.UseVisualStyleBackColor = False
        Me.SwCheckBox55.ZCheckedColor = 0
        Me.SwCheckBox55.ZColumnName = "dont_file_to_insurance"
        Me.SwCheckBox55.ZControlId = 0
        Me.SwCheckBox55.ZDatabaseValue = Nothing
        Me.SwCheckBox55.ZIsKey = False
        Me.SwCheckBox55.ZSaveValue = "Y"
        Me.SwCheckBox55.ZTableName = Nothing
        '
        'SwLabel7
        '
        Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel7.Location = New System.Drawing.Point(88, 232)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(115, 23)
        Me.SwLabel7.TabIndex = 19
        Me.SwLabel7.Text = "Non-Specific:"
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel7.ZControlId = 0
        '
        'txtNonSpecific
        '
        Me.txtNonSpecific.EnableSpellChecking = False
        Me.txtNonSpecific.Location = New System.Drawing.Point(208, 231)
        Me.txtNonSpecific.MaxLength = 80
        Me.txtNonSpecific.Name = "txtNonSpecific"
        Me.txtNonSpecific.Size = New System.Drawing.Size(424, 24)
        Me.txtNonSpecific.TabIndex = 7
        Me.txtNonSpecific.Z_Val_FieldReference = Nothing
        Me.txtNonSpecific.Z_Val_MaskEdit = ""
        Me.txtNonSpecific.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtNonSpecific.Z_Val_Required = False
        Me.txtNonSpecific.Z_Val_ShowErrorIcon = False
        Me.txtNonSpecific.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotBlank
        Me.txtNonSpecific.Z_Val_ValidText = Nothing
        Me.txtNonSpecific.ZColumnName = "non_specific"
        Me.txtNonSpecific.ZControlId = 0
        Me.txtNonSpecific.ZDataType = ""
        Me.txtNonSpecific.ZIsKey = False
        Me.txtNonSpecific.ZNotesMiscKey = False
        Me.txtNonSpecific.ZScreenPartId = 0
        Me.txtNonSpecific.ZTableName = Nothing
        '
        'InsuranceModifiersEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(658, 299)
        Me.Controls.Add(Me.SwLabel7)
        Me.Controls.Add(Me.txtNonSpecific)
        Me.Controls.Add(Me.SwCheckBox55)
        Me.Controls.Add(Me.SwLabel4)
        Me.Controls.Add(Me.txtCopayAmt)
        Me.Controls.Add(Me.txtCptCodeId)
        Me.Controls.Add(Me.txtInsuranceId)
        Me.Controls.Add(Me.txtInsName)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.cmbCptCode)
        Me.Controls.Add(Me.SwLabel11)
        Me.Controls.Add(Me.txtAltCptCode)
        Me.Controls.Add(Me.SwLabel5)
        Me.Controls.Add(Me.txtMod3)
        Me.Controls.Add(Me.SwLabel6)
        Me.Controls.Add(Me.txtMod2)
        Me.Controls.Add(Me.txtMod1)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "InsuranceModifiersEdit"
        Me.Text = "Insurance Modifiers Edit"
        Me.ZTableName = "Insurance_modifiers"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.txtMod1, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtMod2, 0)
        Me.Controls.SetChildIndex(Me.SwLabel6, 0)
        Me.Controls.SetChildIndex(Me.txtMod3, 0)
        Me.Controls.SetChildIndex(Me.SwLabel5, 0)
        Me.Controls.SetChildIndex(Me.txtAltCptCode, 0)
        Me.Controls.SetChildIndex(Me.SwLabel11, 0)
        Me.Controls.SetChildIndex(Me.cmbCptCode, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.txtInsName, 0)
        Me.Controls.SetChildIndex(Me.txtInsuranceId, 0)
        Me.Controls.SetChildIndex(Me.txtCptCodeId, 0)
        Me.Controls.SetChildIndex(Me.txtCopayAmt, 0)
        Me.Controls.SetChildIndex(Me.SwLabel4, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox55, 0)
        Me.Controls.SetChildIndex(Me.txtNonSpecific, 0)
        Me.Controls.SetChildIndex(Me.SwLabel7, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
