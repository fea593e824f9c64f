<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Insurance
#Region " Windows Form Designer generated code "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)

        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.pbEdit = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pbNew = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.lvInsurance = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.pbModifiers = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.btnAllowedProfiles = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.cbIncludeInactive = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.btnAllowedProfiles)
        Me.pnlStandard.Controls.Add(Me.pbModifiers)
        Me.pnlStandard.Controls.Add(Me.pbEdit)
        Me.pnlStandard.Controls.Add(Me.pbNew)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 422)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbNew, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbEdit, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbModifiers, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnAllowedProfiles, 0)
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
        Me.pbNew.Location = New System.Drawing.Point(8, 104)
        Me.pbNew.Name = "pbNew"
        Me.pbNew.Size = New System.Drawing.Size(64, 64)
        Me.pbNew.TabIndex = 3
        Me.pbNew.Text = "New"
        Me.pbNew.ZControlId = 0
        '
        'lvInsurance
        '
        Me.lvInsurance.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.lvInsurance.FullRowSelect = True
        Me.lvInsurance.GridLines = True
        Me.lvInsurance.HideSelection = False
        Me.lvInsurance.Location = New System.Drawing.Point(88, 40)
        Me.lvInsurance.MultiSelect = False
        Me.lvInsurance.Name = "lvInsurance"
        Me.lvInsurance.Size = New System.Drawing.Size(913, 382)
        Me.lvInsurance.TabIndex = 2
        Me.lvInsurance.UseCompatibleStateImageBehavior = False
        Me.lvInsurance.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Name"
        Me.ColumnHeader2.Width = 336
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "State"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Address"
        Me.ColumnHeader4.Width = 256
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Phone"
        Me.ColumnHeader5.Width = 120
        '
        'pbModifiers
        '
        Me.pbModifiers.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbModifiers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pbModifiers.Location = New System.Drawing.Point(8, 248)
        Me.pbModifiers.Name = "pbModifiers"
        Me.pbModifiers.Size = New System.Drawing.Size(64, 64)
        Me.pbModifiers.TabIndex = 5
        Me.pbModifiers.Text = "Modifiers"
        Me.pbModifiers.ZControlId = 0
        '
        'btnAllowedProfiles
        '
        Me.btnAllowedProfiles.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnAllowedProfiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAllowedProfiles.Location = New System.Drawing.Point(8, 321)
        Me.btnAllowedProfiles.Name = "btnAllowedProfiles"
        Me.btnAllowedProfiles.Size = New System.Drawing.Size(64, 64)
        Me.btnAllowedProfiles.TabIndex = 6
        Me.btnAllowedProfiles.Text = "Allowed Profiles"
        Me.btnAllowedProfiles.ZControlId = 0
        '
        'cbIncludeInactive
        '
        Me.cbIncludeInactive.BackColor = System.Drawing.Color.Transparent
        Me.cbIncludeInactive.Location = New System.Drawing.Point(805, 8)
        Me.cbIncludeInactive.Name = "cbIncludeInactive"
        Me.cbIncludeInactive.Size = New System.Drawing.Size(144, 24)
        Me.cbIncludeInactive.TabIndex = 14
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
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Status"
        Me.ColumnHeader6.Width = 76
        '
        'Insurance
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.CancelButton = Nothing
        Me.ClientSize = New System.Drawing.Size(1005, 422)
        Me.Controls.Add(Me.cbIncludeInactive)
        Me.Controls.Add(Me.lvInsurance)
        Me.Name = "Insurance"
        Me.Text = "Insurance & Payers"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.lvInsurance, 0)
        Me.Controls.SetChildIndex(Me.cbIncludeInactive, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

    Dim components As System.ComponentModel.IContainer
    Friend WithEvents pbEdit As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbNew As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvInsurance As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnAllowedProfiles As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents cbIncludeInactive As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pbModifiers As Melralin.Solutions.swWindowControls.swButtonGeneric
End Class
