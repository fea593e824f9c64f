Partial Class OrderOptions
    Inherits melralin.solutions.swfrmStandard.swfrmStandard

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    friend WithEvents pbEdit As Melralin.Solutions.swWindowControls.swButtonGeneric
    friend WithEvents pbNew As Melralin.Solutions.swWindowControls.swButtonGeneric
    friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    friend WithEvents lvOrderOptions As Melralin.Solutions.swWindowControls.swListView
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.pbEdit = New Melralin.Solutions.swWindowControls.swButtonGeneric
    Me.pbNew = New Melralin.Solutions.swWindowControls.swButtonGeneric
    Me.lvOrderOptions = New Melralin.Solutions.swWindowControls.swListView
    Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
    Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
    Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
    Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
    Me.pnlStandard.SuspendLayout()
    CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'swButtonClose
    '
    Me.swButtonClose.Name = "swButtonClose"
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
    Me.pbNew.Location = New System.Drawing.Point(8, 103)
    Me.pbNew.Name = "pbNew"
    Me.pbNew.TabIndex = 3
    Me.pbNew.Text = "New"
    '
    'lvOrderOptions
    '
    Me.lvOrderOptions.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader4, Me.ColumnHeader3})
    Me.lvOrderOptions.FullRowSelect = True
    Me.lvOrderOptions.GridLines = True
    Me.lvOrderOptions.HideSelection = False
    Me.lvOrderOptions.Location = New System.Drawing.Point(88, 7)
    Me.lvOrderOptions.MultiSelect = False
    Me.lvOrderOptions.Name = "lvOrderOptions"
    Me.lvOrderOptions.Size = New System.Drawing.Size(704, 328)
    Me.lvOrderOptions.TabIndex = 2
    Me.lvOrderOptions.View = System.Windows.Forms.View.Details
    Me.lvOrderOptions.ZAllowDelete = False
    '
    'ColumnHeader1
    '
    Me.ColumnHeader1.Width = 0
    '
    'ColumnHeader2
    '
    Me.ColumnHeader2.Text = "Description"
    Me.ColumnHeader2.Width = 449
    '
    'ColumnHeader4
    '
    Me.ColumnHeader4.Text = "Type"
    Me.ColumnHeader4.Width = 122
    '
    'ColumnHeader3
    '
    Me.ColumnHeader3.Text = "Status"
    Me.ColumnHeader3.Width = 102
    '
    'OrderOptions
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
    Me.CancelButton = Nothing
    Me.ClientSize = New System.Drawing.Size(810, 342)
    Me.Controls.Add(Me.lvOrderOptions)
    Me.Name = "OrderOptions"
    Me.Text = "Order Options"
    Me.Controls.SetChildIndex(Me.pnlStandard, 0)
    Me.Controls.SetChildIndex(Me.lvOrderOptions, 0)
    Me.pnlStandard.ResumeLayout(False)
    CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
End Class
