<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomMedicalConditionsEdit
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

    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtDescription As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtMedicalConditionId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents cmbStatus As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents cbShowInKiosk As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents txtSeqNo As Melralin.Solutions.swWindowControls.swTextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtDescription = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtMedicalConditionId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.cmbStatus = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cbShowInKiosk = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.txtSeqNo = New Melralin.Solutions.swWindowControls.swTextBox
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 168)
        Me.pnlStandard.TabIndex = 6
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(86, 55)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel4.TabIndex = 16
        Me.SwLabel4.Text = "Status:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(86, 24)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 12
        Me.SwLabel1.Text = "Description:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'txtDescription
        '
        Me.txtDescription.EnableSpellChecking = False
        Me.txtDescription.Location = New System.Drawing.Point(212, 24)
        Me.txtDescription.MaxLength = 40
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(381, 24)
        Me.txtDescription.TabIndex = 0
        Me.txtDescription.Z_Val_FieldReference = Nothing
        Me.txtDescription.Z_Val_MaskEdit = ""
        Me.txtDescription.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Unspecified
        Me.txtDescription.Z_Val_Required = False
        Me.txtDescription.Z_Val_ShowErrorIcon = False
        Me.txtDescription.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Unspecified
        Me.txtDescription.Z_Val_ValidText = Nothing
        Me.txtDescription.ZColumnName = "description"
        Me.txtDescription.ZControlId = 0
        Me.txtDescription.ZDataType = Nothing
        Me.txtDescription.ZIsKey = False
        Me.txtDescription.ZNotesMiscKey = False
        Me.txtDescription.ZScreenPartId = 0
        Me.txtDescription.ZTableName = Nothing
        '
        'txtMedicalConditionId
        '
        Me.txtMedicalConditionId.EnableSpellChecking = False
        Me.txtMedicalConditionId.Location = New System.Drawing.Point(500, 70)
        Me.txtMedicalConditionId.MaxLength = 14
        Me.txtMedicalConditionId.Name = "txtMedicalConditionId"
        Me.txtMedicalConditionId.Size = New System.Drawing.Size(66, 24)
        Me.txtMedicalConditionId.TabIndex = 18
        Me.txtMedicalConditionId.Visible = False
        Me.txtMedicalConditionId.Z_Val_FieldReference = Nothing
        Me.txtMedicalConditionId.Z_Val_MaskEdit = ""
        Me.txtMedicalConditionId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Unspecified
        Me.txtMedicalConditionId.Z_Val_Required = False
        Me.txtMedicalConditionId.Z_Val_ShowErrorIcon = False
        Me.txtMedicalConditionId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Unspecified
        Me.txtMedicalConditionId.Z_Val_ValidText = Nothing
        Me.txtMedicalConditionId.ZColumnName = "med_cond_id"
        Me.txtMedicalConditionId.ZControlId = 0
        Me.txtMedicalConditionId.ZDataType = "Number"
        Me.txtMedicalConditionId.ZIsKey = True
        Me.txtMedicalConditionId.ZNotesMiscKey = False
        Me.txtMedicalConditionId.ZScreenPartId = 0
        Me.txtMedicalConditionId.ZTableName = Nothing
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Location = New System.Drawing.Point(212, 55)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 26)
        Me.cmbStatus.TabIndex = 1
        Me.cmbStatus.ZColumnName = "status"
        Me.cmbStatus.ZComboBoxId = -11
        Me.cmbStatus.ZControlId = 0
        Me.cmbStatus.ZDataType = Nothing
        Me.cmbStatus.ZIsKey = False
        Me.cmbStatus.ZTableName = Nothing
        '
        'cbShowInKiosk
        '
        Me.cbShowInKiosk.BackColor = System.Drawing.Color.Transparent
        Me.cbShowInKiosk.Location = New System.Drawing.Point(212, 88)
        Me.cbShowInKiosk.Name = "cbShowInKiosk"
        Me.cbShowInKiosk.Size = New System.Drawing.Size(177, 24)
        Me.cbShowInKiosk.TabIndex = 2
        Me.cbShowInKiosk.Text = "Show In Kiosk"
        Me.cbShowInKiosk.UseVisualStyleBackColor = False
        Me.cbShowInKiosk.ZCheckedColor = 0
        Me.cbShowInKiosk.ZColumnName = "show_in_kiosk"
        Me.cbShowInKiosk.ZControlId = 0
        Me.cbShowInKiosk.ZDatabaseValue = Nothing
        Me.cbShowInKiosk.ZIsKey = False
        Me.cbShowInKiosk.ZSaveValue = "Y"
        Me.cbShowInKiosk.ZTableName = Nothing
        '
        'txtSeqNo
        '
        Me.txtSeqNo.EnableSpellChecking = False
        Me.txtSeqNo.Location = New System.Drawing.Point(500, 100)
        Me.txtSeqNo.MaxLength = 14
        Me.txtSeqNo.Name = "txtSeqNo"
        Me.txtSeqNo.Size = New System.Drawing.Size(59, 24)
        Me.txtSeqNo.TabIndex = 47
        Me.txtSeqNo.Visible = False
        Me.txtSeqNo.Z_Val_FieldReference = Nothing
        Me.txtSeqNo.Z_Val_MaskEdit = ""
        Me.txtSeqNo.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Unspecified
        Me.txtSeqNo.Z_Val_Required = False
        Me.txtSeqNo.Z_Val_ShowErrorIcon = False
        Me.txtSeqNo.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Unspecified
        Me.txtSeqNo.Z_Val_ValidText = Nothing
        Me.txtSeqNo.ZColumnName = "seq_no"
        Me.txtSeqNo.ZControlId = 0
        Me.txtSeqNo.ZDataType = "Number"
        Me.txtSeqNo.ZIsKey = False
        Me.txtSeqNo.ZNotesMiscKey = False
        Me.txtSeqNo.ZScreenPartId = 0
        Me.txtSeqNo.ZTableName = Nothing
        '
        'CustomMedicalConditionsEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(600, 168)
        Me.Controls.Add(Me.txtSeqNo)
        Me.Controls.Add(Me.cbShowInKiosk)
        Me.Controls.Add(Me.SwLabel4)
        Me.Controls.Add(Me.SwLabel1)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.txtMedicalConditionId)
        Me.Controls.Add(Me.cmbStatus)
        Me.Name = "CustomMedicalConditionsEdit"
        Me.Text = "Medical Conditions Edit"
        Me.ZTableName = "custom_med_conditions"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.txtMedicalConditionId, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.SwLabel4, 0)
        Me.Controls.SetChildIndex(Me.cbShowInKiosk, 0)
        Me.Controls.SetChildIndex(Me.txtSeqNo, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
