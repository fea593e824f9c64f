Partial Class SystemDefaults
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'cmbDefaultDiagnosisCategory
        '
        Me.cmbDefaultDiagnosisCategory.ZComboBoxId = 24
        Me.cmbDefaultDiagnosisCategory.ZControlId = 0
        Me.cmbDefaultDiagnosisCategory.ZDataType = "Number"
        Me.cmbDefaultDiagnosisCategory.ZIsKey = False
        Me.cmbDefaultDiagnosisCategory.ZTableName = Nothing
        '
        'SwLabel26
        '
        Me.SwLabel26.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel26.Location = New System.Drawing.Point(8, 216)
        Me.SwLabel26.Name = "SwLabel26"
        Me.SwLabel26.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel26.TabIndex = 64
        Me.SwLabel26.Text = "Default Diagnosis Category:"
        Me.SwLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel26.ZControlId = 0
        '
        'cmbDefaultChargesCategory
        '
        Me.cmbDefaultChargesCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDefaultChargesCategory.Location = New System.Drawing.Point(632, 216)
        Me.cmbDefaultChargesCategory.Name = "cmbDefaultChargesCategory"
        Me.cmbDefaultChargesCategory.Size = New System.Drawing.Size(224, 26)
        Me.cmbDefaultChargesCategory.TabIndex = 67
        Me.cmbDefaultChargesCategory.ZColumnName = "charges_category_id"
        Me.cmbDefaultChargesCategory.ZComboBoxId = 25
        Me.cmbDefaultChargesCategory.ZControlId = 0
        Me.cmbDefaultChargesCategory.ZDataType = "Number"
        Me.cmbDefaultChargesCategory.ZIsKey = False
        Me.cmbDefaultChargesCategory.ZTableName = Nothing
        '
        'SwLabel27
        '
        Me.SwLabel27.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel27.Location = New System.Drawing.Point(440, 216)
        Me.SwLabel27.Name = "SwLabel27"
        Me.SwLabel27.Size = New System.Drawing.Size(192, 24)
        Me.SwLabel27.TabIndex = 66
        Me.SwLabel27.Text = "Default Charges Category:"
        Me.SwLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel27.ZControlId = 0
        '
        'SwCheckBox25
        '
        Me.SwCheckBox25.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox25.Location = New System.Drawing.Point(8, 182)
        Me.SwCheckBox25.Name = "SwCheckBox25"
        Me.SwCheckBox25.Size = New System.Drawing.Size(376, 24)
        Me.SwCheckBox25.TabIndex = 63
        Me.SwCheckBox25.Text = "Do NOT show missed checked-in appointments"
        Me.SwCheckBox25.UseVisualStyleBackColor = False
        Me.SwCheckBox25.ZCheckedColor = 0
        Me.SwCheckBox25.ZColumnName = "hide_missed_appointments"
        Me.SwCheckBox25.ZControlId = 0
        Me.SwCheckBox25.ZDatabaseValue = Nothing
        Me.SwCheckBox25.ZIsKey = False
        Me.SwCheckBox25.ZSaveValue = "Y"
        Me.SwCheckBox25.ZTableName = Nothing
        '
        'SwCheckBox24
        '
        Me.SwCheckBox24.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox24.Location = New System.Drawing.Point(8, 152)
        Me.SwCheckBox24.Name = "SwCheckBox24"
        Me.SwCheckBox24.Size = New System.Drawing.Size(538, 24)
        Me.SwCheckBox24.TabIndex = 62
        Me.SwCheckBox24.Text = "Launch Assignments after patient check-in (Room, Provider, Visit Reason)"
        Me.SwCheckBox24.UseVisualStyleBackColor = False
        Me.SwCheckBox24.ZCheckedColor = 0
        Me.SwCheckBox24.ZColumnName = "launch_checkin_assignments"
        Me.SwCheckBox24.ZControlId = 0
        Me.SwCheckBox24.ZDatabaseValue = Nothing
        Me.SwCheckBox24.ZIsKey = False
        Me.SwCheckBox24.ZSaveValue = "Y"
        Me.SwCheckBox24.ZTableName = Nothing
        '
        'SwPanel4
        '
        Me.SwPanel4.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel4.Controls.Add(Me.SwRadioButton5)
        Me.SwPanel4.Controls.Add(Me.SwRadioButton6)
        Me.SwPanel4.Location = New System.Drawing.Point(256, 112)
        Me.SwPanel4.Name = "SwPanel4"
        Me.SwPanel4.Size = New System.Drawing.Size(392, 32)
        Me.SwPanel4.TabIndex = 61
        Me.SwPanel4.ZColumnName = ""
        Me.SwPanel4.ZPanelType = 1
        '
        'SwRadioButton5
        '
        Me.SwRadioButton5.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton5.Location = New System.Drawing.Point(128, 8)
        Me.SwRadioButton5.Name = "SwRadioButton5"
        Me.SwRadioButton5.Size = New System.Drawing.Size(272, 24)
        Me.SwRadioButton5.TabIndex = 17
        Me.SwRadioButton5.Text = "Only if note was marked incomplete"
        Me.SwRadioButton5.UseVisualStyleBackColor = False
        Me.SwRadioButton5.ZCheckedColor = 0
        Me.SwRadioButton5.ZColumnName = "ask_if_notes_complete"
        Me.SwRadioButton5.ZControlId = 0
        Me.SwRadioButton5.ZDatabaseValue = Nothing
        Me.SwRadioButton5.ZFamily = 0
        Me.SwRadioButton5.ZIsKey = False
        Me.SwRadioButton5.ZSaveValue = "Y"
        Me.SwRadioButton5.ZTableName = Nothing
        '
        'SwRadioButton6
        '
        Me.SwRadioButton6.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton6.Location = New System.Drawing.Point(8, 8)
        Me.SwRadioButton6.Name = "SwRadioButton6"
        Me.SwRadioButton6.Size = New System.Drawing.Size(120, 24)
        Me.SwRadioButton6.TabIndex = 16
        Me.SwRadioButton6.Text = "Always"
        Me.SwRadioButton6.UseVisualStyleBackColor = False
        Me.SwRadioButton6.ZCheckedColor = 0
        Me.SwRadioButton6.ZColumnName = "ask_if_notes_complete"
        Me.SwRadioButton6.ZControlId = 0
        Me.SwRadioButton6.ZDatabaseValue = Nothing
        Me.SwRadioButton6.ZFamily = 1
        Me.SwRadioButton6.ZIsKey = False
        Me.SwRadioButton6.ZSaveValue = "A"
        Me.SwRadioButton6.ZTableName = Nothing
        '
        'SwLabel24
        '
        Me.SwLabel24.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel24.Location = New System.Drawing.Point(8, 120)
        Me.SwLabel24.Name = "SwLabel24"
        Me.SwLabel24.Size = New System.Drawing.Size(240, 24)
        Me.SwLabel24.TabIndex = 60
        Me.SwLabel24.Text = "On Exit, ask if notes are complete:"
        Me.SwLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel24.ZControlId = 0
        '
        'pnlSortForCheckedIn
        '
        Me.pnlSortForCheckedIn.BackColor = System.Drawing.Color.Transparent
        Me.pnlSortForCheckedIn.Controls.Add(Me.rbSortTimeIn)
        Me.pnlSortForCheckedIn.Controls.Add(Me.rbSortPatientName)
        Me.pnlSortForCheckedIn.Location = New System.Drawing.Point(256, -8)
        Me.pnlSortForCheckedIn.Name = "pnlSortForCheckedIn"
        Me.pnlSortForCheckedIn.Size = New System.Drawing.Size(251, 32)
        Me.pnlSortForCheckedIn.TabIndex = 59
        Me.pnlSortForCheckedIn.ZColumnName = ""
        Me.pnlSortForCheckedIn.ZPanelType = 1
        '
        'rbSortTimeIn
        '
        Me.rbSortTimeIn.BackColor = System.Drawing.Color.Transparent
        Me.rbSortTimeIn.Location = New System.Drawing.Point(128, 8)
        Me.rbSortTimeIn.Name = "rbSortTimeIn"
        Me.rbSortTimeIn.Size = New System.Drawing.Size(104, 24)
        Me.rbSortTimeIn.TabIndex = 17
        Me.rbSortTimeIn.Text = "Time In"
        Me.rbSortTimeIn.UseVisualStyleBackColor = False
        Me.rbSortTimeIn.ZCheckedColor = 0
        Me.rbSortTimeIn.ZColumnName = "current_patients_sort_default"
        Me.rbSortTimeIn.ZControlId = 0
        Me.rbSortTimeIn.ZDatabaseValue = Nothing
        Me.rbSortTimeIn.ZFamily = 0
        Me.rbSortTimeIn.ZIsKey = False
        Me.rbSortTimeIn.ZSaveValue = "Time"
        Me.rbSortTimeIn.ZTableName = Nothing
        '
        'rbSortPatientName
        '
        Me.rbSortPatientName.BackColor = System.Drawing.Color.Transparent
        Me.rbSortPatientName.Location = New System.Drawing.Point(8, 8)
        Me.rbSortPatientName.Name = "rbSortPatientName"
        Me.rbSortPatientName.Size = New System.Drawing.Size(120, 24)
        Me.rbSortPatientName.TabIndex = 16
        Me.rbSortPatientName.Text = "Patient Name"
        Me.rbSortPatientName.UseVisualStyleBackColor = False
        Me.rbSortPatientName.ZCheckedColor = 0
        Me.rbSortPatientName.ZColumnName = "current_patients_sort_default"
        Me.rbSortPatientName.ZControlId = 0
        Me.rbSortPatientName.ZDatabaseValue = Nothing
        Me.rbSortPatientName.ZFamily = 1
        Me.rbSortPatientName.ZIsKey = False
        Me.rbSortPatientName.ZSaveValue = "Patient"
        Me.rbSortPatientName.ZTableName = Nothing
        '
        'pnlIncompleteNotes
        '
        Me.pnlIncompleteNotes.BackColor = System.Drawing.Color.Transparent
        Me.pnlIncompleteNotes.Controls.Add(Me.rbProvider)
        Me.pnlIncompleteNotes.Controls.Add(Me.rbPatName)
        Me.pnlIncompleteNotes.Controls.Add(Me.rbVisitDate)
        Me.pnlIncompleteNotes.Location = New System.Drawing.Point(256, 24)
        Me.pnlIncompleteNotes.Name = "pnlIncompleteNotes"
        Me.pnlIncompleteNotes.Size = New System.Drawing.Size(384, 32)
        Me.pnlIncompleteNotes.TabIndex = 58
        Me.pnlIncompleteNotes.ZColumnName = ""
        Me.pnlIncompleteNotes.ZPanelType = 1
        '
        'rbProvider
        '
        Me.rbProvider.BackColor = System.Drawing.Color.Transparent
        Me.rbProvider.Location = New System.Drawing.Point(272, 8)
        Me.rbProvider.Name = "rbProvider"
        Me.rbProvider.Size = New System.Drawing.Size(88, 24)
        Me.rbProvider.TabIndex = 18
        Me.rbProvider.Text = "Provider"
        Me.rbProvider.UseVisualStyleBackColor = False
        Me.rbProvider.ZCheckedColor = 0
        Me.rbProvider.ZColumnName = "incomplete_notes_sort_default"
        Me.rbProvider.ZControlId = 0
        Me.rbProvider.ZDatabaseValue = ""
        Me.rbProvider.ZFamily = 0
        Me.rbProvider.ZIsKey = False
        Me.rbProvider.ZSaveValue = "Provider"
        Me.rbProvider.ZTableName = Nothing
        '
        'rbPatName
        '
        Me.rbPatName.BackColor = System.Drawing.Color.Transparent
        Me.rbPatName.Location = New System.Drawing.Point(128, 8)
        Me.rbPatName.Name = "rbPatName"
        Me.rbPatName.Size = New System.Drawing.Size(136, 24)
        Me.rbPatName.TabIndex = 17
        Me.rbPatName.Text = "Patient Name"
        Me.rbPatName.UseVisualStyleBackColor = False
        Me.rbPatName.ZCheckedColor = 0
        Me.rbPatName.ZColumnName = "incomplete_notes_sort_default"
        Me.rbPatName.ZControlId = 0
        Me.rbPatName.ZDatabaseValue = ""
        Me.rbPatName.ZFamily = 0
        Me.rbPatName.ZIsKey = False
        Me.rbPatName.ZSaveValue = "Patient"
        Me.rbPatName.ZTableName = Nothing
        '
        'rbVisitDate
        '
        Me.rbVisitDate.BackColor = System.Drawing.Color.Transparent
        Me.rbVisitDate.Location = New System.Drawing.Point(8, 8)
        Me.rbVisitDate.Name = "rbVisitDate"
        Me.rbVisitDate.Size = New System.Drawing.Size(120, 24)
        Me.rbVisitDate.TabIndex = 16
        Me.rbVisitDate.Text = "Visit Date"
        Me.rbVisitDate.UseVisualStyleBackColor = False
        Me.rbVisitDate.ZCheckedColor = 0
        Me.rbVisitDate.ZColumnName = "incomplete_notes_sort_default"
        Me.rbVisitDate.ZControlId = 0
        Me.rbVisitDate.ZDatabaseValue = ""
        Me.rbVisitDate.ZFamily = 1
        Me.rbVisitDate.ZIsKey = False
        Me.rbVisitDate.ZSaveValue = "Date"
        Me.rbVisitDate.ZTableName = Nothing
        '
        'SwLabel23
        '
        Me.SwLabel23.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel23.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel23.Name = "SwLabel23"
        Me.SwLabel23.Size = New System.Drawing.Size(264, 24)
        Me.SwLabel23.TabIndex = 15
        Me.SwLabel23.Text = "Incomplete Notes Default Sort Order:"
        Me.SwLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel23.ZControlId = 0
        '
        'SwLabel22
        '
        Me.SwLabel22.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel22.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel22.Name = "SwLabel22"
        Me.SwLabel22.Size = New System.Drawing.Size(256, 24)
        Me.SwLabel22.TabIndex = 14
        Me.SwLabel22.Text = "Current Patients Default Sort Order:"
        Me.SwLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel22.ZControlId = 0
        '
        'tpGlobal4
        '
        Me.tpGlobal4.BackColor = System.Drawing.SystemColors.Control
        Me.tpGlobal4.Controls.Add(Me.SwCheckBox154)
        Me.tpGlobal4.Controls.Add(Me.SwPanel21)
        Me.tpGlobal4.Controls.Add(Me.SwCheckBox80)
        Me.tpGlobal4.Controls.Add(Me.SwCheckBox77)
        Me.tpGlobal4.Controls.Add(Me.cbSpellchecker)
        Me.tpGlobal4.Controls.Add(Me.SwCheckBox75)
        Me.tpGlobal4.Controls.Add(Me.SwCheckBox74)
        Me.tpGlobal4.Controls.Add(Me.SwCheckBox73)
        Me.tpGlobal4.Controls.Add(Me.cbEnablePostProcedureSigning)
        Me.tpGlobal4.Controls.Add(Me.SwCheckBox57)
        Me.tpGlobal4.Controls.Add(Me.SwCheckBox70)
        Me.tpGlobal4.Controls.Add(Me.SwCheckBox69)
        Me.tpGlobal4.Controls.Add(Me.SwCheckBoxTestEdit)
        Me.tpGlobal4.Controls.Add(Me.cmbChargeIdRegion_5)
        Me.tpGlobal4.Controls.Add(Me.lblChargeIdRegion_5)
        Me.tpGlobal4.Controls.Add(Me.cmbChargeIdRegion_3_4)
        Me.tpGlobal4.Controls.Add(Me.lblChargeIdRegion_3_4)
        Me.tpGlobal4.Controls.Add(Me.cmbChargeIdRegion_1_2)
        Me.tpGlobal4.Controls.Add(Me.lblChargeIdRegion_1_2)
        Me.tpGlobal4.Controls.Add(Me.cbCalculateRegionsOnCharges)
        Me.tpGlobal4.Controls.Add(Me.SwCheckBox68)
        Me.tpGlobal4.Controls.Add(Me.SwCheckBox67)
        Me.tpGlobal4.Controls.Add(Me.SwLabel66)
        Me.tpGlobal4.Controls.Add(Me.SwPanel13)
        Me.tpGlobal4.Controls.Add(Me.SwCheckBox66)
        Me.tpGlobal4.Controls.Add(Me.SwCheckBox65)
        Me.tpGlobal4.Controls.Add(Me.SwCheckBox63)
        Me.tpGlobal4.Controls.Add(Me.SwCheckBox64)
        Me.tpGlobal4.Controls.Add(Me.txtChargeIdRegion_1_2)
        Me.tpGlobal4.Controls.Add(Me.txtChargeIdRegion_3_4)
        Me.tpGlobal4.Controls.Add(Me.txtChargeIdRegion_5)
        Me.tpGlobal4.Controls.Add(Me.SwLabel65)
        Me.tpGlobal4.Location = New System.Drawing.Point(4, 27)
        Me.tpGlobal4.Name = "tpGlobal4"
        Me.tpGlobal4.Size = New System.Drawing.Size(874, 577)
        Me.tpGlobal4.TabIndex = 10
        Me.tpGlobal4.Text = "Global 4"
        '
        'SwCheckBox154
        '
        Me.SwCheckBox154.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox154.Location = New System.Drawing.Point(12, 525)
        Me.SwCheckBox154.Name = "SwCheckBox154"
        Me.SwCheckBox154.Size = New System.Drawing.Size(488, 24)
        Me.SwCheckBox154.TabIndex = 25
        Me.SwCheckBox154.Text = "Enforce treating provider selection before exporting charges"
        Me.SwCheckBox154.UseVisualStyleBackColor = False
        Me.SwCheckBox154.ZCheckedColor = 0
        Me.SwCheckBox154.ZColumnName = "force_treatment_provider"
        Me.SwCheckBox154.ZControlId = 0
        Me.SwCheckBox154.ZDatabaseValue = Nothing
        Me.SwCheckBox154.ZIsKey = False
        Me.SwCheckBox154.ZSaveValue = "Y"
        Me.SwCheckBox154.ZTableName = Nothing
        '
        'SwPanel21
        '
        Me.SwPanel21.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel21.Controls.Add(Me.SwRadioButton51)
        Me.SwPanel21.Controls.Add(Me.SwRadioButton52)
        Me.SwPanel21.Location = New System.Drawing.Point(263, 548)
        Me.SwPanel21.Name = "SwPanel21"
        Me.SwPanel21.Size = New System.Drawing.Size(216, 24)
        Me.SwPanel21.TabIndex = 259
        Me.SwPanel21.ZColumnName = ""
        Me.SwPanel21.ZPanelType = 1
        '
        'SwRadioButton51
        '
        Me.SwRadioButton51.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton51.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton51.Name = "SwRadioButton51"
        Me.SwRadioButton51.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton51.TabIndex = 0
        Me.SwRadioButton51.Text = "Before"
        Me.SwRadioButton51.UseVisualStyleBackColor = False
        Me.SwRadioButton51.ZCheckedColor = 0
        Me.SwRadioButton51.ZColumnName = "group_charge_export_split"
        Me.SwRadioButton51.ZControlId = 0
        Me.SwRadioButton51.ZDatabaseValue = Nothing
        Me.SwRadioButton51.ZFamily = 1
        Me.SwRadioButton51.ZIsKey = False
        Me.SwRadioButton51.ZSaveValue = ""
        Me.SwRadioButton51.ZTableName = Nothing
        '
        'SwRadioButton52
        '
        Me.SwRadioButton52.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton52.Location = New System.Drawing.Point(112, 0)
        Me.SwRadioButton52.Name = "SwRadioButton52"
        Me.SwRadioButton52.Size = New System.Drawing.Size(104, 24)
        Me.SwRadioButton52.TabIndex = 1
        Me.SwRadioButton52.Text = "After"
        Me.SwRadioButton52.UseVisualStyleBackColor = False
        Me.SwRadioButton52.ZCheckedColor = 0
        Me.SwRadioButton52.ZColumnName = "group_charge_export_split"
        Me.SwRadioButton52.ZControlId = 0
        Me.SwRadioButton52.ZDatabaseValue = Nothing
        Me.SwRadioButton52.ZFamily = 0
        Me.SwRadioButton52.ZIsKey = False
        Me.SwRadioButton52.ZSaveValue = ""
        Me.SwRadioButton52.ZTableName = Nothing
        '
        'SwCheckBox80
        '
        Me.SwCheckBox80.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox80.Location = New System.Drawing.Point(12, 501)
        Me.SwCheckBox80.Name = "SwCheckBox80"
        Me.SwCheckBox80.Size = New System.Drawing.Size(248, 24)
        Me.SwCheckBox80.TabIndex = 24
        Me.SwCheckBox80.Text = "Auto Close Window On Save"
        Me.SwCheckBox80.UseVisualStyleBackColor = False
        Me.SwCheckBox80.ZCheckedColor = 0
        Me.SwCheckBox80.ZColumnName = "close_form_on_save"
        Me.SwCheckBox80.ZControlId = 0
        Me.SwCheckBox80.ZDatabaseValue = Nothing
        Me.SwCheckBox80.ZIsKey = False
        Me.SwCheckBox80.ZSaveValue = "Y"
        Me.SwCheckBox80.ZTableName = Nothing
        '
        'SwCheckBox77
        '
        Me.SwCheckBox77.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox77.Location = New System.Drawing.Point(12, 454)
        Me.SwCheckBox77.Name = "SwCheckBox77"
        Me.SwCheckBox77.Size = New System.Drawing.Size(388, 24)
        Me.SwCheckBox77.TabIndex = 22
        Me.SwCheckBox77.Text = "Override Kiosk Signing Visit Date"
        Me.SwCheckBox77.UseVisualStyleBackColor = False
        Me.SwCheckBox77.ZCheckedColor = 0
        Me.SwCheckBox77.ZColumnName = "Override_Kiosk_Signing_Visit_Dt"
        Me.SwCheckBox77.ZControlId = 0
        Me.SwCheckBox77.ZDatabaseValue = Nothing
        Me.SwCheckBox77.ZIsKey = False
        Me.SwCheckBox77.ZSaveValue = "Y"
        Me.SwCheckBox77.ZTableName = Nothing
        '
        'cbSpellchecker
        '
        Me.cbSpellchecker.BackColor = System.Drawing.Color.Transparent
        Me.cbSpellchecker.Location = New System.Drawing.Point(12, 431)
        Me.cbSpellchecker.Name = "cbSpellchecker"
        Me.cbSpellchecker.Size = New System.Drawing.Size(388, 24)
        Me.cbSpellchecker.TabIndex = 21
        Me.cbSpellchecker.Text = "Enable spellchecking "
        Me.cbSpellchecker.UseVisualStyleBackColor = False
        Me.cbSpellchecker.ZCheckedColor = 0
        Me.cbSpellchecker.ZColumnName = "enable_spellchecking"
        Me.cbSpellchecker.ZControlId = 0
        Me.cbSpellchecker.ZDatabaseValue = Nothing
        Me.cbSpellchecker.ZIsKey = False
        Me.cbSpellchecker.ZSaveValue = "Y"
        Me.cbSpellchecker.ZTableName = Nothing
        '
        'SwCheckBox75
        '
        Me.SwCheckBox75.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox75.Location = New System.Drawing.Point(12, 408)
        Me.SwCheckBox75.Name = "SwCheckBox75"
        Me.SwCheckBox75.Size = New System.Drawing.Size(388, 24)
        Me.SwCheckBox75.TabIndex = 20
        Me.SwCheckBox75.Text = "Enable onset date for diagnosis"
        Me.SwCheckBox75.UseVisualStyleBackColor = False
        Me.SwCheckBox75.ZCheckedColor = 0
        Me.SwCheckBox75.ZColumnName = "enable_onset_in_diagnosis"
        Me.SwCheckBox75.ZControlId = 0
        Me.SwCheckBox75.ZDatabaseValue = Nothing
        Me.SwCheckBox75.ZIsKey = False
        Me.SwCheckBox75.ZSaveValue = "Y"
        Me.SwCheckBox75.ZTableName = Nothing
        '
        'SwCheckBox74
        '
        Me.SwCheckBox74.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox74.Location = New System.Drawing.Point(12, 386)
        Me.SwCheckBox74.Name = "SwCheckBox74"
        Me.SwCheckBox74.Size = New System.Drawing.Size(458, 24)
        Me.SwCheckBox74.TabIndex = 19
        Me.SwCheckBox74.Text = "Display NDC/RxNorm codes on medications when available"
        Me.SwCheckBox74.UseVisualStyleBackColor = False
        Me.SwCheckBox74.ZCheckedColor = 0
        Me.SwCheckBox74.ZColumnName = "show_ndc_rxnorm_codes"
        Me.SwCheckBox74.ZControlId = 0
        Me.SwCheckBox74.ZDatabaseValue = Nothing
        Me.SwCheckBox74.ZIsKey = False
        Me.SwCheckBox74.ZSaveValue = "Y"
        Me.SwCheckBox74.ZTableName = Nothing
        '
        'SwCheckBox73
        '
        Me.SwCheckBox73.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox73.Location = New System.Drawing.Point(12, 363)
        Me.SwCheckBox73.Name = "SwCheckBox73"
        Me.SwCheckBox73.Size = New System.Drawing.Size(355, 24)
        Me.SwCheckBox73.TabIndex = 18
        Me.SwCheckBox73.Text = "Display address with office in drop downs"
        Me.SwCheckBox73.UseVisualStyleBackColor = False
        Me.SwCheckBox73.ZCheckedColor = 0
        Me.SwCheckBox73.ZColumnName = "show_address_in_office"
        Me.SwCheckBox73.ZControlId = 0
        Me.SwCheckBox73.ZDatabaseValue = Nothing
        Me.SwCheckBox73.ZIsKey = False
        Me.SwCheckBox73.ZSaveValue = "Y"
        Me.SwCheckBox73.ZTableName = Nothing
        '
        'cbEnablePostProcedureSigning
        '
        Me.cbEnablePostProcedureSigning.BackColor = System.Drawing.Color.Transparent
        Me.cbEnablePostProcedureSigning.Location = New System.Drawing.Point(12, 341)
        Me.cbEnablePostProcedureSigning.Name = "cbEnablePostProcedureSigning"
        Me.cbEnablePostProcedureSigning.Size = New System.Drawing.Size(248, 24)
        Me.cbEnablePostProcedureSigning.TabIndex = 17
        Me.cbEnablePostProcedureSigning.Text = "Enable Post Procedure Signing"
        Me.cbEnablePostProcedureSigning.UseVisualStyleBackColor = False
        Me.cbEnablePostProcedureSigning.ZCheckedColor = 0
        Me.cbEnablePostProcedureSigning.ZColumnName = "post_procedure_signing"
        Me.cbEnablePostProcedureSigning.ZControlId = 0
        Me.cbEnablePostProcedureSigning.ZDatabaseValue = Nothing
        Me.cbEnablePostProcedureSigning.ZIsKey = False
        Me.cbEnablePostProcedureSigning.ZSaveValue = "Y"
        Me.cbEnablePostProcedureSigning.ZTableName = Nothing
        '
        'SwCheckBox57
        '
        Me.SwCheckBox57.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox57.Location = New System.Drawing.Point(12, 203)
        Me.SwCheckBox57.Name = "SwCheckBox57"
        Me.SwCheckBox57.Size = New System.Drawing.Size(528, 24)
        Me.SwCheckBox57.TabIndex = 9
        Me.SwCheckBox57.Text = "Sort custom complaints alphabetically"
        Me.SwCheckBox57.UseVisualStyleBackColor = False
        Me.SwCheckBox57.ZCheckedColor = 0
        Me.SwCheckBox57.ZColumnName = "sort_custom_complaints"
        Me.SwCheckBox57.ZControlId = 0
        Me.SwCheckBox57.ZDatabaseValue = Nothing
        Me.SwCheckBox57.ZIsKey = False
        Me.SwCheckBox57.ZSaveValue = "Y"
        Me.SwCheckBox57.ZTableName = Nothing
        '
        'SwCheckBox70
        '
        Me.SwCheckBox70.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox70.Location = New System.Drawing.Point(12, 477)
        Me.SwCheckBox70.Name = "SwCheckBox70"
        Me.SwCheckBox70.Size = New System.Drawing.Size(520, 24)
        Me.SwCheckBox70.TabIndex = 23
        Me.SwCheckBox70.Text = "Enforce Computer time vs Server time within 5 minutes of each other"
        Me.SwCheckBox70.UseVisualStyleBackColor = False
        Me.SwCheckBox70.ZCheckedColor = 0
        Me.SwCheckBox70.ZColumnName = "enforce_computer_server_time"
        Me.SwCheckBox70.ZControlId = 0
        Me.SwCheckBox70.ZDatabaseValue = Nothing
        Me.SwCheckBox70.ZIsKey = False
        Me.SwCheckBox70.ZSaveValue = "Y"
        Me.SwCheckBox70.ZTableName = Nothing
        '
        'SwCheckBox69
        '
        Me.SwCheckBox69.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox69.Location = New System.Drawing.Point(12, 182)
        Me.SwCheckBox69.Name = "SwCheckBox69"
        Me.SwCheckBox69.Size = New System.Drawing.Size(528, 24)
        Me.SwCheckBox69.TabIndex = 8
        Me.SwCheckBox69.Text = "Remember last search criteria"
        Me.SwCheckBox69.UseVisualStyleBackColor = False
        Me.SwCheckBox69.ZCheckedColor = 0
        Me.SwCheckBox69.ZColumnName = "remember_last_search"
        Me.SwCheckBox69.ZControlId = 0
        Me.SwCheckBox69.ZDatabaseValue = Nothing
        Me.SwCheckBox69.ZIsKey = False
        Me.SwCheckBox69.ZSaveValue = "Y"
        Me.SwCheckBox69.ZTableName = Nothing
        '
        'SwCheckBoxTestEdit
        '
        Me.SwCheckBoxTestEdit.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxTestEdit.Location = New System.Drawing.Point(12, 161)
        Me.SwCheckBoxTestEdit.Name = "SwCheckBoxTestEdit"
        Me.SwCheckBoxTestEdit.Size = New System.Drawing.Size(528, 24)
        Me.SwCheckBoxTestEdit.TabIndex = 7
        Me.SwCheckBoxTestEdit.Text = "Enable configuration of orthopedic tests "
        Me.SwCheckBoxTestEdit.UseVisualStyleBackColor = False
        Me.SwCheckBoxTestEdit.ZCheckedColor = 0
        Me.SwCheckBoxTestEdit.ZColumnName = "enable_ortho_config"
        Me.SwCheckBoxTestEdit.ZControlId = 0
        Me.SwCheckBoxTestEdit.ZDatabaseValue = Nothing
        Me.SwCheckBoxTestEdit.ZIsKey = False
        Me.SwCheckBoxTestEdit.ZSaveValue = "Y"
        Me.SwCheckBoxTestEdit.ZTableName = Nothing
        '
        'cmbChargeIdRegion_5
        '
        Me.cmbChargeIdRegion_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChargeIdRegion_5.Location = New System.Drawing.Point(202, 313)
        Me.cmbChargeIdRegion_5.Name = "cmbChargeIdRegion_5"
        Me.cmbChargeIdRegion_5.Size = New System.Drawing.Size(352, 26)
        Me.cmbChargeIdRegion_5.TabIndex = 16
        Me.cmbChargeIdRegion_5.ZColumnName = ""
        Me.cmbChargeIdRegion_5.ZComboBoxId = 24
        Me.cmbChargeIdRegion_5.ZControlId = 0
        Me.cmbChargeIdRegion_5.ZDataType = "Number"
        Me.cmbChargeIdRegion_5.ZIsKey = False
        Me.cmbChargeIdRegion_5.ZTableName = Nothing
        '
        'lblChargeIdRegion_5
        '
        Me.lblChargeIdRegion_5.BackColor = System.Drawing.Color.Transparent
        Me.lblChargeIdRegion_5.Location = New System.Drawing.Point(12, 313)
        Me.lblChargeIdRegion_5.Name = "lblChargeIdRegion_5"
        Me.lblChargeIdRegion_5.Size = New System.Drawing.Size(200, 24)
        Me.lblChargeIdRegion_5.TabIndex = 15
        Me.lblChargeIdRegion_5.Text = "5 region charge:"
        Me.lblChargeIdRegion_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChargeIdRegion_5.ZControlId = 0
        '
        'cmbChargeIdRegion_3_4
        '
        Me.cmbChargeIdRegion_3_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChargeIdRegion_3_4.Location = New System.Drawing.Point(202, 281)
        Me.cmbChargeIdRegion_3_4.Name = "cmbChargeIdRegion_3_4"
        Me.cmbChargeIdRegion_3_4.Size = New System.Drawing.Size(352, 26)
        Me.cmbChargeIdRegion_3_4.TabIndex = 14
        Me.cmbChargeIdRegion_3_4.ZColumnName = ""
        Me.cmbChargeIdRegion_3_4.ZComboBoxId = 24
        Me.cmbChargeIdRegion_3_4.ZControlId = 0
        Me.cmbChargeIdRegion_3_4.ZDataType = "Number"
        Me.cmbChargeIdRegion_3_4.ZIsKey = False
        Me.cmbChargeIdRegion_3_4.ZTableName = Nothing
        '
        'lblChargeIdRegion_3_4
        '
        Me.lblChargeIdRegion_3_4.BackColor = System.Drawing.Color.Transparent
        Me.lblChargeIdRegion_3_4.Location = New System.Drawing.Point(12, 281)
        Me.lblChargeIdRegion_3_4.Name = "lblChargeIdRegion_3_4"
        Me.lblChargeIdRegion_3_4.Size = New System.Drawing.Size(200, 24)
        Me.lblChargeIdRegion_3_4.TabIndex = 13
        Me.lblChargeIdRegion_3_4.Text = "3-4 region charge:"
        Me.lblChargeIdRegion_3_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChargeIdRegion_3_4.ZControlId = 0
        '
        'cmbChargeIdRegion_1_2
        '
        Me.cmbChargeIdRegion_1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChargeIdRegion_1_2.Location = New System.Drawing.Point(202, 249)
        Me.cmbChargeIdRegion_1_2.Name = "cmbChargeIdRegion_1_2"
        Me.cmbChargeIdRegion_1_2.Size = New System.Drawing.Size(352, 26)
        Me.cmbChargeIdRegion_1_2.TabIndex = 12
        Me.cmbChargeIdRegion_1_2.ZColumnName = ""
        Me.cmbChargeIdRegion_1_2.ZComboBoxId = 24
        Me.cmbChargeIdRegion_1_2.ZControlId = 0
        Me.cmbChargeIdRegion_1_2.ZDataType = "Number"
        Me.cmbChargeIdRegion_1_2.ZIsKey = False
        Me.cmbChargeIdRegion_1_2.ZTableName = Nothing
        '
        'lblChargeIdRegion_1_2
        '
        Me.lblChargeIdRegion_1_2.BackColor = System.Drawing.Color.Transparent
        Me.lblChargeIdRegion_1_2.Location = New System.Drawing.Point(12, 249)
        Me.lblChargeIdRegion_1_2.Name = "lblChargeIdRegion_1_2"
        Me.lblChargeIdRegion_1_2.Size = New System.Drawing.Size(200, 24)
        Me.lblChargeIdRegion_1_2.TabIndex = 11
        Me.lblChargeIdRegion_1_2.Text = "1-2 region charge:"
        Me.lblChargeIdRegion_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChargeIdRegion_1_2.ZControlId = 0
        '
        'cbCalculateRegionsOnCharges
        '
        Me.cbCalculateRegionsOnCharges.BackColor = System.Drawing.Color.Transparent
        Me.cbCalculateRegionsOnCharges.Location = New System.Drawing.Point(12, 224)
        Me.cbCalculateRegionsOnCharges.Name = "cbCalculateRegionsOnCharges"
        Me.cbCalculateRegionsOnCharges.Size = New System.Drawing.Size(528, 24)
        Me.cbCalculateRegionsOnCharges.TabIndex = 10
        Me.cbCalculateRegionsOnCharges.Text = "Determine charge to use based on how many regions were adjusted"
        Me.cbCalculateRegionsOnCharges.UseVisualStyleBackColor = False
        Me.cbCalculateRegionsOnCharges.ZCheckedColor = 0
        Me.cbCalculateRegionsOnCharges.ZColumnName = "calculate_regions_on_charges"
        Me.cbCalculateRegionsOnCharges.ZControlId = 0
        Me.cbCalculateRegionsOnCharges.ZDatabaseValue = Nothing
        Me.cbCalculateRegionsOnCharges.ZIsKey = False
        Me.cbCalculateRegionsOnCharges.ZSaveValue = "Y"
        Me.cbCalculateRegionsOnCharges.ZTableName = Nothing
        '
        'SwCheckBox68
        '
        Me.SwCheckBox68.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox68.Location = New System.Drawing.Point(386, 12)
        Me.SwCheckBox68.Name = "SwCheckBox68"
        Me.SwCheckBox68.Size = New System.Drawing.Size(389, 24)
        Me.SwCheckBox68.TabIndex = 1
        Me.SwCheckBox68.Text = "Single close box for all pages, not on individual tabs"
        Me.SwCheckBox68.UseVisualStyleBackColor = False
        Me.SwCheckBox68.ZCheckedColor = 0
        Me.SwCheckBox68.ZColumnName = "tab_interface_close_box_at_end"
        Me.SwCheckBox68.ZControlId = 0
        Me.SwCheckBox68.ZDatabaseValue = Nothing
        Me.SwCheckBox68.ZIsKey = False
        Me.SwCheckBox68.ZSaveValue = "Y"
        Me.SwCheckBox68.ZTableName = Nothing
        '
        'SwCheckBox67
        '
        Me.SwCheckBox67.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox67.Location = New System.Drawing.Point(12, 113)
        Me.SwCheckBox67.Name = "SwCheckBox67"
        Me.SwCheckBox67.Size = New System.Drawing.Size(528, 24)
        Me.SwCheckBox67.TabIndex = 5
        Me.SwCheckBox67.Text = "Make logged on provider the treating provider of the encounter"
        Me.SwCheckBox67.UseVisualStyleBackColor = False
        Me.SwCheckBox67.ZCheckedColor = 0
        Me.SwCheckBox67.ZColumnName = "logged_on_provider_treating_provider"
        Me.SwCheckBox67.ZControlId = 0
        Me.SwCheckBox67.ZDatabaseValue = Nothing
        Me.SwCheckBox67.ZIsKey = False
        Me.SwCheckBox67.ZSaveValue = "Y"
        Me.SwCheckBox67.ZTableName = Nothing
        '
        'SwLabel66
        '
        Me.SwLabel66.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel66.Location = New System.Drawing.Point(12, 137)
        Me.SwLabel66.Name = "SwLabel66"
        Me.SwLabel66.Size = New System.Drawing.Size(211, 24)
        Me.SwLabel66.TabIndex = 6
        Me.SwLabel66.Text = "Motor Vehicle accident label:"
        Me.SwLabel66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel66.ZControlId = 0
        '
        'SwPanel13
        '
        Me.SwPanel13.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel13.Controls.Add(Me.SwRadioButton29)
        Me.SwPanel13.Controls.Add(Me.SwRadioButton30)
        Me.SwPanel13.Location = New System.Drawing.Point(234, 137)
        Me.SwPanel13.Name = "SwPanel13"
        Me.SwPanel13.Size = New System.Drawing.Size(216, 24)
        Me.SwPanel13.TabIndex = 245
        Me.SwPanel13.ZColumnName = ""
        Me.SwPanel13.ZPanelType = 1
        '
        'SwRadioButton29
        '
        Me.SwRadioButton29.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton29.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton29.Name = "SwRadioButton29"
        Me.SwRadioButton29.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton29.TabIndex = 0
        Me.SwRadioButton29.Text = "Accident"
        Me.SwRadioButton29.UseVisualStyleBackColor = False
        Me.SwRadioButton29.ZCheckedColor = 0
        Me.SwRadioButton29.ZColumnName = "accident_collision_label"
        Me.SwRadioButton29.ZControlId = 0
        Me.SwRadioButton29.ZDatabaseValue = Nothing
        Me.SwRadioButton29.ZFamily = 1
        Me.SwRadioButton29.ZIsKey = False
        Me.SwRadioButton29.ZSaveValue = ""
        Me.SwRadioButton29.ZTableName = Nothing
        '
        'SwRadioButton30
        '
        Me.SwRadioButton30.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton30.Location = New System.Drawing.Point(112, 0)
        Me.SwRadioButton30.Name = "SwRadioButton30"
        Me.SwRadioButton30.Size = New System.Drawing.Size(104, 24)
        Me.SwRadioButton30.TabIndex = 1
        Me.SwRadioButton30.Text = "Collision"
        Me.SwRadioButton30.UseVisualStyleBackColor = False
        Me.SwRadioButton30.ZCheckedColor = 0
        Me.SwRadioButton30.ZColumnName = "accident_collision_label"
        Me.SwRadioButton30.ZControlId = 0
        Me.SwRadioButton30.ZDatabaseValue = Nothing
        Me.SwRadioButton30.ZFamily = 0
        Me.SwRadioButton30.ZIsKey = False
        Me.SwRadioButton30.ZSaveValue = ""
        Me.SwRadioButton30.ZTableName = Nothing
        '
        'SwCheckBox66
        '
        Me.SwCheckBox66.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox66.Location = New System.Drawing.Point(12, 87)
        Me.SwCheckBox66.Name = "SwCheckBox66"
        Me.SwCheckBox66.Size = New System.Drawing.Size(528, 24)
        Me.SwCheckBox66.TabIndex = 4
        Me.SwCheckBox66.Text = "Make assigned provider the treating provider of the encounter"
        Me.SwCheckBox66.UseVisualStyleBackColor = False
        Me.SwCheckBox66.ZCheckedColor = 0
        Me.SwCheckBox66.ZColumnName = "assigned_provider_treating_provider"
        Me.SwCheckBox66.ZControlId = 0
        Me.SwCheckBox66.ZDatabaseValue = Nothing
        Me.SwCheckBox66.ZIsKey = False
        Me.SwCheckBox66.ZSaveValue = "Y"
        Me.SwCheckBox66.ZTableName = Nothing
        '
        'SwCheckBox65
        '
        Me.SwCheckBox65.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox65.Location = New System.Drawing.Point(12, 61)
        Me.SwCheckBox65.Name = "SwCheckBox65"
        Me.SwCheckBox65.Size = New System.Drawing.Size(528, 24)
        Me.SwCheckBox65.TabIndex = 3
        Me.SwCheckBox65.Text = "Show subluxation/joint dysfunction items first in the list"
        Me.SwCheckBox65.UseVisualStyleBackColor = False
        Me.SwCheckBox65.ZCheckedColor = 0
        Me.SwCheckBox65.ZColumnName = "subluxations_show_selected_first"
        Me.SwCheckBox65.ZControlId = 0
        Me.SwCheckBox65.ZDatabaseValue = Nothing
        Me.SwCheckBox65.ZIsKey = False
        Me.SwCheckBox65.ZSaveValue = "Y"
        Me.SwCheckBox65.ZTableName = Nothing
        '
        'SwCheckBox63
        '
        Me.SwCheckBox63.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox63.Location = New System.Drawing.Point(12, 38)
        Me.SwCheckBox63.Name = "SwCheckBox63"
        Me.SwCheckBox63.Size = New System.Drawing.Size(663, 24)
        Me.SwCheckBox63.TabIndex = 2
        Me.SwCheckBox63.Text = "Do NOT print SOAP opening sentence about patient being evaluated for care plan fo" & _
            "r all patients"
        Me.SwCheckBox63.UseVisualStyleBackColor = False
        Me.SwCheckBox63.ZCheckedColor = 0
        Me.SwCheckBox63.ZColumnName = "hide_soap_opening_sentence"
        Me.SwCheckBox63.ZControlId = 0
        Me.SwCheckBox63.ZDatabaseValue = Nothing
        Me.SwCheckBox63.ZIsKey = False
        Me.SwCheckBox63.ZSaveValue = "Y"
        Me.SwCheckBox63.ZTableName = Nothing
        '
        'SwCheckBox64
        '
        Me.SwCheckBox64.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox64.Location = New System.Drawing.Point(12, 12)
        Me.SwCheckBox64.Name = "SwCheckBox64"
        Me.SwCheckBox64.Size = New System.Drawing.Size(389, 24)
        Me.SwCheckBox64.TabIndex = 0
        Me.SwCheckBox64.Text = "Allow multiple patients to be open at the same time"
        Me.SwCheckBox64.UseVisualStyleBackColor = False
        Me.SwCheckBox64.ZCheckedColor = 0
        Me.SwCheckBox64.ZColumnName = "use_classic_single_patient"
        Me.SwCheckBox64.ZControlId = 0
        Me.SwCheckBox64.ZDatabaseValue = Nothing
        Me.SwCheckBox64.ZIsKey = False
        Me.SwCheckBox64.ZSaveValue = "Y"
        Me.SwCheckBox64.ZTableName = Nothing
        '
        'txtChargeIdRegion_1_2
        '
        Me.txtChargeIdRegion_1_2.EnableSpellChecking = False
        Me.txtChargeIdRegion_1_2.Location = New System.Drawing.Point(513, 257)
        Me.txtChargeIdRegion_1_2.MaxLength = 1000
        Me.txtChargeIdRegion_1_2.Name = "txtChargeIdRegion_1_2"
        Me.txtChargeIdRegion_1_2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtChargeIdRegion_1_2.Size = New System.Drawing.Size(32, 24)
        Me.txtChargeIdRegion_1_2.TabIndex = 255
        Me.txtChargeIdRegion_1_2.Z_Val_FieldReference = Nothing
        Me.txtChargeIdRegion_1_2.Z_Val_MaskEdit = ""
        Me.txtChargeIdRegion_1_2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtChargeIdRegion_1_2.Z_Val_Required = False
        Me.txtChargeIdRegion_1_2.Z_Val_ShowErrorIcon = False
        Me.txtChargeIdRegion_1_2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtChargeIdRegion_1_2.Z_Val_ValidText = Nothing
        Me.txtChargeIdRegion_1_2.ZColumnName = "region_1_2_charge_id"
        Me.txtChargeIdRegion_1_2.ZControlId = 0
        Me.txtChargeIdRegion_1_2.ZDataType = "Number"
        Me.txtChargeIdRegion_1_2.ZIsKey = False
        Me.txtChargeIdRegion_1_2.ZNotesMiscKey = False
        Me.txtChargeIdRegion_1_2.ZScreenPartId = 0
        Me.txtChargeIdRegion_1_2.ZTableName = Nothing
        '
        'txtChargeIdRegion_3_4
        '
        Me.txtChargeIdRegion_3_4.EnableSpellChecking = False
    End Sub

End Class
