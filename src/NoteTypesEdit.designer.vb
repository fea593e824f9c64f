<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NoteTypesEdit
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
        Me.txtDescription = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtNoteId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.cmbStatus = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtMessage = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel8 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbButtonColor = New Melralin.Solutions.swColorPicker.ColorPicker
        Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtNoteTypeColor = New Melralin.Solutions.swWindowControls.swTextBox
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(88, 24)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 0
        Me.SwLabel1.Text = "Description:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(200, 24)
        Me.txtDescription.MaxLength = 60
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(424, 24)
        Me.txtDescription.TabIndex = 1
        Me.txtDescription.Z_Val_FieldReference = Nothing
        Me.txtDescription.Z_Val_MaskEdit = ""
        Me.txtDescription.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NotSet
        Me.txtDescription.Z_Val_Required = False
        Me.txtDescription.Z_Val_ShowErrorIcon = False
        Me.txtDescription.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotSet
        Me.txtDescription.Z_Val_ValidText = Nothing
        Me.txtDescription.ZColumnName = "description"
        Me.txtDescription.ZControlId = 0
        Me.txtDescription.ZDataType = Nothing
        Me.txtDescription.ZIsKey = False
        Me.txtDescription.ZNotesMiscKey = False
        Me.txtDescription.ZScreenPartId = 0
        Me.txtDescription.ZTableName = Nothing
        '
        'txtNoteId
        '
        Me.txtNoteId.Location = New System.Drawing.Point(480, 136)
        Me.txtNoteId.MaxLength = 14
        Me.txtNoteId.Name = "txtNoteId"
        Me.txtNoteId.Size = New System.Drawing.Size(59, 24)
        Me.txtNoteId.TabIndex = 11
        Me.txtNoteId.Visible = False
        Me.txtNoteId.Z_Val_FieldReference = Nothing
        Me.txtNoteId.Z_Val_MaskEdit = ""
        Me.txtNoteId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NotSet
        Me.txtNoteId.Z_Val_Required = False
        Me.txtNoteId.Z_Val_ShowErrorIcon = False
        Me.txtNoteId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotSet
        Me.txtNoteId.Z_Val_ValidText = Nothing
        Me.txtNoteId.ZColumnName = "note_type_id"
        Me.txtNoteId.ZControlId = 0
        Me.txtNoteId.ZDataType = "Number"
        Me.txtNoteId.ZIsKey = True
        Me.txtNoteId.ZNotesMiscKey = False
        Me.txtNoteId.ZScreenPartId = 0
        Me.txtNoteId.ZTableName = Nothing
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Location = New System.Drawing.Point(200, 303)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 26)
        Me.cmbStatus.TabIndex = 5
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
        Me.SwLabel3.Location = New System.Drawing.Point(88, 303)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel3.TabIndex = 4
        Me.SwLabel3.Text = "Status:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(200, 55)
        Me.txtMessage.MaxLength = 5000
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMessage.Size = New System.Drawing.Size(424, 210)
        Me.txtMessage.TabIndex = 3
        Me.txtMessage.Z_Val_FieldReference = Nothing
        Me.txtMessage.Z_Val_MaskEdit = ""
        Me.txtMessage.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NotSet
        Me.txtMessage.Z_Val_Required = False
        Me.txtMessage.Z_Val_ShowErrorIcon = False
        Me.txtMessage.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotSet
        Me.txtMessage.Z_Val_ValidText = Nothing
        Me.txtMessage.ZColumnName = "note_text"
        Me.txtMessage.ZControlId = 0
        Me.txtMessage.ZDataType = Nothing
        Me.txtMessage.ZIsKey = False
        Me.txtMessage.ZNotesMiscKey = False
        Me.txtMessage.ZScreenPartId = 0
        Me.txtMessage.ZTableName = Nothing
        '
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Location = New System.Drawing.Point(88, 57)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel8.TabIndex = 2
        Me.SwLabel8.Text = "Message:"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbButtonColor
        '
        Me.cmbButtonColor.Appearance = Melralin.Solutions.swColorPicker.ColorPicker.ColorPickerAppearance.Blended
        Me.cmbButtonColor.Location = New System.Drawing.Point(200, 271)
        Me.cmbButtonColor.Name = "cmbButtonColor"
        Me.cmbButtonColor.Size = New System.Drawing.Size(208, 26)
        Me.cmbButtonColor.TabIndex = 234
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(88, 274)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(104, 23)
        Me.SwLabel6.TabIndex = 233
        Me.SwLabel6.Text = "Color Code:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNoteTypeColor
        '
        Me.txtNoteTypeColor.Location = New System.Drawing.Point(437, 274)
        Me.txtNoteTypeColor.MaxLength = 14
        Me.txtNoteTypeColor.Name = "txtNoteTypeColor"
        Me.txtNoteTypeColor.Size = New System.Drawing.Size(59, 24)
        Me.txtNoteTypeColor.TabIndex = 235
        Me.txtNoteTypeColor.Z_Val_FieldReference = Nothing
        Me.txtNoteTypeColor.Z_Val_MaskEdit = ""
        Me.txtNoteTypeColor.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NotSet
        Me.txtNoteTypeColor.Z_Val_Required = False
        Me.txtNoteTypeColor.Z_Val_ShowErrorIcon = False
        Me.txtNoteTypeColor.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NotSet
        Me.txtNoteTypeColor.Z_Val_ValidText = Nothing
        Me.txtNoteTypeColor.ZColumnName = "note_type_color"
        Me.txtNoteTypeColor.ZControlId = 0
        Me.txtNoteTypeColor.ZDataType = ""
        Me.txtNoteTypeColor.ZIsKey = False
        Me.txtNoteTypeColor.ZNotesMiscKey = False
        Me.txtNoteTypeColor.ZScreenPartId = 0
        Me.txtNoteTypeColor.ZTableName = Nothing
        '
        'NoteTypesEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 342)
        Me.Controls.Add(Me.txtNoteTypeColor)
        Me.Controls.Add(Me.cmbButtonColor)
        Me.Controls.Add(Me.SwLabel6)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.SwLabel8)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.txtNoteId)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "NoteTypesEdit"
        Me.Text = "Note Type Edit"
        Me.ZScreenId = 507
        Me.ZTableName = "note_types"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtNoteId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.SwLabel8, 0)
        Me.Controls.SetChildIndex(Me.txtMessage, 0)
        Me.Controls.SetChildIndex(Me.SwLabel6, 0)
        Me.Controls.SetChildIndex(Me.cmbButtonColor, 0)
        Me.Controls.SetChildIndex(Me.txtNoteTypeColor, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtDescription As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtNoteId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents cmbStatus As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtMessage As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel8 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbButtonColor As Melralin.Solutions.swColorPicker.ColorPicker
    Friend WithEvents SwLabel6 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtNoteTypeColor As Melralin.Solutions.swWindowControls.swTextBox
End Class
