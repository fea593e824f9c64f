Partial Public Class SystemDefaults
    Inherits Melralin.Solutions.swfrmStandardSave.swfrmStandardSave

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'SwTextBox8
        '
        Me.SwTextBox8.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox8.Z_Val_ValidText = Nothing
        Me.SwTextBox8.ZColumnName = "scanning_suffix"
        Me.SwTextBox8.ZControlId = 0
        Me.SwTextBox8.ZDataType = Nothing
        Me.SwTextBox8.ZIsKey = False
        Me.SwTextBox8.ZNotesMiscKey = False
        Me.SwTextBox8.ZScreenPartId = 0
        Me.SwTextBox8.ZTableName = Nothing
        '
        'SwLabel31
        '
        Me.SwLabel31.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel31.Location = New System.Drawing.Point(40, 168)
        Me.SwLabel31.Name = "SwLabel31"
        Me.SwLabel31.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel31.TabIndex = 5
        Me.SwLabel31.Text = "Scanner Suffix:"
        Me.SwLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel31.ZControlId = 0
        '
        'SwPanel6
        '
        Me.SwPanel6.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel6.Controls.Add(Me.SwRadioButton10)
        Me.SwPanel6.Controls.Add(Me.SwRadioButton11)
        Me.SwPanel6.Location = New System.Drawing.Point(104, 64)
        Me.SwPanel6.Name = "SwPanel6"
        Me.SwPanel6.Size = New System.Drawing.Size(251, 56)
        Me.SwPanel6.TabIndex = 2
        Me.SwPanel6.ZColumnName = ""
        Me.SwPanel6.ZPanelType = 1
        '
        'SwRadioButton10
        '
        Me.SwRadioButton10.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton10.Location = New System.Drawing.Point(8, 32)
        Me.SwRadioButton10.Name = "SwRadioButton10"
        Me.SwRadioButton10.Size = New System.Drawing.Size(184, 24)
        Me.SwRadioButton10.TabIndex = 17
        Me.SwRadioButton10.Text = "SOAP Note for Today"
        Me.SwRadioButton10.UseVisualStyleBackColor = False
        Me.SwRadioButton10.ZCheckedColor = Melralin.Solutions.swWindowControls.GlobalColors.Red
        Me.SwRadioButton10.ZColumnName = "scanning_open_to"
        Me.SwRadioButton10.ZControlId = 0
        Me.SwRadioButton10.ZDatabaseValue = Nothing
        Me.SwRadioButton10.ZFamily = 0
        Me.SwRadioButton10.ZIsKey = False
        Me.SwRadioButton10.ZSaveValue = "SOAP"
        Me.SwRadioButton10.ZTableName = Nothing
        '
        'SwRadioButton11
        '
        Me.SwRadioButton11.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton11.Location = New System.Drawing.Point(8, 8)
        Me.SwRadioButton11.Name = "SwRadioButton11"
        Me.SwRadioButton11.Size = New System.Drawing.Size(168, 24)
        Me.SwRadioButton11.TabIndex = 16
        Me.SwRadioButton11.Text = "Patient Travel Card"
        Me.SwRadioButton11.UseVisualStyleBackColor = False
        Me.SwRadioButton11.ZCheckedColor = Melralin.Solutions.swWindowControls.GlobalColors.Red
        Me.SwRadioButton11.ZColumnName = "scanning_open_to"
        Me.SwRadioButton11.ZControlId = 0
        Me.SwRadioButton11.ZDatabaseValue = Nothing
        Me.SwRadioButton11.ZFamily = 1
        Me.SwRadioButton11.ZIsKey = False
        Me.SwRadioButton11.ZSaveValue = "TRAV"
        Me.SwRadioButton11.ZTableName = Nothing
        '
        'SwLabel29
        '
        Me.SwLabel29.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel29.Location = New System.Drawing.Point(32, 40)
        Me.SwLabel29.Name = "SwLabel29"
        Me.SwLabel29.Size = New System.Drawing.Size(448, 24)
        Me.SwLabel29.TabIndex = 1
        Me.SwLabel29.Text = "When patients scan their ID card at a provider workstation, open:"
        Me.SwLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel29.ZControlId = 0
        '
        'cbPatientCheckIn
        '
        Me.cbPatientCheckIn.BackColor = System.Drawing.Color.Transparent
        Me.cbPatientCheckIn.Location = New System.Drawing.Point(8, 8)
        Me.cbPatientCheckIn.Name = "cbPatientCheckIn"
        Me.cbPatientCheckIn.Size = New System.Drawing.Size(200, 24)
        Me.cbPatientCheckIn.TabIndex = 0
        Me.cbPatientCheckIn.Text = "Enable Patient Check-In"
        Me.cbPatientCheckIn.UseVisualStyleBackColor = False
        Me.cbPatientCheckIn.ZCheckedColor = Melralin.Solutions.swWindowControls.GlobalColors.Red
        Me.cbPatientCheckIn.ZColumnName = "enable_patient_scanning"
        Me.cbPatientCheckIn.ZControlId = 0
        Me.cbPatientCheckIn.ZDatabaseValue = Nothing
        Me.cbPatientCheckIn.ZIsKey = False
        Me.cbPatientCheckIn.ZSaveValue = "Y"
        Me.cbPatientCheckIn.ZTableName = Nothing
        '
        'tpMisc
        '
        Me.tpMisc.Controls.Add(Me.SwCheckBox150)
        Me.tpMisc.Controls.Add(Me.SwCheckBox145)
        Me.tpMisc.Controls.Add(Me.SwCheckBox146)
        Me.tpMisc.Controls.Add(Me.SwCheckBox143)
        Me.tpMisc.Controls.Add(Me.SwLabel87)
        Me.tpMisc.Controls.Add(Me.SwCheckBox136)
        Me.tpMisc.Controls.Add(Me.cmbTimeOffset)
        Me.tpMisc.Controls.Add(Me.SwLabel80)
        Me.tpMisc.Controls.Add(Me.SwLabel83)
        Me.tpMisc.Controls.Add(Me.SwLabel84)
        Me.tpMisc.Controls.Add(Me.SwTextBox23)
        Me.tpMisc.Controls.Add(Me.SwDateTimePicker2)
        Me.tpMisc.Controls.Add(Me.SwCheckBox88)
        Me.tpMisc.Controls.Add(Me.cbEncryptionCleanUp)
        Me.tpMisc.Controls.Add(Me.txtDefaultHighlighterColor)
        Me.tpMisc.Controls.Add(Me.lblHighlighterColorCode)
        Me.tpMisc.Controls.Add(Me.cmbHighlighterColor)
        Me.tpMisc.Controls.Add(Me.txtDefaultPenColor)
        Me.tpMisc.Controls.Add(Me.cmbPenColor)
        Me.tpMisc.Controls.Add(Me.lblPenColorCode)
        Me.tpMisc.Controls.Add(Me.txtDefaultPenWidth)
        Me.tpMisc.Controls.Add(Me.lblPenWidth)
        Me.tpMisc.Controls.Add(Me.lblPenHighlighter)
        Me.tpMisc.Controls.Add(Me.SwTextBox18)
        Me.tpMisc.Controls.Add(Me.SwLabel62)
        Me.tpMisc.Controls.Add(Me.SwLabel58)
        Me.tpMisc.Controls.Add(Me.SwTextBox16)
        Me.tpMisc.Controls.Add(Me.SwTextBox17)
        Me.tpMisc.Controls.Add(Me.SwLabel59)
        Me.tpMisc.Controls.Add(Me.SwTextBox15)
        Me.tpMisc.Controls.Add(Me.SwLabel57)
        Me.tpMisc.Controls.Add(Me.SwLabel56)
        Me.tpMisc.Controls.Add(Me.lblSecurity)
        Me.tpMisc.Controls.Add(Me.lblAutomaticLogoffSeconds)
        Me.tpMisc.Controls.Add(Me.txtAutomaticLogoffSeconds)
        Me.tpMisc.Controls.Add(Me.cbAutomaticLogoff)
        Me.tpMisc.Controls.Add(Me.SwLabel52)
        Me.tpMisc.Controls.Add(Me.SwTextBox13)
        Me.tpMisc.Controls.Add(Me.SwCheckBox58)
        Me.tpMisc.Controls.Add(Me.SwPanel11)
        Me.tpMisc.Controls.Add(Me.SwLabel51)
        Me.tpMisc.Controls.Add(Me.SwTextBox12)
        Me.tpMisc.Controls.Add(Me.SwTextBox14)
        Me.tpMisc.Controls.Add(Me.SwLabel54)
        Me.tpMisc.Controls.Add(Me.SwLabel53)
        Me.tpMisc.Location = New System.Drawing.Point(4, 27)
        Me.tpMisc.Name = "tpMisc"
        Me.tpMisc.Size = New System.Drawing.Size(874, 577)
        Me.tpMisc.TabIndex = 9
        Me.tpMisc.Text = "Misc."
        '
        'SwCheckBox150
        '
        Me.SwCheckBox150.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox150.Location = New System.Drawing.Point(13, 496)
        Me.SwCheckBox150.Name = "SwCheckBox150"
        Me.SwCheckBox150.Size = New System.Drawing.Size(253, 24)
        Me.SwCheckBox150.TabIndex = 276
        Me.SwCheckBox150.Text = "Check For Office Alerts"
        Me.SwCheckBox150.UseVisualStyleBackColor = False
        Me.SwCheckBox150.ZCheckedColor = Melralin.Solutions.swWindowControls.GlobalColors.Red
        Me.SwCheckBox150.ZColumnName = "check_for_office_alerts"
        Me.SwCheckBox150.ZControlId = 0
        Me.SwCheckBox150.ZDatabaseValue = Nothing
        Me.SwCheckBox150.ZIsKey = False
        Me.SwCheckBox150.ZSaveValue = "Y"
        Me.SwCheckBox150.ZTableName = Nothing
        '
        'SwCheckBox145
        '
        Me.SwCheckBox145.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox145.Location = New System.Drawing.Point(453, 550)
        Me.SwCheckBox145.Name = "SwCheckBox145"
        Me.SwCheckBox145.Size = New System.Drawing.Size(238, 24)
        Me.SwCheckBox145.TabIndex = 275
        Me.SwCheckBox145.Text = "Always Import Demographics"
        Me.SwCheckBox145.UseVisualStyleBackColor = False
        Me.SwCheckBox145.ZCheckedColor = Melralin.Solutions.swWindowControls.GlobalColors.Red
        Me.SwCheckBox145.ZColumnName = "chirointake_import_demographics"
        Me.SwCheckBox145.ZControlId = 0
        Me.SwCheckBox145.ZDatabaseValue = Nothing
        Me.SwCheckBox145.ZIsKey = False
        Me.SwCheckBox145.ZSaveValue = "Y"
        Me.SwCheckBox145.ZTableName = Nothing
        '
        'SwCheckBox146
        '
        Me.SwCheckBox146.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox146.Location = New System.Drawing.Point(13, 442)
        Me.SwCheckBox146.Name = "SwCheckBox146"
        Me.SwCheckBox146.Size = New System.Drawing.Size(219, 24)
        Me.SwCheckBox146.TabIndex = 274
        Me.SwCheckBox146.Text = "Enable Dr. First"
        Me.SwCheckBox146.UseVisualStyleBackColor = False
        Me.SwCheckBox146.ZCheckedColor = Melralin.Solutions.swWindowControls.GlobalColors.Red
        Me.SwCheckBox146.ZColumnName = "enable_drfirst"
        Me.SwCheckBox146.ZControlId = 0
        Me.SwCheckBox146.ZDatabaseValue = Nothing
        Me.SwCheckBox146.ZIsKey = False
        Me.SwCheckBox146.ZSaveValue = "Y"
        Me.SwCheckBox146.ZTableName = Nothing
        '
        'SwCheckBox143
        '
        Me.SwCheckBox143.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox143.Location = New System.Drawing.Point(246, 550)
        Me.SwCheckBox143.Name = "SwCheckBox143"
        Me.SwCheckBox143.Size = New System.Drawing.Size(201, 24)
        Me.SwCheckBox143.TabIndex = 272
        Me.SwCheckBox143.Text = "Default Existing Patient"
        Me.SwCheckBox143.UseVisualStyleBackColor = False
        Me.SwCheckBox143.ZCheckedColor = Melralin.Solutions.swWindowControls.GlobalColors.Red
        Me.SwCheckBox143.ZColumnName = "chirointake_default_existing_patient"
        Me.SwCheckBox143.ZControlId = 0
        Me.SwCheckBox143.ZDatabaseValue = Nothing
        Me.SwCheckBox143.ZIsKey = False
        Me.SwCheckBox143.ZSaveValue = "Y"
        Me.SwCheckBox143.ZTableName = Nothing
        '
        'SwLabel87
        '
        Me.SwLabel87.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel87.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel87.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel87.Location = New System.Drawing.Point(8, 523)
        Me.SwLabel87.Name = "SwLabel87"
        Me.SwLabel87.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel87.TabIndex = 271
        Me.SwLabel87.Text = "Chiro Intake"
        Me.SwLabel87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel87.ZControlId = 0
        '
        'SwCheckBox136
        '
        Me.SwCheckBox136.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox136.Location = New System.Drawing.Point(40, 550)
        Me.SwCheckBox136.Name = "SwCheckBox136"
        Me.SwCheckBox136.Size = New System.Drawing.Size(199, 24)
        Me.SwCheckBox136.TabIndex = 270
        Me.SwCheckBox136.Text = "Enable Chiro Intake Sync"
        Me.SwCheckBox136.UseVisualStyleBackColor = False
        Me.SwCheckBox136.ZCheckedColor = Melralin.Solutions.swWindowControls.GlobalColors.Red
        Me.SwCheckBox136.ZColumnName = "enable_chiro_intake_sync"
        Me.SwCheckBox136.ZControlId = 0
        Me.SwCheckBox136.ZDatabaseValue = Nothing
        Me.SwCheckBox136.ZIsKey = False
        Me.SwCheckBox136.ZSaveValue = "Y"
        Me.SwCheckBox136.ZTableName = Nothing
        '
        'cmbTimeOffset
        '
        Me.cmbTimeOffset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTimeOffset.Location = New System.Drawing.Point(708, 469)
        Me.cmbTimeOffset.Name = "cmbTimeOffset"
        Me.cmbTimeOffset.Size = New System.Drawing.Size(163, 26)
        Me.cmbTimeOffset.TabIndex = 24
        Me.cmbTimeOffset.ZColumnName = "time_offset"
        Me.cmbTimeOffset.ZComboBoxId = -127
        Me.cmbTimeOffset.ZControlId = 0
        Me.cmbTimeOffset.ZDataType = "String"
        Me.cmbTimeOffset.ZIsKey = False
        Me.cmbTimeOffset.ZTableName = Nothing
        '
        'SwLabel80
        '
        Me.SwLabel80.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel80.Location = New System.Drawing.Point(611, 469)
        Me.SwLabel80.Name = "SwLabel80"
        Me.SwLabel80.Size = New System.Drawing.Size(101, 24)
        Me.SwLabel80.TabIndex = 266
        Me.SwLabel80.Text = "Time Offset:"
        Me.SwLabel80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel80.ZControlId = 0
        '
        'SwLabel83
        '
        Me.SwLabel83.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel83.Location = New System.Drawing.Point(9, 414)
        Me.SwLabel83.Name = "SwLabel83"
        Me.SwLabel83.Size = New System.Drawing.Size(141, 23)
        Me.SwLabel83.TabIndex = 255
        Me.SwLabel83.Text = "Pay period start:"
        Me.SwLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel83.ZControlId = 0
        '
        'SwLabel84
        '
        Me.SwLabel84.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel84.Location = New System.Drawing.Point(350, 411)
        Me.SwLabel84.Name = "SwLabel84"
        Me.SwLabel84.Size = New System.Drawing.Size(200, 23)
        Me.SwLabel84.TabIndex = 256
        Me.SwLabel84.Text = "Number of days in period:"
        Me.SwLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel84.ZControlId = 0
        '
        'SwTextBox23
        '
        Me.SwTextBox23.EnableSpellChecking = False
        Me.SwTextBox23.Location = New System.Drawing.Point(556, 410)
        Me.SwTextBox23.MaxLength = 5
        Me.SwTextBox23.Name = "SwTextBox23"
        Me.SwTextBox23.Size = New System.Drawing.Size(72, 24)
        Me.SwTextBox23.TabIndex = 22
        Me.SwTextBox23.Z_Val_FieldReference = Nothing
        Me.SwTextBox23.Z_Val_MaskEdit = ""
        Me.SwTextBox23.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox23.Z_Val_Required = False
        Me.SwTextBox23.Z_Val_ShowErrorIcon = False
        Me.SwTextBox23.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox23.Z_Val_ValidText = ""
        Me.SwTextBox23.ZColumnName = "days_in_period"
        Me.SwTextBox23.ZControlId = 0
        Me.SwTextBox23.ZDataType = ""
        Me.SwTextBox23.ZIsKey = False
        Me.SwTextBox23.ZNotesMiscKey = False
        Me.SwTextBox23.ZScreenPartId = 0
        Me.SwTextBox23.ZTableName = Nothing
        '
        'SwDateTimePicker2
        '
        Me.SwDateTimePicker2.Checked = False
        Me.SwDateTimePicker2.CustomFormat = "No Value"
        Me.SwDateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SwDateTimePicker2.Location = New System.Drawing.Point(192, 411)
        Me.SwDateTimePicker2.MaxDate = New Date(2110, 1, 1, 0, 0, 0, 0)
        Me.SwDateTimePicker2.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.SwDateTimePicker2.Name = "SwDateTimePicker2"
        Me.SwDateTimePicker2.Size = New System.Drawing.Size(152, 24)
        Me.SwDateTimePicker2.TabIndex = 21
        Me.SwDateTimePicker2.Value = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.SwDateTimePicker2.ZColumnName = "pay_period_start_dt"
        Me.SwDateTimePicker2.ZControlId = 0
        Me.SwDateTimePicker2.ZIsKey = False
        Me.SwDateTimePicker2.ZTableName = Nothing
        '
        'SwCheckBox88
        '
        Me.SwCheckBox88.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox88.Location = New System.Drawing.Point(12, 469)
        Me.SwCheckBox88.Name = "SwCheckBox88"
        Me.SwCheckBox88.Size = New System.Drawing.Size(253, 24)
        Me.SwCheckBox88.TabIndex = 23
        Me.SwCheckBox88.Text = "Enable Multi-Office Functionality"
        Me.SwCheckBox88.UseVisualStyleBackColor = False
        Me.SwCheckBox88.ZCheckedColor = Melralin.Solutions.swWindowControls.GlobalColors.Red
        Me.SwCheckBox88.ZColumnName = "enable_multi_office"
        Me.SwCheckBox88.ZControlId = 0
        Me.SwCheckBox88.ZDatabaseValue = Nothing
        Me.SwCheckBox88.ZIsKey = False
        Me.SwCheckBox88.ZSaveValue = "Y"
        Me.SwCheckBox88.ZTableName = Nothing
        '
        'cbEncryptionCleanUp
        '
        Me.cbEncryptionCleanUp.BackColor = System.Drawing.Color.Transparent
        Me.cbEncryptionCleanUp.Location = New System.Drawing.Point(40, 75)
        Me.cbEncryptionCleanUp.Name = "cbEncryptionCleanUp"
        Me.cbEncryptionCleanUp.Size = New System.Drawing.Size(720, 24)
        Me.cbEncryptionCleanUp.TabIndex = 3
        Me.cbEncryptionCleanUp.Text = "Enable Encryption of Files (Any reports created will be encypted when Chirowrite " & _
            "closes)"
        Me.cbEncryptionCleanUp.UseVisualStyleBackColor = False
        Me.cbEncryptionCleanUp.ZCheckedColor = Melralin.Solutions.swWindowControls.GlobalColors.Red
        Me.cbEncryptionCleanUp.ZColumnName = "encryption_cleanup"
        Me.cbEncryptionCleanUp.ZControlId = 0
        Me.cbEncryptionCleanUp.ZDatabaseValue = Nothing
        Me.cbEncryptionCleanUp.ZIsKey = False
        Me.cbEncryptionCleanUp.ZSaveValue = "Y"
        Me.cbEncryptionCleanUp.ZTableName = Nothing
        '
        'txtDefaultHighlighterColor
        '
        Me.txtDefaultHighlighterColor.EnableSpellChecking = False
        Me.txtDefaultHighlighterColor.Location = New System.Drawing.Point(429, 364)
        Me.txtDefaultHighlighterColor.MaxLength = 14
        Me.txtDefaultHighlighterColor.Name = "txtDefaultHighlighterColor"
        Me.txtDefaultHighlighterColor.Size = New System.Drawing.Size(59, 24)
        Me.txtDefaultHighlighterColor.TabIndex = 20
        Me.txtDefaultHighlighterColor.Z_Val_FieldReference = Nothing
        Me.txtDefaultHighlighterColor.Z_Val_MaskEdit = ""
        Me.txtDefaultHighlighterColor.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtDefaultHighlighterColor.Z_Val_Required = False
        Me.txtDefaultHighlighterColor.Z_Val_ShowErrorIcon = False
        Me.txtDefaultHighlighterColor.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtDefaultHighlighterColor.Z_Val_ValidText = Nothing
        Me.txtDefaultHighlighterColor.ZColumnName = "default_highlighter_color"
        Me.txtDefaultHighlighterColor.ZControlId = 0
        Me.txtDefaultHighlighterColor.ZDataType = ""
        Me.txtDefaultHighlighterColor.ZIsKey = False
        Me.txtDefaultHighlighterColor.ZNotesMiscKey = False
        Me.txtDefaultHighlighterColor.ZScreenPartId = 0
        Me.txtDefaultHighlighterColor.ZTableName = Nothing
        '
        'lblHighlighterColorCode
        '
        Me.lblHighlighterColorCode.BackColor = System.Drawing.Color.Transparent
        Me.lblHighlighterColorCode.Location = New System.Drawing.Point(37, 367)
        Me.lblHighlighterColorCode.Name = "lblHighlighterColorCode"
        Me.lblHighlighterColorCode.Size = New System.Drawing.Size(142, 23)
        Me.lblHighlighterColorCode.TabIndex = 240
        Me.lblHighlighterColorCode.Text = "Highlighter Color:"
        Me.lblHighlighterColorCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHighlighterColorCode.ZControlId = 0
        '
        'cmbHighlighterColor
        '
        Me.cmbHighlighterColor.Appearance = Melralin.Solutions.swColorPicker.ColorPicker.ColorPickerAppearance.Picture
        Me.cmbHighlighterColor.Location = New System.Drawing.Point(192, 364)
        Me.cmbHighlighterColor.Name = "cmbHighlighterColor"
        Me.cmbHighlighterColor.Size = New System.Drawing.Size(208, 26)
        Me.cmbHighlighterColor.TabIndex = 19
        '
        'txtDefaultPenColor
        '
        Me.txtDefaultPenColor.EnableSpellChecking = False
        Me.txtDefaultPenColor.Location = New System.Drawing.Point(429, 335)
        Me.txtDefaultPenColor.MaxLength = 14
        Me.txtDefaultPenColor.Name = "txtDefaultPenColor"
        Me.txtDefaultPenColor.Size = New System.Drawing.Size(59, 24)
        Me.txtDefaultPenColor.TabIndex = 18
        Me.txtDefaultPenColor.Z_Val_FieldReference = Nothing
        Me.txtDefaultPenColor.Z_Val_MaskEdit = ""
        Me.txtDefaultPenColor.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtDefaultPenColor.Z_Val_Required = False
        Me.txtDefaultPenColor.Z_Val_ShowErrorIcon = False
        Me.txtDefaultPenColor.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtDefaultPenColor.Z_Val_ValidText = Nothing
        Me.txtDefaultPenColor.ZColumnName = "default_pen_color"
        Me.txtDefaultPenColor.ZControlId = 0
        Me.txtDefaultPenColor.ZDataType = ""
        Me.txtDefaultPenColor.ZIsKey = False
        Me.txtDefaultPenColor.ZNotesMiscKey = False
        Me.txtDefaultPenColor.ZScreenPartId = 0
        Me.txtDefaultPenColor.ZTableName = Nothing
        '
        'cmbPenColor
        '
        Me.cmbPenColor.Appearance = Melralin.Solutions.swColorPicker.ColorPicker.ColorPickerAppearance.Picture
        Me.cmbPenColor.Location = New System.Drawing.Point(192, 332)
        Me.cmbPenColor.Name = "cmbPenColor"
        Me.cmbPenColor.Size = New System.Drawing.Size(208, 26)
        Me.cmbPenColor.TabIndex = 17
        '
        'lblPenColorCode
        '
        Me.lblPenColorCode.BackColor = System.Drawing.Color.Transparent
        Me.lblPenColorCode.Location = New System.Drawing.Point(37, 336)
        Me.lblPenColorCode.Name = "lblPenColorCode"
        Me.lblPenColorCode.Size = New System.Drawing.Size(142, 23)
        Me.lblPenColorCode.TabIndex = 236
        Me.lblPenColorCode.Text = "Pen Color:"
        Me.lblPenColorCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPenColorCode.ZControlId = 0
        '
        'txtDefaultPenWidth
        '
        Me.txtDefaultPenWidth.EnableSpellChecking = False
        Me.txtDefaultPenWidth.Location = New System.Drawing.Point(192, 302)
        Me.txtDefaultPenWidth.MaxLength = 5
        Me.txtDefaultPenWidth.Name = "txtDefaultPenWidth"
        Me.txtDefaultPenWidth.Size = New System.Drawing.Size(78, 24)
        Me.txtDefaultPenWidth.TabIndex = 16
        Me.txtDefaultPenWidth.Z_Val_FieldReference = Nothing
        Me.txtDefaultPenWidth.Z_Val_MaskEdit = ""
        Me.txtDefaultPenWidth.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtDefaultPenWidth.Z_Val_Required = False
        Me.txtDefaultPenWidth.Z_Val_ShowErrorIcon = False
        Me.txtDefaultPenWidth.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtDefaultPenWidth.Z_Val_ValidText = ""
        Me.txtDefaultPenWidth.ZColumnName = "default_pen_width"
        Me.txtDefaultPenWidth.ZControlId = 0
        Me.txtDefaultPenWidth.ZDataType = ""
        Me.txtDefaultPenWidth.ZIsKey = False
        Me.txtDefaultPenWidth.ZNotesMiscKey = False
        Me.txtDefaultPenWidth.ZScreenPartId = 0
        Me.txtDefaultPenWidth.ZTableName = Nothing
        '
        'lblPenWidth
        '
        Me.lblPenWidth.BackColor = System.Drawing.Color.Transparent
        Me.lblPenWidth.Location = New System.Drawing.Point(37, 302)
        Me.lblPenWidth.Name = "lblPenWidth"
        Me.lblPenWidth.Size = New System.Drawing.Size(128, 23)
        Me.lblPenWidth.TabIndex = 23
        Me.lblPenWidth.Text = "Pen Width:"
        Me.lblPenWidth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPenWidth.ZControlId = 0
        '
        'lblPenHighlighter
        '
        Me.lblPenHighlighter.BackColor = System.Drawing.Color.Transparent
        Me.lblPenHighlighter.Location = New System.Drawing.Point(10, 276)
        Me.lblPenHighlighter.Name = "lblPenHighlighter"
        Me.lblPenHighlighter.Size = New System.Drawing.Size(326, 24)
        Me.lblPenHighlighter.TabIndex = 15
        Me.lblPenHighlighter.Text = "Picture Default Pen and Highlighter Settings"
        Me.lblPenHighlighter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPenHighlighter.ZControlId = 0
        '
        'SwTextBox18
        '
        Me.SwTextBox18.EnableSpellChecking = False
        Me.SwTextBox18.Location = New System.Drawing.Point(192, 249)
        Me.SwTextBox18.MaxLength = 5
        Me.SwTextBox18.Name = "SwTextBox18"
        Me.SwTextBox18.Size = New System.Drawing.Size(78, 24)
        Me.SwTextBox18.TabIndex = 12
        Me.SwTextBox18.Z_Val_FieldReference = Nothing
        Me.SwTextBox18.Z_Val_MaskEdit = ""
        Me.SwTextBox18.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox18.Z_Val_Required = False
        Me.SwTextBox18.Z_Val_ShowErrorIcon = False
        Me.SwTextBox18.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox18.Z_Val_ValidText = ""
        Me.SwTextBox18.ZColumnName = "tax_rate"
        Me.SwTextBox18.ZControlId = 0
        Me.SwTextBox18.ZDataType = ""
        Me.SwTextBox18.ZIsKey = False
        Me.SwTextBox18.ZNotesMiscKey = False
        Me.SwTextBox18.ZScreenPartId = 0
        Me.SwTextBox18.ZTableName = Nothing
        '
        'SwLabel62
        '
        Me.SwLabel62.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel62.Location = New System.Drawing.Point(10, 249)
        Me.SwLabel62.Name = "SwLabel62"
        Me.SwLabel62.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel62.TabIndex = 20
        Me.SwLabel62.Text = "Tax Rate:"
        Me.SwLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel62.ZControlId = 0
        '
        'SwLabel58
        '
        Me.SwLabel58.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel58.Location = New System.Drawing.Point(383, 219)
        Me.SwLabel58.Name = "SwLabel58"
        Me.SwLabel58.Size = New System.Drawing.Size(152, 23)
        Me.SwLabel58.TabIndex = 10
        Me.SwLabel58.Text = "Receive User Name:"
        Me.SwLabel58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel58.Visible = False
        Me.SwLabel58.ZControlId = 0
        '
        'SwTextBox16
        '
        Me.SwTextBox16.EnableSpellChecking = False
        Me.SwTextBox16.Location = New System.Drawing.Point(535, 219)
        Me.SwTextBox16.MaxLength = 40
        Me.SwTextBox16.Name = "SwTextBox16"
        Me.SwTextBox16.Size = New System.Drawing.Size(328, 24)
        Me.SwTextBox16.TabIndex = 11
        Me.SwTextBox16.Visible = False
        Me.SwTextBox16.Z_Val_FieldReference = Nothing
        Me.SwTextBox16.Z_Val_MaskEdit = ""
        Me.SwTextBox16.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox16.Z_Val_Required = False
        Me.SwTextBox16.Z_Val_ShowErrorIcon = False
        Me.SwTextBox16.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox16.Z_Val_ValidText = ""
        Me.SwTextBox16.ZColumnName = "mail_receive_username"
        Me.SwTextBox16.ZControlId = 0
        Me.SwTextBox16.ZDataType = ""
        Me.SwTextBox16.ZIsKey = False
        Me.SwTextBox16.ZNotesMiscKey = False
        Me.SwTextBox16.ZScreenPartId = 0
        Me.SwTextBox16.ZTableName = Nothing
        '
        'SwTextBox17
        '
        Me.SwTextBox17.EnableSpellChecking = False
        Me.SwTextBox17.Location = New System.Drawing.Point(535, 249)
        Me.SwTextBox17.MaxLength = 40
        Me.SwTextBox17.Name = "SwTextBox17"
        Me.SwTextBox17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.SwTextBox17.Size = New System.Drawing.Size(328, 24)
        Me.SwTextBox17.TabIndex = 14
        Me.SwTextBox17.Visible = False
        Me.SwTextBox17.Z_Val_FieldReference = Nothing
        Me.SwTextBox17.Z_Val_MaskEdit = ""
        Me.SwTextBox17.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox17.Z_Val_Required = False
        Me.SwTextBox17.Z_Val_ShowErrorIcon = False
        Me.SwTextBox17.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox17.Z_Val_ValidText = ""
        Me.SwTextBox17.ZColumnName = "mail_receive_password"
        Me.SwTextBox17.ZControlId = 0
        Me.SwTextBox17.ZDataType = ""
        Me.SwTextBox17.ZIsKey = False
        Me.SwTextBox17.ZNotesMiscKey = False
        Me.SwTextBox17.ZScreenPartId = 0
        Me.SwTextBox17.ZTableName = Nothing
        '
        'SwLabel59
        '
        Me.SwLabel59.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel59.Location = New System.Drawing.Point(383, 249)
        Me.SwLabel59.Name = "SwLabel59"
        Me.SwLabel59.Size = New System.Drawing.Size(144, 23)
        Me.SwLabel59.TabIndex = 13
        Me.SwLabel59.Text = "Receive Password:"
        Me.SwLabel59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel59.Visible = False
        Me.SwLabel59.ZControlId = 0
        '
        'SwTextBox15
        '
        Me.SwTextBox15.EnableSpellChecking = False
        Me.SwTextBox15.Location = New System.Drawing.Point(669, 121)
        Me.SwTextBox15.MaxLength = 5
        Me.SwTextBox15.Name = "SwTextBox15"
        Me.SwTextBox15.Size = New System.Drawing.Size(72, 24)
        Me.SwTextBox15.TabIndex = 7
        Me.SwTextBox15.Z_Val_FieldReference = Nothing
        Me.SwTextBox15.Z_Val_MaskEdit = ""
        Me.SwTextBox15.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox15.Z_Val_Required = False
        Me.SwTextBox15.Z_Val_ShowErrorIcon = False
        Me.SwTextBox15.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox15.Z_Val_ValidText = ""
        Me.SwTextBox15.ZColumnName = "mail_port"
        Me.SwTextBox15.ZControlId = 0
        Me.SwTextBox15.ZDataType = ""
        Me.SwTextBox15.ZIsKey = False
        Me.SwTextBox15.ZNotesMiscKey = False
        Me.SwTextBox15.ZScreenPartId = 0
        Me.SwTextBox15.ZTableName = Nothing
        '
        'SwLabel57
        '
        Me.SwLabel57.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel57.Location = New System.Drawing.Point(517, 121)
        Me.SwLabel57.Name = "SwLabel57"
        Me.SwLabel57.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel57.TabIndex = 11
        Me.SwLabel57.Text = "Port:"
        Me.SwLabel57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel57.ZControlId = 0
        '
        'SwLabel56
        '
        Me.SwLabel56.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel56.Location = New System.Drawing.Point(8, 97)
        Me.SwLabel56.Name = "SwLabel56"
        Me.SwLabel56.Size = New System.Drawing.Size(56, 24)
        Me.SwLabel56.TabIndex = 4
        Me.SwLabel56.Text = "Mail"
        Me.SwLabel56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel56.ZControlId = 0
        '
        'lblSecurity
        '
        Me.lblSecurity.BackColor = System.Drawing.Color.Transparent
        Me.lblSecurity.Location = New System.Drawing.Point(8, -2)
        Me.lblSecurity.Name = "lblSecurity"
        Me.lblSecurity.Size = New System.Drawing.Size(72, 24)
        Me.lblSecurity.TabIndex = 0
        Me.lblSecurity.Text = "Security"
        Me.lblSecurity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSecurity.ZControlId = 0
        '
        'lblAutomaticLogoffSeconds
        '
        Me.lblAutomaticLogoffSeconds.BackColor = System.Drawing.Color.Transparent
        Me.lblAutomaticLogoffSeconds.Location = New System.Drawing.Point(64, 47)
        Me.lblAutomaticLogoffSeconds.Name = "lblAutomaticLogoffSeconds"
        Me.lblAutomaticLogoffSeconds.Size = New System.Drawing.Size(200, 23)
        Me.lblAutomaticLogoffSeconds.TabIndex = 1
        Me.lblAutomaticLogoffSeconds.Text = "Automatic Logoff Seconds:"
        Me.lblAutomaticLogoffSeconds.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAutomaticLogoffSeconds.ZControlId = 0
        '
        'txtAutomaticLogoffSeconds
        '
        Me.txtAutomaticLogoffSeconds.EnableSpellChecking = False
        Me.txtAutomaticLogoffSeconds.Location = New System.Drawing.Point(264, 47)
        Me.txtAutomaticLogoffSeconds.MaxLength = 5
        Me.txtAutomaticLogoffSeconds.Name = "txtAutomaticLogoffSeconds"
        Me.txtAutomaticLogoffSeconds.Size = New System.Drawing.Size(72, 24)
        Me.txtAutomaticLogoffSeconds.TabIndex = 2
        Me.txtAutomaticLogoffSeconds.Z_Val_FieldReference = Nothing
        Me.txtAutomaticLogoffSeconds.Z_Val_MaskEdit = ""
        Me.txtAutomaticLogoffSeconds.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtAutomaticLogoffSeconds.Z_Val_Required = False
        Me.txtAutomaticLogoffSeconds.Z_Val_ShowErrorIcon = False
        Me.txtAutomaticLogoffSeconds.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtAutomaticLogoffSeconds.Z_Val_ValidText = ""
        Me.txtAutomaticLogoffSeconds.ZColumnName = "automatic_logoff_seconds"
        Me.txtAutomaticLogoffSeconds.ZControlId = 0
        Me.txtAutomaticLogoffSeconds.ZDataType = "Number"
        Me.txtAutomaticLogoffSeconds.ZIsKey = False
        Me.txtAutomaticLogoffSeconds.ZNotesMiscKey = False
        Me.txtAutomaticLogoffSeconds.ZScreenPartId = 0
        Me.txtAutomaticLogoffSeconds.ZTableName = Nothing
        '
        'cbAutomaticLogoff
        '
        Me.cbAutomaticLogoff.BackColor = System.Drawing.Color.Transparent
        Me.cbAutomaticLogoff.Location = New System.Drawing.Point(40, 23)
        Me.cbAutomaticLogoff.Name = "cbAutomaticLogoff"
        Me.cbAutomaticLogoff.Size = New System.Drawing.Size(720, 24)
        Me.cbAutomaticLogoff.TabIndex = 0
        Me.cbAutomaticLogoff.Text = "Enable Automatic Logoff (Any information not saved when the automatic logoff is in" & _
            "itiated will be lost)"
        Me.cbAutomaticLogoff.UseVisualStyleBackColor = False
        Me.cbAutomaticLogoff.ZCheckedColor = Melralin.Solutions.swWindowControls.GlobalColors.Red
        Me.cbAutomaticLogoff.ZColumnName = "enable_automatic_logoff"
        Me.cbAutomaticLogoff.ZControlId = 0
        Me.cbAutomaticLogoff.ZDatabaseValue = Nothing
        Me.cbAutomaticLogoff.ZIsKey = False
        Me.cbAutomaticLogoff.ZSaveValue = "Y"
        Me.cbAutomaticLogoff.ZTableName = Nothing
        '
        'SwLabel52
        '
        Me.SwLabel52.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel52.Location = New System.Drawing.Point(40, 153)
        Me.SwLabel52.Name = "SwLabel52"
        Me.SwLabel52.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel52.TabIndex = 7
        Me.SwLabel52.Text = "Send User Name:"
        Me.SwLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel52.ZControlId = 0
        '
        'SwTextBox13
        '
        Me.SwTextBox13.EnableSpellChecking = False
        Me.SwTextBox13.Location = New System.Drawing.Point(192, 153)
        Me.SwTextBox13.MaxLength = 50
        Me.SwTextBox13.Name = "SwTextBox13"
        Me.SwTextBox13.Size = New System.Drawing.Size(296, 24)
        Me.SwTextBox13.TabIndex = 5
        Me.SwTextBox13.Z_Val_FieldReference = Nothing
        Me.SwTextBox13.Z_Val_MaskEdit = ""
        Me.SwTextBox13.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox13.Z_Val_Required = False
        Me.SwTextBox13.Z_Val_ShowErrorIcon = False
        Me.SwTextBox13.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox13.Z_Val_ValidText = ""
        Me.SwTextBox13.ZColumnName = "mail_username"
        Me.SwTextBox13.ZControlId = 0
        Me.SwTextBox13.ZDataType = ""
        Me.SwTextBox13.ZIsKey = False
        Me.SwTextBox13.ZNotesMiscKey = False
        Me.SwTextBox13.ZScreenPartId = 0
        Me.SwTextBox13.ZTableName = Nothing
        '
        'SwCheckBox58
        '
        Me.SwCheckBox58.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox58.Location = New System.Drawing.Point(192, 218)
        Me.SwCheckBox58.Name = "SwCheckBox58"
        Me.SwCheckBox58.Size = New System.Drawing.Size(120, 24)
        Me.SwCheckBox58.TabIndex = 9
        Me.SwCheckBox58.Text = "Authenticate"
        Me.SwCheckBox58.UseVisualStyleBackColor = False
        Me.SwCheckBox58.ZCheckedColor = Melralin.Solutions.swWindowControls.GlobalColors.Red
        Me.SwCheckBox58.ZColumnName = "mail_authenticate"
        Me.SwCheckBox58.ZControlId = 0
        Me.SwCheckBox58.ZDatabaseValue = Nothing
        Me.SwCheckBox58.ZIsKey = False
        Me.SwCheckBox58.ZSaveValue = "Y"
        Me.SwCheckBox58.ZTableName = Nothing
        '
        'SwPanel11
        '
        Me.SwPanel11.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel11.Controls.Add(Me.SwRadioButton25)
        Me.SwPanel11.Controls.Add(Me.SwRadioButton23)
        Me.SwPanel11.Controls.Add(Me.SwRadioButton24)
    End Sub

End Class
