' Adds or edits an option record of one option type on a standard save form. The constructor
' stores the type id, which GetNewKey and LoadComplete write into new records. SaveComplete raises
' Populate once a save finishes.
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swCWGlobals
Imports melralin.solutions.globals

Partial Public Class GoalsOptionEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    Public Event Populate()
    Dim _OptionTypeId As Integer

    ''' <summary>
    ''' An option id of 0 marks a new record; here it only sets the window title.
    ''' </summary>
    Public Sub New(ByVal pnOptionId As Integer, ByVal pnOptionTypeId As Integer)
        MyBase.New()
        InitializeComponent()
        _OptionTypeId = pnOptionTypeId

        cmbStatus.LoadComboBox()

        If pnOptionId = 0 Then
            Me.Text = "Add New Option"
        Else
            Me.Text = "Edit Existing Option "
        End If
        txtOptionId.Text = pnOptionId.ToString
        txtOptionTypeId.Text = pnOptionTypeId.ToString
    End Sub

    Public Overrides Function LoadComplete(bnew As Boolean) As Boolean
        If bnew Then
            cmbStatus.Text = "Active"
            txtOptionTypeId.Text = _OptionTypeId.ToString
        End If
    End Function

    Public Overrides Function GetNewKey() As Boolean
        ' The key and the stored type id are written into the bound table's current row.
        BindingContext(Me.myDataset, Me.ZTableName).Current("option_id") = swglobals.GetKey(Me.ZTableName, "option_id")
        BindingContext(Me.myDataset, Me.ZTableName).Current("option_type_id") = _OptionTypeId

        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean
        ' Handlers of Populate can refresh their own data after each save.
        RaiseEvent Populate()
    End Function

    Public Overrides Function ValidateForm() As Boolean

        ' In VB, comparing a string with Nothing matches the empty string too, so a blank
        ' description is caught.
        If txtDescription.Text = Nothing Then

            AddErrorMessage("Please enter a value for the Description field.")

        End If

        Return True
    End Function
End Class
