<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KioskCustomQuestionsEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KioskCustomQuestionsEdit))
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtQuestion = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtQuestionId = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtSeqNo = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.cbAddedToPhysiotec = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.fgAnswers = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.cmbStatus = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel29 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbAnswerType = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.btnAdd = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.btnEdit = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.btnDown = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.btnUp = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.miRemove = New System.Windows.Forms.MenuItem()
        Me.cbRequired = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgAnswers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 416)
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(86, 8)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 1
        Me.SwLabel1.Text = "Question:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'txtQuestion
        '
        Me.txtQuestion.EnableSpellChecking = False
        Me.txtQuestion.Location = New System.Drawing.Point(89, 34)
        Me.txtQuestion.MaxLength = 200
        Me.txtQuestion.Multiline = True
        Me.txtQuestion.Name = "txtQuestion"
        Me.txtQuestion.Size = New System.Drawing.Size(453, 46)
        Me.txtQuestion.TabIndex = 1
        Me.txtQuestion.Z_Val_FieldReference = Nothing
        Me.txtQuestion.Z_Val_MaskEdit = ""
        Me.txtQuestion.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtQuestion.Z_Val_Required = False
        Me.txtQuestion.Z_Val_ShowErrorIcon = False
        Me.txtQuestion.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtQuestion.Z_Val_ValidText = Nothing
        Me.txtQuestion.ZColumnName = "question_txt"
        Me.txtQuestion.ZControlId = 0
        Me.txtQuestion.ZDataType = Nothing
        Me.txtQuestion.ZIsKey = False
        Me.txtQuestion.ZNotesMiscKey = False
        Me.txtQuestion.ZScreenPartId = 0
        Me.txtQuestion.ZTableName = Nothing
        '
        'txtQuestionId
        '
        Me.txtQuestionId.EnableSpellChecking = False
        Me.txtQuestionId.Location = New System.Drawing.Point(422, 371)
        Me.txtQuestionId.MaxLength = 14
        Me.txtQuestionId.Name = "txtQuestionId"
        Me.txtQuestionId.Size = New System.Drawing.Size(59, 24)
        Me.txtQuestionId.TabIndex = 11
        Me.txtQuestionId.Visible = False
        Me.txtQuestionId.Z_Val_FieldReference = Nothing
        Me.txtQuestionId.Z_Val_MaskEdit = ""
        Me.txtQuestionId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtQuestionId.Z_Val_Required = False
        Me.txtQuestionId.Z_Val_ShowErrorIcon = False
        Me.txtQuestionId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtQuestionId.Z_Val_ValidText = Nothing
        Me.txtQuestionId.ZColumnName = "question_id"
        Me.txtQuestionId.ZControlId = 0
        Me.txtQuestionId.ZDataType = "Number"
        Me.txtQuestionId.ZIsKey = True
        Me.txtQuestionId.ZNotesMiscKey = False
        Me.txtQuestionId.ZScreenPartId = 0
        Me.txtQuestionId.ZTableName = Nothing
        '
        'txtSeqNo
        '
        Me.txtSeqNo.EnableSpellChecking = False
        Me.txtSeqNo.Location = New System.Drawing.Point(487, 371)
        Me.txtSeqNo.MaxLength = 14
        Me.txtSeqNo.Name = "txtSeqNo"
        Me.txtSeqNo.Size = New System.Drawing.Size(59, 24)
        Me.txtSeqNo.TabIndex = 12
        Me.txtSeqNo.Visible = False
        Me.txtSeqNo.Z_Val_FieldReference = Nothing
        Me.txtSeqNo.Z_Val_MaskEdit = ""
        Me.txtSeqNo.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtSeqNo.Z_Val_Required = False
        Me.txtSeqNo.Z_Val_ShowErrorIcon = False
        Me.txtSeqNo.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtSeqNo.Z_Val_ValidText = Nothing
        Me.txtSeqNo.ZColumnName = "sequence_no"
        Me.txtSeqNo.ZControlId = 0
        Me.txtSeqNo.ZDataType = "Number"
        Me.txtSeqNo.ZIsKey = False
        Me.txtSeqNo.ZNotesMiscKey = False
        Me.txtSeqNo.ZScreenPartId = 0
        Me.txtSeqNo.ZTableName = Nothing
        '
        'cbAddedToPhysiotec
        '
        Me.cbAddedToPhysiotec.BackColor = System.Drawing.Color.Transparent
        Me.cbAddedToPhysiotec.Location = New System.Drawing.Point(89, 347)
        Me.cbAddedToPhysiotec.Name = "cbAddedToPhysiotec"
        Me.cbAddedToPhysiotec.Size = New System.Drawing.Size(124, 24)
        Me.cbAddedToPhysiotec.TabIndex = 8
        Me.cbAddedToPhysiotec.Text = "Multi Select"
        Me.cbAddedToPhysiotec.UseVisualStyleBackColor = False
        Me.cbAddedToPhysiotec.ZCheckedColor = 0
        Me.cbAddedToPhysiotec.ZColumnName = "multi_select"
        Me.cbAddedToPhysiotec.ZControlId = 0
        Me.cbAddedToPhysiotec.ZDatabaseValue = Nothing
        Me.cbAddedToPhysiotec.ZIsKey = False
        Me.cbAddedToPhysiotec.ZSaveValue = "Y"
        Me.cbAddedToPhysiotec.ZTableName = Nothing
        '
        'fgAnswers
        '
        Me.fgAnswers.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgAnswers.ColumnInfo = resources.GetString("fgAnswers.ColumnInfo")
        Me.fgAnswers.ExtendLastCol = True
        Me.fgAnswers.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgAnswers.Location = New System.Drawing.Point(89, 172)
        Me.fgAnswers.Name = "fgAnswers"
        Me.fgAnswers.Rows.Count = 13
        Me.fgAnswers.Rows.DefaultSize = 25
        Me.fgAnswers.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.fgAnswers.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgAnswers.Size = New System.Drawing.Size(392, 169)
        Me.fgAnswers.StyleInfo = resources.GetString("fgAnswers.StyleInfo")
        Me.fgAnswers.TabIndex = 5
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Location = New System.Drawing.Point(159, 377)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 26)
        Me.cmbStatus.TabIndex = 10
        Me.cmbStatus.ZColumnName = "status"
        Me.cmbStatus.ZComboBoxId = -11
        Me.cmbStatus.ZControlId = 0
        Me.cmbStatus.ZDataType = Nothing
        Me.cmbStatus.ZIsKey = False
        Me.cmbStatus.ZTableName = Nothing
        '
        'SwLabel29
        '
        Me.SwLabel29.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel29.Location = New System.Drawing.Point(86, 378)
        Me.SwLabel29.Name = "SwLabel29"
        Me.SwLabel29.Size = New System.Drawing.Size(72, 23)
        Me.SwLabel29.TabIndex = 9
        Me.SwLabel29.Text = "Status:"
        Me.SwLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel29.ZControlId = 0
        '
        'cmbAnswerType
        '
        Me.cmbAnswerType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAnswerType.Location = New System.Drawing.Point(89, 109)
        Me.cmbAnswerType.Name = "cmbAnswerType"
        Me.cmbAnswerType.Size = New System.Drawing.Size(453, 26)
        Me.cmbAnswerType.TabIndex = 2
        Me.cmbAnswerType.ZColumnName = "answer_type"
        Me.cmbAnswerType.ZComboBoxId = -138
        Me.cmbAnswerType.ZControlId = 0
        Me.cmbAnswerType.ZDataType = Nothing
        Me.cmbAnswerType.ZIsKey = False
        Me.cmbAnswerType.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(86, 83)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(114, 23)
        Me.SwLabel2.TabIndex = 71
        Me.SwLabel2.Text = "Answer Type:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'btnAdd
        '
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnAdd.Location = New System.Drawing.Point(89, 141)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(59, 25)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "Add"
        Me.btnAdd.ZControlId = 0
        '
        'btnEdit
        '
        Me.btnEdit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnEdit.Location = New System.Drawing.Point(154, 141)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(59, 25)
        Me.btnEdit.TabIndex = 4
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.ZControlId = 0
        '
        'btnDown
        '
        Me.btnDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDown.Location = New System.Drawing.Point(487, 259)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(64, 48)
        Me.btnDown.TabIndex = 7
        Me.btnDown.Text = "Down"
        Me.btnDown.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDown.ZControlId = 0
        '
        'btnUp
        '
        Me.btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUp.Location = New System.Drawing.Point(487, 211)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(64, 48)
        Me.btnUp.TabIndex = 6
        Me.btnUp.Text = "Up"
        Me.btnUp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnUp.ZControlId = 0
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miRemove})
        '
        'miRemove
        '
        Me.miRemove.Index = 0
        Me.miRemove.Text = "Remove"
        '
        'cbRequired
        '
        Me.cbRequired.BackColor = System.Drawing.Color.Transparent
        Me.cbRequired.Location = New System.Drawing.Point(457, 4)
        Me.cbRequired.Name = "cbRequired"
        Me.cbRequired.Size = New System.Drawing.Size(89, 24)
        Me.cbRequired.TabIndex = 0
        Me.cbRequired.Text = "Required"
        Me.cbRequired.UseVisualStyleBackColor = False
        Me.cbRequired.ZCheckedColor = 0
        Me.cbRequired.ZColumnName = "required"
        Me.cbRequired.ZControlId = 0
        Me.cbRequired.ZDatabaseValue = Nothing
        Me.cbRequired.ZIsKey = False
        Me.cbRequired.ZSaveValue = "Y"
        Me.cbRequired.ZTableName = Nothing
        '
        'KioskCustomQuestionsEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 416)
        Me.Controls.Add(Me.cbRequired)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.btnUp)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.cmbAnswerType)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.SwLabel29)
        Me.Controls.Add(Me.fgAnswers)
        Me.Controls.Add(Me.cbAddedToPhysiotec)
        Me.Controls.Add(Me.txtSeqNo)
        Me.Controls.Add(Me.txtQuestionId)
        Me.Controls.Add(Me.txtQuestion)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "KioskCustomQuestionsEdit"
        Me.Text = "Kiosk Custom Questions Edit"
        Me.ZTableName = "kiosk_custom_questions"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtQuestion, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtQuestionId, 0)
        Me.Controls.SetChildIndex(Me.txtSeqNo, 0)
        Me.Controls.SetChildIndex(Me.cbAddedToPhysiotec, 0)
        Me.Controls.SetChildIndex(Me.fgAnswers, 0)
        Me.Controls.SetChildIndex(Me.SwLabel29, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.cmbAnswerType, 0)
        Me.Controls.SetChildIndex(Me.btnAdd, 0)
        Me.Controls.SetChildIndex(Me.btnEdit, 0)
        Me.Controls.SetChildIndex(Me.btnUp, 0)
        Me.Controls.SetChildIndex(Me.btnDown, 0)
        Me.Controls.SetChildIndex(Me.cbRequired, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgAnswers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtQuestion As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtQuestionId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtSeqNo As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents cbAddedToPhysiotec As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents fgAnswers As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents cmbStatus As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel29 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbAnswerType As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents btnAdd As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnEdit As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnDown As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnUp As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents miRemove As System.Windows.Forms.MenuItem
    Friend WithEvents cbRequired As Melralin.Solutions.swWindowControls.swCheckBox
End Class
