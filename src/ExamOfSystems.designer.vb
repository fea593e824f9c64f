<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class ExamOfSystems
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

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
    Friend WithEvents pbConfig As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents lvEOS As Melralin.Solutions.swWindowControls.swListView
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
        Me.pbConfig = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.lvEOS = New Melralin.Solutions.swWindowControls.swListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.pbConfig)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 440)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbConfig, 0)
        '
        'pbConfig
        '
        Me.pbConfig.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbConfig.Location = New System.Drawing.Point(8, 103)
        Me.pbConfig.Name = "pbConfig"
        Me.pbConfig.Size = New System.Drawing.Size(64, 64)
        Me.pbConfig.TabIndex = 3
        Me.pbConfig.Text = "Config"
        Me.pbConfig.ZControlId = CType(0, Short)
        '
        'lvEOS
        '
        Me.lvEOS.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader3, Me.ColumnHeader2})
        Me.lvEOS.FullRowSelect = True
        Me.lvEOS.GridLines = True
        Me.lvEOS.HideSelection = False
        Me.lvEOS.Location = New System.Drawing.Point(88, 8)
        Me.lvEOS.MultiSelect = False
        Me.lvEOS.Name = "lvEOS"
        Me.lvEOS.Size = New System.Drawing.Size(464, 424)
        Me.lvEOS.TabIndex = 2
        Me.lvEOS.UseCompatibleStateImageBehavior = False
        Me.lvEOS.View = System.Windows.Forms.View.Details
        Me.lvEOS.ZAllowDelete = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Areas"
        Me.ColumnHeader3.Width = 435
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Seq"
        Me.ColumnHeader2.Width = 0
        '
        'ExamOfSystems
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.CancelButton = Nothing
        Me.ClientSize = New System.Drawing.Size(562, 440)
        Me.Controls.Add(Me.lvEOS)
        Me.Name = "ExamOfSystems"
        Me.Text = "Examination Of Systems"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.lvEOS, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
