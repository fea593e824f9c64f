<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CategoriesEdit
    Inherits melralin.solutions.swFrmStandardSave.swfrmStandardSave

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

    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtDescription As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtCategoryId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtCatType As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtSequenceNo As Melralin.Solutions.swWindowControls.swTextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtDescription = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtCategoryId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtCatType = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtSequenceNo = New Melralin.Solutions.swWindowControls.swTextBox
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Name = "pnlStandard"
        Me.pnlStandard.Size = New System.Drawing.Size(80, 168)
        Me.pnlStandard.TabIndex = 6
        '
        'swButtonClose
        '
        Me.swButtonClose.Name = "swButtonClose"
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(88, 16)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.TabIndex = 2
        Me.SwLabel1.Text = "Description:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(192, 16)
        Me.txtDescription.MaxLength = 40
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(304, 24)
        Me.txtDescription.TabIndex = 3
        Me.txtDescription.Text = ""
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
        'txtCategoryId
        '
        Me.txtCategoryId.Location = New System.Drawing.Point(192, 48)
        Me.txtCategoryId.MaxLength = 14
        Me.txtCategoryId.Name = "txtCategoryId"
        Me.txtCategoryId.Size = New System.Drawing.Size(88, 24)
        Me.txtCategoryId.TabIndex = 13
        Me.txtCategoryId.Text = ""
        Me.txtCategoryId.Visible = False
        Me.txtCategoryId.Z_Val_FieldReference = Nothing
        Me.txtCategoryId.Z_Val_MaskEdit = ""
        Me.txtCategoryId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtCategoryId.Z_Val_Required = False
        Me.txtCategoryId.Z_Val_ShowErrorIcon = False
        Me.txtCategoryId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtCategoryId.Z_Val_ValidText = Nothing
        Me.txtCategoryId.ZColumnName = "category_id"
        Me.txtCategoryId.ZControlId = 0
        Me.txtCategoryId.ZDataType = "Number"
        Me.txtCategoryId.ZIsKey = True
        Me.txtCategoryId.ZNotesMiscKey = False
        Me.txtCategoryId.ZScreenPartId = 0
        Me.txtCategoryId.ZTableName = Nothing
        '
        'txtCatType
        '
        Me.txtCatType.Location = New System.Drawing.Point(296, 48)
        Me.txtCatType.MaxLength = 14
        Me.txtCatType.Name = "txtCatType"
        Me.txtCatType.Size = New System.Drawing.Size(88, 24)
        Me.txtCatType.TabIndex = 14
        Me.txtCatType.Text = ""
        Me.txtCatType.Visible = False
        Me.txtCatType.Z_Val_FieldReference = Nothing
        Me.txtCatType.Z_Val_MaskEdit = ""
        Me.txtCatType.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtCatType.Z_Val_Required = False
        Me.txtCatType.Z_Val_ShowErrorIcon = False
        Me.txtCatType.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtCatType.Z_Val_ValidText = Nothing
        Me.txtCatType.ZColumnName = "cat_type"
        Me.txtCatType.ZControlId = 0
        Me.txtCatType.ZDataType = ""
        Me.txtCatType.ZIsKey = False
        Me.txtCatType.ZNotesMiscKey = False
        Me.txtCatType.ZScreenPartId = 0
        Me.txtCatType.ZTableName = Nothing
        '
        'txtSequenceNo
        '
        Me.txtSequenceNo.Location = New System.Drawing.Point(400, 48)
        Me.txtSequenceNo.MaxLength = 14
        Me.txtSequenceNo.Name = "txtSequenceNo"
        Me.txtSequenceNo.Size = New System.Drawing.Size(88, 24)
        Me.txtSequenceNo.TabIndex = 15
        Me.txtSequenceNo.Text = ""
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
        Me.txtSequenceNo.ZDataType = ""
        Me.txtSequenceNo.ZIsKey = False
        Me.txtSequenceNo.ZNotesMiscKey = False
        Me.txtSequenceNo.ZScreenPartId = 0
        Me.txtSequenceNo.ZTableName = Nothing
        '
        'CategoriesEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(506, 168)
        Me.Controls.Add(Me.txtSequenceNo)
        Me.Controls.Add(Me.txtCatType)
        Me.Controls.Add(Me.txtCategoryId)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "CategoriesEdit"
        Me.Text = "Categories Edit"
        Me.ZScreenId = 502
        Me.ZTableName = "categories"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtCategoryId, 0)
        Me.Controls.SetChildIndex(Me.txtCatType, 0)
        Me.Controls.SetChildIndex(Me.txtSequenceNo, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
