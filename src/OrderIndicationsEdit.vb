' Edits an order option row through the inherited save form: the constructor fills the status list
' and picks a caption from the id, and the overrides default new rows to Active, assign a key,
' check inputs and raise Populate after saving.
Partial Public Class OrderIndicationsEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave
    Public Event Populate()

    Public Sub New(ByVal pnOrderOptionId As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        cmbStatus.LoadComboBox()
        ' Zero marks a new record; any other id edits an existing one.
        If pnOrderOptionId = 0 Then
            Me.Text = "Add New Order Option"
        Else
            Me.Text = "Edit Existing Order Option"
        End If
        txtOrderOptionId.Text = pnOrderOptionId.ToString
    End Sub
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        If bnew Then
            cmbStatus.Text = "Active"
        End If
    End Function

    Public Overrides Function GetNewKey() As Boolean
        ' Writes the key from GetKey for this table and column into the current bound row.
        BindingContext(myDataset, Me.ZTableName).Current("order_indication_id") = melralin.solutions.globals.swglobals.GetKey(Me.ZTableName, "order_indication_id")
        Return True
    End Function


    Public Overrides Function SaveComplete() As Boolean
        RaiseEvent Populate()
    End Function

    Public Overrides Function ValidateForm() As Boolean
        If txtDescription.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Description field.")
        End If
        ' Adds the error only when none of the five type buttons is checked.
        If rbLab.Checked = False And rbMRI.Checked = False And rbXRay.Checked = False And rbAll.Checked = False And rbProcedure.Checked = False Then
            AddErrorMessage("Please select a Type.")
        End If
        Return True
    End Function
End Class
