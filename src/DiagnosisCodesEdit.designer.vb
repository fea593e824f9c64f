<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiagnosisCodesEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtDescription As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtCode As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtCategory As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtDiagnosticId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents cmbStatus As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents cbIncludeSnomed As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents txtSnomedId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents lblSnomedId As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pbGetSnoMed As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtDescription = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtCategory = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtCode = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtDiagnosticId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.cmbStatus = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cbIncludeSnomed = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.txtSnomedId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.lblSnomedId = New Melralin.Solutions.swWindowControls.swLabel
        Me.pbGetSnoMed = New Melralin.Solutions.swWindowControls.swButton
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 176)
        Me.pnlStandard.TabIndex = 6
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(88, 48)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 2
        Me.SwLabel1.Text = "Description:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(88, 105)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel2.TabIndex = 4
        Me.SwLabel2.Text = "Category:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.Visible = False
        Me.SwLabel2.ZControlId = 0
        '
        'txtDescription
        '
        Me.txtDescription.EnableSpellChecking = False
        Me.txtDescription.Location = New System.Drawing.Point(192, 48)
        Me.txtDescription.MaxLength = 200
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(454, 24)
        Me.txtDescription.TabIndex = 3
        Me.txtDescription.Z_Val_FieldReference = Nothing
        Me.txtDescription.Z_Val_MaskEdit = ""
        Me.txtDescription.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NotSet
        Me.txtDescription.Z_Val_Required = False
        Me.txtDescription.Z_Val_ShowErrorIcon = False
        Me.txtDescription.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotSet
        Me.txtDescription.Z_Val_ValidText = Nothing
        Me.txtDescription.ZColumnName = "description"
        Me.txtDescription.ZControlId = 0
        Me.txtDescription.ZDataType = Nothing
        Me.txtDescription.ZIsKey = False
        Me.txtDescription.ZNotesMiscKey = False
        Me.txtDescription.ZScreenPartId = 0
        Me.txtDescription.ZTableName = Nothing
        '
        'txtCategory
        '
        Me.txtCategory.EnableSpellChecking = False
        Me.txtCategory.Location = New System.Drawing.Point(192, 105)
        Me.txtCategory.MaxLength = 30
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.Size = New System.Drawing.Size(304, 24)
        Me.txtCategory.TabIndex = 5
        Me.txtCategory.Visible = False
        Me.txtCategory.Z_Val_FieldReference = Nothing
        Me.txtCategory.Z_Val_MaskEdit = ""
        Me.txtCategory.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NotSet
        Me.txtCategory.Z_Val_Required = False
        Me.txtCategory.Z_Val_ShowErrorIcon = False
        Me.txtCategory.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotSet
        Me.txtCategory.Z_Val_ValidText = Nothing
        Me.txtCategory.ZColumnName = "category"
        Me.txtCategory.ZControlId = 0
        Me.txtCategory.ZDataType = Nothing
        Me.txtCategory.ZIsKey = False
        Me.txtCategory.ZNotesMiscKey = False
        Me.txtCategory.ZScreenPartId = 0
        Me.txtCategory.ZTableName = Nothing
        '
        'txtCode
        '
        Me.txtCode.EnableSpellChecking = False
        Me.txtCode.Location = New System.Drawing.Point(192, 16)
        Me.txtCode.MaxLength = 14
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(88, 24)
        Me.txtCode.TabIndex = 1
        Me.txtCode.Z_Val_FieldReference = Nothing
        Me.txtCode.Z_Val_MaskEdit = ""
        Me.txtCode.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NotSet
        Me.txtCode.Z_Val_Required = False
        Me.txtCode.Z_Val_ShowErrorIcon = False
        Me.txtCode.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotSet
        Me.txtCode.Z_Val_ValidText = Nothing
        Me.txtCode.ZColumnName = "code"
        Me.txtCode.ZControlId = 0
        Me.txtCode.ZDataType = ""
        Me.txtCode.ZIsKey = False
        Me.txtCode.ZNotesMiscKey = False
        Me.txtCode.ZScreenPartId = 0
        Me.txtCode.ZTableName = Nothing
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(88, 16)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel3.TabIndex = 0
        Me.SwLabel3.Text = "Code:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'txtDiagnosticId
        '
        Me.txtDiagnosticId.EnableSpellChecking = False
        Me.txtDiagnosticId.Location = New System.Drawing.Point(406, 15)
        Me.txtDiagnosticId.MaxLength = 14
        Me.txtDiagnosticId.Name = "txtDiagnosticId"
        Me.txtDiagnosticId.Size = New System.Drawing.Size(88, 24)
        Me.txtDiagnosticId.TabIndex = 13
        Me.txtDiagnosticId.Visible = False
        Me.txtDiagnosticId.Z_Val_FieldReference = Nothing
        Me.txtDiagnosticId.Z_Val_MaskEdit = ""
        Me.txtDiagnosticId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NotSet
        Me.txtDiagnosticId.Z_Val_Required = False
        Me.txtDiagnosticId.Z_Val_ShowErrorIcon = False
        Me.txtDiagnosticId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotSet
        Me.txtDiagnosticId.Z_Val_ValidText = Nothing
        Me.txtDiagnosticId.ZColumnName = "diagnostic_id"
        Me.txtDiagnosticId.ZControlId = 0
        Me.txtDiagnosticId.ZDataType = "Number"
        Me.txtDiagnosticId.ZIsKey = True
        Me.txtDiagnosticId.ZNotesMiscKey = False
        Me.txtDiagnosticId.ZScreenPartId = 0
        Me.txtDiagnosticId.ZTableName = Nothing
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Location = New System.Drawing.Point(192, 105)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 26)
        Me.cmbStatus.TabIndex = 15
        Me.cmbStatus.ZColumnName = "status"
        Me.cmbStatus.ZComboBoxId = -11
        Me.cmbStatus.ZControlId = 0
        Me.cmbStatus.ZDataType = Nothing
        Me.cmbStatus.ZIsKey = False
        Me.cmbStatus.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(88, 105)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel4.TabIndex = 14
        Me.SwLabel4.Text = "Status:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'cbIncludeSnomed
        '
        Me.cbIncludeSnomed.BackColor = System.Drawing.Color.Transparent
        Me.cbIncludeSnomed.Location = New System.Drawing.Point(192, 78)
        Me.cbIncludeSnomed.Name = "cbIncludeSnomed"
        Me.cbIncludeSnomed.Size = New System.Drawing.Size(152, 24)
        Me.cbIncludeSnomed.TabIndex = 88
        Me.cbIncludeSnomed.Text = "ICD 10 Code?"
        Me.cbIncludeSnomed.UseVisualStyleBackColor = False
        Me.cbIncludeSnomed.ZCheckedColor = Nothing
        Me.cbIncludeSnomed.ZColumnName = "is_icd10"
        Me.cbIncludeSnomed.ZControlId = 0
        Me.cbIncludeSnomed.ZDatabaseValue = Nothing
        Me.cbIncludeSnomed.ZIsKey = False
        Me.cbIncludeSnomed.ZSaveValue = "Y"
        Me.cbIncludeSnomed.ZTableName = Nothing
        '
        'txtSnomedId
        '
        Me.txtSnomedId.EnableSpellChecking = False
        Me.txtSnomedId.Location = New System.Drawing.Point(192, 144)
        Me.txtSnomedId.MaxLength = 60
        Me.txtSnomedId.Name = "txtSnomedId"
        Me.txtSnomedId.Size = New System.Drawing.Size(222, 24)
        Me.txtSnomedId.TabIndex = 90
        Me.txtSnomedId.Z_Val_FieldReference = Nothing
        Me.txtSnomedId.Z_Val_MaskEdit = ""
        Me.txtSnomedId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NotSet
        Me.txtSnomedId.Z_Val_Required = False
        Me.txtSnomedId.Z_Val_ShowErrorIcon = False
        Me.txtSnomedId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotSet
        Me.txtSnomedId.Z_Val_ValidText = Nothing
        Me.txtSnomedId.ZColumnName = "snomed_ct_id"
        Me.txtSnomedId.ZControlId = 0
        Me.txtSnomedId.ZDataType = "BigInt"
        Me.txtSnomedId.ZIsKey = False
        Me.txtSnomedId.ZNotesMiscKey = False
        Me.txtSnomedId.ZScreenPartId = 0
        Me.txtSnomedId.ZTableName = Nothing
        '
        'lblSnomedId
        '
        Me.lblSnomedId.BackColor = System.Drawing.Color.Transparent
        Me.lblSnomedId.Location = New System.Drawing.Point(88, 144)
        Me.lblSnomedId.Name = "lblSnomedId"
        Me.lblSnomedId.Size = New System.Drawing.Size(100, 23)
        Me.lblSnomedId.TabIndex = 89
        Me.lblSnomedId.Text = "SNOMED ID:"
        Me.lblSnomedId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSnomedId.ZControlId = 0
        '
        'pbGetSnoMed
        '
        Me.pbGetSnoMed.Location = New System.Drawing.Point(420, 144)
        Me.pbGetSnoMed.Name = "pbGetSnoMed"
        Me.pbGetSnoMed.Size = New System.Drawing.Size(118, 24)
        Me.pbGetSnoMed.TabIndex = 94
        Me.pbGetSnoMed.Text = "Get SNOMED"
        Me.pbGetSnoMed.ZControlId = 0
        '
        'DiagnosisCodesEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(658, 176)
        Me.Controls.Add(Me.pbGetSnoMed)
        Me.Controls.Add(Me.txtSnomedId)
        Me.Controls.Add(Me.lblSnomedId)
        Me.Controls.Add(Me.cbIncludeSnomed)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.SwLabel4)
        Me.Controls.Add(Me.txtDiagnosticId)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.txtCode)
        Me.Controls.Add(Me.txtCategory)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "DiagnosisCodesEdit"
        Me.Text = "Diagnostic Codes Edit"
        Me.ZScreenId = 504
        Me.ZTableName = "diagnostic_codes"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtCategory, 0)
        Me.Controls.SetChildIndex(Me.txtCode, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.txtDiagnosticId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel4, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.cbIncludeSnomed, 0)
        Me.Controls.SetChildIndex(Me.lblSnomedId, 0)
        Me.Controls.SetChildIndex(Me.txtSnomedId, 0)
        Me.Controls.SetChildIndex(Me.pbGetSnoMed, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
