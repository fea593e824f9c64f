' Add-or-edit form for one medical condition, filling in the standard save form's hooks; an id of
' 0 marks a new record, which gets a default status, kiosk flag and fresh keys.
Imports melralin.solutions.globals

Partial Public Class CustomMedicalConditionsEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    Public Event Populate()

    Public Sub New(ByVal pnMedicalConditionId As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        If pnMedicalConditionId = 0 Then
            Me.Text = "Add New Medical Condition"
        Else
            Me.Text = "Edit Existing Medical Condition"
        End If
        txtMedicalConditionId.Text = pnMedicalConditionId.ToString
        cmbStatus.LoadComboBox()
    End Sub


    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        'set default values
        If bnew = True Then
            cmbStatus.Text = "Active"
            cbShowInKiosk.Checked = True
        End If

    End Function
    Public Overrides Function GetNewKey() As Boolean
        ' Both keys come from swglobals.GetKey and go into the current bound row, then into the
        ' text boxes so the form shows them.
        Me.BindingContext(Me.myDataSet, Me.ZTableName).Current("med_cond_id") = swglobals.GetKey(ZTableName, "med_cond_id")
        Me.BindingContext(Me.myDataSet, Me.ZTableName).Current("seq_no") = swglobals.GetKey(ZTableName, "seq_no")
        txtMedicalConditionId.Text = Me.BindingContext(Me.myDataSet, Me.ZTableName).Current("med_cond_id").ToString()
        txtSeqNo.Text = Me.BindingContext(Me.myDataSet, Me.ZTableName).Current("seq_no").ToString()
        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean
        ' Lets the opener refresh its data after a save.
        RaiseEvent Populate()
    End Function

    Public Overrides Function ValidateForm() As Boolean

        ' In Visual Basic, = Nothing also matches an empty string, so a blank box is caught.
        If txtDescription.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Description field.")
        End If

        Return True

    End Function
End Class
