<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EducationResourcesEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents txtRequestURL As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtName As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtEducationResourcesId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtAppendToUrl As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtExternalSource As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents cmbStatus As Melralin.Solutions.swWindowControls.swComboBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbStatus = New Melralin.Solutions.swWindowControls.swComboBox
        Me.txtRequestURL = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtName = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtEducationResourcesId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtAppendToUrl = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtExternalSource = New Melralin.Solutions.swWindowControls.swTextBox
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 248)
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(86, 216)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel3.TabIndex = 4
        Me.SwLabel3.Text = "Status:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Location = New System.Drawing.Point(144, 215)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 26)
        Me.cmbStatus.TabIndex = 5
        Me.cmbStatus.ZColumnName = "status"
        Me.cmbStatus.ZComboBoxId = -11
        Me.cmbStatus.ZControlId = 0
        Me.cmbStatus.ZDataType = CType(Nothing, String)
        Me.cmbStatus.ZIsKey = False
        Me.cmbStatus.ZTableName = CType(Nothing, String)
        '
        'txtRequestURL
        '
        Me.txtRequestURL.Location = New System.Drawing.Point(89, 90)
        Me.txtRequestURL.MaxLength = 200
        Me.txtRequestURL.Name = "txtRequestURL"
        Me.txtRequestURL.Size = New System.Drawing.Size(497, 24)
        Me.txtRequestURL.TabIndex = 3
        Me.txtRequestURL.Z_Val_FieldReference = Nothing
        Me.txtRequestURL.Z_Val_MaskEdit = ""
        Me.txtRequestURL.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtRequestURL.Z_Val_Required = False
        Me.txtRequestURL.Z_Val_ShowErrorIcon = False
        Me.txtRequestURL.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtRequestURL.Z_Val_ValidText = Nothing
        Me.txtRequestURL.ZColumnName = "launch_path"
        Me.txtRequestURL.ZControlId = 0
        Me.txtRequestURL.ZDataType = Nothing
        Me.txtRequestURL.ZIsKey = False
        Me.txtRequestURL.ZNotesMiscKey = False
        Me.txtRequestURL.ZScreenPartId = 0
        Me.txtRequestURL.ZTableName = Nothing
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(89, 35)
        Me.txtName.MaxLength = 50
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(497, 24)
        Me.txtName.TabIndex = 1
        Me.txtName.Z_Val_FieldReference = Nothing
        Me.txtName.Z_Val_MaskEdit = ""
        Me.txtName.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtName.Z_Val_Required = False
        Me.txtName.Z_Val_ShowErrorIcon = False
        Me.txtName.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtName.Z_Val_ValidText = Nothing
        Me.txtName.ZColumnName = "description"
        Me.txtName.ZControlId = 0
        Me.txtName.ZDataType = Nothing
        Me.txtName.ZIsKey = False
        Me.txtName.ZNotesMiscKey = False
        Me.txtName.ZScreenPartId = 0
        Me.txtName.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(86, 64)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(194, 23)
        Me.SwLabel2.TabIndex = 2
        Me.SwLabel2.Text = "Request URL:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(86, 8)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(179, 23)
        Me.SwLabel1.TabIndex = 0
        Me.SwLabel1.Text = "Resource Name:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'txtEducationResourcesId
        '
        Me.txtEducationResourcesId.Location = New System.Drawing.Point(422, 214)
        Me.txtEducationResourcesId.MaxLength = 14
        Me.txtEducationResourcesId.Name = "txtEducationResourcesId"
        Me.txtEducationResourcesId.Size = New System.Drawing.Size(59, 24)
        Me.txtEducationResourcesId.TabIndex = 21
        Me.txtEducationResourcesId.Visible = False
        Me.txtEducationResourcesId.Z_Val_FieldReference = Nothing
        Me.txtEducationResourcesId.Z_Val_MaskEdit = ""
        Me.txtEducationResourcesId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtEducationResourcesId.Z_Val_Required = False
        Me.txtEducationResourcesId.Z_Val_ShowErrorIcon = False
        Me.txtEducationResourcesId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtEducationResourcesId.Z_Val_ValidText = Nothing
        Me.txtEducationResourcesId.ZColumnName = "education_id"
        Me.txtEducationResourcesId.ZControlId = 0
        Me.txtEducationResourcesId.ZDataType = "Number"
        Me.txtEducationResourcesId.ZIsKey = True
        Me.txtEducationResourcesId.ZNotesMiscKey = False
        Me.txtEducationResourcesId.ZScreenPartId = 0
        Me.txtEducationResourcesId.ZTableName = Nothing
        '
        'txtAppendToUrl
        '
        Me.txtAppendToUrl.Location = New System.Drawing.Point(89, 146)
        Me.txtAppendToUrl.MaxLength = 200
        Me.txtAppendToUrl.Multiline = True
        Me.txtAppendToUrl.Name = "txtAppendToUrl"
        Me.txtAppendToUrl.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAppendToUrl.Size = New System.Drawing.Size(497, 62)
        Me.txtAppendToUrl.TabIndex = 22
        Me.txtAppendToUrl.Z_Val_FieldReference = Nothing
        Me.txtAppendToUrl.Z_Val_MaskEdit = ""
        Me.txtAppendToUrl.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtAppendToUrl.Z_Val_Required = False
        Me.txtAppendToUrl.Z_Val_ShowErrorIcon = False
        Me.txtAppendToUrl.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtAppendToUrl.Z_Val_ValidText = Nothing
        Me.txtAppendToUrl.ZColumnName = "append_to_url"
        Me.txtAppendToUrl.ZControlId = 0
        Me.txtAppendToUrl.ZDataType = Nothing
        Me.txtAppendToUrl.ZIsKey = False
        Me.txtAppendToUrl.ZNotesMiscKey = False
        Me.txtAppendToUrl.ZScreenPartId = 0
        Me.txtAppendToUrl.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(86, 119)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(316, 23)
        Me.SwLabel4.TabIndex = 23
        Me.SwLabel4.Text = "Append Addition Fields to URL (optional):"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'txtExternalSource
        '
        Me.txtExternalSource.Location = New System.Drawing.Point(516, 215)
        Me.txtExternalSource.MaxLength = 200
        Me.txtExternalSource.Name = "txtExternalSource"
        Me.txtExternalSource.Size = New System.Drawing.Size(56, 24)
        Me.txtExternalSource.TabIndex = 24
        Me.txtExternalSource.Z_Val_FieldReference = Nothing
        Me.txtExternalSource.Z_Val_MaskEdit = ""
        Me.txtExternalSource.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtExternalSource.Z_Val_Required = False
        Me.txtExternalSource.Z_Val_ShowErrorIcon = False
        Me.txtExternalSource.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtExternalSource.Z_Val_ValidText = Nothing
        Me.txtExternalSource.ZColumnName = "external_source"
        Me.txtExternalSource.ZControlId = 0
        Me.txtExternalSource.ZDataType = Nothing
        Me.txtExternalSource.ZIsKey = False
        Me.txtExternalSource.ZNotesMiscKey = False
        Me.txtExternalSource.ZScreenPartId = 0
        Me.txtExternalSource.ZTableName = Nothing
        '
        'EducationResourcesEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(596, 248)
        Me.Controls.Add(Me.txtExternalSource)
        Me.Controls.Add(Me.SwLabel4)
        Me.Controls.Add(Me.txtAppendToUrl)
        Me.Controls.Add(Me.txtEducationResourcesId)
        Me.Controls.Add(Me.txtRequestURL)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.SwLabel1)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.SwLabel3)
        Me.Name = "EducationResourcesEdit"
        Me.Text = "External Education Resource Edit"
        Me.ZScreenId = 520
        Me.ZTableName = "education"
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.txtName, 0)
        Me.Controls.SetChildIndex(Me.txtRequestURL, 0)
        Me.Controls.SetChildIndex(Me.txtEducationResourcesId, 0)
        Me.Controls.SetChildIndex(Me.txtAppendToUrl, 0)
        Me.Controls.SetChildIndex(Me.SwLabel4, 0)
        Me.Controls.SetChildIndex(Me.txtExternalSource, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
