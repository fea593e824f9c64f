Partial Class OrderOptionsEdit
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

    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtDescription As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents cmbStatus As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtOrderOptionId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents rbLab As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbMRI As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbXRay As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbProcedure As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbAll As Melralin.Solutions.swWindowControls.swRadioButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtDescription = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtOrderOptionId = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.cmbStatus = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.rbLab = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.rbMRI = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.rbXRay = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.rbAll = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.rbProcedure = New Melralin.Solutions.swWindowControls.swRadioButton()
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
        Me.SwLabel1.Text = "Description:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(200, 64)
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
        'txtOrderOptionId
        '
        Me.txtOrderOptionId.Location = New System.Drawing.Point(480, 136)
        Me.txtOrderOptionId.MaxLength = 14
        Me.txtOrderOptionId.Name = "txtOrderOptionId"
        Me.txtOrderOptionId.Size = New System.Drawing.Size(59, 24)
        Me.txtOrderOptionId.TabIndex = 11
        Me.txtOrderOptionId.Visible = False
        Me.txtOrderOptionId.Z_Val_FieldReference = Nothing
        Me.txtOrderOptionId.Z_Val_MaskEdit = ""
        Me.txtOrderOptionId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtOrderOptionId.Z_Val_Required = False
        Me.txtOrderOptionId.Z_Val_ShowErrorIcon = False
        Me.txtOrderOptionId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtOrderOptionId.Z_Val_ValidText = Nothing
        Me.txtOrderOptionId.ZColumnName = "order_option_id"
        Me.txtOrderOptionId.ZControlId = 0
        Me.txtOrderOptionId.ZDataType = "Number"
        Me.txtOrderOptionId.ZIsKey = True
        Me.txtOrderOptionId.ZNotesMiscKey = False
        Me.txtOrderOptionId.ZScreenPartId = 0
        Me.txtOrderOptionId.ZTableName = Nothing
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Location = New System.Drawing.Point(200, 104)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 26)
        Me.cmbStatus.TabIndex = 13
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
        Me.SwLabel3.Location = New System.Drawing.Point(88, 104)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel3.TabIndex = 12
        Me.SwLabel3.Text = "Status:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'rbLab
        '
        Me.rbLab.BackColor = System.Drawing.Color.Transparent
        Me.rbLab.Location = New System.Drawing.Point(408, 24)
        Me.rbLab.Name = "rbLab"
        Me.rbLab.Size = New System.Drawing.Size(64, 24)
        Me.rbLab.TabIndex = 21
        Me.rbLab.Text = "Lab"
        Me.rbLab.UseVisualStyleBackColor = False
        Me.rbLab.ZCheckedColor = melralin.solutions.swWindowControls.swColor.enumColor.eBlack
        Me.rbLab.ZColumnName = "order_type"
        Me.rbLab.ZControlId = 0
        Me.rbLab.ZDatabaseValue = ""
        Me.rbLab.ZFamily = 0
        Me.rbLab.ZIsKey = False
        Me.rbLab.ZSaveValue = ""
        Me.rbLab.ZTableName = Nothing
        '
        'rbMRI
        '
        Me.rbMRI.BackColor = System.Drawing.Color.Transparent
        Me.rbMRI.Location = New System.Drawing.Point(304, 24)
        Me.rbMRI.Name = "rbMRI"
        Me.rbMRI.Size = New System.Drawing.Size(80, 24)
        Me.rbMRI.TabIndex = 20
        Me.rbMRI.Text = "MRI"
        Me.rbMRI.UseVisualStyleBackColor = False
        Me.rbMRI.ZCheckedColor = melralin.solutions.swWindowControls.swColor.enumColor.eBlack
        Me.rbMRI.ZColumnName = "order_type"
        Me.rbMRI.ZControlId = 0
        Me.rbMRI.ZDatabaseValue = ""
        Me.rbMRI.ZFamily = 0
        Me.rbMRI.ZIsKey = False
        Me.rbMRI.ZSaveValue = ""
        Me.rbMRI.ZTableName = Nothing
        '
        'rbXRay
        '
        Me.rbXRay.BackColor = System.Drawing.Color.Transparent
        Me.rbXRay.Location = New System.Drawing.Point(200, 24)
        Me.rbXRay.Name = "rbXRay"
        Me.rbXRay.Size = New System.Drawing.Size(80, 24)
        Me.rbXRay.TabIndex = 19
        Me.rbXRay.Text = "XRay"
        Me.rbXRay.UseVisualStyleBackColor = False
        Me.rbXRay.ZCheckedColor = melralin.solutions.swWindowControls.swColor.enumColor.eBlack
        Me.rbXRay.ZColumnName = "order_type"
        Me.rbXRay.ZControlId = 0
        Me.rbXRay.ZDatabaseValue = ""
        Me.rbXRay.ZFamily = 1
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
        Me.SwLabel2.TabIndex = 22
        Me.SwLabel2.Text = "Type:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'rbAll
        '
        Me.rbAll.BackColor = System.Drawing.Color.Transparent
        Me.rbAll.Location = New System.Drawing.Point(626, 23)
        Me.rbAll.Name = "rbAll"
        Me.rbAll.Size = New System.Drawing.Size(48, 24)
        Me.rbAll.TabIndex = 23
        Me.rbAll.Text = "All"
        Me.rbAll.UseVisualStyleBackColor = False
        Me.rbAll.ZCheckedColor = melralin.solutions.swWindowControls.swColor.enumColor.eBlack
        Me.rbAll.ZColumnName = "order_type"
        Me.rbAll.ZControlId = 0
        Me.rbAll.ZDatabaseValue = ""
        Me.rbAll.ZFamily = 0
        Me.rbAll.ZIsKey = False
        Me.rbAll.ZSaveValue = ""
        Me.rbAll.ZTableName = Nothing
        '
        'rbProcedure
        '
        Me.rbProcedure.BackColor = System.Drawing.Color.Transparent
        Me.rbProcedure.Location = New System.Drawing.Point(506, 24)
        Me.rbProcedure.Name = "rbProcedure"
        Me.rbProcedure.Size = New System.Drawing.Size(98, 24)
        Me.rbProcedure.TabIndex = 24
        Me.rbProcedure.Text = "Procedure"
        Me.rbProcedure.UseVisualStyleBackColor = False
        Me.rbProcedure.ZCheckedColor = melralin.solutions.swWindowControls.swColor.enumColor.eBlack
        Me.rbProcedure.ZColumnName = "order_type"
        Me.rbProcedure.ZControlId = 0
        Me.rbProcedure.ZDatabaseValue = ""
        Me.rbProcedure.ZFamily = 0
        Me.rbProcedure.ZIsKey = False
        Me.rbProcedure.ZSaveValue = ""
        Me.rbProcedure.ZTableName = Nothing
        '
        'OrderOptionsEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(686, 176)
        Me.Controls.Add(Me.rbProcedure)
        Me.Controls.Add(Me.rbAll)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.rbLab)
        Me.Controls.Add(Me.rbMRI)
        Me.Controls.Add(Me.rbXRay)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.txtOrderOptionId)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "OrderOptionsEdit"
        Me.Text = "Order Options Edit"
        Me.ZScreenId = 507
        Me.ZTableName = "order_options"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtOrderOptionId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.rbXRay, 0)
        Me.Controls.SetChildIndex(Me.rbMRI, 0)
        Me.Controls.SetChildIndex(Me.rbLab, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.rbAll, 0)
        Me.Controls.SetChildIndex(Me.rbProcedure, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
