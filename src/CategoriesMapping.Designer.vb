<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CategoriesMapping
#Region "Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'This call is required by the Windows Form Designer.
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lblSelected As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvSelected As Melralin.Solutions.swWindowControls.swListView
    Friend WithEvents lvAvailable As Melralin.Solutions.swWindowControls.swListView
    Friend WithEvents chOptionId As System.Windows.Forms.ColumnHeader
    Friend WithEvents chAvailableOptionId As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnSelect As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnUnSelect As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtOptionId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents lblAvailable As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtCategory As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnDown As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnUp As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CategoriesMapping))
        Me.lvSelected = New Melralin.Solutions.swWindowControls.swListView
        Me.chOptionId = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.lvAvailable = New Melralin.Solutions.swWindowControls.swListView
        Me.chAvailableOptionId = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.lblSelected = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblAvailable = New Melralin.Solutions.swWindowControls.swLabel
        Me.btnSelect = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.btnUnSelect = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.txtOptionId = New Melralin.Solutions.swWindowControls.swTextBox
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
        Me.pnlStandard.Name = "pnlStandard"
        Me.pnlStandard.Size = New System.Drawing.Size(80, 456)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnUp, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnDown, 0)
        '
        'swButtonClose
        '
        Me.swButtonClose.Name = "swButtonClose"
        '
        'lvSelected
        '
        Me.lvSelected.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chOptionId, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5})
        Me.lvSelected.FullRowSelect = True
        Me.lvSelected.GridLines = True
        Me.lvSelected.HideSelection = False
        Me.lvSelected.Location = New System.Drawing.Point(88, 72)
        Me.lvSelected.MultiSelect = False
        Me.lvSelected.Name = "lvSelected"
        Me.lvSelected.Size = New System.Drawing.Size(360, 376)
        Me.lvSelected.TabIndex = 1
        Me.lvSelected.View = System.Windows.Forms.View.Details
        Me.lvSelected.ZAllowDelete = False
        '
        'chOptionId
        '
        Me.chOptionId.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Code"
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Description"
        Me.ColumnHeader3.Width = 333
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Seq"
        Me.ColumnHeader5.Width = 0
        '
        'lvAvailable
        '
        Me.lvAvailable.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chAvailableOptionId, Me.ColumnHeader1, Me.ColumnHeader4})
        Me.lvAvailable.FullRowSelect = True
        Me.lvAvailable.GridLines = True
        Me.lvAvailable.HideSelection = False
        Me.lvAvailable.Location = New System.Drawing.Point(496, 72)
        Me.lvAvailable.MultiSelect = False
        Me.lvAvailable.Name = "lvAvailable"
        Me.lvAvailable.Size = New System.Drawing.Size(376, 376)
        Me.lvAvailable.TabIndex = 2
        Me.lvAvailable.View = System.Windows.Forms.View.Details
        Me.lvAvailable.ZAllowDelete = False
        '
        'chAvailableOptionId
        '
        Me.chAvailableOptionId.Width = 0
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Code"
        Me.ColumnHeader1.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Description"
        Me.ColumnHeader4.Width = 306
        '
        'lblSelected
        '
        Me.lblSelected.BackColor = System.Drawing.Color.Transparent
        Me.lblSelected.Location = New System.Drawing.Point(96, 48)
        Me.lblSelected.Name = "lblSelected"
        Me.lblSelected.Size = New System.Drawing.Size(144, 23)
        Me.lblSelected.TabIndex = 5
        Me.lblSelected.Text = "Selected Types"
        Me.lblSelected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAvailable
        '
        Me.lblAvailable.BackColor = System.Drawing.Color.Transparent
        Me.lblAvailable.Location = New System.Drawing.Point(496, 48)
        Me.lblAvailable.Name = "lblAvailable"
        Me.lblAvailable.Size = New System.Drawing.Size(144, 23)
        Me.lblAvailable.TabIndex = 6
        Me.lblAvailable.Text = "Available Types"
        Me.lblAvailable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSelect
        '
        Me.btnSelect.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSelect.Image = CType(Resources.GetObject("btnSelect.Image"), System.Drawing.Image)
        Me.btnSelect.Location = New System.Drawing.Point(456, 144)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(32, 48)
        Me.btnSelect.TabIndex = 7
        '
        'btnUnSelect
        '
        Me.btnUnSelect.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUnSelect.Image = CType(Resources.GetObject("btnUnSelect.Image"), System.Drawing.Image)
        Me.btnUnSelect.Location = New System.Drawing.Point(456, 200)
        Me.btnUnSelect.Name = "btnUnSelect"
        Me.btnUnSelect.Size = New System.Drawing.Size(32, 48)
        Me.btnUnSelect.TabIndex = 8
        '
        'txtOptionId
        '
        Me.txtOptionId.Location = New System.Drawing.Point(648, 8)
        Me.txtOptionId.Name = "txtOptionId"
        Me.txtOptionId.Size = New System.Drawing.Size(64, 24)
        Me.txtOptionId.TabIndex = 9
        Me.txtOptionId.Text = ""
        Me.txtOptionId.Visible = False
        Me.txtOptionId.Z_Val_FieldReference = Nothing
        Me.txtOptionId.Z_Val_MaskEdit = ""
        Me.txtOptionId.Z_Val_RegExPattern = CType(0, Short)
        Me.txtOptionId.Z_Val_Required = False
        Me.txtOptionId.Z_Val_ShowErrorIcon = False
        Me.txtOptionId.Z_Val_ValidationMode = CType(0, Short)
        Me.txtOptionId.Z_Val_ValidText = Nothing
        Me.txtOptionId.ZColumnName = "wf_id"
        Me.txtOptionId.ZControlId = CType(0, Long)
        Me.txtOptionId.ZDataType = "Number"
        Me.txtOptionId.ZIsKey = True
        Me.txtOptionId.ZNotesMiscKey = False
        Me.txtOptionId.ZScreenPartId = CType(0, Long)
        Me.txtOptionId.ZTableName = Nothing
        '
        'txtCategory
        '
        Me.txtCategory.Location = New System.Drawing.Point(200, 8)
        Me.txtCategory.MaxLength = 50
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.ReadOnly = True
        Me.txtCategory.Size = New System.Drawing.Size(424, 24)
        Me.txtCategory.TabIndex = 26
        Me.txtCategory.Text = ""
        Me.txtCategory.Z_Val_FieldReference = Nothing
        Me.txtCategory.Z_Val_MaskEdit = ""
        Me.txtCategory.Z_Val_RegExPattern = CType(0, Short)
        Me.txtCategory.Z_Val_Required = False
        Me.txtCategory.Z_Val_ShowErrorIcon = False
        Me.txtCategory.Z_Val_ValidationMode = CType(0, Short)
        Me.txtCategory.Z_Val_ValidText = Nothing
        Me.txtCategory.ZColumnName = ""
        Me.txtCategory.ZControlId = CType(0, Long)
        Me.txtCategory.ZDataType = Nothing
        Me.txtCategory.ZIsKey = False
        Me.txtCategory.ZNotesMiscKey = False
        Me.txtCategory.ZScreenPartId = CType(0, Long)
        Me.txtCategory.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(88, 8)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.TabIndex = 25
        Me.SwLabel4.Text = "Category:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDown
        '
        Me.btnDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDown.Image = CType(Resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDown.Location = New System.Drawing.Point(8, 232)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(64, 48)
        Me.btnDown.TabIndex = 12
        Me.btnDown.Text = "Down"
        Me.btnDown.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnUp
        '
        Me.btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUp.Image = CType(Resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUp.Location = New System.Drawing.Point(8, 180)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(64, 48)
        Me.btnUp.TabIndex = 11
        Me.btnUp.Text = "Up"
        Me.btnUp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CategoriesMapping
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(882, 456)
        Me.Controls.Add(Me.txtCategory)
        Me.Controls.Add(Me.SwLabel4)
        Me.Controls.Add(Me.txtOptionId)
        Me.Controls.Add(Me.btnUnSelect)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.lblAvailable)
        Me.Controls.Add(Me.lblSelected)
        Me.Controls.Add(Me.lvAvailable)
        Me.Controls.Add(Me.lvSelected)
        Me.Name = "CategoriesMapping"
        Me.Text = "Mapping"
        Me.ZTableName = ""
        Me.Controls.SetChildIndex(Me.lvSelected, 0)
        Me.Controls.SetChildIndex(Me.lvAvailable, 0)
        Me.Controls.SetChildIndex(Me.lblSelected, 0)
        Me.Controls.SetChildIndex(Me.lblAvailable, 0)
        Me.Controls.SetChildIndex(Me.btnSelect, 0)
        Me.Controls.SetChildIndex(Me.btnUnSelect, 0)
        Me.Controls.SetChildIndex(Me.txtOptionId, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.SwLabel4, 0)
        Me.Controls.SetChildIndex(Me.txtCategory, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
