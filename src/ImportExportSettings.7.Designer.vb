Partial Public Class ImportExportSettings
    Inherits Melralin.Solutions.swfrmStandardSave.swfrmStandardSave

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportExportSettings))

        '
        'SwTextBox31
        '
        Me.SwTextBox31.Name = "SwTextBox31"
        Me.SwTextBox31.Size = New System.Drawing.Size(144, 24)
        Me.SwTextBox31.TabIndex = 15
        Me.SwTextBox31.Z_Val_FieldReference = Nothing
        Me.SwTextBox31.Z_Val_MaskEdit = ""
        Me.SwTextBox31.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox31.Z_Val_Required = False
        Me.SwTextBox31.Z_Val_ShowErrorIcon = False
        Me.SwTextBox31.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox31.Z_Val_ValidText = Nothing
        Me.SwTextBox31.ZColumnName = "generic_import_every"
        Me.SwTextBox31.ZControlId = 0
        Me.SwTextBox31.ZDataType = Nothing
        Me.SwTextBox31.ZIsKey = False
        Me.SwTextBox31.ZNotesMiscKey = False
        Me.SwTextBox31.ZScreenPartId = 0
        Me.SwTextBox31.ZTableName = Nothing
        '
        'SwLabel63
        '
        Me.SwLabel63.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel63.Location = New System.Drawing.Point(32, 224)
        Me.SwLabel63.Name = "SwLabel63"
        Me.SwLabel63.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel63.TabIndex = 14
        Me.SwLabel63.Text = "Import Every:"
        Me.SwLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel63.ZControlId = 0
        '
        'SwLabel64
        '
        Me.SwLabel64.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel64.Location = New System.Drawing.Point(32, 64)
        Me.SwLabel64.Name = "SwLabel64"
        Me.SwLabel64.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel64.TabIndex = 2
        Me.SwLabel64.Text = "Import Location:"
        Me.SwLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel64.ZControlId = 0
        '
        'SwCheckBox14
        '
        Me.SwCheckBox14.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox14.Location = New System.Drawing.Point(8, 32)
        Me.SwCheckBox14.Name = "SwCheckBox14"
        Me.SwCheckBox14.Size = New System.Drawing.Size(288, 24)
        Me.SwCheckBox14.TabIndex = 1
        Me.SwCheckBox14.Text = "Enable ChiroWrite Generic Integration"
        Me.SwCheckBox14.UseVisualStyleBackColor = False
        Me.SwCheckBox14.ZCheckedColor = 0
        Me.SwCheckBox14.ZColumnName = "enable_generic"
        Me.SwCheckBox14.ZControlId = 0
        Me.SwCheckBox14.ZDatabaseValue = Nothing
        Me.SwCheckBox14.ZIsKey = False
        Me.SwCheckBox14.ZSaveValue = "Y"
        Me.SwCheckBox14.ZTableName = Nothing
        '
        'SwTextBox32
        '
        Me.SwTextBox32.EnableSpellChecking = False
        Me.SwTextBox32.Location = New System.Drawing.Point(160, 96)
        Me.SwTextBox32.MaxLength = 20
        Me.SwTextBox32.Name = "SwTextBox32"
        Me.SwTextBox32.Size = New System.Drawing.Size(144, 24)
        Me.SwTextBox32.TabIndex = 6
        Me.SwTextBox32.Z_Val_FieldReference = Nothing
        Me.SwTextBox32.Z_Val_MaskEdit = ""
        Me.SwTextBox32.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox32.Z_Val_Required = False
        Me.SwTextBox32.Z_Val_ShowErrorIcon = False
        Me.SwTextBox32.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox32.Z_Val_ValidText = Nothing
        Me.SwTextBox32.ZColumnName = "generic_patient_file"
        Me.SwTextBox32.ZControlId = 0
        Me.SwTextBox32.ZDataType = Nothing
        Me.SwTextBox32.ZIsKey = False
        Me.SwTextBox32.ZNotesMiscKey = False
        Me.SwTextBox32.ZScreenPartId = 0
        Me.SwTextBox32.ZTableName = Nothing
        '
        'SwLabel65
        '
        Me.SwLabel65.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel65.Location = New System.Drawing.Point(32, 96)
        Me.SwLabel65.Name = "SwLabel65"
        Me.SwLabel65.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel65.TabIndex = 5
        Me.SwLabel65.Text = "Patient File:"
        Me.SwLabel65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel65.ZControlId = 0
        '
        'SwLabel66
        '
        Me.SwLabel66.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel66.Location = New System.Drawing.Point(32, 160)
        Me.SwLabel66.Name = "SwLabel66"
        Me.SwLabel66.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel66.TabIndex = 9
        Me.SwLabel66.Text = "Export Location:"
        Me.SwLabel66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel66.ZControlId = 0
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.SwLabel77)
        Me.TabPage7.Controls.Add(Me.SwTextBox39)
        Me.TabPage7.Controls.Add(Me.SwLabel76)
        Me.TabPage7.Controls.Add(Me.SwTextBox36)
        Me.TabPage7.Controls.Add(Me.SwLabel73)
        Me.TabPage7.Controls.Add(Me.SwFileOpen15)
        Me.TabPage7.Controls.Add(Me.SwTextBox37)
        Me.TabPage7.Controls.Add(Me.SwLabel74)
        Me.TabPage7.Controls.Add(Me.SwFileOpen16)
        Me.TabPage7.Controls.Add(Me.SwTextBox38)
        Me.TabPage7.Controls.Add(Me.SwLabel75)
        Me.TabPage7.Controls.Add(Me.SwLabel49)
        Me.TabPage7.Controls.Add(Me.SwTextBox23)
        Me.TabPage7.Controls.Add(Me.SwLabel48)
        Me.TabPage7.Controls.Add(Me.SwTextBox22)
        Me.TabPage7.Controls.Add(Me.SwLabel47)
        Me.TabPage7.Controls.Add(Me.SwLabel46)
        Me.TabPage7.Controls.Add(Me.SwTextBox18)
        Me.TabPage7.Controls.Add(Me.SwLabel45)
        Me.TabPage7.Location = New System.Drawing.Point(4, 27)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(650, 417)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Misc."
        '
        'SwLabel77
        '
        Me.SwLabel77.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel77.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel77.Location = New System.Drawing.Point(8, 214)
        Me.SwLabel77.Name = "SwLabel77"
        Me.SwLabel77.Size = New System.Drawing.Size(536, 64)
        Me.SwLabel77.TabIndex = 8
        Me.SwLabel77.Text = resources.GetString("SwLabel77.Text")
        Me.SwLabel77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel77.ZControlId = 0
        '
        'SwTextBox39
        '
        Me.SwTextBox39.EnableSpellChecking = False
        Me.SwTextBox39.Location = New System.Drawing.Point(408, 312)
        Me.SwTextBox39.MaxLength = 20
        Me.SwTextBox39.Name = "SwTextBox39"
        Me.SwTextBox39.Size = New System.Drawing.Size(176, 24)
        Me.SwTextBox39.TabIndex = 15
        Me.SwTextBox39.Z_Val_FieldReference = Nothing
        Me.SwTextBox39.Z_Val_MaskEdit = ""
        Me.SwTextBox39.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox39.Z_Val_Required = False
        Me.SwTextBox39.Z_Val_ShowErrorIcon = False
        Me.SwTextBox39.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox39.Z_Val_ValidText = Nothing
        Me.SwTextBox39.ZColumnName = "substitute_with"
        Me.SwTextBox39.ZControlId = 0
        Me.SwTextBox39.ZDataType = Nothing
        Me.SwTextBox39.ZIsKey = False
        Me.SwTextBox39.ZNotesMiscKey = False
        Me.SwTextBox39.ZScreenPartId = 0
        Me.SwTextBox39.ZTableName = Nothing
        '
        'SwLabel76
        '
        Me.SwLabel76.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel76.Location = New System.Drawing.Point(359, 312)
        Me.SwLabel76.Name = "SwLabel76"
        Me.SwLabel76.Size = New System.Drawing.Size(52, 24)
        Me.SwLabel76.TabIndex = 14
        Me.SwLabel76.Text = "With:"
        Me.SwLabel76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel76.ZControlId = 0
        '
        'SwTextBox36
        '
        Me.SwTextBox36.EnableSpellChecking = False
        Me.SwTextBox36.Location = New System.Drawing.Point(136, 278)
        Me.SwTextBox36.MaxLength = 100
        Me.SwTextBox36.Name = "SwTextBox36"
        Me.SwTextBox36.Size = New System.Drawing.Size(448, 24)
        Me.SwTextBox36.TabIndex = 10
        Me.SwTextBox36.Z_Val_FieldReference = Nothing
        Me.SwTextBox36.Z_Val_MaskEdit = ""
        Me.SwTextBox36.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox36.Z_Val_Required = False
        Me.SwTextBox36.Z_Val_ShowErrorIcon = False
        Me.SwTextBox36.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox36.Z_Val_ValidText = Nothing
        Me.SwTextBox36.ZColumnName = "substitute_import_path"
        Me.SwTextBox36.ZControlId = 0
        Me.SwTextBox36.ZDataType = Nothing
        Me.SwTextBox36.ZIsKey = False
        Me.SwTextBox36.ZNotesMiscKey = False
        Me.SwTextBox36.ZScreenPartId = 0
        Me.SwTextBox36.ZTableName = Nothing
        '
        'SwLabel73
        '
        Me.SwLabel73.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel73.Location = New System.Drawing.Point(8, 278)
        Me.SwLabel73.Name = "SwLabel73"
        Me.SwLabel73.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel73.TabIndex = 9
        Me.SwLabel73.Text = "Import Location:"
        Me.SwLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel73.ZControlId = 0
        '
        'SwFileOpen15
        '
        Me.SwFileOpen15.Image = CType(resources.GetObject("SwFileOpen15.Image"), System.Drawing.Image)
        Me.SwFileOpen15.Location = New System.Drawing.Point(584, 278)
        Me.SwFileOpen15.MyFieldToUpdate = Me.SwTextBox36
        Me.SwFileOpen15.Name = "SwFileOpen15"
        Me.SwFileOpen15.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen15.TabIndex = 11
        Me.SwFileOpen15.ZFolderOnly = True
        '
        'SwTextBox37
        '
        Me.SwTextBox37.EnableSpellChecking = False
        Me.SwTextBox37.Location = New System.Drawing.Point(136, 310)
        Me.SwTextBox37.MaxLength = 20
        Me.SwTextBox37.Name = "SwTextBox37"
        Me.SwTextBox37.Size = New System.Drawing.Size(176, 24)
        Me.SwTextBox37.TabIndex = 13
        Me.SwTextBox37.Z_Val_FieldReference = Nothing
        Me.SwTextBox37.Z_Val_MaskEdit = ""
        Me.SwTextBox37.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox37.Z_Val_Required = False
        Me.SwTextBox37.Z_Val_ShowErrorIcon = False
        Me.SwTextBox37.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox37.Z_Val_ValidText = Nothing
        Me.SwTextBox37.ZColumnName = "substitute_replace"
        Me.SwTextBox37.ZControlId = 0
        Me.SwTextBox37.ZDataType = Nothing
        Me.SwTextBox37.ZIsKey = False
        Me.SwTextBox37.ZNotesMiscKey = False
        Me.SwTextBox37.ZScreenPartId = 0
        Me.SwTextBox37.ZTableName = Nothing
        '
        'SwLabel74
        '
        Me.SwLabel74.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel74.Location = New System.Drawing.Point(8, 310)
        Me.SwLabel74.Name = "SwLabel74"
        Me.SwLabel74.Size = New System.Drawing.Size(104, 24)
        Me.SwLabel74.TabIndex = 12
        Me.SwLabel74.Text = "Replace:"
        Me.SwLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel74.ZControlId = 0
        '
        'SwFileOpen16
        '
        Me.SwFileOpen16.Image = CType(resources.GetObject("SwFileOpen16.Image"), System.Drawing.Image)
        Me.SwFileOpen16.Location = New System.Drawing.Point(584, 342)
        Me.SwFileOpen16.MyFieldToUpdate = Me.SwTextBox38
        Me.SwFileOpen16.Name = "SwFileOpen16"
        Me.SwFileOpen16.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen16.TabIndex = 18
        Me.SwFileOpen16.ZFolderOnly = True
        '
        'SwTextBox38
        '
        Me.SwTextBox38.EnableSpellChecking = False
        Me.SwTextBox38.Location = New System.Drawing.Point(136, 342)
        Me.SwTextBox38.MaxLength = 100
        Me.SwTextBox38.Name = "SwTextBox38"
        Me.SwTextBox38.Size = New System.Drawing.Size(448, 24)
        Me.SwTextBox38.TabIndex = 17
        Me.SwTextBox38.Z_Val_FieldReference = Nothing
        Me.SwTextBox38.Z_Val_MaskEdit = ""
        Me.SwTextBox38.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox38.Z_Val_Required = False
        Me.SwTextBox38.Z_Val_ShowErrorIcon = False
        Me.SwTextBox38.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox38.Z_Val_ValidText = Nothing
        Me.SwTextBox38.ZColumnName = "substitute_export_path"
        Me.SwTextBox38.ZControlId = 0
        Me.SwTextBox38.ZDataType = Nothing
        Me.SwTextBox38.ZIsKey = False
        Me.SwTextBox38.ZNotesMiscKey = False
        Me.SwTextBox38.ZScreenPartId = 0
        Me.SwTextBox38.ZTableName = Nothing
        '
        'SwLabel75
        '
        Me.SwLabel75.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel75.Location = New System.Drawing.Point(8, 342)
        Me.SwLabel75.Name = "SwLabel75"
        Me.SwLabel75.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel75.TabIndex = 16
        Me.SwLabel75.Text = "Export Location:"
        Me.SwLabel75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel75.ZControlId = 0
        '
        'SwLabel49
        '
        Me.SwLabel49.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel49.Location = New System.Drawing.Point(8, 80)
        Me.SwLabel49.Name = "SwLabel49"
        Me.SwLabel49.Size = New System.Drawing.Size(536, 40)
        Me.SwLabel49.TabIndex = 1
        Me.SwLabel49.Text = "Enter criteria seperated by comma's.  For example *,# will cause items that have a" & _
            " * or # to not be imported."
        Me.SwLabel49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel49.ZControlId = 0
        '
        'SwTextBox23
        '
        Me.SwTextBox23.EnableSpellChecking = False
        Me.SwTextBox23.Location = New System.Drawing.Point(136, 184)
        Me.SwTextBox23.MaxLength = 20
        Me.SwTextBox23.Name = "SwTextBox23"
        Me.SwTextBox23.Size = New System.Drawing.Size(144, 24)
        Me.SwTextBox23.TabIndex = 7
        Me.SwTextBox23.Z_Val_FieldReference = Nothing
        Me.SwTextBox23.Z_Val_MaskEdit = ""
        Me.SwTextBox23.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox23.Z_Val_Required = False
        Me.SwTextBox23.Z_Val_ShowErrorIcon = False
        Me.SwTextBox23.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox23.Z_Val_ValidText = Nothing
        Me.SwTextBox23.ZColumnName = "skip_address_1"
        Me.SwTextBox23.ZControlId = 0
        Me.SwTextBox23.ZDataType = Nothing
        Me.SwTextBox23.ZIsKey = False
        Me.SwTextBox23.ZNotesMiscKey = False
        Me.SwTextBox23.ZScreenPartId = 0
        Me.SwTextBox23.ZTableName = Nothing
        '
        'SwLabel48
        '
        Me.SwLabel48.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel48.Location = New System.Drawing.Point(8, 184)
        Me.SwLabel48.Name = "SwLabel48"
        Me.SwLabel48.Size = New System.Drawing.Size(96, 24)
        Me.SwLabel48.TabIndex = 6
        Me.SwLabel48.Text = "Address 1:"
        Me.SwLabel48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel48.ZControlId = 0
        '
        'SwTextBox22
        '
        Me.SwTextBox22.EnableSpellChecking = False
        Me.SwTextBox22.Location = New System.Drawing.Point(136, 152)
        Me.SwTextBox22.MaxLength = 20
        Me.SwTextBox22.Name = "SwTextBox22"
        Me.SwTextBox22.Size = New System.Drawing.Size(144, 24)
        Me.SwTextBox22.TabIndex = 5
        Me.SwTextBox22.Z_Val_FieldReference = Nothing
        Me.SwTextBox22.Z_Val_MaskEdit = ""
        Me.SwTextBox22.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox22.Z_Val_Required = False
        Me.SwTextBox22.Z_Val_ShowErrorIcon = False
        Me.SwTextBox22.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox22.Z_Val_ValidText = Nothing
        Me.SwTextBox22.ZColumnName = "skip_first_name"
        Me.SwTextBox22.ZControlId = 0
        Me.SwTextBox22.ZDataType = Nothing
        Me.SwTextBox22.ZIsKey = False
        Me.SwTextBox22.ZNotesMiscKey = False
        Me.SwTextBox22.ZScreenPartId = 0
        Me.SwTextBox22.ZTableName = Nothing
        '
        'SwLabel47
        '
        Me.SwLabel47.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel47.Location = New System.Drawing.Point(8, 152)
        Me.SwLabel47.Name = "SwLabel47"
        Me.SwLabel47.Size = New System.Drawing.Size(96, 24)
        Me.SwLabel47.TabIndex = 4
        Me.SwLabel47.Text = "First Name:"
        Me.SwLabel47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel47.ZControlId = 0
        '
        'SwLabel46
        '
        Me.SwLabel46.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel46.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel46.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel46.Name = "SwLabel46"
        Me.SwLabel46.Size = New System.Drawing.Size(536, 64)
        Me.SwLabel46.TabIndex = 0
        Me.SwLabel46.Text = "When importing patients, it is sometimes necessary to not import all patients.  Th" & _
            "e following fields will allow the system to skip over patient records that meet " & _
            "the criteria entered."
        Me.SwLabel46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel46.ZControlId = 0
        '
        'SwTextBox18
        '
        Me.SwTextBox18.EnableSpellChecking = False
        Me.SwTextBox18.Location = New System.Drawing.Point(136, 120)
        Me.SwTextBox18.MaxLength = 20
        Me.SwTextBox18.Name = "SwTextBox18"
        Me.SwTextBox18.Size = New System.Drawing.Size(144, 24)
        Me.SwTextBox18.TabIndex = 3
        Me.SwTextBox18.Z_Val_FieldReference = Nothing
        Me.SwTextBox18.Z_Val_MaskEdit = ""
        Me.SwTextBox18.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox18.Z_Val_Required = False
        Me.SwTextBox18.Z_Val_ShowErrorIcon = False
        Me.SwTextBox18.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox18.Z_Val_ValidText = Nothing
        Me.SwTextBox18.ZColumnName = "skip_last_name"
        Me.SwTextBox18.ZControlId = 0
        Me.SwTextBox18.ZDataType = Nothing
        Me.SwTextBox18.ZIsKey = False
        Me.SwTextBox18.ZNotesMiscKey = False
        Me.SwTextBox18.ZScreenPartId = 0
        Me.SwTextBox18.ZTableName = Nothing
        '
        'SwLabel45
        '
        Me.SwLabel45.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel45.Location = New System.Drawing.Point(8, 120)
        Me.SwLabel45.Name = "SwLabel45"
        Me.SwLabel45.Size = New System.Drawing.Size(96, 24)
        Me.SwLabel45.TabIndex = 2
        Me.SwLabel45.Text = "Last Name:"
        Me.SwLabel45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel45.ZControlId = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.SwTextBox13)
        Me.TabPage6.Controls.Add(Me.SwLabel38)
        Me.TabPage6.Controls.Add(Me.SwLabel39)
        Me.TabPage6.Controls.Add(Me.SwTextBox15)
        Me.TabPage6.Controls.Add(Me.SwLabel40)
        Me.TabPage6.Controls.Add(Me.txtChiro8000ImportLocation)
        Me.TabPage6.Controls.Add(Me.SwLabel41)
        Me.TabPage6.Controls.Add(Me.SwTextBox21)
        Me.TabPage6.Controls.Add(Me.SwLabel42)
        Me.TabPage6.Controls.Add(Me.txtChiro8000ExportLocation)
        Me.TabPage6.Controls.Add(Me.SwLabel43)
        Me.TabPage6.Controls.Add(Me.SwFileOpen11)
        Me.TabPage6.Controls.Add(Me.SwFileOpen12)
        Me.TabPage6.Controls.Add(Me.SwLabel44)
        Me.TabPage6.Controls.Add(Me.SwCheckBox11)
        Me.TabPage6.Controls.Add(Me.SwCheckBox12)
        Me.TabPage6.Location = New System.Drawing.Point(4, 27)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(650, 417)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Chiro8000"
        '
        'SwTextBox13
        '
        Me.SwTextBox13.EnableSpellChecking = False
        Me.SwTextBox13.Location = New System.Drawing.Point(160, 192)
        Me.SwTextBox13.MaxLength = 20
        Me.SwTextBox13.Name = "SwTextBox13"
        Me.SwTextBox13.Size = New System.Drawing.Size(144, 24)
        Me.SwTextBox13.TabIndex = 12
        Me.SwTextBox13.Z_Val_FieldReference = Nothing
        Me.SwTextBox13.Z_Val_MaskEdit = ""
        Me.SwTextBox13.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox13.Z_Val_Required = False
        Me.SwTextBox13.Z_Val_ShowErrorIcon = False
        Me.SwTextBox13.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox13.Z_Val_ValidText = Nothing
        Me.SwTextBox13.ZColumnName = "chiro8000_export_file"
        Me.SwTextBox13.ZControlId = 0
        Me.SwTextBox13.ZDataType = Nothing
        Me.SwTextBox13.ZIsKey = False
        Me.SwTextBox13.ZNotesMiscKey = False
        Me.SwTextBox13.ZScreenPartId = 0
        Me.SwTextBox13.ZTableName = Nothing
        '
        'SwLabel38
        '
        Me.SwLabel38.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel38.Location = New System.Drawing.Point(32, 192)
        Me.SwLabel38.Name = "SwLabel38"
        Me.SwLabel38.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel38.TabIndex = 11
        Me.SwLabel38.Text = "Charges File:"
        Me.SwLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel38.ZControlId = 0
        '
        'SwLabel39
        '
        Me.SwLabel39.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel39.Location = New System.Drawing.Point(312, 224)
        Me.SwLabel39.Name = "SwLabel39"
        Me.SwLabel39.Size = New System.Drawing.Size(88, 24)
        Me.SwLabel39.TabIndex = 161
        Me.SwLabel39.Text = "Seconds"
        Me.SwLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel39.ZControlId = 0
        '
        'SwTextBox15
        '
        Me.SwTextBox15.EnableSpellChecking = False
        Me.SwTextBox15.Location = New System.Drawing.Point(160, 224)
        Me.SwTextBox15.MaxLength = 20
        Me.SwTextBox15.Name = "SwTextBox15"
        Me.SwTextBox15.Size = New System.Drawing.Size(144, 24)
        Me.SwTextBox15.TabIndex = 14
        Me.SwTextBox15.Z_Val_FieldReference = Nothing
        Me.SwTextBox15.Z_Val_MaskEdit = ""
        Me.SwTextBox15.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox15.Z_Val_Required = False
        Me.SwTextBox15.Z_Val_ShowErrorIcon = False
        Me.SwTextBox15.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox15.Z_Val_ValidText = Nothing
        Me.SwTextBox15.ZColumnName = "chiro8000_import_every"
        Me.SwTextBox15.ZControlId = 0
        Me.SwTextBox15.ZDataType = Nothing
        Me.SwTextBox15.ZIsKey = False
        Me.SwTextBox15.ZNotesMiscKey = False
        Me.SwTextBox15.ZScreenPartId = 0
        Me.SwTextBox15.ZTableName = Nothing
        '
        'SwLabel40
        '
        Me.SwLabel40.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel40.Location = New System.Drawing.Point(32, 224)
        Me.SwLabel40.Name = "SwLabel40"
        Me.SwLabel40.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel40.TabIndex = 13
        Me.SwLabel40.Text = "Import Every:"
        Me.SwLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel40.ZControlId = 0
        '
        'txtChiro8000ImportLocation
        '
        Me.txtChiro8000ImportLocation.EnableSpellChecking = False
        Me.txtChiro8000ImportLocation.Location = New System.Drawing.Point(160, 96)
        Me.txtChiro8000ImportLocation.MaxLength = 100
        Me.txtChiro8000ImportLocation.Name = "txtChiro8000ImportLocation"
        Me.txtChiro8000ImportLocation.Size = New System.Drawing.Size(448, 24)
        Me.txtChiro8000ImportLocation.TabIndex = 4
        Me.txtChiro8000ImportLocation.Z_Val_FieldReference = Nothing
        Me.txtChiro8000ImportLocation.Z_Val_MaskEdit = ""
        Me.txtChiro8000ImportLocation.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtChiro8000ImportLocation.Z_Val_Required = False
        Me.txtChiro8000ImportLocation.Z_Val_ShowErrorIcon = False
        Me.txtChiro8000ImportLocation.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtChiro8000ImportLocation.Z_Val_ValidText = Nothing
        Me.txtChiro8000ImportLocation.ZColumnName = "chiro8000_import_path"
        Me.txtChiro8000ImportLocation.ZControlId = 0
        Me.txtChiro8000ImportLocation.ZDataType = Nothing
        Me.txtChiro8000ImportLocation.ZIsKey = False
        Me.txtChiro8000ImportLocation.ZNotesMiscKey = False
        Me.txtChiro8000ImportLocation.ZScreenPartId = 0
        Me.txtChiro8000ImportLocation.ZTableName = Nothing
        '
        'SwLabel41
        '
        Me.SwLabel41.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel41.Location = New System.Drawing.Point(32, 96)
        Me.SwLabel41.Name = "SwLabel41"
        Me.SwLabel41.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel41.TabIndex = 3
        Me.SwLabel41.Text = "Import Location:"
        Me.SwLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel41.ZControlId = 0
        '
        'SwTextBox21
        '
        Me.SwTextBox21.EnableSpellChecking = False
        Me.SwTextBox21.Location = New System.Drawing.Point(160, 128)
        Me.SwTextBox21.MaxLength = 20
        Me.SwTextBox21.Name = "SwTextBox21"
        Me.SwTextBox21.Size = New System.Drawing.Size(144, 24)
        Me.SwTextBox21.TabIndex = 7
        Me.SwTextBox21.Z_Val_FieldReference = Nothing
        Me.SwTextBox21.Z_Val_MaskEdit = ""
        Me.SwTextBox21.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox21.Z_Val_Required = False
        Me.SwTextBox21.Z_Val_ShowErrorIcon = False
        Me.SwTextBox21.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox21.Z_Val_ValidText = Nothing
        Me.SwTextBox21.ZColumnName = "chiro8000_patient_file"
        Me.SwTextBox21.ZControlId = 0
        Me.SwTextBox21.ZDataType = Nothing
        Me.SwTextBox21.ZIsKey = False
        Me.SwTextBox21.ZNotesMiscKey = False
        Me.SwTextBox21.ZScreenPartId = 0
        Me.SwTextBox21.ZTableName = Nothing
        '
        'SwLabel42
        '
        Me.SwLabel42.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel42.Location = New System.Drawing.Point(32, 128)
        Me.SwLabel42.Name = "SwLabel42"
        Me.SwLabel42.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel42.TabIndex = 6
        Me.SwLabel42.Text = "Patient File:"
        Me.SwLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel42.ZControlId = 0
        '
        'txtChiro8000ExportLocation
        '
        Me.txtChiro8000ExportLocation.EnableSpellChecking = False
        Me.txtChiro8000ExportLocation.Location = New System.Drawing.Point(160, 160)
        Me.txtChiro8000ExportLocation.MaxLength = 100
        Me.txtChiro8000ExportLocation.Name = "txtChiro8000ExportLocation"
        Me.txtChiro8000ExportLocation.Size = New System.Drawing.Size(448, 24)
        Me.txtChiro8000ExportLocation.TabIndex = 9
        Me.txtChiro8000ExportLocation.Z_Val_FieldReference = Nothing
        Me.txtChiro8000ExportLocation.Z_Val_MaskEdit = ""
        Me.txtChiro8000ExportLocation.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtChiro8000ExportLocation.Z_Val_Required = False
        Me.txtChiro8000ExportLocation.Z_Val_ShowErrorIcon = False
        Me.txtChiro8000ExportLocation.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtChiro8000ExportLocation.Z_Val_ValidText = Nothing
        Me.txtChiro8000ExportLocation.ZColumnName = "chiro8000_export_path"
        Me.txtChiro8000ExportLocation.ZControlId = 0
        Me.txtChiro8000ExportLocation.ZDataType = Nothing
        Me.txtChiro8000ExportLocation.ZIsKey = False
        Me.txtChiro8000ExportLocation.ZNotesMiscKey = False
        Me.txtChiro8000ExportLocation.ZScreenPartId = 0
        Me.txtChiro8000ExportLocation.ZTableName = Nothing
        '
        'SwLabel43
        '
        Me.SwLabel43.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel43.Location = New System.Drawing.Point(32, 160)
        Me.SwLabel43.Name = "SwLabel43"
        Me.SwLabel43.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel43.TabIndex = 8
        Me.SwLabel43.Text = "Export Location:"
        Me.SwLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel43.ZControlId = 0
        '
        'SwFileOpen11
        '
        Me.SwFileOpen11.Image = CType(resources.GetObject("SwFileOpen11.Image"), System.Drawing.Image)
        Me.SwFileOpen11.Location = New System.Drawing.Point(608, 96)
        Me.SwFileOpen11.MyFieldToUpdate = Me.txtChiro8000ImportLocation
        Me.SwFileOpen11.Name = "SwFileOpen11"
        Me.SwFileOpen11.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen11.TabIndex = 5
        Me.SwFileOpen11.ZFolderOnly = True
        '
        'SwFileOpen12
        '
        Me.SwFileOpen12.Image = CType(resources.GetObject("SwFileOpen12.Image"), System.Drawing.Image)
        Me.SwFileOpen12.Location = New System.Drawing.Point(608, 160)
        Me.SwFileOpen12.MyFieldToUpdate = Me.txtChiro8000ExportLocation
        Me.SwFileOpen12.Name = "SwFileOpen12"
        Me.SwFileOpen12.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen12.TabIndex = 10
        Me.SwFileOpen12.ZFolderOnly = True
        '
        'SwLabel44
        '
        Me.SwLabel44.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel44.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel44.Location = New System.Drawing.Point(0, 8)
        Me.SwLabel44.Name = "SwLabel44"
        Me.SwLabel44.Size = New System.Drawing.Size(168, 23)
        Me.SwLabel44.TabIndex = 0
        Me.SwLabel44.Text = "Chiro8000 Settings"
        Me.SwLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel44.ZControlId = 0
        '
        'SwCheckBox11
        '
        Me.SwCheckBox11.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox11.Location = New System.Drawing.Point(8, 32)
        Me.SwCheckBox11.Name = "SwCheckBox11"
        Me.SwCheckBox11.Size = New System.Drawing.Size(280, 24)
        Me.SwCheckBox11.TabIndex = 1
        Me.SwCheckBox11.Text = "Enable Chiro8000 Integration"
        Me.SwCheckBox11.UseVisualStyleBackColor = False
        Me.SwCheckBox11.ZCheckedColor = 0
        Me.SwCheckBox11.ZColumnName = "enable_chiro8000"
        Me.SwCheckBox11.ZControlId = 0
        Me.SwCheckBox11.ZDatabaseValue = Nothing
        Me.SwCheckBox11.ZIsKey = False
        Me.SwCheckBox11.ZSaveValue = "Y"
        Me.SwCheckBox11.ZTableName = Nothing
        '
        'SwCheckBox12
        '
        Me.SwCheckBox12.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox12.Location = New System.Drawing.Point(32, 64)
        Me.SwCheckBox12.Name = "SwCheckBox12"
        Me.SwCheckBox12.Size = New System.Drawing.Size(416, 24)
        Me.SwCheckBox12.TabIndex = 2
        Me.SwCheckBox12.Text = "Automatically load Chiro8000 file on ChiroWrite startup"
        Me.SwCheckBox12.UseVisualStyleBackColor = False
        Me.SwCheckBox12.ZCheckedColor = 0
        Me.SwCheckBox12.ZColumnName = "chiro8000_auto_load"
        Me.SwCheckBox12.ZControlId = 0
        Me.SwCheckBox12.ZDatabaseValue = Nothing
        Me.SwCheckBox12.ZIsKey = False
        Me.SwCheckBox12.ZSaveValue = "Y"
        Me.SwCheckBox12.ZTableName = Nothing
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage10.Controls.Add(Me.cmbXRayCompany)
        Me.TabPage10.Controls.Add(Me.SwLabel82)
        Me.TabPage10.Controls.Add(Me.dtpFromDate)
        Me.TabPage10.Controls.Add(Me.dtpToDate)
        Me.TabPage10.Controls.Add(Me.lblTo)
        Me.TabPage10.Controls.Add(Me.lblFrom)
        Me.TabPage10.Controls.Add(Me.cmbImageTypeId)
        Me.TabPage10.Controls.Add(Me.SwLabel81)
        Me.TabPage10.Controls.Add(Me.cbBiokAutoImport)
        Me.TabPage10.Controls.Add(Me.pbNew)
        Me.TabPage10.Controls.Add(Me.SwTextBox40)
        Me.TabPage10.Controls.Add(Me.SwLabel78)
        Me.TabPage10.Controls.Add(Me.SwTextBox41)
        Me.TabPage10.Controls.Add(Me.SwLabel79)
        Me.TabPage10.Controls.Add(Me.SwTextBox42)
        Me.TabPage10.Controls.Add(Me.SwLabel80)
        Me.TabPage10.Controls.Add(Me.SwFileOpen17)
        Me.TabPage10.Controls.Add(Me.SwFileOpen18)
        Me.TabPage10.Location = New System.Drawing.Point(4, 27)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(650, 417)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "X-Rays"
        '
        'cmbXRayCompany
        '
        Me.cmbXRayCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbXRayCompany.Location = New System.Drawing.Point(134, 25)
        Me.cmbXRayCompany.Name = "cmbXRayCompany"
        Me.cmbXRayCompany.Size = New System.Drawing.Size(480, 26)
        Me.cmbXRayCompany.TabIndex = 27
        Me.cmbXRayCompany.ZColumnName = "xray_import_export_company"
        Me.cmbXRayCompany.ZComboBoxId = -129
        Me.cmbXRayCompany.ZControlId = 0
        Me.cmbXRayCompany.ZDataType = ""
        Me.cmbXRayCompany.ZIsKey = False
        Me.cmbXRayCompany.ZTableName = Nothing
        '
        'SwLabel82
        '
        Me.SwLabel82.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel82.Location = New System.Drawing.Point(7, 26)
        Me.SwLabel82.Name = "SwLabel82"
        Me.SwLabel82.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel82.TabIndex = 26
        Me.SwLabel82.Text = "Company:"
        Me.SwLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel82.ZControlId = 0
        '
        'dtpFromDate
        '
        Me.dtpFromDate.Checked = False
        Me.dtpFromDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFromDate.Location = New System.Drawing.Point(256, 219)
        Me.dtpFromDate.MaxDate = New Date(2120, 1, 1, 0, 0, 0, 0)
        Me.dtpFromDate.MinDate = New Date(1975, 1, 1, 0, 0, 0, 0)
        Me.dtpFromDate.Name = "dtpFromDate"
        Me.dtpFromDate.Size = New System.Drawing.Size(152, 24)
        Me.dtpFromDate.TabIndex = 25
        Me.dtpFromDate.ZColumnName = Nothing
        Me.dtpFromDate.ZControlId = 0
        Me.dtpFromDate.ZIsKey = False
        Me.dtpFromDate.ZTableName = Nothing
        '
        'dtpToDate
        '
        Me.dtpToDate.Checked = False
        Me.dtpToDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpToDate.Location = New System.Drawing.Point(462, 219)
        Me.dtpToDate.MaxDate = New Date(2120, 1, 1, 0, 0, 0, 0)
        Me.dtpToDate.MinDate = New Date(1975, 1, 1, 0, 0, 0, 0)
        Me.dtpToDate.Name = "dtpToDate"
        Me.dtpToDate.Size = New System.Drawing.Size(152, 24)
        Me.dtpToDate.TabIndex = 24
        Me.dtpToDate.ZColumnName = Nothing
        Me.dtpToDate.ZControlId = 0
        Me.dtpToDate.ZIsKey = False
        Me.dtpToDate.ZTableName = Nothing
        '
        'lblTo
        '
        Me.lblTo.BackColor = System.Drawing.Color.Transparent
        Me.lblTo.Location = New System.Drawing.Point(414, 219)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(40, 24)
        Me.lblTo.TabIndex = 23
        Me.lblTo.Text = "To:"
        Me.lblTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTo.ZControlId = 0
        '
        'lblFrom
        '
        Me.lblFrom.BackColor = System.Drawing.Color.Transparent
        Me.lblFrom.Location = New System.Drawing.Point(204, 219)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(64, 24)
        Me.lblFrom.TabIndex = 22
        Me.lblFrom.Text = "From:"
        Me.lblFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFrom.ZControlId = 0
    End Sub

End Class
