' Add-or-edit form for one order: the constructor fills the combo boxes, titles the form by
' whether the id is zero and shows the id, while the overridden hooks default the status, assign a
' key, check required fields and raise Populate after saving.
Imports melralin.solutions.globals
Partial Class OrdersEdit

    Public Event Populate()
    Public Sub New(ByVal pnOrderId As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        cmbStatus.LoadComboBox()
        cmbCodingSystem.LoadComboBox()
        ' An id of zero means a new order.
        If pnOrderId = 0 Then
            Me.Text = "Add New Order"
        Else
            Me.Text = "Edit Existing Order "
        End If

        txtOrderId.Text = pnOrderId.ToString()
    End Sub
    Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        ' Only new orders get the default status.
        If bnew Then
            cmbStatus.Text = "Active"
        End If
    End Function
    Overrides Function GetNewKey() As Boolean

        ' Stores the key from GetKey in the order_id column of the current row of ZTableName in
        ' myDataset.
        Me.BindingContext(myDataset, ZTableName).Current("order_id") = GetKey(Me.ZTableName, "order_id")
        Return True
    End Function
    Overrides Function SaveComplete() As Boolean
        ' Listeners to Populate can refresh once a save is done.
        RaiseEvent Populate()
    End Function
    Overrides Function ValidateForm() As Boolean
        If txtDescription.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Description field.")
        End If
        ' A type counts as selected when any one of the four radio buttons is checked.
        If (rbLab.Checked = False) And (rbMRI.Checked = False) And (rbXRay.Checked = False) And (rbProcedure.Checked = False) Then
            AddErrorMessage("Please select a Type.")
        End If
        Return True
    End Function

End Class
