<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WorkflowCategories
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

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
    Friend WithEvents lblWorkflowName As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblSelected As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents btnUp As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents BtnDown As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtWfId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtSequence As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents lvCategoriesSelected As Melralin.Solutions.swWindowControls.swListView
    Friend WithEvents lvCategoriesAvailable As Melralin.Solutions.swWindowControls.swListView
    Friend WithEvents chWfCategoryId As System.Windows.Forms.ColumnHeader
    Friend WithEvents chAvailableWfCategoryId As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtName As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents btnSelect As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnUnSelect As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnNew As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnEdit As Melralin.Solutions.swWindowControls.swButtonGeneric

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(WorkflowCategories))
        Me.lvCategoriesSelected = New Melralin.Solutions.swWindowControls.swListView
        Me.chWfCategoryId = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.lvCategoriesAvailable = New Melralin.Solutions.swWindowControls.swListView
        Me.chAvailableWfCategoryId = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.lblWorkflowName = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtName = New Melralin.Solutions.swWindowControls.swTextBox
        Me.lblSelected = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.btnNew = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.btnEdit = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.btnUp = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.BtnDown = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.btnSelect = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.btnUnSelect = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.txtWfId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtSequence = New Melralin.Solutions.swWindowControls.swTextBox
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.BtnDown)
        Me.pnlStandard.Controls.Add(Me.btnUp)
        Me.pnlStandard.Controls.Add(Me.btnEdit)
        Me.pnlStandard.Controls.Add(Me.btnNew)
        Me.pnlStandard.Name = "pnlStandard"
        Me.pnlStandard.Size = New System.Drawing.Size(80, 424)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnNew, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnEdit, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnUp, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.BtnDown, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        '
        'swButtonClose
        '
        Me.swButtonClose.Name = "swButtonClose"
        '
        'lvCategoriesSelected
        '
        Me.lvCategoriesSelected.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chWfCategoryId, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvCategoriesSelected.FullRowSelect = True
        Me.lvCategoriesSelected.GridLines = True
        Me.lvCategoriesSelected.HideSelection = False
        Me.lvCategoriesSelected.Location = New System.Drawing.Point(96, 80)
        Me.lvCategoriesSelected.MultiSelect = False
        Me.lvCategoriesSelected.Name = "lvCategoriesSelected"
        Me.lvCategoriesSelected.Size = New System.Drawing.Size(328, 336)
        Me.lvCategoriesSelected.TabIndex = 1
        Me.lvCategoriesSelected.View = System.Windows.Forms.View.Details
        '
        'chWfCategoryId
        '
        Me.chWfCategoryId.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Sequence"
        Me.ColumnHeader2.Width = 81
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Category Name"
        Me.ColumnHeader3.Width = 229
        '
        'lvCategoriesAvailable
        '
        Me.lvCategoriesAvailable.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chAvailableWfCategoryId, Me.ColumnHeader1})
        Me.lvCategoriesAvailable.FullRowSelect = True
        Me.lvCategoriesAvailable.GridLines = True
        Me.lvCategoriesAvailable.HideSelection = False
        Me.lvCategoriesAvailable.Location = New System.Drawing.Point(472, 80)
        Me.lvCategoriesAvailable.MultiSelect = False
        Me.lvCategoriesAvailable.Name = "lvCategoriesAvailable"
        Me.lvCategoriesAvailable.Size = New System.Drawing.Size(248, 336)
        Me.lvCategoriesAvailable.TabIndex = 2
        Me.lvCategoriesAvailable.View = System.Windows.Forms.View.Details
        '
        'chAvailableWfCategoryId
        '
        Me.chAvailableWfCategoryId.Width = 0
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Category Name"
        Me.ColumnHeader1.Width = 220
        '
        'lblWorkflowName
        '
        Me.lblWorkflowName.BackColor = System.Drawing.Color.Transparent
        Me.lblWorkflowName.Location = New System.Drawing.Point(96, 16)
        Me.lblWorkflowName.Name = "lblWorkflowName"
        Me.lblWorkflowName.Size = New System.Drawing.Size(136, 23)
        Me.lblWorkflowName.TabIndex = 3
        Me.lblWorkflowName.Text = "Worxflow Name:"
        Me.lblWorkflowName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(240, 16)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(352, 24)
        Me.txtName.TabIndex = 4
        Me.txtName.Text = ""
        Me.txtName.Z_Val_FieldReference = Nothing
        Me.txtName.Z_Val_MaskEdit = ""
        Me.txtName.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtName.Z_Val_Required = False
        Me.txtName.Z_Val_ShowErrorIcon = False
        Me.txtName.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtName.Z_Val_ValidText = Nothing
        Me.txtName.ZColumnName = "name"
        Me.txtName.ZControlId = 0
        Me.txtName.ZDataType = Nothing
        Me.txtName.ZIsKey = False
        Me.txtName.ZNotesMiscKey = False
        Me.txtName.ZScreenPartId = 0
        Me.txtName.ZTableName = Nothing
        '
        'lblSelected
        '
        Me.lblSelected.BackColor = System.Drawing.Color.Transparent
        Me.lblSelected.Location = New System.Drawing.Point(96, 56)
        Me.lblSelected.Name = "lblSelected"
        Me.lblSelected.TabIndex = 5
        Me.lblSelected.Text = "Selected"
        Me.lblSelected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(472, 56)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.TabIndex = 6
        Me.SwLabel1.Text = "Available"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnNew
        '
        Me.btnNew.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnNew.Location = New System.Drawing.Point(8, 112)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.TabIndex = 2
        Me.btnNew.Text = "New"
        '
        'btnEdit
        '
        Me.btnEdit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnEdit.Location = New System.Drawing.Point(8, 176)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.TabIndex = 3
        Me.btnEdit.Text = "Edit"
        '
        'btnUp
        '
        Me.btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUp.Location = New System.Drawing.Point(8, 312)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(64, 48)
        Me.btnUp.TabIndex = 4
        Me.btnUp.Text = "Up"
        Me.btnUp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'BtnDown
        '
        Me.BtnDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnDown.Image = CType(resources.GetObject("BtnDown.Image"), System.Drawing.Image)
        Me.BtnDown.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnDown.Location = New System.Drawing.Point(8, 368)
        Me.BtnDown.Name = "BtnDown"
        Me.BtnDown.Size = New System.Drawing.Size(64, 48)
        Me.BtnDown.TabIndex = 5
        Me.BtnDown.Text = "Down"
        Me.BtnDown.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnSelect
        '
        Me.btnSelect.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSelect.Image = CType(resources.GetObject("btnSelect.Image"), System.Drawing.Image)
        Me.btnSelect.Location = New System.Drawing.Point(432, 184)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(32, 48)
        Me.btnSelect.TabIndex = 7
        '
        'btnUnSelect
        '
        Me.btnUnSelect.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUnSelect.Image = CType(resources.GetObject("btnUnSelect.Image"), System.Drawing.Image)
        Me.btnUnSelect.Location = New System.Drawing.Point(432, 240)
        Me.btnUnSelect.Name = "btnUnSelect"
        Me.btnUnSelect.Size = New System.Drawing.Size(32, 48)
        Me.btnUnSelect.TabIndex = 8
        '
        'txtWfId
        '
        Me.txtWfId.Location = New System.Drawing.Point(608, 8)
        Me.txtWfId.Name = "txtWfId"
        Me.txtWfId.TabIndex = 9
        Me.txtWfId.Text = ""
        Me.txtWfId.Visible = False
        Me.txtWfId.Z_Val_FieldReference = Nothing
        Me.txtWfId.Z_Val_MaskEdit = ""
        Me.txtWfId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtWfId.Z_Val_Required = False
        Me.txtWfId.Z_Val_ShowErrorIcon = False
        Me.txtWfId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtWfId.Z_Val_ValidText = Nothing
        Me.txtWfId.ZColumnName = "wf_id"
        Me.txtWfId.ZControlId = 0
        Me.txtWfId.ZDataType = "Number"
        Me.txtWfId.ZIsKey = True
        Me.txtWfId.ZNotesMiscKey = False
        Me.txtWfId.ZScreenPartId = 0
        Me.txtWfId.ZTableName = Nothing
        '
        'txtSequence
        '
        Me.txtSequence.Location = New System.Drawing.Point(608, 32)
        Me.txtSequence.Name = "txtSequence"
        Me.txtSequence.TabIndex = 10
        Me.txtSequence.Text = ""
        Me.txtSequence.Visible = False
        Me.txtSequence.Z_Val_FieldReference = Nothing
        Me.txtSequence.Z_Val_MaskEdit = ""
        Me.txtSequence.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtSequence.Z_Val_Required = False
        Me.txtSequence.Z_Val_ShowErrorIcon = False
        Me.txtSequence.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtSequence.Z_Val_ValidText = Nothing
        Me.txtSequence.ZColumnName = "sequence"
        Me.txtSequence.ZControlId = 0
        Me.txtSequence.ZDataType = "Number"
        Me.txtSequence.ZIsKey = False
        Me.txtSequence.ZNotesMiscKey = False
        Me.txtSequence.ZScreenPartId = 0
        Me.txtSequence.ZTableName = Nothing
        '
        'WorkflowCategories
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(730, 424)
        Me.Controls.Add(Me.txtSequence)
        Me.Controls.Add(Me.txtWfId)
        Me.Controls.Add(Me.btnUnSelect)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.SwLabel1)
        Me.Controls.Add(Me.lblSelected)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblWorkflowName)
        Me.Controls.Add(Me.lvCategoriesAvailable)
        Me.Controls.Add(Me.lvCategoriesSelected)
        Me.Name = "WorkflowCategories"
        Me.Text = "Worxflow Categories"
        Me.ZTableName = "workflows"
        Me.Controls.SetChildIndex(Me.lvCategoriesSelected, 0)
        Me.Controls.SetChildIndex(Me.lvCategoriesAvailable, 0)
        Me.Controls.SetChildIndex(Me.lblWorkflowName, 0)
        Me.Controls.SetChildIndex(Me.txtName, 0)
        Me.Controls.SetChildIndex(Me.lblSelected, 0)
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.btnSelect, 0)
        Me.Controls.SetChildIndex(Me.btnUnSelect, 0)
        Me.Controls.SetChildIndex(Me.txtWfId, 0)
        Me.Controls.SetChildIndex(Me.txtSequence, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
