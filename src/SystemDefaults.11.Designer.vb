Partial Public Class SystemDefaults
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        'SwCheckBox144
        '
        SwCheckBox144.Text = "Enable custom report titles"
        SwCheckBox144.UseVisualStyleBackColor = False
        SwCheckBox144.ZCheckedColor = 0
        SwCheckBox144.ZColumnName = "enable_custom_report_titles"
        SwCheckBox144.ZControlId = 0
        SwCheckBox144.ZDatabaseValue = Nothing
        SwCheckBox144.ZIsKey = False
        SwCheckBox144.ZSaveValue = "Y"
        SwCheckBox144.ZTableName = Nothing
        '
        'SwCheckBox141
        '
        SwCheckBox141.BackColor = System.Drawing.Color.Transparent
        SwCheckBox141.Location = New System.Drawing.Point(399, 485)
        SwCheckBox141.Name = "SwCheckBox141"
        SwCheckBox141.Size = New System.Drawing.Size(333, 24)
        SwCheckBox141.TabIndex = 88
        SwCheckBox141.Text = "Do NOT print diagnosis on SOAP Notes"
        SwCheckBox141.UseVisualStyleBackColor = False
        SwCheckBox141.ZCheckedColor = 0
        SwCheckBox141.ZColumnName = "no_print_diagnosis_soap"
        SwCheckBox141.ZControlId = 0
        SwCheckBox141.ZDatabaseValue = Nothing
        SwCheckBox141.ZIsKey = False
        SwCheckBox141.ZSaveValue = "Y"
        SwCheckBox141.ZTableName = Nothing
        '
        'SwCheckBox140
        '
        SwCheckBox140.BackColor = System.Drawing.Color.Transparent
        SwCheckBox140.Location = New System.Drawing.Point(13, 550)
        SwCheckBox140.Name = "SwCheckBox140"
        SwCheckBox140.Size = New System.Drawing.Size(781, 24)
        SwCheckBox140.TabIndex = 87
        SwCheckBox140.Text = "Print SOAP using Custom Template settings (do not check without talking to suppor" & _
            "t first)"
        SwCheckBox140.UseVisualStyleBackColor = False
        SwCheckBox140.ZCheckedColor = 0
        SwCheckBox140.ZColumnName = "print_using_custom_template"
        SwCheckBox140.ZControlId = 0
        SwCheckBox140.ZDatabaseValue = Nothing
        SwCheckBox140.ZIsKey = False
        SwCheckBox140.ZSaveValue = "Y"
        SwCheckBox140.ZTableName = Nothing
        '
        'SwCheckBox134
        '
        SwCheckBox134.BackColor = System.Drawing.Color.Transparent
        SwCheckBox134.Location = New System.Drawing.Point(440, 372)
        SwCheckBox134.Name = "SwCheckBox134"
        SwCheckBox134.Size = New System.Drawing.Size(280, 24)
        SwCheckBox134.TabIndex = 86
        SwCheckBox134.Text = "Print fixations notes"
        SwCheckBox134.UseVisualStyleBackColor = False
        SwCheckBox134.ZCheckedColor = 0
        SwCheckBox134.ZColumnName = "print_fixation_notes"
        SwCheckBox134.ZControlId = 0
        SwCheckBox134.ZDatabaseValue = Nothing
        SwCheckBox134.ZIsKey = False
        SwCheckBox134.ZSaveValue = "Y"
        SwCheckBox134.ZTableName = Nothing
        '
        'SwCheckBox125
        '
        SwCheckBox125.BackColor = System.Drawing.Color.Transparent
        SwCheckBox125.Location = New System.Drawing.Point(13, 395)
        SwCheckBox125.Name = "SwCheckBox125"
        SwCheckBox125.Size = New System.Drawing.Size(469, 24)
        SwCheckBox125.TabIndex = 85
        SwCheckBox125.Text = "Print Reviews and Exams of Systems Sections in Bold"
        SwCheckBox125.UseVisualStyleBackColor = False
        SwCheckBox125.ZCheckedColor = 0
        SwCheckBox125.ZColumnName = "print_Review_And_Examinations_InBold"
        SwCheckBox125.ZControlId = 0
        SwCheckBox125.ZDatabaseValue = Nothing
        SwCheckBox125.ZIsKey = False
        SwCheckBox125.ZSaveValue = "Y"
        SwCheckBox125.ZTableName = Nothing
        '
        'SwCheckBox132
        '
        SwCheckBox132.BackColor = System.Drawing.Color.Transparent
        SwCheckBox132.Location = New System.Drawing.Point(13, 372)
        SwCheckBox132.Name = "SwCheckBox132"
        SwCheckBox132.Size = New System.Drawing.Size(401, 24)
        SwCheckBox132.TabIndex = 84
        SwCheckBox132.Text = "Print areas adjusted as fixations in objective section"
        SwCheckBox132.UseVisualStyleBackColor = False
        SwCheckBox132.ZCheckedColor = 0
        SwCheckBox132.ZColumnName = "print_adjustment_as_fixation"
        SwCheckBox132.ZControlId = 0
        SwCheckBox132.ZDatabaseValue = Nothing
        SwCheckBox132.ZIsKey = False
        SwCheckBox132.ZSaveValue = "Y"
        SwCheckBox132.ZTableName = Nothing
        '
        'SwCheckBox128
        '
        SwCheckBox128.BackColor = System.Drawing.Color.Transparent
        SwCheckBox128.Location = New System.Drawing.Point(280, 464)
        SwCheckBox128.Name = "SwCheckBox128"
        SwCheckBox128.Size = New System.Drawing.Size(469, 24)
        SwCheckBox128.TabIndex = 80
        SwCheckBox128.Text = "Print list with numbers"
        SwCheckBox128.UseVisualStyleBackColor = False
        SwCheckBox128.ZCheckedColor = 0
        SwCheckBox128.ZColumnName = "print_plan_list_enumeration"
        SwCheckBox128.ZControlId = 0
        SwCheckBox128.ZDatabaseValue = Nothing
        SwCheckBox128.ZIsKey = False
        SwCheckBox128.ZSaveValue = "Y"
        SwCheckBox128.ZTableName = Nothing
        '
        'SwCheckBox127
        '
        SwCheckBox127.BackColor = System.Drawing.Color.Transparent
        SwCheckBox127.Location = New System.Drawing.Point(280, 440)
        SwCheckBox127.Name = "SwCheckBox127"
        SwCheckBox127.Size = New System.Drawing.Size(469, 24)
        SwCheckBox127.TabIndex = 79
        SwCheckBox127.Text = "Print list with numbers"
        SwCheckBox127.UseVisualStyleBackColor = False
        SwCheckBox127.ZCheckedColor = 0
        SwCheckBox127.ZColumnName = "print_diagnosis_list_enumeration"
        SwCheckBox127.ZControlId = 0
        SwCheckBox127.ZDatabaseValue = Nothing
        SwCheckBox127.ZIsKey = False
        SwCheckBox127.ZSaveValue = "Y"
        SwCheckBox127.ZTableName = Nothing
        '
        'SwCheckBox46
        '
        SwCheckBox46.BackColor = System.Drawing.Color.Transparent
        SwCheckBox46.Location = New System.Drawing.Point(280, 417)
        SwCheckBox46.Name = "SwCheckBox46"
        SwCheckBox46.Size = New System.Drawing.Size(469, 24)
        SwCheckBox46.TabIndex = 78
        SwCheckBox46.Text = "Print list with numbers"
        SwCheckBox46.UseVisualStyleBackColor = False
        SwCheckBox46.ZCheckedColor = 0
        SwCheckBox46.ZColumnName = "print_treatment_list_enumeration"
        SwCheckBox46.ZControlId = 0
        SwCheckBox46.ZDatabaseValue = Nothing
        SwCheckBox46.ZIsKey = False
        SwCheckBox46.ZSaveValue = "Y"
        SwCheckBox46.ZTableName = Nothing
        '
        'SwCheckBox129
        '
        SwCheckBox129.BackColor = System.Drawing.Color.Transparent
        SwCheckBox129.Location = New System.Drawing.Point(13, 462)
        SwCheckBox129.Name = "SwCheckBox129"
        SwCheckBox129.Size = New System.Drawing.Size(251, 24)
        SwCheckBox129.TabIndex = 83
        SwCheckBox129.Text = "Print Plan as list"
        SwCheckBox129.UseVisualStyleBackColor = False
        SwCheckBox129.ZCheckedColor = 0
        SwCheckBox129.ZColumnName = "print_plan_as_list"
        SwCheckBox129.ZControlId = 0
        SwCheckBox129.ZDatabaseValue = Nothing
        SwCheckBox129.ZIsKey = False
        SwCheckBox129.ZSaveValue = "Y"
        SwCheckBox129.ZTableName = Nothing
        '
        'SwCheckBox130
        '
        SwCheckBox130.BackColor = System.Drawing.Color.Transparent
        SwCheckBox130.Location = New System.Drawing.Point(13, 440)
        SwCheckBox130.Name = "SwCheckBox130"
        SwCheckBox130.Size = New System.Drawing.Size(252, 24)
        SwCheckBox130.TabIndex = 82
        SwCheckBox130.Text = "Print Diagnosis as list"
        SwCheckBox130.UseVisualStyleBackColor = False
        SwCheckBox130.ZCheckedColor = 0
        SwCheckBox130.ZColumnName = "print_diagnosis_as_list"
        SwCheckBox130.ZControlId = 0
        SwCheckBox130.ZDatabaseValue = Nothing
        SwCheckBox130.ZIsKey = False
        SwCheckBox130.ZSaveValue = "Y"
        SwCheckBox130.ZTableName = Nothing
        '
        'SwCheckBox131
        '
        SwCheckBox131.BackColor = System.Drawing.Color.Transparent
        SwCheckBox131.Location = New System.Drawing.Point(13, 417)
        SwCheckBox131.Name = "SwCheckBox131"
        SwCheckBox131.Size = New System.Drawing.Size(252, 24)
        SwCheckBox131.TabIndex = 81
        SwCheckBox131.Text = "Print Treatment as list"
        SwCheckBox131.UseVisualStyleBackColor = False
        SwCheckBox131.ZCheckedColor = 0
        SwCheckBox131.ZColumnName = "print_treatments_as_list"
        SwCheckBox131.ZControlId = 0
        SwCheckBox131.ZDatabaseValue = Nothing
        SwCheckBox131.ZIsKey = False
        SwCheckBox131.ZSaveValue = "Y"
        SwCheckBox131.ZTableName = Nothing
        '
        'cbCarReturnNoteComment
        '
        cbCarReturnNoteComment.BackColor = System.Drawing.Color.Transparent
        cbCarReturnNoteComment.Location = New System.Drawing.Point(13, 350)
        cbCarReturnNoteComment.Name = "cbCarReturnNoteComment"
        cbCarReturnNoteComment.Size = New System.Drawing.Size(469, 24)
        cbCarReturnNoteComment.TabIndex = 21
        cbCarReturnNoteComment.Text = "Print blank line before/after subjective comment on SOAP notes"
        cbCarReturnNoteComment.UseVisualStyleBackColor = False
        cbCarReturnNoteComment.ZCheckedColor = 0
        cbCarReturnNoteComment.ZColumnName = "print_note_car_return"
        cbCarReturnNoteComment.ZControlId = 0
        cbCarReturnNoteComment.ZDatabaseValue = Nothing
        cbCarReturnNoteComment.ZIsKey = False
        cbCarReturnNoteComment.ZSaveValue = "Y"
        cbCarReturnNoteComment.ZTableName = Nothing
        '
        'cbNoteCommentFirst
        '
        cbNoteCommentFirst.BackColor = System.Drawing.Color.Transparent
        cbNoteCommentFirst.Location = New System.Drawing.Point(13, 327)
        cbNoteCommentFirst.Name = "cbNoteCommentFirst"
        cbNoteCommentFirst.Size = New System.Drawing.Size(400, 24)
        cbNoteCommentFirst.TabIndex = 20
        cbNoteCommentFirst.Text = "Print subjective comment first in SOAP notes"
        cbNoteCommentFirst.UseVisualStyleBackColor = False
        cbNoteCommentFirst.ZCheckedColor = 0
        cbNoteCommentFirst.ZColumnName = "print_note_on_top"
        cbNoteCommentFirst.ZControlId = 0
        cbNoteCommentFirst.ZDatabaseValue = Nothing
        cbNoteCommentFirst.ZIsKey = False
        cbNoteCommentFirst.ZSaveValue = "Y"
        cbNoteCommentFirst.ZTableName = Nothing
        '
        'SwCheckBox90
        '
        SwCheckBox90.BackColor = System.Drawing.Color.Transparent
        SwCheckBox90.Location = New System.Drawing.Point(13, 304)
        SwCheckBox90.Name = "SwCheckBox90"
        SwCheckBox90.Size = New System.Drawing.Size(400, 24)
        SwCheckBox90.TabIndex = 19
        SwCheckBox90.Text = "Print Travel Card from oldest to newest"
        SwCheckBox90.UseVisualStyleBackColor = False
        SwCheckBox90.ZCheckedColor = 0
        SwCheckBox90.ZColumnName = "print_travel_card_oldest_newest"
        SwCheckBox90.ZControlId = 0
        SwCheckBox90.ZDatabaseValue = Nothing
        SwCheckBox90.ZIsKey = False
        SwCheckBox90.ZSaveValue = "Y"
        SwCheckBox90.ZTableName = Nothing
        '
        'SwCheckBox86
        '
        SwCheckBox86.BackColor = System.Drawing.Color.Transparent
        SwCheckBox86.Location = New System.Drawing.Point(13, 281)
        SwCheckBox86.Name = "SwCheckBox86"
        SwCheckBox86.Size = New System.Drawing.Size(400, 24)
        SwCheckBox86.TabIndex = 18
        SwCheckBox86.Text = "Print Detailed Goal in SOAP Notes"
        SwCheckBox86.UseVisualStyleBackColor = False
        SwCheckBox86.ZCheckedColor = 0
        SwCheckBox86.ZColumnName = "print_detailed_goals_soap"
        SwCheckBox86.ZControlId = 0
        SwCheckBox86.ZDatabaseValue = Nothing
        SwCheckBox86.ZIsKey = False
        SwCheckBox86.ZSaveValue = "Y"
        SwCheckBox86.ZTableName = Nothing
        '
        'SwCheckBox84
        '
        SwCheckBox84.BackColor = System.Drawing.Color.Transparent
        SwCheckBox84.Location = New System.Drawing.Point(399, 251)
        SwCheckBox84.Name = "SwCheckBox84"
        SwCheckBox84.Size = New System.Drawing.Size(119, 24)
        SwCheckBox84.TabIndex = 17
        SwCheckBox84.Text = "Plan Items"
        SwCheckBox84.UseVisualStyleBackColor = False
        SwCheckBox84.ZCheckedColor = 0
        SwCheckBox84.ZColumnName = "bold_title_plan"
        SwCheckBox84.ZControlId = 0
        SwCheckBox84.ZDatabaseValue = Nothing
        SwCheckBox84.ZIsKey = False
        SwCheckBox84.ZSaveValue = "Y"
        SwCheckBox84.ZTableName = Nothing
        '
        'SwCheckBox85
        '
        SwCheckBox85.BackColor = System.Drawing.Color.Transparent
        SwCheckBox85.Location = New System.Drawing.Point(279, 251)
        SwCheckBox85.Name = "SwCheckBox85"
        SwCheckBox85.Size = New System.Drawing.Size(122, 24)
        SwCheckBox85.TabIndex = 16
        SwCheckBox85.Text = "Complaints"
        SwCheckBox85.UseVisualStyleBackColor = False
        SwCheckBox85.ZCheckedColor = 0
        SwCheckBox85.ZColumnName = "bold_title_complaints"
        SwCheckBox85.ZControlId = 0
        SwCheckBox85.ZDatabaseValue = Nothing
        SwCheckBox85.ZIsKey = False
        SwCheckBox85.ZSaveValue = "Y"
        SwCheckBox85.ZTableName = Nothing
        '
        'SwLabel55
        '
        Me.SwLabel55.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel55.Location = New System.Drawing.Point(10, 250)
        Me.SwLabel55.Name = "SwLabel55"
        Me.SwLabel55.Size = New System.Drawing.Size(255, 24)
        Me.SwLabel55.TabIndex = 15
        Me.SwLabel55.Text = "Bold title part of:"
        Me.SwLabel55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel55.ZControlId = 0
        '
        'SwCheckBox83
        '
        SwCheckBox83.BackColor = System.Drawing.Color.Transparent
        SwCheckBox83.Location = New System.Drawing.Point(399, 227)
        SwCheckBox83.Name = "SwCheckBox83"
        SwCheckBox83.Size = New System.Drawing.Size(119, 24)
        SwCheckBox83.TabIndex = 14
        SwCheckBox83.Text = "Plan Items"
        SwCheckBox83.UseVisualStyleBackColor = False
        SwCheckBox83.ZCheckedColor = 0
        SwCheckBox83.ZColumnName = "blank_line_plan"
        SwCheckBox83.ZControlId = 0
        SwCheckBox83.ZDatabaseValue = Nothing
        SwCheckBox83.ZIsKey = False
        SwCheckBox83.ZSaveValue = "Y"
        SwCheckBox83.ZTableName = Nothing
        '
        'SwCheckBox82
        '
        SwCheckBox82.BackColor = System.Drawing.Color.Transparent
        SwCheckBox82.Location = New System.Drawing.Point(279, 227)
        SwCheckBox82.Name = "SwCheckBox82"
        SwCheckBox82.Size = New System.Drawing.Size(122, 24)
        SwCheckBox82.TabIndex = 13
        SwCheckBox82.Text = "Complaints"
        SwCheckBox82.UseVisualStyleBackColor = False
        SwCheckBox82.ZCheckedColor = 0
        SwCheckBox82.ZColumnName = "blank_line_complaints"
        SwCheckBox82.ZControlId = 0
        SwCheckBox82.ZDatabaseValue = Nothing
        SwCheckBox82.ZIsKey = False
        SwCheckBox82.ZSaveValue = "Y"
        SwCheckBox82.ZTableName = Nothing
        '
        'SwLabel50
        '
        Me.SwLabel50.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel50.Location = New System.Drawing.Point(10, 226)
        Me.SwLabel50.Name = "SwLabel50"
        Me.SwLabel50.Size = New System.Drawing.Size(255, 24)
        Me.SwLabel50.TabIndex = 12
        Me.SwLabel50.Text = "Print blank line on exams between:"
        Me.SwLabel50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel50.ZControlId = 0
        '
        'SwCheckBox81
        '
        SwCheckBox81.BackColor = System.Drawing.Color.Transparent
        SwCheckBox81.Location = New System.Drawing.Point(13, 199)
        SwCheckBox81.Name = "SwCheckBox81"
        SwCheckBox81.Size = New System.Drawing.Size(456, 24)
        SwCheckBox81.TabIndex = 11
        SwCheckBox81.Text = "Print All reports should print each visit starting on a new page"
        SwCheckBox81.UseVisualStyleBackColor = False
        SwCheckBox81.ZCheckedColor = 0
        SwCheckBox81.ZColumnName = "print_all_new_page"
        SwCheckBox81.ZControlId = 0
        SwCheckBox81.ZDatabaseValue = Nothing
        SwCheckBox81.ZIsKey = False
        SwCheckBox81.ZSaveValue = "Y"
        SwCheckBox81.ZTableName = Nothing
        '
        'SwCheckBox72
        '
        SwCheckBox72.BackColor = System.Drawing.Color.Transparent
        SwCheckBox72.Location = New System.Drawing.Point(13, 169)
        SwCheckBox72.Name = "SwCheckBox72"
        SwCheckBox72.Size = New System.Drawing.Size(456, 24)
        SwCheckBox72.TabIndex = 10
        SwCheckBox72.Text = "Print treatments in the order they were entered"
        SwCheckBox72.UseVisualStyleBackColor = False
        SwCheckBox72.ZCheckedColor = 0
        SwCheckBox72.ZColumnName = "print_treatments_order_entered"
        SwCheckBox72.ZControlId = 0
        SwCheckBox72.ZDatabaseValue = Nothing
        SwCheckBox72.ZIsKey = False
        SwCheckBox72.ZSaveValue = "Y"
        SwCheckBox72.ZTableName = Nothing
        '
        'SwPanel18
        '
        SwPanel18.BackColor = System.Drawing.Color.Transparent
        SwPanel18.Controls.Add(SwRadioButton43)
        SwPanel18.Controls.Add(SwRadioButton44)
        SwPanel18.Controls.Add(SwRadioButton45)
        SwPanel18.Location = New System.Drawing.Point(271, 131)
        SwPanel18.Name = "SwPanel18"
        SwPanel18.Size = New System.Drawing.Size(390, 32)
        SwPanel18.TabIndex = 9
        SwPanel18.ZColumnName = ""
        SwPanel18.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.RadioButtonPanel
        '
        'SwRadioButton43
        '
        SwRadioButton43.BackColor = System.Drawing.Color.Transparent
        SwRadioButton43.Location = New System.Drawing.Point(264, 8)
        SwRadioButton43.Name = "SwRadioButton43"
        SwRadioButton43.Size = New System.Drawing.Size(104, 24)
        SwRadioButton43.TabIndex = 2
        SwRadioButton43.Text = "Both"
        SwRadioButton43.UseVisualStyleBackColor = False
        SwRadioButton43.ZCheckedColor = 0
        SwRadioButton43.ZColumnName = "print_allergies"
        SwRadioButton43.ZControlId = 0
        SwRadioButton43.ZDatabaseValue = Nothing
        SwRadioButton43.ZFamily = 0
        SwRadioButton43.ZIsKey = False
        SwRadioButton43.ZSaveValue = ""
        SwRadioButton43.ZTableName = Nothing
        '
        'SwRadioButton44
        '
        SwRadioButton44.BackColor = System.Drawing.Color.Transparent
        SwRadioButton44.Location = New System.Drawing.Point(128, 8)
        SwRadioButton44.Name = "SwRadioButton44"
        SwRadioButton44.Size = New System.Drawing.Size(104, 24)
        SwRadioButton44.TabIndex = 1
        SwRadioButton44.Text = "Narratives"
        SwRadioButton44.UseVisualStyleBackColor = False
        SwRadioButton44.ZCheckedColor = 0
        SwRadioButton44.ZColumnName = "print_allergies"
        SwRadioButton44.ZControlId = 0
        SwRadioButton44.ZDatabaseValue = Nothing
        SwRadioButton44.ZFamily = 0
        SwRadioButton44.ZIsKey = False
        SwRadioButton44.ZSaveValue = ""
        SwRadioButton44.ZTableName = Nothing
        '
        'SwRadioButton45
        '
        SwRadioButton45.BackColor = System.Drawing.Color.Transparent
        SwRadioButton45.Location = New System.Drawing.Point(8, 8)
        SwRadioButton45.Name = "SwRadioButton45"
        SwRadioButton45.Size = New System.Drawing.Size(120, 24)
        SwRadioButton45.TabIndex = 0
        SwRadioButton45.Text = "Soap Notes"
        SwRadioButton45.UseVisualStyleBackColor = False
        SwRadioButton45.ZCheckedColor = 0
        SwRadioButton45.ZColumnName = "print_allergies"
        SwRadioButton45.ZControlId = 0
        SwRadioButton45.ZDatabaseValue = Nothing
        SwRadioButton45.ZFamily = 1
        SwRadioButton45.ZIsKey = False
        SwRadioButton45.ZSaveValue = ""
        SwRadioButton45.ZTableName = Nothing
        '
        'SwLabel72
        '
        Me.SwLabel72.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel72.Location = New System.Drawing.Point(10, 139)
        Me.SwLabel72.Name = "SwLabel72"
        Me.SwLabel72.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel72.TabIndex = 8
        Me.SwLabel72.Text = "Print Allergies on:"
        Me.SwLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel72.ZControlId = 0
        '
        'SwPanel17
        '
        SwPanel17.BackColor = System.Drawing.Color.Transparent
        SwPanel17.Controls.Add(SwRadioButton40)
        SwPanel17.Controls.Add(SwRadioButton41)
        SwPanel17.Controls.Add(SwRadioButton42)
        SwPanel17.Location = New System.Drawing.Point(271, 99)
        SwPanel17.Name = "SwPanel17"
        SwPanel17.Size = New System.Drawing.Size(390, 32)
        SwPanel17.TabIndex = 7
        SwPanel17.ZColumnName = ""
        SwPanel17.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.RadioButtonPanel
        '
        'SwRadioButton40
        '
        SwRadioButton40.BackColor = System.Drawing.Color.Transparent
        SwRadioButton40.Location = New System.Drawing.Point(264, 8)
        SwRadioButton40.Name = "SwRadioButton40"
        SwRadioButton40.Size = New System.Drawing.Size(104, 24)
        SwRadioButton40.TabIndex = 2
        SwRadioButton40.Text = "Both"
        SwRadioButton40.UseVisualStyleBackColor = False
        SwRadioButton40.ZCheckedColor = 0
        SwRadioButton40.ZColumnName = "print_medications"
        SwRadioButton40.ZControlId = 0
        SwRadioButton40.ZDatabaseValue = Nothing
        SwRadioButton40.ZFamily = 0
        SwRadioButton40.ZIsKey = False
        SwRadioButton40.ZSaveValue = ""
        SwRadioButton40.ZTableName = Nothing
        '
        'SwRadioButton41
        '
        SwRadioButton41.BackColor = System.Drawing.Color.Transparent
        SwRadioButton41.Location = New System.Drawing.Point(128, 8)
        SwRadioButton41.Name = "SwRadioButton41"
        SwRadioButton41.Size = New System.Drawing.Size(104, 24)
        SwRadioButton41.TabIndex = 1
        SwRadioButton41.Text = "Narratives"
        SwRadioButton41.UseVisualStyleBackColor = False
        SwRadioButton41.ZCheckedColor = 0
        SwRadioButton41.ZColumnName = "print_medications"
        SwRadioButton41.ZControlId = 0
        SwRadioButton41.ZDatabaseValue = Nothing
        SwRadioButton41.ZFamily = 0
        SwRadioButton41.ZIsKey = False
        SwRadioButton41.ZSaveValue = ""
        SwRadioButton41.ZTableName = Nothing
        '
        'SwRadioButton42
        '
        SwRadioButton42.BackColor = System.Drawing.Color.Transparent
        SwRadioButton42.Location = New System.Drawing.Point(8, 8)
        SwRadioButton42.Name = "SwRadioButton42"
        SwRadioButton42.Size = New System.Drawing.Size(120, 24)
        SwRadioButton42.TabIndex = 0
        SwRadioButton42.Text = "Soap Notes"
        SwRadioButton42.UseVisualStyleBackColor = False
        SwRadioButton42.ZCheckedColor = 0
        SwRadioButton42.ZColumnName = "print_medications"
        SwRadioButton42.ZControlId = 0
        SwRadioButton42.ZDatabaseValue = Nothing
        SwRadioButton42.ZFamily = 1
        SwRadioButton42.ZIsKey = False
        SwRadioButton42.ZSaveValue = ""
        SwRadioButton42.ZTableName = Nothing
        '
        'SwLabel71
        '
        Me.SwLabel71.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel71.Location = New System.Drawing.Point(10, 107)
        Me.SwLabel71.Name = "SwLabel71"
        Me.SwLabel71.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel71.TabIndex = 6
        Me.SwLabel71.Text = "Print Medications on:"
        Me.SwLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel71.ZControlId = 0
        '
        'SwPanel16
        '
        SwPanel16.BackColor = System.Drawing.Color.Transparent
        SwPanel16.Controls.Add(SwRadioButton37)
        SwPanel16.Controls.Add(SwRadioButton38)
        SwPanel16.Controls.Add(SwRadioButton39)
        SwPanel16.Location = New System.Drawing.Point(271, 67)
        SwPanel16.Name = "SwPanel16"
        SwPanel16.Size = New System.Drawing.Size(390, 32)
        SwPanel16.TabIndex = 5
        SwPanel16.ZColumnName = ""
        SwPanel16.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.RadioButtonPanel
        '
        'SwRadioButton37
        '
        SwRadioButton37.BackColor = System.Drawing.Color.Transparent
        SwRadioButton37.Location = New System.Drawing.Point(264, 8)
        SwRadioButton37.Name = "SwRadioButton37"
        SwRadioButton37.Size = New System.Drawing.Size(104, 24)
        SwRadioButton37.TabIndex = 0
        SwRadioButton37.Text = "Both"
        SwRadioButton37.UseVisualStyleBackColor = False
        SwRadioButton37.ZCheckedColor = 0
        SwRadioButton37.ZColumnName = "no_print_accident_desc"
        SwRadioButton37.ZControlId = 0
        SwRadioButton37.ZDatabaseValue = Nothing
        SwRadioButton37.ZFamily = 0
        SwRadioButton37.ZIsKey = False
        SwRadioButton37.ZSaveValue = "Both"
        SwRadioButton37.ZTableName = Nothing
        '
        'SwRadioButton38
        '
        SwRadioButton38.BackColor = System.Drawing.Color.Transparent
        SwRadioButton38.Location = New System.Drawing.Point(128, 8)
        SwRadioButton38.Name = "SwRadioButton38"
        SwRadioButton38.Size = New System.Drawing.Size(119, 24)
        SwRadioButton38.TabIndex = 1
        SwRadioButton38.Text = "Final Exams"
        SwRadioButton38.UseVisualStyleBackColor = False
        SwRadioButton38.ZCheckedColor = 0
        SwRadioButton38.ZColumnName = "no_print_accident_desc"
        SwRadioButton38.ZControlId = 0
        SwRadioButton38.ZDatabaseValue = Nothing
        SwRadioButton38.ZFamily = 0
        SwRadioButton38.ZIsKey = False
        SwRadioButton38.ZSaveValue = "FiEx"
        SwRadioButton38.ZTableName = Nothing
        '
        'SwRadioButton39
        '
        SwRadioButton39.BackColor = System.Drawing.Color.Transparent
        SwRadioButton39.Location = New System.Drawing.Point(8, 8)
        SwRadioButton39.Name = "SwRadioButton39"
        SwRadioButton39.Size = New System.Drawing.Size(114, 24)
        SwRadioButton39.TabIndex = 0
        SwRadioButton39.Text = "Re-Exams"
        SwRadioButton39.UseVisualStyleBackColor = False
        SwRadioButton39.ZCheckedColor = 0
        SwRadioButton39.ZColumnName = "no_print_accident_desc"
        SwRadioButton39.ZControlId = 0
        SwRadioButton39.ZDatabaseValue = Nothing
        SwRadioButton39.ZFamily = 1
        SwRadioButton39.ZIsKey = False
        SwRadioButton39.ZSaveValue = "ReEx"
        SwRadioButton39.ZTableName = Nothing
        '
        'SwLabel70
        '
        Me.SwLabel70.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel70.Location = New System.Drawing.Point(10, 74)
        Me.SwLabel70.Name = "SwLabel70"
        Me.SwLabel70.Size = New System.Drawing.Size(255, 24)
        Me.SwLabel70.TabIndex = 4
        Me.SwLabel70.Text = "Do NOT print Accident Description:"
        Me.SwLabel70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel70.ZControlId = 0
        '
        'SwPanel15
        '
        SwPanel15.BackColor = System.Drawing.Color.Transparent
        SwPanel15.Controls.Add(SwRadioButton34)
        SwPanel15.Controls.Add(SwRadioButton35)
        SwPanel15.Controls.Add(SwRadioButton36)
        SwPanel15.Location = New System.Drawing.Point(271, 35)
        SwPanel15.Name = "SwPanel15"
        SwPanel15.Size = New System.Drawing.Size(390, 32)
        SwPanel15.TabIndex = 3
        SwPanel15.ZColumnName = ""
        SwPanel15.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.RadioButtonPanel
        '
        'SwRadioButton34
        '
        SwRadioButton34.BackColor = System.Drawing.Color.Transparent
        SwRadioButton34.Location = New System.Drawing.Point(264, 8)
        SwRadioButton34.Name = "SwRadioButton34"
        SwRadioButton34.Size = New System.Drawing.Size(104, 24)
        SwRadioButton34.TabIndex = 2
        SwRadioButton34.Text = "Both"
        SwRadioButton34.UseVisualStyleBackColor = False
        SwRadioButton34.ZCheckedColor = 0
        SwRadioButton34.ZColumnName = "no_print_social_hist"
        SwRadioButton34.ZControlId = 0
        SwRadioButton34.ZDatabaseValue = Nothing
        SwRadioButton34.ZFamily = 0
        SwRadioButton34.ZIsKey = False
        SwRadioButton34.ZSaveValue = "Both"
        SwRadioButton34.ZTableName = Nothing
        '
        'SwRadioButton35
        '
        SwRadioButton35.BackColor = System.Drawing.Color.Transparent
        SwRadioButton35.Location = New System.Drawing.Point(128, 8)
        SwRadioButton35.Name = "SwRadioButton35"
        SwRadioButton35.Size = New System.Drawing.Size(119, 24)
        SwRadioButton35.TabIndex = 1
        SwRadioButton35.Text = "Final Exams"
        SwRadioButton35.UseVisualStyleBackColor = False
        SwRadioButton35.ZCheckedColor = 0
        SwRadioButton35.ZColumnName = "no_print_social_hist"
        SwRadioButton35.ZControlId = 0
        SwRadioButton35.ZDatabaseValue = Nothing
        SwRadioButton35.ZFamily = 0
        SwRadioButton35.ZIsKey = False
        SwRadioButton35.ZSaveValue = "FiEx"
        SwRadioButton35.ZTableName = Nothing
        '
        'SwRadioButton36
        '
        SwRadioButton36.BackColor = System.Drawing.Color.Transparent
        SwRadioButton36.Location = New System.Drawing.Point(8, 8)
        SwRadioButton36.Name = "SwRadioButton36"
        SwRadioButton36.Size = New System.Drawing.Size(114, 24)
        SwRadioButton36.TabIndex = 0
        SwRadioButton36.Text = "Re-Exams"
        SwRadioButton36.UseVisualStyleBackColor = False
        SwRadioButton36.ZCheckedColor = 0
        SwRadioButton36.ZColumnName = "no_print_social_hist"
        SwRadioButton36.ZControlId = 0
        SwRadioButton36.ZDatabaseValue = Nothing
        SwRadioButton36.ZFamily = 1
        SwRadioButton36.ZIsKey = False
        SwRadioButton36.ZSaveValue = "ReEx"
        SwRadioButton36.ZTableName = Nothing
        '
        'SwLabel69
        '
        Me.SwLabel69.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel69.Location = New System.Drawing.Point(10, 42)
        Me.SwLabel69.Name = "SwLabel69"
        Me.SwLabel69.Size = New System.Drawing.Size(255, 24)
        Me.SwLabel69.TabIndex = 2
        Me.SwLabel69.Text = "Do NOT print Social History on: "
        Me.SwLabel69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel69.ZControlId = 0
        '
        'SwPanel14
        '
        SwPanel14.BackColor = System.Drawing.Color.Transparent
        SwPanel14.Controls.Add(SwRadioButton31)
        SwPanel14.Controls.Add(SwRadioButton32)
        SwPanel14.Controls.Add(SwRadioButton33)
        SwPanel14.Location = New System.Drawing.Point(271, 3)
        SwPanel14.Name = "SwPanel14"
        SwPanel14.Size = New System.Drawing.Size(390, 32)
        SwPanel14.TabIndex = 1
        SwPanel14.ZColumnName = ""
        SwPanel14.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.RadioButtonPanel
        '
        'SwRadioButton31
        '
        SwRadioButton31.BackColor = System.Drawing.Color.Transparent
        SwRadioButton31.Location = New System.Drawing.Point(264, 8)
        SwRadioButton31.Name = "SwRadioButton31"
        SwRadioButton31.Size = New System.Drawing.Size(104, 24)
        SwRadioButton31.TabIndex = 2
        SwRadioButton31.Text = "Both"
        SwRadioButton31.UseVisualStyleBackColor = False
        SwRadioButton31.ZCheckedColor = 0
        SwRadioButton31.ZColumnName = "no_print_med_hist"
        SwRadioButton31.ZControlId = 0
        SwRadioButton31.ZDatabaseValue = Nothing
        SwRadioButton31.ZFamily = 0
        SwRadioButton31.ZIsKey = False
        SwRadioButton31.ZSaveValue = "Both"
        SwRadioButton31.ZTableName = Nothing
        '
        'SwRadioButton32
        '
        SwRadioButton32.BackColor = System.Drawing.Color.Transparent
        SwRadioButton32.Location = New System.Drawing.Point(128, 8)
        SwRadioButton32.Name = "SwRadioButton32"
        SwRadioButton32.Size = New System.Drawing.Size(119, 24)
        SwRadioButton32.TabIndex = 1
        SwRadioButton32.Text = "Final Exams"
        SwRadioButton32.UseVisualStyleBackColor = False
        SwRadioButton32.ZCheckedColor = 0
        SwRadioButton32.ZColumnName = "no_print_med_hist"
        SwRadioButton32.ZControlId = 0
        SwRadioButton32.ZDatabaseValue = Nothing
        SwRadioButton32.ZFamily = 0
        SwRadioButton32.ZIsKey = False
        SwRadioButton32.ZSaveValue = "FiEx"
        SwRadioButton32.ZTableName = Nothing
        '
        'SwRadioButton33
        '
        SwRadioButton33.BackColor = System.Drawing.Color.Transparent
        SwRadioButton33.Location = New System.Drawing.Point(8, 8)
        SwRadioButton33.Name = "SwRadioButton33"
        SwRadioButton33.Size = New System.Drawing.Size(114, 24)
        SwRadioButton33.TabIndex = 0
        SwRadioButton33.Text = "Re-Exams"
        SwRadioButton33.UseVisualStyleBackColor = False
        SwRadioButton33.ZCheckedColor = 0
        SwRadioButton33.ZColumnName = "no_print_med_hist"
        SwRadioButton33.ZControlId = 0
        SwRadioButton33.ZDatabaseValue = Nothing
        SwRadioButton33.ZFamily = 1
        SwRadioButton33.ZIsKey = False
        SwRadioButton33.ZSaveValue = "ReEx"
        SwRadioButton33.ZTableName = Nothing
        '
        'SwLabel68
        '
        Me.SwLabel68.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel68.Location = New System.Drawing.Point(10, 10)
        Me.SwLabel68.Name = "SwLabel68"
        Me.SwLabel68.Size = New System.Drawing.Size(255, 24)
        Me.SwLabel68.TabIndex = 0
        Me.SwLabel68.Text = "Do NOT print Medical History on: "
        Me.SwLabel68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel68.ZControlId = 0
        '
        'tpScanning
        '
        Me.tpScanning.Controls.Add(Me.SwLabel47)
        Me.tpScanning.Controls.Add(Me.SwLabel46)
        Me.tpScanning.Controls.Add(Me.cmbScanCompression)
        Me.tpScanning.Controls.Add(Me.SwLabel45)
        Me.tpScanning.Controls.Add(Me.cmbScanProtocol)
        Me.tpScanning.Controls.Add(Me.SwLabel25)
        Me.tpScanning.Controls.Add(Me.SwCheckBox26)
        Me.tpScanning.Controls.Add(Me.cmbScanDevices)
        Me.tpScanning.Controls.Add(Me.pbGetScanDevice)
        Me.tpScanning.Controls.Add(Me.txtScanDevice)
        Me.tpScanning.Controls.Add(Me.SwLabel21)
        Me.tpScanning.Controls.Add(Me.SwFileOpen7)
        Me.tpScanning.Controls.Add(Me.txtScanPath)
        Me.tpScanning.Controls.Add(Me.SwLabel20)
        Me.tpScanning.Location = New System.Drawing.Point(4, 27)
        Me.tpScanning.Name = "tpScanning"
        Me.tpScanning.Size = New System.Drawing.Size(874, 577)
        Me.tpScanning.TabIndex = 4
        Me.tpScanning.Text = "Scanning"
        '
        'SwLabel47
        '
        Me.SwLabel47.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel47.Location = New System.Drawing.Point(320, 112)
        Me.SwLabel47.Name = "SwLabel47"
        Me.SwLabel47.Size = New System.Drawing.Size(336, 23)
        Me.SwLabel47.TabIndex = 12
        Me.SwLabel47.Text = "Leave blank unless instructed otherwise"
        Me.SwLabel47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel47.ZControlId = 0
        '
        'SwLabel46
        '
        Me.SwLabel46.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel46.Location = New System.Drawing.Point(320, 80)
        Me.SwLabel46.Name = "SwLabel46"
        Me.SwLabel46.Size = New System.Drawing.Size(336, 23)
        Me.SwLabel46.TabIndex = 11
        Me.SwLabel46.Text = "Leave blank unless instructed otherwise"
        Me.SwLabel46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel46.ZControlId = 0
        '
        'cmbScanCompression
        '
        Me.cmbScanCompression.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScanCompression.Location = New System.Drawing.Point(136, 80)
        Me.cmbScanCompression.Name = "cmbScanCompression"
        Me.cmbScanCompression.Size = New System.Drawing.Size(176, 26)
        Me.cmbScanCompression.TabIndex = 10
        Me.cmbScanCompression.ZColumnName = "scan_compression"
        Me.cmbScanCompression.ZComboBoxId = -40
        Me.cmbScanCompression.ZControlId = 0
        Me.cmbScanCompression.ZDataType = "String"
        Me.cmbScanCompression.ZIsKey = False
        Me.cmbScanCompression.ZTableName = Nothing
        '
        'SwLabel45
        '
        Me.SwLabel45.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel45.Location = New System.Drawing.Point(8, 80)
        Me.SwLabel45.Name = "SwLabel45"
        Me.SwLabel45.Size = New System.Drawing.Size(119, 23)
        Me.SwLabel45.TabIndex = 9
        Me.SwLabel45.Text = "Compression:"
        Me.SwLabel45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel45.ZControlId = 0
        '
        'cmbScanProtocol
        '
        Me.cmbScanProtocol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScanProtocol.Location = New System.Drawing.Point(136, 112)
        Me.cmbScanProtocol.Name = "cmbScanProtocol"
        Me.cmbScanProtocol.Size = New System.Drawing.Size(176, 26)
        Me.cmbScanProtocol.TabIndex = 7
        Me.cmbScanProtocol.ZColumnName = "scan_protocol"
        Me.cmbScanProtocol.ZComboBoxId = -38
        Me.cmbScanProtocol.ZControlId = 0
        Me.cmbScanProtocol.ZDataType = "String"
        Me.cmbScanProtocol.ZIsKey = False
        Me.cmbScanProtocol.ZTableName = Nothing
        '
    End Sub

End Class
