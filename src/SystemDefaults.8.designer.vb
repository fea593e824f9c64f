Partial Public Class SystemDefaults
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SystemDefaults))
        '
        'SwFileOpen1
        '
        Me.SwFileOpen1.Image = CType(resources.GetObject("SwFileOpen1.Image"), System.Drawing.Image)
        Me.SwFileOpen1.Location = New System.Drawing.Point(560, 136)
        Me.SwFileOpen1.MyFieldToUpdate = Me.SwTextBox2
        Me.SwFileOpen1.Name = "SwFileOpen1"
        Me.SwFileOpen1.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen1.TabIndex = 5
        Me.SwFileOpen1.ZFolderOnly = False
        '
        'SwFileOpen2
        '
        Me.SwFileOpen2.Image = CType(resources.GetObject("SwFileOpen2.Image"), System.Drawing.Image)
        Me.SwFileOpen2.Location = New System.Drawing.Point(560, 168)
        Me.SwFileOpen2.MyFieldToUpdate = Me.SwTextBox3
        Me.SwFileOpen2.Name = "SwFileOpen2"
        Me.SwFileOpen2.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen2.TabIndex = 8
        Me.SwFileOpen2.ZFolderOnly = False
        '
        'SwFileOpen3
        '
        Me.SwFileOpen3.Image = CType(resources.GetObject("SwFileOpen3.Image"), System.Drawing.Image)
        Me.SwFileOpen3.Location = New System.Drawing.Point(560, 232)
        Me.SwFileOpen3.MyFieldToUpdate = Me.SwTextBox5
        Me.SwFileOpen3.Name = "SwFileOpen3"
        Me.SwFileOpen3.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen3.TabIndex = 14
        Me.SwFileOpen3.ZFolderOnly = False
        '
        'SwFileOpen4
        '
        Me.SwFileOpen4.Image = CType(resources.GetObject("SwFileOpen4.Image"), System.Drawing.Image)
        Me.SwFileOpen4.Location = New System.Drawing.Point(560, 200)
        Me.SwFileOpen4.MyFieldToUpdate = Me.SwTextBox4
        Me.SwFileOpen4.Name = "SwFileOpen4"
        Me.SwFileOpen4.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen4.TabIndex = 11
        Me.SwFileOpen4.ZFolderOnly = False
        '
        'SwFileOpen5
        '
        Me.SwFileOpen5.Image = CType(resources.GetObject("SwFileOpen5.Image"), System.Drawing.Image)
        Me.SwFileOpen5.Location = New System.Drawing.Point(560, 264)
        Me.SwFileOpen5.MyFieldToUpdate = Me.SwTextBox6
        Me.SwFileOpen5.Name = "SwFileOpen5"
        Me.SwFileOpen5.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen5.TabIndex = 17
        Me.SwFileOpen5.ZFolderOnly = False
        '
        'SwFileOpen6
        '
        Me.SwFileOpen6.Image = CType(resources.GetObject("SwFileOpen6.Image"), System.Drawing.Image)
        Me.SwFileOpen6.Location = New System.Drawing.Point(560, 296)
        Me.SwFileOpen6.MyFieldToUpdate = Me.SwTextBox7
        Me.SwFileOpen6.Name = "SwFileOpen6"
        Me.SwFileOpen6.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen6.TabIndex = 20
        Me.SwFileOpen6.ZFolderOnly = True
        '
        'SwTextBox7
        '
        Me.SwTextBox7.EnableSpellChecking = False
        Me.SwTextBox7.Location = New System.Drawing.Point(176, 296)
        Me.SwTextBox7.MaxLength = 100
        Me.SwTextBox7.Name = "SwTextBox7"
        Me.SwTextBox7.Size = New System.Drawing.Size(384, 24)
        Me.SwTextBox7.TabIndex = 19
        Me.SwTextBox7.Z_Val_FieldReference = Nothing
        Me.SwTextBox7.Z_Val_MaskEdit = ""
        Me.SwTextBox7.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox7.Z_Val_Required = False
        Me.SwTextBox7.Z_Val_ShowErrorIcon = False
        Me.SwTextBox7.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox7.Z_Val_ValidText = Nothing
        Me.SwTextBox7.ZColumnName = "system_path"
        Me.SwTextBox7.ZControlId = 0
        Me.SwTextBox7.ZDataType = Nothing
        Me.SwTextBox7.ZIsKey = False
        Me.SwTextBox7.ZNotesMiscKey = False
        Me.SwTextBox7.ZScreenPartId = 0
        Me.SwTextBox7.ZTableName = Nothing
        '
        'SwLabel9
        '
        Me.SwLabel9.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel9.Location = New System.Drawing.Point(8, 296)
        Me.SwLabel9.Name = "SwLabel9"
        Me.SwLabel9.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel9.TabIndex = 18
        Me.SwLabel9.Text = "System Path:"
        Me.SwLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel9.ZControlId = 0
        '
        'SwCheckBox5
        '
        Me.SwCheckBox5.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox5.Location = New System.Drawing.Point(32, 80)
        Me.SwCheckBox5.Name = "SwCheckBox5"
        Me.SwCheckBox5.Size = New System.Drawing.Size(400, 24)
        Me.SwCheckBox5.TabIndex = 3
        Me.SwCheckBox5.Text = "Print linked Diagnosis when printing Treatment Plan"
        Me.SwCheckBox5.UseVisualStyleBackColor = False
        Me.SwCheckBox5.ZCheckedColor = 0
        Me.SwCheckBox5.ZColumnName = "print_treatment_diagnosis"
        Me.SwCheckBox5.ZControlId = 0
        Me.SwCheckBox5.ZDatabaseValue = Nothing
        Me.SwCheckBox5.ZIsKey = False
        Me.SwCheckBox5.ZSaveValue = "Y"
        Me.SwCheckBox5.ZTableName = Nothing
        '
        'SwCheckBox6
        '
        Me.SwCheckBox6.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox6.Location = New System.Drawing.Point(32, 56)
        Me.SwCheckBox6.Name = "SwCheckBox6"
        Me.SwCheckBox6.Size = New System.Drawing.Size(400, 24)
        Me.SwCheckBox6.TabIndex = 2
        Me.SwCheckBox6.Text = "Print Treatment Purpose when printing Treatment Plan"
        Me.SwCheckBox6.UseVisualStyleBackColor = False
        Me.SwCheckBox6.ZCheckedColor = 0
        Me.SwCheckBox6.ZColumnName = "print_treatment_purpose"
        Me.SwCheckBox6.ZControlId = 0
        Me.SwCheckBox6.ZDatabaseValue = Nothing
        Me.SwCheckBox6.ZIsKey = False
        Me.SwCheckBox6.ZSaveValue = "Y"
        Me.SwCheckBox6.ZTableName = Nothing
        '
        'SwCheckBox7
        '
        Me.SwCheckBox7.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox7.Location = New System.Drawing.Point(32, 32)
        Me.SwCheckBox7.Name = "SwCheckBox7"
        Me.SwCheckBox7.Size = New System.Drawing.Size(400, 24)
        Me.SwCheckBox7.TabIndex = 1
        Me.SwCheckBox7.Text = "Print Treatment Plan always on SOAP in Plan section"
        Me.SwCheckBox7.UseVisualStyleBackColor = False
        Me.SwCheckBox7.ZCheckedColor = 0
        Me.SwCheckBox7.ZColumnName = "print_treatment_always"
        Me.SwCheckBox7.ZControlId = 0
        Me.SwCheckBox7.ZDatabaseValue = Nothing
        Me.SwCheckBox7.ZIsKey = False
        Me.SwCheckBox7.ZSaveValue = "Y"
        Me.SwCheckBox7.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel2.TabIndex = 0
        Me.SwLabel2.Text = "Treatment Printing:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'SwCheckBox8
        '
        Me.SwCheckBox8.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox8.Location = New System.Drawing.Point(32, 104)
        Me.SwCheckBox8.Name = "SwCheckBox8"
        Me.SwCheckBox8.Size = New System.Drawing.Size(400, 24)
        Me.SwCheckBox8.TabIndex = 4
        Me.SwCheckBox8.Text = "Print Today's Treatments in Narrative Reports"
        Me.SwCheckBox8.UseVisualStyleBackColor = False
        Me.SwCheckBox8.ZCheckedColor = 0
        Me.SwCheckBox8.ZColumnName = "print_today_treatment_in_exam"
        Me.SwCheckBox8.ZControlId = 0
        Me.SwCheckBox8.ZDatabaseValue = Nothing
        Me.SwCheckBox8.ZIsKey = False
        Me.SwCheckBox8.ZSaveValue = "Y"
        Me.SwCheckBox8.ZTableName = Nothing
        '
        'SwTabControl1
        '
        Me.SwTabControl1.Controls.Add(Me.tpGlobal)
        Me.SwTabControl1.Controls.Add(Me.tpGlobal2)
        Me.SwTabControl1.Controls.Add(Me.tpGlobal3)
        Me.SwTabControl1.Controls.Add(Me.tpGlobal4)
        Me.SwTabControl1.Controls.Add(Me.ptGlobal5)
        Me.SwTabControl1.Controls.Add(Me.tpSOAP)
        Me.SwTabControl1.Controls.Add(Me.tpSOAP2)
        Me.SwTabControl1.Controls.Add(Me.tpPrinting)
        Me.SwTabControl1.Controls.Add(Me.tpPrinting2)
        Me.SwTabControl1.Controls.Add(Me.tpScanning)
        Me.SwTabControl1.Controls.Add(Me.tpCopyOptions)
        Me.SwTabControl1.Controls.Add(Me.tpPatientCheckIn)
        Me.SwTabControl1.Controls.Add(Me.tpMisc)
        Me.SwTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SwTabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.SwTabControl1.Location = New System.Drawing.Point(80, 0)
        Me.SwTabControl1.Name = "SwTabControl1"
        Me.SwTabControl1.SelectedIndex = 0
        Me.SwTabControl1.Size = New System.Drawing.Size(882, 608)
        Me.SwTabControl1.TabIndex = 0
        '
        'tpGlobal
        '
        Me.tpGlobal.Controls.Add(Me.txtExternalXrays)
        Me.tpGlobal.Controls.Add(Me.cmbExternalXrays)
        Me.tpGlobal.Controls.Add(Me.SwLabel86)
        Me.tpGlobal.Controls.Add(Me.SwCheckBox61)
        Me.tpGlobal.Controls.Add(Me.cmbSubluxationFontSize)
        Me.tpGlobal.Controls.Add(Me.SwLabel60)
        Me.tpGlobal.Controls.Add(Me.SwCheckBox60)
        Me.tpGlobal.Controls.Add(Me.SwCheckBox55)
        Me.tpGlobal.Controls.Add(Me.SwCheckBox53)
        Me.tpGlobal.Controls.Add(Me.SwCheckBox48)
        Me.tpGlobal.Controls.Add(Me.SwCheckBox47)
        Me.tpGlobal.Controls.Add(Me.SwLabel41)
        Me.tpGlobal.Controls.Add(Me.SwFileOpen9)
        Me.tpGlobal.Controls.Add(Me.SwTextBox10)
        Me.tpGlobal.Controls.Add(Me.SwLabel40)
        Me.tpGlobal.Controls.Add(Me.cbDisableUpdateCheck)
        Me.tpGlobal.Controls.Add(Me.SwCheckBox9)
        Me.tpGlobal.Controls.Add(Me.SwCheckBox4)
        Me.tpGlobal.Controls.Add(Me.SwLabel3)
        Me.tpGlobal.Controls.Add(Me.Panel3)
        Me.tpGlobal.Controls.Add(Me.SwCheckBox3)
        Me.tpGlobal.Controls.Add(Me.SwLabel6)
        Me.tpGlobal.Controls.Add(Me.SwTextBox5)
        Me.tpGlobal.Controls.Add(Me.SwLabel7)
        Me.tpGlobal.Controls.Add(Me.SwTextBox6)
        Me.tpGlobal.Controls.Add(Me.SwLabel8)
        Me.tpGlobal.Controls.Add(Me.SwFileOpen1)
        Me.tpGlobal.Controls.Add(Me.SwFileOpen2)
        Me.tpGlobal.Controls.Add(Me.SwFileOpen3)
        Me.tpGlobal.Controls.Add(Me.SwFileOpen4)
        Me.tpGlobal.Controls.Add(Me.SwFileOpen5)
        Me.tpGlobal.Controls.Add(Me.SwFileOpen6)
        Me.tpGlobal.Controls.Add(Me.SwTextBox7)
        Me.tpGlobal.Controls.Add(Me.SwLabel9)
        Me.tpGlobal.Controls.Add(Me.SwLabel4)
        Me.tpGlobal.Controls.Add(Me.SwTextBox2)
        Me.tpGlobal.Controls.Add(Me.SwTextBox3)
        Me.tpGlobal.Controls.Add(Me.SwLabel5)
        Me.tpGlobal.Controls.Add(Me.SwTextBox4)
        Me.tpGlobal.Location = New System.Drawing.Point(4, 27)
        Me.tpGlobal.Name = "tpGlobal"
        Me.tpGlobal.Size = New System.Drawing.Size(874, 577)
        Me.tpGlobal.TabIndex = 0
        Me.tpGlobal.Text = "Global"
        '
        'txtExternalXrays
        '
        Me.txtExternalXrays.EnableSpellChecking = False
        Me.txtExternalXrays.Location = New System.Drawing.Point(684, 379)
        Me.txtExternalXrays.MaxLength = 25
        Me.txtExternalXrays.Name = "txtExternalXrays"
        Me.txtExternalXrays.Size = New System.Drawing.Size(187, 24)
        Me.txtExternalXrays.TabIndex = 44
        Me.txtExternalXrays.Z_Val_FieldReference = Nothing
        Me.txtExternalXrays.Z_Val_MaskEdit = ""
        Me.txtExternalXrays.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtExternalXrays.Z_Val_Required = False
        Me.txtExternalXrays.Z_Val_ShowErrorIcon = False
        Me.txtExternalXrays.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtExternalXrays.Z_Val_ValidText = Nothing
        Me.txtExternalXrays.ZColumnName = "external_xrays"
        Me.txtExternalXrays.ZControlId = 0
        Me.txtExternalXrays.ZDataType = Nothing
        Me.txtExternalXrays.ZIsKey = False
        Me.txtExternalXrays.ZNotesMiscKey = False
        Me.txtExternalXrays.ZScreenPartId = 0
        Me.txtExternalXrays.ZTableName = Nothing
        '
        'cmbExternalXrays
        '
        Me.cmbExternalXrays.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbExternalXrays.Items.AddRange(New Object() {"2020 X-Rays (External)", "2020 X-Rays (Internal)"})
        Me.cmbExternalXrays.Location = New System.Drawing.Point(684, 409)
        Me.cmbExternalXrays.Name = "cmbExternalXrays"
        Me.cmbExternalXrays.Size = New System.Drawing.Size(190, 26)
        Me.cmbExternalXrays.TabIndex = 43
        Me.cmbExternalXrays.ZColumnName = ""
        Me.cmbExternalXrays.ZComboBoxId = 0
        Me.cmbExternalXrays.ZControlId = 0
        Me.cmbExternalXrays.ZDataType = "String"
        Me.cmbExternalXrays.ZIsKey = False
        Me.cmbExternalXrays.ZTableName = Nothing
        '
        'SwLabel86
        '
        Me.SwLabel86.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel86.Location = New System.Drawing.Point(576, 410)
        Me.SwLabel86.Name = "SwLabel86"
        Me.SwLabel86.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel86.TabIndex = 42
        Me.SwLabel86.Text = "External Xrays:"
        Me.SwLabel86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel86.ZControlId = 0
        '
        'SwCheckBox61
        '
        Me.SwCheckBox61.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox61.Location = New System.Drawing.Point(360, 496)
        Me.SwCheckBox61.Name = "SwCheckBox61"
        Me.SwCheckBox61.Size = New System.Drawing.Size(368, 24)
        Me.SwCheckBox61.TabIndex = 29
        Me.SwCheckBox61.Text = "Hide Phone # in search results on Search window"
        Me.SwCheckBox61.UseVisualStyleBackColor = False
        Me.SwCheckBox61.ZCheckedColor = 0
        Me.SwCheckBox61.ZColumnName = "hide_phone"
        Me.SwCheckBox61.ZControlId = 0
        Me.SwCheckBox61.ZDatabaseValue = Nothing
        Me.SwCheckBox61.ZIsKey = False
        Me.SwCheckBox61.ZSaveValue = "Y"
        Me.SwCheckBox61.ZTableName = Nothing
        '
        'cmbSubluxationFontSize
        '
        Me.cmbSubluxationFontSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSubluxationFontSize.Location = New System.Drawing.Point(520, 544)
        Me.cmbSubluxationFontSize.Name = "cmbSubluxationFontSize"
        Me.cmbSubluxationFontSize.Size = New System.Drawing.Size(120, 26)
        Me.cmbSubluxationFontSize.TabIndex = 34
        Me.cmbSubluxationFontSize.ZColumnName = "subluxations_font_size"
        Me.cmbSubluxationFontSize.ZComboBoxId = -52
        Me.cmbSubluxationFontSize.ZControlId = 0
        Me.cmbSubluxationFontSize.ZDataType = "String"
        Me.cmbSubluxationFontSize.ZIsKey = False
        Me.cmbSubluxationFontSize.ZTableName = Nothing
        '
        'SwLabel60
        '
        Me.SwLabel60.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel60.Location = New System.Drawing.Point(360, 544)
        Me.SwLabel60.Name = "SwLabel60"
        Me.SwLabel60.Size = New System.Drawing.Size(160, 23)
        Me.SwLabel60.TabIndex = 33
        Me.SwLabel60.Text = "Subluxations font size:"
        Me.SwLabel60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel60.ZControlId = 0
        '
        'SwCheckBox60
        '
        Me.SwCheckBox60.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox60.Location = New System.Drawing.Point(8, 544)
        Me.SwCheckBox60.Name = "SwCheckBox60"
        Me.SwCheckBox60.Size = New System.Drawing.Size(272, 24)
        Me.SwCheckBox60.TabIndex = 32
        Me.SwCheckBox60.Text = "Travel card subluxations full length"
        Me.SwCheckBox60.UseVisualStyleBackColor = False
        Me.SwCheckBox60.ZCheckedColor = 0
        Me.SwCheckBox60.ZColumnName = "subluxations_full_length"
        Me.SwCheckBox60.ZControlId = 0
        Me.SwCheckBox60.ZDatabaseValue = Nothing
        Me.SwCheckBox60.ZIsKey = False
        Me.SwCheckBox60.ZSaveValue = "Y"
        Me.SwCheckBox60.ZTableName = Nothing
        '
        'SwCheckBox55
        '
        Me.SwCheckBox55.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox55.Location = New System.Drawing.Point(8, 520)
        Me.SwCheckBox55.Name = "SwCheckBox55"
        Me.SwCheckBox55.Size = New System.Drawing.Size(272, 24)
        Me.SwCheckBox55.TabIndex = 30
        Me.SwCheckBox55.Text = "Enable Visit Surfing"
        Me.SwCheckBox55.UseVisualStyleBackColor = False
        Me.SwCheckBox55.ZCheckedColor = 0
        Me.SwCheckBox55.ZColumnName = "enable_visit_surfing"
        Me.SwCheckBox55.ZControlId = 0
        Me.SwCheckBox55.ZDatabaseValue = Nothing
        Me.SwCheckBox55.ZIsKey = False
        Me.SwCheckBox55.ZSaveValue = "Y"
        Me.SwCheckBox55.ZTableName = Nothing
        '
        'SwCheckBox53
        '
        Me.SwCheckBox53.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox53.Location = New System.Drawing.Point(8, 496)
        Me.SwCheckBox53.Name = "SwCheckBox53"
        Me.SwCheckBox53.Size = New System.Drawing.Size(344, 24)
        Me.SwCheckBox53.TabIndex = 28
        Me.SwCheckBox53.Text = "Hide SSN in search results on Search window"
        Me.SwCheckBox53.UseVisualStyleBackColor = False
        Me.SwCheckBox53.ZCheckedColor = 0
        Me.SwCheckBox53.ZColumnName = "hide_ssn"
        Me.SwCheckBox53.ZControlId = 0
        Me.SwCheckBox53.ZDatabaseValue = Nothing
        Me.SwCheckBox53.ZIsKey = False
        Me.SwCheckBox53.ZSaveValue = "Y"
        Me.SwCheckBox53.ZTableName = Nothing
        '
        'SwCheckBox48
        '
        Me.SwCheckBox48.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox48.Location = New System.Drawing.Point(8, 472)
        Me.SwCheckBox48.Name = "SwCheckBox48"
        Me.SwCheckBox48.Size = New System.Drawing.Size(424, 24)
        Me.SwCheckBox48.TabIndex = 27
        Me.SwCheckBox48.Text = "Auto select Current Patients when Home button is pressed"
        Me.SwCheckBox48.UseVisualStyleBackColor = False
        Me.SwCheckBox48.ZCheckedColor = 0
        Me.SwCheckBox48.ZColumnName = "home_button_launch_current_patients"
        Me.SwCheckBox48.ZControlId = 0
        Me.SwCheckBox48.ZDatabaseValue = Nothing
        Me.SwCheckBox48.ZIsKey = False
        Me.SwCheckBox48.ZSaveValue = "Y"
        Me.SwCheckBox48.ZTableName = Nothing
        '
        'SwCheckBox47
        '
        Me.SwCheckBox47.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox47.Location = New System.Drawing.Point(21, 440)
        Me.SwCheckBox47.Name = "SwCheckBox47"
        Me.SwCheckBox47.Size = New System.Drawing.Size(320, 24)
        Me.SwCheckBox47.TabIndex = 26
        Me.SwCheckBox47.Text = "Auto Load images when patient selected"
        Me.SwCheckBox47.UseVisualStyleBackColor = False
        Me.SwCheckBox47.ZCheckedColor = 0
        Me.SwCheckBox47.ZColumnName = "auto_load_external_images"
        Me.SwCheckBox47.ZControlId = 0
        Me.SwCheckBox47.ZDatabaseValue = Nothing
        Me.SwCheckBox47.ZIsKey = False
        Me.SwCheckBox47.ZSaveValue = "Y"
        Me.SwCheckBox47.ZTableName = Nothing
        '
        'SwLabel41
        '
        Me.SwLabel41.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel41.Location = New System.Drawing.Point(8, 360)
        Me.SwLabel41.Name = "SwLabel41"
        Me.SwLabel41.Size = New System.Drawing.Size(616, 40)
        Me.SwLabel41.TabIndex = 22
        Me.SwLabel41.Text = "If you have images that are in folders by the Patient Id in your billing system an" & _
            "d you wish to have those images show up in ChiroWrite, indicate the path to thos" & _
            "e images below"
        Me.SwLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel41.ZControlId = 0
        '
        'SwFileOpen9
        '
        Me.SwFileOpen9.Image = CType(resources.GetObject("SwFileOpen9.Image"), System.Drawing.Image)
        Me.SwFileOpen9.Location = New System.Drawing.Point(541, 408)
        Me.SwFileOpen9.MyFieldToUpdate = Me.SwTextBox10
        Me.SwFileOpen9.Name = "SwFileOpen9"
        Me.SwFileOpen9.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen9.TabIndex = 25
        Me.SwFileOpen9.ZFolderOnly = True
        '
        'SwTextBox10
        '
        Me.SwTextBox10.EnableSpellChecking = False
        Me.SwTextBox10.Location = New System.Drawing.Point(173, 408)
        Me.SwTextBox10.MaxLength = 100
        Me.SwTextBox10.Name = "SwTextBox10"
        Me.SwTextBox10.Size = New System.Drawing.Size(368, 24)
        Me.SwTextBox10.TabIndex = 24
        Me.SwTextBox10.Z_Val_FieldReference = Nothing
        Me.SwTextBox10.Z_Val_MaskEdit = ""
        Me.SwTextBox10.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox10.Z_Val_Required = False
        Me.SwTextBox10.Z_Val_ShowErrorIcon = False
        Me.SwTextBox10.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox10.Z_Val_ValidText = Nothing
        Me.SwTextBox10.ZColumnName = "image_import_path"
        Me.SwTextBox10.ZControlId = 0
        Me.SwTextBox10.ZDataType = Nothing
        Me.SwTextBox10.ZIsKey = False
        Me.SwTextBox10.ZNotesMiscKey = False
        Me.SwTextBox10.ZScreenPartId = 0
        Me.SwTextBox10.ZTableName = Nothing
        '
        'SwLabel40
        '
        Me.SwLabel40.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel40.Location = New System.Drawing.Point(21, 408)
        Me.SwLabel40.Name = "SwLabel40"
        Me.SwLabel40.Size = New System.Drawing.Size(160, 23)
        Me.SwLabel40.TabIndex = 23
        Me.SwLabel40.Text = "Existing Images Path:"
        Me.SwLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel40.ZControlId = 0
        '
        'cbDisableUpdateCheck
        '
        Me.cbDisableUpdateCheck.BackColor = System.Drawing.Color.Transparent
        Me.cbDisableUpdateCheck.Location = New System.Drawing.Point(360, 520)
        Me.cbDisableUpdateCheck.Name = "cbDisableUpdateCheck"
        Me.cbDisableUpdateCheck.Size = New System.Drawing.Size(304, 24)
        Me.cbDisableUpdateCheck.TabIndex = 31
        Me.cbDisableUpdateCheck.Text = "Disable Checking for updates on startup"
        Me.cbDisableUpdateCheck.UseVisualStyleBackColor = False
        Me.cbDisableUpdateCheck.ZCheckedColor = 0
        Me.cbDisableUpdateCheck.ZColumnName = "check_for_updates"
        Me.cbDisableUpdateCheck.ZControlId = 0
        Me.cbDisableUpdateCheck.ZDatabaseValue = Nothing
        Me.cbDisableUpdateCheck.ZIsKey = False
        Me.cbDisableUpdateCheck.ZSaveValue = "N"
        Me.cbDisableUpdateCheck.ZTableName = Nothing
        '
        'SwCheckBox9
        '
        Me.SwCheckBox9.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox9.Location = New System.Drawing.Point(8, 328)
        Me.SwCheckBox9.Name = "SwCheckBox9"
        Me.SwCheckBox9.Size = New System.Drawing.Size(304, 24)
        Me.SwCheckBox9.TabIndex = 21
        Me.SwCheckBox9.Text = "Copy image drawings from visit to visit"
        Me.SwCheckBox9.UseVisualStyleBackColor = False
        Me.SwCheckBox9.ZCheckedColor = 0
        Me.SwCheckBox9.ZColumnName = "copy_image_data"
        Me.SwCheckBox9.ZControlId = 0
        Me.SwCheckBox9.ZDatabaseValue = Nothing
        Me.SwCheckBox9.ZIsKey = False
        Me.SwCheckBox9.ZSaveValue = "Y"
        Me.SwCheckBox9.ZTableName = Nothing
        '
        'tpGlobal2
        '
        Me.tpGlobal2.Controls.Add(Me.SwCheckBox147)
        Me.tpGlobal2.Controls.Add(Me.SwCheckBox139)
        Me.tpGlobal2.Controls.Add(Me.SwPanel23)
        Me.tpGlobal2.Controls.Add(Me.SwLabel73)
        Me.tpGlobal2.Controls.Add(Me.SwPanel19)
        Me.tpGlobal2.Controls.Add(Me.SwLabel61)
        Me.tpGlobal2.Controls.Add(Me.SwPanel12)
        Me.tpGlobal2.Controls.Add(Me.SwCheckBox62)
        Me.tpGlobal2.Controls.Add(Me.SwPanel8)
        Me.tpGlobal2.Controls.Add(Me.SwLabel42)
        Me.tpGlobal2.Controls.Add(Me.SwCheckBox45)
        Me.tpGlobal2.Controls.Add(Me.SwCheckBox44)
        Me.tpGlobal2.Controls.Add(Me.SwCheckBox43)
        Me.tpGlobal2.Controls.Add(Me.SwCheckBox17)
        Me.tpGlobal2.Controls.Add(Me.SwCheckBox15)
        Me.tpGlobal2.Controls.Add(Me.SwLabel19)
        Me.tpGlobal2.Controls.Add(Me.SwCheckBox14)
        Me.tpGlobal2.Controls.Add(Me.SwLabel17)
        Me.tpGlobal2.Controls.Add(Me.SwPanel3)
        Me.tpGlobal2.Controls.Add(Me.cmbRehabDefault)
        Me.tpGlobal2.Controls.Add(Me.SwLabel16)
        Me.tpGlobal2.Controls.Add(Me.cmbAdjunctiveDefault)
        Me.tpGlobal2.Controls.Add(Me.SwLabel15)
        Me.tpGlobal2.Controls.Add(Me.cmbAdjustmentDefault)
        Me.tpGlobal2.Controls.Add(Me.SwLabel14)
        Me.tpGlobal2.Controls.Add(Me.cmbExternalExamWorkflow)
        Me.tpGlobal2.Controls.Add(Me.SwLabel13)
        Me.tpGlobal2.Controls.Add(Me.cmbExternalSoapWorkflow)
        Me.tpGlobal2.Controls.Add(Me.SwLabel12)
        Me.tpGlobal2.Location = New System.Drawing.Point(4, 27)
        Me.tpGlobal2.Name = "tpGlobal2"
        Me.tpGlobal2.Size = New System.Drawing.Size(874, 577)
        Me.tpGlobal2.TabIndex = 3
        Me.tpGlobal2.Text = "Global 2"
        '
        'SwCheckBox147
        '
        Me.SwCheckBox147.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox147.Location = New System.Drawing.Point(251, 304)
        Me.SwCheckBox147.Name = "SwCheckBox147"
        Me.SwCheckBox147.Size = New System.Drawing.Size(216, 24)
        Me.SwCheckBox147.TabIndex = 96
        Me.SwCheckBox147.Text = "Enable Australian Settings"
        Me.SwCheckBox147.UseVisualStyleBackColor = False
        Me.SwCheckBox147.ZCheckedColor = 0
        Me.SwCheckBox147.ZColumnName = "enable_australian_settings"
        Me.SwCheckBox147.ZControlId = 0
        Me.SwCheckBox147.ZDatabaseValue = Nothing
        Me.SwCheckBox147.ZIsKey = False
        Me.SwCheckBox147.ZSaveValue = "CAN"
        Me.SwCheckBox147.ZTableName = Nothing
        '
        'SwCheckBox139
        '
        Me.SwCheckBox139.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox139.Location = New System.Drawing.Point(461, 376)
        Me.SwCheckBox139.Name = "SwCheckBox139"
        Me.SwCheckBox139.Size = New System.Drawing.Size(404, 24)
        Me.SwCheckBox139.TabIndex = 95
        Me.SwCheckBox139.Text = "Auto check out Appointments on Note Complete"
        Me.SwCheckBox139.UseVisualStyleBackColor = False
        Me.SwCheckBox139.ZCheckedColor = 0
        Me.SwCheckBox139.ZColumnName = "auto_check_out_appointments"
        Me.SwCheckBox139.ZControlId = 0
        Me.SwCheckBox139.ZDatabaseValue = Nothing
        Me.SwCheckBox139.ZIsKey = False
        Me.SwCheckBox139.ZSaveValue = "Y"
        Me.SwCheckBox139.ZTableName = Nothing
        '
        'SwPanel23
        '
        Me.SwPanel23.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel23.Controls.Add(Me.SwRadioButton57)
        Me.SwPanel23.Controls.Add(Me.SwLabel82)
        Me.SwPanel23.Controls.Add(Me.SwRadioButton55)
        Me.SwPanel23.Controls.Add(Me.SwRadioButton56)
        Me.SwPanel23.Location = New System.Drawing.Point(5, 400)
        Me.SwPanel23.Name = "SwPanel23"
        Me.SwPanel23.Size = New System.Drawing.Size(837, 24)
        Me.SwPanel23.TabIndex = 94
        Me.SwPanel23.ZColumnName = ""
        Me.SwPanel23.ZPanelType = Melralin.Solutions.swWindowControls.FamilyPanelType.HORIZONTAL
        '
        'SwRadioButton57
        '
        Me.SwRadioButton57.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton57.Location = New System.Drawing.Point(380, 0)
        Me.SwRadioButton57.Name = "SwRadioButton57"
        Me.SwRadioButton57.Size = New System.Drawing.Size(101, 24)
        Me.SwRadioButton57.TabIndex = 94
        Me.SwRadioButton57.Text = "External Id"
        Me.SwRadioButton57.UseVisualStyleBackColor = False
        Me.SwRadioButton57.ZCheckedColor = 0
        Me.SwRadioButton57.ZColumnName = "show_external_patient_no"
        Me.SwRadioButton57.ZControlId = 0
        Me.SwRadioButton57.ZDatabaseValue = Nothing
        Me.SwRadioButton57.ZFamily = 0
        Me.SwRadioButton57.ZIsKey = False
        Me.SwRadioButton57.ZSaveValue = "2"
        Me.SwRadioButton57.ZTableName = Nothing
        '
        'SwLabel82
        '
        Me.SwLabel82.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel82.Location = New System.Drawing.Point(3, 0)
        Me.SwLabel82.Name = "SwLabel82"
        Me.SwLabel82.Size = New System.Drawing.Size(176, 24)
        Me.SwLabel82.TabIndex = 93
        Me.SwLabel82.Text = "Show Id on Toolbar:"
        Me.SwLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel82.ZControlId = 0
        '
        'SwRadioButton55
        '
        Me.SwRadioButton55.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton55.Location = New System.Drawing.Point(182, 0)
        Me.SwRadioButton55.Name = "SwRadioButton55"
        Me.SwRadioButton55.Size = New System.Drawing.Size(176, 24)
        Me.SwRadioButton55.TabIndex = 0
        Me.SwRadioButton55.Text = "External Patient No."
        Me.SwRadioButton55.UseVisualStyleBackColor = False
        Me.SwRadioButton55.ZCheckedColor = 0
        Me.SwRadioButton55.ZColumnName = "show_external_patient_no"
        Me.SwRadioButton55.ZControlId = 0
        Me.SwRadioButton55.ZDatabaseValue = Nothing
        Me.SwRadioButton55.ZFamily = 1
        Me.SwRadioButton55.ZIsKey = False
        Me.SwRadioButton55.ZSaveValue = "Y"
        Me.SwRadioButton55.ZTableName = Nothing
        '
        'SwRadioButton56
        '
        Me.SwRadioButton56.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton56.Location = New System.Drawing.Point(502, 0)
        Me.SwRadioButton56.Name = "SwRadioButton56"
        Me.SwRadioButton56.Size = New System.Drawing.Size(227, 24)
        Me.SwRadioButton56.TabIndex = 1
        Me.SwRadioButton56.Text = "Chirowrite Internal Patient Id"
        Me.SwRadioButton56.UseVisualStyleBackColor = False
        Me.SwRadioButton56.ZCheckedColor = 0
        Me.SwRadioButton56.ZColumnName = "show_external_patient_no"
        Me.SwRadioButton56.ZControlId = 0
        Me.SwRadioButton56.ZDatabaseValue = Nothing
        Me.SwRadioButton56.ZFamily = 0
        Me.SwRadioButton56.ZIsKey = False
        Me.SwRadioButton56.ZSaveValue = "1"
        Me.SwRadioButton56.ZTableName = Nothing
        '
        'SwLabel73
        '
        Me.SwLabel73.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel73.Location = New System.Drawing.Point(8, 553)
        Me.SwLabel73.Name = "SwLabel73"
        Me.SwLabel73.Size = New System.Drawing.Size(112, 24)
        Me.SwLabel73.TabIndex = 91
        Me.SwLabel73.Text = "Order Plan:"
        Me.SwLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel73.ZControlId = 0
        '
        'SwPanel19
        '
        Me.SwPanel19.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel19.Controls.Add(Me.SwRadioButton46)
        Me.SwPanel19.Controls.Add(Me.SwRadioButton47)
        Me.SwPanel19.Location = New System.Drawing.Point(120, 553)
        Me.SwPanel19.Name = "SwPanel19"
        Me.SwPanel19.Size = New System.Drawing.Size(456, 24)
        Me.SwPanel19.TabIndex = 92
        Me.SwPanel19.ZColumnName = ""
        Me.SwPanel19.ZPanelType = Melralin.Solutions.swWindowControls.FamilyPanelType.HORIZONTAL
        '
        'SwRadioButton46
        '
        Me.SwRadioButton46.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton46.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton46.Name = "SwRadioButton46"
        Me.SwRadioButton46.Size = New System.Drawing.Size(136, 24)
        Me.SwRadioButton46.TabIndex = 0
        Me.SwRadioButton46.Text = "Default"
        Me.SwRadioButton46.UseVisualStyleBackColor = False
        Me.SwRadioButton46.ZCheckedColor = 0
        Me.SwRadioButton46.ZColumnName = "plan_sort_order"
        Me.SwRadioButton46.ZControlId = 0
        Me.SwRadioButton46.ZDatabaseValue = Nothing
        Me.SwRadioButton46.ZFamily = 1
        Me.SwRadioButton46.ZIsKey = False
        Me.SwRadioButton46.ZSaveValue = "Def"
        Me.SwRadioButton46.ZTableName = Nothing
        '
        'SwRadioButton47
        '
        Me.SwRadioButton47.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton47.Location = New System.Drawing.Point(192, 0)
        Me.SwRadioButton47.Name = "SwRadioButton47"
        Me.SwRadioButton47.Size = New System.Drawing.Size(136, 24)
        Me.SwRadioButton47.TabIndex = 1
        Me.SwRadioButton47.Text = "Order Entered"
        Me.SwRadioButton47.UseVisualStyleBackColor = False
        Me.SwRadioButton47.ZCheckedColor = 0
        Me.SwRadioButton47.ZColumnName = "plan_sort_order"
        Me.SwRadioButton47.ZControlId = 0
        Me.SwRadioButton47.ZDatabaseValue = Nothing
        Me.SwRadioButton47.ZFamily = 0
        Me.SwRadioButton47.ZIsKey = False
        Me.SwRadioButton47.ZSaveValue = "Key"
        Me.SwRadioButton47.ZTableName = Nothing
        '
        'SwLabel61
        '
        Me.SwLabel61.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel61.Location = New System.Drawing.Point(8, 528)
        Me.SwLabel61.Name = "SwLabel61"
        Me.SwLabel61.Size = New System.Drawing.Size(112, 24)
        Me.SwLabel61.TabIndex = 89
        Me.SwLabel61.Text = "Order Charges:"
        Me.SwLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel61.ZControlId = 0
        '
        'SwPanel12
        '
        Me.SwPanel12.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel12.Controls.Add(Me.SwRadioButton27)
        Me.SwPanel12.Controls.Add(Me.SwRadioButton28)
        Me.SwPanel12.Location = New System.Drawing.Point(120, 528)
        Me.SwPanel12.Name = "SwPanel12"
        Me.SwPanel12.Size = New System.Drawing.Size(456, 24)
        Me.SwPanel12.TabIndex = 90
        Me.SwPanel12.ZColumnName = ""
        Me.SwPanel12.ZPanelType = Melralin.Solutions.swWindowControls.FamilyPanelType.HORIZONTAL
        '
        'SwRadioButton27
        '
        Me.SwRadioButton27.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton27.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton27.Name = "SwRadioButton27"
        Me.SwRadioButton27.Size = New System.Drawing.Size(136, 24)
        Me.SwRadioButton27.TabIndex = 0
        Me.SwRadioButton27.Text = "Procedure Code"
        Me.SwRadioButton27.UseVisualStyleBackColor = False
        Me.SwRadioButton27.ZCheckedColor = 0
        Me.SwRadioButton27.ZColumnName = "charges_sort_order"
        Me.SwRadioButton27.ZControlId = 0
        Me.SwRadioButton27.ZDatabaseValue = Nothing
        Me.SwRadioButton27.ZFamily = 1
        Me.SwRadioButton27.ZIsKey = False
        Me.SwRadioButton27.ZSaveValue = "Code"
        Me.SwRadioButton27.ZTableName = Nothing
        '
        'SwRadioButton28
        '
        Me.SwRadioButton28.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton28.Location = New System.Drawing.Point(192, 0)
        Me.SwRadioButton28.Name = "SwRadioButton28"
        Me.SwRadioButton28.Size = New System.Drawing.Size(136, 24)
        Me.SwRadioButton28.TabIndex = 1
        Me.SwRadioButton28.Text = "Order Entered"
        Me.SwRadioButton28.UseVisualStyleBackColor = False
        Me.SwRadioButton28.ZCheckedColor = 0
        Me.SwRadioButton28.ZColumnName = "charges_sort_order"
        Me.SwRadioButton28.ZControlId = 0
        Me.SwRadioButton28.ZDatabaseValue = Nothing
        Me.SwRadioButton28.ZFamily = 0
        Me.SwRadioButton28.ZIsKey = False
        Me.SwRadioButton28.ZSaveValue = "Key"
        Me.SwRadioButton28.ZTableName = Nothing
        '
        'SwCheckBox62
        '
        Me.SwCheckBox62.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox62.Location = New System.Drawing.Point(352, 176)
        Me.SwCheckBox62.Name = "SwCheckBox62"
        Me.SwCheckBox62.Size = New System.Drawing.Size(304, 24)
        Me.SwCheckBox62.TabIndex = 88
        Me.SwCheckBox62.Text = "Set Pain to ""No"" when defaults selected"
        Me.SwCheckBox62.UseVisualStyleBackColor = False
        Me.SwCheckBox62.ZCheckedColor = 0
        Me.SwCheckBox62.ZColumnName = "rom_cmb_default"
        Me.SwCheckBox62.ZControlId = 0
        Me.SwCheckBox62.ZDatabaseValue = Nothing
        Me.SwCheckBox62.ZIsKey = False
        Me.SwCheckBox62.ZSaveValue = "Y"
        Me.SwCheckBox62.ZTableName = Nothing
        '
        'SwPanel8
        '
        Me.SwPanel8.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel8.Controls.Add(Me.SwRadioButton26)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton15)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton16)
        Me.SwPanel8.Location = New System.Drawing.Point(88, 448)
        Me.SwPanel8.Name = "SwPanel8"
        Me.SwPanel8.Size = New System.Drawing.Size(488, 72)
        Me.SwPanel8.TabIndex = 85
        Me.SwPanel8.ZColumnName = ""
        Me.SwPanel8.ZPanelType = Melralin.Solutions.swWindowControls.FamilyPanelType.HORIZONTAL
        '
        'SwRadioButton26
        '
        Me.SwRadioButton26.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton26.Location = New System.Drawing.Point(0, 48)
        Me.SwRadioButton26.Name = "SwRadioButton26"
        Me.SwRadioButton26.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton26.TabIndex = 2
        Me.SwRadioButton26.Text = "Order Entered"
        Me.SwRadioButton26.UseVisualStyleBackColor = False
        Me.SwRadioButton26.ZCheckedColor = 0
        Me.SwRadioButton26.ZColumnName = "treatment_sort_order"
        Me.SwRadioButton26.ZControlId = 0
        Me.SwRadioButton26.ZDatabaseValue = Nothing
        Me.SwRadioButton26.ZFamily = 0
        Me.SwRadioButton26.ZIsKey = False
        Me.SwRadioButton26.ZSaveValue = "Key"
        Me.SwRadioButton26.ZTableName = Nothing
        '
        'SwRadioButton15
        '
        Me.SwRadioButton15.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton15.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton15.Name = "SwRadioButton15"
        Me.SwRadioButton15.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton15.TabIndex = 0
        Me.SwRadioButton15.Text = "Area"
        Me.SwRadioButton15.UseVisualStyleBackColor = False
        Me.SwRadioButton15.ZCheckedColor = 0
        Me.SwRadioButton15.ZColumnName = "treatment_sort_order"
        Me.SwRadioButton15.ZControlId = 0
    End Sub
End Class
