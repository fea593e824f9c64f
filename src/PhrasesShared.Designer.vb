<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PhrasesShared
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

    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvSharedPhrases As Melralin.Solutions.swWindowControls.swListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pbSelect As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbSearch As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbRemove As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents GroupBox1 As Melralin.Solutions.swWindowControls.swGroupBox
    Friend WithEvents pbView As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents Panel2 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel1 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents cmbScreenPart As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents rbViewOnlyMyContributions As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbViewAllContributions As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbViewSpecificArea As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbViewAllAreas As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents rbOCATemplates As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.pbSelect = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pbSearch = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.lvSharedPhrases = New Melralin.Solutions.swWindowControls.swListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.pbRemove = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.GroupBox1 = New Melralin.Solutions.swWindowControls.swGroupBox
        Me.cmbScreenPart = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwPanel1 = New Melralin.Solutions.swWindowControls.swPanel
        Me.rbViewSpecificArea = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbViewAllAreas = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.Panel2 = New Melralin.Solutions.swWindowControls.swPanel
        Me.rbViewOnlyMyContributions = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbViewAllContributions = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.pbView = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.rbOCATemplates = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SwPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.pbView)
        Me.pnlStandard.Controls.Add(Me.pbRemove)
        Me.pnlStandard.Controls.Add(Me.pbSelect)
        Me.pnlStandard.Controls.Add(Me.pbSearch)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 520)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbSearch, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbSelect, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbRemove, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbView, 0)
        '
        'pbSelect
        '
        Me.pbSelect.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbSelect.Location = New System.Drawing.Point(8, 248)
        Me.pbSelect.Name = "pbSelect"
        Me.pbSelect.Size = New System.Drawing.Size(64, 64)
        Me.pbSelect.TabIndex = 4
        Me.pbSelect.Text = "Select"
        Me.pbSelect.ZControlId = 0
        '
        'pbSearch
        '
        Me.pbSearch.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbSearch.Location = New System.Drawing.Point(8, 103)
        Me.pbSearch.Name = "pbSearch"
        Me.pbSearch.Size = New System.Drawing.Size(64, 64)
        Me.pbSearch.TabIndex = 3
        Me.pbSearch.Text = "Search"
        Me.pbSearch.ZControlId = 0
        '
        'lvSharedPhrases
        '
        Me.lvSharedPhrases.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader4, Me.ColumnHeader3, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.lvSharedPhrases.FullRowSelect = True
        Me.lvSharedPhrases.GridLines = True
        Me.lvSharedPhrases.HideSelection = False
        Me.lvSharedPhrases.Location = New System.Drawing.Point(88, 104)
        Me.lvSharedPhrases.MultiSelect = False
        Me.lvSharedPhrases.Name = "lvSharedPhrases"
        Me.lvSharedPhrases.Size = New System.Drawing.Size(800, 408)
        Me.lvSharedPhrases.TabIndex = 2
        Me.lvSharedPhrases.UseCompatibleStateImageBehavior = False
        Me.lvSharedPhrases.View = System.Windows.Forms.View.Details
        Me.lvSharedPhrases.ZAllowDelete = True
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Area"
        Me.ColumnHeader2.Width = 215
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Code"
        Me.ColumnHeader4.Width = 113
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Phrase"
        Me.ColumnHeader3.Width = 442
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "comments"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader5.Width = 0
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "screenpartid"
        Me.ColumnHeader6.Width = 0
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "createDt"
        Me.ColumnHeader7.Width = 0
        '
        'pbRemove
        '
        Me.pbRemove.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbRemove.Location = New System.Drawing.Point(8, 352)
        Me.pbRemove.Name = "pbRemove"
        Me.pbRemove.Size = New System.Drawing.Size(64, 64)
        Me.pbRemove.TabIndex = 10
        Me.pbRemove.Text = "Remove"
        Me.pbRemove.ZControlId = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbScreenPart)
        Me.GroupBox1.Controls.Add(Me.SwPanel1)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Location = New System.Drawing.Point(88, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(800, 88)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search Criteria"
        '
        'cmbScreenPart
        '
        Me.cmbScreenPart.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScreenPart.Location = New System.Drawing.Point(424, 56)
        Me.cmbScreenPart.Name = "cmbScreenPart"
        Me.cmbScreenPart.Size = New System.Drawing.Size(368, 26)
        Me.cmbScreenPart.TabIndex = 54
        Me.cmbScreenPart.ZColumnName = "screen_part_id"
        Me.cmbScreenPart.ZComboBoxId = 13
        Me.cmbScreenPart.ZControlId = 0
        Me.cmbScreenPart.ZDataType = "Number"
        Me.cmbScreenPart.ZIsKey = False
        Me.cmbScreenPart.ZTableName = Nothing
        '
        'SwPanel1
        '
        Me.SwPanel1.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel1.Controls.Add(Me.rbViewSpecificArea)
        Me.SwPanel1.Controls.Add(Me.rbViewAllAreas)
        Me.SwPanel1.Location = New System.Drawing.Point(24, 56)
        Me.SwPanel1.Name = "SwPanel1"
        Me.SwPanel1.Size = New System.Drawing.Size(408, 24)
        Me.SwPanel1.TabIndex = 53
        Me.SwPanel1.ZPanelType = 1
        '
        'rbViewSpecificArea
        '
        Me.rbViewSpecificArea.BackColor = System.Drawing.Color.Transparent
        Me.rbViewSpecificArea.Location = New System.Drawing.Point(192, 0)
        Me.rbViewSpecificArea.Name = "rbViewSpecificArea"
        Me.rbViewSpecificArea.Size = New System.Drawing.Size(232, 24)
        Me.rbViewSpecificArea.TabIndex = 1
        Me.rbViewSpecificArea.Text = "Limit List To Specific Area"
        Me.rbViewSpecificArea.UseVisualStyleBackColor = False
        Me.rbViewSpecificArea.ZCheckedColor = 0
        Me.rbViewSpecificArea.ZColumnName = "drinker"
        Me.rbViewSpecificArea.ZControlId = 0
        Me.rbViewSpecificArea.ZDatabaseValue = Nothing
        Me.rbViewSpecificArea.ZFamily = 0
        Me.rbViewSpecificArea.ZIsKey = False
        Me.rbViewSpecificArea.ZSaveValue = Nothing
        Me.rbViewSpecificArea.ZTableName = Nothing
        '
        'rbViewAllAreas
        '
        Me.rbViewAllAreas.BackColor = System.Drawing.Color.Transparent
        Me.rbViewAllAreas.Location = New System.Drawing.Point(0, 0)
        Me.rbViewAllAreas.Name = "rbViewAllAreas"
        Me.rbViewAllAreas.Size = New System.Drawing.Size(168, 24)
        Me.rbViewAllAreas.TabIndex = 0
        Me.rbViewAllAreas.Text = "View All Areas"
        Me.rbViewAllAreas.UseVisualStyleBackColor = False
        Me.rbViewAllAreas.ZCheckedColor = 0
        Me.rbViewAllAreas.ZColumnName = ""
        Me.rbViewAllAreas.ZControlId = 0
        Me.rbViewAllAreas.ZDatabaseValue = Nothing
        Me.rbViewAllAreas.ZFamily = 1
        Me.rbViewAllAreas.ZIsKey = False
        Me.rbViewAllAreas.ZSaveValue = Nothing
        Me.rbViewAllAreas.ZTableName = Nothing
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.rbOCATemplates)
        Me.Panel2.Controls.Add(Me.rbViewOnlyMyContributions)
        Me.Panel2.Controls.Add(Me.rbViewAllContributions)
        Me.Panel2.Location = New System.Drawing.Point(24, 24)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(676, 24)
        Me.Panel2.TabIndex = 42
        Me.Panel2.ZPanelType = 1
        '
        'rbViewOnlyMyContributions
        '
        Me.rbViewOnlyMyContributions.BackColor = System.Drawing.Color.Transparent
        Me.rbViewOnlyMyContributions.Location = New System.Drawing.Point(192, 0)
        Me.rbViewOnlyMyContributions.Name = "rbViewOnlyMyContributions"
        Me.rbViewOnlyMyContributions.Size = New System.Drawing.Size(232, 24)
        Me.rbViewOnlyMyContributions.TabIndex = 1
        Me.rbViewOnlyMyContributions.Text = "View Only My Contributions"
        Me.rbViewOnlyMyContributions.UseVisualStyleBackColor = False
        Me.rbViewOnlyMyContributions.ZCheckedColor = 0
        Me.rbViewOnlyMyContributions.ZColumnName = "drinker"
        Me.rbViewOnlyMyContributions.ZControlId = 0
        Me.rbViewOnlyMyContributions.ZDatabaseValue = Nothing
        Me.rbViewOnlyMyContributions.ZFamily = 0
        Me.rbViewOnlyMyContributions.ZIsKey = False
        Me.rbViewOnlyMyContributions.ZSaveValue = Nothing
        Me.rbViewOnlyMyContributions.ZTableName = Nothing
        '
        'rbViewAllContributions
        '
        Me.rbViewAllContributions.BackColor = System.Drawing.Color.Transparent
        Me.rbViewAllContributions.Location = New System.Drawing.Point(0, 0)
        Me.rbViewAllContributions.Name = "rbViewAllContributions"
        Me.rbViewAllContributions.Size = New System.Drawing.Size(168, 24)
        Me.rbViewAllContributions.TabIndex = 0
        Me.rbViewAllContributions.Text = "View All Contributions"
        Me.rbViewAllContributions.UseVisualStyleBackColor = False
        Me.rbViewAllContributions.ZCheckedColor = 0
        Me.rbViewAllContributions.ZColumnName = ""
        Me.rbViewAllContributions.ZControlId = 0
        Me.rbViewAllContributions.ZDatabaseValue = Nothing
        Me.rbViewAllContributions.ZFamily = 1
        Me.rbViewAllContributions.ZIsKey = False
        Me.rbViewAllContributions.ZSaveValue = Nothing
        Me.rbViewAllContributions.ZTableName = Nothing
        '
        'pbView
        '
        Me.pbView.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbView.Location = New System.Drawing.Point(8, 176)
        Me.pbView.Name = "pbView"
        Me.pbView.Size = New System.Drawing.Size(64, 64)
        Me.pbView.TabIndex = 11
        Me.pbView.Text = "View"
        Me.pbView.ZControlId = 0
        '
        'rbOCATemplates
        '
        Me.rbOCATemplates.BackColor = System.Drawing.Color.Transparent
        Me.rbOCATemplates.Location = New System.Drawing.Point(429, 0)
        Me.rbOCATemplates.Name = "rbOCATemplates"
        Me.rbOCATemplates.Size = New System.Drawing.Size(232, 24)
        Me.rbOCATemplates.TabIndex = 2
        Me.rbOCATemplates.Text = "View OCA Templates"
        Me.rbOCATemplates.UseVisualStyleBackColor = False
        Me.rbOCATemplates.ZCheckedColor = 0
        Me.rbOCATemplates.ZColumnName = "drinker"
        Me.rbOCATemplates.ZControlId = 0
        Me.rbOCATemplates.ZDatabaseValue = Nothing
        Me.rbOCATemplates.ZFamily = 0
        Me.rbOCATemplates.ZIsKey = False
        Me.rbOCATemplates.ZSaveValue = Nothing
        Me.rbOCATemplates.ZTableName = Nothing
        '
        'PhrasesShared
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.CancelButton = Nothing
        Me.ClientSize = New System.Drawing.Size(898, 520)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lvSharedPhrases)
        Me.Name = "PhrasesShared"
        Me.Text = "Shared Phrases"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.lvSharedPhrases, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.SwPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
