Partial Class DiagnosticCodes
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    'Form overrides dispose to clean up the component list.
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

    Friend WithEvents pbEdit As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbNew As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvDiagnosisCodes As melralin.solutions.swWindowControls.swListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel3 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents rbAll As melralin.solutions.swWindowControls.swRadioButton
    Friend WithEvents rbICD9 As melralin.solutions.swWindowControls.swRadioButton
    Friend WithEvents rbICD10 As melralin.solutions.swWindowControls.swRadioButton
    Friend WithEvents SwLabel5 As melralin.solutions.swWindowControls.swLabel
    Friend WithEvents cbIncludeInactive As melralin.solutions.swWindowControls.swCheckBox
    Friend WithEvents pbCategory As Melralin.Solutions.swWindowControls.swButtonGeneric

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pbEdit = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.pbNew = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.lvDiagnosisCodes = New Melralin.Solutions.swWindowControls.swListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.pbCategory = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.Panel3 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.rbAll = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.rbICD9 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.rbICD10 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cbIncludeInactive = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.pbCategory)
        Me.pnlStandard.Controls.Add(Me.pbEdit)
        Me.pnlStandard.Controls.Add(Me.pbNew)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbNew, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbEdit, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbCategory, 0)
        '
        'pbEdit
        '
        Me.pbEdit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbEdit.Location = New System.Drawing.Point(8, 175)
        Me.pbEdit.Name = "pbEdit"
        Me.pbEdit.Size = New System.Drawing.Size(64, 64)
        Me.pbEdit.TabIndex = 4
        Me.pbEdit.Text = "Edit"
        Me.pbEdit.ZControlId = 0
        '
        'pbNew
        '
        Me.pbNew.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbNew.Location = New System.Drawing.Point(8, 103)
        Me.pbNew.Name = "pbNew"
        Me.pbNew.Size = New System.Drawing.Size(64, 64)
        Me.pbNew.TabIndex = 3
        Me.pbNew.Text = "New"
        Me.pbNew.ZControlId = 0
        '
        'lvDiagnosisCodes
        '
        Me.lvDiagnosisCodes.CausesValidation = False
        Me.lvDiagnosisCodes.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvDiagnosisCodes.FullRowSelect = True
        Me.lvDiagnosisCodes.GridLines = True
        Me.lvDiagnosisCodes.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvDiagnosisCodes.HideSelection = False
        Me.lvDiagnosisCodes.Location = New System.Drawing.Point(88, 31)
        Me.lvDiagnosisCodes.MultiSelect = False
        Me.lvDiagnosisCodes.Name = "lvDiagnosisCodes"
        Me.lvDiagnosisCodes.Size = New System.Drawing.Size(648, 305)
        Me.lvDiagnosisCodes.TabIndex = 2
        Me.lvDiagnosisCodes.UseCompatibleStateImageBehavior = False
        Me.lvDiagnosisCodes.View = System.Windows.Forms.View.Details
        Me.lvDiagnosisCodes.ZAllowDelete = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Code"
        Me.ColumnHeader2.Width = 108
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Description"
        Me.ColumnHeader3.Width = 426
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Status"
        Me.ColumnHeader4.Width = 89
        '
        'pbCategory
        '
        Me.pbCategory.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pbCategory.Location = New System.Drawing.Point(8, 264)
        Me.pbCategory.Name = "pbCategory"
        Me.pbCategory.Size = New System.Drawing.Size(64, 64)
        Me.pbCategory.TabIndex = 5
        Me.pbCategory.Text = "Category"
        Me.pbCategory.ZControlId = 0
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.rbAll)
        Me.Panel3.Controls.Add(Me.rbICD9)
        Me.Panel3.Controls.Add(Me.rbICD10)
        Me.Panel3.Location = New System.Drawing.Point(145, 7)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(344, 24)
        Me.Panel3.TabIndex = 87
        Me.Panel3.ZColumnName = ""
        Me.Panel3.ZPanelType = 1
        '
        'rbAll
        '
        Me.rbAll.BackColor = System.Drawing.Color.Transparent
        Me.rbAll.Location = New System.Drawing.Point(3, 0)
        Me.rbAll.Name = "rbAll"
        Me.rbAll.Size = New System.Drawing.Size(75, 24)
        Me.rbAll.TabIndex = 2
        Me.rbAll.Text = "All"
        Me.rbAll.UseVisualStyleBackColor = False
        Me.rbAll.ZCheckedColor = 0
        Me.rbAll.ZColumnName = ""
        Me.rbAll.ZControlId = 0
        Me.rbAll.ZDatabaseValue = Nothing
        Me.rbAll.ZFamily = 1
        Me.rbAll.ZIsKey = False
        Me.rbAll.ZSaveValue = ""
        Me.rbAll.ZTableName = Nothing
        '
        'rbICD9
        '
        Me.rbICD9.BackColor = System.Drawing.Color.Transparent
        Me.rbICD9.Location = New System.Drawing.Point(105, 0)
        Me.rbICD9.Name = "rbICD9"
        Me.rbICD9.Size = New System.Drawing.Size(112, 24)
        Me.rbICD9.TabIndex = 1
        Me.rbICD9.Text = "ICD 9"
        Me.rbICD9.UseVisualStyleBackColor = False
        Me.rbICD9.ZCheckedColor = 0
        Me.rbICD9.ZColumnName = ""
        Me.rbICD9.ZControlId = 0
        Me.rbICD9.ZDatabaseValue = Nothing
        Me.rbICD9.ZFamily = 1
        Me.rbICD9.ZIsKey = False
        Me.rbICD9.ZSaveValue = ""
        Me.rbICD9.ZTableName = Nothing
        '
        'rbICD10
        '
        Me.rbICD10.BackColor = System.Drawing.Color.Transparent
        Me.rbICD10.Location = New System.Drawing.Point(217, 0)
        Me.rbICD10.Name = "rbICD10"
        Me.rbICD10.Size = New System.Drawing.Size(104, 24)
        Me.rbICD10.TabIndex = 1
        Me.rbICD10.Text = "ICD 10"
        Me.rbICD10.UseVisualStyleBackColor = False
        Me.rbICD10.ZCheckedColor = 0
        Me.rbICD10.ZColumnName = ""
        Me.rbICD10.ZControlId = 0
        Me.rbICD10.ZDatabaseValue = Nothing
        Me.rbICD10.ZFamily = 0
        Me.rbICD10.ZIsKey = False
        Me.rbICD10.ZSaveValue = ""
        Me.rbICD10.ZTableName = Nothing
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Location = New System.Drawing.Point(86, 9)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(128, 16)
        Me.SwLabel5.TabIndex = 86
        Me.SwLabel5.Text = "Codes:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'cbIncludeInactive
        '
        Me.cbIncludeInactive.BackColor = System.Drawing.Color.Transparent
        Me.cbIncludeInactive.Location = New System.Drawing.Point(592, 6)
        Me.cbIncludeInactive.Name = "cbIncludeInactive"
        Me.cbIncludeInactive.Size = New System.Drawing.Size(144, 24)
        Me.cbIncludeInactive.TabIndex = 88
        Me.cbIncludeInactive.Text = "Include InActive"
        Me.cbIncludeInactive.UseVisualStyleBackColor = False
        Me.cbIncludeInactive.ZCheckedColor = 0
        Me.cbIncludeInactive.ZColumnName = ""
        Me.cbIncludeInactive.ZControlId = 0
        Me.cbIncludeInactive.ZDatabaseValue = Nothing
        Me.cbIncludeInactive.ZIsKey = False
        Me.cbIncludeInactive.ZSaveValue = "Y"
        Me.cbIncludeInactive.ZTableName = Nothing
        '
        'DiagnosticCodes
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.CancelButton = Nothing
        Me.ClientSize = New System.Drawing.Size(748, 342)
        Me.Controls.Add(Me.cbIncludeInactive)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.SwLabel5)
        Me.Controls.Add(Me.lvDiagnosisCodes)
        Me.Name = "DiagnosticCodes"
        Me.Text = "Diagnostic Codes"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.lvDiagnosisCodes, 0)
        Me.Controls.SetChildIndex(Me.SwLabel5, 0)
        Me.Controls.SetChildIndex(Me.Panel3, 0)
        Me.Controls.SetChildIndex(Me.cbIncludeInactive, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
