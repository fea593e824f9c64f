<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CaseTypeEdit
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CaseTypeEdit))
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtDescription = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtCaseTypeId = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwTextBox1 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwFileOpen3 = New Melralin.Solutions.swWindowControls.swFileOpen()
        Me.pbAlerts = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.cmbStatus = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cbPrintSeparate = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.pbAlerts)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 241)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbAlerts, 0)
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(88, 16)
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
        Me.txtDescription.Location = New System.Drawing.Point(192, 16)
        Me.txtDescription.MaxLength = 50
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(360, 24)
        Me.txtDescription.TabIndex = 2
        Me.txtDescription.Z_Val_FieldReference = Nothing
        Me.txtDescription.Z_Val_MaskEdit = ""
        Me.txtDescription.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.TEXTMODE_ANYCHAR
        Me.txtDescription.Z_Val_Required = False
        Me.txtDescription.Z_Val_ShowErrorIcon = False
        Me.txtDescription.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.TEXTMODE_ALPHANUMERIC
        Me.txtDescription.Z_Val_ValidText = Nothing
        Me.txtDescription.ZColumnName = "description"
        Me.txtDescription.ZControlId = 0
        Me.txtDescription.ZDataType = Nothing
        Me.txtDescription.ZIsKey = False
        Me.txtDescription.ZNotesMiscKey = False
        Me.txtDescription.ZScreenPartId = 0
        Me.txtDescription.ZTableName = Nothing
        '
        'txtCaseTypeId
        '
        Me.txtCaseTypeId.EnableSpellChecking = False
        Me.txtCaseTypeId.Location = New System.Drawing.Point(96, 120)
        Me.txtCaseTypeId.MaxLength = 14
        Me.txtCaseTypeId.Name = "txtCaseTypeId"
        Me.txtCaseTypeId.Size = New System.Drawing.Size(59, 24)
        Me.txtCaseTypeId.TabIndex = 11
        Me.txtCaseTypeId.Visible = False
        Me.txtCaseTypeId.Z_Val_FieldReference = Nothing
        Me.txtCaseTypeId.Z_Val_MaskEdit = ""
        Me.txtCaseTypeId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.TEXTMODE_ANYCHAR
        Me.txtCaseTypeId.Z_Val_Required = False
        Me.txtCaseTypeId.Z_Val_ShowErrorIcon = False
        Me.txtCaseTypeId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.TEXTMODE_ALPHANUMERIC
        Me.txtCaseTypeId.Z_Val_ValidText = Nothing
        Me.txtCaseTypeId.ZColumnName = "case_type_id"
        Me.txtCaseTypeId.ZControlId = 0
        Me.txtCaseTypeId.ZDataType = "Number"
        Me.txtCaseTypeId.ZIsKey = True
        Me.txtCaseTypeId.ZNotesMiscKey = False
        Me.txtCaseTypeId.ZScreenPartId = 0
        Me.txtCaseTypeId.ZTableName = Nothing
        '
        'SwTextBox1
        '
        Me.SwTextBox1.EnableSpellChecking = False
        Me.SwTextBox1.Location = New System.Drawing.Point(192, 56)
        Me.SwTextBox1.MaxLength = 100
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.Size = New System.Drawing.Size(400, 24)
        Me.SwTextBox1.TabIndex = 13
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.TEXTMODE_ANYCHAR
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.TEXTMODE_ALPHANUMERIC
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "picture_path"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 0
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(88, 48)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(100, 32)
        Me.SwLabel2.TabIndex = 12
        Me.SwLabel2.Text = "Custom Picture Path:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'SwFileOpen3
        '
        Me.SwFileOpen3.Image = CType(resources.GetObject("SwFileOpen3.Image"), System.Drawing.Image)
        Me.SwFileOpen3.Location = New System.Drawing.Point(592, 56)
        Me.SwFileOpen3.MyFieldToUpdate = Me.SwTextBox1
        Me.SwFileOpen3.Name = "SwFileOpen3"
        Me.SwFileOpen3.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen3.TabIndex = 47
        Me.SwFileOpen3.ZFolderOnly = False
        '
        'pbAlerts
        '
        Me.pbAlerts.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbAlerts.Location = New System.Drawing.Point(8, 166)
        Me.pbAlerts.Name = "pbAlerts"
        Me.pbAlerts.Size = New System.Drawing.Size(64, 64)
        Me.pbAlerts.TabIndex = 4
        Me.pbAlerts.Text = "Alerts"
        Me.pbAlerts.ZControlId = 0
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Location = New System.Drawing.Point(192, 88)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 26)
        Me.cmbStatus.TabIndex = 49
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
        Me.SwLabel3.Location = New System.Drawing.Point(88, 89)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel3.TabIndex = 48
        Me.SwLabel3.Text = "Status:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'cbPrintSeparate
        '
        Me.cbPrintSeparate.BackColor = System.Drawing.Color.Transparent
        Me.cbPrintSeparate.Location = New System.Drawing.Point(192, 124)
        Me.cbPrintSeparate.Name = "cbPrintSeparate"
        Me.cbPrintSeparate.Size = New System.Drawing.Size(332, 24)
        Me.cbPrintSeparate.TabIndex = 50
        Me.cbPrintSeparate.Text = "Print Separately in Past Due Report"
        Me.cbPrintSeparate.UseVisualStyleBackColor = False
        Me.cbPrintSeparate.ZCheckedColor = 0
        Me.cbPrintSeparate.ZColumnName = "print_separate_past_due_rpt"
        Me.cbPrintSeparate.ZControlId = 0
        Me.cbPrintSeparate.ZDatabaseValue = Nothing
        Me.cbPrintSeparate.ZIsKey = False
        Me.cbPrintSeparate.ZSaveValue = "Y"
        Me.cbPrintSeparate.ZTableName = Nothing
        '
        'CaseTypeEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(634, 241)
        Me.Controls.Add(Me.cbPrintSeparate)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.SwFileOpen3)
        Me.Controls.Add(Me.SwTextBox1)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.txtCaseTypeId)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "CaseTypeEdit"
        Me.Text = "Case Type Edit"
        Me.ZScreenId = 501
        Me.ZTableName = "case_type"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtCaseTypeId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox1, 0)
        Me.Controls.SetChildIndex(Me.SwFileOpen3, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.cbPrintSeparate, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel

    Friend WithEvents txtCaseTypeId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtDescription As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwTextBox1 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pbAlerts As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents cmbStatus As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cbPrintSeparate As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwFileOpen3 As Melralin.Solutions.swWindowControls.swFileOpen
End Class
