<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KioskTranslations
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pbConfig As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pbEdit As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvLanguages As Melralin.Solutions.swWindowControls.swListView
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pbConfig = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.lvLanguages = New Melralin.Solutions.swWindowControls.swListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.pbEdit = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.pbConfig)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbConfig, 0)
        '
        'pbConfig
        '
        Me.pbConfig.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbConfig.Location = New System.Drawing.Point(8, 132)
        Me.pbConfig.Name = "pbConfig"
        Me.pbConfig.Size = New System.Drawing.Size(64, 64)
        Me.pbConfig.TabIndex = 4
        Me.pbConfig.Text = "Config"
        Me.pbConfig.ZControlId = 0
        '
        'lvLanguages
        '
        Me.lvLanguages.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvLanguages.FullRowSelect = True
        Me.lvLanguages.GridLines = True
        Me.lvLanguages.HideSelection = False
        Me.lvLanguages.Location = New System.Drawing.Point(86, 8)
        Me.lvLanguages.MultiSelect = False
        Me.lvLanguages.Name = "lvLanguages"
        Me.lvLanguages.Size = New System.Drawing.Size(416, 328)
        Me.lvLanguages.TabIndex = 2
        Me.lvLanguages.UseCompatibleStateImageBehavior = False
        Me.lvLanguages.View = System.Windows.Forms.View.Details
        Me.lvLanguages.ZAllowDelete = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Languages"
        Me.ColumnHeader2.Width = 246
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Translated"
        Me.ColumnHeader3.Width = 84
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
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Status"
        Me.ColumnHeader4.Width = 69
        '
        'KioskTranslations
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.CancelButton = Nothing
        Me.ClientSize = New System.Drawing.Size(512, 342)
        Me.Controls.Add(Me.lvLanguages)
        Me.Name = "KioskTranslations"
        Me.Text = "Kiosk Translations"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.lvLanguages, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
