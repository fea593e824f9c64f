' Edits one kiosk answer row. The constructor titles the form as an add or an edit and fills the
' id boxes. The overrides assign keys, check the answer text, and raise PopulateAnswers after a
' save so a subscriber can reload its answers.
Imports Melralin.Solutions.globals.swglobals

Partial Public Class KioskCustomAnswersEdit
    Inherits Melralin.Solutions.swfrmStandardSave.swfrmStandardSave

#Region " Windows Form Designer generated code "
    Public Event PopulateAnswers()

    Public Sub New(ByVal pnAnswerId As Integer, ByVal pnQuestionId As Integer, ByVal pnSequenceNo As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        If pnAnswerId = 0 Then
            Me.Text = "Add " & Me.Text
        Else
            Me.Text = "Edit Existing " & Me.Text
        End If

        txtAnswerId.Text = pnAnswerId.ToString
        txtQuestionId.Text = pnQuestionId.ToString
        txtSeqNo.Text = pnSequenceNo.ToString

    End Sub

#End Region
    Public Overrides Function GetNewKey() As Boolean
        ' Both keys of the current bound row come from GetKey, replacing any values already in the
        ' row.
        Me.BindingContext(myDataset, Me.ZTableName).Current("answer_id") = GetKey(Me.ZTableName, "answer_id")

        Me.BindingContext(myDataset, Me.ZTableName).Current("sequence_no") = GetKey(Me.ZTableName, "sequence_no")

        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean
        RaiseEvent PopulateAnswers()

    End Function

    Public Overrides Function ValidateForm() As Boolean
        ' In Visual Basic an empty string equals Nothing, so blank text also triggers the message.
        If txtAnswerText.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Answer text field.")
        End If

        Return True
    End Function

End Class
