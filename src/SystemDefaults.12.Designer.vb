Partial Public Class SystemDefaults
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SystemDefaults))
        '
        'SwLabel25
        '
        Me.SwLabel25.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel25.Location = New System.Drawing.Point(8, 112)
        Me.SwLabel25.Name = "SwLabel25"
        Me.SwLabel25.Size = New System.Drawing.Size(119, 23)
        Me.SwLabel25.TabIndex = 6
        Me.SwLabel25.Text = "Scan Protocol:"
        Me.SwLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel25.ZControlId = 0
        '
        'SwCheckBox26
        '
        Me.SwCheckBox26.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox26.Location = New System.Drawing.Point(8, 160)
        Me.SwCheckBox26.Name = "SwCheckBox26"
        Me.SwCheckBox26.Size = New System.Drawing.Size(560, 40)
        Me.SwCheckBox26.TabIndex = 8
        Me.SwCheckBox26.Text = "Enable logging - Turn this option on if advised by technical support to assist in " & _
            "determining why your scanner is not working"
        Me.SwCheckBox26.UseVisualStyleBackColor = False
        Me.SwCheckBox26.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox26.ZColumnName = "scan_logging"
        Me.SwCheckBox26.ZControlId = 0
        Me.SwCheckBox26.ZDatabaseValue = Nothing
        Me.SwCheckBox26.ZIsKey = False
        Me.SwCheckBox26.ZSaveValue = "Y"
        Me.SwCheckBox26.ZTableName = Nothing
        '
        'cmbScanDevices
        '
        Me.cmbScanDevices.Location = New System.Drawing.Point(136, 16)
        Me.cmbScanDevices.Name = "cmbScanDevices"
        Me.cmbScanDevices.Size = New System.Drawing.Size(328, 26)
        Me.cmbScanDevices.TabIndex = 1
        '
        'pbGetScanDevice
        '
        Me.pbGetScanDevice.Location = New System.Drawing.Point(464, 16)
        Me.pbGetScanDevice.Name = "pbGetScanDevice"
        Me.pbGetScanDevice.Size = New System.Drawing.Size(104, 24)
        Me.pbGetScanDevice.TabIndex = 2
        Me.pbGetScanDevice.Text = "Get Devices"
        '
        'txtScanDevice
        '
        Me.txtScanDevice.EnableSpellChecking = False
        Me.txtScanDevice.Location = New System.Drawing.Point(136, 16)
        Me.txtScanDevice.MaxLength = 100
        Me.txtScanDevice.Name = "txtScanDevice"
        Me.txtScanDevice.Size = New System.Drawing.Size(328, 24)
        Me.txtScanDevice.TabIndex = 1
        Me.txtScanDevice.Z_Val_FieldReference = Nothing
        Me.txtScanDevice.Z_Val_MaskEdit = ""
        Me.txtScanDevice.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtScanDevice.Z_Val_Required = False
        Me.txtScanDevice.Z_Val_ShowErrorIcon = False
        Me.txtScanDevice.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtScanDevice.Z_Val_ValidText = Nothing
        Me.txtScanDevice.ZColumnName = "scan_device"
        Me.txtScanDevice.ZControlId = 0
        Me.txtScanDevice.ZDataType = Nothing
        Me.txtScanDevice.ZIsKey = False
        Me.txtScanDevice.ZNotesMiscKey = False
        Me.txtScanDevice.ZScreenPartId = 0
        Me.txtScanDevice.ZTableName = Nothing
        '
        'SwLabel21
        '
        Me.SwLabel21.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel21.Location = New System.Drawing.Point(8, 16)
        Me.SwLabel21.Name = "SwLabel21"
        Me.SwLabel21.Size = New System.Drawing.Size(119, 23)
        Me.SwLabel21.TabIndex = 0
        Me.SwLabel21.Text = "Scan Device:"
        Me.SwLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel21.ZControlId = 0
        '
        'SwFileOpen7
        '
        Me.SwFileOpen7.Image = CType(resources.GetObject("SwFileOpen7.Image"), System.Drawing.Image)
        Me.SwFileOpen7.Location = New System.Drawing.Point(536, 48)
        Me.SwFileOpen7.MyFieldToUpdate = Me.txtScanPath
        Me.SwFileOpen7.Name = "SwFileOpen7"
        Me.SwFileOpen7.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen7.TabIndex = 5
        Me.SwFileOpen7.ZFolderOnly = True
        '
        'txtScanPath
        '
        Me.txtScanPath.EnableSpellChecking = False
        Me.txtScanPath.Location = New System.Drawing.Point(136, 48)
        Me.txtScanPath.MaxLength = 100
        Me.txtScanPath.Name = "txtScanPath"
        Me.txtScanPath.Size = New System.Drawing.Size(400, 24)
        Me.txtScanPath.TabIndex = 4
        Me.txtScanPath.Z_Val_FieldReference = Nothing
        Me.txtScanPath.Z_Val_MaskEdit = ""
        Me.txtScanPath.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtScanPath.Z_Val_Required = False
        Me.txtScanPath.Z_Val_ShowErrorIcon = False
        Me.txtScanPath.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtScanPath.Z_Val_ValidText = Nothing
        Me.txtScanPath.ZColumnName = "scan_path"
        Me.txtScanPath.ZControlId = 0
        Me.txtScanPath.ZDataType = Nothing
        Me.txtScanPath.ZIsKey = False
        Me.txtScanPath.ZNotesMiscKey = False
        Me.txtScanPath.ZScreenPartId = 0
        Me.txtScanPath.ZTableName = Nothing
        '
        'SwLabel20
        '
        Me.SwLabel20.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel20.Location = New System.Drawing.Point(8, 48)
        Me.SwLabel20.Name = "SwLabel20"
        Me.SwLabel20.Size = New System.Drawing.Size(119, 23)
        Me.SwLabel20.TabIndex = 3
        Me.SwLabel20.Text = "Scan Path:"
        Me.SwLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel20.ZControlId = 0
        '
        'tpCopyOptions
        '
        Me.tpCopyOptions.Controls.Add(Me.SwLabel81)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox121)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox122)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox119)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox120)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox118)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox117)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox98)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox99)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox100)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox101)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox102)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox103)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox104)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox105)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox106)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox107)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox97)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox94)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox95)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox96)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox37)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox40)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox41)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox108)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox109)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox110)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox79)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox76)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox54)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox38)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox39)
        Me.tpCopyOptions.Controls.Add(Me.SwLabel36)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox33)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox34)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox35)
        Me.tpCopyOptions.Controls.Add(Me.SwLabel35)
        Me.tpCopyOptions.Controls.Add(Me.SwCheckBox36)
        Me.tpCopyOptions.Location = New System.Drawing.Point(4, 27)
        Me.tpCopyOptions.Name = "tpCopyOptions"
        Me.tpCopyOptions.Size = New System.Drawing.Size(874, 577)
        Me.tpCopyOptions.TabIndex = 7
        Me.tpCopyOptions.Text = "Copy Options"
        '
        'SwLabel81
        '
        Me.SwLabel81.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel81.Location = New System.Drawing.Point(32, 399)
        Me.SwLabel81.Name = "SwLabel81"
        Me.SwLabel81.Size = New System.Drawing.Size(742, 26)
        Me.SwLabel81.TabIndex = 102
        Me.SwLabel81.Text = "Click the options below to indicate to the system to COPY the selected item area " & _
            "from visit to visit"
        Me.SwLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel81.ZControlId = 0
        '
        'SwCheckBox121
        '
        Me.SwCheckBox121.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox121.Location = New System.Drawing.Point(32, 545)
        Me.SwCheckBox121.Name = "SwCheckBox121"
        Me.SwCheckBox121.Size = New System.Drawing.Size(380, 24)
        Me.SwCheckBox121.TabIndex = 101
        Me.SwCheckBox121.Text = "Copy MRI Results From Visit To Visit"
        Me.SwCheckBox121.UseVisualStyleBackColor = False
        Me.SwCheckBox121.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox121.ZColumnName = "copy_mri_results_visit"
        Me.SwCheckBox121.ZControlId = 0
        Me.SwCheckBox121.ZDatabaseValue = Nothing
        Me.SwCheckBox121.ZIsKey = False
        Me.SwCheckBox121.ZSaveValue = "Y"
        Me.SwCheckBox121.ZTableName = Nothing
        '
        'SwCheckBox122
        '
        Me.SwCheckBox122.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox122.Location = New System.Drawing.Point(32, 522)
        Me.SwCheckBox122.Name = "SwCheckBox122"
        Me.SwCheckBox122.Size = New System.Drawing.Size(380, 24)
        Me.SwCheckBox122.TabIndex = 100
        Me.SwCheckBox122.Text = "Copy Functional Limitations From Visit To Visit"
        Me.SwCheckBox122.UseVisualStyleBackColor = False
        Me.SwCheckBox122.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox122.ZColumnName = "copy_func_limit_visit"
        Me.SwCheckBox122.ZControlId = 0
        Me.SwCheckBox122.ZDatabaseValue = Nothing
        Me.SwCheckBox122.ZIsKey = False
        Me.SwCheckBox122.ZSaveValue = "Y"
        Me.SwCheckBox122.ZTableName = Nothing
        '
        'SwCheckBox119
        '
        Me.SwCheckBox119.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox119.Location = New System.Drawing.Point(32, 500)
        Me.SwCheckBox119.Name = "SwCheckBox119"
        Me.SwCheckBox119.Size = New System.Drawing.Size(380, 24)
        Me.SwCheckBox119.TabIndex = 99
        Me.SwCheckBox119.Text = "Copy X-Ray Findings From Visit To Visit"
        Me.SwCheckBox119.UseVisualStyleBackColor = False
        Me.SwCheckBox119.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox119.ZColumnName = "copy_xray_findings_visit"
        Me.SwCheckBox119.ZControlId = 0
        Me.SwCheckBox119.ZDatabaseValue = Nothing
        Me.SwCheckBox119.ZIsKey = False
        Me.SwCheckBox119.ZSaveValue = "Y"
        Me.SwCheckBox119.ZTableName = Nothing
        '
        'SwCheckBox120
        '
        Me.SwCheckBox120.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox120.Location = New System.Drawing.Point(32, 477)
        Me.SwCheckBox120.Name = "SwCheckBox120"
        Me.SwCheckBox120.Size = New System.Drawing.Size(380, 24)
        Me.SwCheckBox120.TabIndex = 98
        Me.SwCheckBox120.Text = "Copy 2nd Provider On Today's Treatment"
        Me.SwCheckBox120.UseVisualStyleBackColor = False
        Me.SwCheckBox120.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox120.ZColumnName = "copy_2nd_prov_visit"
        Me.SwCheckBox120.ZControlId = 0
        Me.SwCheckBox120.ZDatabaseValue = Nothing
        Me.SwCheckBox120.ZIsKey = False
        Me.SwCheckBox120.ZSaveValue = "Y"
        Me.SwCheckBox120.ZTableName = Nothing
        '
        'SwCheckBox118
        '
        Me.SwCheckBox118.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox118.Location = New System.Drawing.Point(32, 455)
        Me.SwCheckBox118.Name = "SwCheckBox118"
        Me.SwCheckBox118.Size = New System.Drawing.Size(380, 24)
        Me.SwCheckBox118.TabIndex = 97
        Me.SwCheckBox118.Text = "Copy Exams of Systems From Visit To Visit"
        Me.SwCheckBox118.UseVisualStyleBackColor = False
        Me.SwCheckBox118.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox118.ZColumnName = "copy_exams_of_systems"
        Me.SwCheckBox118.ZControlId = 0
        Me.SwCheckBox118.ZDatabaseValue = Nothing
        Me.SwCheckBox118.ZIsKey = False
        Me.SwCheckBox118.ZSaveValue = "Y"
        Me.SwCheckBox118.ZTableName = Nothing
        '
        'SwCheckBox117
        '
        Me.SwCheckBox117.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox117.Location = New System.Drawing.Point(32, 432)
        Me.SwCheckBox117.Name = "SwCheckBox117"
        Me.SwCheckBox117.Size = New System.Drawing.Size(380, 24)
        Me.SwCheckBox117.TabIndex = 96
        Me.SwCheckBox117.Text = "Copy Review of Systems From Visit To Visit"
        Me.SwCheckBox117.UseVisualStyleBackColor = False
        Me.SwCheckBox117.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox117.ZColumnName = "copy_review_of_systems"
        Me.SwCheckBox117.ZControlId = 0
        Me.SwCheckBox117.ZDatabaseValue = Nothing
        Me.SwCheckBox117.ZIsKey = False
        Me.SwCheckBox117.ZSaveValue = "Y"
        Me.SwCheckBox117.ZTableName = Nothing
        '
        'SwCheckBox98
        '
        Me.SwCheckBox98.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox98.Location = New System.Drawing.Point(591, 369)
        Me.SwCheckBox98.Name = "SwCheckBox98"
        Me.SwCheckBox98.Size = New System.Drawing.Size(324, 24)
        Me.SwCheckBox98.TabIndex = 95
        Me.SwCheckBox98.Text = "Exam Custom 10"
        Me.SwCheckBox98.UseVisualStyleBackColor = False
        Me.SwCheckBox98.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox98.ZColumnName = "no_copy_custom_exam_screen10"
        Me.SwCheckBox98.ZControlId = 0
        Me.SwCheckBox98.ZDatabaseValue = Nothing
        Me.SwCheckBox98.ZIsKey = False
        Me.SwCheckBox98.ZSaveValue = "Y"
        Me.SwCheckBox98.ZTableName = Nothing
        '
        'SwCheckBox99
        '
        Me.SwCheckBox99.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox99.Location = New System.Drawing.Point(591, 344)
        Me.SwCheckBox99.Name = "SwCheckBox99"
        Me.SwCheckBox99.Size = New System.Drawing.Size(324, 24)
        Me.SwCheckBox99.TabIndex = 94
        Me.SwCheckBox99.Text = "Exam Custom 9"
        Me.SwCheckBox99.UseVisualStyleBackColor = False
        Me.SwCheckBox99.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox99.ZColumnName = "no_copy_custom_exam_screen9"
        Me.SwCheckBox99.ZControlId = 0
        Me.SwCheckBox99.ZDatabaseValue = Nothing
        Me.SwCheckBox99.ZIsKey = False
        Me.SwCheckBox99.ZSaveValue = "Y"
        Me.SwCheckBox99.ZTableName = Nothing
        '
        'SwCheckBox100
        '
        Me.SwCheckBox100.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox100.Location = New System.Drawing.Point(591, 296)
        Me.SwCheckBox100.Name = "SwCheckBox100"
        Me.SwCheckBox100.Size = New System.Drawing.Size(324, 24)
        Me.SwCheckBox100.TabIndex = 92
        Me.SwCheckBox100.Text = "Exam Custom 7"
        Me.SwCheckBox100.UseVisualStyleBackColor = False
        Me.SwCheckBox100.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox100.ZColumnName = "no_copy_custom_exam_screen7"
        Me.SwCheckBox100.ZControlId = 0
        Me.SwCheckBox100.ZDatabaseValue = Nothing
        Me.SwCheckBox100.ZIsKey = False
        Me.SwCheckBox100.ZSaveValue = "Y"
        Me.SwCheckBox100.ZTableName = Nothing
        '
        'SwCheckBox101
        '
        Me.SwCheckBox101.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox101.Location = New System.Drawing.Point(591, 320)
        Me.SwCheckBox101.Name = "SwCheckBox101"
        Me.SwCheckBox101.Size = New System.Drawing.Size(324, 24)
        Me.SwCheckBox101.TabIndex = 93
        Me.SwCheckBox101.Text = "Exam Custom 8"
        Me.SwCheckBox101.UseVisualStyleBackColor = False
        Me.SwCheckBox101.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox101.ZColumnName = "no_copy_custom_exam_screen8"
        Me.SwCheckBox101.ZControlId = 0
        Me.SwCheckBox101.ZDatabaseValue = Nothing
        Me.SwCheckBox101.ZIsKey = False
        Me.SwCheckBox101.ZSaveValue = "Y"
        Me.SwCheckBox101.ZTableName = Nothing
        '
        'SwCheckBox102
        '
        Me.SwCheckBox102.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox102.Location = New System.Drawing.Point(591, 273)
        Me.SwCheckBox102.Name = "SwCheckBox102"
        Me.SwCheckBox102.Size = New System.Drawing.Size(324, 24)
        Me.SwCheckBox102.TabIndex = 91
        Me.SwCheckBox102.Text = "Exam Custom 6"
        Me.SwCheckBox102.UseVisualStyleBackColor = False
        Me.SwCheckBox102.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox102.ZColumnName = "no_copy_custom_exam_screen6"
        Me.SwCheckBox102.ZControlId = 0
        Me.SwCheckBox102.ZDatabaseValue = Nothing
        Me.SwCheckBox102.ZIsKey = False
        Me.SwCheckBox102.ZSaveValue = "Y"
        Me.SwCheckBox102.ZTableName = Nothing
        '
        'SwCheckBox103
        '
        Me.SwCheckBox103.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox103.Location = New System.Drawing.Point(409, 344)
        Me.SwCheckBox103.Name = "SwCheckBox103"
        Me.SwCheckBox103.Size = New System.Drawing.Size(324, 24)
        Me.SwCheckBox103.TabIndex = 89
        Me.SwCheckBox103.Text = "Exam Custom 4"
        Me.SwCheckBox103.UseVisualStyleBackColor = False
        Me.SwCheckBox103.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox103.ZColumnName = "no_copy_custom_exam_screen4"
        Me.SwCheckBox103.ZControlId = 0
        Me.SwCheckBox103.ZDatabaseValue = Nothing
        Me.SwCheckBox103.ZIsKey = False
        Me.SwCheckBox103.ZSaveValue = "Y"
        Me.SwCheckBox103.ZTableName = Nothing
        '
        'SwCheckBox104
        '
        Me.SwCheckBox104.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox104.Location = New System.Drawing.Point(409, 368)
        Me.SwCheckBox104.Name = "SwCheckBox104"
        Me.SwCheckBox104.Size = New System.Drawing.Size(324, 24)
        Me.SwCheckBox104.TabIndex = 90
        Me.SwCheckBox104.Text = "Exam Custom 5"
        Me.SwCheckBox104.UseVisualStyleBackColor = False
        Me.SwCheckBox104.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox104.ZColumnName = "no_copy_custom_exam_screen5"
        Me.SwCheckBox104.ZControlId = 0
        Me.SwCheckBox104.ZDatabaseValue = Nothing
        Me.SwCheckBox104.ZIsKey = False
        Me.SwCheckBox104.ZSaveValue = "Y"
        Me.SwCheckBox104.ZTableName = Nothing
        '
        'SwCheckBox105
        '
        Me.SwCheckBox105.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox105.Location = New System.Drawing.Point(409, 321)
        Me.SwCheckBox105.Name = "SwCheckBox105"
        Me.SwCheckBox105.Size = New System.Drawing.Size(324, 24)
        Me.SwCheckBox105.TabIndex = 88
        Me.SwCheckBox105.Text = "Exam Custom 3"
        Me.SwCheckBox105.UseVisualStyleBackColor = False
        Me.SwCheckBox105.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox105.ZColumnName = "no_copy_custom_exam_screen3"
        Me.SwCheckBox105.ZControlId = 0
        Me.SwCheckBox105.ZDatabaseValue = Nothing
        Me.SwCheckBox105.ZIsKey = False
        Me.SwCheckBox105.ZSaveValue = "Y"
        Me.SwCheckBox105.ZTableName = Nothing
        '
        'SwCheckBox106
        '
        Me.SwCheckBox106.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox106.Location = New System.Drawing.Point(409, 273)
        Me.SwCheckBox106.Name = "SwCheckBox106"
        Me.SwCheckBox106.Size = New System.Drawing.Size(324, 24)
        Me.SwCheckBox106.TabIndex = 86
        Me.SwCheckBox106.Text = "Exam Custom 1"
        Me.SwCheckBox106.UseVisualStyleBackColor = False
        Me.SwCheckBox106.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox106.ZColumnName = "no_copy_custom_exam_screen1"
        Me.SwCheckBox106.ZControlId = 0
        Me.SwCheckBox106.ZDatabaseValue = Nothing
        Me.SwCheckBox106.ZIsKey = False
        Me.SwCheckBox106.ZSaveValue = "Y"
        Me.SwCheckBox106.ZTableName = Nothing
        '
        'SwCheckBox107
        '
        Me.SwCheckBox107.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox107.Location = New System.Drawing.Point(409, 297)
        Me.SwCheckBox107.Name = "SwCheckBox107"
        Me.SwCheckBox107.Size = New System.Drawing.Size(324, 24)
        Me.SwCheckBox107.TabIndex = 87
        Me.SwCheckBox107.Text = "Exam Custom 2"
        Me.SwCheckBox107.UseVisualStyleBackColor = False
        Me.SwCheckBox107.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox107.ZColumnName = "no_copy_custom_exam_screen2"
        Me.SwCheckBox107.ZControlId = 0
        Me.SwCheckBox107.ZDatabaseValue = Nothing
        Me.SwCheckBox107.ZIsKey = False
        Me.SwCheckBox107.ZSaveValue = "Y"
        Me.SwCheckBox107.ZTableName = Nothing
        '
        'SwCheckBox97
        '
        Me.SwCheckBox97.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox97.Location = New System.Drawing.Point(217, 369)
        Me.SwCheckBox97.Name = "SwCheckBox97"
        Me.SwCheckBox97.Size = New System.Drawing.Size(220, 24)
        Me.SwCheckBox97.TabIndex = 85
        Me.SwCheckBox97.Text = "SOAP Custom 10"
        Me.SwCheckBox97.UseVisualStyleBackColor = False
        Me.SwCheckBox97.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox97.ZColumnName = "no_copy_custom_screen10"
        Me.SwCheckBox97.ZControlId = 0
        Me.SwCheckBox97.ZDatabaseValue = Nothing
        Me.SwCheckBox97.ZIsKey = False
        Me.SwCheckBox97.ZSaveValue = "Y"
        Me.SwCheckBox97.ZTableName = Nothing
        '
        'SwCheckBox94
        '
        Me.SwCheckBox94.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox94.Location = New System.Drawing.Point(217, 344)
        Me.SwCheckBox94.Name = "SwCheckBox94"
        Me.SwCheckBox94.Size = New System.Drawing.Size(220, 24)
        Me.SwCheckBox94.TabIndex = 84
        Me.SwCheckBox94.Text = "SOAP Custom 9"
        Me.SwCheckBox94.UseVisualStyleBackColor = False
        Me.SwCheckBox94.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox94.ZColumnName = "no_copy_custom_screen9"
        Me.SwCheckBox94.ZControlId = 0
        Me.SwCheckBox94.ZDatabaseValue = Nothing
        Me.SwCheckBox94.ZIsKey = False
        Me.SwCheckBox94.ZSaveValue = "Y"
        Me.SwCheckBox94.ZTableName = Nothing
        '
        'SwCheckBox95
        '
        Me.SwCheckBox95.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox95.Location = New System.Drawing.Point(217, 296)
        Me.SwCheckBox95.Name = "SwCheckBox95"
        Me.SwCheckBox95.Size = New System.Drawing.Size(220, 24)
        Me.SwCheckBox95.TabIndex = 82
        Me.SwCheckBox95.Text = "SOAP Custom 7"
        Me.SwCheckBox95.UseVisualStyleBackColor = False
        Me.SwCheckBox95.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox95.ZColumnName = "no_copy_custom_screen7"
        Me.SwCheckBox95.ZControlId = 0
        Me.SwCheckBox95.ZDatabaseValue = Nothing
        Me.SwCheckBox95.ZIsKey = False
        Me.SwCheckBox95.ZSaveValue = "Y"
        Me.SwCheckBox95.ZTableName = Nothing
        '
        'SwCheckBox96
        '
        Me.SwCheckBox96.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox96.Location = New System.Drawing.Point(217, 320)
        Me.SwCheckBox96.Name = "SwCheckBox96"
        Me.SwCheckBox96.Size = New System.Drawing.Size(220, 24)
        Me.SwCheckBox96.TabIndex = 83
        Me.SwCheckBox96.Text = "SOAP Custom 8"
        Me.SwCheckBox96.UseVisualStyleBackColor = False
        Me.SwCheckBox96.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox96.ZColumnName = "no_copy_custom_screen8"
        Me.SwCheckBox96.ZControlId = 0
        Me.SwCheckBox96.ZDatabaseValue = Nothing
        Me.SwCheckBox96.ZIsKey = False
        Me.SwCheckBox96.ZSaveValue = "Y"
        Me.SwCheckBox96.ZTableName = Nothing
        '
        'SwCheckBox37
        '
        Me.SwCheckBox37.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox37.Location = New System.Drawing.Point(217, 273)
        Me.SwCheckBox37.Name = "SwCheckBox37"
        Me.SwCheckBox37.Size = New System.Drawing.Size(220, 24)
        Me.SwCheckBox37.TabIndex = 81
        Me.SwCheckBox37.Text = "SOAP Custom 6"
        Me.SwCheckBox37.UseVisualStyleBackColor = False
        Me.SwCheckBox37.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox37.ZColumnName = "no_copy_custom_screen6"
        Me.SwCheckBox37.ZControlId = 0
        Me.SwCheckBox37.ZDatabaseValue = Nothing
        Me.SwCheckBox37.ZIsKey = False
        Me.SwCheckBox37.ZSaveValue = "Y"
        Me.SwCheckBox37.ZTableName = Nothing
        '
        'SwCheckBox40
        '
        Me.SwCheckBox40.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox40.Location = New System.Drawing.Point(32, 344)
        Me.SwCheckBox40.Name = "SwCheckBox40"
        Me.SwCheckBox40.Size = New System.Drawing.Size(324, 24)
        Me.SwCheckBox40.TabIndex = 79
        Me.SwCheckBox40.Text = "SOAP Custom 4"
        Me.SwCheckBox40.UseVisualStyleBackColor = False
        Me.SwCheckBox40.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox40.ZColumnName = "no_copy_custom_screen4"
        Me.SwCheckBox40.ZControlId = 0
        Me.SwCheckBox40.ZDatabaseValue = Nothing
        Me.SwCheckBox40.ZIsKey = False
        Me.SwCheckBox40.ZSaveValue = "Y"
        Me.SwCheckBox40.ZTableName = Nothing
        '
        'SwCheckBox41
        '
        Me.SwCheckBox41.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox41.Location = New System.Drawing.Point(32, 368)
        Me.SwCheckBox41.Name = "SwCheckBox41"
        Me.SwCheckBox41.Size = New System.Drawing.Size(324, 24)
        Me.SwCheckBox41.TabIndex = 80
        Me.SwCheckBox41.Text = "SOAP Custom 5"
        Me.SwCheckBox41.UseVisualStyleBackColor = False
        Me.SwCheckBox41.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox41.ZColumnName = "no_copy_custom_screen5"
        Me.SwCheckBox41.ZControlId = 0
        Me.SwCheckBox41.ZDatabaseValue = Nothing
        Me.SwCheckBox41.ZIsKey = False
        Me.SwCheckBox41.ZSaveValue = "Y"
        Me.SwCheckBox41.ZTableName = Nothing
        '
        'SwCheckBox108
        '
        Me.SwCheckBox108.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox108.Location = New System.Drawing.Point(32, 321)
        Me.SwCheckBox108.Name = "SwCheckBox108"
        Me.SwCheckBox108.Size = New System.Drawing.Size(324, 24)
        Me.SwCheckBox108.TabIndex = 78
        Me.SwCheckBox108.Text = "SOAP Custom 3"
        Me.SwCheckBox108.UseVisualStyleBackColor = False
        Me.SwCheckBox108.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox108.ZColumnName = "no_copy_custom_screen3"
        Me.SwCheckBox108.ZControlId = 0
        Me.SwCheckBox108.ZDatabaseValue = Nothing
        Me.SwCheckBox108.ZIsKey = False
        Me.SwCheckBox108.ZSaveValue = "Y"
        Me.SwCheckBox108.ZTableName = Nothing
        '
        'SwCheckBox109
        '
        Me.SwCheckBox109.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox109.Location = New System.Drawing.Point(32, 273)
        Me.SwCheckBox109.Name = "SwCheckBox109"
        Me.SwCheckBox109.Size = New System.Drawing.Size(324, 24)
        Me.SwCheckBox109.TabIndex = 76
        Me.SwCheckBox109.Text = "SOAP Custom 1"
        Me.SwCheckBox109.UseVisualStyleBackColor = False
        Me.SwCheckBox109.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox109.ZColumnName = "no_copy_custom_screen1"
        Me.SwCheckBox109.ZControlId = 0
        Me.SwCheckBox109.ZDatabaseValue = Nothing
        Me.SwCheckBox109.ZIsKey = False
        Me.SwCheckBox109.ZSaveValue = "Y"
        Me.SwCheckBox109.ZTableName = Nothing
        '
        'SwCheckBox110
        '
        Me.SwCheckBox110.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox110.Location = New System.Drawing.Point(32, 297)
        Me.SwCheckBox110.Name = "SwCheckBox110"
        Me.SwCheckBox110.Size = New System.Drawing.Size(324, 24)
        Me.SwCheckBox110.TabIndex = 77
        Me.SwCheckBox110.Text = "SOAP Custom 2"
        Me.SwCheckBox110.UseVisualStyleBackColor = False
        Me.SwCheckBox110.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox110.ZColumnName = "no_copy_custom_screen2"
        Me.SwCheckBox110.ZControlId = 0
        Me.SwCheckBox110.ZDatabaseValue = Nothing
        Me.SwCheckBox110.ZIsKey = False
        Me.SwCheckBox110.ZSaveValue = "Y"
        Me.SwCheckBox110.ZTableName = Nothing
        '
        'SwCheckBox79
        '
        Me.SwCheckBox79.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox79.Location = New System.Drawing.Point(32, 178)
        Me.SwCheckBox79.Name = "SwCheckBox79"
        Me.SwCheckBox79.Size = New System.Drawing.Size(400, 24)
        Me.SwCheckBox79.TabIndex = 58
        Me.SwCheckBox79.Text = "Charges"
        Me.SwCheckBox79.UseVisualStyleBackColor = False
        Me.SwCheckBox79.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox79.ZColumnName = "not_copy_charges"
        Me.SwCheckBox79.ZControlId = 0
        Me.SwCheckBox79.ZDatabaseValue = Nothing
        Me.SwCheckBox79.ZIsKey = False
        Me.SwCheckBox79.ZSaveValue = "Y"
        Me.SwCheckBox79.ZTableName = Nothing
        '
        'SwCheckBox76
        '
        Me.SwCheckBox76.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox76.Location = New System.Drawing.Point(32, 154)
        Me.SwCheckBox76.Name = "SwCheckBox76"
        Me.SwCheckBox76.Size = New System.Drawing.Size(400, 24)
        Me.SwCheckBox76.TabIndex = 57
        Me.SwCheckBox76.Text = "Plan Goals"
        Me.SwCheckBox76.UseVisualStyleBackColor = False
        Me.SwCheckBox76.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox76.ZColumnName = "no_copy_plan_goals"
        Me.SwCheckBox76.ZControlId = 0
        Me.SwCheckBox76.ZDatabaseValue = Nothing
        Me.SwCheckBox76.ZIsKey = False
        Me.SwCheckBox76.ZSaveValue = "Y"
        Me.SwCheckBox76.ZTableName = Nothing
        '
        'SwCheckBox54
        '
        Me.SwCheckBox54.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox54.Location = New System.Drawing.Point(32, 250)
        Me.SwCheckBox54.Name = "SwCheckBox54"
        Me.SwCheckBox54.Size = New System.Drawing.Size(400, 24)
        Me.SwCheckBox54.TabIndex = 56
        Me.SwCheckBox54.Text = "Today's Treatments Performed Log"
        Me.SwCheckBox54.UseVisualStyleBackColor = False
        Me.SwCheckBox54.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox54.ZColumnName = "no_copy_today_treatment_log"
        Me.SwCheckBox54.ZControlId = 0
        Me.SwCheckBox54.ZDatabaseValue = Nothing
        Me.SwCheckBox54.ZIsKey = False
        Me.SwCheckBox54.ZSaveValue = "Y"
        Me.SwCheckBox54.ZTableName = Nothing
        '
        'SwCheckBox38
        '
        Me.SwCheckBox38.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox38.Location = New System.Drawing.Point(32, 226)
        Me.SwCheckBox38.Name = "SwCheckBox38"
        Me.SwCheckBox38.Size = New System.Drawing.Size(400, 24)
        Me.SwCheckBox38.TabIndex = 51
        Me.SwCheckBox38.Text = "Today's Treatments Performed"
        Me.SwCheckBox38.UseVisualStyleBackColor = False
        Me.SwCheckBox38.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox38.ZColumnName = "no_copy_today_treatments"
        Me.SwCheckBox38.ZControlId = 0
        Me.SwCheckBox38.ZDatabaseValue = Nothing
        Me.SwCheckBox38.ZIsKey = False
        Me.SwCheckBox38.ZSaveValue = "Y"
        Me.SwCheckBox38.ZTableName = Nothing
        '
        'SwCheckBox39
        '
        Me.SwCheckBox39.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox39.Location = New System.Drawing.Point(32, 202)
        Me.SwCheckBox39.Name = "SwCheckBox39"
        Me.SwCheckBox39.Size = New System.Drawing.Size(400, 24)
        Me.SwCheckBox39.TabIndex = 53
        Me.SwCheckBox39.Text = "Today's Treatment Comments"
        Me.SwCheckBox39.UseVisualStyleBackColor = False
        Me.SwCheckBox39.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox39.ZColumnName = "no_copy_treatment_comments"
        Me.SwCheckBox39.ZControlId = 0
        Me.SwCheckBox39.ZDatabaseValue = Nothing
        Me.SwCheckBox39.ZIsKey = False
        Me.SwCheckBox39.ZSaveValue = "Y"
        Me.SwCheckBox39.ZTableName = Nothing
        '
        'SwLabel36
        '
        Me.SwLabel36.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel36.Location = New System.Drawing.Point(32, 28)
        Me.SwLabel36.Name = "SwLabel36"
        Me.SwLabel36.Size = New System.Drawing.Size(742, 32)
        Me.SwLabel36.TabIndex = 50
        Me.SwLabel36.Text = "Click the options below to indicate to the system to NOT COPY the selected item a" & _
            "rea from visit to visit"
        Me.SwLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel36.ZControlId = 0
        '
        'SwCheckBox33
        '
        Me.SwCheckBox33.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox33.Location = New System.Drawing.Point(32, 106)
        Me.SwCheckBox33.Name = "SwCheckBox33"
        Me.SwCheckBox33.Size = New System.Drawing.Size(400, 24)
        Me.SwCheckBox33.TabIndex = 46
        Me.SwCheckBox33.Text = "Assessment Comments"
        Me.SwCheckBox33.UseVisualStyleBackColor = False
        Me.SwCheckBox33.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox33.ZColumnName = "no_copy_assessment_comments"
        Me.SwCheckBox33.ZControlId = 0
        Me.SwCheckBox33.ZDatabaseValue = Nothing
        Me.SwCheckBox33.ZIsKey = False
        Me.SwCheckBox33.ZSaveValue = "Y"
        Me.SwCheckBox33.ZTableName = Nothing
        '
        'SwCheckBox34
        '
        Me.SwCheckBox34.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox34.Location = New System.Drawing.Point(32, 82)
        Me.SwCheckBox34.Name = "SwCheckBox34"
        Me.SwCheckBox34.Size = New System.Drawing.Size(400, 24)
        Me.SwCheckBox34.TabIndex = 45
        Me.SwCheckBox34.Text = "Objective Comments"
        Me.SwCheckBox34.UseVisualStyleBackColor = False
        Me.SwCheckBox34.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox34.ZColumnName = "no_copy_objective_comments"
        Me.SwCheckBox34.ZControlId = 0
        Me.SwCheckBox34.ZDatabaseValue = Nothing
        Me.SwCheckBox34.ZIsKey = False
        Me.SwCheckBox34.ZSaveValue = "Y"
        Me.SwCheckBox34.ZTableName = Nothing
        '
        'SwCheckBox35
        '
        Me.SwCheckBox35.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox35.Location = New System.Drawing.Point(32, 58)
        Me.SwCheckBox35.Name = "SwCheckBox35"
        Me.SwCheckBox35.Size = New System.Drawing.Size(400, 24)
        Me.SwCheckBox35.TabIndex = 47
        Me.SwCheckBox35.Text = "Subjective Comments"
        Me.SwCheckBox35.UseVisualStyleBackColor = False
        Me.SwCheckBox35.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox35.ZColumnName = "no_copy_subjective_comments"
        Me.SwCheckBox35.ZControlId = 0
        Me.SwCheckBox35.ZDatabaseValue = Nothing
        Me.SwCheckBox35.ZIsKey = False
        Me.SwCheckBox35.ZSaveValue = "Y"
        Me.SwCheckBox35.ZTableName = Nothing
        '
        'SwLabel35
        '
        Me.SwLabel35.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel35.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel35.Name = "SwLabel35"
        Me.SwLabel35.Size = New System.Drawing.Size(56, 24)
        Me.SwLabel35.TabIndex = 48
        Me.SwLabel35.Text = "SOAP"
        Me.SwLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel35.ZControlId = 0
        '
        'SwCheckBox36
        '
        Me.SwCheckBox36.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox36.Location = New System.Drawing.Point(32, 130)
        Me.SwCheckBox36.Name = "SwCheckBox36"
        Me.SwCheckBox36.Size = New System.Drawing.Size(400, 24)
        Me.SwCheckBox36.TabIndex = 49
        Me.SwCheckBox36.Text = "Plan Comments"
        Me.SwCheckBox36.UseVisualStyleBackColor = False
        Me.SwCheckBox36.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox36.ZColumnName = "no_copy_plan_comments"
        Me.SwCheckBox36.ZControlId = 0
        Me.SwCheckBox36.ZDatabaseValue = Nothing
        Me.SwCheckBox36.ZIsKey = False
        Me.SwCheckBox36.ZSaveValue = "Y"
        Me.SwCheckBox36.ZTableName = Nothing
        '
        'tpPatientCheckIn
        '
        Me.tpPatientCheckIn.Controls.Add(Me.SwCheckBox135)
        Me.tpPatientCheckIn.Controls.Add(Me.SwLabel30)
        Me.tpPatientCheckIn.Controls.Add(Me.SwTextBox1)
        Me.tpPatientCheckIn.Controls.Add(Me.SwTextBox8)
        Me.tpPatientCheckIn.Controls.Add(Me.SwLabel31)
        Me.tpPatientCheckIn.Controls.Add(Me.SwPanel6)
        Me.tpPatientCheckIn.Controls.Add(Me.SwLabel29)
        Me.tpPatientCheckIn.Controls.Add(Me.cbPatientCheckIn)
        Me.tpPatientCheckIn.Location = New System.Drawing.Point(4, 27)
        Me.tpPatientCheckIn.Name = "tpPatientCheckIn"
        Me.tpPatientCheckIn.Size = New System.Drawing.Size(874, 577)
        Me.tpPatientCheckIn.TabIndex = 6
        Me.tpPatientCheckIn.Text = "Check In"
        '
        'SwCheckBox135
        '
        Me.SwCheckBox135.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox135.Location = New System.Drawing.Point(20, 212)
        Me.SwCheckBox135.Name = "SwCheckBox135"
        Me.SwCheckBox135.Size = New System.Drawing.Size(298, 24)
        Me.SwCheckBox135.TabIndex = 7
        Me.SwCheckBox135.Text = "Update visit reason from Check In/Out"
        Me.SwCheckBox135.UseVisualStyleBackColor = False
        Me.SwCheckBox135.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox135.ZColumnName = "update_visit_reason_checkInOut"
        Me.SwCheckBox135.ZControlId = 0
        Me.SwCheckBox135.ZDatabaseValue = Nothing
        Me.SwCheckBox135.ZIsKey = False
        Me.SwCheckBox135.ZSaveValue = "Y"
        Me.SwCheckBox135.ZTableName = Nothing
        '
        'SwLabel30
        '
        Me.SwLabel30.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel30.Location = New System.Drawing.Point(40, 136)
        Me.SwLabel30.Name = "SwLabel30"
        Me.SwLabel30.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel30.TabIndex = 3
        Me.SwLabel30.Text = "Scanner Prefix:"
        Me.SwLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel30.ZControlId = 0
        '
        'SwTextBox1
        '
        Me.SwTextBox1.EnableSpellChecking = False
        Me.SwTextBox1.Location = New System.Drawing.Point(168, 136)
        Me.SwTextBox1.MaxLength = 5
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.Size = New System.Drawing.Size(64, 24)
        Me.SwTextBox1.TabIndex = 4
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "scanning_prefix"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 0
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwTextBox8
        '
        Me.SwTextBox8.EnableSpellChecking = False
        Me.SwTextBox8.Location = New System.Drawing.Point(168, 168)
        Me.SwTextBox8.MaxLength = 5
        Me.SwTextBox8.Name = "SwTextBox8"
        Me.SwTextBox8.Size = New System.Drawing.Size(64, 24)
        Me.SwTextBox8.TabIndex = 6
        Me.SwTextBox8.Z_Val_FieldReference = Nothing
        Me.SwTextBox8.Z_Val_MaskEdit = ""
        Me.SwTextBox8.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox8.Z_Val_Required = False
        Me.SwTextBox8.Z_Val_ShowErrorIcon = False

    End Sub

End Class
