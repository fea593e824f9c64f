<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SourceEdit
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
		Me.txtDescription = New Melralin.Solutions.swWindowControls.swTextBox()
		Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel()
		Me.cmbStatus = New Melralin.Solutions.swWindowControls.swComboBox()
		Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel()
		Me.txtSourceId = New Melralin.Solutions.swWindowControls.swTextBox()
		Me.pnlStandard.SuspendLayout()
		CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'pnlStandard
		'
		Me.pnlStandard.Size = New System.Drawing.Size(80, 179)
		'
		'txtDescription
		'
		Me.txtDescription.EnableSpellChecking = False
		Me.txtDescription.Location = New System.Drawing.Point(198, 29)
		Me.txtDescription.MaxLength = 60
		Me.txtDescription.Name = "txtDescription"
		Me.txtDescription.Size = New System.Drawing.Size(298, 24)
		Me.txtDescription.TabIndex = 7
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
		'SwLabel1
		'
		Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel1.Location = New System.Drawing.Point(86, 29)
		Me.SwLabel1.Name = "SwLabel1"
		Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
		Me.SwLabel1.TabIndex = 6
		Me.SwLabel1.Text = "Description:"
		Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel1.ZControlId = 0
		'
		'cmbStatus
		'
		Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbStatus.Location = New System.Drawing.Point(198, 74)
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
		Me.SwLabel3.Location = New System.Drawing.Point(86, 74)
		Me.SwLabel3.Name = "SwLabel3"
		Me.SwLabel3.Size = New System.Drawing.Size(100, 23)
		Me.SwLabel3.TabIndex = 17
		Me.SwLabel3.Text = "Status:"
		Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel3.ZControlId = 0
		'
		'txtSourceId
		'
		Me.txtSourceId.EnableSpellChecking = False
		Me.txtSourceId.Location = New System.Drawing.Point(198, 121)
		Me.txtSourceId.MaxLength = 60
		Me.txtSourceId.Name = "txtSourceId"
		Me.txtSourceId.Size = New System.Drawing.Size(126, 24)
		Me.txtSourceId.TabIndex = 19
		Me.txtSourceId.Visible = False
		Me.txtSourceId.Z_Val_FieldReference = Nothing
		Me.txtSourceId.Z_Val_MaskEdit = ""
		Me.txtSourceId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
		Me.txtSourceId.Z_Val_Required = False
		Me.txtSourceId.Z_Val_ShowErrorIcon = False
		Me.txtSourceId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
		Me.txtSourceId.Z_Val_ValidText = Nothing
		Me.txtSourceId.ZColumnName = "source_id"
		Me.txtSourceId.ZControlId = 0
		Me.txtSourceId.ZDataType = Nothing
		Me.txtSourceId.ZIsKey = True
		Me.txtSourceId.ZNotesMiscKey = False
		Me.txtSourceId.ZScreenPartId = 0
		Me.txtSourceId.ZTableName = Nothing
		'
		'SourceEdit
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(9!, 18!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(512, 179)
		Me.Controls.Add(Me.txtSourceId)
		Me.Controls.Add(Me.cmbStatus)
		Me.Controls.Add(Me.SwLabel3)
		Me.Controls.Add(Me.txtDescription)
		Me.Controls.Add(Me.SwLabel1)
		Me.Name = "SourceEdit"
		Me.Text = "SourceEdit"
		Me.ZTableName = "referral_source"
		Me.Controls.SetChildIndex(Me.pnlStandard, 0)
		Me.Controls.SetChildIndex(Me.SwLabel1, 0)
		Me.Controls.SetChildIndex(Me.txtDescription, 0)
		Me.Controls.SetChildIndex(Me.SwLabel3, 0)
		Me.Controls.SetChildIndex(Me.cmbStatus, 0)
		Me.Controls.SetChildIndex(Me.txtSourceId, 0)
		Me.pnlStandard.ResumeLayout(False)
		CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

End Sub
    Friend WithEvents txtDescription As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbStatus As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel3 As Global.Melralin.Solutions.swWindowControls.swLabel
	Friend WithEvents txtSourceId As Melralin.Solutions.swWindowControls.swTextBox
End Class
