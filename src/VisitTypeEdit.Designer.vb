<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VisitTypeEdit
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtDescription = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtVisitTypeId = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbWorkflows = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbStatus = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.rbExam = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.rbSoap = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwCheckBox1 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cmbVisitStage = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.cmbButtonColor = New Melralin.Solutions.swColorPicker.ColorPicker()
        Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtVisitTypeColor = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwTextBox1 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox2 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox3 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.txtSeqNo = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwCheckBox4 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox5 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox6 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 294)
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(88, 16)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 0
        Me.SwLabel1.Text = "Description:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'txtDescription
        '
        Me.txtDescription.EnableSpellChecking = False
        Me.txtDescription.Location = New System.Drawing.Point(200, 16)
        Me.txtDescription.MaxLength = 60
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(352, 24)
        Me.txtDescription.TabIndex = 1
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
        'txtVisitTypeId
        '
        Me.txtVisitTypeId.EnableSpellChecking = False
        Me.txtVisitTypeId.Location = New System.Drawing.Point(151, 229)
        Me.txtVisitTypeId.MaxLength = 14
        Me.txtVisitTypeId.Name = "txtVisitTypeId"
        Me.txtVisitTypeId.Size = New System.Drawing.Size(59, 24)
        Me.txtVisitTypeId.TabIndex = 14
        Me.txtVisitTypeId.Visible = False
        Me.txtVisitTypeId.Z_Val_FieldReference = Nothing
        Me.txtVisitTypeId.Z_Val_MaskEdit = ""
        Me.txtVisitTypeId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtVisitTypeId.Z_Val_Required = False
        Me.txtVisitTypeId.Z_Val_ShowErrorIcon = False
        Me.txtVisitTypeId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtVisitTypeId.Z_Val_ValidText = Nothing
        Me.txtVisitTypeId.ZColumnName = "visit_type_id"
        Me.txtVisitTypeId.ZControlId = 0
        Me.txtVisitTypeId.ZDataType = "Number"
        Me.txtVisitTypeId.ZIsKey = True
        Me.txtVisitTypeId.ZNotesMiscKey = False
        Me.txtVisitTypeId.ZScreenPartId = 0
        Me.txtVisitTypeId.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(88, 48)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel2.TabIndex = 2
        Me.SwLabel2.Text = "Workflow:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'cmbWorkflows
        '
        Me.cmbWorkflows.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWorkflows.Location = New System.Drawing.Point(200, 48)
        Me.cmbWorkflows.Name = "cmbWorkflows"
        Me.cmbWorkflows.Size = New System.Drawing.Size(352, 26)
        Me.cmbWorkflows.TabIndex = 3
        Me.cmbWorkflows.ZColumnName = "wf_id"
        Me.cmbWorkflows.ZComboBoxId = 9
        Me.cmbWorkflows.ZControlId = 0
        Me.cmbWorkflows.ZDataType = "Number"
        Me.cmbWorkflows.ZIsKey = False
        Me.cmbWorkflows.ZTableName = Nothing
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(88, 259)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel3.TabIndex = 14
        Me.SwLabel3.Text = "Status:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Location = New System.Drawing.Point(200, 259)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 26)
        Me.cmbStatus.TabIndex = 15
        Me.cmbStatus.ZColumnName = "status"
        Me.cmbStatus.ZComboBoxId = -11
        Me.cmbStatus.ZControlId = 0
        Me.cmbStatus.ZDataType = Nothing
        Me.cmbStatus.ZIsKey = False
        Me.cmbStatus.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(88, 80)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel4.TabIndex = 4
        Me.SwLabel4.Text = "Visit Type:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'rbExam
        '
        Me.rbExam.BackColor = System.Drawing.Color.Transparent
        Me.rbExam.Location = New System.Drawing.Point(200, 80)
        Me.rbExam.Name = "rbExam"
        Me.rbExam.Size = New System.Drawing.Size(72, 24)
        Me.rbExam.TabIndex = 5
        Me.rbExam.Text = "Exam"
        Me.rbExam.UseVisualStyleBackColor = False
        Me.rbExam.ZCheckedColor = 0
        Me.rbExam.ZColumnName = "visit_type"
        Me.rbExam.ZControlId = 0
        Me.rbExam.ZDatabaseValue = Nothing
        Me.rbExam.ZFamily = 1
        Me.rbExam.ZIsKey = False
        Me.rbExam.ZSaveValue = Nothing
        Me.rbExam.ZTableName = Nothing
        '
        'rbSoap
        '
        Me.rbSoap.BackColor = System.Drawing.Color.Transparent
        Me.rbSoap.Location = New System.Drawing.Point(280, 80)
        Me.rbSoap.Name = "rbSoap"
        Me.rbSoap.Size = New System.Drawing.Size(72, 24)
        Me.rbSoap.TabIndex = 6
        Me.rbSoap.Text = "SOAP"
        Me.rbSoap.UseVisualStyleBackColor = False
        Me.rbSoap.ZCheckedColor = 0
        Me.rbSoap.ZColumnName = "visit_type"
        Me.rbSoap.ZControlId = 0
        Me.rbSoap.ZDatabaseValue = Nothing
        Me.rbSoap.ZFamily = 0
        Me.rbSoap.ZIsKey = False
        Me.rbSoap.ZSaveValue = Nothing
        Me.rbSoap.ZTableName = Nothing
        '
        'SwCheckBox1
        '
        Me.SwCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox1.Location = New System.Drawing.Point(437, 114)
        Me.SwCheckBox1.Name = "SwCheckBox1"
        Me.SwCheckBox1.Size = New System.Drawing.Size(104, 24)
        Me.SwCheckBox1.TabIndex = 10
        Me.SwCheckBox1.Text = "Initial Exam"
        Me.SwCheckBox1.UseVisualStyleBackColor = False
        Me.SwCheckBox1.Visible = False
        Me.SwCheckBox1.ZCheckedColor = 0
        Me.SwCheckBox1.ZColumnName = "initial_exam"
        Me.SwCheckBox1.ZControlId = 0
        Me.SwCheckBox1.ZDatabaseValue = Nothing
        Me.SwCheckBox1.ZIsKey = False
        Me.SwCheckBox1.ZSaveValue = "Y"
        Me.SwCheckBox1.ZTableName = Nothing
        '
        'cmbVisitStage
        '
        Me.cmbVisitStage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVisitStage.Location = New System.Drawing.Point(352, 80)
        Me.cmbVisitStage.Name = "cmbVisitStage"
        Me.cmbVisitStage.Size = New System.Drawing.Size(200, 26)
        Me.cmbVisitStage.TabIndex = 7
        Me.cmbVisitStage.ZColumnName = "visit_stage"
        Me.cmbVisitStage.ZComboBoxId = -30
        Me.cmbVisitStage.ZControlId = 0
        Me.cmbVisitStage.ZDataType = Nothing
        Me.cmbVisitStage.ZIsKey = False
        Me.cmbVisitStage.ZTableName = Nothing
        '
        'cmbButtonColor
        '
        Me.cmbButtonColor.Appearance = Melralin.Solutions.swColorPicker.ColorPicker.ColorPickerAppearance.ComboBox
        Me.cmbButtonColor.Location = New System.Drawing.Point(200, 140)
        Me.cmbButtonColor.Name = "cmbButtonColor"
        Me.cmbButtonColor.Size = New System.Drawing.Size(208, 26)
        Me.cmbButtonColor.TabIndex = 12
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(88, 140)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(104, 23)
        Me.SwLabel6.TabIndex = 11
        Me.SwLabel6.Text = "Color Code:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'txtVisitTypeColor
        '
        Me.txtVisitTypeColor.EnableSpellChecking = False
        Me.txtVisitTypeColor.Location = New System.Drawing.Point(86, 229)
        Me.txtVisitTypeColor.MaxLength = 14
        Me.txtVisitTypeColor.Name = "txtVisitTypeColor"
        Me.txtVisitTypeColor.Size = New System.Drawing.Size(59, 24)
        Me.txtVisitTypeColor.TabIndex = 13
        Me.txtVisitTypeColor.Z_Val_FieldReference = Nothing
        Me.txtVisitTypeColor.Z_Val_MaskEdit = ""
        Me.txtVisitTypeColor.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtVisitTypeColor.Z_Val_Required = False
        Me.txtVisitTypeColor.Z_Val_ShowErrorIcon = False
        Me.txtVisitTypeColor.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtVisitTypeColor.Z_Val_ValidText = Nothing
        Me.txtVisitTypeColor.ZColumnName = "visit_type_color"
        Me.txtVisitTypeColor.ZControlId = 0
        Me.txtVisitTypeColor.ZDataType = ""
        Me.txtVisitTypeColor.ZIsKey = False
        Me.txtVisitTypeColor.ZNotesMiscKey = False
        Me.txtVisitTypeColor.ZScreenPartId = 0
        Me.txtVisitTypeColor.ZTableName = Nothing
        '
        'SwTextBox1
        '
        Me.SwTextBox1.EnableSpellChecking = False
        Me.SwTextBox1.Location = New System.Drawing.Point(200, 110)
        Me.SwTextBox1.MaxLength = 60
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.Size = New System.Drawing.Size(54, 24)
        Me.SwTextBox1.TabIndex = 9
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "visit_duration"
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
        Me.SwLabel5.Location = New System.Drawing.Point(88, 110)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel5.TabIndex = 8
        Me.SwLabel5.Text = "Duration:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'SwCheckBox2
        '
        Me.SwCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox2.Location = New System.Drawing.Point(91, 199)
        Me.SwCheckBox2.Name = "SwCheckBox2"
        Me.SwCheckBox2.Size = New System.Drawing.Size(144, 24)
        Me.SwCheckBox2.TabIndex = 16
        Me.SwCheckBox2.Text = "Do Not Check-in"
        Me.SwCheckBox2.UseVisualStyleBackColor = False
        Me.SwCheckBox2.ZCheckedColor = 0
        Me.SwCheckBox2.ZColumnName = "dont_check_in"
        Me.SwCheckBox2.ZControlId = 0
        Me.SwCheckBox2.ZDatabaseValue = Nothing
        Me.SwCheckBox2.ZIsKey = False
        Me.SwCheckBox2.ZSaveValue = "Y"
        Me.SwCheckBox2.ZTableName = Nothing
        '
        'SwCheckBox3
        '
        Me.SwCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox3.Location = New System.Drawing.Point(91, 171)
        Me.SwCheckBox3.Name = "SwCheckBox3"
        Me.SwCheckBox3.Size = New System.Drawing.Size(193, 24)
        Me.SwCheckBox3.TabIndex = 13
        Me.SwCheckBox3.Text = "Count as an office visit"
        Me.SwCheckBox3.UseVisualStyleBackColor = False
        Me.SwCheckBox3.ZCheckedColor = 0
        Me.SwCheckBox3.ZColumnName = "office_visit"
        Me.SwCheckBox3.ZControlId = 0
        Me.SwCheckBox3.ZDatabaseValue = Nothing
        Me.SwCheckBox3.ZIsKey = False
        Me.SwCheckBox3.ZSaveValue = "Y"
        Me.SwCheckBox3.ZTableName = Nothing
        '
        'txtSeqNo
        '
        Me.txtSeqNo.EnableSpellChecking = False
        Me.txtSeqNo.Location = New System.Drawing.Point(216, 230)
        Me.txtSeqNo.MaxLength = 14
        Me.txtSeqNo.Name = "txtSeqNo"
        Me.txtSeqNo.Size = New System.Drawing.Size(59, 24)
        Me.txtSeqNo.TabIndex = 47
        Me.txtSeqNo.Visible = False
        Me.txtSeqNo.Z_Val_FieldReference = Nothing
        Me.txtSeqNo.Z_Val_MaskEdit = ""
        Me.txtSeqNo.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtSeqNo.Z_Val_Required = False
        Me.txtSeqNo.Z_Val_ShowErrorIcon = False
        Me.txtSeqNo.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtSeqNo.Z_Val_ValidText = Nothing
        Me.txtSeqNo.ZColumnName = "seq_no"
        Me.txtSeqNo.ZControlId = 0
        Me.txtSeqNo.ZDataType = "Number"
        Me.txtSeqNo.ZIsKey = False
        Me.txtSeqNo.ZNotesMiscKey = False
        Me.txtSeqNo.ZScreenPartId = 0
        Me.txtSeqNo.ZTableName = Nothing
        '
        'SwCheckBox4
        '
        Me.SwCheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox4.Location = New System.Drawing.Point(309, 199)
        Me.SwCheckBox4.Name = "SwCheckBox4"
        Me.SwCheckBox4.Size = New System.Drawing.Size(232, 24)
        Me.SwCheckBox4.TabIndex = 17
        Me.SwCheckBox4.Text = "Do Not count as appointment"
        Me.SwCheckBox4.UseVisualStyleBackColor = False
        Me.SwCheckBox4.ZCheckedColor = 0
        Me.SwCheckBox4.ZColumnName = "dont_count_as_appt"
        Me.SwCheckBox4.ZControlId = 0
        Me.SwCheckBox4.ZDatabaseValue = Nothing
        Me.SwCheckBox4.ZIsKey = False
        Me.SwCheckBox4.ZSaveValue = "Y"
        Me.SwCheckBox4.ZTableName = Nothing
        '
        'SwCheckBox5
        '
        Me.SwCheckBox5.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox5.Location = New System.Drawing.Point(91, 229)
        Me.SwCheckBox5.Name = "SwCheckBox5"
        Me.SwCheckBox5.Size = New System.Drawing.Size(431, 24)
        Me.SwCheckBox5.TabIndex = 48
        Me.SwCheckBox5.Text = "Kiosk check-in does NOT start Daily Visit"
        Me.SwCheckBox5.UseVisualStyleBackColor = False
        Me.SwCheckBox5.ZCheckedColor = 0
        Me.SwCheckBox5.ZColumnName = "kiosk_no_create_visit"
        Me.SwCheckBox5.ZControlId = 0
        Me.SwCheckBox5.ZDatabaseValue = Nothing
        Me.SwCheckBox5.ZIsKey = False
        Me.SwCheckBox5.ZSaveValue = "Y"
        Me.SwCheckBox5.ZTableName = Nothing
        '
        'SwCheckBox6
        '
        Me.SwCheckBox6.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox6.Location = New System.Drawing.Point(309, 171)
        Me.SwCheckBox6.Name = "SwCheckBox6"
        Me.SwCheckBox6.Size = New System.Drawing.Size(232, 24)
        Me.SwCheckBox6.TabIndex = 49
        Me.SwCheckBox6.Text = "Skip Vortex Processing"
        Me.SwCheckBox6.UseVisualStyleBackColor = False
        Me.SwCheckBox6.ZCheckedColor = 0
        Me.SwCheckBox6.ZColumnName = "skip_vortex"
        Me.SwCheckBox6.ZControlId = 0
        Me.SwCheckBox6.ZDatabaseValue = Nothing
        Me.SwCheckBox6.ZIsKey = False
        Me.SwCheckBox6.ZSaveValue = "Y"
        Me.SwCheckBox6.ZTableName = Nothing
        '
        'VisitTypeEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(562, 294)
        Me.Controls.Add(Me.SwCheckBox6)
        Me.Controls.Add(Me.SwCheckBox5)
        Me.Controls.Add(Me.SwCheckBox4)
        Me.Controls.Add(Me.txtSeqNo)
        Me.Controls.Add(Me.SwCheckBox2)
        Me.Controls.Add(Me.SwTextBox1)
        Me.Controls.Add(Me.SwLabel5)
        Me.Controls.Add(Me.txtVisitTypeColor)
        Me.Controls.Add(Me.cmbButtonColor)
        Me.Controls.Add(Me.SwLabel6)
        Me.Controls.Add(Me.cmbVisitStage)
        Me.Controls.Add(Me.SwCheckBox1)
        Me.Controls.Add(Me.rbSoap)
        Me.Controls.Add(Me.rbExam)
        Me.Controls.Add(Me.SwLabel4)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.cmbWorkflows)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.txtVisitTypeId)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.SwLabel1)
        Me.Controls.Add(Me.SwCheckBox3)
        Me.Name = "VisitTypeEdit"
        Me.Text = "Visit Type Edit"
        Me.ZScreenId = 520
        Me.ZTableName = "visit_type"
        Me.Controls.SetChildIndex(Me.SwCheckBox3, 0)
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.txtVisitTypeId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.cmbWorkflows, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.SwLabel4, 0)
        Me.Controls.SetChildIndex(Me.rbExam, 0)
        Me.Controls.SetChildIndex(Me.rbSoap, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.cmbVisitStage, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.SwLabel6, 0)
        Me.Controls.SetChildIndex(Me.cmbButtonColor, 0)
        Me.Controls.SetChildIndex(Me.txtVisitTypeColor, 0)
        Me.Controls.SetChildIndex(Me.SwLabel5, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox1, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox2, 0)
        Me.Controls.SetChildIndex(Me.txtSeqNo, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox4, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox5, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox6, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtVisitTypeId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtDescription As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbWorkflows As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbStatus As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents rbExam As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbSoap As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwCheckBox1 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cmbButtonColor As Melralin.Solutions.swColorPicker.ColorPicker
    Friend WithEvents SwLabel6 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtVisitTypeColor As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwTextBox1 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel5 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCheckBox2 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox3 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents txtSeqNo As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwCheckBox4 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox5 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox6 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cmbVisitStage As Melralin.Solutions.swWindowControls.swComboBox
End Class
