Partial Public Class SystemDefaults
	Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
       ' 
       ' SwRadioButton15
       ' 
       SwRadioButton15.ZDatabaseValue = Nothing
       SwRadioButton15.ZFamily = 1
       SwRadioButton15.ZIsKey = False
       SwRadioButton15.ZSaveValue = "Area"
       SwRadioButton15.ZTableName = Nothing
       '
       'SwRadioButton16
       '
       Me.SwRadioButton16.BackColor = System.Drawing.Color.Transparent
       Me.SwRadioButton16.Location = New System.Drawing.Point(0, 24)
       Me.SwRadioButton16.Name = "SwRadioButton16"
       Me.SwRadioButton16.Size = New System.Drawing.Size(432, 24)
       Me.SwRadioButton16.TabIndex = 1
       Me.SwRadioButton16.Text = "Treatment Type (Adjustments, Adjunctive, Rehab) and area"
       Me.SwRadioButton16.UseVisualStyleBackColor = False
       SwRadioButton16.ZCheckedColor = 0
       SwRadioButton16.ZColumnName = "treatment_sort_order"
       SwRadioButton16.ZControlId = 0
       SwRadioButton16.ZDatabaseValue = Nothing
       SwRadioButton16.ZFamily = 0
       SwRadioButton16.ZIsKey = False
       SwRadioButton16.ZSaveValue = "Type"
       SwRadioButton16.ZTableName = Nothing
       '
       'SwLabel42
       '
       Me.SwLabel42.BackColor = System.Drawing.Color.Transparent
       Me.SwLabel42.Location = New System.Drawing.Point(8, 424)
       Me.SwLabel42.Name = "SwLabel42"
       Me.SwLabel42.Size = New System.Drawing.Size(416, 24)
       Me.SwLabel42.TabIndex = 84
       Me.SwLabel42.Text = "Order Treatments on Travel Card && Today's Treatments by:"
       Me.SwLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       Me.SwLabel42.ZControlId = 0
       '
       'SwCheckBox45
       '
       Me.SwCheckBox45.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox45.Location = New System.Drawing.Point(8, 376)
       Me.SwCheckBox45.Name = "SwCheckBox45"
       Me.SwCheckBox45.Size = New System.Drawing.Size(440, 24)
       Me.SwCheckBox45.TabIndex = 83
       Me.SwCheckBox45.Text = "Auto check out patients when Note is indicated as Complete"
       Me.SwCheckBox45.UseVisualStyleBackColor = False
       SwCheckBox45.ZCheckedColor = 0
       SwCheckBox45.ZColumnName = "auto_check_out"
       SwCheckBox45.ZControlId = 0
       SwCheckBox45.ZDatabaseValue = Nothing
       SwCheckBox45.ZIsKey = False
       SwCheckBox45.ZSaveValue = "Y"
       SwCheckBox45.ZTableName = Nothing
       '
       'SwCheckBox44
       '
       Me.SwCheckBox44.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox44.Location = New System.Drawing.Point(8, 352)
       Me.SwCheckBox44.Name = "SwCheckBox44"
       Me.SwCheckBox44.Size = New System.Drawing.Size(480, 24)
       Me.SwCheckBox44.TabIndex = 82
       Me.SwCheckBox44.Text = "Display My Notes instead of image drawing on Patient Travel Card"
       Me.SwCheckBox44.UseVisualStyleBackColor = False
       SwCheckBox44.ZCheckedColor = 0
       SwCheckBox44.ZColumnName = "display_notes_instead_of_image"
       SwCheckBox44.ZControlId = 0
       SwCheckBox44.ZDatabaseValue = Nothing
       SwCheckBox44.ZIsKey = False
       SwCheckBox44.ZSaveValue = "Y"
       SwCheckBox44.ZTableName = Nothing
       '
       'SwCheckBox43
       '
       Me.SwCheckBox43.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox43.Location = New System.Drawing.Point(8, 328)
       Me.SwCheckBox43.Name = "SwCheckBox43"
       Me.SwCheckBox43.Size = New System.Drawing.Size(384, 24)
       Me.SwCheckBox43.TabIndex = 81
       Me.SwCheckBox43.Text = "Display subluxations on Patient Travel Card"
       Me.SwCheckBox43.UseVisualStyleBackColor = False
       SwCheckBox43.ZCheckedColor = 0
       SwCheckBox43.ZColumnName = "display_sublux_on_summary"
       SwCheckBox43.ZControlId = 0
       SwCheckBox43.ZDatabaseValue = Nothing
       SwCheckBox43.ZIsKey = False
       SwCheckBox43.ZSaveValue = "Y"
       SwCheckBox43.ZTableName = Nothing
       '
       'SwCheckBox17
       '
       Me.SwCheckBox17.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox17.Location = New System.Drawing.Point(8, 280)
       Me.SwCheckBox17.Name = "SwCheckBox17"
       Me.SwCheckBox17.Size = New System.Drawing.Size(352, 24)
       Me.SwCheckBox17.TabIndex = 13
       Me.SwCheckBox17.Text = "Save ""Medical Assist"" into Medical Closing field"
       Me.SwCheckBox17.UseVisualStyleBackColor = False
       SwCheckBox17.ZCheckedColor = 0
       SwCheckBox17.ZColumnName = "medical_assist_into_closing"
       SwCheckBox17.ZControlId = 0
       SwCheckBox17.ZDatabaseValue = Nothing
       SwCheckBox17.ZIsKey = False
       SwCheckBox17.ZSaveValue = "CAN"
       SwCheckBox17.ZTableName = Nothing
       '
       'SwCheckBox15
       '
       Me.SwCheckBox15.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox15.Location = New System.Drawing.Point(8, 304)
       Me.SwCheckBox15.Name = "SwCheckBox15"
       Me.SwCheckBox15.Size = New System.Drawing.Size(216, 24)
       Me.SwCheckBox15.TabIndex = 14
       Me.SwCheckBox15.Text = "Enable Canadian Settings"
       Me.SwCheckBox15.UseVisualStyleBackColor = False
       SwCheckBox15.ZCheckedColor = 0
       SwCheckBox15.ZColumnName = "enable_canadian_settings"
       SwCheckBox15.ZControlId = 0
       SwCheckBox15.ZDatabaseValue = Nothing
       SwCheckBox15.ZIsKey = False
       SwCheckBox15.ZSaveValue = "CAN"
       SwCheckBox15.ZTableName = Nothing
       '
       'SwLabel19
       '
       Me.SwLabel19.BackColor = System.Drawing.Color.Transparent
       Me.SwLabel19.Location = New System.Drawing.Point(8, 208)
       Me.SwLabel19.Name = "SwLabel19"
       Me.SwLabel19.Size = New System.Drawing.Size(480, 37)
       Me.SwLabel19.TabIndex = 11
       Me.SwLabel19.Text = "Check the box below if you wish to display selected images instead of the Contra " & _
           "Indications on the Patient Travel Card"
       Me.SwLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       Me.SwLabel19.ZControlId = 0
       '
       'SwCheckBox14
       '
       Me.SwCheckBox14.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox14.Location = New System.Drawing.Point(120, 248)
       Me.SwCheckBox14.Name = "SwCheckBox14"
       Me.SwCheckBox14.Size = New System.Drawing.Size(384, 24)
       Me.SwCheckBox14.TabIndex = 12
       Me.SwCheckBox14.Text = "Display Images instead of the Contra Indications"
       Me.SwCheckBox14.UseVisualStyleBackColor = False
       SwCheckBox14.ZCheckedColor = 0
       SwCheckBox14.ZColumnName = "display_images_on_summary"
       SwCheckBox14.ZControlId = 0
       SwCheckBox14.ZDatabaseValue = Nothing
       SwCheckBox14.ZIsKey = False
       SwCheckBox14.ZSaveValue = "Y"
       SwCheckBox14.ZTableName = Nothing
       '
       'SwLabel17
       '
       Me.SwLabel17.BackColor = System.Drawing.Color.Transparent
       Me.SwLabel17.Location = New System.Drawing.Point(8, 176)
       Me.SwLabel17.Name = "SwLabel17"
       Me.SwLabel17.Size = New System.Drawing.Size(112, 24)
       Me.SwLabel17.TabIndex = 10
       Me.SwLabel17.Text = "ROM Default:"
       Me.SwLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       Me.SwLabel17.ZControlId = 0
       '
       'SwPanel3
       '
       Me.SwPanel3.BackColor = System.Drawing.Color.Transparent
       Me.SwPanel3.Controls.Add(Me.rbInclinometer)
       Me.SwPanel3.Controls.Add(Me.rbVisual)
       Me.SwPanel3.Location = New System.Drawing.Point(120, 176)
       Me.SwPanel3.Name = "SwPanel3"
       Me.SwPanel3.Size = New System.Drawing.Size(216, 24)
       Me.SwPanel3.TabIndex = 80
       Me.SwPanel3.ZColumnName = ""
       Me.SwPanel3.ZPanelType = 1
       '
       'rbInclinometer
       '
       Me.rbInclinometer.BackColor = System.Drawing.Color.Transparent
       Me.rbInclinometer.Location = New System.Drawing.Point(0, 0)
       Me.rbInclinometer.Name = "rbInclinometer"
       Me.rbInclinometer.Size = New System.Drawing.Size(112, 24)
       Me.rbInclinometer.TabIndex = 0
       Me.rbInclinometer.Text = "Inclinometer"
       Me.rbInclinometer.UseVisualStyleBackColor = False
       rbInclinometer.ZCheckedColor = 0
       rbInclinometer.ZColumnName = "rom_type_default"
       rbInclinometer.ZControlId = 0
       rbInclinometer.ZDatabaseValue = Nothing
       rbInclinometer.ZFamily = 1
       rbInclinometer.ZIsKey = False
       rbInclinometer.ZSaveValue = ""
       rbInclinometer.ZTableName = Nothing
       '
       'rbVisual
       '
       Me.rbVisual.BackColor = System.Drawing.Color.Transparent
       Me.rbVisual.Location = New System.Drawing.Point(112, 0)
       Me.rbVisual.Name = "rbVisual"
       Me.rbVisual.Size = New System.Drawing.Size(104, 24)
       Me.rbVisual.TabIndex = 1
       Me.rbVisual.Text = "Visual"
       Me.rbVisual.UseVisualStyleBackColor = False
       rbVisual.ZCheckedColor = 0
       rbVisual.ZColumnName = "rom_type_default"
       rbVisual.ZControlId = 0
       rbVisual.ZDatabaseValue = Nothing
       rbVisual.ZFamily = 0
       rbVisual.ZIsKey = False
       rbVisual.ZSaveValue = ""
       rbVisual.ZTableName = Nothing
       '
       'cmbRehabDefault
       '
       Me.cmbRehabDefault.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
       Me.cmbRehabDefault.Location = New System.Drawing.Point(184, 72)
       Me.cmbRehabDefault.Name = "cmbRehabDefault"
       Me.cmbRehabDefault.Size = New System.Drawing.Size(352, 26)
       Me.cmbRehabDefault.TabIndex = 5
       cmbRehabDefault.ZColumnName = "rehab_treatment_id"
       cmbRehabDefault.ZComboBoxId = 9
       cmbRehabDefault.ZControlId = 0
       cmbRehabDefault.ZDataType = "Number"
       cmbRehabDefault.ZIsKey = False
       cmbRehabDefault.ZTableName = Nothing
       '
       'SwLabel16
       '
       Me.SwLabel16.BackColor = System.Drawing.Color.Transparent
       Me.SwLabel16.Location = New System.Drawing.Point(8, 72)
       Me.SwLabel16.Name = "SwLabel16"
       Me.SwLabel16.Size = New System.Drawing.Size(112, 24)
       Me.SwLabel16.TabIndex = 4
       Me.SwLabel16.Text = "Rehab Default:"
       Me.SwLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       Me.SwLabel16.ZControlId = 0
       '
       'cmbAdjunctiveDefault
       '
       Me.cmbAdjunctiveDefault.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
       Me.cmbAdjunctiveDefault.Location = New System.Drawing.Point(184, 40)
       Me.cmbAdjunctiveDefault.Name = "cmbAdjunctiveDefault"
       Me.cmbAdjunctiveDefault.Size = New System.Drawing.Size(352, 26)
       Me.cmbAdjunctiveDefault.TabIndex = 3
       cmbAdjunctiveDefault.ZColumnName = "adjunctive_treatment_id"
       cmbAdjunctiveDefault.ZComboBoxId = 9
       cmbAdjunctiveDefault.ZControlId = 0
       cmbAdjunctiveDefault.ZDataType = "Number"
       cmbAdjunctiveDefault.ZIsKey = False
       cmbAdjunctiveDefault.ZTableName = Nothing
       '
       'SwLabel15
       '
       Me.SwLabel15.BackColor = System.Drawing.Color.Transparent
       Me.SwLabel15.Location = New System.Drawing.Point(8, 40)
       Me.SwLabel15.Name = "SwLabel15"
       Me.SwLabel15.Size = New System.Drawing.Size(136, 24)
       Me.SwLabel15.TabIndex = 2
       Me.SwLabel15.Text = "Adjunctive Default:"
       Me.SwLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       Me.SwLabel15.ZControlId = 0
       '
       'cmbAdjustmentDefault
       '
       Me.cmbAdjustmentDefault.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
       Me.cmbAdjustmentDefault.Location = New System.Drawing.Point(184, 8)
       Me.cmbAdjustmentDefault.Name = "cmbAdjustmentDefault"
       Me.cmbAdjustmentDefault.Size = New System.Drawing.Size(352, 26)
       Me.cmbAdjustmentDefault.TabIndex = 1
       cmbAdjustmentDefault.ZColumnName = "adjustment_treatment_id"
       cmbAdjustmentDefault.ZComboBoxId = 9
       cmbAdjustmentDefault.ZControlId = 0
       cmbAdjustmentDefault.ZDataType = "Number"
       cmbAdjustmentDefault.ZIsKey = False
       cmbAdjustmentDefault.ZTableName = Nothing
       '
       'SwLabel14
       '
       Me.SwLabel14.BackColor = System.Drawing.Color.Transparent
       Me.SwLabel14.Location = New System.Drawing.Point(8, 8)
       Me.SwLabel14.Name = "SwLabel14"
       Me.SwLabel14.Size = New System.Drawing.Size(144, 24)
       Me.SwLabel14.TabIndex = 0
       Me.SwLabel14.Text = "Adjustment Default:"
       Me.SwLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       Me.SwLabel14.ZControlId = 0
       '
       'cmbExternalExamWorkflow
       '
       Me.cmbExternalExamWorkflow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
       Me.cmbExternalExamWorkflow.Location = New System.Drawing.Point(184, 104)
       Me.cmbExternalExamWorkflow.Name = "cmbExternalExamWorkflow"
       Me.cmbExternalExamWorkflow.Size = New System.Drawing.Size(352, 26)
       Me.cmbExternalExamWorkflow.TabIndex = 7
       cmbExternalExamWorkflow.ZColumnName = "external_exam_wf_id"
       cmbExternalExamWorkflow.ZComboBoxId = 9
       cmbExternalExamWorkflow.ZControlId = 0
       cmbExternalExamWorkflow.ZDataType = "Number"
       cmbExternalExamWorkflow.ZIsKey = False
       cmbExternalExamWorkflow.ZTableName = Nothing
       '
       'SwLabel13
       '
       Me.SwLabel13.BackColor = System.Drawing.Color.Transparent
       Me.SwLabel13.Location = New System.Drawing.Point(8, 104)
       Me.SwLabel13.Name = "SwLabel13"
       Me.SwLabel13.Size = New System.Drawing.Size(176, 24)
       Me.SwLabel13.TabIndex = 6
       Me.SwLabel13.Text = "Default Exam Workflow:"
       Me.SwLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       Me.SwLabel13.ZControlId = 0
       '
       'cmbExternalSoapWorkflow
       '
       Me.cmbExternalSoapWorkflow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
       Me.cmbExternalSoapWorkflow.Location = New System.Drawing.Point(184, 136)
       Me.cmbExternalSoapWorkflow.Name = "cmbExternalSoapWorkflow"
       Me.cmbExternalSoapWorkflow.Size = New System.Drawing.Size(352, 26)
       Me.cmbExternalSoapWorkflow.TabIndex = 9
       cmbExternalSoapWorkflow.ZColumnName = "external_soap_wf_id"
       cmbExternalSoapWorkflow.ZComboBoxId = 9
       cmbExternalSoapWorkflow.ZControlId = 0
       cmbExternalSoapWorkflow.ZDataType = "Number"
       cmbExternalSoapWorkflow.ZIsKey = False
       cmbExternalSoapWorkflow.ZTableName = Nothing
       '
       'SwLabel12
       '
       Me.SwLabel12.BackColor = System.Drawing.Color.Transparent
       Me.SwLabel12.Location = New System.Drawing.Point(8, 136)
       Me.SwLabel12.Name = "SwLabel12"
       Me.SwLabel12.Size = New System.Drawing.Size(176, 24)
       Me.SwLabel12.TabIndex = 8
       Me.SwLabel12.Text = "Default SOAP Workflow:"
       Me.SwLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       Me.SwLabel12.ZControlId = 0
       '
       'tpGlobal3
       '
       Me.tpGlobal3.Controls.Add(Me.SwCheckBox151)
       Me.tpGlobal3.Controls.Add(Me.SwCheckBox149)
       Me.tpGlobal3.Controls.Add(Me.SwTextBox22)
       Me.tpGlobal3.Controls.Add(Me.SwLabel88)
       Me.tpGlobal3.Controls.Add(Me.SwCheckBox142)
       Me.tpGlobal3.Controls.Add(Me.SwCheckBox138)
       Me.tpGlobal3.Controls.Add(Me.SwCheckBox87)
       Me.tpGlobal3.Controls.Add(Me.SwCheckBox59)
       Me.tpGlobal3.Controls.Add(Me.SwPanel9)
       Me.tpGlobal3.Controls.Add(Me.SwLabel43)
       Me.tpGlobal3.Controls.Add(Me.SwPanel7)
       Me.tpGlobal3.Controls.Add(Me.SwLabel39)
       Me.tpGlobal3.Controls.Add(Me.SwCheckBox31)
       Me.tpGlobal3.Controls.Add(Me.SwCheckBox30)
       Me.tpGlobal3.Controls.Add(Me.SwCheckBox29)
       Me.tpGlobal3.Controls.Add(Me.SwCheckBox28)
       Me.tpGlobal3.Controls.Add(Me.SwCheckBox27)
       Me.tpGlobal3.Controls.Add(Me.SwPanel5)
       Me.tpGlobal3.Controls.Add(Me.SwLabel28)
       Me.tpGlobal3.Controls.Add(Me.cmbDefaultDiagnosisCategory)
       Me.tpGlobal3.Controls.Add(Me.SwLabel26)
       Me.tpGlobal3.Controls.Add(Me.cmbDefaultChargesCategory)
       Me.tpGlobal3.Controls.Add(Me.SwLabel27)
       Me.tpGlobal3.Controls.Add(Me.SwCheckBox25)
       Me.tpGlobal3.Controls.Add(Me.SwCheckBox24)
       Me.tpGlobal3.Controls.Add(Me.SwPanel4)
       Me.tpGlobal3.Controls.Add(Me.SwLabel24)
       Me.tpGlobal3.Controls.Add(Me.pnlSortForCheckedIn)
       Me.tpGlobal3.Controls.Add(Me.pnlIncompleteNotes)
       Me.tpGlobal3.Controls.Add(Me.SwLabel23)
       Me.tpGlobal3.Controls.Add(Me.SwLabel22)
       Me.tpGlobal3.Location = New System.Drawing.Point(4, 27)
       Me.tpGlobal3.Name = "tpGlobal3"
       Me.tpGlobal3.Size = New System.Drawing.Size(874, 577)
       Me.tpGlobal3.TabIndex = 5
       Me.tpGlobal3.Text = "Global 3"
       '
       'SwCheckBox151
       '
       Me.SwCheckBox151.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox151.Location = New System.Drawing.Point(528, 3)
       Me.SwCheckBox151.Name = "SwCheckBox151"
       Me.SwCheckBox151.Size = New System.Drawing.Size(309, 24)
       Me.SwCheckBox151.TabIndex = 87
       Me.SwCheckBox151.Text = "Show Date Of Birth instead of Room No"
       Me.SwCheckBox151.UseVisualStyleBackColor = False
       SwCheckBox151.ZCheckedColor = 0
       SwCheckBox151.ZColumnName = "show_dob_instead_room_no"
       SwCheckBox151.ZControlId = 0
       SwCheckBox151.ZDatabaseValue = Nothing
       SwCheckBox151.ZIsKey = False
       SwCheckBox151.ZSaveValue = "Y"
       SwCheckBox151.ZTableName = Nothing
       '
       'SwCheckBox149
       '
       Me.SwCheckBox149.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox149.Location = New System.Drawing.Point(552, 152)
       Me.SwCheckBox149.Name = "SwCheckBox149"
       Me.SwCheckBox149.Size = New System.Drawing.Size(304, 24)
       Me.SwCheckBox149.TabIndex = 86
       Me.SwCheckBox149.Text = " Incomplete notes maintain Visit Type"
       Me.SwCheckBox149.UseVisualStyleBackColor = False
       SwCheckBox149.ZCheckedColor = 0
       SwCheckBox149.ZColumnName = "incomplete_maintain_visit_type"
       SwCheckBox149.ZControlId = 0
       SwCheckBox149.ZDatabaseValue = Nothing
       SwCheckBox149.ZIsKey = False
       SwCheckBox149.ZSaveValue = "Y"
       SwCheckBox149.ZTableName = Nothing
       '
       'SwTextBox22
       '
       Me.SwTextBox22.EnableSpellChecking = False
       Me.SwTextBox22.Location = New System.Drawing.Point(804, 182)
       Me.SwTextBox22.MaxLength = 4
       Me.SwTextBox22.Name = "SwTextBox22"
       Me.SwTextBox22.Size = New System.Drawing.Size(52, 24)
       Me.SwTextBox22.TabIndex = 83
       SwTextBox22.Z_Val_FieldReference = Nothing
       SwTextBox22.Z_Val_MaskEdit = ""
       SwTextBox22.Z_Val_RegExPattern = CType(0, Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes)
       SwTextBox22.Z_Val_Required = False
       SwTextBox22.Z_Val_ShowErrorIcon = False
       SwTextBox22.Z_Val_ValidationMode = CType(0, Melralin.Solutions.swWindowControls.swTextBox.ValidationModes)
       SwTextBox22.Z_Val_ValidText = ""
       SwTextBox22.ZColumnName = "incomplete_note_days"
       SwTextBox22.ZControlId = 0
       SwTextBox22.ZDataType = "Number"
       SwTextBox22.ZIsKey = False
       SwTextBox22.ZNotesMiscKey = False
       SwTextBox22.ZScreenPartId = 0
       SwTextBox22.ZTableName = Nothing
       '
       'SwLabel88
       '
       Me.SwLabel88.BackColor = System.Drawing.Color.Transparent
       Me.SwLabel88.Location = New System.Drawing.Point(683, 181)
       Me.SwLabel88.Name = "SwLabel88"
       Me.SwLabel88.Size = New System.Drawing.Size(131, 24)
       Me.SwLabel88.TabIndex = 84
       Me.SwLabel88.Text = "Incomplete Days:"
       Me.SwLabel88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       Me.SwLabel88.ZControlId = 0
       '
       'SwCheckBox142
       '
       Me.SwCheckBox142.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox142.Location = New System.Drawing.Point(352, 182)
       Me.SwCheckBox142.Name = "SwCheckBox142"
       Me.SwCheckBox142.Size = New System.Drawing.Size(304, 24)
       Me.SwCheckBox142.TabIndex = 82
       Me.SwCheckBox142.Text = " Incomplete notes by Checked-In provider"
       Me.SwCheckBox142.UseVisualStyleBackColor = False
       SwCheckBox142.ZCheckedColor = 0
       SwCheckBox142.ZColumnName = "incomplete_by_checkedin_provider"
       SwCheckBox142.ZControlId = 0
       SwCheckBox142.ZDatabaseValue = Nothing
       SwCheckBox142.ZIsKey = False
       SwCheckBox142.ZSaveValue = "Y"
       SwCheckBox142.ZTableName = Nothing
       '
       'SwCheckBox138
       '
       Me.SwCheckBox138.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox138.Location = New System.Drawing.Point(514, 416)
       Me.SwCheckBox138.Name = "SwCheckBox138"
       Me.SwCheckBox138.Size = New System.Drawing.Size(281, 24)
       Me.SwCheckBox138.TabIndex = 81
       Me.SwCheckBox138.Text = "Sort Exam/SOAP type by Sequence"
       Me.SwCheckBox138.UseVisualStyleBackColor = False
       SwCheckBox138.ZCheckedColor = 0
       SwCheckBox138.ZColumnName = "sort_visit_types"
       SwCheckBox138.ZControlId = 0
       SwCheckBox138.ZDatabaseValue = Nothing
       SwCheckBox138.ZIsKey = False
       SwCheckBox138.ZSaveValue = "Y"
       SwCheckBox138.ZTableName = Nothing
       '
       'SwCheckBox87
       '
       Me.SwCheckBox87.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox87.Location = New System.Drawing.Point(32, 362)
       Me.SwCheckBox87.Name = "SwCheckBox87"
       Me.SwCheckBox87.Size = New System.Drawing.Size(824, 24)
       Me.SwCheckBox87.TabIndex = 80
       Me.SwCheckBox87.Text = "Allow scenarios to overlay existing visit (only patient complaint information is " & _
           "saved)"
       Me.SwCheckBox87.UseVisualStyleBackColor = False
       SwCheckBox87.ZCheckedColor = 0
       SwCheckBox87.ZColumnName = "allow_scenario_overlay"
       SwCheckBox87.ZControlId = 0
       SwCheckBox87.ZDatabaseValue = Nothing
       SwCheckBox87.ZIsKey = False
       SwCheckBox87.ZSaveValue = "Y"
       SwCheckBox87.ZTableName = Nothing
       '
       'SwCheckBox59
       '
       Me.SwCheckBox59.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox59.Location = New System.Drawing.Point(8, 440)
       Me.SwCheckBox59.Name = "SwCheckBox59"
       Me.SwCheckBox59.Size = New System.Drawing.Size(584, 24)
       Me.SwCheckBox59.TabIndex = 79
       Me.SwCheckBox59.Text = "Ask SOAP type when SOAP button is clicked on Patient Travel Card"
       Me.SwCheckBox59.UseVisualStyleBackColor = False
       SwCheckBox59.ZCheckedColor = 0
       SwCheckBox59.ZColumnName = "ask_soap_type"
       SwCheckBox59.ZControlId = 0
       SwCheckBox59.ZDatabaseValue = Nothing
       SwCheckBox59.ZIsKey = False
       SwCheckBox59.ZSaveValue = "Y"
       SwCheckBox59.ZTableName = Nothing
       '
       'SwPanel9
       '
       Me.SwPanel9.BackColor = System.Drawing.Color.Transparent
       Me.SwPanel9.Controls.Add(Me.SwCheckBox49)
       Me.SwPanel9.Controls.Add(Me.SwRadioButton17)
       Me.SwPanel9.Controls.Add(Me.SwRadioButton18)
       Me.SwPanel9.Controls.Add(Me.SwRadioButton19)
       Me.SwPanel9.Location = New System.Drawing.Point(256, 56)
       Me.SwPanel9.Name = "SwPanel9"
       Me.SwPanel9.Size = New System.Drawing.Size(424, 56)
       Me.SwPanel9.TabIndex = 78
       Me.SwPanel9.ZColumnName = ""
       Me.SwPanel9.ZPanelType = 1
       '
       'SwCheckBox49
       '
       Me.SwCheckBox49.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox49.Location = New System.Drawing.Point(8, 32)
       Me.SwCheckBox49.Name = "SwCheckBox49"
       Me.SwCheckBox49.Size = New System.Drawing.Size(344, 24)
       Me.SwCheckBox49.TabIndex = 64
       Me.SwCheckBox49.Text = "Incomplete Notes should follow this rule also"
       Me.SwCheckBox49.UseVisualStyleBackColor = False
       SwCheckBox49.ZCheckedColor = 0
       SwCheckBox49.ZColumnName = "current_patients_name_display_rule_inc"
       SwCheckBox49.ZControlId = 0
       SwCheckBox49.ZDatabaseValue = Nothing
       SwCheckBox49.ZIsKey = False
       SwCheckBox49.ZSaveValue = "Y"
       SwCheckBox49.ZTableName = Nothing
       '
       'SwRadioButton17
       '
       Me.SwRadioButton17.BackColor = System.Drawing.Color.Transparent
       Me.SwRadioButton17.Location = New System.Drawing.Point(272, 8)
       Me.SwRadioButton17.Name = "SwRadioButton17"
       Me.SwRadioButton17.Size = New System.Drawing.Size(160, 24)
       Me.SwRadioButton17.TabIndex = 18
       Me.SwRadioButton17.Text = "Initial && Last"
       Me.SwRadioButton17.UseVisualStyleBackColor = False
       SwRadioButton17.ZCheckedColor = 0
       SwRadioButton17.ZColumnName = "current_patients_name_display_rule"
       SwRadioButton17.ZControlId = 0
       SwRadioButton17.ZDatabaseValue = ""
       SwRadioButton17.ZFamily = 0
       SwRadioButton17.ZIsKey = False
       SwRadioButton17.ZSaveValue = "IL"
       SwRadioButton17.ZTableName = Nothing
       '
       'SwRadioButton18
       '
       Me.SwRadioButton18.BackColor = System.Drawing.Color.Transparent
       Me.SwRadioButton18.Location = New System.Drawing.Point(128, 8)
       Me.SwRadioButton18.Name = "SwRadioButton18"
       Me.SwRadioButton18.Size = New System.Drawing.Size(136, 24)
       Me.SwRadioButton18.TabIndex = 17
       Me.SwRadioButton18.Text = "First && Initial"
       Me.SwRadioButton18.UseVisualStyleBackColor = False
       SwRadioButton18.ZCheckedColor = 0
       SwRadioButton18.ZColumnName = "current_patients_name_display_rule"
       SwRadioButton18.ZControlId = 0
       SwRadioButton18.ZDatabaseValue = ""
       SwRadioButton18.ZFamily = 0
       SwRadioButton18.ZIsKey = False
       SwRadioButton18.ZSaveValue = "FI"
       SwRadioButton18.ZTableName = Nothing
       '
       'SwRadioButton19
       '
       Me.SwRadioButton19.BackColor = System.Drawing.Color.Transparent
       Me.SwRadioButton19.Location = New System.Drawing.Point(8, 8)
       Me.SwRadioButton19.Name = "SwRadioButton19"
       Me.SwRadioButton19.Size = New System.Drawing.Size(120, 24)
       Me.SwRadioButton19.TabIndex = 16
       Me.SwRadioButton19.Text = "Full Name"
       Me.SwRadioButton19.UseVisualStyleBackColor = False
       SwRadioButton19.ZCheckedColor = 0
       SwRadioButton19.ZColumnName = "current_patients_name_display_rule"
       SwRadioButton19.ZControlId = 0
       SwRadioButton19.ZDatabaseValue = ""
       SwRadioButton19.ZFamily = 1
       SwRadioButton19.ZIsKey = False
       SwRadioButton19.ZSaveValue = "FN"
       SwRadioButton19.ZTableName = Nothing
       '
       'SwLabel43
       '
       Me.SwLabel43.BackColor = System.Drawing.Color.Transparent
       Me.SwLabel43.Location = New System.Drawing.Point(8, 64)
       Me.SwLabel43.Name = "SwLabel43"
       Me.SwLabel43.Size = New System.Drawing.Size(264, 24)
       Me.SwLabel43.TabIndex = 77
       Me.SwLabel43.Text = "Current Patients Name Display:"
       Me.SwLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       Me.SwLabel43.ZControlId = 0
       '
       'SwPanel7
       '
       Me.SwPanel7.BackColor = System.Drawing.Color.Transparent
       Me.SwPanel7.Controls.Add(Me.SwRadioButton12)
       Me.SwPanel7.Controls.Add(Me.SwRadioButton13)
       Me.SwPanel7.Controls.Add(Me.SwRadioButton14)
       Me.SwPanel7.Location = New System.Drawing.Point(72, 493)
       Me.SwPanel7.Name = "SwPanel7"
       Me.SwPanel7.Size = New System.Drawing.Size(496, 80)
       Me.SwPanel7.TabIndex = 76
       Me.SwPanel7.ZColumnName = ""
       Me.SwPanel7.ZPanelType = 1
       '
       'SwRadioButton12
       '
       Me.SwRadioButton12.BackColor = System.Drawing.Color.Transparent
       Me.SwRadioButton12.Location = New System.Drawing.Point(8, 56)
       Me.SwRadioButton12.Name = "SwRadioButton12"
       Me.SwRadioButton12.Size = New System.Drawing.Size(136, 24)
       Me.SwRadioButton12.TabIndex = 18
       Me.SwRadioButton12.Text = "Do Nothing"
       Me.SwRadioButton12.UseVisualStyleBackColor = False
       SwRadioButton12.ZCheckedColor = 0
       SwRadioButton12.ZColumnName = "nick_name_rule"
       SwRadioButton12.ZControlId = 0
       SwRadioButton12.ZDatabaseValue = Nothing
       SwRadioButton12.ZFamily = 0
       SwRadioButton12.ZIsKey = False
       SwRadioButton12.ZSaveValue = "Nothing"
       SwRadioButton12.ZTableName = Nothing
       '
       'SwRadioButton13
       '
       Me.SwRadioButton13.BackColor = System.Drawing.Color.Transparent
       Me.SwRadioButton13.Location = New System.Drawing.Point(8, 32)
       Me.SwRadioButton13.Name = "SwRadioButton13"
       Me.SwRadioButton13.Size = New System.Drawing.Size(464, 24)
       Me.SwRadioButton13.TabIndex = 17
       Me.SwRadioButton13.Text = "Combine Nick Name into patient name (does not affect reports)"
       Me.SwRadioButton13.UseVisualStyleBackColor = False
       SwRadioButton13.ZCheckedColor = 0
       SwRadioButton13.ZColumnName = "nick_name_rule"
       SwRadioButton13.ZControlId = 0
       SwRadioButton13.ZDatabaseValue = Nothing
       SwRadioButton13.ZFamily = 0
       SwRadioButton13.ZIsKey = False
       SwRadioButton13.ZSaveValue = "Combine"
       SwRadioButton13.ZTableName = Nothing
       '
       'SwRadioButton14
       '
       Me.SwRadioButton14.BackColor = System.Drawing.Color.Transparent
       Me.SwRadioButton14.Location = New System.Drawing.Point(8, 8)
       Me.SwRadioButton14.Name = "SwRadioButton14"
       Me.SwRadioButton14.Size = New System.Drawing.Size(464, 24)
       Me.SwRadioButton14.TabIndex = 16
       Me.SwRadioButton14.Text = "Replace First Name with Nick Name (does not affect reports)"
       Me.SwRadioButton14.UseVisualStyleBackColor = False
       SwRadioButton14.ZCheckedColor = 0
       SwRadioButton14.ZColumnName = "nick_name_rule"
       SwRadioButton14.ZControlId = 0
       SwRadioButton14.ZDatabaseValue = Nothing
       SwRadioButton14.ZFamily = 1
       SwRadioButton14.ZIsKey = False
       SwRadioButton14.ZSaveValue = "Replace"
       SwRadioButton14.ZTableName = Nothing
       '
       'SwLabel39
       '
       Me.SwLabel39.BackColor = System.Drawing.Color.Transparent
       Me.SwLabel39.Location = New System.Drawing.Point(8, 471)
       Me.SwLabel39.Name = "SwLabel39"
       Me.SwLabel39.Size = New System.Drawing.Size(584, 24)
       Me.SwLabel39.TabIndex = 75
       Me.SwLabel39.Text = "Nick Name Rule - how to display the patient name if they have a nick name:"
       Me.SwLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       Me.SwLabel39.ZControlId = 0
       '
       'SwCheckBox31
       '
       Me.SwCheckBox31.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox31.Location = New System.Drawing.Point(8, 416)
       Me.SwCheckBox31.Name = "SwCheckBox31"
       Me.SwCheckBox31.Size = New System.Drawing.Size(480, 24)
       Me.SwCheckBox31.TabIndex = 74
       Me.SwCheckBox31.Text = "Ask exam type when Exam button is clicked on Patient Travel Card"
       Me.SwCheckBox31.UseVisualStyleBackColor = False
       SwCheckBox31.ZCheckedColor = 0
       SwCheckBox31.ZColumnName = "ask_exam_type"
       SwCheckBox31.ZControlId = 0
       SwCheckBox31.ZDatabaseValue = Nothing
       SwCheckBox31.ZIsKey = False
       SwCheckBox31.ZSaveValue = "Y"
       SwCheckBox31.ZTableName = Nothing
       '
       'SwCheckBox30
       '
       Me.SwCheckBox30.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox30.Location = New System.Drawing.Point(8, 392)
       Me.SwCheckBox30.Name = "SwCheckBox30"
       Me.SwCheckBox30.Size = New System.Drawing.Size(584, 24)
       Me.SwCheckBox30.TabIndex = 73
       Me.SwCheckBox30.Text = "Enable prior subluxations to be saved"
       Me.SwCheckBox30.UseVisualStyleBackColor = False
       SwCheckBox30.ZCheckedColor = 0
       SwCheckBox30.ZColumnName = "enable_prior_subluxation"
       SwCheckBox30.ZControlId = 0
       SwCheckBox30.ZDatabaseValue = Nothing
       SwCheckBox30.ZIsKey = False
       SwCheckBox30.ZSaveValue = "Y"
       SwCheckBox30.ZTableName = Nothing
       '
       'SwCheckBox29
       '
       Me.SwCheckBox29.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox29.Location = New System.Drawing.Point(8, 341)
       Me.SwCheckBox29.Name = "SwCheckBox29"
       Me.SwCheckBox29.Size = New System.Drawing.Size(740, 24)
       Me.SwCheckBox29.TabIndex = 72
       Me.SwCheckBox29.Text = "Enable Scenarios (System will ask if you wish to copy predefined Visit Scenarios " & _
           "you have created)"
       Me.SwCheckBox29.UseVisualStyleBackColor = False
       SwCheckBox29.ZCheckedColor = 0
       SwCheckBox29.ZColumnName = "enable_scenarios"
       SwCheckBox29.ZControlId = 0
       SwCheckBox29.ZDatabaseValue = Nothing
       SwCheckBox29.ZIsKey = False
       SwCheckBox29.ZSaveValue = "Y"
       SwCheckBox29.ZTableName = Nothing
       '
       'SwCheckBox28
       '
       Me.SwCheckBox28.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox28.Location = New System.Drawing.Point(8, 317)
       Me.SwCheckBox28.Name = "SwCheckBox28"
       Me.SwCheckBox28.Size = New System.Drawing.Size(432, 24)
       Me.SwCheckBox28.TabIndex = 71
       Me.SwCheckBox28.Text = "Use the term ""Joint Dysfunction"" instead of ""Subluxation"""
       Me.SwCheckBox28.UseVisualStyleBackColor = False
       SwCheckBox28.ZCheckedColor = 0
       SwCheckBox28.ZColumnName = "use_joint_dysfunction"
       SwCheckBox28.ZControlId = 0
       SwCheckBox28.ZDatabaseValue = Nothing
       SwCheckBox28.ZIsKey = False
       SwCheckBox28.ZSaveValue = "Y"
       SwCheckBox28.ZTableName = Nothing
       '
       'SwCheckBox27
       '
       Me.SwCheckBox27.BackColor = System.Drawing.Color.Transparent
       Me.SwCheckBox27.Location = New System.Drawing.Point(8, 293)
       Me.SwCheckBox27.Name = "SwCheckBox27"
       Me.SwCheckBox27.Size = New System.Drawing.Size(632, 24)
       Me.SwCheckBox27.TabIndex = 70
       Me.SwCheckBox27.Text = "Enable erase screen option (Enables the erase screen button on the workflow windo" & _
           "ws)"
       Me.SwCheckBox27.UseVisualStyleBackColor = False
       SwCheckBox27.ZCheckedColor = 0
       SwCheckBox27.ZColumnName = "erase_screen_allowed"
       SwCheckBox27.ZControlId = 0
       SwCheckBox27.ZDatabaseValue = Nothing
       SwCheckBox27.ZIsKey = False
       SwCheckBox27.ZSaveValue = "Y"
       SwCheckBox27.ZTableName = Nothing
       '
       'SwPanel5
       '
       Me.SwPanel5.BackColor = System.Drawing.Color.Transparent
       Me.SwPanel5.Controls.Add(Me.SwRadioButton9)
       Me.SwPanel5.Controls.Add(Me.SwRadioButton7)
       Me.SwPanel5.Controls.Add(Me.SwRadioButton8)
       Me.SwPanel5.Location = New System.Drawing.Point(192, 253)
       Me.SwPanel5.Name = "SwPanel5"
       Me.SwPanel5.Size = New System.Drawing.Size(328, 32)
       Me.SwPanel5.TabIndex = 69
       Me.SwPanel5.ZColumnName = ""
       Me.SwPanel5.ZPanelType = 1
       '
       'SwRadioButton9
       '
       Me.SwRadioButton9.BackColor = System.Drawing.Color.Transparent
       Me.SwRadioButton9.Location = New System.Drawing.Point(240, 8)
       Me.SwRadioButton9.Name = "SwRadioButton9"
       Me.SwRadioButton9.Size = New System.Drawing.Size(104, 24)
       Me.SwRadioButton9.TabIndex = 18
       Me.SwRadioButton9.Text = "Both"
       Me.SwRadioButton9.UseVisualStyleBackColor = False
       SwRadioButton9.ZCheckedColor = 0
       SwRadioButton9.ZColumnName = "print_signature"
       SwRadioButton9.ZControlId = 0
       SwRadioButton9.ZDatabaseValue = Nothing
       SwRadioButton9.ZFamily = 0
       SwRadioButton9.ZIsKey = False
       SwRadioButton9.ZSaveValue = ""
       SwRadioButton9.ZTableName = Nothing
       '
       'SwRadioButton7
       '
       Me.SwRadioButton7.BackColor = System.Drawing.Color.Transparent
       Me.SwRadioButton7.Location = New System.Drawing.Point(128, 8)
       Me.SwRadioButton7.Name = "SwRadioButton7"
       Me.SwRadioButton7.Size = New System.Drawing.Size(104, 24)
       Me.SwRadioButton7.TabIndex = 17
       Me.SwRadioButton7.Text = "Narratives"
       Me.SwRadioButton7.UseVisualStyleBackColor = False
       SwRadioButton7.ZCheckedColor = 0
       SwRadioButton7.ZColumnName = "print_signature"
       SwRadioButton7.ZControlId = 0
       SwRadioButton7.ZDatabaseValue = Nothing
       SwRadioButton7.ZFamily = 0
       SwRadioButton7.ZIsKey = False
       SwRadioButton7.ZSaveValue = ""
       SwRadioButton7.ZTableName = Nothing
       '
       'SwRadioButton8
       '
       Me.SwRadioButton8.BackColor = System.Drawing.Color.Transparent
       Me.SwRadioButton8.Location = New System.Drawing.Point(8, 8)
       Me.SwRadioButton8.Name = "SwRadioButton8"
       Me.SwRadioButton8.Size = New System.Drawing.Size(120, 24)
       Me.SwRadioButton8.TabIndex = 16
       Me.SwRadioButton8.Text = "Soap Notes"
       Me.SwRadioButton8.UseVisualStyleBackColor = False
       SwRadioButton8.ZCheckedColor = 0
       SwRadioButton8.ZColumnName = "print_signature"
       SwRadioButton8.ZControlId = 0
       SwRadioButton8.ZDatabaseValue = Nothing
       SwRadioButton8.ZFamily = 1
       SwRadioButton8.ZIsKey = False
       SwRadioButton8.ZSaveValue = ""
       SwRadioButton8.ZTableName = Nothing
       '
       'SwLabel28
       '
       Me.SwLabel28.BackColor = System.Drawing.Color.Transparent
       Me.SwLabel28.Location = New System.Drawing.Point(8, 261)
       Me.SwLabel28.Name = "SwLabel28"
       Me.SwLabel28.Size = New System.Drawing.Size(200, 24)
       Me.SwLabel28.TabIndex = 68
       Me.SwLabel28.Text = "Print Provider Signature on:"
       Me.SwLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       Me.SwLabel28.ZControlId = 0
       '
       'cmbDefaultDiagnosisCategory
       '
       Me.cmbDefaultDiagnosisCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
       Me.cmbDefaultDiagnosisCategory.Location = New System.Drawing.Point(200, 216)
       Me.cmbDefaultDiagnosisCategory.Name = "cmbDefaultDiagnosisCategory"
       Me.cmbDefaultDiagnosisCategory.Size = New System.Drawing.Size(224, 26)
       Me.cmbDefaultDiagnosisCategory.TabIndex = 65
       cmbDefaultDiagnosisCategory.ZColumnName = "diagnosis_category_id"
    End Sub
End Class
