<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GoalsOptionEdit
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
        Me.cmbStatus = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtOptionId = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtDescription = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtOptionTypeId = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 167)
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Location = New System.Drawing.Point(179, 55)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 26)
        Me.cmbStatus.TabIndex = 18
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
        Me.SwLabel3.Location = New System.Drawing.Point(85, 55)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel3.TabIndex = 17
        Me.SwLabel3.Text = "Status:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'txtOptionId
        '
        Me.txtOptionId.Location = New System.Drawing.Point(477, 135)
        Me.txtOptionId.MaxLength = 14
        Me.txtOptionId.Name = "txtOptionId"
        Me.txtOptionId.Size = New System.Drawing.Size(59, 24)
        Me.txtOptionId.TabIndex = 16
        Me.txtOptionId.Visible = False
        Me.txtOptionId.Z_Val_FieldReference = Nothing
        Me.txtOptionId.Z_Val_MaskEdit = ""
        Me.txtOptionId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoMask
        Me.txtOptionId.Z_Val_Required = False
        Me.txtOptionId.Z_Val_ShowErrorIcon = False
        Me.txtOptionId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.FullValidation
        Me.txtOptionId.Z_Val_ValidText = Nothing
        Me.txtOptionId.ZColumnName = "option_id"
        Me.txtOptionId.ZControlId = 0
        Me.txtOptionId.ZDataType = "Number"
        Me.txtOptionId.ZIsKey = True
        Me.txtOptionId.ZNotesMiscKey = False
        Me.txtOptionId.ZScreenPartId = 0
        Me.txtOptionId.ZTableName = Nothing
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(179, 23)
        Me.txtDescription.MaxLength = 50
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(424, 24)
        Me.txtDescription.TabIndex = 15
        Me.txtDescription.Z_Val_FieldReference = Nothing
        Me.txtDescription.Z_Val_MaskEdit = ""
        Me.txtDescription.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoMask
        Me.txtDescription.Z_Val_Required = False
        Me.txtDescription.Z_Val_ShowErrorIcon = False
        Me.txtDescription.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.FullValidation
        Me.txtDescription.Z_Val_ValidText = Nothing
        Me.txtDescription.ZColumnName = "description"
        Me.txtDescription.ZControlId = 0
        Me.txtDescription.ZDataType = Nothing
        Me.txtDescription.ZIsKey = False
        Me.txtDescription.ZNotesMiscKey = False
        Me.txtDescription.ZScreenPartId = 0
        Me.txtDescription.ZTableName = Nothing
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(85, 23)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 14
        Me.SwLabel1.Text = "Description:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'txtOptionTypeId
        '
        Me.txtOptionTypeId.Location = New System.Drawing.Point(544, 136)
        Me.txtOptionTypeId.MaxLength = 14
        Me.txtOptionTypeId.Name = "txtOptionTypeId"
        Me.txtOptionTypeId.Size = New System.Drawing.Size(59, 24)
        Me.txtOptionTypeId.TabIndex = 19
        Me.txtOptionTypeId.Visible = False
        Me.txtOptionTypeId.Z_Val_FieldReference = Nothing
        Me.txtOptionTypeId.Z_Val_MaskEdit = ""
        Me.txtOptionTypeId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoMask
        Me.txtOptionTypeId.Z_Val_Required = False
        Me.txtOptionTypeId.Z_Val_ShowErrorIcon = False
        Me.txtOptionTypeId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.FullValidation
        Me.txtOptionTypeId.Z_Val_ValidText = Nothing
        Me.txtOptionTypeId.ZColumnName = "option_type_id"
        Me.txtOptionTypeId.ZControlId = 0
        Me.txtOptionTypeId.ZDataType = "Number"
        Me.txtOptionTypeId.ZIsKey = False
        Me.txtOptionTypeId.ZNotesMiscKey = False
        Me.txtOptionTypeId.ZScreenPartId = 0
        Me.txtOptionTypeId.ZTableName = Nothing
        '
        'GoalsOptionEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(607, 167)
        Me.Controls.Add(Me.txtOptionTypeId)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.txtOptionId)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "GoalsOptionEdit"
        Me.Text = "GoalsOptionEdit"
        Me.ZTableName = "goal_options"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.txtOptionId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.txtOptionTypeId, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbStatus As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtOptionId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtDescription As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtOptionTypeId As Melralin.Solutions.swWindowControls.swTextBox
End Class
