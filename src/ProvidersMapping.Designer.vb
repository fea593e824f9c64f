Partial Public Class ProvidersMapping
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents seq_no As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblSelected As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lvSelected As Melralin.Solutions.swWindowControls.swListView
    Friend WithEvents lvAvailable As Melralin.Solutions.swWindowControls.swListView
    Friend WithEvents mappingId As System.Windows.Forms.ColumnHeader
    Friend WithEvents mId As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnSelect As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnUnSelect As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtOfficeId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents lblAvailable As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtCategory As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents btnDown As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnUp As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents colName As System.Windows.Forms.ColumnHeader
    Friend WithEvents providerId As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pId As System.Windows.Forms.ColumnHeader
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProvidersMapping))
        Me.lvSelected = New Melralin.Solutions.swWindowControls.swListView
        Me.mappingId = New System.Windows.Forms.ColumnHeader
        Me.colName = New System.Windows.Forms.ColumnHeader
        Me.providerId = New System.Windows.Forms.ColumnHeader
        Me.seq_no = New System.Windows.Forms.ColumnHeader
        Me.lvAvailable = New Melralin.Solutions.swWindowControls.swListView
        Me.mId = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.pId = New System.Windows.Forms.ColumnHeader
        Me.lblSelected = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblAvailable = New Melralin.Solutions.swWindowControls.swLabel
        Me.btnSelect = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.btnUnSelect = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.txtOfficeId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtCategory = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        Me.btnDown = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.btnUp = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.btnDown)
        Me.pnlStandard.Controls.Add(Me.btnUp)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 456)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnUp, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnDown, 0)
        '
        'lvSelected
        '
        Me.lvSelected.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.mappingId, Me.colName, Me.providerId, Me.seq_no})
        Me.lvSelected.FullRowSelect = True
        Me.lvSelected.GridLines = True
        Me.lvSelected.HideSelection = False
        Me.lvSelected.Location = New System.Drawing.Point(88, 72)
        Me.lvSelected.MultiSelect = False
        Me.lvSelected.Name = "lvSelected"
        Me.lvSelected.Size = New System.Drawing.Size(360, 376)
        Me.lvSelected.TabIndex = 1
        Me.lvSelected.UseCompatibleStateImageBehavior = False
        Me.lvSelected.View = System.Windows.Forms.View.Details
        Me.lvSelected.ZAllowDelete = False
        '
        'mappingId
        '
        Me.mappingId.Width = 0
        '
        'colName
        '
        Me.colName.Text = "Name"
        Me.colName.Width = 341
        '
        'providerId
        '
        Me.providerId.Width = 0
        '
        'seq_no
        '
        Me.seq_no.Width = 0
        '
        'lvAvailable
        '
        Me.lvAvailable.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.mId, Me.ColumnHeader2, Me.pId})
        Me.lvAvailable.FullRowSelect = True
        Me.lvAvailable.GridLines = True
        Me.lvAvailable.HideSelection = False
        Me.lvAvailable.Location = New System.Drawing.Point(494, 72)
        Me.lvAvailable.MultiSelect = False
        Me.lvAvailable.Name = "lvAvailable"
        Me.lvAvailable.Size = New System.Drawing.Size(376, 376)
        Me.lvAvailable.TabIndex = 2
        Me.lvAvailable.UseCompatibleStateImageBehavior = False
        Me.lvAvailable.View = System.Windows.Forms.View.Details
        Me.lvAvailable.ZAllowDelete = False
        '
        'mId
        '
        Me.mId.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Name"
        Me.ColumnHeader2.Width = 356
        '
        'pId
        '
        Me.pId.Width = 0
        '
        'lblSelected
        '
        Me.lblSelected.BackColor = System.Drawing.Color.Transparent
        Me.lblSelected.Location = New System.Drawing.Point(96, 48)
        Me.lblSelected.Name = "lblSelected"
        Me.lblSelected.Size = New System.Drawing.Size(144, 23)
        Me.lblSelected.TabIndex = 5
        Me.lblSelected.Text = "Selected Providers"
        Me.lblSelected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSelected.ZControlId = 0
        '
        'lblAvailable
        '
        Me.lblAvailable.BackColor = System.Drawing.Color.Transparent
        Me.lblAvailable.Location = New System.Drawing.Point(496, 48)
        Me.lblAvailable.Name = "lblAvailable"
        Me.lblAvailable.Size = New System.Drawing.Size(144, 23)
        Me.lblAvailable.TabIndex = 6
        Me.lblAvailable.Text = "Available Providers"
        Me.lblAvailable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAvailable.ZControlId = 0
        '
        'btnSelect
        '
        Me.btnSelect.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSelect.Image = CType(resources.GetObject("btnSelect.Image"), System.Drawing.Image)
        Me.btnSelect.Location = New System.Drawing.Point(456, 144)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(32, 48)
        Me.btnSelect.TabIndex = 7
        Me.btnSelect.ZControlId = 0
        '
        'btnUnSelect
        '
        Me.btnUnSelect.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUnSelect.Image = CType(resources.GetObject("btnUnSelect.Image"), System.Drawing.Image)
        Me.btnUnSelect.Location = New System.Drawing.Point(456, 200)
        Me.btnUnSelect.Name = "btnUnSelect"
        Me.btnUnSelect.Size = New System.Drawing.Size(32, 48)
        Me.btnUnSelect.TabIndex = 8
        Me.btnUnSelect.ZControlId = 0
        '
        'txtOfficeId
        '
        Me.txtOfficeId.EnableSpellChecking = False
        Me.txtOfficeId.Location = New System.Drawing.Point(648, 8)
        Me.txtOfficeId.Name = "txtOfficeId"
        Me.txtOfficeId.Size = New System.Drawing.Size(64, 24)
        Me.txtOfficeId.TabIndex = 9
        Me.txtOfficeId.Visible = False
        Me.txtOfficeId.Z_Val_FieldReference = Nothing
        Me.txtOfficeId.Z_Val_MaskEdit = ""
        Me.txtOfficeId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtOfficeId.Z_Val_Required = False
        Me.txtOfficeId.Z_Val_ShowErrorIcon = False
        Me.txtOfficeId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtOfficeId.Z_Val_ValidText = Nothing
        Me.txtOfficeId.ZColumnName = "wf_id"
        Me.txtOfficeId.ZControlId = 0
        Me.txtOfficeId.ZDataType = "Number"
        Me.txtOfficeId.ZIsKey = True
        Me.txtOfficeId.ZNotesMiscKey = False
        Me.txtOfficeId.ZScreenPartId = 0
        Me.txtOfficeId.ZTableName = Nothing
        '
        'txtCategory
        '
        Me.txtCategory.EnableSpellChecking = False
        Me.txtCategory.Location = New System.Drawing.Point(200, 8)
        Me.txtCategory.MaxLength = 50
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.ReadOnly = True
        Me.txtCategory.Size = New System.Drawing.Size(424, 24)
        Me.txtCategory.TabIndex = 26
        Me.txtCategory.Z_Val_FieldReference = Nothing
        Me.txtCategory.Z_Val_MaskEdit = ""
        Me.txtCategory.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtCategory.Z_Val_Required = False
        Me.txtCategory.Z_Val_ShowErrorIcon = False
        Me.txtCategory.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtCategory.Z_Val_ValidText = Nothing
        Me.txtCategory.ZColumnName = ""
        Me.txtCategory.ZControlId = 0
        Me.txtCategory.ZDataType = Nothing
        Me.txtCategory.ZIsKey = False
        Me.txtCategory.ZNotesMiscKey = False
        Me.txtCategory.ZScreenPartId = 0
        Me.txtCategory.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(88, 8)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel4.TabIndex = 25
        Me.SwLabel4.Text = "Office:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'btnDown
        '
        Me.btnDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDown.Location = New System.Drawing.Point(8, 232)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(64, 48)
        Me.btnDown.TabIndex = 12
        Me.btnDown.Text = "Down"
        Me.btnDown.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDown.ZControlId = 0
        '
        'btnUp
        '
        Me.btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUp.Location = New System.Drawing.Point(8, 180)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(64, 48)
        Me.btnUp.TabIndex = 11
        Me.btnUp.Text = "Up"
        Me.btnUp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnUp.ZControlId = 0
        '
        'ProvidersMapping
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(882, 456)
        Me.Controls.Add(Me.txtCategory)
        Me.Controls.Add(Me.SwLabel4)
        Me.Controls.Add(Me.txtOfficeId)
        Me.Controls.Add(Me.btnUnSelect)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.lblAvailable)
        Me.Controls.Add(Me.lblSelected)
        Me.Controls.Add(Me.lvAvailable)
        Me.Controls.Add(Me.lvSelected)
        Me.Name = "ProvidersMapping"
        Me.Text = "Provider Mapping"
        Me.ZTableName = ""
        Me.Controls.SetChildIndex(Me.lvSelected, 0)
        Me.Controls.SetChildIndex(Me.lvAvailable, 0)
        Me.Controls.SetChildIndex(Me.lblSelected, 0)
        Me.Controls.SetChildIndex(Me.lblAvailable, 0)
        Me.Controls.SetChildIndex(Me.btnSelect, 0)
        Me.Controls.SetChildIndex(Me.btnUnSelect, 0)
        Me.Controls.SetChildIndex(Me.txtOfficeId, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.SwLabel4, 0)
        Me.Controls.SetChildIndex(Me.txtCategory, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
