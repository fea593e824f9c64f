Partial Public Class SystemDefaults
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        '
        'SwPanel11
        '
        Me.SwPanel11.Location = New System.Drawing.Point(192, 186)
        Me.SwPanel11.Name = "SwPanel11"
        Me.SwPanel11.Size = New System.Drawing.Size(296, 24)
        Me.SwPanel11.TabIndex = 8
        Me.SwPanel11.ZColumnName = ""
        Me.SwPanel11.ZPanelType = 1
        '
        'SwRadioButton25
        '
        Me.SwRadioButton25.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton25.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton25.Name = "SwRadioButton25"
        Me.SwRadioButton25.Size = New System.Drawing.Size(104, 24)
        Me.SwRadioButton25.TabIndex = 2
        Me.SwRadioButton25.Text = "Explicit"
        Me.SwRadioButton25.UseVisualStyleBackColor = False
        Me.SwRadioButton25.ZCheckedColor = 0
        Me.SwRadioButton25.ZColumnName = "mail_secure_ssl"
        Me.SwRadioButton25.ZControlId = 0
        Me.SwRadioButton25.ZDatabaseValue = Nothing
        Me.SwRadioButton25.ZFamily = 0
        Me.SwRadioButton25.ZIsKey = False
        Me.SwRadioButton25.ZSaveValue = ""
        Me.SwRadioButton25.ZTableName = Nothing
        '
        'SwRadioButton23
        '
        Me.SwRadioButton23.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton23.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton23.Name = "SwRadioButton23"
        Me.SwRadioButton23.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton23.TabIndex = 0
        Me.SwRadioButton23.Text = "None"
        Me.SwRadioButton23.UseVisualStyleBackColor = False
        Me.SwRadioButton23.ZCheckedColor = 0
        Me.SwRadioButton23.ZColumnName = "mail_secure_ssl"
        Me.SwRadioButton23.ZControlId = 0
        Me.SwRadioButton23.ZDatabaseValue = Nothing
        Me.SwRadioButton23.ZFamily = 1
        Me.SwRadioButton23.ZIsKey = False
        Me.SwRadioButton23.ZSaveValue = ""
        Me.SwRadioButton23.ZTableName = Nothing
        '
        'SwRadioButton24
        '
        Me.SwRadioButton24.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton24.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton24.Name = "SwRadioButton24"
        Me.SwRadioButton24.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton24.TabIndex = 1
        Me.SwRadioButton24.Text = "Implicit"
        Me.SwRadioButton24.UseVisualStyleBackColor = False
        Me.SwRadioButton24.ZCheckedColor = 0
        Me.SwRadioButton24.ZColumnName = "mail_secure_ssl"
        Me.SwRadioButton24.ZControlId = 0
        Me.SwRadioButton24.ZDatabaseValue = Nothing
        Me.SwRadioButton24.ZFamily = 0
        Me.SwRadioButton24.ZIsKey = False
        Me.SwRadioButton24.ZSaveValue = ""
        Me.SwRadioButton24.ZTableName = Nothing
        '
        'SwLabel51
        '
        Me.SwLabel51.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel51.Location = New System.Drawing.Point(40, 121)
        Me.SwLabel51.Name = "SwLabel51"
        Me.SwLabel51.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel51.TabIndex = 5
        Me.SwLabel51.Text = "Email Server:"
        Me.SwLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel51.ZControlId = 0
        '
        'SwTextBox12
        '
        Me.SwTextBox12.EnableSpellChecking = False
        Me.SwTextBox12.Location = New System.Drawing.Point(192, 121)
        Me.SwTextBox12.MaxLength = 50
        Me.SwTextBox12.Name = "SwTextBox12"
        Me.SwTextBox12.Size = New System.Drawing.Size(296, 24)
        Me.SwTextBox12.TabIndex = 4
        Me.SwTextBox12.Z_Val_FieldReference = Nothing
        Me.SwTextBox12.Z_Val_MaskEdit = ""
        Me.SwTextBox12.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox12.Z_Val_Required = False
        Me.SwTextBox12.Z_Val_ShowErrorIcon = False
        Me.SwTextBox12.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox12.Z_Val_ValidText = ""
        Me.SwTextBox12.ZColumnName = "mail_server"
        Me.SwTextBox12.ZControlId = 0
        Me.SwTextBox12.ZDataType = ""
        Me.SwTextBox12.ZIsKey = False
        Me.SwTextBox12.ZNotesMiscKey = False
        Me.SwTextBox12.ZScreenPartId = 0
        Me.SwTextBox12.ZTableName = Nothing
        '
        'SwTextBox14
        '
        Me.SwTextBox14.EnableSpellChecking = False
        Me.SwTextBox14.Location = New System.Drawing.Point(669, 153)
        Me.SwTextBox14.MaxLength = 40
        Me.SwTextBox14.Name = "SwTextBox14"
        Me.SwTextBox14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.SwTextBox14.Size = New System.Drawing.Size(194, 24)
        Me.SwTextBox14.TabIndex = 6
        Me.SwTextBox14.Z_Val_FieldReference = Nothing
        Me.SwTextBox14.Z_Val_MaskEdit = ""
        Me.SwTextBox14.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox14.Z_Val_Required = False
        Me.SwTextBox14.Z_Val_ShowErrorIcon = False
        Me.SwTextBox14.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox14.Z_Val_ValidText = ""
        Me.SwTextBox14.ZColumnName = "mail_password"
        Me.SwTextBox14.ZControlId = 0
        Me.SwTextBox14.ZDataType = ""
        Me.SwTextBox14.ZIsKey = False
        Me.SwTextBox14.ZNotesMiscKey = False
        Me.SwTextBox14.ZScreenPartId = 0
        Me.SwTextBox14.ZTableName = Nothing
        '
        'SwLabel54
        '
        Me.SwLabel54.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel54.Location = New System.Drawing.Point(40, 186)
        Me.SwLabel54.Name = "SwLabel54"
        Me.SwLabel54.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel54.TabIndex = 13
        Me.SwLabel54.Text = "SSL Option:"
        Me.SwLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel54.ZControlId = 0
        '
        'SwLabel53
        '
        Me.SwLabel53.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel53.Location = New System.Drawing.Point(517, 153)
        Me.SwLabel53.Name = "SwLabel53"
        Me.SwLabel53.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel53.TabIndex = 9
        Me.SwLabel53.Text = "Send Password:"
        Me.SwLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel53.ZControlId = 0
        '
        'SwCheckBox155
        '
        Me.SwCheckBox155.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox155.Location = New System.Drawing.Point(12, 545)
        Me.SwCheckBox155.Name = "SwCheckBox155"
        Me.SwCheckBox155.Size = New System.Drawing.Size(584, 24)
        Me.SwCheckBox155.TabIndex = 261
        Me.SwCheckBox155.Text = "Fix attached images that rotate incorrectly (images downloaded from phones)"
        Me.SwCheckBox155.UseVisualStyleBackColor = False
        Me.SwCheckBox155.ZCheckedColor = 0
        Me.SwCheckBox155.ZColumnName = "fix_patient_image_rotation"
        Me.SwCheckBox155.ZControlId = 0
        Me.SwCheckBox155.ZDatabaseValue = Nothing
        Me.SwCheckBox155.ZIsKey = False
        Me.SwCheckBox155.ZSaveValue = "Y"
        Me.SwCheckBox155.ZTableName = Nothing
        '
        'SystemDefaults
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(962, 608)
        Me.Controls.Add(Me.SwTabControl1)
        Me.Controls.Add(Me.txtSystemId)
        Me.Name = "SystemDefaults"
        Me.Text = "System Settings"
        Me.ZScreenId = 535
        Me.ZTableName = "system_settings"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtSystemId, 0)
        Me.Controls.SetChildIndex(Me.SwTabControl1, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.SwTabControl1.ResumeLayout(False)
        Me.tpGlobal.ResumeLayout(False)
        Me.tpGlobal.PerformLayout()
        Me.tpGlobal2.ResumeLayout(False)
        Me.SwPanel23.ResumeLayout(False)
        Me.SwPanel19.ResumeLayout(False)
        Me.SwPanel12.ResumeLayout(False)
        Me.SwPanel8.ResumeLayout(False)
        Me.SwPanel3.ResumeLayout(False)
        Me.tpGlobal3.ResumeLayout(False)
        Me.tpGlobal3.PerformLayout()
        Me.SwPanel9.ResumeLayout(False)
        Me.SwPanel7.ResumeLayout(False)
        Me.SwPanel5.ResumeLayout(False)
        Me.SwPanel4.ResumeLayout(False)
        Me.pnlSortForCheckedIn.ResumeLayout(False)
        Me.pnlIncompleteNotes.ResumeLayout(False)
        Me.tpGlobal4.ResumeLayout(False)
        Me.tpGlobal4.PerformLayout()
        Me.SwPanel21.ResumeLayout(False)
        Me.SwPanel13.ResumeLayout(False)
        Me.ptGlobal5.ResumeLayout(False)
        Me.ptGlobal5.PerformLayout()
        Me.SwPanel22.ResumeLayout(False)
        Me.tpSOAP.ResumeLayout(False)
        Me.SwPanel1.ResumeLayout(False)
        Me.tpSOAP2.ResumeLayout(False)
        Me.tpSOAP2.PerformLayout()
        Me.tpPrinting.ResumeLayout(False)
        Me.tpPrinting.PerformLayout()
        Me.SwPanel20.ResumeLayout(False)
        Me.SwPanel10.ResumeLayout(False)
        Me.SwPanel2.ResumeLayout(False)
        Me.tpPrinting2.ResumeLayout(False)
        Me.SwPanel18.ResumeLayout(False)
        Me.SwPanel17.ResumeLayout(False)
        Me.SwPanel16.ResumeLayout(False)
        Me.SwPanel15.ResumeLayout(False)
        Me.SwPanel14.ResumeLayout(False)
        Me.tpScanning.ResumeLayout(False)
        Me.tpScanning.PerformLayout()
        Me.tpCopyOptions.ResumeLayout(False)
        Me.tpPatientCheckIn.ResumeLayout(False)
        Me.tpPatientCheckIn.PerformLayout()
        Me.SwPanel6.ResumeLayout(False)
        Me.tpMisc.ResumeLayout(False)
        Me.tpMisc.PerformLayout()
        Me.SwPanel11.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
