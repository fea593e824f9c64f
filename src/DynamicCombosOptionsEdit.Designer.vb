Partial Class DynamicCombosOptionsEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Friend WithEvents txtDescription As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtDynamicComboId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtDynamicComboOptionId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtOption As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtSequeneNo As Melralin.Solutions.swWindowControls.swTextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtDescription = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtDynamicComboId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtDynamicComboOptionId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtOption = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtSequeneNo = New Melralin.Solutions.swWindowControls.swTextBox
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
        Me.SwLabel1.Location = New System.Drawing.Point(88, 64)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 1
        Me.SwLabel1.Text = "Text:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(200, 64)
        Me.txtDescription.MaxLength = 500
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(424, 96)
        Me.txtDescription.TabIndex = 2
        Me.txtDescription.Z_Val_FieldReference = Nothing
        Me.txtDescription.Z_Val_MaskEdit = ""
        Me.txtDescription.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtDescription.Z_Val_Required = False
        Me.txtDescription.Z_Val_ShowErrorIcon = False
        Me.txtDescription.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtDescription.Z_Val_ValidText = Nothing
        Me.txtDescription.ZColumnName = "description"
        Me.txtDescription.ZControlId = 0
        Me.txtDescription.ZDataType = Nothing
        Me.txtDescription.ZIsKey = False
        Me.txtDescription.ZNotesMiscKey = False
        Me.txtDescription.ZScreenPartId = 0
        Me.txtDescription.ZTableName = Nothing
        '
        'txtDynamicComboId
        '
        Me.txtDynamicComboId.Location = New System.Drawing.Point(480, 136)
        Me.txtDynamicComboId.MaxLength = 14
        Me.txtDynamicComboId.Name = "txtDynamicComboId"
        Me.txtDynamicComboId.Size = New System.Drawing.Size(59, 24)
        Me.txtDynamicComboId.TabIndex = 11
        Me.txtDynamicComboId.Visible = False
        Me.txtDynamicComboId.Z_Val_FieldReference = Nothing
        Me.txtDynamicComboId.Z_Val_MaskEdit = ""
        Me.txtDynamicComboId.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtDynamicComboId.Z_Val_Required = False
        Me.txtDynamicComboId.Z_Val_ShowErrorIcon = False
        Me.txtDynamicComboId.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtDynamicComboId.Z_Val_ValidText = Nothing
        Me.txtDynamicComboId.ZColumnName = "dynamic_combo_id"
        Me.txtDynamicComboId.ZControlId = 0
        Me.txtDynamicComboId.ZDataType = "Number"
        Me.txtDynamicComboId.ZIsKey = True
        Me.txtDynamicComboId.ZNotesMiscKey = False
        Me.txtDynamicComboId.ZScreenPartId = 0
        Me.txtDynamicComboId.ZTableName = Nothing
        '
        'txtDynamicComboOptionId
        '
        Me.txtDynamicComboOptionId.Location = New System.Drawing.Point(536, 136)
        Me.txtDynamicComboOptionId.MaxLength = 14
        Me.txtDynamicComboOptionId.Name = "txtDynamicComboOptionId"
        Me.txtDynamicComboOptionId.Size = New System.Drawing.Size(59, 24)
        Me.txtDynamicComboOptionId.TabIndex = 14
        Me.txtDynamicComboOptionId.Visible = False
        Me.txtDynamicComboOptionId.Z_Val_FieldReference = Nothing
        Me.txtDynamicComboOptionId.Z_Val_MaskEdit = ""
        Me.txtDynamicComboOptionId.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtDynamicComboOptionId.Z_Val_Required = False
        Me.txtDynamicComboOptionId.Z_Val_ShowErrorIcon = False
        Me.txtDynamicComboOptionId.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtDynamicComboOptionId.Z_Val_ValidText = Nothing
        Me.txtDynamicComboOptionId.ZColumnName = "dynamic_combo_option_id"
        Me.txtDynamicComboOptionId.ZControlId = 0
        Me.txtDynamicComboOptionId.ZDataType = "Number"
        Me.txtDynamicComboOptionId.ZIsKey = True
        Me.txtDynamicComboOptionId.ZNotesMiscKey = False
        Me.txtDynamicComboOptionId.ZScreenPartId = 0
        Me.txtDynamicComboOptionId.ZTableName = Nothing
        '
        'txtOption
        '
        Me.txtOption.Enabled = False
        Me.txtOption.Location = New System.Drawing.Point(200, 16)
        Me.txtOption.MaxLength = 50
        Me.txtOption.Name = "txtOption"
        Me.txtOption.Size = New System.Drawing.Size(424, 24)
        Me.txtOption.TabIndex = 16
        Me.txtOption.Z_Val_FieldReference = Nothing
        Me.txtOption.Z_Val_MaskEdit = ""
        Me.txtOption.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtOption.Z_Val_Required = False
        Me.txtOption.Z_Val_ShowErrorIcon = False
        Me.txtOption.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtOption.Z_Val_ValidText = Nothing
        Me.txtOption.ZColumnName = ""
        Me.txtOption.ZControlId = 0
        Me.txtOption.ZDataType = Nothing
        Me.txtOption.ZIsKey = False
        Me.txtOption.ZNotesMiscKey = False
        Me.txtOption.ZScreenPartId = 0
        Me.txtOption.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(88, 16)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel2.TabIndex = 15
        Me.SwLabel2.Text = "Option:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'txtSequeneNo
        '
        Me.txtSequeneNo.Location = New System.Drawing.Point(600, 136)
        Me.txtSequeneNo.MaxLength = 14
        Me.txtSequeneNo.Name = "txtSequeneNo"
        Me.txtSequeneNo.Size = New System.Drawing.Size(59, 24)
        Me.txtSequeneNo.TabIndex = 17
        Me.txtSequeneNo.Visible = False
        Me.txtSequeneNo.Z_Val_FieldReference = Nothing
        Me.txtSequeneNo.Z_Val_MaskEdit = ""
        Me.txtSequeneNo.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtSequeneNo.Z_Val_Required = False
        Me.txtSequeneNo.Z_Val_ShowErrorIcon = False
        Me.txtSequeneNo.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtSequeneNo.Z_Val_ValidText = Nothing
        Me.txtSequeneNo.ZColumnName = "sequence_no"
        Me.txtSequeneNo.ZControlId = 0
        Me.txtSequeneNo.ZDataType = "Number"
        Me.txtSequeneNo.ZIsKey = False
        Me.txtSequeneNo.ZNotesMiscKey = False
        Me.txtSequeneNo.ZScreenPartId = 0
        Me.txtSequeneNo.ZTableName = Nothing
        '
        'DynamicCombosOptionsEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(666, 176)
        Me.Controls.Add(Me.txtSequeneNo)
        Me.Controls.Add(Me.txtOption)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.txtDynamicComboOptionId)
        Me.Controls.Add(Me.txtDynamicComboId)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "DynamicCombosOptionsEdit"
        Me.Text = "Dynamic Option Text"
        Me.ZScreenId = 507
        Me.ZTableName = "dynamic_combos_options"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtDynamicComboId, 0)
        Me.Controls.SetChildIndex(Me.txtDynamicComboOptionId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.txtOption, 0)
        Me.Controls.SetChildIndex(Me.txtSequeneNo, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
