<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScreensEdit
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
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtName = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtWfItemId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtLanguageId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtTranslation = New Melralin.Solutions.swWindowControls.swTextBox
        Me.lblTranslation = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtScreenId = New Melralin.Solutions.swWindowControls.swTextBox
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
        Me.SwLabel1.Location = New System.Drawing.Point(90, 56)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 1
        Me.SwLabel1.Text = "Name:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(202, 56)
        Me.txtName.MaxLength = 50
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(424, 24)
        Me.txtName.TabIndex = 2
        Me.txtName.Z_Val_FieldReference = Nothing
        Me.txtName.Z_Val_MaskEdit = ""
        Me.txtName.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.AlphaNumeric
        Me.txtName.Z_Val_Required = False
        Me.txtName.Z_Val_ShowErrorIcon = False
        Me.txtName.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtName.Z_Val_ValidText = Nothing
        Me.txtName.ZColumnName = "name"
        Me.txtName.ZControlId = 0
        Me.txtName.ZDataType = Nothing
        Me.txtName.ZIsKey = False
        Me.txtName.ZNotesMiscKey = False
        Me.txtName.ZScreenPartId = 0
        Me.txtName.ZTableName = Nothing
        '
        'txtWfItemId
        '
        Me.txtWfItemId.Location = New System.Drawing.Point(480, 136)
        Me.txtWfItemId.MaxLength = 14
        Me.txtWfItemId.Name = "txtWfItemId"
        Me.txtWfItemId.Size = New System.Drawing.Size(59, 24)
        Me.txtWfItemId.TabIndex = 11
        Me.txtWfItemId.Visible = False
        Me.txtWfItemId.Z_Val_FieldReference = Nothing
        Me.txtWfItemId.Z_Val_MaskEdit = ""
        Me.txtWfItemId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.AlphaNumeric
        Me.txtWfItemId.Z_Val_Required = False
        Me.txtWfItemId.Z_Val_ShowErrorIcon = False
        Me.txtWfItemId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtWfItemId.Z_Val_ValidText = Nothing
        Me.txtWfItemId.ZColumnName = "wf_item_id"
        Me.txtWfItemId.ZControlId = 0
        Me.txtWfItemId.ZDataType = "Number"
        Me.txtWfItemId.ZIsKey = True
        Me.txtWfItemId.ZNotesMiscKey = False
        Me.txtWfItemId.ZScreenPartId = 0
        Me.txtWfItemId.ZTableName = Nothing
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel3.ForeColor = System.Drawing.Color.Red
        Me.SwLabel3.Location = New System.Drawing.Point(90, 0)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(564, 56)
        Me.SwLabel3.TabIndex = 61
        Me.SwLabel3.Text = "Warning: You are changing workflow screen names."
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'txtLanguageId
        '
        Me.txtLanguageId.Location = New System.Drawing.Point(567, 136)
        Me.txtLanguageId.MaxLength = 14
        Me.txtLanguageId.Name = "txtLanguageId"
        Me.txtLanguageId.Size = New System.Drawing.Size(59, 24)
        Me.txtLanguageId.TabIndex = 62
        Me.txtLanguageId.Visible = False
        Me.txtLanguageId.Z_Val_FieldReference = Nothing
        Me.txtLanguageId.Z_Val_MaskEdit = ""
        Me.txtLanguageId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.AlphaNumeric
        Me.txtLanguageId.Z_Val_Required = False
        Me.txtLanguageId.Z_Val_ShowErrorIcon = False
        Me.txtLanguageId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtLanguageId.Z_Val_ValidText = Nothing
        Me.txtLanguageId.ZColumnName = "language_id"
        Me.txtLanguageId.ZControlId = 0
        Me.txtLanguageId.ZDataType = "Number"
        Me.txtLanguageId.ZIsKey = True
        Me.txtLanguageId.ZNotesMiscKey = False
        Me.txtLanguageId.ZScreenPartId = 0
        Me.txtLanguageId.ZTableName = Nothing
        '
        'txtTranslation
        '
        Me.txtTranslation.Location = New System.Drawing.Point(202, 88)
        Me.txtTranslation.MaxLength = 50
        Me.txtTranslation.Name = "txtTranslation"
        Me.txtTranslation.Size = New System.Drawing.Size(424, 24)
        Me.txtTranslation.TabIndex = 64
        Me.txtTranslation.Visible = False
        Me.txtTranslation.Z_Val_FieldReference = Nothing
        Me.txtTranslation.Z_Val_MaskEdit = ""
        Me.txtTranslation.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.AlphaNumeric
        Me.txtTranslation.Z_Val_Required = False
        Me.txtTranslation.Z_Val_ShowErrorIcon = False
        Me.txtTranslation.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtTranslation.Z_Val_ValidText = Nothing
        Me.txtTranslation.ZColumnName = ""
        Me.txtTranslation.ZControlId = 0
        Me.txtTranslation.ZDataType = Nothing
        Me.txtTranslation.ZIsKey = False
        Me.txtTranslation.ZNotesMiscKey = False
        Me.txtTranslation.ZScreenPartId = 0
        Me.txtTranslation.ZTableName = Nothing
        '
        'lblTranslation
        '
        Me.lblTranslation.BackColor = System.Drawing.Color.Transparent
        Me.lblTranslation.Location = New System.Drawing.Point(90, 88)
        Me.lblTranslation.Name = "lblTranslation"
        Me.lblTranslation.Size = New System.Drawing.Size(100, 23)
        Me.lblTranslation.TabIndex = 63
        Me.lblTranslation.Text = "Translation:"
        Me.lblTranslation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTranslation.Visible = False
        Me.lblTranslation.ZControlId = 0
        '
        'txtScreenId
        '
        Me.txtScreenId.Location = New System.Drawing.Point(398, 136)
        Me.txtScreenId.MaxLength = 14
        Me.txtScreenId.Name = "txtScreenId"
        Me.txtScreenId.Size = New System.Drawing.Size(59, 24)
        Me.txtScreenId.TabIndex = 65
        Me.txtScreenId.Visible = False
        Me.txtScreenId.Z_Val_FieldReference = Nothing
        Me.txtScreenId.Z_Val_MaskEdit = ""
        Me.txtScreenId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.AlphaNumeric
        Me.txtScreenId.Z_Val_Required = False
        Me.txtScreenId.Z_Val_ShowErrorIcon = False
        Me.txtScreenId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtScreenId.Z_Val_ValidText = Nothing
        Me.txtScreenId.ZColumnName = "screen_id"
        Me.txtScreenId.ZControlId = 0
        Me.txtScreenId.ZDataType = "Number"
        Me.txtScreenId.ZIsKey = True
        Me.txtScreenId.ZNotesMiscKey = False
        Me.txtScreenId.ZScreenPartId = 0
        Me.txtScreenId.ZTableName = Nothing
        '
        'ScreensEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(666, 176)
        Me.Controls.Add(Me.txtScreenId)
        Me.Controls.Add(Me.txtTranslation)
        Me.Controls.Add(Me.lblTranslation)
        Me.Controls.Add(Me.txtLanguageId)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.txtWfItemId)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "ScreensEdit"
        Me.Text = "Screen Edit"
        Me.ZScreenId = 507
        Me.ZTableName = "workflow_items"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtName, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtWfItemId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.txtLanguageId, 0)
        Me.Controls.SetChildIndex(Me.lblTranslation, 0)
        Me.Controls.SetChildIndex(Me.txtTranslation, 0)
        Me.Controls.SetChildIndex(Me.txtScreenId, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtName As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtWfItemId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtLanguageId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtTranslation As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents lblTranslation As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtScreenId As Melralin.Solutions.swWindowControls.swTextBox
End Class
