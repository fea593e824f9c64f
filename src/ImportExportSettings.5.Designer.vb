Imports melralin.solutions.CWGlobals
Imports melralin.Solutions.swWindowControls
Imports System.IO
Imports System.Math
Imports Microsoft.VisualBasic
Imports melralin.Solutions.dbhelper
Imports SocketTools.FtpClient


Partial Public Class ImportExportSettings
	Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    '*****************************************************************************************
    'Windows Form Designer generated code
    '*****************************************************************************************

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportExportSettings))
        'PMP tab
        'txtPMPCheckInOutFile
        Me.txtPMPCheckInOutFile.Z_Val_Required = False
        Me.txtPMPCheckInOutFile.Z_Val_ShowErrorIcon = False
        Me.txtPMPCheckInOutFile.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtPMPCheckInOutFile.Z_Val_ValidText = Nothing
        Me.txtPMPCheckInOutFile.ZColumnName = "pmp_check_in_out_file"
        Me.txtPMPCheckInOutFile.ZControlId = 0
        Me.txtPMPCheckInOutFile.ZDataType = Nothing
        Me.txtPMPCheckInOutFile.ZIsKey = False
        Me.txtPMPCheckInOutFile.ZNotesMiscKey = False
        Me.txtPMPCheckInOutFile.ZScreenPartId = 0
        Me.txtPMPCheckInOutFile.ZTableName = Nothing
        'SwLabel55
        Me.SwLabel55.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel55.Location = New System.Drawing.Point(32, 192)
        Me.SwLabel55.Name = "SwLabel55"
        Me.SwLabel55.Size = New System.Drawing.Size(136, 24)
        Me.SwLabel55.TabIndex = 10
        Me.SwLabel55.Text = "Check In/Out File:"
        Me.SwLabel55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel55.ZControlId = 0
        'txtPMPDoctorFile
        Me.txtPMPDoctorFile.EnableSpellChecking = False
        Me.txtPMPDoctorFile.Location = New System.Drawing.Point(160, 160)
        Me.txtPMPDoctorFile.MaxLength = 20
        Me.txtPMPDoctorFile.Name = "txtPMPDoctorFile"
        Me.txtPMPDoctorFile.Size = New System.Drawing.Size(144, 24)
        Me.txtPMPDoctorFile.TabIndex = 9
        Me.txtPMPDoctorFile.Z_Val_FieldReference = Nothing
        Me.txtPMPDoctorFile.Z_Val_MaskEdit = ""
        Me.txtPMPDoctorFile.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPMPDoctorFile.Z_Val_Required = False
        Me.txtPMPDoctorFile.Z_Val_ShowErrorIcon = False
        Me.txtPMPDoctorFile.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtPMPDoctorFile.Z_Val_ValidText = Nothing
        Me.txtPMPDoctorFile.ZColumnName = "pmp_doctor_file"
        Me.txtPMPDoctorFile.ZControlId = 0
        Me.txtPMPDoctorFile.ZDataType = Nothing
        Me.txtPMPDoctorFile.ZIsKey = False
        Me.txtPMPDoctorFile.ZNotesMiscKey = False
        Me.txtPMPDoctorFile.ZScreenPartId = 0
        Me.txtPMPDoctorFile.ZTableName = Nothing
        'SwLabel54
        Me.SwLabel54.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel54.Location = New System.Drawing.Point(32, 160)
        Me.SwLabel54.Name = "SwLabel54"
        Me.SwLabel54.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel54.TabIndex = 8
        Me.SwLabel54.Text = "Doctor File:"
        Me.SwLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel54.ZControlId = 0
        'txtPMPChargesFile
        Me.txtPMPChargesFile.EnableSpellChecking = False
        Me.txtPMPChargesFile.Location = New System.Drawing.Point(160, 256)
        Me.txtPMPChargesFile.MaxLength = 20
        Me.txtPMPChargesFile.Name = "txtPMPChargesFile"
        Me.txtPMPChargesFile.Size = New System.Drawing.Size(144, 24)
        Me.txtPMPChargesFile.TabIndex = 16
        Me.txtPMPChargesFile.Z_Val_FieldReference = Nothing
        Me.txtPMPChargesFile.Z_Val_MaskEdit = ""
        Me.txtPMPChargesFile.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPMPChargesFile.Z_Val_Required = False
        Me.txtPMPChargesFile.Z_Val_ShowErrorIcon = False
        Me.txtPMPChargesFile.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtPMPChargesFile.Z_Val_ValidText = Nothing
        Me.txtPMPChargesFile.ZColumnName = "pmp_export_file"
        Me.txtPMPChargesFile.ZControlId = 0
        Me.txtPMPChargesFile.ZDataType = Nothing
        Me.txtPMPChargesFile.ZIsKey = False
        Me.txtPMPChargesFile.ZNotesMiscKey = False
        Me.txtPMPChargesFile.ZScreenPartId = 0
        Me.txtPMPChargesFile.ZTableName = Nothing
        'SwLabel36
        Me.SwLabel36.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel36.Location = New System.Drawing.Point(32, 256)
        Me.SwLabel36.Name = "SwLabel36"
        Me.SwLabel36.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel36.TabIndex = 15
        Me.SwLabel36.Text = "Charges File:"
        Me.SwLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel36.ZControlId = 0
        'PMPImportFileOpen
        Me.PMPImportFileOpen.Image = CType(resources.GetObject("PMPImportFileOpen.Image"), System.Drawing.Image)
        Me.PMPImportFileOpen.Location = New System.Drawing.Point(608, 96)
        Me.PMPImportFileOpen.MyFieldToUpdate = Me.txtPMPImportPath
        Me.PMPImportFileOpen.Name = "PMPImportFileOpen"
        Me.PMPImportFileOpen.Size = New System.Drawing.Size(32, 25)
        Me.PMPImportFileOpen.TabIndex = 5
        Me.PMPImportFileOpen.ZFolderOnly = True
        'txtPMPImportPath
        Me.txtPMPImportPath.EnableSpellChecking = False
        Me.txtPMPImportPath.Location = New System.Drawing.Point(160, 96)
        Me.txtPMPImportPath.MaxLength = 100
        Me.txtPMPImportPath.Name = "txtPMPImportPath"
        Me.txtPMPImportPath.Size = New System.Drawing.Size(448, 24)
        Me.txtPMPImportPath.TabIndex = 4
        Me.txtPMPImportPath.Z_Val_FieldReference = Nothing
        Me.txtPMPImportPath.Z_Val_MaskEdit = ""
        Me.txtPMPImportPath.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPMPImportPath.Z_Val_Required = False
        Me.txtPMPImportPath.Z_Val_ShowErrorIcon = False
        Me.txtPMPImportPath.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtPMPImportPath.Z_Val_ValidText = Nothing
        Me.txtPMPImportPath.ZColumnName = "pmp_import_path"
        Me.txtPMPImportPath.ZControlId = 0
        Me.txtPMPImportPath.ZDataType = Nothing
        Me.txtPMPImportPath.ZIsKey = False
        Me.txtPMPImportPath.ZNotesMiscKey = False
        Me.txtPMPImportPath.ZScreenPartId = 0
        Me.txtPMPImportPath.ZTableName = Nothing
        'PMPExportFileOpen
        Me.PMPExportFileOpen.Image = CType(resources.GetObject("PMPExportFileOpen.Image"), System.Drawing.Image)
        Me.PMPExportFileOpen.Location = New System.Drawing.Point(608, 224)
        Me.PMPExportFileOpen.MyFieldToUpdate = Me.txtPMPExportPath
        Me.PMPExportFileOpen.Name = "PMPExportFileOpen"
        Me.PMPExportFileOpen.Size = New System.Drawing.Size(32, 25)
        Me.PMPExportFileOpen.TabIndex = 14
        Me.PMPExportFileOpen.ZFolderOnly = True
        'txtPMPExportPath
        Me.txtPMPExportPath.EnableSpellChecking = False
        Me.txtPMPExportPath.Location = New System.Drawing.Point(160, 224)
        Me.txtPMPExportPath.MaxLength = 100
        Me.txtPMPExportPath.Name = "txtPMPExportPath"
        Me.txtPMPExportPath.Size = New System.Drawing.Size(448, 24)
        Me.txtPMPExportPath.TabIndex = 13
        Me.txtPMPExportPath.Z_Val_FieldReference = Nothing
        Me.txtPMPExportPath.Z_Val_MaskEdit = ""
        Me.txtPMPExportPath.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPMPExportPath.Z_Val_Required = False
        Me.txtPMPExportPath.Z_Val_ShowErrorIcon = False
        Me.txtPMPExportPath.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtPMPExportPath.Z_Val_ValidText = Nothing
        Me.txtPMPExportPath.ZColumnName = "pmp_export_path"
        Me.txtPMPExportPath.ZControlId = 0
        Me.txtPMPExportPath.ZDataType = Nothing
        Me.txtPMPExportPath.ZIsKey = False
        Me.txtPMPExportPath.ZNotesMiscKey = False
        Me.txtPMPExportPath.ZScreenPartId = 0
        Me.txtPMPExportPath.ZTableName = Nothing
        'SwLabel24
        Me.SwLabel24.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel24.Location = New System.Drawing.Point(312, 288)
        Me.SwLabel24.Name = "SwLabel24"
        Me.SwLabel24.Size = New System.Drawing.Size(88, 24)
        Me.SwLabel24.TabIndex = 13
        Me.SwLabel24.Text = "Seconds"
        Me.SwLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel24.ZControlId = 0
        'txtPMPImportEvery
        Me.txtPMPImportEvery.EnableSpellChecking = False
        Me.txtPMPImportEvery.Location = New System.Drawing.Point(160, 288)
        Me.txtPMPImportEvery.MaxLength = 20
        Me.txtPMPImportEvery.Name = "txtPMPImportEvery"
        Me.txtPMPImportEvery.Size = New System.Drawing.Size(144, 24)
        Me.txtPMPImportEvery.TabIndex = 18
        Me.txtPMPImportEvery.Z_Val_FieldReference = Nothing
        Me.txtPMPImportEvery.Z_Val_MaskEdit = ""
        Me.txtPMPImportEvery.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPMPImportEvery.Z_Val_Required = False
        Me.txtPMPImportEvery.Z_Val_ShowErrorIcon = False
        Me.txtPMPImportEvery.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtPMPImportEvery.Z_Val_ValidText = Nothing
        Me.txtPMPImportEvery.ZColumnName = "pmp_import_every"
        Me.txtPMPImportEvery.ZControlId = 0
        Me.txtPMPImportEvery.ZDataType = Nothing
        Me.txtPMPImportEvery.ZIsKey = False
        Me.txtPMPImportEvery.ZNotesMiscKey = False
        Me.txtPMPImportEvery.ZScreenPartId = 0
        Me.txtPMPImportEvery.ZTableName = Nothing
        'SwLabel25
        Me.SwLabel25.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel25.Location = New System.Drawing.Point(32, 288)
        Me.SwLabel25.Name = "SwLabel25"
        Me.SwLabel25.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel25.TabIndex = 17
        Me.SwLabel25.Text = "Import Every:"
        Me.SwLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel25.ZControlId = 0
        'SwLabel26
        Me.SwLabel26.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel26.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel26.Location = New System.Drawing.Point(0, 8)
        Me.SwLabel26.Name = "SwLabel26"
        Me.SwLabel26.Size = New System.Drawing.Size(168, 23)
        Me.SwLabel26.TabIndex = 0
        Me.SwLabel26.Text = "PMP Settings"
        Me.SwLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel26.ZControlId = 0
        'SwLabel27
        Me.SwLabel27.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel27.Location = New System.Drawing.Point(32, 96)
        Me.SwLabel27.Name = "SwLabel27"
        Me.SwLabel27.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel27.TabIndex = 3
        Me.SwLabel27.Text = "Import Location:"
        Me.SwLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel27.ZControlId = 0
        'SwCheckBox5
        Me.SwCheckBox5.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox5.Location = New System.Drawing.Point(8, 32)
        Me.SwCheckBox5.Name = "SwCheckBox5"
        Me.SwCheckBox5.Size = New System.Drawing.Size(280, 24)
        Me.SwCheckBox5.TabIndex = 1
        Me.SwCheckBox5.Text = "Enable PMP Integration"
        Me.SwCheckBox5.UseVisualStyleBackColor = False
        Me.SwCheckBox5.ZCheckedColor = 0
        Me.SwCheckBox5.ZColumnName = "enable_pmp"
        Me.SwCheckBox5.ZControlId = 0
        Me.SwCheckBox5.ZDatabaseValue = Nothing
        Me.SwCheckBox5.ZIsKey = False
        Me.SwCheckBox5.ZSaveValue = "Y"
        Me.SwCheckBox5.ZTableName = Nothing
        'SwCheckBox7
        Me.SwCheckBox7.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox7.Location = New System.Drawing.Point(32, 64)
        Me.SwCheckBox7.Name = "SwCheckBox7"
        Me.SwCheckBox7.Size = New System.Drawing.Size(384, 24)
        Me.SwCheckBox7.TabIndex = 2
        Me.SwCheckBox7.Text = "Automatically load PMP file on ChiroWrite startup"
        Me.SwCheckBox7.UseVisualStyleBackColor = False
        Me.SwCheckBox7.ZCheckedColor = 0
        Me.SwCheckBox7.ZColumnName = "pmp_auto_load"
        Me.SwCheckBox7.ZControlId = 0
        Me.SwCheckBox7.ZDatabaseValue = Nothing
        Me.SwCheckBox7.ZIsKey = False
        Me.SwCheckBox7.ZSaveValue = "Y"
        Me.SwCheckBox7.ZTableName = Nothing
        'txtPMPPatientFile
        Me.txtPMPPatientFile.EnableSpellChecking = False
        Me.txtPMPPatientFile.Location = New System.Drawing.Point(160, 128)
        Me.txtPMPPatientFile.MaxLength = 20
        Me.txtPMPPatientFile.Name = "txtPMPPatientFile"
        Me.txtPMPPatientFile.Size = New System.Drawing.Size(144, 24)
        Me.txtPMPPatientFile.TabIndex = 7
        Me.txtPMPPatientFile.Z_Val_FieldReference = Nothing
        Me.txtPMPPatientFile.Z_Val_MaskEdit = ""
        Me.txtPMPPatientFile.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPMPPatientFile.Z_Val_Required = False
        Me.txtPMPPatientFile.Z_Val_ShowErrorIcon = False
        Me.txtPMPPatientFile.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtPMPPatientFile.Z_Val_ValidText = Nothing
        Me.txtPMPPatientFile.ZColumnName = "pmp_patient_file"
        Me.txtPMPPatientFile.ZControlId = 0
        Me.txtPMPPatientFile.ZDataType = Nothing
        Me.txtPMPPatientFile.ZIsKey = False
        Me.txtPMPPatientFile.ZNotesMiscKey = False
        Me.txtPMPPatientFile.ZScreenPartId = 0
        Me.txtPMPPatientFile.ZTableName = Nothing
        'SwLabel28
        Me.SwLabel28.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel28.Location = New System.Drawing.Point(32, 128)
        Me.SwLabel28.Name = "SwLabel28"
        Me.SwLabel28.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel28.TabIndex = 6
        Me.SwLabel28.Text = "Patient File:"
        Me.SwLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel28.ZControlId = 0
        'SwLabel29
        Me.SwLabel29.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel29.Location = New System.Drawing.Point(32, 224)
        Me.SwLabel29.Name = "SwLabel29"
        Me.SwLabel29.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel29.TabIndex = 12
        Me.SwLabel29.Text = "Export Location:"
        Me.SwLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel29.ZControlId = 0
        'InPhase Tab
        Me.TabPage5.Controls.Add(Me.pbInpaseDBImport)
        Me.TabPage5.Controls.Add(Me.SwCheckBox17)
        Me.TabPage5.Controls.Add(Me.SwTextBox27)
        Me.TabPage5.Controls.Add(Me.SwLabel53)
        Me.TabPage5.Controls.Add(Me.SwTextBox26)
        Me.TabPage5.Controls.Add(Me.SwLabel52)
        Me.TabPage5.Controls.Add(Me.SwTextBox25)
        Me.TabPage5.Controls.Add(Me.SwLabel51)
        Me.TabPage5.Controls.Add(Me.SwTextBox24)
        Me.TabPage5.Controls.Add(Me.SwLabel50)
        Me.TabPage5.Controls.Add(Me.SwTextBox16)
        Me.TabPage5.Controls.Add(Me.SwLabel30)
        Me.TabPage5.Controls.Add(Me.SwLabel31)
        Me.TabPage5.Controls.Add(Me.SwTextBox17)
        Me.TabPage5.Controls.Add(Me.SwLabel33)
        Me.TabPage5.Controls.Add(Me.txtInphaseImportLocation)
        Me.TabPage5.Controls.Add(Me.SwLabel34)
        Me.TabPage5.Controls.Add(Me.SwTextBox19)
        Me.TabPage5.Controls.Add(Me.SwLabel35)
        Me.TabPage5.Controls.Add(Me.txtInphaseExportLocation)
        Me.TabPage5.Controls.Add(Me.SwLabel37)
        Me.TabPage5.Controls.Add(Me.SwFileOpen9)
        Me.TabPage5.Controls.Add(Me.SwFileOpen10)
        Me.TabPage5.Controls.Add(Me.SwLabel32)
        Me.TabPage5.Controls.Add(Me.SwCheckBox8)
        Me.TabPage5.Controls.Add(Me.SwCheckBox9)
        Me.TabPage5.Location = New System.Drawing.Point(4, 27)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(650, 417)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "InPhase"
        'SwCheckBox17
        Me.SwCheckBox17.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox17.Location = New System.Drawing.Point(35, 385)
        Me.SwCheckBox17.Name = "SwCheckBox17"
        Me.SwCheckBox17.Size = New System.Drawing.Size(416, 24)
        Me.SwCheckBox17.TabIndex = 24
        Me.SwCheckBox17.Text = "Do NOT send diagnosis when sending charges"
        Me.SwCheckBox17.UseVisualStyleBackColor = False
        Me.SwCheckBox17.ZCheckedColor = 0
        Me.SwCheckBox17.ZColumnName = "inphase_dont_send_diagnosis"
        Me.SwCheckBox17.ZControlId = 0
        Me.SwCheckBox17.ZDatabaseValue = Nothing
        Me.SwCheckBox17.ZIsKey = False
        Me.SwCheckBox17.ZSaveValue = "Y"
        Me.SwCheckBox17.ZTableName = Nothing
        'SwTextBox27
        Me.SwTextBox27.EnableSpellChecking = False
        Me.SwTextBox27.Location = New System.Drawing.Point(160, 256)
        Me.SwTextBox27.MaxLength = 20
        Me.SwTextBox27.Name = "SwTextBox27"
        Me.SwTextBox27.Size = New System.Drawing.Size(144, 24)
        Me.SwTextBox27.TabIndex = 15
        Me.SwTextBox27.Z_Val_FieldReference = Nothing
        Me.SwTextBox27.Z_Val_MaskEdit = ""
        Me.SwTextBox27.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox27.Z_Val_Required = False
        Me.SwTextBox27.Z_Val_ShowErrorIcon = False
        Me.SwTextBox27.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox27.Z_Val_ValidText = Nothing
        Me.SwTextBox27.ZColumnName = "inphase_procedures_file"
        Me.SwTextBox27.ZControlId = 0
        Me.SwTextBox27.ZDataType = Nothing
        Me.SwTextBox27.ZIsKey = False
        Me.SwTextBox27.ZNotesMiscKey = False
        Me.SwTextBox27.ZScreenPartId = 0
        Me.SwTextBox27.ZTableName = Nothing
        'SwLabel53
        Me.SwLabel53.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel53.Location = New System.Drawing.Point(32, 256)
        Me.SwLabel53.Name = "SwLabel53"
        Me.SwLabel53.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel53.TabIndex = 14
        Me.SwLabel53.Text = "Procedures File:"
        Me.SwLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel53.ZControlId = 0
        'SwTextBox26
        Me.SwTextBox26.EnableSpellChecking = False
        Me.SwTextBox26.Location = New System.Drawing.Point(160, 224)
        Me.SwTextBox26.MaxLength = 20
        Me.SwTextBox26.Name = "SwTextBox26"
        Me.SwTextBox26.Size = New System.Drawing.Size(144, 24)
        Me.SwTextBox26.TabIndex = 13
        Me.SwTextBox26.Z_Val_FieldReference = Nothing
        Me.SwTextBox26.Z_Val_MaskEdit = ""
        Me.SwTextBox26.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox26.Z_Val_Required = False
        Me.SwTextBox26.Z_Val_ShowErrorIcon = False
        Me.SwTextBox26.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox26.Z_Val_ValidText = Nothing
        Me.SwTextBox26.ZColumnName = "inphase_diagnosis_file"
        Me.SwTextBox26.ZControlId = 0
        Me.SwTextBox26.ZDataType = Nothing
        Me.SwTextBox26.ZIsKey = False
        Me.SwTextBox26.ZNotesMiscKey = False
        Me.SwTextBox26.ZScreenPartId = 0
        Me.SwTextBox26.ZTableName = Nothing
        'SwLabel52
        Me.SwLabel52.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel52.Location = New System.Drawing.Point(32, 224)
        Me.SwLabel52.Name = "SwLabel52"
        Me.SwLabel52.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel52.TabIndex = 12
        Me.SwLabel52.Text = "Diagnosis File:"
        Me.SwLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel52.ZControlId = 0
        'SwTextBox25
        Me.SwTextBox25.EnableSpellChecking = False
        Me.SwTextBox25.Location = New System.Drawing.Point(160, 192)
        Me.SwTextBox25.MaxLength = 20
        Me.SwTextBox25.Name = "SwTextBox25"
        Me.SwTextBox25.Size = New System.Drawing.Size(144, 24)
        Me.SwTextBox25.TabIndex = 11
        Me.SwTextBox25.Z_Val_FieldReference = Nothing
        Me.SwTextBox25.Z_Val_MaskEdit = ""
        Me.SwTextBox25.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox25.Z_Val_Required = False
        Me.SwTextBox25.Z_Val_ShowErrorIcon = False
        Me.SwTextBox25.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox25.Z_Val_ValidText = Nothing
        Me.SwTextBox25.ZColumnName = "inphase_providers_file"
        Me.SwTextBox25.ZControlId = 0
        Me.SwTextBox25.ZDataType = Nothing
        Me.SwTextBox25.ZIsKey = False
        Me.SwTextBox25.ZNotesMiscKey = False
        Me.SwTextBox25.ZScreenPartId = 0
        Me.SwTextBox25.ZTableName = Nothing
        'SwLabel51
        Me.SwLabel51.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel51.Location = New System.Drawing.Point(32, 192)
        Me.SwLabel51.Name = "SwLabel51"
        Me.SwLabel51.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel51.TabIndex = 10
        Me.SwLabel51.Text = "Providers File:"
        Me.SwLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel51.ZControlId = 0
        'SwTextBox24
        Me.SwTextBox24.EnableSpellChecking = False
        Me.SwTextBox24.Location = New System.Drawing.Point(160, 160)
        Me.SwTextBox24.MaxLength = 20
        Me.SwTextBox24.Name = "SwTextBox24"
        Me.SwTextBox24.Size = New System.Drawing.Size(144, 24)
        Me.SwTextBox24.TabIndex = 9
        Me.SwTextBox24.Z_Val_FieldReference = Nothing
        Me.SwTextBox24.Z_Val_MaskEdit = ""
        Me.SwTextBox24.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox24.Z_Val_Required = False
        Me.SwTextBox24.Z_Val_ShowErrorIcon = False
        Me.SwTextBox24.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox24.Z_Val_ValidText = Nothing
        Me.SwTextBox24.ZColumnName = "inphase_office_file"
        Me.SwTextBox24.ZControlId = 0
        Me.SwTextBox24.ZDataType = Nothing
        Me.SwTextBox24.ZIsKey = False
        Me.SwTextBox24.ZNotesMiscKey = False
        Me.SwTextBox24.ZScreenPartId = 0
        Me.SwTextBox24.ZTableName = Nothing
        'SwLabel50
        Me.SwLabel50.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel50.Location = New System.Drawing.Point(32, 160)
        Me.SwLabel50.Name = "SwLabel50"
        Me.SwLabel50.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel50.TabIndex = 8
        Me.SwLabel50.Text = "Office File:"
        Me.SwLabel50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel50.ZControlId = 0
        'SwTextBox16
        Me.SwTextBox16.EnableSpellChecking = False
        Me.SwTextBox16.Location = New System.Drawing.Point(160, 352)
        Me.SwTextBox16.MaxLength = 20
        Me.SwTextBox16.Name = "SwTextBox16"
        Me.SwTextBox16.Size = New System.Drawing.Size(144, 24)
        Me.SwTextBox16.TabIndex = 23
        Me.SwTextBox16.Z_Val_FieldReference = Nothing
        Me.SwTextBox16.Z_Val_MaskEdit = ""
        Me.SwTextBox16.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox16.Z_Val_Required = False
        Me.SwTextBox16.Z_Val_ShowErrorIcon = False
        Me.SwTextBox16.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox16.Z_Val_ValidText = Nothing
        Me.SwTextBox16.ZColumnName = "inphase_export_file"
        Me.SwTextBox16.ZControlId = 0
        Me.SwTextBox16.ZDataType = Nothing
        Me.SwTextBox16.ZIsKey = False
        Me.SwTextBox16.ZNotesMiscKey = False
        Me.SwTextBox16.ZScreenPartId = 0
        Me.SwTextBox16.ZTableName = Nothing
        'SwLabel30
        Me.SwLabel30.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel30.Location = New System.Drawing.Point(32, 352)
        Me.SwLabel30.Name = "SwLabel30"
        Me.SwLabel30.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel30.TabIndex = 22
        Me.SwLabel30.Text = "Charges File:"
        Me.SwLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel30.ZControlId = 0
        'SwLabel31
        Me.SwLabel31.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel31.Location = New System.Drawing.Point(232, 288)
        Me.SwLabel31.Name = "SwLabel31"
        Me.SwLabel31.Size = New System.Drawing.Size(88, 24)
        Me.SwLabel31.TabIndex = 18
        Me.SwLabel31.Text = "Seconds"
        Me.SwLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel31.ZControlId = 0
        'SwTextBox17
        Me.SwTextBox17.EnableSpellChecking = False
        Me.SwTextBox17.Location = New System.Drawing.Point(160, 288)
        Me.SwTextBox17.MaxLength = 20
        Me.SwTextBox17.Name = "SwTextBox17"
        Me.SwTextBox17.Size = New System.Drawing.Size(64, 24)
        Me.SwTextBox17.TabIndex = 17
        Me.SwTextBox17.Z_Val_FieldReference = Nothing
        Me.SwTextBox17.Z_Val_MaskEdit = ""
        Me.SwTextBox17.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox17.Z_Val_Required = False
        Me.SwTextBox17.Z_Val_ShowErrorIcon = False
        Me.SwTextBox17.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox17.Z_Val_ValidText = Nothing
        Me.SwTextBox17.ZColumnName = "inphase_import_every"
        Me.SwTextBox17.ZControlId = 0
        Me.SwTextBox17.ZDataType = Nothing
        Me.SwTextBox17.ZIsKey = False
        Me.SwTextBox17.ZNotesMiscKey = False
        Me.SwTextBox17.ZScreenPartId = 0
        Me.SwTextBox17.ZTableName = Nothing
        'SwLabel33
        Me.SwLabel33.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel33.Location = New System.Drawing.Point(32, 288)
        Me.SwLabel33.Name = "SwLabel33"
        Me.SwLabel33.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel33.TabIndex = 16
        Me.SwLabel33.Text = "Import Every:"
        Me.SwLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel33.ZControlId = 0
        'txtInphaseImportLocation
        Me.txtInphaseImportLocation.EnableSpellChecking = False
        Me.txtInphaseImportLocation.Location = New System.Drawing.Point(160, 96)
        Me.txtInphaseImportLocation.MaxLength = 100
        Me.txtInphaseImportLocation.Name = "txtInphaseImportLocation"
        Me.txtInphaseImportLocation.Size = New System.Drawing.Size(448, 24)
        Me.txtInphaseImportLocation.TabIndex = 4
        Me.txtInphaseImportLocation.Z_Val_FieldReference = Nothing
        Me.txtInphaseImportLocation.Z_Val_MaskEdit = ""
        Me.txtInphaseImportLocation.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtInphaseImportLocation.Z_Val_Required = False
        Me.txtInphaseImportLocation.Z_Val_ShowErrorIcon = False
        Me.txtInphaseImportLocation.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtInphaseImportLocation.Z_Val_ValidText = Nothing
        Me.txtInphaseImportLocation.ZColumnName = "inphase_import_path"
        Me.txtInphaseImportLocation.ZControlId = 0
        Me.txtInphaseImportLocation.ZDataType = Nothing
        Me.txtInphaseImportLocation.ZIsKey = False
        Me.txtInphaseImportLocation.ZNotesMiscKey = False
        Me.txtInphaseImportLocation.ZScreenPartId = 0
        Me.txtInphaseImportLocation.ZTableName = Nothing
        'SwLabel34
        Me.SwLabel34.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel34.Location = New System.Drawing.Point(32, 96)
        Me.SwLabel34.Name = "SwLabel34"
        Me.SwLabel34.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel34.TabIndex = 3
        Me.SwLabel34.Text = "Import Location:"
        Me.SwLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel34.ZControlId = 0
        'SwTextBox19
        Me.SwTextBox19.EnableSpellChecking = False
        Me.SwTextBox19.Location = New System.Drawing.Point(160, 128)
        Me.SwTextBox19.MaxLength = 20
        Me.SwTextBox19.Name = "SwTextBox19"
        Me.SwTextBox19.Size = New System.Drawing.Size(144, 24)
        Me.SwTextBox19.TabIndex = 7
        Me.SwTextBox19.Z_Val_FieldReference = Nothing
        Me.SwTextBox19.Z_Val_MaskEdit = ""
        Me.SwTextBox19.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox19.Z_Val_Required = False
        Me.SwTextBox19.Z_Val_ShowErrorIcon = False
        Me.SwTextBox19.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox19.Z_Val_ValidText = Nothing
        Me.SwTextBox19.ZColumnName = "inphase_patient_file"
        Me.SwTextBox19.ZControlId = 0
        Me.SwTextBox19.ZDataType = Nothing
        Me.SwTextBox19.ZIsKey = False
        Me.SwTextBox19.ZNotesMiscKey = False
        Me.SwTextBox19.ZScreenPartId = 0
        Me.SwTextBox19.ZTableName = Nothing
        'SwLabel35
        Me.SwLabel35.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel35.Location = New System.Drawing.Point(32, 128)
        Me.SwLabel35.Name = "SwLabel35"
        Me.SwLabel35.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel35.TabIndex = 6
        Me.SwLabel35.Text = "Patient File:"
        Me.SwLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel35.ZControlId = 0
        'txtInphaseExportLocation
        Me.txtInphaseExportLocation.EnableSpellChecking = False
        Me.txtInphaseExportLocation.Location = New System.Drawing.Point(160, 320)
        Me.txtInphaseExportLocation.MaxLength = 100
        Me.txtInphaseExportLocation.Name = "txtInphaseExportLocation"
        Me.txtInphaseExportLocation.Size = New System.Drawing.Size(448, 24)
        Me.txtInphaseExportLocation.TabIndex = 20
        Me.txtInphaseExportLocation.Z_Val_FieldReference = Nothing
        Me.txtInphaseExportLocation.Z_Val_MaskEdit = ""
        Me.txtInphaseExportLocation.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtInphaseExportLocation.Z_Val_Required = False
        Me.txtInphaseExportLocation.Z_Val_ShowErrorIcon = False
        Me.txtInphaseExportLocation.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtInphaseExportLocation.Z_Val_ValidText = Nothing
        Me.txtInphaseExportLocation.ZColumnName = "inphase_export_path"
        Me.txtInphaseExportLocation.ZControlId = 0
        Me.txtInphaseExportLocation.ZDataType = Nothing
        Me.txtInphaseExportLocation.ZIsKey = False
        Me.txtInphaseExportLocation.ZNotesMiscKey = False
        Me.txtInphaseExportLocation.ZScreenPartId = 0
        Me.txtInphaseExportLocation.ZTableName = Nothing
        'SwLabel37
        Me.SwLabel37.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel37.Location = New System.Drawing.Point(32, 320)
        Me.SwLabel37.Name = "SwLabel37"
        Me.SwLabel37.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel37.TabIndex = 19
        Me.SwLabel37.Text = "Export Location:"
        Me.SwLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel37.ZControlId = 0
        'SwFileOpen9
        Me.SwFileOpen9.Image = CType(resources.GetObject("SwFileOpen9.Image"), System.Drawing.Image)
        Me.SwFileOpen9.Location = New System.Drawing.Point(608, 96)
        Me.SwFileOpen9.MyFieldToUpdate = Me.txtInphaseImportLocation
        Me.SwFileOpen9.Name = "SwFileOpen9"
        Me.SwFileOpen9.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen9.TabIndex = 5
        Me.SwFileOpen9.ZFolderOnly = True
        'SwFileOpen10
        Me.SwFileOpen10.Image = CType(resources.GetObject("SwFileOpen10.Image"), System.Drawing.Image)
        Me.SwFileOpen10.Location = New System.Drawing.Point(608, 320)
        Me.SwFileOpen10.MyFieldToUpdate = Me.txtInphaseExportLocation
        Me.SwFileOpen10.Name = "SwFileOpen10"
        Me.SwFileOpen10.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen10.TabIndex = 21
        Me.SwFileOpen10.ZFolderOnly = True
        'SwLabel32
        Me.SwLabel32.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel32.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel32.Location = New System.Drawing.Point(0, 8)
        Me.SwLabel32.Name = "SwLabel32"
        Me.SwLabel32.Size = New System.Drawing.Size(168, 23)
        Me.SwLabel32.TabIndex = 0
        Me.SwLabel32.Text = "InPhase Settings"
        Me.SwLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel32.ZControlId = 0
        'SwCheckBox8
        Me.SwCheckBox8.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox8.Location = New System.Drawing.Point(8, 32)
        Me.SwCheckBox8.Name = "SwCheckBox8"
        Me.SwCheckBox8.Size = New System.Drawing.Size(280, 24)
        Me.SwCheckBox8.TabIndex = 1
        Me.SwCheckBox8.Text = "Enable InPhase Integration"
        Me.SwCheckBox8.UseVisualStyleBackColor = False
        Me.SwCheckBox8.ZCheckedColor = 0
        Me.SwCheckBox8.ZColumnName = "enable_inphase"
        Me.SwCheckBox8.ZControlId = 0
        Me.SwCheckBox8.ZDatabaseValue = Nothing
        Me.SwCheckBox8.ZIsKey = False
        Me.SwCheckBox8.ZSaveValue = "Y"
        Me.SwCheckBox8.ZTableName = Nothing
        'SwCheckBox9
        Me.SwCheckBox9.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox9.Location = New System.Drawing.Point(32, 64)
        Me.SwCheckBox9.Name = "SwCheckBox9"
        Me.SwCheckBox9.Size = New System.Drawing.Size(416, 24)
        Me.SwCheckBox9.TabIndex = 2
        Me.SwCheckBox9.Text = "Automatically load InPhase file on ChiroWrite startup"
        Me.SwCheckBox9.UseVisualStyleBackColor = False
        Me.SwCheckBox9.ZCheckedColor = 0
        Me.SwCheckBox9.ZColumnName = "inphase_auto_load"
        Me.SwCheckBox9.ZControlId = 0
        Me.SwCheckBox9.ZDatabaseValue = Nothing
        Me.SwCheckBox9.ZIsKey = False
        Me.SwCheckBox9.ZSaveValue = "Y"
        Me.SwCheckBox9.ZTableName = Nothing
        'Genius/HL7
        Me.TabPage9.Controls.Add(Me.SwCheckBox23)
        Me.TabPage9.Controls.Add(Me.SwCheckBox20)
        Me.TabPage9.Controls.Add(Me.SwCheckBox19)
        Me.TabPage9.Controls.Add(Me.SwLabel60)
        Me.TabPage9.Controls.Add(Me.SwTextBox14)
        Me.TabPage9.Controls.Add(Me.SwLabel68)
        Me.TabPage9.Controls.Add(Me.SwLabel69)
        Me.TabPage9.Controls.Add(Me.SwTextBox33)
        Me.TabPage9.Controls.Add(Me.SwLabel70)
        Me.TabPage9.Controls.Add(Me.SwFileOpen13)
        Me.TabPage9.Controls.Add(Me.SwCheckBox16)
        Me.TabPage9.Controls.Add(Me.SwTextBox34)
        Me.TabPage9.Controls.Add(Me.SwLabel71)
        Me.TabPage9.Controls.Add(Me.SwFileOpen14)
        Me.TabPage9.Controls.Add(Me.SwTextBox35)
        Me.TabPage9.Controls.Add(Me.SwLabel72)
        Me.TabPage9.Location = New System.Drawing.Point(4, 27)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(650, 417)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Genius/HL7"
        'SwCheckBox23
        Me.SwCheckBox23.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox23.Location = New System.Drawing.Point(35, 250)
        Me.SwCheckBox23.Name = "SwCheckBox23"
        Me.SwCheckBox23.Size = New System.Drawing.Size(280, 24)
        Me.SwCheckBox23.TabIndex = 30
        Me.SwCheckBox23.Text = "Enable ProClaim Settings"
        Me.SwCheckBox23.UseVisualStyleBackColor = False
        Me.SwCheckBox23.ZCheckedColor = 0
        Me.SwCheckBox23.ZColumnName = "hl7_enable_proclaim"
        Me.SwCheckBox23.ZControlId = 0
        Me.SwCheckBox23.ZDatabaseValue = Nothing
        Me.SwCheckBox23.ZIsKey = False
        Me.SwCheckBox23.ZSaveValue = "Y"
        Me.SwCheckBox23.ZTableName = Nothing
        'SwCheckBox20
        Me.SwCheckBox20.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox20.Location = New System.Drawing.Point(35, 220)
        Me.SwCheckBox20.Name = "SwCheckBox20"
        Me.SwCheckBox20.Size = New System.Drawing.Size(280, 24)
        Me.SwCheckBox20.TabIndex = 29
        Me.SwCheckBox20.Text = "Increment FT segments on charges"
        Me.SwCheckBox20.UseVisualStyleBackColor = False
        Me.SwCheckBox20.ZCheckedColor = 0
        Me.SwCheckBox20.ZColumnName = "hl7_increment_ft_msg"
        Me.SwCheckBox20.ZControlId = 0
        Me.SwCheckBox20.ZDatabaseValue = Nothing
        Me.SwCheckBox20.ZIsKey = False
        Me.SwCheckBox20.ZSaveValue = "Y"
        Me.SwCheckBox20.ZTableName = Nothing
        'SwCheckBox19
        Me.SwCheckBox19.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox19.Location = New System.Drawing.Point(35, 190)
        Me.SwCheckBox19.Name = "SwCheckBox19"
        Me.SwCheckBox19.Size = New System.Drawing.Size(280, 24)
        Me.SwCheckBox19.TabIndex = 28
        Me.SwCheckBox19.Text = "Include EVN segment on charges"
        Me.SwCheckBox19.UseVisualStyleBackColor = False
        Me.SwCheckBox19.ZCheckedColor = 0
        Me.SwCheckBox19.ZColumnName = "hl7_include_evn"
        Me.SwCheckBox19.ZControlId = 0
        Me.SwCheckBox19.ZDatabaseValue = Nothing
        Me.SwCheckBox19.ZIsKey = False
        Me.SwCheckBox19.ZSaveValue = "Y"
        Me.SwCheckBox19.ZTableName = Nothing
        'SwLabel60
        Me.SwLabel60.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel60.Location = New System.Drawing.Point(320, 160)
        Me.SwLabel60.Name = "SwLabel60"
        Me.SwLabel60.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel60.TabIndex = 27
        Me.SwLabel60.Text = "Seconds"
        Me.SwLabel60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel60.ZControlId = 0
        'SwTextBox14
        Me.SwTextBox14.EnableSpellChecking = False
        Me.SwTextBox14.Location = New System.Drawing.Point(160, 160)
        Me.SwTextBox14.MaxLength = 20
        Me.SwTextBox14.Name = "SwTextBox14"
        Me.SwTextBox14.Size = New System.Drawing.Size(144, 24)
        Me.SwTextBox14.TabIndex = 26
        Me.SwTextBox14.Z_Val_FieldReference = Nothing
        Me.SwTextBox14.Z_Val_MaskEdit = ""
        Me.SwTextBox14.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox14.Z_Val_Required = False
        Me.SwTextBox14.Z_Val_ShowErrorIcon = False
        Me.SwTextBox14.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox14.Z_Val_ValidText = Nothing
        Me.SwTextBox14.ZColumnName = "genius_import_every"
        Me.SwTextBox14.ZControlId = 0
        Me.SwTextBox14.ZDataType = Nothing
        Me.SwTextBox14.ZIsKey = False
        Me.SwTextBox14.ZNotesMiscKey = False
        Me.SwTextBox14.ZScreenPartId = 0
        Me.SwTextBox14.ZTableName = Nothing
        'SwLabel68
        Me.SwLabel68.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel68.Location = New System.Drawing.Point(32, 160)
        Me.SwLabel68.Name = "SwLabel68"
        Me.SwLabel68.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel68.TabIndex = 25
        Me.SwLabel68.Text = "Import Every:"
        Me.SwLabel68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel68.ZControlId = 0
        'SwLabel69
        Me.SwLabel69.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel69.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel69.Location = New System.Drawing.Point(0, 8)
        Me.SwLabel69.Name = "SwLabel69"
	End Sub


End Class
