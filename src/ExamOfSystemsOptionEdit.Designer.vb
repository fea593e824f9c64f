<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExamOfSystemsOptionEdit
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
        Me.txtreviewofsystemsid = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtPrintDescription = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel8 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbStatus = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtDescription = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtOptionId = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtSequenceNo = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 202)
        '
        'txtreviewofsystemsid
        '
        Me.txtreviewofsystemsid.Location = New System.Drawing.Point(437, 168)
        Me.txtreviewofsystemsid.MaxLength = 14
        Me.txtreviewofsystemsid.Name = "txtreviewofsystemsid"
        Me.txtreviewofsystemsid.Size = New System.Drawing.Size(59, 24)
        Me.txtreviewofsystemsid.TabIndex = 242
        Me.txtreviewofsystemsid.Visible = False
        Me.txtreviewofsystemsid.Z_Val_FieldReference = Nothing
        Me.txtreviewofsystemsid.Z_Val_MaskEdit = ""
        Me.txtreviewofsystemsid.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtreviewofsystemsid.Z_Val_Required = False
        Me.txtreviewofsystemsid.Z_Val_ShowErrorIcon = False
        Me.txtreviewofsystemsid.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtreviewofsystemsid.Z_Val_ValidText = Nothing
        Me.txtreviewofsystemsid.ZColumnName = "exam_of_systems_id"
        Me.txtreviewofsystemsid.ZControlId = 0
        Me.txtreviewofsystemsid.ZDataType = "Number"
        Me.txtreviewofsystemsid.ZIsKey = True
        Me.txtreviewofsystemsid.ZNotesMiscKey = False
        Me.txtreviewofsystemsid.ZScreenPartId = 0
        Me.txtreviewofsystemsid.ZTableName = Nothing
        '
        'txtPrintDescription
        '
        Me.txtPrintDescription.Location = New System.Drawing.Point(198, 50)
        Me.txtPrintDescription.MaxLength = 5000
        Me.txtPrintDescription.Multiline = True
        Me.txtPrintDescription.Name = "txtPrintDescription"
        Me.txtPrintDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPrintDescription.Size = New System.Drawing.Size(424, 110)
        Me.txtPrintDescription.TabIndex = 239
        Me.txtPrintDescription.Z_Val_FieldReference = Nothing
        Me.txtPrintDescription.Z_Val_MaskEdit = ""
        Me.txtPrintDescription.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPrintDescription.Z_Val_Required = False
        Me.txtPrintDescription.Z_Val_ShowErrorIcon = False
        Me.txtPrintDescription.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtPrintDescription.Z_Val_ValidText = Nothing
        Me.txtPrintDescription.ZColumnName = "print_description"
        Me.txtPrintDescription.ZControlId = 0
        Me.txtPrintDescription.ZDataType = Nothing
        Me.txtPrintDescription.ZIsKey = False
        Me.txtPrintDescription.ZNotesMiscKey = False
        Me.txtPrintDescription.ZScreenPartId = 0
        Me.txtPrintDescription.ZTableName = Nothing
        '
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Location = New System.Drawing.Point(86, 52)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(100, 46)
        Me.SwLabel8.TabIndex = 238
        Me.SwLabel8.Text = "Print Description:"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel8.ZControlId = 0
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Location = New System.Drawing.Point(198, 166)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 26)
        Me.cmbStatus.TabIndex = 241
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
        Me.SwLabel3.Location = New System.Drawing.Point(86, 166)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel3.TabIndex = 240
        Me.SwLabel3.Text = "Status:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(198, 19)
        Me.txtDescription.MaxLength = 60
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(424, 24)
        Me.txtDescription.TabIndex = 237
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
        Me.SwLabel1.Location = New System.Drawing.Point(86, 19)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 236
        Me.SwLabel1.Text = "Description:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'txtOptionId
        '
        Me.txtOptionId.Location = New System.Drawing.Point(502, 168)
        Me.txtOptionId.MaxLength = 14
        Me.txtOptionId.Name = "txtOptionId"
        Me.txtOptionId.Size = New System.Drawing.Size(59, 24)
        Me.txtOptionId.TabIndex = 243
        Me.txtOptionId.Visible = False
        Me.txtOptionId.Z_Val_FieldReference = Nothing
        Me.txtOptionId.Z_Val_MaskEdit = ""
        Me.txtOptionId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtOptionId.Z_Val_Required = False
        Me.txtOptionId.Z_Val_ShowErrorIcon = False
        Me.txtOptionId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtOptionId.Z_Val_ValidText = Nothing
        Me.txtOptionId.ZColumnName = "option_id"
        Me.txtOptionId.ZControlId = 0
        Me.txtOptionId.ZDataType = "Number"
        Me.txtOptionId.ZIsKey = True
        Me.txtOptionId.ZNotesMiscKey = False
        Me.txtOptionId.ZScreenPartId = 0
        Me.txtOptionId.ZTableName = Nothing
        '
        'txtSequenceNo
        '
        Me.txtSequenceNo.Location = New System.Drawing.Point(567, 168)
        Me.txtSequenceNo.MaxLength = 14
        Me.txtSequenceNo.Name = "txtSequenceNo"
        Me.txtSequenceNo.Size = New System.Drawing.Size(59, 24)
        Me.txtSequenceNo.TabIndex = 244
        Me.txtSequenceNo.Visible = False
        Me.txtSequenceNo.Z_Val_FieldReference = Nothing
        Me.txtSequenceNo.Z_Val_MaskEdit = ""
        Me.txtSequenceNo.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtSequenceNo.Z_Val_Required = False
        Me.txtSequenceNo.Z_Val_ShowErrorIcon = False
        Me.txtSequenceNo.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtSequenceNo.Z_Val_ValidText = Nothing
        Me.txtSequenceNo.ZColumnName = "sequence_no"
        Me.txtSequenceNo.ZControlId = 0
        Me.txtSequenceNo.ZDataType = "Number"
        Me.txtSequenceNo.ZIsKey = False
        Me.txtSequenceNo.ZNotesMiscKey = False
        Me.txtSequenceNo.ZScreenPartId = 0
        Me.txtSequenceNo.ZTableName = Nothing
        '
        'ExamOfSystemsOptionEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(636, 202)
        Me.Controls.Add(Me.txtSequenceNo)
        Me.Controls.Add(Me.txtOptionId)
        Me.Controls.Add(Me.txtreviewofsystemsid)
        Me.Controls.Add(Me.txtPrintDescription)
        Me.Controls.Add(Me.SwLabel8)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "ExamOfSystemsOptionEdit"
        Me.Text = "Examination Of Systems Option Edit"
        Me.ZTableName = "exam_of_systems_options"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.SwLabel8, 0)
        Me.Controls.SetChildIndex(Me.txtPrintDescription, 0)
        Me.Controls.SetChildIndex(Me.txtreviewofsystemsid, 0)
        Me.Controls.SetChildIndex(Me.txtOptionId, 0)
        Me.Controls.SetChildIndex(Me.txtSequenceNo, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtreviewofsystemsid As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtPrintDescription As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel8 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbStatus As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtDescription As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtOptionId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtSequenceNo As Melralin.Solutions.swWindowControls.swTextBox

End Class
