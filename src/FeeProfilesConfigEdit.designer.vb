<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FeeProfilesConfigEdit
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
        Me.components = New System.ComponentModel.Container
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtDescription = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtProfileId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtCptCodeId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtCopayAmt = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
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
        Me.SwLabel1.Text = "CPT Code:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'txtDescription
        '
        Me.txtDescription.BackColor = System.Drawing.Color.White
        Me.txtDescription.EnableSpellChecking = False
        Me.txtDescription.Location = New System.Drawing.Point(209, 24)
        Me.txtDescription.MaxLength = 50
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.Size = New System.Drawing.Size(424, 24)
        Me.txtDescription.TabIndex = 2
        Me.txtDescription.Z_Val_FieldReference = Nothing
        Me.txtDescription.Z_Val_MaskEdit = ""
        Me.txtDescription.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtDescription.Z_Val_Required = False
        Me.txtDescription.Z_Val_ShowErrorIcon = False
        Me.txtDescription.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtDescription.Z_Val_ValidText = Nothing
        Me.txtDescription.ZColumnName = ""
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
        Me.txtProfileId.ZColumnName = "fee_profile_id"
        Me.txtProfileId.ZControlId = 0
        Me.txtProfileId.ZDataType = "Number"
        Me.txtProfileId.ZIsKey = True
        Me.txtProfileId.ZNotesMiscKey = False
        Me.txtProfileId.ZScreenPartId = 0
        Me.txtProfileId.ZTableName = Nothing
        '
        'txtCptCodeId
        '
        Me.txtCptCodeId.EnableSpellChecking = False
        Me.txtCptCodeId.Location = New System.Drawing.Point(565, 136)
        Me.txtCptCodeId.MaxLength = 14
        Me.txtCptCodeId.Name = "txtCptCodeId"
        Me.txtCptCodeId.Size = New System.Drawing.Size(59, 24)
        Me.txtCptCodeId.TabIndex = 12
        Me.txtCptCodeId.Visible = False
        Me.txtCptCodeId.Z_Val_FieldReference = Nothing
        Me.txtCptCodeId.Z_Val_MaskEdit = ""
        Me.txtCptCodeId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtCptCodeId.Z_Val_Required = False
        Me.txtCptCodeId.Z_Val_ShowErrorIcon = False
        Me.txtCptCodeId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtCptCodeId.Z_Val_ValidText = Nothing
        Me.txtCptCodeId.ZColumnName = "cpt_code_id"
        Me.txtCptCodeId.ZControlId = 0
        Me.txtCptCodeId.ZDataType = "Number"
        Me.txtCptCodeId.ZIsKey = True
        Me.txtCptCodeId.ZNotesMiscKey = False
        Me.txtCptCodeId.ZScreenPartId = 0
        Me.txtCptCodeId.ZTableName = Nothing
        '
        'txtCopayAmt
        '
        Me.txtCopayAmt.EnableSpellChecking = False
        Me.txtCopayAmt.Location = New System.Drawing.Point(209, 54)
        Me.txtCopayAmt.MaxLength = 14
        Me.txtCopayAmt.Name = "txtCopayAmt"
        Me.txtCopayAmt.Size = New System.Drawing.Size(106, 24)
        Me.txtCopayAmt.TabIndex = 13
        Me.txtCopayAmt.Z_Val_FieldReference = Nothing
        Me.txtCopayAmt.Z_Val_MaskEdit = ""
        Me.txtCopayAmt.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtCopayAmt.Z_Val_Required = False
        Me.txtCopayAmt.Z_Val_ShowErrorIcon = False
        Me.txtCopayAmt.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtCopayAmt.Z_Val_ValidText = Nothing
        Me.txtCopayAmt.ZColumnName = "patient_copay"
        Me.txtCopayAmt.ZControlId = 0
        Me.txtCopayAmt.ZDataType = "Decimal"
        Me.txtCopayAmt.ZIsKey = False
        Me.txtCopayAmt.ZNotesMiscKey = False
        Me.txtCopayAmt.ZScreenPartId = 0
        Me.txtCopayAmt.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(88, 55)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(115, 23)
        Me.SwLabel2.TabIndex = 14
        Me.SwLabel2.Text = "Copay Amount:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'FeeProfilesConfigEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(666, 176)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.txtCopayAmt)
        Me.Controls.Add(Me.txtCptCodeId)
        Me.Controls.Add(Me.txtProfileId)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "FeeProfilesConfigEdit"
        Me.Text = "Fee Profiles Edit"
        Me.ZScreenId = 507
        Me.ZTableName = "fee_profiles_cpt_amt"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtProfileId, 0)
        Me.Controls.SetChildIndex(Me.txtCptCodeId, 0)
        Me.Controls.SetChildIndex(Me.txtCopayAmt, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtDescription As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtProfileId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtCptCodeId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtCopayAmt As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
End Class
