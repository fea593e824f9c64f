Partial Class DynamicCombos
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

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

    Friend WithEvents pbEdit As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbNew As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvDynamicCombos As Melralin.Solutions.swWindowControls.swListView
    Friend WithEvents lvText As Melralin.Solutions.swWindowControls.swListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pbRemove As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnDown As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnUp As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmbScreens As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel6 As Melralin.Solutions.swWindowControls.swLabel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DynamicCombos))
        Me.pbEdit = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pbNew = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.lvDynamicCombos = New Melralin.Solutions.swWindowControls.swListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.lvText = New Melralin.Solutions.swWindowControls.swListView
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.pbRemove = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.btnDown = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.btnUp = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.cmbScreens = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel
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
        Me.pnlStandard.Controls.Add(Me.btnDown)
        Me.pnlStandard.Controls.Add(Me.btnUp)
        Me.pnlStandard.Controls.Add(Me.pbRemove)
        Me.pnlStandard.Controls.Add(Me.pbEdit)
        Me.pnlStandard.Controls.Add(Me.pbNew)
        Me.pnlStandard.Name = "pnlStandard"
        Me.pnlStandard.Size = New System.Drawing.Size(80, 452)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbNew, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbEdit, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbRemove, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnUp, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnDown, 0)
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
        'lvDynamicCombos
        '
        Me.lvDynamicCombos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvDynamicCombos.FullRowSelect = True
        Me.lvDynamicCombos.GridLines = True
        Me.lvDynamicCombos.HideSelection = False
        Me.lvDynamicCombos.Location = New System.Drawing.Point(88, 48)
        Me.lvDynamicCombos.MultiSelect = False
        Me.lvDynamicCombos.Name = "lvDynamicCombos"
        Me.lvDynamicCombos.Size = New System.Drawing.Size(296, 400)
        Me.lvDynamicCombos.TabIndex = 2
        Me.lvDynamicCombos.View = System.Windows.Forms.View.Details
        Me.lvDynamicCombos.ZAllowDelete = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Option"
        Me.ColumnHeader2.Width = 271
        '
        'lvText
        '
        Me.lvText.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvText.FullRowSelect = True
        Me.lvText.GridLines = True
        Me.lvText.HideSelection = False
        Me.lvText.Location = New System.Drawing.Point(384, 48)
        Me.lvText.MultiSelect = False
        Me.lvText.Name = "lvText"
        Me.lvText.Size = New System.Drawing.Size(584, 400)
        Me.lvText.TabIndex = 6
        Me.lvText.View = System.Windows.Forms.View.Details
        Me.lvText.ZAllowDelete = False
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Width = 0
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Text"
        Me.ColumnHeader4.Width = 473
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Sequence"
        Me.ColumnHeader5.Width = 81
        '
        'pbRemove
        '
        Me.pbRemove.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbRemove.Location = New System.Drawing.Point(8, 248)
        Me.pbRemove.Name = "pbRemove"
        Me.pbRemove.TabIndex = 5
        Me.pbRemove.Text = "Remove"
        '
        'btnDown
        '
        Me.btnDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDown.Location = New System.Drawing.Point(8, 384)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(64, 48)
        Me.btnDown.TabIndex = 10
        Me.btnDown.Text = "Down"
        Me.btnDown.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnUp
        '
        Me.btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUp.Location = New System.Drawing.Point(8, 336)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(64, 48)
        Me.btnUp.TabIndex = 9
        Me.btnUp.Text = "Up"
        Me.btnUp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbScreens
        '
        Me.cmbScreens.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScreens.Location = New System.Drawing.Point(160, 16)
        Me.cmbScreens.Name = "cmbScreens"
        Me.cmbScreens.Size = New System.Drawing.Size(360, 26)
        Me.cmbScreens.TabIndex = 51
        Me.cmbScreens.ZColumnName = Nothing
        Me.cmbScreens.ZComboBoxId = 0
        Me.cmbScreens.ZControlId = 0
        Me.cmbScreens.ZDataType = Nothing
        Me.cmbScreens.ZIsKey = False
        Me.cmbScreens.ZTableName = Nothing
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(96, 16)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(64, 23)
        Me.SwLabel6.TabIndex = 64
        Me.SwLabel6.Text = "Screen:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DynamicCombos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.CancelButton = Nothing
        Me.ClientSize = New System.Drawing.Size(978, 452)
        Me.Controls.Add(Me.SwLabel6)
        Me.Controls.Add(Me.cmbScreens)
        Me.Controls.Add(Me.lvText)
        Me.Controls.Add(Me.lvDynamicCombos)
        Me.Name = "DynamicCombos"
        Me.Text = "Dynamic Options"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.lvDynamicCombos, 0)
        Me.Controls.SetChildIndex(Me.lvText, 0)
        Me.Controls.SetChildIndex(Me.cmbScreens, 0)
        Me.Controls.SetChildIndex(Me.SwLabel6, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
