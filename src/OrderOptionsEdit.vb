' Form for adding or editing an order option, built on a standard save form whose overridden hooks
' set defaults, assign a new key, validate input and report a finished save. The constructor picks
' the title from the id and shows the id; after a save, Populate is raised so listeners can
' refresh.
Imports Melralin.Solutions

Partial Public Class OrderOptionsEdit
    Inherits swfrmStandardSave.swfrmStandardSave

    Public Event Populate()

    Public Sub New(pnOrderOptionId As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        cmbStatus.LoadComboBox()

        ' An id of 0 means a new record is being added.
        If pnOrderOptionId = 0 Then
            Me.Text = "Add New Order Option"
        Else
            Me.Text = "Edit Existing Order Option"
        End If

        txtOrderOptionId.Text = pnOrderOptionId.ToString
    End Sub

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        If bnew = True Then
            cmbStatus.Text = "Active"
        End If

    End Function

    Public Overrides Function GetNewKey() As Boolean
        ' Writes a freshly issued key into the current row of this form's table before it is
        ' saved.
        BindingContext.Item(myDataset, ZTableName).Current("order_option_id") = globals.swglobals.GetKey(ZTableName, "order_option_id")
        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean
        RaiseEvent Populate()
    End Function

    Public Overrides Function ValidateForm() As Boolean
        ' In VB, comparing a string with Nothing also matches an empty box.
        If txtDescription.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Description field.")
        End If

        ' Each missing choice adds an error message, and the method still returns True.
        If rbLab.Checked = False And rbMRI.Checked = False And rbXRay.Checked = False And rbAll.Checked = False And rbProcedure.Checked = False Then
            AddErrorMessage("Please select a Type.")
        End If

        Return True
    End Function

End Class
