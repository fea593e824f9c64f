Partial Class PhrasesEdit
    Inherits swfrmStandardSave.swfrmStandardSave

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtPhrase = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtPhraseId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbScreenPart = New Melralin.Solutions.swWindowControls.swComboBox
        Me.lblAvailableVariables = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblFirstName = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblFirstLastName = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblTitleLastName = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblHisHerUpper = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblHeSheUpper = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblHisHerLower = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblHeSheLower = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblEx1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblEx2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel20 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtCode = New Melralin.Solutions.swWindowControls.swTextBox
        Me.LnkhisherLower = New System.Windows.Forms.LinkLabel
        Me.LnkFirstName = New System.Windows.Forms.LinkLabel
        Me.LnkFirstLastName = New System.Windows.Forms.LinkLabel
        Me.LnkTitleLastName = New System.Windows.Forms.LinkLabel
        Me.LnkHeShe = New System.Windows.Forms.LinkLabel
        Me.LnkhesheLower = New System.Windows.Forms.LinkLabel
        Me.LnkHisHer = New System.Windows.Forms.LinkLabel
        Me.cmbCategory = New Melralin.Solutions.swWindowControls.swComboBox
        Me.lblCategory = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtComments = New Melralin.Solutions.swWindowControls.swTextBox
        Me.lnkhimherLower = New System.Windows.Forms.LinkLabel
        Me.lblhimherlower = New Melralin.Solutions.swWindowControls.swLabel
        Me.inkAccidentLabel = New System.Windows.Forms.LinkLabel
        Me.lblAccidentDate = New Melralin.Solutions.swWindowControls.swLabel
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 591)
        Me.pnlStandard.TabIndex = 10
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(88, 104)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 6
        Me.SwLabel1.Text = "Phrase:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'txtPhrase
        '
        Me.txtPhrase.AcceptsTab = True
        Me.txtPhrase.EnableSpellChecking = False
        Me.txtPhrase.Location = New System.Drawing.Point(184, 104)
        Me.txtPhrase.MaxLength = 2000
        Me.txtPhrase.Multiline = True
        Me.txtPhrase.Name = "txtPhrase"
        Me.txtPhrase.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPhrase.Size = New System.Drawing.Size(567, 176)
        Me.txtPhrase.TabIndex = 7
        Me.txtPhrase.Z_Val_FieldReference = Nothing
        Me.txtPhrase.Z_Val_MaskEdit = ""
        Me.txtPhrase.Z_Val_RegExPattern = 0
        Me.txtPhrase.Z_Val_Required = False
        Me.txtPhrase.Z_Val_ShowErrorIcon = False
        Me.txtPhrase.Z_Val_ValidationMode = 0
        Me.txtPhrase.Z_Val_ValidText = Nothing
        Me.txtPhrase.ZColumnName = "phrase_text"
        Me.txtPhrase.ZControlId = 0
        Me.txtPhrase.ZDataType = Nothing
        Me.txtPhrase.ZIsKey = False
        Me.txtPhrase.ZNotesMiscKey = False
        Me.txtPhrase.ZScreenPartId = 0
        Me.txtPhrase.ZTableName = Nothing
        '
        'txtPhraseId
        '
        Me.txtPhraseId.EnableSpellChecking = False
        Me.txtPhraseId.Location = New System.Drawing.Point(104, 216)
        Me.txtPhraseId.MaxLength = 14
        Me.txtPhraseId.Name = "txtPhraseId"
        Me.txtPhraseId.Size = New System.Drawing.Size(59, 24)
        Me.txtPhraseId.TabIndex = 11
        Me.txtPhraseId.Visible = False
        Me.txtPhraseId.Z_Val_FieldReference = Nothing
        Me.txtPhraseId.Z_Val_MaskEdit = ""
        Me.txtPhraseId.Z_Val_RegExPattern = 0
        Me.txtPhraseId.Z_Val_Required = False
        Me.txtPhraseId.Z_Val_ShowErrorIcon = False
        Me.txtPhraseId.Z_Val_ValidationMode = 0
        Me.txtPhraseId.Z_Val_ValidText = Nothing
        Me.txtPhraseId.ZColumnName = "phrase_id"
        Me.txtPhraseId.ZControlId = 0
        Me.txtPhraseId.ZDataType = "Number"
        Me.txtPhraseId.ZIsKey = True
        Me.txtPhraseId.ZNotesMiscKey = False
        Me.txtPhraseId.ZScreenPartId = 0
        Me.txtPhraseId.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(88, 8)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(80, 23)
        Me.SwLabel2.TabIndex = 0
        Me.SwLabel2.Text = "Area:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'cmbScreenPart
        '
        Me.cmbScreenPart.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScreenPart.Location = New System.Drawing.Point(184, 8)
        Me.cmbScreenPart.Name = "cmbScreenPart"
        Me.cmbScreenPart.Size = New System.Drawing.Size(368, 26)
        Me.cmbScreenPart.TabIndex = 1
        Me.cmbScreenPart.ZColumnName = "screen_part_id"
        Me.cmbScreenPart.ZComboBoxId = 13
        Me.cmbScreenPart.ZControlId = 0
        Me.cmbScreenPart.ZDataType = "Number"
        Me.cmbScreenPart.ZIsKey = False
        Me.cmbScreenPart.ZTableName = Nothing
        '
        'lblAvailableVariables
        '
        Me.lblAvailableVariables.BackColor = System.Drawing.Color.Transparent
        Me.lblAvailableVariables.Location = New System.Drawing.Point(80, 296)
        Me.lblAvailableVariables.Name = "lblAvailableVariables"
        Me.lblAvailableVariables.Size = New System.Drawing.Size(160, 24)
        Me.lblAvailableVariables.TabIndex = 14
        Me.lblAvailableVariables.Text = "Available Variables:"
        Me.lblAvailableVariables.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAvailableVariables.ZControlId = 0
        '
        'lblFirstName
        '
        Me.lblFirstName.BackColor = System.Drawing.Color.Transparent
        Me.lblFirstName.Location = New System.Drawing.Point(112, 320)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(88, 24)
        Me.lblFirstName.TabIndex = 15
        Me.lblFirstName.Text = "First Name"
        Me.lblFirstName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFirstName.ZControlId = 0
        '
        'lblFirstLastName
        '
        Me.lblFirstLastName.BackColor = System.Drawing.Color.Transparent
        Me.lblFirstLastName.Location = New System.Drawing.Point(112, 344)
        Me.lblFirstLastName.Name = "lblFirstLastName"
        Me.lblFirstLastName.Size = New System.Drawing.Size(136, 24)
        Me.lblFirstLastName.TabIndex = 16
        Me.lblFirstLastName.Text = "First && Last Name"
        Me.lblFirstLastName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFirstLastName.ZControlId = 0
        '
        'lblTitleLastName
        '
        Me.lblTitleLastName.BackColor = System.Drawing.Color.Transparent
        Me.lblTitleLastName.Location = New System.Drawing.Point(112, 368)
        Me.lblTitleLastName.Name = "lblTitleLastName"
        Me.lblTitleLastName.Size = New System.Drawing.Size(128, 24)
        Me.lblTitleLastName.TabIndex = 17
        Me.lblTitleLastName.Text = "Title && Last Name"
        Me.lblTitleLastName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTitleLastName.ZControlId = 0
        '
        'lblHisHerUpper
        '
        Me.lblHisHerUpper.BackColor = System.Drawing.Color.Transparent
        Me.lblHisHerUpper.Location = New System.Drawing.Point(112, 392)
        Me.lblHisHerUpper.Name = "lblHisHerUpper"
        Me.lblHisHerUpper.Size = New System.Drawing.Size(152, 24)
        Me.lblHisHerUpper.TabIndex = 18
        Me.lblHisHerUpper.Text = "His/Her (upper case)"
        Me.lblHisHerUpper.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHisHerUpper.ZControlId = 0
        '
        'lblHeSheUpper
        '
        Me.lblHeSheUpper.BackColor = System.Drawing.Color.Transparent
        Me.lblHeSheUpper.Location = New System.Drawing.Point(112, 416)
        Me.lblHeSheUpper.Name = "lblHeSheUpper"
        Me.lblHeSheUpper.Size = New System.Drawing.Size(160, 24)
        Me.lblHeSheUpper.TabIndex = 19
        Me.lblHeSheUpper.Text = "He/She (upper case)"
        Me.lblHeSheUpper.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHeSheUpper.ZControlId = 0
        '
        'lblHisHerLower
        '
        Me.lblHisHerLower.BackColor = System.Drawing.Color.Transparent
        Me.lblHisHerLower.Location = New System.Drawing.Point(112, 440)
        Me.lblHisHerLower.Name = "lblHisHerLower"
        Me.lblHisHerLower.Size = New System.Drawing.Size(152, 24)
        Me.lblHisHerLower.TabIndex = 20
        Me.lblHisHerLower.Text = "his/her (lower case)"
        Me.lblHisHerLower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHisHerLower.ZControlId = 0
        '
        'lblHeSheLower
        '
        Me.lblHeSheLower.BackColor = System.Drawing.Color.Transparent
        Me.lblHeSheLower.Location = New System.Drawing.Point(112, 464)
        Me.lblHeSheLower.Name = "lblHeSheLower"
        Me.lblHeSheLower.Size = New System.Drawing.Size(160, 24)
        Me.lblHeSheLower.TabIndex = 21
        Me.lblHeSheLower.Text = "he/she (lower case)"
        Me.lblHeSheLower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHeSheLower.ZControlId = 0
        '
        'lblEx1
        '
        Me.lblEx1.BackColor = System.Drawing.Color.Transparent
        Me.lblEx1.Location = New System.Drawing.Point(88, 536)
        Me.lblEx1.Name = "lblEx1"
        Me.lblEx1.Size = New System.Drawing.Size(424, 24)
        Me.lblEx1.TabIndex = 30
        Me.lblEx1.Text = "Ex: <TitleLastName> is complaining of lower back pain."
        Me.lblEx1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEx1.ZControlId = 0
        '
        'lblEx2
        '
        Me.lblEx2.BackColor = System.Drawing.Color.Transparent
        Me.lblEx2.Location = New System.Drawing.Point(120, 560)
        Me.lblEx2.Name = "lblEx2"
        Me.lblEx2.Size = New System.Drawing.Size(424, 24)
        Me.lblEx2.TabIndex = 31
        Me.lblEx2.Text = "Mr. Smith is complaining of lower back pain."
        Me.lblEx2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEx2.ZControlId = 0
        '
        'SwLabel20
        '
        Me.SwLabel20.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel20.Location = New System.Drawing.Point(88, 72)
        Me.SwLabel20.Name = "SwLabel20"
        Me.SwLabel20.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel20.TabIndex = 4
        Me.SwLabel20.Text = "Code:"
        Me.SwLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel20.ZControlId = 0
        '
        'txtCode
        '
        Me.txtCode.EnableSpellChecking = False
        Me.txtCode.Location = New System.Drawing.Point(184, 72)
        Me.txtCode.MaxLength = 10
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(100, 24)
        Me.txtCode.TabIndex = 5
        Me.txtCode.Z_Val_FieldReference = Nothing
        Me.txtCode.Z_Val_MaskEdit = ""
        Me.txtCode.Z_Val_RegExPattern = 0
        Me.txtCode.Z_Val_Required = False
        Me.txtCode.Z_Val_ShowErrorIcon = False
        Me.txtCode.Z_Val_ValidationMode = 0
        Me.txtCode.Z_Val_ValidText = Nothing
        Me.txtCode.ZColumnName = "phrase_code"
        Me.txtCode.ZControlId = 0
        Me.txtCode.ZDataType = Nothing
        Me.txtCode.ZIsKey = False
        Me.txtCode.ZNotesMiscKey = False
        Me.txtCode.ZScreenPartId = 0
        Me.txtCode.ZTableName = Nothing
        '
        'LnkhisherLower
        '
        Me.LnkhisherLower.BackColor = System.Drawing.Color.Transparent
        Me.LnkhisherLower.Location = New System.Drawing.Point(336, 440)
        Me.LnkhisherLower.Name = "LnkhisherLower"
        Me.LnkhisherLower.Size = New System.Drawing.Size(128, 23)
        Me.LnkhisherLower.TabIndex = 32
        Me.LnkhisherLower.TabStop = True
        Me.LnkhisherLower.Text = "<his/her>"
        '
        'LnkFirstName
        '
        Me.LnkFirstName.BackColor = System.Drawing.Color.Transparent
        Me.LnkFirstName.Location = New System.Drawing.Point(336, 320)
        Me.LnkFirstName.Name = "LnkFirstName"
        Me.LnkFirstName.Size = New System.Drawing.Size(128, 23)
        Me.LnkFirstName.TabIndex = 33
        Me.LnkFirstName.TabStop = True
        Me.LnkFirstName.Text = "<FirstName>"
        '
        'LnkFirstLastName
        '
        Me.LnkFirstLastName.BackColor = System.Drawing.Color.Transparent
        Me.LnkFirstLastName.Location = New System.Drawing.Point(336, 344)
        Me.LnkFirstLastName.Name = "LnkFirstLastName"
        Me.LnkFirstLastName.Size = New System.Drawing.Size(128, 23)
        Me.LnkFirstLastName.TabIndex = 34
        Me.LnkFirstLastName.TabStop = True
        Me.LnkFirstLastName.Text = "<FirstLastName>"
        '
        'LnkTitleLastName
        '
        Me.LnkTitleLastName.BackColor = System.Drawing.Color.Transparent
        Me.LnkTitleLastName.Location = New System.Drawing.Point(336, 368)
        Me.LnkTitleLastName.Name = "LnkTitleLastName"
        Me.LnkTitleLastName.Size = New System.Drawing.Size(128, 23)
        Me.LnkTitleLastName.TabIndex = 35
        Me.LnkTitleLastName.TabStop = True
        Me.LnkTitleLastName.Text = "<TitleLastName>"
        '
        'LnkHeShe
        '
        Me.LnkHeShe.BackColor = System.Drawing.Color.Transparent
        Me.LnkHeShe.Location = New System.Drawing.Point(336, 416)
        Me.LnkHeShe.Name = "LnkHeShe"
        Me.LnkHeShe.Size = New System.Drawing.Size(128, 23)
        Me.LnkHeShe.TabIndex = 36
        Me.LnkHeShe.TabStop = True
        Me.LnkHeShe.Text = "<He/She>"
        '
        'LnkhesheLower
        '
        Me.LnkhesheLower.BackColor = System.Drawing.Color.Transparent
        Me.LnkhesheLower.Location = New System.Drawing.Point(336, 464)
        Me.LnkhesheLower.Name = "LnkhesheLower"
        Me.LnkhesheLower.Size = New System.Drawing.Size(128, 23)
        Me.LnkhesheLower.TabIndex = 37
        Me.LnkhesheLower.TabStop = True
        Me.LnkhesheLower.Text = "<he/she>"
        '
        'LnkHisHer
        '
        Me.LnkHisHer.BackColor = System.Drawing.Color.Transparent
        Me.LnkHisHer.Location = New System.Drawing.Point(336, 392)
        Me.LnkHisHer.Name = "LnkHisHer"
        Me.LnkHisHer.Size = New System.Drawing.Size(128, 23)
        Me.LnkHisHer.TabIndex = 38
        Me.LnkHisHer.TabStop = True
        Me.LnkHisHer.Text = "<His/Her>"
        '
        'cmbCategory
        '
        Me.cmbCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCategory.Location = New System.Drawing.Point(184, 40)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(368, 26)
        Me.cmbCategory.TabIndex = 3
        Me.cmbCategory.ZColumnName = "category_id"
        Me.cmbCategory.ZComboBoxId = 21
        Me.cmbCategory.ZControlId = 0
        Me.cmbCategory.ZDataType = "Number"
        Me.cmbCategory.ZIsKey = False
        Me.cmbCategory.ZTableName = Nothing
        '
        'lblCategory
        '
        Me.lblCategory.BackColor = System.Drawing.Color.Transparent
        Me.lblCategory.Location = New System.Drawing.Point(88, 40)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(80, 23)
        Me.lblCategory.TabIndex = 2
        Me.lblCategory.Text = "Category:"
        Me.lblCategory.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCategory.ZControlId = 0
        '
        'txtComments
        '
        Me.txtComments.EnableSpellChecking = False
        Me.txtComments.Location = New System.Drawing.Point(184, 288)
        Me.txtComments.MaxLength = 2000
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComments.Size = New System.Drawing.Size(567, 245)
        Me.txtComments.TabIndex = 39
        Me.txtComments.Z_Val_FieldReference = Nothing
        Me.txtComments.Z_Val_MaskEdit = ""
        Me.txtComments.Z_Val_RegExPattern = 0
        Me.txtComments.Z_Val_Required = False
        Me.txtComments.Z_Val_ShowErrorIcon = False
        Me.txtComments.Z_Val_ValidationMode = 0
        Me.txtComments.Z_Val_ValidText = Nothing
        Me.txtComments.ZColumnName = ""
        Me.txtComments.ZControlId = 0
        Me.txtComments.ZDataType = Nothing
        Me.txtComments.ZIsKey = False
        Me.txtComments.ZNotesMiscKey = False
        Me.txtComments.ZScreenPartId = 0
        Me.txtComments.ZTableName = Nothing
        '
        'lnkhimherLower
        '
        Me.lnkhimherLower.BackColor = System.Drawing.Color.Transparent
        Me.lnkhimherLower.Location = New System.Drawing.Point(336, 488)
        Me.lnkhimherLower.Name = "lnkhimherLower"
        Me.lnkhimherLower.Size = New System.Drawing.Size(128, 23)
        Me.lnkhimherLower.TabIndex = 41
        Me.lnkhimherLower.TabStop = True
        Me.lnkhimherLower.Text = "<him/her>"
        '
        'lblhimherlower
        '
        Me.lblhimherlower.BackColor = System.Drawing.Color.Transparent
        Me.lblhimherlower.Location = New System.Drawing.Point(112, 488)
        Me.lblhimherlower.Name = "lblhimherlower"
        Me.lblhimherlower.Size = New System.Drawing.Size(160, 24)
        Me.lblhimherlower.TabIndex = 40
        Me.lblhimherlower.Text = "him/her (lower case)"
        Me.lblhimherlower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblhimherlower.ZControlId = 0
        '
        'inkAccidentLabel
        '
        Me.inkAccidentLabel.BackColor = System.Drawing.Color.Transparent
        Me.inkAccidentLabel.Location = New System.Drawing.Point(336, 512)
        Me.inkAccidentLabel.Name = "inkAccidentLabel"
        Me.inkAccidentLabel.Size = New System.Drawing.Size(128, 23)
        Me.inkAccidentLabel.TabIndex = 43
        Me.inkAccidentLabel.TabStop = True
        Me.inkAccidentLabel.Text = "<AccidentDate>"
        '
        'lblAccidentDate
        '
        Me.lblAccidentDate.BackColor = System.Drawing.Color.Transparent
        Me.lblAccidentDate.Location = New System.Drawing.Point(112, 512)
        Me.lblAccidentDate.Name = "lblAccidentDate"
        Me.lblAccidentDate.Size = New System.Drawing.Size(160, 24)
        Me.lblAccidentDate.TabIndex = 42
        Me.lblAccidentDate.Text = "Accident Date"
        Me.lblAccidentDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAccidentDate.ZControlId = 0
        '
        'PhrasesEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(763, 591)
        Me.Controls.Add(Me.inkAccidentLabel)
        Me.Controls.Add(Me.lblAccidentDate)
        Me.Controls.Add(Me.lnkhimherLower)
        Me.Controls.Add(Me.lblhimherlower)
        Me.Controls.Add(Me.txtComments)
        Me.Controls.Add(Me.cmbCategory)
        Me.Controls.Add(Me.lblCategory)
        Me.Controls.Add(Me.LnkHisHer)
        Me.Controls.Add(Me.LnkhesheLower)
        Me.Controls.Add(Me.LnkHeShe)
        Me.Controls.Add(Me.LnkTitleLastName)
        Me.Controls.Add(Me.LnkFirstLastName)
        Me.Controls.Add(Me.LnkFirstName)
        Me.Controls.Add(Me.LnkhisherLower)
        Me.Controls.Add(Me.txtCode)
        Me.Controls.Add(Me.SwLabel20)
        Me.Controls.Add(Me.lblEx2)
        Me.Controls.Add(Me.lblEx1)
        Me.Controls.Add(Me.lblHeSheLower)
        Me.Controls.Add(Me.lblHisHerLower)
        Me.Controls.Add(Me.lblHeSheUpper)
        Me.Controls.Add(Me.lblHisHerUpper)
        Me.Controls.Add(Me.lblTitleLastName)
        Me.Controls.Add(Me.lblFirstLastName)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me.lblAvailableVariables)
        Me.Controls.Add(Me.cmbScreenPart)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.txtPhraseId)
        Me.Controls.Add(Me.txtPhrase)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "PhrasesEdit"
        Me.Text = "Phrase Edit"
        Me.ZScreenId = 512
        Me.ZTableName = "phrases"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtPhrase, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtPhraseId, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.cmbScreenPart, 0)
        Me.Controls.SetChildIndex(Me.lblAvailableVariables, 0)
        Me.Controls.SetChildIndex(Me.lblFirstName, 0)
        Me.Controls.SetChildIndex(Me.lblFirstLastName, 0)
        Me.Controls.SetChildIndex(Me.lblTitleLastName, 0)
        Me.Controls.SetChildIndex(Me.lblHisHerUpper, 0)
        Me.Controls.SetChildIndex(Me.lblHeSheUpper, 0)
        Me.Controls.SetChildIndex(Me.lblHisHerLower, 0)
        Me.Controls.SetChildIndex(Me.lblHeSheLower, 0)
        Me.Controls.SetChildIndex(Me.lblEx1, 0)
        Me.Controls.SetChildIndex(Me.lblEx2, 0)
        Me.Controls.SetChildIndex(Me.SwLabel20, 0)
        Me.Controls.SetChildIndex(Me.txtCode, 0)
        Me.Controls.SetChildIndex(Me.LnkhisherLower, 0)
        Me.Controls.SetChildIndex(Me.LnkFirstName, 0)
        Me.Controls.SetChildIndex(Me.LnkFirstLastName, 0)
        Me.Controls.SetChildIndex(Me.LnkTitleLastName, 0)
        Me.Controls.SetChildIndex(Me.LnkHeShe, 0)
        Me.Controls.SetChildIndex(Me.LnkhesheLower, 0)
        Me.Controls.SetChildIndex(Me.LnkHisHer, 0)
        Me.Controls.SetChildIndex(Me.lblCategory, 0)
        Me.Controls.SetChildIndex(Me.cmbCategory, 0)
        Me.Controls.SetChildIndex(Me.txtComments, 0)
        Me.Controls.SetChildIndex(Me.lblhimherlower, 0)
        Me.Controls.SetChildIndex(Me.lnkhimherLower, 0)
        Me.Controls.SetChildIndex(Me.lblAccidentDate, 0)
        Me.Controls.SetChildIndex(Me.inkAccidentLabel, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtPhraseId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtPhrase As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbScreenPart As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents txtCode As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel20 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents LnkhisherLower As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkFirstName As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkFirstLastName As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkTitleLastName As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkHeShe As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkhesheLower As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkHisHer As System.Windows.Forms.LinkLabel
    Friend WithEvents cmbCategory As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents lblCategory As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtComments As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents lblAvailableVariables As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblFirstName As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblFirstLastName As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblTitleLastName As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblHisHerUpper As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblHeSheUpper As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblHisHerLower As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblHeSheLower As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblEx1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblEx2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lnkhimherLower As System.Windows.Forms.LinkLabel
    Friend WithEvents lblhimherlower As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents inkAccidentLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents lblAccidentDate As Melralin.Solutions.swWindowControls.swLabel
End Class
