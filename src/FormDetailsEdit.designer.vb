<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDetailsEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDetailsEdit))
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtDescription = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtFormId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen1 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.txtFilePath = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.rbOneTime = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbRecurring = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.txtGroupId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtSeqNo = New Melralin.Solutions.swWindowControls.swTextBox
        Me.cbDisplayOnSummary = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.txtSignaturePosX = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox2 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel7 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel8 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbImageTypeId = New Melralin.Solutions.swWindowControls.swComboBox
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 300)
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
        Me.txtDescription.Location = New System.Drawing.Point(230, 23)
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
        'txtFormId
        '
        Me.txtFormId.Location = New System.Drawing.Point(598, 268)
        Me.txtFormId.MaxLength = 14
        Me.txtFormId.Name = "txtFormId"
        Me.txtFormId.Size = New System.Drawing.Size(59, 24)
        Me.txtFormId.TabIndex = 11
        Me.txtFormId.Visible = False
        Me.txtFormId.Z_Val_FieldReference = Nothing
        Me.txtFormId.Z_Val_MaskEdit = ""
        Me.txtFormId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtFormId.Z_Val_Required = False
        Me.txtFormId.Z_Val_ShowErrorIcon = False
        Me.txtFormId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtFormId.Z_Val_ValidText = Nothing
        Me.txtFormId.ZColumnName = "form_id"
        Me.txtFormId.ZControlId = 0
        Me.txtFormId.ZDataType = "Number"
        Me.txtFormId.ZIsKey = True
        Me.txtFormId.ZNotesMiscKey = False
        Me.txtFormId.ZScreenPartId = 0
        Me.txtFormId.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(88, 248)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel4.TabIndex = 12
        Me.SwLabel4.Text = "Show Form:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'SwFileOpen1
        '
        Me.SwFileOpen1.Image = CType(resources.GetObject("SwFileOpen1.Image"), System.Drawing.Image)
        Me.SwFileOpen1.Location = New System.Drawing.Point(655, 55)
        Me.SwFileOpen1.MyFieldToUpdate = Me.txtFilePath
        Me.SwFileOpen1.Name = "SwFileOpen1"
        Me.SwFileOpen1.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen1.TabIndex = 17
        Me.SwFileOpen1.ZFolderOnly = False
        '
        'txtFilePath
        '
        Me.txtFilePath.Location = New System.Drawing.Point(230, 55)
        Me.txtFilePath.MaxLength = 60
        Me.txtFilePath.Name = "txtFilePath"
        Me.txtFilePath.Size = New System.Drawing.Size(424, 24)
        Me.txtFilePath.TabIndex = 16
        Me.txtFilePath.Z_Val_FieldReference = Nothing
        Me.txtFilePath.Z_Val_MaskEdit = ""
        Me.txtFilePath.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtFilePath.Z_Val_Required = False
        Me.txtFilePath.Z_Val_ShowErrorIcon = False
        Me.txtFilePath.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtFilePath.Z_Val_ValidText = Nothing
        Me.txtFilePath.ZColumnName = "file_path"
        Me.txtFilePath.ZControlId = 0
        Me.txtFilePath.ZDataType = Nothing
        Me.txtFilePath.ZIsKey = False
        Me.txtFilePath.ZNotesMiscKey = False
        Me.txtFilePath.ZScreenPartId = 0
        Me.txtFilePath.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(88, 56)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel2.TabIndex = 15
        Me.SwLabel2.Text = "Form File:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'rbOneTime
        '
        Me.rbOneTime.BackColor = System.Drawing.Color.Transparent
        Me.rbOneTime.Location = New System.Drawing.Point(230, 246)
        Me.rbOneTime.Name = "rbOneTime"
        Me.rbOneTime.Size = New System.Drawing.Size(104, 24)
        Me.rbOneTime.TabIndex = 18
        Me.rbOneTime.Text = "One Time"
        Me.rbOneTime.UseVisualStyleBackColor = False
        Me.rbOneTime.ZCheckedColor = 0
        Me.rbOneTime.ZColumnName = "duration"
        Me.rbOneTime.ZControlId = 0
        Me.rbOneTime.ZDatabaseValue = Nothing
        Me.rbOneTime.ZFamily = 1
        Me.rbOneTime.ZIsKey = False
        Me.rbOneTime.ZSaveValue = Nothing
        Me.rbOneTime.ZTableName = Nothing
        '
        'rbRecurring
        '
        Me.rbRecurring.BackColor = System.Drawing.Color.Transparent
        Me.rbRecurring.Location = New System.Drawing.Point(350, 246)
        Me.rbRecurring.Name = "rbRecurring"
        Me.rbRecurring.Size = New System.Drawing.Size(112, 24)
        Me.rbRecurring.TabIndex = 19
        Me.rbRecurring.Text = "Recurring"
        Me.rbRecurring.UseVisualStyleBackColor = False
        Me.rbRecurring.ZCheckedColor = 0
        Me.rbRecurring.ZColumnName = "duration"
        Me.rbRecurring.ZControlId = 0
        Me.rbRecurring.ZDatabaseValue = Nothing
        Me.rbRecurring.ZFamily = 0
        Me.rbRecurring.ZIsKey = False
        Me.rbRecurring.ZSaveValue = Nothing
        Me.rbRecurring.ZTableName = Nothing
        '
        'txtGroupId
        '
        Me.txtGroupId.Location = New System.Drawing.Point(521, 268)
        Me.txtGroupId.MaxLength = 14
        Me.txtGroupId.Name = "txtGroupId"
        Me.txtGroupId.Size = New System.Drawing.Size(59, 24)
        Me.txtGroupId.TabIndex = 20
        Me.txtGroupId.Visible = False
        Me.txtGroupId.Z_Val_FieldReference = Nothing
        Me.txtGroupId.Z_Val_MaskEdit = ""
        Me.txtGroupId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtGroupId.Z_Val_Required = False
        Me.txtGroupId.Z_Val_ShowErrorIcon = False
        Me.txtGroupId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtGroupId.Z_Val_ValidText = Nothing
        Me.txtGroupId.ZColumnName = "form_group_id"
        Me.txtGroupId.ZControlId = 0
        Me.txtGroupId.ZDataType = "Number"
        Me.txtGroupId.ZIsKey = True
        Me.txtGroupId.ZNotesMiscKey = False
        Me.txtGroupId.ZScreenPartId = 0
        Me.txtGroupId.ZTableName = Nothing
        '
        'txtSeqNo
        '
        Me.txtSeqNo.Location = New System.Drawing.Point(447, 268)
        Me.txtSeqNo.MaxLength = 60
        Me.txtSeqNo.Name = "txtSeqNo"
        Me.txtSeqNo.Size = New System.Drawing.Size(56, 24)
        Me.txtSeqNo.TabIndex = 21
        Me.txtSeqNo.Visible = False
        Me.txtSeqNo.Z_Val_FieldReference = Nothing
        Me.txtSeqNo.Z_Val_MaskEdit = ""
        Me.txtSeqNo.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtSeqNo.Z_Val_Required = False
        Me.txtSeqNo.Z_Val_ShowErrorIcon = False
        Me.txtSeqNo.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtSeqNo.Z_Val_ValidText = Nothing
        Me.txtSeqNo.ZColumnName = "sequence_no"
        Me.txtSeqNo.ZControlId = 0
        Me.txtSeqNo.ZDataType = "Number"
        Me.txtSeqNo.ZIsKey = False
        Me.txtSeqNo.ZNotesMiscKey = False
        Me.txtSeqNo.ZScreenPartId = 0
        Me.txtSeqNo.ZTableName = Nothing
        '
        'cbDisplayOnSummary
        '
        Me.cbDisplayOnSummary.BackColor = System.Drawing.Color.Transparent
        Me.cbDisplayOnSummary.Location = New System.Drawing.Point(230, 276)
        Me.cbDisplayOnSummary.Name = "cbDisplayOnSummary"
        Me.cbDisplayOnSummary.Size = New System.Drawing.Size(304, 24)
        Me.cbDisplayOnSummary.TabIndex = 140
        Me.cbDisplayOnSummary.Text = "Display image on Patient Travel Card"
        Me.cbDisplayOnSummary.UseVisualStyleBackColor = False
        Me.cbDisplayOnSummary.ZCheckedColor = 0
        Me.cbDisplayOnSummary.ZColumnName = "display_on_summary"
        Me.cbDisplayOnSummary.ZControlId = 0
        Me.cbDisplayOnSummary.ZDatabaseValue = Nothing
        Me.cbDisplayOnSummary.ZIsKey = False
        Me.cbDisplayOnSummary.ZSaveValue = "Y"
        Me.cbDisplayOnSummary.ZTableName = Nothing
        '
        'txtSignaturePosX
        '
        Me.txtSignaturePosX.BackColor = System.Drawing.SystemColors.Window
        Me.txtSignaturePosX.Location = New System.Drawing.Point(257, 219)
        Me.txtSignaturePosX.Name = "txtSignaturePosX"
        Me.txtSignaturePosX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSignaturePosX.Size = New System.Drawing.Size(83, 24)
        Me.txtSignaturePosX.TabIndex = 141
        Me.txtSignaturePosX.Z_Val_FieldReference = Nothing
        Me.txtSignaturePosX.Z_Val_MaskEdit = ""
        Me.txtSignaturePosX.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtSignaturePosX.Z_Val_Required = False
        Me.txtSignaturePosX.Z_Val_ShowErrorIcon = False
        Me.txtSignaturePosX.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtSignaturePosX.Z_Val_ValidText = Nothing
        Me.txtSignaturePosX.ZColumnName = "signature_pos_x"
        Me.txtSignaturePosX.ZControlId = 0
        Me.txtSignaturePosX.ZDataType = "Number"
        Me.txtSignaturePosX.ZIsKey = False
        Me.txtSignaturePosX.ZNotesMiscKey = False
        Me.txtSignaturePosX.ZScreenPartId = 0
        Me.txtSignaturePosX.ZTableName = Nothing
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(88, 220)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel3.TabIndex = 142
        Me.SwLabel3.Text = "Signature Position:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'SwTextBox1
        '
        Me.SwTextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.SwTextBox1.Location = New System.Drawing.Point(382, 219)
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox1.Size = New System.Drawing.Size(83, 24)
        Me.SwTextBox1.TabIndex = 143
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "signature_pos_y"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = "Number"
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 0
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Location = New System.Drawing.Point(227, 220)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(29, 23)
        Me.SwLabel5.TabIndex = 144
        Me.SwLabel5.Text = "X:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(352, 220)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(29, 23)
        Me.SwLabel6.TabIndex = 145
        Me.SwLabel6.Text = "Y:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'SwTextBox2
        '
        Me.SwTextBox2.Location = New System.Drawing.Point(230, 87)
        Me.SwTextBox2.MaxLength = 200
        Me.SwTextBox2.Multiline = True
        Me.SwTextBox2.Name = "SwTextBox2"
        Me.SwTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox2.Size = New System.Drawing.Size(424, 93)
        Me.SwTextBox2.TabIndex = 147
        Me.SwTextBox2.Z_Val_FieldReference = Nothing
        Me.SwTextBox2.Z_Val_MaskEdit = ""
        Me.SwTextBox2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox2.Z_Val_Required = False
        Me.SwTextBox2.Z_Val_ShowErrorIcon = False
        Me.SwTextBox2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox2.Z_Val_ValidText = Nothing
        Me.SwTextBox2.ZColumnName = "instructions"
        Me.SwTextBox2.ZControlId = 0
        Me.SwTextBox2.ZDataType = Nothing
        Me.SwTextBox2.ZIsKey = False
        Me.SwTextBox2.ZNotesMiscKey = False
        Me.SwTextBox2.ZScreenPartId = 0
        Me.SwTextBox2.ZTableName = Nothing
        '
        'SwLabel7
        '
        Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel7.Location = New System.Drawing.Point(88, 88)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel7.TabIndex = 146
        Me.SwLabel7.Text = "Instruction:"
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel7.ZControlId = 0
        '
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Location = New System.Drawing.Point(88, 189)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel8.TabIndex = 149
        Me.SwLabel8.Text = "Type: "
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel8.ZControlId = 0
        '
        'cmbImageTypeId
        '
        Me.cmbImageTypeId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbImageTypeId.Location = New System.Drawing.Point(230, 186)
        Me.cmbImageTypeId.Name = "cmbImageTypeId"
        Me.cmbImageTypeId.Size = New System.Drawing.Size(424, 26)
        Me.cmbImageTypeId.TabIndex = 148
        Me.cmbImageTypeId.ZColumnName = "image_type_id"
        Me.cmbImageTypeId.ZComboBoxId = 16
        Me.cmbImageTypeId.ZControlId = 0
        Me.cmbImageTypeId.ZDataType = ""
        Me.cmbImageTypeId.ZIsKey = False
        Me.cmbImageTypeId.ZTableName = ""
        '
        'FormDetailsEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(693, 300)
        Me.Controls.Add(Me.SwLabel8)
        Me.Controls.Add(Me.cmbImageTypeId)
        Me.Controls.Add(Me.SwTextBox2)
        Me.Controls.Add(Me.SwLabel7)
        Me.Controls.Add(Me.SwLabel6)
        Me.Controls.Add(Me.SwLabel5)
        Me.Controls.Add(Me.SwTextBox1)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.txtSignaturePosX)
        Me.Controls.Add(Me.cbDisplayOnSummary)
        Me.Controls.Add(Me.txtSeqNo)
        Me.Controls.Add(Me.txtGroupId)
        Me.Controls.Add(Me.rbOneTime)
        Me.Controls.Add(Me.rbRecurring)
        Me.Controls.Add(Me.SwLabel4)
        Me.Controls.Add(Me.SwFileOpen1)
        Me.Controls.Add(Me.txtFilePath)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.txtFormId)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "FormDetailsEdit"
        Me.Text = "Form Details Edit"
        Me.ZScreenId = 507
        Me.ZTableName = "form_groups_details"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtFormId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.txtFilePath, 0)
        Me.Controls.SetChildIndex(Me.SwFileOpen1, 0)
        Me.Controls.SetChildIndex(Me.SwLabel4, 0)
        Me.Controls.SetChildIndex(Me.rbRecurring, 0)
        Me.Controls.SetChildIndex(Me.rbOneTime, 0)
        Me.Controls.SetChildIndex(Me.txtGroupId, 0)
        Me.Controls.SetChildIndex(Me.txtSeqNo, 0)
        Me.Controls.SetChildIndex(Me.cbDisplayOnSummary, 0)
        Me.Controls.SetChildIndex(Me.txtSignaturePosX, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox1, 0)
        Me.Controls.SetChildIndex(Me.SwLabel5, 0)
        Me.Controls.SetChildIndex(Me.SwLabel6, 0)
        Me.Controls.SetChildIndex(Me.SwLabel7, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox2, 0)
        Me.Controls.SetChildIndex(Me.cmbImageTypeId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel8, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtDescription As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtFormId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwFileOpen1 As Melralin.Solutions.swWindowControls.swFileOpen
    Friend WithEvents txtFilePath As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents rbOneTime As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbRecurring As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents txtGroupId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtSeqNo As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents cbDisplayOnSummary As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents txtSignaturePosX As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox1 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel5 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel6 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox2 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel7 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel8 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbImageTypeId As Melralin.Solutions.swWindowControls.swComboBox
End Class
