<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TreatmentAreaEdit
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
    Friend WithEvents txtArea As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtSeqNo As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtTreatmentAreaId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents cmbStatus As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbMajorGroup As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbCategory As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents lblRegion As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtRegion As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents lblRegionInstructions As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCheckBox3 As Melralin.Solutions.swWindowControls.swCheckBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtArea = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtSeqNo = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtTreatmentAreaId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.cmbStatus = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbMajorGroup = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbCategory = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox3 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.lblRegion = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtRegion = New Melralin.Solutions.swWindowControls.swTextBox
        Me.lblRegionInstructions = New Melralin.Solutions.swWindowControls.swLabel
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 293)
        '
        'swButtonClose
        '
        Me.swButtonClose.TabIndex = 1
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(88, 80)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 4
        Me.SwLabel1.Text = "Group:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtArea
        '
        Me.txtArea.Location = New System.Drawing.Point(192, 16)
        Me.txtArea.MaxLength = 60
        Me.txtArea.Name = "txtArea"
        Me.txtArea.Size = New System.Drawing.Size(256, 24)
        Me.txtArea.TabIndex = 1
        Me.txtArea.Z_Val_FieldReference = Nothing
        Me.txtArea.Z_Val_MaskEdit = ""
        Me.txtArea.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoCheck
        Me.txtArea.Z_Val_Required = False
        Me.txtArea.Z_Val_ShowErrorIcon = False
        Me.txtArea.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.OnFocusChange
        Me.txtArea.Z_Val_ValidText = Nothing
        Me.txtArea.ZColumnName = "area"
        Me.txtArea.ZControlId = 0
        Me.txtArea.ZDataType = ""
        Me.txtArea.ZIsKey = False
        Me.txtArea.ZNotesMiscKey = False
        Me.txtArea.ZScreenPartId = 0
        Me.txtArea.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(88, 16)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel2.TabIndex = 0
        Me.SwLabel2.Text = "Area:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeqNo
        '
        Me.txtSeqNo.Location = New System.Drawing.Point(322, 141)
        Me.txtSeqNo.MaxLength = 60
        Me.txtSeqNo.Name = "txtSeqNo"
        Me.txtSeqNo.Size = New System.Drawing.Size(56, 24)
        Me.txtSeqNo.TabIndex = 4
        Me.txtSeqNo.Visible = False
        Me.txtSeqNo.Z_Val_FieldReference = Nothing
        Me.txtSeqNo.Z_Val_MaskEdit = ""
        Me.txtSeqNo.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoCheck
        Me.txtSeqNo.Z_Val_Required = False
        Me.txtSeqNo.Z_Val_ShowErrorIcon = False
        Me.txtSeqNo.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.OnFocusChange
        Me.txtSeqNo.Z_Val_ValidText = Nothing
        Me.txtSeqNo.ZColumnName = "seq_no"
        Me.txtSeqNo.ZControlId = 0
        Me.txtSeqNo.ZDataType = "Number"
        Me.txtSeqNo.ZIsKey = False
        Me.txtSeqNo.ZNotesMiscKey = False
        Me.txtSeqNo.ZScreenPartId = 0
        Me.txtSeqNo.ZTableName = Nothing
        '
        'txtTreatmentAreaId
        '
        Me.txtTreatmentAreaId.Location = New System.Drawing.Point(390, 142)
        Me.txtTreatmentAreaId.MaxLength = 60
        Me.txtTreatmentAreaId.Name = "txtTreatmentAreaId"
        Me.txtTreatmentAreaId.Size = New System.Drawing.Size(63, 24)
        Me.txtTreatmentAreaId.TabIndex = 5
        Me.txtTreatmentAreaId.Visible = False
        Me.txtTreatmentAreaId.Z_Val_FieldReference = Nothing
        Me.txtTreatmentAreaId.Z_Val_MaskEdit = ""
        Me.txtTreatmentAreaId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoCheck
        Me.txtTreatmentAreaId.Z_Val_Required = False
        Me.txtTreatmentAreaId.Z_Val_ShowErrorIcon = False
        Me.txtTreatmentAreaId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.OnFocusChange
        Me.txtTreatmentAreaId.Z_Val_ValidText = Nothing
        Me.txtTreatmentAreaId.ZColumnName = "treatment_area_id"
        Me.txtTreatmentAreaId.ZControlId = 0
        Me.txtTreatmentAreaId.ZDataType = "Number"
        Me.txtTreatmentAreaId.ZIsKey = True
        Me.txtTreatmentAreaId.ZNotesMiscKey = False
        Me.txtTreatmentAreaId.ZScreenPartId = 0
        Me.txtTreatmentAreaId.ZTableName = Nothing
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Location = New System.Drawing.Point(192, 142)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 26)
        Me.cmbStatus.TabIndex = 8
        Me.cmbStatus.ZColumnName = "status"
        Me.cmbStatus.ZComboBoxId = -11
        Me.cmbStatus.ZControlId = 0
        Me.cmbStatus.ZDataType = Nothing
        Me.cmbStatus.ZIsKey = False
        Me.cmbStatus.ZTableName = Nothing
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(88, 142)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel3.TabIndex = 7
        Me.SwLabel3.Text = "Status:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbMajorGroup
        '
        Me.cmbMajorGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMajorGroup.Location = New System.Drawing.Point(192, 80)
        Me.cmbMajorGroup.Name = "cmbMajorGroup"
        Me.cmbMajorGroup.Size = New System.Drawing.Size(160, 26)
        Me.cmbMajorGroup.TabIndex = 5
        Me.cmbMajorGroup.ZColumnName = "major_group"
        Me.cmbMajorGroup.ZComboBoxId = -21
        Me.cmbMajorGroup.ZControlId = 0
        Me.cmbMajorGroup.ZDataType = Nothing
        Me.cmbMajorGroup.ZIsKey = False
        Me.cmbMajorGroup.ZTableName = Nothing
        '
        'cmbCategory
        '
        Me.cmbCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCategory.Location = New System.Drawing.Point(192, 48)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(160, 26)
        Me.cmbCategory.TabIndex = 3
        Me.cmbCategory.ZColumnName = "treatment_area_cat_id"
        Me.cmbCategory.ZComboBoxId = 18
        Me.cmbCategory.ZControlId = 0
        Me.cmbCategory.ZDataType = Nothing
        Me.cmbCategory.ZIsKey = False
        Me.cmbCategory.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(88, 48)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel4.TabIndex = 2
        Me.SwLabel4.Text = "Category:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwCheckBox3
        '
        Me.SwCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox3.Location = New System.Drawing.Point(192, 112)
        Me.SwCheckBox3.Name = "SwCheckBox3"
        Me.SwCheckBox3.Size = New System.Drawing.Size(272, 24)
        Me.SwCheckBox3.TabIndex = 6
        Me.SwCheckBox3.Text = "Print as entered (do not lower case)"
        Me.SwCheckBox3.UseVisualStyleBackColor = False
        Me.SwCheckBox3.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox3.ZColumnName = "print_as_entered"
        Me.SwCheckBox3.ZControlId = 0
        Me.SwCheckBox3.ZDatabaseValue = Nothing
        Me.SwCheckBox3.ZIsKey = False
        Me.SwCheckBox3.ZSaveValue = "Y"
        Me.SwCheckBox3.ZTableName = Nothing
        '
        'lblRegion
        '
        Me.lblRegion.BackColor = System.Drawing.Color.Transparent
        Me.lblRegion.Location = New System.Drawing.Point(88, 184)
        Me.lblRegion.Name = "lblRegion"
        Me.lblRegion.Size = New System.Drawing.Size(100, 23)
        Me.lblRegion.TabIndex = 9
        Me.lblRegion.Text = "Region:"
        Me.lblRegion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRegion
        '
        Me.txtRegion.Location = New System.Drawing.Point(192, 184)
        Me.txtRegion.MaxLength = 2
        Me.txtRegion.Name = "txtRegion"
        Me.txtRegion.Size = New System.Drawing.Size(52, 24)
        Me.txtRegion.TabIndex = 10
        Me.txtRegion.Z_Val_FieldReference = Nothing
        Me.txtRegion.Z_Val_MaskEdit = ""
        Me.txtRegion.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoCheck
        Me.txtRegion.Z_Val_Required = False
        Me.txtRegion.Z_Val_ShowErrorIcon = False
        Me.txtRegion.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.OnFocusChange
        Me.txtRegion.Z_Val_ValidText = Nothing
        Me.txtRegion.ZColumnName = "region"
        Me.txtRegion.ZControlId = 0
        Me.txtRegion.ZDataType = "Number"
        Me.txtRegion.ZIsKey = False
        Me.txtRegion.ZNotesMiscKey = False
        Me.txtRegion.ZScreenPartId = 0
        Me.txtRegion.ZTableName = Nothing
        '
        'lblRegionInstructions
        '
        Me.lblRegionInstructions.BackColor = System.Drawing.Color.Transparent
        Me.lblRegionInstructions.Location = New System.Drawing.Point(254, 184)
        Me.lblRegionInstructions.Name = "lblRegionInstructions"
        Me.lblRegionInstructions.Size = New System.Drawing.Size(210, 98)
        Me.lblRegionInstructions.TabIndex = 11
        Me.lblRegionInstructions.Text = "1 Cervical" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 Thoracic" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 Lumbar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4 Sacro, Pelvis" & _
            ", Illuim, etc." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5 Occiput, cranial bones, etc."
        Me.lblRegionInstructions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TreatmentAreaEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(473, 293)
        Me.Controls.Add(Me.lblRegionInstructions)
        Me.Controls.Add(Me.lblRegion)
        Me.Controls.Add(Me.txtRegion)
        Me.Controls.Add(Me.SwCheckBox3)
        Me.Controls.Add(Me.cmbCategory)
        Me.Controls.Add(Me.SwLabel4)
        Me.Controls.Add(Me.cmbMajorGroup)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.txtTreatmentAreaId)
        Me.Controls.Add(Me.txtSeqNo)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.txtArea)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "TreatmentAreaEdit"
        Me.Text = "Treatment Area Edit"
        Me.ZScreenId = 517
        Me.ZTableName = "treatment_area"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtArea, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.txtSeqNo, 0)
        Me.Controls.SetChildIndex(Me.txtTreatmentAreaId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.cmbMajorGroup, 0)
        Me.Controls.SetChildIndex(Me.SwLabel4, 0)
        Me.Controls.SetChildIndex(Me.cmbCategory, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox3, 0)
        Me.Controls.SetChildIndex(Me.txtRegion, 0)
        Me.Controls.SetChildIndex(Me.lblRegion, 0)
        Me.Controls.SetChildIndex(Me.lblRegionInstructions, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
