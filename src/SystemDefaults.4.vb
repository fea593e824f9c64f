Imports System.ComponentModel

Partial Public Class SystemDefaults
	Inherits Global.melralin.solutions.swfrmStandardSave.swfrmStandardSave


	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart6()
		Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(SystemDefaults))
		Me.SwCheckBox18.Location = New System.Drawing.Point(16, 280)
		Me.SwCheckBox18.Name = "SwCheckBox18"
		Me.SwCheckBox18.Size = New System.Drawing.Size(432, 24)
		Me.SwCheckBox18.TabIndex = 51
		Me.SwCheckBox18.Text = "Display Listings on Today's Treatment screen"
		Me.SwCheckBox18.UseVisualStyleBackColor = False
		Me.SwCheckBox18.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox18.ZColumnName = "enable_listings_on_treatment"
		Me.SwCheckBox18.ZControlId = 0
		Me.SwCheckBox18.ZDatabaseValue = Nothing
		Me.SwCheckBox18.ZIsKey = False
		Me.SwCheckBox18.ZSaveValue = "Y"
		Me.SwCheckBox18.ZTableName = Nothing
		Me.SwCheckBox16.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox16.Location = New System.Drawing.Point(16, 256)
		Me.SwCheckBox16.Name = "SwCheckBox16"
		Me.SwCheckBox16.Size = New System.Drawing.Size(432, 24)
		Me.SwCheckBox16.TabIndex = 50
		Me.SwCheckBox16.Text = "Enable ""Remove All"" button on Today's Treatment screen"
		Me.SwCheckBox16.UseVisualStyleBackColor = False
		Me.SwCheckBox16.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox16.ZColumnName = "enable_treatment_delete_all"
		Me.SwCheckBox16.ZControlId = 0
		Me.SwCheckBox16.ZDatabaseValue = Nothing
		Me.SwCheckBox16.ZIsKey = False
		Me.SwCheckBox16.ZSaveValue = "Y"
		Me.SwCheckBox16.ZTableName = Nothing
		Me.SwCheckBox13.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox13.Location = New System.Drawing.Point(16, 232)
		Me.SwCheckBox13.Name = "SwCheckBox13"
		Me.SwCheckBox13.Size = New System.Drawing.Size(352, 24)
		Me.SwCheckBox13.TabIndex = 49
		Me.SwCheckBox13.Text = "Open SOAP Objective to Subluxation Tab"
		Me.SwCheckBox13.UseVisualStyleBackColor = False
		Me.SwCheckBox13.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox13.ZColumnName = "start_sublux_on_soap"
		Me.SwCheckBox13.ZControlId = 0
		Me.SwCheckBox13.ZDatabaseValue = Nothing
		Me.SwCheckBox13.ZIsKey = False
		Me.SwCheckBox13.ZSaveValue = "Y"
		Me.SwCheckBox13.ZTableName = Nothing
		Me.SwPanel1.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel1.Controls.Add(Me.SwRadioButton2)
		Me.SwPanel1.Controls.Add(Me.SwRadioButton1)
		Me.SwPanel1.Location = New System.Drawing.Point(16, 200)
		Me.SwPanel1.Name = "SwPanel1"
		Me.SwPanel1.Size = New System.Drawing.Size(248, 24)
		Me.SwPanel1.TabIndex = 4
		Me.SwPanel1.ZColumnName = ""
		Me.SwPanel1.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.Horizontal
		Me.SwRadioButton2.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton2.Location = New System.Drawing.Point(136, 0)
		Me.SwRadioButton2.Name = "SwRadioButton2"
		Me.SwRadioButton2.Size = New System.Drawing.Size(56, 24)
		Me.SwRadioButton2.TabIndex = 1
		Me.SwRadioButton2.Text = "All"
		Me.SwRadioButton2.UseVisualStyleBackColor = False
		Me.SwRadioButton2.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Blue
		Me.SwRadioButton2.ZColumnName = "complaint_copy_level"
		Me.SwRadioButton2.ZControlId = 0
		Me.SwRadioButton2.ZDatabaseValue = Nothing
		Me.SwRadioButton2.ZFamily = 0
		Me.SwRadioButton2.ZIsKey = False
		Me.SwRadioButton2.ZSaveValue = Nothing
		Me.SwRadioButton2.ZTableName = Nothing
		Me.SwRadioButton1.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton1.Location = New System.Drawing.Point(16, 0)
		Me.SwRadioButton1.Name = "SwRadioButton1"
		Me.SwRadioButton1.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton1.TabIndex = 0
		Me.SwRadioButton1.Text = "Minimal"
		Me.SwRadioButton1.UseVisualStyleBackColor = False
		Me.SwRadioButton1.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Blue
		Me.SwRadioButton1.ZColumnName = "complaint_copy_level"
		Me.SwRadioButton1.ZControlId = 0
		Me.SwRadioButton1.ZDatabaseValue = Nothing
		Me.SwRadioButton1.ZFamily = 1
		Me.SwRadioButton1.ZIsKey = False
		Me.SwRadioButton1.ZSaveValue = Nothing
		Me.SwRadioButton1.ZTableName = Nothing
		Me.SwLabel10.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel10.Location = New System.Drawing.Point(8, 112)
		Me.SwLabel10.Name = "SwLabel10"
		Me.SwLabel10.Size = New System.Drawing.Size(552, 80)
		Me.SwLabel10.TabIndex = 3
		Me.SwLabel10.Text = resources.GetString("SwLabel10.Text")
		Me.SwLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel10.ZControlId = 0
		Me.tpSOAP2.Controls.Add(Me.SwCheckBox148)
		Me.tpSOAP2.Controls.Add(Me.SwCheckBox137)
		Me.tpSOAP2.Controls.Add(Me.SwLabel38)
		Me.tpSOAP2.Controls.Add(Me.SwFileOpen8)
		Me.tpSOAP2.Controls.Add(Me.SwTextBox9)
		Me.tpSOAP2.Controls.Add(Me.SwLabel37)
		Me.tpSOAP2.Controls.Add(Me.SwCheckBox42)
		Me.tpSOAP2.Location = New System.Drawing.Point(4, 27)
		Me.tpSOAP2.Name = "tpSOAP2"
		Me.tpSOAP2.Size = New System.Drawing.Size(874, 577)
		Me.tpSOAP2.TabIndex = 8
		Me.tpSOAP2.Text = "SOAP 2"
		Me.SwCheckBox148.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox148.Location = New System.Drawing.Point(8, 151)
		Me.SwCheckBox148.Name = "SwCheckBox148"
		Me.SwCheckBox148.Size = New System.Drawing.Size(440, 24)
		Me.SwCheckBox148.TabIndex = 56
		Me.SwCheckBox148.Text = "Allow moving treatments on Today's Treatments and Plans"
		Me.SwCheckBox148.UseVisualStyleBackColor = False
		Me.SwCheckBox148.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox148.ZColumnName = "treatment_row_move"
		Me.SwCheckBox148.ZControlId = 0
		Me.SwCheckBox148.ZDatabaseValue = Nothing
		Me.SwCheckBox148.ZIsKey = False
		Me.SwCheckBox148.ZSaveValue = "Y"
		Me.SwCheckBox148.ZTableName = Nothing
		Me.SwCheckBox137.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox137.Location = New System.Drawing.Point(8, 121)
		Me.SwCheckBox137.Name = "SwCheckBox137"
		Me.SwCheckBox137.Size = New System.Drawing.Size(671, 24)
		Me.SwCheckBox137.TabIndex = 55
		Me.SwCheckBox137.Text = "Allow max characters on Worxphrase (Affects Plan Goals, Plan Comments, and Ending " & _
		"Notes)"
		Me.SwCheckBox137.UseVisualStyleBackColor = False
		Me.SwCheckBox137.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox137.ZColumnName = "allow_max_chars_worxphrase"
		Me.SwCheckBox137.ZControlId = 0
		Me.SwCheckBox137.ZDatabaseValue = Nothing
		Me.SwCheckBox137.ZIsKey = False
		Me.SwCheckBox137.ZSaveValue = "Y"
		Me.SwCheckBox137.ZTableName = Nothing
		Me.SwLabel38.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel38.Location = New System.Drawing.Point(8, 48)
		Me.SwLabel38.Name = "SwLabel38"
		Me.SwLabel38.Size = New System.Drawing.Size(440, 24)
		Me.SwLabel38.TabIndex = 54
		Me.SwLabel38.Text = "Override LATERAL image on Today's Treatments with my own:"
		Me.SwLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel38.ZControlId = 0
		Me.SwFileOpen8.Image = CType(resources.GetObject("SwFileOpen8.Image"), System.Drawing.Image)
		Me.SwFileOpen8.Location = New System.Drawing.Point(552, 80)
		Me.SwFileOpen8.MyFieldToUpdate = Me.SwTextBox9
		Me.SwFileOpen8.Name = "SwFileOpen8"
		Me.SwFileOpen8.Size = New System.Drawing.Size(32, 25)
		Me.SwFileOpen8.TabIndex = 53
		Me.SwFileOpen8.ZFolderOnly = False
		Me.SwTextBox9.EnableSpellChecking = False
		Me.SwTextBox9.Location = New System.Drawing.Point(168, 80)
		Me.SwTextBox9.MaxLength = 100
		Me.SwTextBox9.Name = "SwTextBox9"
		Me.SwTextBox9.Size = New System.Drawing.Size(384, 24)
		Me.SwTextBox9.TabIndex = 52
		Me.SwTextBox9.Z_Val_FieldReference = Nothing
		Me.SwTextBox9.Z_Val_MaskEdit = ""
		Me.SwTextBox9.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
		Me.SwTextBox9.Z_Val_Required = False
		Me.SwTextBox9.Z_Val_ShowErrorIcon = False
		Me.SwTextBox9.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.StandardModeNoPrompt
		Me.SwTextBox9.Z_Val_ValidText = Nothing
		Me.SwTextBox9.ZColumnName = "treatment_lat_image_path"
		Me.SwTextBox9.ZControlId = 0
		Me.SwTextBox9.ZDataType = Nothing
		Me.SwTextBox9.ZIsKey = False
		Me.SwTextBox9.ZNotesMiscKey = False
		Me.SwTextBox9.ZScreenPartId = 0
		Me.SwTextBox9.ZTableName = Nothing
		Me.SwLabel37.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel37.Location = New System.Drawing.Point(40, 80)
		Me.SwLabel37.Name = "SwLabel37"
		Me.SwLabel37.Size = New System.Drawing.Size(120, 23)
		Me.SwLabel37.TabIndex = 51
		Me.SwLabel37.Text = "Lateral Image:"
		Me.SwLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel37.ZControlId = 0
		Me.SwCheckBox42.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox42.Location = New System.Drawing.Point(8, 16)
		Me.SwCheckBox42.Name = "SwCheckBox42"
		Me.SwCheckBox42.Size = New System.Drawing.Size(376, 24)
		Me.SwCheckBox42.TabIndex = 50
		Me.SwCheckBox42.Text = "Default image on Today's Treatments to LATERAL view"
		Me.SwCheckBox42.UseVisualStyleBackColor = False
		Me.SwCheckBox42.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox42.ZColumnName = "default_treatment_image_lat"
		Me.SwCheckBox42.ZControlId = 0
		Me.SwCheckBox42.ZDatabaseValue = Nothing
		Me.SwCheckBox42.ZIsKey = False
		Me.SwCheckBox42.ZSaveValue = "Y"
		Me.SwCheckBox42.ZTableName = Nothing
		Me.tpPrinting.Controls.Add(Me.SwLabel76)
		Me.tpPrinting.Controls.Add(Me.SwLabel75)
		Me.tpPrinting.Controls.Add(Me.SwTextBox20)
		Me.tpPrinting.Controls.Add(Me.SwTextBox19)
		Me.tpPrinting.Controls.Add(Me.SwCheckBox71)
		Me.tpPrinting.Controls.Add(Me.SwPanel20)
		Me.tpPrinting.Controls.Add(Me.SwLabel74)
		Me.tpPrinting.Controls.Add(Me.SwCheckBox56)
		Me.tpPrinting.Controls.Add(Me.SwLabel49)
		Me.tpPrinting.Controls.Add(Me.SwTextBox11)
		Me.tpPrinting.Controls.Add(Me.SwLabel48)
		Me.tpPrinting.Controls.Add(Me.SwCheckBox52)
		Me.tpPrinting.Controls.Add(Me.SwCheckBox51)
		Me.tpPrinting.Controls.Add(Me.SwPanel10)
		Me.tpPrinting.Controls.Add(Me.SwLabel44)
		Me.tpPrinting.Controls.Add(Me.SwCheckBox50)
		Me.tpPrinting.Controls.Add(Me.SwCheckBox23)
		Me.tpPrinting.Controls.Add(Me.cbPrintSSN)
		Me.tpPrinting.Controls.Add(Me.SwCheckBox21)
		Me.tpPrinting.Controls.Add(Me.SwCheckBox10)
		Me.tpPrinting.Controls.Add(Me.SwCheckBox11)
		Me.tpPrinting.Controls.Add(Me.SwCheckBox12)
		Me.tpPrinting.Controls.Add(Me.SwLabel18)
		Me.tpPrinting.Controls.Add(Me.SwPanel2)
		Me.tpPrinting.Controls.Add(Me.SwLabel11)
		Me.tpPrinting.Controls.Add(Me.SwCheckBox5)
		Me.tpPrinting.Controls.Add(Me.SwCheckBox6)
		Me.tpPrinting.Controls.Add(Me.SwCheckBox7)
		Me.tpPrinting.Controls.Add(Me.SwLabel2)
		Me.tpPrinting.Controls.Add(Me.SwCheckBox8)
		Me.tpPrinting.Location = New System.Drawing.Point(4, 27)
		Me.tpPrinting.Name = "tpPrinting"
		Me.tpPrinting.Size = New System.Drawing.Size(874, 577)
		Me.tpPrinting.TabIndex = 2
		Me.tpPrinting.Text = "Printing"
		Me.SwLabel76.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel76.Location = New System.Drawing.Point(568, 429)
		Me.SwLabel76.Name = "SwLabel76"
		Me.SwLabel76.Size = New System.Drawing.Size(40, 24)
		Me.SwLabel76.TabIndex = 84
		Me.SwLabel76.Text = "Title:"
		Me.SwLabel76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel76.ZControlId = 0
		Me.SwLabel75.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel75.Location = New System.Drawing.Point(568, 398)
		Me.SwLabel75.Name = "SwLabel75"
		Me.SwLabel75.Size = New System.Drawing.Size(40, 24)
		Me.SwLabel75.TabIndex = 83
		Me.SwLabel75.Text = "Title:"
		Me.SwLabel75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel75.ZControlId = 0
		Me.SwTextBox20.EnableSpellChecking = False
		Me.SwTextBox20.Location = New System.Drawing.Point(613, 429)
		Me.SwTextBox20.MaxLength = 60
		Me.SwTextBox20.Name = "SwTextBox20"
		Me.SwTextBox20.Size = New System.Drawing.Size(257, 24)
		Me.SwTextBox20.TabIndex = 18
		Me.SwTextBox20.Z_Val_FieldReference = Nothing
		Me.SwTextBox20.Z_Val_MaskEdit = ""
		Me.SwTextBox20.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
		Me.SwTextBox20.Z_Val_Required = False
		Me.SwTextBox20.Z_Val_ShowErrorIcon = False
		Me.SwTextBox20.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.StandardModeNoPrompt
		Me.SwTextBox20.Z_Val_ValidText = Nothing
		Me.SwTextBox20.ZColumnName = "post_signature_title"
		Me.SwTextBox20.ZControlId = 0
		Me.SwTextBox20.ZDataType = Nothing
		Me.SwTextBox20.ZIsKey = False
		Me.SwTextBox20.ZNotesMiscKey = False
		Me.SwTextBox20.ZScreenPartId = 0
		Me.SwTextBox20.ZTableName = Nothing
		Me.SwTextBox19.EnableSpellChecking = False
		Me.SwTextBox19.Location = New System.Drawing.Point(613, 398)
		Me.SwTextBox19.MaxLength = 60
		Me.SwTextBox19.Name = "SwTextBox19"
		Me.SwTextBox19.Size = New System.Drawing.Size(257, 24)
		Me.SwTextBox19.TabIndex = 16
		Me.SwTextBox19.Z_Val_FieldReference = Nothing
		Me.SwTextBox19.Z_Val_MaskEdit = ""
		Me.SwTextBox19.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
		Me.SwTextBox19.Z_Val_Required = False
		Me.SwTextBox19.Z_Val_ShowErrorIcon = False
		Me.SwTextBox19.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.StandardModeNoPrompt
		Me.SwTextBox19.Z_Val_ValidText = Nothing
		Me.SwTextBox19.ZColumnName = "kiosk_signature_title"
		Me.SwTextBox19.ZControlId = 0
		Me.SwTextBox19.ZDataType = Nothing
		Me.SwTextBox19.ZIsKey = False
		Me.SwTextBox19.ZNotesMiscKey = False
		Me.SwTextBox19.ZScreenPartId = 0
		Me.SwTextBox19.ZTableName = Nothing
		Me.SwCheckBox71.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox71.Location = New System.Drawing.Point(16, 456)
		Me.SwCheckBox71.Name = "SwCheckBox71"
		Me.SwCheckBox71.Size = New System.Drawing.Size(400, 24)
		Me.SwCheckBox71.TabIndex = 19
		Me.SwCheckBox71.Text = "Print Patient Signatures Horizontally"
		Me.SwCheckBox71.UseVisualStyleBackColor = False
		Me.SwCheckBox71.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox71.ZColumnName = "print_signatures_horz"
		Me.SwCheckBox71.ZControlId = 0
		Me.SwCheckBox71.ZDatabaseValue = Nothing
		Me.SwCheckBox71.ZIsKey = False
		Me.SwCheckBox71.ZSaveValue = "Y"
		Me.SwCheckBox71.ZTableName = Nothing
		Me.SwPanel20.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel20.Controls.Add(Me.SwRadioButton48)
		Me.SwPanel20.Controls.Add(Me.SwRadioButton49)
		Me.SwPanel20.Controls.Add(Me.SwRadioButton50)
		Me.SwPanel20.Location = New System.Drawing.Point(253, 421)
		Me.SwPanel20.Name = "SwPanel20"
		Me.SwPanel20.Size = New System.Drawing.Size(328, 32)
		Me.SwPanel20.TabIndex = 79
		Me.SwPanel20.ZColumnName = ""
		Me.SwPanel20.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.Horizontal
		Me.SwRadioButton48.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton48.Location = New System.Drawing.Point(240, 8)
		Me.SwRadioButton48.Name = "SwRadioButton48"
		Me.SwRadioButton48.Size = New System.Drawing.Size(104, 24)
		Me.SwRadioButton48.TabIndex = 2
		Me.SwRadioButton48.Text = "Both"
		Me.SwRadioButton48.UseVisualStyleBackColor = False
		Me.SwRadioButton48.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Blue
		Me.SwRadioButton48.ZColumnName = "print_post_procedure_signature"
		Me.SwRadioButton48.ZControlId = 0
		Me.SwRadioButton48.ZDatabaseValue = Nothing
		Me.SwRadioButton48.ZFamily = 0
		Me.SwRadioButton48.ZIsKey = False
		Me.SwRadioButton48.ZSaveValue = ""
		Me.SwRadioButton48.ZTableName = Nothing
		Me.SwRadioButton49.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton49.Location = New System.Drawing.Point(128, 8)
		Me.SwRadioButton49.Name = "SwRadioButton49"
		Me.SwRadioButton49.Size = New System.Drawing.Size(104, 24)
		Me.SwRadioButton49.TabIndex = 1
		Me.SwRadioButton49.Text = "Narratives"
		Me.SwRadioButton49.UseVisualStyleBackColor = False
		Me.SwRadioButton49.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Blue
		Me.SwRadioButton49.ZColumnName = "print_post_procedure_signature"
		Me.SwRadioButton49.ZControlId = 0
		Me.SwRadioButton49.ZDatabaseValue = Nothing
		Me.SwRadioButton49.ZFamily = 0
		Me.SwRadioButton49.ZIsKey = False
		Me.SwRadioButton49.ZSaveValue = ""
		Me.SwRadioButton49.ZTableName = Nothing
		Me.SwRadioButton50.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton50.Location = New System.Drawing.Point(8, 8)
		Me.SwRadioButton50.Name = "SwRadioButton50"
		Me.SwRadioButton50.Size = New System.Drawing.Size(120, 24)
		Me.SwRadioButton50.TabIndex = 0
		Me.SwRadioButton50.Text = "Soap Notes"
		Me.SwRadioButton50.UseVisualStyleBackColor = False
		Me.SwRadioButton50.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Blue
		Me.SwRadioButton50.ZColumnName = "print_post_procedure_signature"
		Me.SwRadioButton50.ZControlId = 0
		Me.SwRadioButton50.ZDatabaseValue = Nothing
		Me.SwRadioButton50.ZFamily = 1
		Me.SwRadioButton50.ZIsKey = False
		Me.SwRadioButton50.ZSaveValue = ""
		Me.SwRadioButton50.ZTableName = Nothing
		Me.SwLabel74.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel74.Location = New System.Drawing.Point(16, 429)
		Me.SwLabel74.Name = "SwLabel74"
		Me.SwLabel74.Size = New System.Drawing.Size(244, 24)
		Me.SwLabel74.TabIndex = 17
		Me.SwLabel74.Text = "Print Post Treatment Signature on:"
		Me.SwLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel74.ZControlId = 0
		Me.SwCheckBox56.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox56.Location = New System.Drawing.Point(8, 552)
		Me.SwCheckBox56.Name = "SwCheckBox56"
		Me.SwCheckBox56.Size = New System.Drawing.Size(456, 24)
		Me.SwCheckBox56.TabIndex = 25
		Me.SwCheckBox56.Text = "Do NOT print examination dates when printing SOAP range"
		Me.SwCheckBox56.UseVisualStyleBackColor = False
		Me.SwCheckBox56.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox56.ZColumnName = "range_no_print_exam_dates"
		Me.SwCheckBox56.ZControlId = 0
		Me.SwCheckBox56.ZDatabaseValue = Nothing
		Me.SwCheckBox56.ZIsKey = False
		Me.SwCheckBox56.ZSaveValue = "Y"
		Me.SwCheckBox56.ZTableName = Nothing
		Me.SwLabel49.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel49.Location = New System.Drawing.Point(344, 527)
		Me.SwLabel49.Name = "SwLabel49"
		Me.SwLabel49.Size = New System.Drawing.Size(328, 23)
		Me.SwLabel49.TabIndex = 24
		Me.SwLabel49.Text = "(If left blank, title will be ""Activity Log"")"
		Me.SwLabel49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel49.ZControlId = 0
		Me.SwTextBox11.EnableSpellChecking = False
		Me.SwTextBox11.Location = New System.Drawing.Point(136, 527)
		Me.SwTextBox11.MaxLength = 25
		Me.SwTextBox11.Name = "SwTextBox11"
		Me.SwTextBox11.Size = New System.Drawing.Size(200, 24)
		Me.SwTextBox11.TabIndex = 23
		Me.SwTextBox11.Z_Val_FieldReference = Nothing
		Me.SwTextBox11.Z_Val_MaskEdit = ""
		Me.SwTextBox11.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
		Me.SwTextBox11.Z_Val_Required = False
		Me.SwTextBox11.Z_Val_ShowErrorIcon = False
		Me.SwTextBox11.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.StandardModeNoPrompt
		Me.SwTextBox11.Z_Val_ValidText = Nothing
		Me.SwTextBox11.ZColumnName = "log_print_title"
		Me.SwTextBox11.ZControlId = 0
		Me.SwTextBox11.ZDataType = Nothing
		Me.SwTextBox11.ZIsKey = False
		Me.SwTextBox11.ZNotesMiscKey = False
		Me.SwTextBox11.ZScreenPartId = 0
		Me.SwTextBox11.ZTableName = Nothing
		Me.SwLabel48.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel48.Location = New System.Drawing.Point(72, 527)
		Me.SwLabel48.Name = "SwLabel48"
		Me.SwLabel48.Size = New System.Drawing.Size(72, 23)
		Me.SwLabel48.TabIndex = 22
		Me.SwLabel48.Text = "Log Title:"
		Me.SwLabel48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel48.ZControlId = 0
		Me.SwCheckBox52.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox52.Location = New System.Drawing.Point(16, 503)
		Me.SwCheckBox52.Name = "SwCheckBox52"
		Me.SwCheckBox52.Size = New System.Drawing.Size(400, 24)
		Me.SwCheckBox52.TabIndex = 21
		Me.SwCheckBox52.Text = "Print Log in Today's Treatment area of SOAP Note"
		Me.SwCheckBox52.UseVisualStyleBackColor = False
		Me.SwCheckBox52.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox52.ZColumnName = "print_log_in_today_treatment"
		Me.SwCheckBox52.ZControlId = 0
		Me.SwCheckBox52.ZDatabaseValue = Nothing
		Me.SwCheckBox52.ZIsKey = False
		Me.SwCheckBox52.ZSaveValue = "Y"
		Me.SwCheckBox52.ZTableName = Nothing
		Me.SwCheckBox51.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox51.Location = New System.Drawing.Point(16, 479)
		Me.SwCheckBox51.Name = "SwCheckBox51"
		Me.SwCheckBox51.Size = New System.Drawing.Size(400, 24)
		Me.SwCheckBox51.TabIndex = 20
		Me.SwCheckBox51.Text = "Print Diagnosis in Assessment area of SOAP Note"
		Me.SwCheckBox51.UseVisualStyleBackColor = False
		Me.SwCheckBox51.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox51.ZColumnName = "print_diagnosis_in_assessment"
		Me.SwCheckBox51.ZControlId = 0
		Me.SwCheckBox51.ZDatabaseValue = Nothing
		Me.SwCheckBox51.ZIsKey = False
		Me.SwCheckBox51.ZSaveValue = "Y"
		Me.SwCheckBox51.ZTableName = Nothing
		Me.SwPanel10.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel10.Controls.Add(Me.SwRadioButton20)
		Me.SwPanel10.Controls.Add(Me.SwRadioButton21)
		Me.SwPanel10.Controls.Add(Me.SwRadioButton22)
		Me.SwPanel10.Location = New System.Drawing.Point(253, 390)
		Me.SwPanel10.Name = "SwPanel10"
		Me.SwPanel10.Size = New System.Drawing.Size(328, 32)
		Me.SwPanel10.TabIndex = 71
		Me.SwPanel10.ZColumnName = ""
		Me.SwPanel10.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.Horizontal
		Me.SwRadioButton20.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton20.Location = New System.Drawing.Point(240, 8)
		Me.SwRadioButton20.Name = "SwRadioButton20"
		Me.SwRadioButton20.Size = New System.Drawing.Size(104, 24)
		Me.SwRadioButton20.TabIndex = 2
		Me.SwRadioButton20.Text = "Both"
		Me.SwRadioButton20.UseVisualStyleBackColor = False
		Me.SwRadioButton20.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Blue
		Me.SwRadioButton20.ZColumnName = "print_patient_signature"
		Me.SwRadioButton20.ZControlId = 0
		Me.SwRadioButton20.ZDatabaseValue = Nothing
		Me.SwRadioButton20.ZFamily = 0
		Me.SwRadioButton20.ZIsKey = False
		Me.SwRadioButton20.ZSaveValue = ""
		Me.SwRadioButton20.ZTableName = Nothing
		Me.SwRadioButton21.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton21.Location = New System.Drawing.Point(128, 8)
		Me.SwRadioButton21.Name = "SwRadioButton21"
		Me.SwRadioButton21.Size = New System.Drawing.Size(104, 24)
		Me.SwRadioButton21.TabIndex = 1
		Me.SwRadioButton21.Text = "Narratives"
		Me.SwRadioButton21.UseVisualStyleBackColor = False
		Me.SwRadioButton21.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Blue
		Me.SwRadioButton21.ZColumnName = "print_patient_signature"
		Me.SwRadioButton21.ZControlId = 0
		Me.SwRadioButton21.ZDatabaseValue = Nothing
		Me.SwRadioButton21.ZFamily = 0
		Me.SwRadioButton21.ZIsKey = False
		Me.SwRadioButton21.ZSaveValue = ""
		Me.SwRadioButton21.ZTableName = Nothing
		Me.SwRadioButton22.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton22.Location = New System.Drawing.Point(8, 8)
		Me.SwRadioButton22.Name = "SwRadioButton22"
		Me.SwRadioButton22.Size = New System.Drawing.Size(120, 24)
		Me.SwRadioButton22.TabIndex = 0
		Me.SwRadioButton22.Text = "Soap Notes"
		Me.SwRadioButton22.UseVisualStyleBackColor = False
		Me.SwRadioButton22.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Blue
		Me.SwRadioButton22.ZColumnName = "print_patient_signature"
		Me.SwRadioButton22.ZControlId = 0
		Me.SwRadioButton22.ZDatabaseValue = Nothing
		Me.SwRadioButton22.ZFamily = 1
		Me.SwRadioButton22.ZIsKey = False
		Me.SwRadioButton22.ZSaveValue = ""
		Me.SwRadioButton22.ZTableName = Nothing
		Me.SwLabel44.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel44.Location = New System.Drawing.Point(16, 398)
		Me.SwLabel44.Name = "SwLabel44"
		Me.SwLabel44.Size = New System.Drawing.Size(200, 24)
		Me.SwLabel44.TabIndex = 15
		Me.SwLabel44.Text = "Print Patient Signature on:"
		Me.SwLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel44.ZControlId = 0
		Me.SwCheckBox50.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox50.Location = New System.Drawing.Point(16, 370)
		Me.SwCheckBox50.Name = "SwCheckBox50"
		Me.SwCheckBox50.Size = New System.Drawing.Size(568, 24)
		Me.SwCheckBox50.TabIndex = 14
		Me.SwCheckBox50.Text = "Print Insurance Company Name with Claim Number on SOAP's and Narratives"
		Me.SwCheckBox50.UseVisualStyleBackColor = False
		Me.SwCheckBox50.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox50.ZColumnName = "print_insurance_co_name"
		Me.SwCheckBox50.ZControlId = 0
		Me.SwCheckBox50.ZDatabaseValue = Nothing
		Me.SwCheckBox50.ZIsKey = False
		Me.SwCheckBox50.ZSaveValue = "Y"
		Me.SwCheckBox50.ZTableName = Nothing
		Me.SwCheckBox23.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox23.Location = New System.Drawing.Point(16, 346)
		Me.SwCheckBox23.Name = "SwCheckBox23"
		Me.SwCheckBox23.Size = New System.Drawing.Size(568, 24)
		Me.SwCheckBox23.TabIndex = 13
		Me.SwCheckBox23.Text = "Print Date of Accident with Patient information on SOAP's and Narratives"
		Me.SwCheckBox23.UseVisualStyleBackColor = False
		Me.SwCheckBox23.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox23.ZColumnName = "print_accident_date_in_header"
		Me.SwCheckBox23.ZControlId = 0
		Me.SwCheckBox23.ZDatabaseValue = Nothing
		Me.SwCheckBox23.ZIsKey = False
		Me.SwCheckBox23.ZSaveValue = "Y"
		Me.SwCheckBox23.ZTableName = Nothing
		Me.cbPrintSSN.BackColor = System.Drawing.Color.Transparent
		Me.cbPrintSSN.Location = New System.Drawing.Point(16, 322)
		Me.cbPrintSSN.Name = "cbPrintSSN"
		Me.cbPrintSSN.Size = New System.Drawing.Size(568, 24)
		Me.cbPrintSSN.TabIndex = 12
		Me.cbPrintSSN.Text = "Print Social Security Number with Patient information on SOAP's and Narratives"
		Me.cbPrintSSN.UseVisualStyleBackColor = False
		Me.cbPrintSSN.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.cbPrintSSN.ZColumnName = "print_ssn_in_header"
		Me.cbPrintSSN.ZControlId = 0
		Me.cbPrintSSN.ZDatabaseValue = Nothing
		Me.cbPrintSSN.ZIsKey = False
		Me.cbPrintSSN.ZSaveValue = "Y"
		Me.cbPrintSSN.ZTableName = Nothing
		Me.SwCheckBox21.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox21.Location = New System.Drawing.Point(16, 298)
		Me.SwCheckBox21.Name = "SwCheckBox21"
		Me.SwCheckBox21.Size = New System.Drawing.Size(400, 24)
		Me.SwCheckBox21.TabIndex = 11
		Me.SwCheckBox21.Text = "Print Outcome Assessments in SOAP Notes"
		Me.SwCheckBox21.UseVisualStyleBackColor = False
		Me.SwCheckBox21.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox21.ZColumnName = "print_outcomes_in_soap"
		Me.SwCheckBox21.ZControlId = 0
		Me.SwCheckBox21.ZDatabaseValue = Nothing
		Me.SwCheckBox21.ZIsKey = False
		Me.SwCheckBox21.ZSaveValue = "Y"
		Me.SwCheckBox21.ZTableName = Nothing
		Me.SwCheckBox10.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox10.Location = New System.Drawing.Point(32, 272)
		Me.SwCheckBox10.Name = "SwCheckBox10"
		Me.SwCheckBox10.Size = New System.Drawing.Size(400, 24)
		Me.SwCheckBox10.TabIndex = 10
		Me.SwCheckBox10.Text = "Print subluxation notes on reports"
		Me.SwCheckBox10.UseVisualStyleBackColor = False
		Me.SwCheckBox10.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox10.ZColumnName = "print_sublux_details"
		Me.SwCheckBox10.ZControlId = 0
		Me.SwCheckBox10.ZDatabaseValue = Nothing
		Me.SwCheckBox10.ZIsKey = False
		Me.SwCheckBox10.ZSaveValue = "Y"
		Me.SwCheckBox10.ZTableName = Nothing
		Me.SwCheckBox11.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox11.Location = New System.Drawing.Point(32, 248)
		Me.SwCheckBox11.Name = "SwCheckBox11"
		Me.SwCheckBox11.Size = New System.Drawing.Size(400, 24)
		Me.SwCheckBox11.TabIndex = 9
		Me.SwCheckBox11.Text = "Print subluxation on SOAP notes"
		Me.SwCheckBox11.UseVisualStyleBackColor = False
		Me.SwCheckBox11.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox11.ZColumnName = "print_sublux_on_soap"
		Me.SwCheckBox11.ZControlId = 0
		Me.SwCheckBox11.ZDatabaseValue = Nothing
		Me.SwCheckBox11.ZIsKey = False
		Me.SwCheckBox11.ZSaveValue = "Y"
		Me.SwCheckBox11.ZTableName = Nothing
		Me.SwCheckBox12.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox12.Location = New System.Drawing.Point(32, 224)
		Me.SwCheckBox12.Name = "SwCheckBox12"
		Me.SwCheckBox12.Size = New System.Drawing.Size(400, 24)
		Me.SwCheckBox12.TabIndex = 8
		Me.SwCheckBox12.Text = "Print subluxation on Exam reports"
		Me.SwCheckBox12.UseVisualStyleBackColor = False
		Me.SwCheckBox12.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox12.ZColumnName = "print_sublux_on_exam"
		Me.SwCheckBox12.ZControlId = 0
		Me.SwCheckBox12.ZDatabaseValue = Nothing
		Me.SwCheckBox12.ZIsKey = False
		Me.SwCheckBox12.ZSaveValue = "Y"
		Me.SwCheckBox12.ZTableName = Nothing
		Me.SwLabel18.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel18.Location = New System.Drawing.Point(8, 200)
		Me.SwLabel18.Name = "SwLabel18"
		Me.SwLabel18.Size = New System.Drawing.Size(160, 24)
		Me.SwLabel18.TabIndex = 7
		Me.SwLabel18.Text = "Subluxation Printing:"
		Me.SwLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel18.ZControlId = 0
		Me.SwPanel2.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel2.Controls.Add(Me.SwRadioButton3)
		Me.SwPanel2.Controls.Add(Me.SwRadioButton4)
		Me.SwPanel2.Location = New System.Drawing.Point(40, 150)
		Me.SwPanel2.Name = "SwPanel2"
		Me.SwPanel2.Size = New System.Drawing.Size(472, 56)
		Me.SwPanel2.TabIndex = 6
		Me.SwPanel2.ZColumnName = ""
		Me.SwPanel2.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.Horizontal
		Me.SwRadioButton3.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton3.Location = New System.Drawing.Point(16, 24)
		Me.SwRadioButton3.Name = "SwRadioButton3"
		Me.SwRadioButton3.Size = New System.Drawing.Size(448, 24)
		Me.SwRadioButton3.TabIndex = 1
		Me.SwRadioButton3.Text = "Print starting with the oldest visit and working forwards"
		Me.SwRadioButton3.UseVisualStyleBackColor = False
		Me.SwRadioButton3.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Blue
		Me.SwRadioButton3.ZColumnName = "soap_order"
		Me.SwRadioButton3.ZControlId = 0
		Me.SwRadioButton3.ZDatabaseValue = Nothing
		Me.SwRadioButton3.ZFamily = 0
		Me.SwRadioButton3.ZIsKey = False
		Me.SwRadioButton3.ZSaveValue = "asc"
		Me.SwRadioButton3.ZTableName = Nothing
		Me.SwRadioButton4.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton4.Location = New System.Drawing.Point(16, 0)
		Me.SwRadioButton4.Name = "SwRadioButton4"
		Me.SwRadioButton4.Size = New System.Drawing.Size(448, 24)
		Me.SwRadioButton4.TabIndex = 0
		Me.SwRadioButton4.Text = "Print starting with most recent visit and working backwards"
		Me.SwRadioButton4.UseVisualStyleBackColor = False
		Me.SwRadioButton4.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Blue
		Me.SwRadioButton4.ZColumnName = "soap_order"
		Me.SwRadioButton4.ZControlId = 0
		Me.SwRadioButton4.ZDatabaseValue = Nothing
		Me.SwRadioButton4.ZFamily = 1
		Me.SwRadioButton4.ZIsKey = False
		Me.SwRadioButton4.ZSaveValue = "desc"
		Me.SwRadioButton4.ZTableName = Nothing
		Me.SwLabel11.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel11.Location = New System.Drawing.Point(8, 126)
		Me.SwLabel11.Name = "SwLabel11"
		Me.SwLabel11.Size = New System.Drawing.Size(171, 24)
		Me.SwLabel11.TabIndex = 5
		Me.SwLabel11.Text = "SOAP Range Printing:"
		Me.SwLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel11.ZControlId = 0
		Me.tpPrinting2.BackColor = System.Drawing.SystemColors.Control
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox152)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox144)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox141)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox140)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox134)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox125)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox132)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox128)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox127)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox46)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox129)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox130)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox131)
		Me.tpPrinting2.Controls.Add(Me.cbCarReturnNoteComment)
		Me.tpPrinting2.Controls.Add(Me.cbNoteCommentFirst)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox90)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox86)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox84)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox85)
		Me.tpPrinting2.Controls.Add(Me.SwLabel55)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox83)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox82)
		Me.tpPrinting2.Controls.Add(Me.SwLabel50)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox81)
		Me.tpPrinting2.Controls.Add(Me.SwCheckBox72)
		Me.tpPrinting2.Controls.Add(Me.SwPanel18)
		Me.tpPrinting2.Controls.Add(Me.SwLabel72)
		Me.tpPrinting2.Controls.Add(Me.SwPanel17)
		Me.tpPrinting2.Controls.Add(Me.SwLabel71)
		Me.tpPrinting2.Controls.Add(Me.SwPanel16)
		Me.tpPrinting2.Controls.Add(Me.SwLabel70)
		Me.tpPrinting2.Controls.Add(Me.SwPanel15)
		Me.tpPrinting2.Controls.Add(Me.SwLabel69)
		Me.tpPrinting2.Controls.Add(Me.SwPanel14)
		Me.tpPrinting2.Controls.Add(Me.SwLabel68)
		Me.tpPrinting2.Location = New System.Drawing.Point(4, 27)
		Me.tpPrinting2.Name = "tpPrinting2"
		Me.tpPrinting2.Size = New System.Drawing.Size(874, 577)
		Me.tpPrinting2.TabIndex = 11
		Me.tpPrinting2.Text = "Printing 2"
		Me.SwCheckBox152.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox152.Location = New System.Drawing.Point(13, 485)
		Me.SwCheckBox152.Name = "SwCheckBox152"
		Me.SwCheckBox152.Size = New System.Drawing.Size(333, 24)
		Me.SwCheckBox152.TabIndex = 90
		Me.SwCheckBox152.Text = "Print Middle Inital/Name on reports"
		Me.SwCheckBox152.UseVisualStyleBackColor = False
		Me.SwCheckBox152.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
		Me.SwCheckBox152.ZColumnName = "print_middle_name"
		Me.SwCheckBox152.ZControlId = 0
		Me.SwCheckBox152.ZDatabaseValue = Nothing
		Me.SwCheckBox152.ZIsKey = False
		Me.SwCheckBox152.ZSaveValue = "Y"
		Me.SwCheckBox152.ZTableName = Nothing
		Me.SwCheckBox144.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox144.Location = New System.Drawing.Point(13, 507)
		Me.SwCheckBox144.Name = "SwCheckBox144"
		Me.SwCheckBox144.Size = New System.Drawing.Size(333, 24)
		Me.SwCheckBox144.TabIndex = 89
	End Sub


End Class
