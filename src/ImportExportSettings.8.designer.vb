Imports Melralin.Solutions.swWindowControls

Partial Class ImportExportSettings
    Inherits Melralin.Solutions.swfrmStandardSave.swfrmStandardSave

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponentPart5()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportExportSettings))
            '
            'cmbImageTypeId
            '
            Me.cmbImageTypeId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.cmbImageTypeId.Location = New System.Drawing.Point(134, 158)
            Me.cmbImageTypeId.Name = "cmbImageTypeId"
            Me.cmbImageTypeId.Size = New System.Drawing.Size(480, 26)
            Me.cmbImageTypeId.TabIndex = 21
            Me.cmbImageTypeId.ZColumnName = "xray_image_type_id"
            Me.cmbImageTypeId.ZComboBoxId = 16
            Me.cmbImageTypeId.ZControlId = 0
            Me.cmbImageTypeId.ZDataType = ""
            Me.cmbImageTypeId.ZIsKey = False
            Me.cmbImageTypeId.ZTableName = Nothing
            '
            'SwLabel81
            '
            Me.SwLabel81.BackColor = System.Drawing.Color.Transparent
            Me.SwLabel81.Location = New System.Drawing.Point(7, 158)
            Me.SwLabel81.Name = "SwLabel81"
            Me.SwLabel81.Size = New System.Drawing.Size(100, 23)
            Me.SwLabel81.TabIndex = 20
            Me.SwLabel81.Text = "Type:"
            Me.SwLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.SwLabel81.ZControlId = 0
            '
            'cbBiokAutoImport
            '
            Me.cbBiokAutoImport.BackColor = System.Drawing.Color.Transparent
            Me.cbBiokAutoImport.Location = New System.Drawing.Point(9, 189)
            Me.cbBiokAutoImport.Name = "cbBiokAutoImport"
            Me.cbBiokAutoImport.Size = New System.Drawing.Size(280, 24)
            Me.cbBiokAutoImport.TabIndex = 19
            Me.cbBiokAutoImport.Text = "Import X-Rays automatically"
            Me.cbBiokAutoImport.UseVisualStyleBackColor = False
            Me.cbBiokAutoImport.ZCheckedColor = Nothing
            Me.cbBiokAutoImport.ZColumnName = "xray_auto_import"
            Me.cbBiokAutoImport.ZControlId = 0
            Me.cbBiokAutoImport.ZDatabaseValue = Nothing
            Me.cbBiokAutoImport.ZIsKey = False
            Me.cbBiokAutoImport.ZSaveValue = "Y"
            Me.cbBiokAutoImport.ZTableName = Nothing
            '
            'pbNew
            '
            Me.pbNew.FlatStyle = System.Windows.Forms.FlatStyle.System
            Me.pbNew.Location = New System.Drawing.Point(9, 219)
            Me.pbNew.Name = "pbNew"
            Me.pbNew.Size = New System.Drawing.Size(153, 26)
            Me.pbNew.TabIndex = 4
            Me.pbNew.Text = "Mass Export"
            Me.pbNew.ZControlId = 0
            '
            'SwTextBox40
            '
            Me.SwTextBox40.EnableSpellChecking = False
            Me.SwTextBox40.Location = New System.Drawing.Point(134, 59)
            Me.SwTextBox40.MaxLength = 100
            Me.SwTextBox40.Name = "SwTextBox40"
            Me.SwTextBox40.Size = New System.Drawing.Size(448, 24)
            Me.SwTextBox40.TabIndex = 12
            Me.SwTextBox40.Z_Val_FieldReference = Nothing
            Me.SwTextBox40.Z_Val_MaskEdit = ""
            Me.SwTextBox40.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
            Me.SwTextBox40.Z_Val_Required = False
            Me.SwTextBox40.Z_Val_ShowErrorIcon = False
            Me.SwTextBox40.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
            Me.SwTextBox40.Z_Val_ValidText = Nothing
            Me.SwTextBox40.ZColumnName = "xray_import_path"
            Me.SwTextBox40.ZControlId = 0
            Me.SwTextBox40.ZDataType = Nothing
            Me.SwTextBox40.ZIsKey = False
            Me.SwTextBox40.ZNotesMiscKey = False
            Me.SwTextBox40.ZScreenPartId = 0
            Me.SwTextBox40.ZTableName = Nothing
            '
            'SwLabel78
            '
            Me.SwLabel78.BackColor = System.Drawing.Color.Transparent
            Me.SwLabel78.Location = New System.Drawing.Point(6, 59)
            Me.SwLabel78.Name = "SwLabel78"
            Me.SwLabel78.Size = New System.Drawing.Size(120, 24)
            Me.SwLabel78.TabIndex = 11
            Me.SwLabel78.Text = "Import Location:"
            Me.SwLabel78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.SwLabel78.ZControlId = 0
            '
            'SwTextBox41
            '
            Me.SwTextBox41.EnableSpellChecking = False
            Me.SwTextBox41.Location = New System.Drawing.Point(134, 91)
            Me.SwTextBox41.MaxLength = 20
            Me.SwTextBox41.Name = "SwTextBox41"
            Me.SwTextBox41.Size = New System.Drawing.Size(144, 24)
            Me.SwTextBox41.TabIndex = 15
            Me.SwTextBox41.Z_Val_FieldReference = Nothing
            Me.SwTextBox41.Z_Val_MaskEdit = ""
            Me.SwTextBox41.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
            Me.SwTextBox41.Z_Val_Required = False
            Me.SwTextBox41.Z_Val_ShowErrorIcon = False
            Me.SwTextBox41.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
            Me.SwTextBox41.Z_Val_ValidText = Nothing
            Me.SwTextBox41.ZColumnName = "xray_patient_file"
            Me.SwTextBox41.ZControlId = 0
            Me.SwTextBox41.ZDataType = Nothing
            Me.SwTextBox41.ZIsKey = False
            Me.SwTextBox41.ZNotesMiscKey = False
            Me.SwTextBox41.ZScreenPartId = 0
            Me.SwTextBox41.ZTableName = Nothing
            '
            'SwLabel79
            '
            Me.SwLabel79.BackColor = System.Drawing.Color.Transparent
            Me.SwLabel79.Location = New System.Drawing.Point(6, 91)
            Me.SwLabel79.Name = "SwLabel79"
            Me.SwLabel79.Size = New System.Drawing.Size(120, 24)
            Me.SwLabel79.TabIndex = 14
            Me.SwLabel79.Text = "Patient File:"
            Me.SwLabel79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.SwLabel79.ZControlId = 0
            '
            'SwTextBox42
            '
            Me.SwTextBox42.EnableSpellChecking = False
            Me.SwTextBox42.Location = New System.Drawing.Point(134, 123)
            Me.SwTextBox42.MaxLength = 100
            Me.SwTextBox42.Name = "SwTextBox42"
            Me.SwTextBox42.Size = New System.Drawing.Size(448, 24)
            Me.SwTextBox42.TabIndex = 17
            Me.SwTextBox42.Z_Val_FieldReference = Nothing
            Me.SwTextBox42.Z_Val_MaskEdit = ""
            Me.SwTextBox42.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
            Me.SwTextBox42.Z_Val_Required = False
            Me.SwTextBox42.Z_Val_ShowErrorIcon = False
            Me.SwTextBox42.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
            Me.SwTextBox42.Z_Val_ValidText = Nothing
            Me.SwTextBox42.ZColumnName = "xray_export_path"
            Me.SwTextBox42.ZControlId = 0
            Me.SwTextBox42.ZDataType = Nothing
            Me.SwTextBox42.ZIsKey = False
            Me.SwTextBox42.ZNotesMiscKey = False
            Me.SwTextBox42.ZScreenPartId = 0
            Me.SwTextBox42.ZTableName = Nothing
            '
            'SwLabel80
            '
            Me.SwLabel80.BackColor = System.Drawing.Color.Transparent
            Me.SwLabel80.Location = New System.Drawing.Point(6, 123)
            Me.SwLabel80.Name = "SwLabel80"
            Me.SwLabel80.Size = New System.Drawing.Size(120, 24)
            Me.SwLabel80.TabIndex = 16
            Me.SwLabel80.Text = "Export Location:"
            Me.SwLabel80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.SwLabel80.ZControlId = 0
            '
            'SwFileOpen17
            '
            Me.SwFileOpen17.Image = CType(resources.GetObject("SwFileOpen17.Image"), System.Drawing.Image)
            Me.SwFileOpen17.Location = New System.Drawing.Point(582, 59)
            Me.SwFileOpen17.MyFieldToUpdate = Me.SwTextBox40
            Me.SwFileOpen17.Name = "SwFileOpen17"
            Me.SwFileOpen17.Size = New System.Drawing.Size(32, 25)
            Me.SwFileOpen17.TabIndex = 13
            Me.SwFileOpen17.ZFolderOnly = True
            '
            'SwFileOpen18
            '
            Me.SwFileOpen18.Image = CType(resources.GetObject("SwFileOpen18.Image"), System.Drawing.Image)
            Me.SwFileOpen18.Location = New System.Drawing.Point(582, 123)
            Me.SwFileOpen18.MyFieldToUpdate = Me.SwTextBox42
            Me.SwFileOpen18.Name = "SwFileOpen18"
            Me.SwFileOpen18.Size = New System.Drawing.Size(32, 25)
            Me.SwFileOpen18.TabIndex = 18
            Me.SwFileOpen18.ZFolderOnly = True
            '
            'pbInpaseDBImport
            '
            Me.pbInpaseDBImport.FlatStyle = System.Windows.Forms.FlatStyle.System
            Me.pbInpaseDBImport.Location = New System.Drawing.Point(402, 383)
            Me.pbInpaseDBImport.Name = "pbInpaseDBImport"
            Me.pbInpaseDBImport.Size = New System.Drawing.Size(221, 26)
            Me.pbInpaseDBImport.TabIndex = 25
            Me.pbInpaseDBImport.Text = "Import From Database"
            Me.pbInpaseDBImport.ZControlId = 0
            '
            'ImportExportSettings
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
            Me.ClientSize = New System.Drawing.Size(738, 448)
            Me.Controls.Add(Me.TabControl1)
            Me.Controls.Add(Me.txtSystemId)
            Me.Name = "ImportExportSettings"
            Me.Text = "Import/Export Settings"
            Me.ZScreenId = 508
            Me.ZTableName = "system_settings"
            Me.Controls.SetChildIndex(Me.txtSystemId, 0)
            Me.Controls.SetChildIndex(Me.pnlStandard, 0)
            Me.Controls.SetChildIndex(Me.TabControl1, 0)
            Me.pnlStandard.ResumeLayout(False)
            CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
            Me.TabControl1.ResumeLayout(False)
            Me.TabPage1.ResumeLayout(False)
            Me.TabPage1.PerformLayout()
            Me.TabPage4.ResumeLayout(False)
            Me.TabPage4.PerformLayout()
            Me.TabPage5.ResumeLayout(False)
            Me.TabPage5.PerformLayout()
            Me.TabPage9.ResumeLayout(False)
            Me.TabPage9.PerformLayout()
            Me.TabPage3.ResumeLayout(False)
            Me.TabPage3.PerformLayout()
            Me.TabPage2.ResumeLayout(False)
            Me.TabPage2.PerformLayout()
            Me.TabPage8.ResumeLayout(False)
            Me.TabPage8.PerformLayout()
            Me.TabPage7.ResumeLayout(False)
            Me.TabPage7.PerformLayout()
            Me.TabPage6.ResumeLayout(False)
            Me.TabPage6.PerformLayout()
            Me.TabPage10.ResumeLayout(False)
            Me.TabPage10.PerformLayout()
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub

End Class
