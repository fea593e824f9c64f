Imports melralin.solutions.globals
Imports melralin.solutions.swfrmStandardSave
Imports Melralin.solutions.swWindowControls
Partial Class OrdersEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave


#Region "Windows Form Designer generated code "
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents SwLabel1 As swWindowControls.swLabel
    Friend WithEvents txtDescription As swWindowControls.swTextBox
    Friend WithEvents cmbStatus As swWindowControls.swComboBox
    Friend WithEvents SwLabel3 As swWindowControls.swLabel
    Friend WithEvents txtOrderId As swWindowControls.swTextBox
    Friend WithEvents SwLabel2 As swWindowControls.swLabel
    Friend WithEvents rbLab As swWindowControls.swRadioButton
    Friend WithEvents rbMRI As swWindowControls.swRadioButton
    Friend WithEvents rbXRay As swWindowControls.swRadioButton
    Friend WithEvents rbProcedure As swWindowControls.swRadioButton
    Friend WithEvents cmbCodingSystem As swWindowControls.swComboBox
    Friend WithEvents SwLabel4 As swWindowControls.swLabel
    Friend WithEvents SwTextBox1 As swWindowControls.swTextBox
    Friend WithEvents SwLabel5 As swWindowControls.swLabel
    Friend WithEvents cbDemographics As swWindowControls.swCheckBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.SwLabel1 = New Melralin.solutions.swWindowControls.swLabel()
        Me.txtDescription = New Melralin.solutions.swWindowControls.swTextBox()
        Me.txtOrderId = New Melralin.solutions.swWindowControls.swTextBox()
        Me.cmbStatus = New Melralin.solutions.swWindowControls.swComboBox()
        Me.SwLabel3 = New Melralin.solutions.swWindowControls.swLabel()
        Me.rbLab = New Melralin.solutions.swWindowControls.swRadioButton()
        Me.rbMRI = New Melralin.solutions.swWindowControls.swRadioButton()
        Me.rbXRay = New Melralin.solutions.swWindowControls.swRadioButton()
        Me.SwLabel2 = New Melralin.solutions.swWindowControls.swLabel()
        Me.cbDemographics = New Melralin.solutions.swWindowControls.swCheckBox()
        Me.rbProcedure = New Melralin.solutions.swWindowControls.swRadioButton()
        Me.cmbCodingSystem = New Melralin.solutions.swWindowControls.swComboBox()
        Me.SwLabel4 = New Melralin.solutions.swWindowControls.swLabel()
        Me.SwTextBox1 = New Melralin.solutions.swWindowControls.swTextBox()
        Me.SwLabel5 = New Melralin.solutions.swWindowControls.swLabel()
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 212)
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(88, 64)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 5
        Me.SwLabel1.Text = "Description:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = CType(0, Short)
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(204, 64)
        Me.txtDescription.MaxLength = 50
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(479, 24)
        Me.txtDescription.TabIndex = 6
        Me.txtDescription.Z_Val_FieldReference = Nothing
        Me.txtDescription.Z_Val_MaskEdit = ""
        Me.txtDescription.Z_Val_RegExPattern = Melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtDescription.Z_Val_Required = False
        Me.txtDescription.Z_Val_ShowErrorIcon = False
        Me.txtDescription.Z_Val_ValidationMode = Melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtDescription.Z_Val_ValidText = Nothing
        Me.txtDescription.ZColumnName = "description"
        Me.txtDescription.ZControlId = CType(0, Short)
        Me.txtDescription.ZDataType = Nothing
        Me.txtDescription.ZIsKey = False
        Me.txtDescription.ZNotesMiscKey = False
        Me.txtDescription.ZScreenPartId = 0
        Me.txtDescription.ZTableName = Nothing
        '
        'txtOrderId
        '
        Me.txtOrderId.Location = New System.Drawing.Point(484, 168)
        Me.txtOrderId.MaxLength = 14
        Me.txtOrderId.Name = "txtOrderId"
        Me.txtOrderId.Size = New System.Drawing.Size(59, 24)
        Me.txtOrderId.TabIndex = 14
        Me.txtOrderId.Visible = False
        Me.txtOrderId.Z_Val_FieldReference = Nothing
        Me.txtOrderId.Z_Val_MaskEdit = ""
        Me.txtOrderId.Z_Val_RegExPattern = Melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtOrderId.Z_Val_Required = False
        Me.txtOrderId.Z_Val_ShowErrorIcon = False
        Me.txtOrderId.Z_Val_ValidationMode = Melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtOrderId.Z_Val_ValidText = Nothing
        Me.txtOrderId.ZColumnName = "order_id"
        Me.txtOrderId.ZControlId = CType(0, Short)
        Me.txtOrderId.ZDataType = "Number"
        Me.txtOrderId.ZIsKey = True
        Me.txtOrderId.ZNotesMiscKey = False
        Me.txtOrderId.ZScreenPartId = 0
        Me.txtOrderId.ZTableName = Nothing
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Location = New System.Drawing.Point(204, 168)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 26)
        Me.cmbStatus.TabIndex = 13
        Me.cmbStatus.ZColumnName = "status"
        Me.cmbStatus.ZComboBoxId = CType(-11, Short)
        Me.cmbStatus.ZControlId = CType(0, Short)
        Me.cmbStatus.ZDataType = Nothing
        Me.cmbStatus.ZIsKey = False
        Me.cmbStatus.ZTableName = Nothing
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(88, 168)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel3.TabIndex = 12
        Me.SwLabel3.Text = "Status:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = CType(0, Short)
        '
        'rbLab
        '
        Me.rbLab.BackColor = System.Drawing.Color.Transparent
        Me.rbLab.Location = New System.Drawing.Point(451, 24)
        Me.rbLab.Name = "rbLab"
        Me.rbLab.Size = New System.Drawing.Size(88, 24)
        Me.rbLab.TabIndex = 3
        Me.rbLab.Text = "Lab"
        Me.rbLab.UseVisualStyleBackColor = False
        Me.rbLab.ZCheckedColor = CType(0, Short)
        Me.rbLab.ZColumnName = "order_type"
        Me.rbLab.ZControlId = CType(0, Short)
        Me.rbLab.ZDatabaseValue = ""
        Me.rbLab.ZFamily = CType(0, Short)
        Me.rbLab.ZIsKey = False
        Me.rbLab.ZSaveValue = ""
        Me.rbLab.ZTableName = Nothing
        '
        'rbMRI
        '
        Me.rbMRI.BackColor = System.Drawing.Color.Transparent
        Me.rbMRI.Location = New System.Drawing.Point(314, 24)
        Me.rbMRI.Name = "rbMRI"
        Me.rbMRI.Size = New System.Drawing.Size(92, 24)
        Me.rbMRI.TabIndex = 2
        Me.rbMRI.Text = "MRI"
        Me.rbMRI.UseVisualStyleBackColor = False
        Me.rbMRI.ZCheckedColor = CType(0, Short)
        Me.rbMRI.ZColumnName = "order_type"
        Me.rbMRI.ZControlId = CType(0, Short)
        Me.rbMRI.ZDatabaseValue = ""
        Me.rbMRI.ZFamily = CType(0, Short)
        Me.rbMRI.ZIsKey = False
        Me.rbMRI.ZSaveValue = ""
        Me.rbMRI.ZTableName = Nothing
        '
        'rbXRay
        '
        Me.rbXRay.BackColor = System.Drawing.Color.Transparent
        Me.rbXRay.Location = New System.Drawing.Point(204, 24)
        Me.rbXRay.Name = "rbXRay"
        Me.rbXRay.Size = New System.Drawing.Size(81, 24)
        Me.rbXRay.TabIndex = 1
        Me.rbXRay.Text = "XRay"
        Me.rbXRay.UseVisualStyleBackColor = False
        Me.rbXRay.ZCheckedColor = CType(0, Short)
        Me.rbXRay.ZColumnName = "order_type"
        Me.rbXRay.ZControlId = CType(0, Short)
        Me.rbXRay.ZDatabaseValue = ""
        Me.rbXRay.ZFamily = CType(1, Short)
        Me.rbXRay.ZIsKey = False
        Me.rbXRay.ZSaveValue = ""
        Me.rbXRay.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(88, 24)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel2.TabIndex = 0
        Me.SwLabel2.Text = "Type:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = CType(0, Short)
        '
        'cbDemographics
        '
        Me.cbDemographics.BackColor = System.Drawing.Color.Transparent
        Me.cbDemographics.Location = New System.Drawing.Point(204, 136)
        Me.cbDemographics.Name = "cbDemographics"
        Me.cbDemographics.Size = New System.Drawing.Size(424, 24)
        Me.cbDemographics.TabIndex = 11
        Me.cbDemographics.Text = "Test results are Positive/Negative  or numerical in format"
        Me.cbDemographics.UseVisualStyleBackColor = False
        Me.cbDemographics.ZCheckedColor = CType(0, Short)
        Me.cbDemographics.ZColumnName = "result_type"
        Me.cbDemographics.ZControlId = CType(0, Short)
        Me.cbDemographics.ZDatabaseValue = Nothing
        Me.cbDemographics.ZIsKey = False
        Me.cbDemographics.ZSaveValue = "Y"
        Me.cbDemographics.ZTableName = Nothing
        '
        'rbProcedure
        '
        Me.rbProcedure.BackColor = System.Drawing.Color.Transparent
        Me.rbProcedure.Location = New System.Drawing.Point(583, 24)
        Me.rbProcedure.Name = "rbProcedure"
        Me.rbProcedure.Size = New System.Drawing.Size(98, 24)
        Me.rbProcedure.TabIndex = 4
        Me.rbProcedure.Text = "Procedure"
        Me.rbProcedure.UseVisualStyleBackColor = False
        Me.rbProcedure.ZCheckedColor = CType(0, Short)
        Me.rbProcedure.ZColumnName = "order_type"
        Me.rbProcedure.ZControlId = CType(0, Short)
        Me.rbProcedure.ZDatabaseValue = ""
        Me.rbProcedure.ZFamily = CType(0, Short)
        Me.rbProcedure.ZIsKey = False
        Me.rbProcedure.ZSaveValue = ""
        Me.rbProcedure.ZTableName = Nothing
        '
        'cmbCodingSystem
        '
        Me.cmbCodingSystem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCodingSystem.Location = New System.Drawing.Point(204, 96)
        Me.cmbCodingSystem.Name = "cmbCodingSystem"
        Me.cmbCodingSystem.Size = New System.Drawing.Size(149, 26)
        Me.cmbCodingSystem.TabIndex = 8
        Me.cmbCodingSystem.ZColumnName = "coding_system"
        Me.cmbCodingSystem.ZComboBoxId = CType(-66, Short)
        Me.cmbCodingSystem.ZControlId = CType(0, Short)
        Me.cmbCodingSystem.ZDataType = Nothing
        Me.cmbCodingSystem.ZIsKey = False
        Me.cmbCodingSystem.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(372, 96)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(59, 23)
        Me.SwLabel4.TabIndex = 9
        Me.SwLabel4.Text = "Code:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = CType(0, Short)
        '
        'SwTextBox1
        '
        Me.SwTextBox1.Location = New System.Drawing.Point(428, 95)
        Me.SwTextBox1.MaxLength = 50
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.Size = New System.Drawing.Size(255, 24)
        Me.SwTextBox1.TabIndex = 10
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = Melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = Melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "code"
        Me.SwTextBox1.ZControlId = CType(0, Short)
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 0
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Location = New System.Drawing.Point(88, 97)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(114, 23)
        Me.SwLabel5.TabIndex = 7
        Me.SwLabel5.Text = "Coding System:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = CType(0, Short)
        '
        'OrdersEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(708, 212)
        Me.Controls.Add(Me.SwTextBox1)
        Me.Controls.Add(Me.SwLabel5)
        Me.Controls.Add(Me.cmbCodingSystem)
        Me.Controls.Add(Me.SwLabel4)
        Me.Controls.Add(Me.rbProcedure)
        Me.Controls.Add(Me.cbDemographics)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.rbLab)
        Me.Controls.Add(Me.rbMRI)
        Me.Controls.Add(Me.rbXRay)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.txtOrderId)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "OrdersEdit"
        Me.Text = "Order Edit"
        Me.ZScreenId = 507
        Me.ZTableName = "orders"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtOrderId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.rbXRay, 0)
        Me.Controls.SetChildIndex(Me.rbMRI, 0)
        Me.Controls.SetChildIndex(Me.rbLab, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.cbDemographics, 0)
        Me.Controls.SetChildIndex(Me.rbProcedure, 0)
        Me.Controls.SetChildIndex(Me.SwLabel4, 0)
        Me.Controls.SetChildIndex(Me.cmbCodingSystem, 0)
        Me.Controls.SetChildIndex(Me.SwLabel5, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox1, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region
End Class
