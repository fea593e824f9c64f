Partial Class AuditLogins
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
    Friend WithEvents pbEdit As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbNew As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pbEdit = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pbNew = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.lvAuditLogins = New Melralin.Solutions.swWindowControls.swListView
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.pbEdit)
        Me.pnlStandard.Controls.Add(Me.pbNew)
        Me.pnlStandard.Name = "pnlStandard"
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbNew, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbEdit, 0)
        '
        'swButtonClose
        '
        Me.swButtonClose.Name = "swButtonClose"
        '
        'pbEdit
        '
        Me.pbEdit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbEdit.Location = New System.Drawing.Point(8, 175)
        Me.pbEdit.Name = "pbEdit"
        Me.pbEdit.TabIndex = 4
        Me.pbEdit.Text = "Edit"
        '
        'pbNew
        '
        Me.pbNew.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbNew.Location = New System.Drawing.Point(8, 104)
        Me.pbNew.Name = "pbNew"
        Me.pbNew.TabIndex = 3
        Me.pbNew.Text = "New"
        '
        'lvAuditLogins
        '
        Me.lvAuditLogins.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvAuditLogins.FullRowSelect = True
        Me.lvAuditLogins.GridLines = True
        Me.lvAuditLogins.HideSelection = False
        Me.lvAuditLogins.Location = New System.Drawing.Point(88, 7)
        Me.lvAuditLogins.MultiSelect = False
        Me.lvAuditLogins.Name = "lvAuditLogins"
        Me.lvAuditLogins.Size = New System.Drawing.Size(416, 328)
        Me.lvAuditLogins.TabIndex = 2
        Me.lvAuditLogins.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Name"
        Me.ColumnHeader2.Width = 214
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Login Time"
        Me.ColumnHeader3.Width = 188
        '
        'AuditLogins
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.CancelButton = Nothing
        Me.ClientSize = New System.Drawing.Size(512, 342)
        Me.Controls.Add(Me.lvAuditLogins)
        Me.Name = "AuditLogins"
        Me.Text = "Login Audits"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.lvAuditLogins, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lvAuditLogins As Melralin.Solutions.swWindowControls.swListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
End Class
