Imports melralin.solutions.swfrmStandardSave
Imports melralin.solutions.swColorPicker

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AllowedProfilesEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtDescription = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtProfileId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.cmbStatus = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cbDefaultProviderId = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 176)
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(88, 24)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 1
        Me.SwLabel1.Text = "Description:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'txtDescription
        '
        Me.txtDescription.EnableSpellChecking = False
        Me.txtDescription.Location = New System.Drawing.Point(200, 24)
        Me.txtDescription.MaxLength = 50
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(424, 24)
        Me.txtDescription.TabIndex = 2
        Me.txtDescription.Z_Val_FieldReference = Nothing
        Me.txtDescription.Z_Val_MaskEdit = ""
        Me.txtDescription.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtDescription.Z_Val_Required = False
        Me.txtDescription.Z_Val_ShowErrorIcon = False
        Me.txtDescription.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtDescription.Z_Val_ValidText = Nothing
        Me.txtDescription.ZColumnName = "description"
        Me.txtDescription.ZControlId = 0
        Me.txtDescription.ZDataType = Nothing
        Me.txtDescription.ZIsKey = False
        Me.txtDescription.ZNotesMiscKey = False
        Me.txtDescription.ZScreenPartId = 0
        Me.txtDescription.ZTableName = Nothing
        '
        'txtProfileId
        '
        Me.txtProfileId.EnableSpellChecking = False
        Me.txtProfileId.Location = New System.Drawing.Point(480, 136)
        Me.txtProfileId.MaxLength = 14
        Me.txtProfileId.Name = "txtProfileId"
        Me.txtProfileId.Size = New System.Drawing.Size(59, 24)
        Me.txtProfileId.TabIndex = 11
        Me.txtProfileId.Visible = False
        Me.txtProfileId.Z_Val_FieldReference = Nothing
        Me.txtProfileId.Z_Val_MaskEdit = ""
        Me.txtProfileId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtProfileId.Z_Val_Required = False
        Me.txtProfileId.Z_Val_ShowErrorIcon = False
        Me.txtProfileId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtProfileId.Z_Val_ValidText = Nothing
        Me.txtProfileId.ZColumnName = "allowed_profile_id"
        Me.txtProfileId.ZControlId = 0
        Me.txtProfileId.ZDataType = "Number"
        Me.txtProfileId.ZIsKey = True
        Me.txtProfileId.ZNotesMiscKey = False
        Me.txtProfileId.ZScreenPartId = 0
        Me.txtProfileId.ZTableName = Nothing
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Location = New System.Drawing.Point(200, 56)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 26)
        Me.cmbStatus.TabIndex = 13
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
        Me.SwLabel3.Location = New System.Drawing.Point(88, 56)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel3.TabIndex = 12
        Me.SwLabel3.Text = "Status:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'cbDefaultProviderId
        '
        Me.cbDefaultProviderId.BackColor = System.Drawing.Color.Transparent
        Me.cbDefaultProviderId.Enabled = False
        Me.cbDefaultProviderId.Location = New System.Drawing.Point(91, 88)
        Me.cbDefaultProviderId.Name = "cbDefaultProviderId"
        Me.cbDefaultProviderId.Size = New System.Drawing.Size(344, 24)
        Me.cbDefaultProviderId.TabIndex = 14
        Me.cbDefaultProviderId.Text = "Use as default Allowed Profile"
        Me.cbDefaultProviderId.UseVisualStyleBackColor = False
        Me.cbDefaultProviderId.Visible = False
        Me.cbDefaultProviderId.ZCheckedColor = CType(0, Long)
        Me.cbDefaultProviderId.ZColumnName = "default_allowed_profile"
        Me.cbDefaultProviderId.ZControlId = 0
        Me.cbDefaultProviderId.ZDatabaseValue = Nothing
        Me.cbDefaultProviderId.ZIsKey = False
        Me.cbDefaultProviderId.ZSaveValue = "Y"
        Me.cbDefaultProviderId.ZTableName = Nothing
        '
        'AllowedProfilesEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(666, 176)
        Me.Controls.Add(Me.cbDefaultProviderId)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.txtProfileId)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "AllowedProfilesEdit"
        Me.Text = "Allowed Profiles Edit"
        Me.ZScreenId = 507
        Me.ZTableName = "allowed_profiles"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtProfileId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.cbDefaultProviderId, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtDescription As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtProfileId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents cmbStatus As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cbDefaultProviderId As Melralin.Solutions.swWindowControls.swCheckBox
End Class
