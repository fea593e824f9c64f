Partial Public Class VisitTypeEdit
    Inherits swfrmStandardSave.swfrmStandardSave
    Public Event Populate()

    Public Sub New(pnVisitTypeId As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Lists are loaded before the status is set, because a drop-down list only accepts
        ' "Active" once it is an item.
        Call cmbWorkflows.LoadComboBox()
        Call cmbStatus.LoadComboBox()
        Call cmbVisitStage.LoadComboBox()

        ' An id of 0 means a new record.
        If pnVisitTypeId = 0 Then
            Me.Text = "Add New Visit Type"
            cmbStatus.Text = "Active"

        Else
            Me.Text = "Edit Existing Visit Type "

        End If

        txtVisitTypeId.Text = pnVisitTypeId.ToString()

    End Sub

    Public Overrides Function LoadComplete(bnew As Boolean) As Boolean
        If bnew = True Then cmbStatus.Text = "Active"

        txtVisitTypeColor.Visible = False
        If txtVisitTypeColor.Text <> "" Then
            Try
                ' A stored name that fails to rebuild a colour is ignored, so the picker keeps its
                ' default instead of stopping the load.
                cmbButtonColor.Color = Drawing.Color.FromName(txtVisitTypeColor.Text)
            Catch ex As Exception

            End Try
        End If

    End Function
    Public Overrides Function GetNewKey() As Boolean
        ' Both the key and the sequence number get fresh values for a new row.
        Me.BindingContext.Item(myDataset, Me.ZTableName).Current("visit_type_id") = melralin.solutions.globals.swglobals.GetKey(Me.ZTableName, "visit_type_id")
        Me.BindingContext.Item(myDataset, Me.ZTableName).Current("seq_no") = melralin.solutions.globals.swglobals.GetKey(Me.ZTableName, "seq_no")
        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean
        RaiseEvent Populate()
    End Function

    Public Overrides Function ValidateForm() As Boolean
        'Write custom code here that returns true or false if the form's data entry elements passed the validation process.
        'To stop the form from saving your record, call the AddErrorMessage function and provide the error message that
        'will display on the form's error provider panel. An example of how to call the AddErrorMessage
        'function is AddErrorMessage("Password Can't be empty")

        If txtDescription.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Description field.")
        End If

        If cmbStatus.Text = Nothing Or cmbStatus.Text = "" Then
            AddErrorMessage("Please enter a value for the Status field.")
        End If

        txtVisitTypeColor.Text = cmbButtonColor.Color.Name
        ' Written straight to the current row as well, because setting the hidden text box in code
        ' does not by itself push the value to the dataset before saving.
        Me.BindingContext(myDataset, Me.ZTableName).Current("visit_type_color") = txtVisitTypeColor.Text
        Return True
    End Function

End Class
