<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KioskCustomAnswersEdit
    Inherits Melralin.Solutions.swfrmStandardSave.swfrmStandardSave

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

    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtAnswerText As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtQuestionId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtSeqNo As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtAnswerId As Melralin.Solutions.swWindowControls.swTextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtAnswerText = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtAnswerId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtQuestionId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtSeqNo = New Melralin.Solutions.swWindowControls.swTextBox
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 171)
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(86, 9)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel1.TabIndex = 5
        Me.SwLabel1.Text = "Answer Text:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'txtAnswerText
        '
        Me.txtAnswerText.EnableSpellChecking = False
        Me.txtAnswerText.Location = New System.Drawing.Point(89, 35)
        Me.txtAnswerText.MaxLength = 200
        Me.txtAnswerText.Multiline = True
        Me.txtAnswerText.Name = "txtAnswerText"
        Me.txtAnswerText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAnswerText.Size = New System.Drawing.Size(479, 95)
        Me.txtAnswerText.TabIndex = 6
        Me.txtAnswerText.Z_Val_FieldReference = Nothing
        Me.txtAnswerText.Z_Val_MaskEdit = ""
        Me.txtAnswerText.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtAnswerText.Z_Val_Required = False
        Me.txtAnswerText.Z_Val_ShowErrorIcon = False
        Me.txtAnswerText.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtAnswerText.Z_Val_ValidText = Nothing
        Me.txtAnswerText.ZColumnName = "answer_text"
        Me.txtAnswerText.ZControlId = 0
        Me.txtAnswerText.ZDataType = Nothing
        Me.txtAnswerText.ZIsKey = False
        Me.txtAnswerText.ZNotesMiscKey = False
        Me.txtAnswerText.ZScreenPartId = 0
        Me.txtAnswerText.ZTableName = Nothing
        '
        'txtAnswerId
        '
        Me.txtAnswerId.EnableSpellChecking = False
        Me.txtAnswerId.Location = New System.Drawing.Point(270, 106)
        Me.txtAnswerId.MaxLength = 14
        Me.txtAnswerId.Name = "txtAnswerId"
        Me.txtAnswerId.Size = New System.Drawing.Size(59, 24)
        Me.txtAnswerId.TabIndex = 14
        Me.txtAnswerId.Visible = False
        Me.txtAnswerId.Z_Val_FieldReference = Nothing
        Me.txtAnswerId.Z_Val_MaskEdit = ""
        Me.txtAnswerId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtAnswerId.Z_Val_Required = False
        Me.txtAnswerId.Z_Val_ShowErrorIcon = False
        Me.txtAnswerId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtAnswerId.Z_Val_ValidText = Nothing
        Me.txtAnswerId.ZColumnName = "answer_id"
        Me.txtAnswerId.ZControlId = 0
        Me.txtAnswerId.ZDataType = "Number"
        Me.txtAnswerId.ZIsKey = True
        Me.txtAnswerId.ZNotesMiscKey = False
        Me.txtAnswerId.ZScreenPartId = 0
        Me.txtAnswerId.ZTableName = Nothing
        '
        'txtQuestionId
        '
        Me.txtQuestionId.EnableSpellChecking = False
        Me.txtQuestionId.Location = New System.Drawing.Point(335, 106)
        Me.txtQuestionId.MaxLength = 14
        Me.txtQuestionId.Name = "txtQuestionId"
        Me.txtQuestionId.Size = New System.Drawing.Size(59, 24)
        Me.txtQuestionId.TabIndex = 15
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
        Me.txtSeqNo.Location = New System.Drawing.Point(400, 106)
        Me.txtSeqNo.MaxLength = 14
        Me.txtSeqNo.Name = "txtSeqNo"
        Me.txtSeqNo.Size = New System.Drawing.Size(59, 24)
        Me.txtSeqNo.TabIndex = 67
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
        'KioskCustomAnswersEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(576, 171)
        Me.Controls.Add(Me.txtSeqNo)
        Me.Controls.Add(Me.txtQuestionId)
        Me.Controls.Add(Me.txtAnswerId)
        Me.Controls.Add(Me.txtAnswerText)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "KioskCustomAnswersEdit"
        Me.Text = "Kiosk Custom Answer"
        Me.ZTableName = "kiosk_custom_answers"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtAnswerText, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtAnswerId, 0)
        Me.Controls.SetChildIndex(Me.txtQuestionId, 0)
        Me.Controls.SetChildIndex(Me.txtSeqNo, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
