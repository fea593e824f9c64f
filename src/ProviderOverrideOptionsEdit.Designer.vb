<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProviderOverrideOptionsEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents SwLabel3 As melralin.solutions.swWindowControls.swLabel
    Friend WithEvents txtProviderId As melralin.solutions.swWindowControls.swTextBox
    Friend WithEvents lblInsurance As melralin.solutions.swWindowControls.swLabel
    Friend WithEvents txtOverrideSettingsId As melralin.solutions.swWindowControls.swTextBox
    Friend WithEvents cmbTaxId As melralin.solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel1 As melralin.solutions.swWindowControls.swLabel
    Friend WithEvents cmbInsurance As melralin.solutions.swWindowControls.swComboBox
    Friend WithEvents cmbBillWith As melralin.solutions.swWindowControls.swComboBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SwLabel3 = New melralin.solutions.swWindowControls.swLabel
        Me.cmbBillWith = New melralin.solutions.swWindowControls.swComboBox
        Me.txtProviderId = New melralin.solutions.swWindowControls.swTextBox
        Me.lblInsurance = New melralin.solutions.swWindowControls.swLabel
        Me.txtOverrideSettingsId = New melralin.solutions.swWindowControls.swTextBox
        Me.cmbTaxId = New melralin.solutions.swWindowControls.swComboBox
        Me.SwLabel1 = New melralin.solutions.swWindowControls.swLabel
        Me.cmbInsurance = New melralin.solutions.swWindowControls.swComboBox
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 172)
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(89, 46)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel3.TabIndex = 2
        Me.SwLabel3.Text = "Bill with:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'cmbBillWith
        '
        Me.cmbBillWith.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBillWith.Location = New System.Drawing.Point(174, 44)
        Me.cmbBillWith.Name = "cmbBillWith"
        Me.cmbBillWith.Size = New System.Drawing.Size(440, 26)
        Me.cmbBillWith.TabIndex = 3
        Me.cmbBillWith.ZColumnName = "bill_with"
        Me.cmbBillWith.ZComboBoxId = -102
        Me.cmbBillWith.ZControlId = 0
        Me.cmbBillWith.ZDataType = "String"
        Me.cmbBillWith.ZIsKey = False
        Me.cmbBillWith.ZTableName = Nothing
        '
        'txtProviderId
        '
        Me.txtProviderId.EnableSpellChecking = False
        Me.txtProviderId.Location = New System.Drawing.Point(487, 108)
        Me.txtProviderId.MaxLength = 14
        Me.txtProviderId.Name = "txtProviderId"
        Me.txtProviderId.Size = New System.Drawing.Size(59, 24)
        Me.txtProviderId.TabIndex = 21
        Me.txtProviderId.Visible = False
        Me.txtProviderId.Z_Val_FieldReference = Nothing
        Me.txtProviderId.Z_Val_MaskEdit = ""
        Me.txtProviderId.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.NoRestrictions
        Me.txtProviderId.Z_Val_Required = False
        Me.txtProviderId.Z_Val_ShowErrorIcon = False
        Me.txtProviderId.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.NoValidation
        Me.txtProviderId.Z_Val_ValidText = Nothing
        Me.txtProviderId.ZColumnName = "provider_id"
        Me.txtProviderId.ZControlId = 0
        Me.txtProviderId.ZDataType = "Number"
        Me.txtProviderId.ZIsKey = True
        Me.txtProviderId.ZNotesMiscKey = False
        Me.txtProviderId.ZScreenPartId = 0
        Me.txtProviderId.ZTableName = Nothing
        '
        'lblInsurance
        '
        Me.lblInsurance.BackColor = System.Drawing.Color.Transparent
        Me.lblInsurance.Location = New System.Drawing.Point(89, 9)
        Me.lblInsurance.Name = "lblInsurance"
        Me.lblInsurance.Size = New System.Drawing.Size(120, 23)
        Me.lblInsurance.TabIndex = 28
        Me.lblInsurance.Text = "Insurance:"
        Me.lblInsurance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInsurance.ZControlId = 0
        '
        'txtOverrideSettingsId
        '
        Me.txtOverrideSettingsId.EnableSpellChecking = False
        Me.txtOverrideSettingsId.Location = New System.Drawing.Point(552, 108)
        Me.txtOverrideSettingsId.MaxLength = 14
        Me.txtOverrideSettingsId.Name = "txtOverrideSettingsId"
        Me.txtOverrideSettingsId.Size = New System.Drawing.Size(59, 24)
        Me.txtOverrideSettingsId.TabIndex = 30
        Me.txtOverrideSettingsId.Visible = False
        Me.txtOverrideSettingsId.Z_Val_FieldReference = Nothing
        Me.txtOverrideSettingsId.Z_Val_MaskEdit = ""
        Me.txtOverrideSettingsId.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.NoRestrictions
        Me.txtOverrideSettingsId.Z_Val_Required = False
        Me.txtOverrideSettingsId.Z_Val_ShowErrorIcon = False
        Me.txtOverrideSettingsId.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.NoValidation
        Me.txtOverrideSettingsId.Z_Val_ValidText = Nothing
        Me.txtOverrideSettingsId.ZColumnName = "override_settings_id"
        Me.txtOverrideSettingsId.ZControlId = 0
        Me.txtOverrideSettingsId.ZDataType = "Number"
        Me.txtOverrideSettingsId.ZIsKey = True
        Me.txtOverrideSettingsId.ZNotesMiscKey = False
        Me.txtOverrideSettingsId.ZScreenPartId = 0
        Me.txtOverrideSettingsId.ZTableName = Nothing
        '
        'cmbTaxId
        '
        Me.cmbTaxId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTaxId.Location = New System.Drawing.Point(174, 78)
        Me.cmbTaxId.Name = "cmbTaxId"
        Me.cmbTaxId.Size = New System.Drawing.Size(440, 26)
        Me.cmbTaxId.TabIndex = 32
        Me.cmbTaxId.ZColumnName = "tax_id"
        Me.cmbTaxId.ZComboBoxId = -100
        Me.cmbTaxId.ZControlId = 0
        Me.cmbTaxId.ZDataType = "String"
        Me.cmbTaxId.ZIsKey = False
        Me.cmbTaxId.ZTableName = Nothing
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(89, 79)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 31
        Me.SwLabel1.Text = "Tax ID:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'cmbInsurance
        '
        Me.cmbInsurance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInsurance.Location = New System.Drawing.Point(174, 8)
        Me.cmbInsurance.Name = "cmbInsurance"
        Me.cmbInsurance.Size = New System.Drawing.Size(440, 26)
        Me.cmbInsurance.TabIndex = 33
        Me.cmbInsurance.ZColumnName = "insurance_id"
        Me.cmbInsurance.ZComboBoxId = 7
        Me.cmbInsurance.ZControlId = 0
        Me.cmbInsurance.ZDataType = "Number"
        Me.cmbInsurance.ZIsKey = False
        Me.cmbInsurance.ZTableName = Nothing
        '
        'ProviderOverrideOptionsEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(626, 172)
        Me.Controls.Add(Me.cmbInsurance)
        Me.Controls.Add(Me.cmbTaxId)
        Me.Controls.Add(Me.SwLabel1)
        Me.Controls.Add(Me.txtOverrideSettingsId)
        Me.Controls.Add(Me.lblInsurance)
        Me.Controls.Add(Me.txtProviderId)
        Me.Controls.Add(Me.cmbBillWith)
        Me.Controls.Add(Me.SwLabel3)
        Me.Name = "ProviderOverrideOptionsEdit"
        Me.Text = "Provider Override Settings"
        Me.ZTableName = "provider_override_settings"
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.cmbBillWith, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtProviderId, 0)
        Me.Controls.SetChildIndex(Me.lblInsurance, 0)
        Me.Controls.SetChildIndex(Me.txtOverrideSettingsId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.cmbTaxId, 0)
        Me.Controls.SetChildIndex(Me.cmbInsurance, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
