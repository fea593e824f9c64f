<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImageTypeEdit
    Inherits Melralin.Solutions.swfrmStandardSave.swfrmStandardSave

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
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtImageTypeId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtDescription As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwTextBox1 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCheckBox1 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwFileOpen3 As Melralin.Solutions.swWindowControls.swFileOpen
    Friend WithEvents SwLabel47 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbScanProtocol As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel25 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtImageSliderDefault As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel5 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbSliderDefaultValue As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwCheckBox60 As Melralin.Solutions.swWindowControls.swCheckBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImageTypeEdit))
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtDescription = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtImageTypeId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwTextBox1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox1 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwFileOpen3 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwLabel47 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbScanProtocol = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel25 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox60 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.txtImageSliderDefault = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbSliderDefaultValue = New Melralin.Solutions.swWindowControls.swComboBox
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 287)
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(88, 16)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 1
        Me.SwLabel1.Text = "Description:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'txtDescription
        '
        Me.txtDescription.EnableSpellChecking = False
        Me.txtDescription.Location = New System.Drawing.Point(200, 16)
        Me.txtDescription.MaxLength = 50
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(424, 24)
        Me.txtDescription.TabIndex = 2
        Me.txtDescription.Z_Val_FieldReference = Nothing
        Me.txtDescription.Z_Val_MaskEdit = ""
        Me.txtDescription.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtDescription.Z_Val_Required = False
        Me.txtDescription.Z_Val_ShowErrorIcon = False
        Me.txtDescription.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtDescription.Z_Val_ValidText = Nothing
        Me.txtDescription.ZColumnName = "description"
        Me.txtDescription.ZControlId = 0
        Me.txtDescription.ZDataType = Nothing
        Me.txtDescription.ZIsKey = False
        Me.txtDescription.ZNotesMiscKey = False
        Me.txtDescription.ZScreenPartId = 0
        Me.txtDescription.ZTableName = Nothing
        '
        'txtImageTypeId
        '
        Me.txtImageTypeId.EnableSpellChecking = False
        Me.txtImageTypeId.Location = New System.Drawing.Point(480, 136)
        Me.txtImageTypeId.MaxLength = 14
        Me.txtImageTypeId.Name = "txtImageTypeId"
        Me.txtImageTypeId.Size = New System.Drawing.Size(59, 24)
        Me.txtImageTypeId.TabIndex = 11
        Me.txtImageTypeId.Visible = False
        Me.txtImageTypeId.Z_Val_FieldReference = Nothing
        Me.txtImageTypeId.Z_Val_MaskEdit = ""
        Me.txtImageTypeId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtImageTypeId.Z_Val_Required = False
        Me.txtImageTypeId.Z_Val_ShowErrorIcon = False
        Me.txtImageTypeId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtImageTypeId.Z_Val_ValidText = Nothing
        Me.txtImageTypeId.ZColumnName = "image_type_id"
        Me.txtImageTypeId.ZControlId = 0
        Me.txtImageTypeId.ZDataType = "Number"
        Me.txtImageTypeId.ZIsKey = True
        Me.txtImageTypeId.ZNotesMiscKey = False
        Me.txtImageTypeId.ZScreenPartId = 0
        Me.txtImageTypeId.ZTableName = Nothing
        '
        'SwTextBox1
        '
        Me.SwTextBox1.EnableSpellChecking = False
        Me.SwTextBox1.Location = New System.Drawing.Point(200, 176)
        Me.SwTextBox1.MaxLength = 100
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.Size = New System.Drawing.Size(424, 24)
        Me.SwTextBox1.TabIndex = 13
        Me.SwTextBox1.Visible = False
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "start_path"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 0
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(88, 160)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(100, 48)
        Me.SwLabel2.TabIndex = 12
        Me.SwLabel2.Text = "Look For Images in this Path:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.Visible = False
        Me.SwLabel2.ZControlId = 0
        '
        'SwCheckBox1
        '
        Me.SwCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox1.Location = New System.Drawing.Point(328, 128)
        Me.SwCheckBox1.Name = "SwCheckBox1"
        Me.SwCheckBox1.Size = New System.Drawing.Size(328, 24)
        Me.SwCheckBox1.TabIndex = 14
        Me.SwCheckBox1.Text = "Copy images to ChiroWrite images directory"
        Me.SwCheckBox1.UseVisualStyleBackColor = False
        Me.SwCheckBox1.Visible = False
        Me.SwCheckBox1.ZCheckedColor = 0
        Me.SwCheckBox1.ZColumnName = "copy_image"
        Me.SwCheckBox1.ZControlId = 0
        Me.SwCheckBox1.ZDatabaseValue = Nothing
        Me.SwCheckBox1.ZIsKey = False
        Me.SwCheckBox1.ZSaveValue = "Y"
        Me.SwCheckBox1.ZTableName = Nothing
        '
        'SwFileOpen3
        '
        Me.SwFileOpen3.Image = CType(resources.GetObject("SwFileOpen3.Image"), System.Drawing.Image)
        Me.SwFileOpen3.Location = New System.Drawing.Point(624, 176)
        Me.SwFileOpen3.MyFieldToUpdate = Me.SwTextBox1
        Me.SwFileOpen3.Name = "SwFileOpen3"
        Me.SwFileOpen3.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen3.TabIndex = 47
        Me.SwFileOpen3.Visible = False
        Me.SwFileOpen3.ZFolderOnly = True
        '
        'SwLabel47
        '
        Me.SwLabel47.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel47.Location = New System.Drawing.Point(200, 80)
        Me.SwLabel47.Name = "SwLabel47"
        Me.SwLabel47.Size = New System.Drawing.Size(360, 23)
        Me.SwLabel47.TabIndex = 50
        Me.SwLabel47.Text = "Leave blank to create PDF file (ChiroWrite Default)"
        Me.SwLabel47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel47.ZControlId = 0
        '
        'cmbScanProtocol
        '
        Me.cmbScanProtocol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScanProtocol.Location = New System.Drawing.Point(200, 48)
        Me.cmbScanProtocol.Name = "cmbScanProtocol"
        Me.cmbScanProtocol.Size = New System.Drawing.Size(176, 26)
        Me.cmbScanProtocol.TabIndex = 49
        Me.cmbScanProtocol.ZColumnName = "file_type"
        Me.cmbScanProtocol.ZComboBoxId = -41
        Me.cmbScanProtocol.ZControlId = 0
        Me.cmbScanProtocol.ZDataType = "String"
        Me.cmbScanProtocol.ZIsKey = False
        Me.cmbScanProtocol.ZTableName = Nothing
        '
        'SwLabel25
        '
        Me.SwLabel25.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel25.Location = New System.Drawing.Point(88, 50)
        Me.SwLabel25.Name = "SwLabel25"
        Me.SwLabel25.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel25.TabIndex = 48
        Me.SwLabel25.Text = "Scan File Type:"
        Me.SwLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel25.ZControlId = 0
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(200, 104)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(336, 23)
        Me.SwLabel3.TabIndex = 51
        Me.SwLabel3.Text = "JPG - use for single image only, no multi page"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(200, 128)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(440, 23)
        Me.SwLabel4.TabIndex = 52
        Me.SwLabel4.Text = "TIFF - only use if directed to and having problem with PDF files"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'SwCheckBox60
        '
        Me.SwCheckBox60.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox60.Location = New System.Drawing.Point(208, 152)
        Me.SwCheckBox60.Name = "SwCheckBox60"
        Me.SwCheckBox60.Size = New System.Drawing.Size(416, 24)
        Me.SwCheckBox60.TabIndex = 53
        Me.SwCheckBox60.Text = "Open using Microsoft Windows system default program"
        Me.SwCheckBox60.UseVisualStyleBackColor = False
        Me.SwCheckBox60.ZCheckedColor = 0
        Me.SwCheckBox60.ZColumnName = "use_default_program"
        Me.SwCheckBox60.ZControlId = 0
        Me.SwCheckBox60.ZDatabaseValue = Nothing
        Me.SwCheckBox60.ZIsKey = False
        Me.SwCheckBox60.ZSaveValue = "Y"
        Me.SwCheckBox60.ZTableName = Nothing
        '
        'txtImageSliderDefault
        '
        Me.txtImageSliderDefault.EnableSpellChecking = False
        Me.txtImageSliderDefault.Location = New System.Drawing.Point(389, 209)
        Me.txtImageSliderDefault.MaxLength = 2
        Me.txtImageSliderDefault.Name = "txtImageSliderDefault"
        Me.txtImageSliderDefault.Size = New System.Drawing.Size(147, 24)
        Me.txtImageSliderDefault.TabIndex = 54
        Me.txtImageSliderDefault.Z_Val_FieldReference = Nothing
        Me.txtImageSliderDefault.Z_Val_MaskEdit = ""
        Me.txtImageSliderDefault.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtImageSliderDefault.Z_Val_Required = False
        Me.txtImageSliderDefault.Z_Val_ShowErrorIcon = False
        Me.txtImageSliderDefault.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtImageSliderDefault.Z_Val_ValidText = ""
        Me.txtImageSliderDefault.ZColumnName = "slider_default"
        Me.txtImageSliderDefault.ZControlId = 0
        Me.txtImageSliderDefault.ZDataType = Nothing
        Me.txtImageSliderDefault.ZIsKey = False
        Me.txtImageSliderDefault.ZNotesMiscKey = False
        Me.txtImageSliderDefault.ZScreenPartId = 0
        Me.txtImageSliderDefault.ZTableName = Nothing
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Location = New System.Drawing.Point(88, 207)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(100, 72)
        Me.SwLabel5.TabIndex = 55
        Me.SwLabel5.Text = "Image Slider Default (values from -5 to +5)"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'cmbSliderDefaultValue
        '
        Me.cmbSliderDefaultValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSliderDefaultValue.Items.AddRange(New Object() {"-5", "-4", "-3", "-2", "-1", "0", "1", "2", "3", "4", "5"})
        Me.cmbSliderDefaultValue.Location = New System.Drawing.Point(200, 207)
        Me.cmbSliderDefaultValue.Name = "cmbSliderDefaultValue"
        Me.cmbSliderDefaultValue.Size = New System.Drawing.Size(176, 26)
        Me.cmbSliderDefaultValue.TabIndex = 56
        Me.cmbSliderDefaultValue.ZColumnName = ""
        Me.cmbSliderDefaultValue.ZComboBoxId = 0
        Me.cmbSliderDefaultValue.ZControlId = 0
        Me.cmbSliderDefaultValue.ZDataType = "Number"
        Me.cmbSliderDefaultValue.ZIsKey = False
        Me.cmbSliderDefaultValue.ZTableName = Nothing
        '
        'ImageTypeEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(666, 287)
        Me.Controls.Add(Me.cmbSliderDefaultValue)
        Me.Controls.Add(Me.SwLabel5)
        Me.Controls.Add(Me.txtImageSliderDefault)
        Me.Controls.Add(Me.SwCheckBox60)
        Me.Controls.Add(Me.SwLabel4)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.SwLabel47)
        Me.Controls.Add(Me.cmbScanProtocol)
        Me.Controls.Add(Me.SwLabel25)
        Me.Controls.Add(Me.SwFileOpen3)
        Me.Controls.Add(Me.SwCheckBox1)
        Me.Controls.Add(Me.SwTextBox1)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.txtImageTypeId)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "ImageTypeEdit"
        Me.Text = "Image Type Edit"
        Me.ZScreenId = 507
        Me.ZTableName = "image_type"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtImageTypeId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox1, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.SwFileOpen3, 0)
        Me.Controls.SetChildIndex(Me.SwLabel25, 0)
        Me.Controls.SetChildIndex(Me.cmbScanProtocol, 0)
        Me.Controls.SetChildIndex(Me.SwLabel47, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.SwLabel4, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox60, 0)
        Me.Controls.SetChildIndex(Me.txtImageSliderDefault, 0)
        Me.Controls.SetChildIndex(Me.SwLabel5, 0)
        Me.Controls.SetChildIndex(Me.cmbSliderDefaultValue, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
