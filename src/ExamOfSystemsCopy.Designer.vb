<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExamOfSystemsCopy
    Inherits melralin.solutions.swfrmStandard.swfrmStandard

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
    Friend WithEvents pbCopy As melralin.solutions.swWindowControls.swButtonGeneric
    Friend WithEvents lvEOSOptions As melralin.solutions.swWindowControls.swListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pbCopy = New melralin.solutions.swWindowControls.swButtonGeneric
        Me.lvEOSOptions = New melralin.solutions.swWindowControls.swListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.lblExamOfSystemsTitle = New melralin.solutions.swWindowControls.swLabel
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.pbCopy)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 440)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbCopy, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        '
        'pbCopy
        '
        Me.pbCopy.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbCopy.Location = New System.Drawing.Point(8, 103)
        Me.pbCopy.Name = "pbCopy"
        Me.pbCopy.Size = New System.Drawing.Size(64, 64)
        Me.pbCopy.TabIndex = 3
        Me.pbCopy.Text = "Copy"
        Me.pbCopy.ZControlId = 0
        '
        'lvEOSOptions
        '
        Me.lvEOSOptions.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader2})
        Me.lvEOSOptions.FullRowSelect = True
        Me.lvEOSOptions.GridLines = True
        Me.lvEOSOptions.HideSelection = False
        Me.lvEOSOptions.Location = New System.Drawing.Point(88, 41)
        Me.lvEOSOptions.Name = "lvEOSOptions"
        Me.lvEOSOptions.Size = New System.Drawing.Size(563, 391)
        Me.lvEOSOptions.TabIndex = 2
        Me.lvEOSOptions.UseCompatibleStateImageBehavior = False
        Me.lvEOSOptions.View = System.Windows.Forms.View.Details
        Me.lvEOSOptions.ZAllowDelete = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Description"
        Me.ColumnHeader3.Width = 435
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.DisplayIndex = 3
        Me.ColumnHeader4.Text = "Status"
        Me.ColumnHeader4.Width = 98
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.DisplayIndex = 2
        Me.ColumnHeader2.Text = "Seq"
        Me.ColumnHeader2.Width = 0
        '
        'lblExamOfSystemsTitle
        '
        Me.lblExamOfSystemsTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblExamOfSystemsTitle.Location = New System.Drawing.Point(86, 9)
        Me.lblExamOfSystemsTitle.Name = "lblExamOfSystemsTitle"
        Me.lblExamOfSystemsTitle.Size = New System.Drawing.Size(565, 23)
        Me.lblExamOfSystemsTitle.TabIndex = 237
        Me.lblExamOfSystemsTitle.Text = "System:"
        Me.lblExamOfSystemsTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExamOfSystemsTitle.ZControlId = 0
        '
        'ExamOfSystemsCopy
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.CancelButton = Nothing
        Me.ClientSize = New System.Drawing.Size(663, 440)
        Me.Controls.Add(Me.lblExamOfSystemsTitle)
        Me.Controls.Add(Me.lvEOSOptions)
        Me.Name = "ExamOfSystemsCopy"
        Me.Text = "Exam Of Systems Copy"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.lvEOSOptions, 0)
        Me.Controls.SetChildIndex(Me.lblExamOfSystemsTitle, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblExamOfSystemsTitle As melralin.solutions.swWindowControls.swLabel
End Class
