' A form built on a standard save form that shows a description, profile id and CPT code id passed
' to its constructor, and checks that the copay amount is numeric.
Partial Public Class FeeProfilesConfigEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    Event Populate As PopulateEventHandler
    Delegate Sub PopulateEventHandler()


    Public Sub New(ByVal pnProfileId As Integer, _
                    ByVal pnCptCodeId As Integer, _
                    ByVal Description As String)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The ids are shown as their decimal text, so 42 appears as "42".
        txtDescription.Text = Description
        txtProfileId.Text = pnProfileId.ToString
        txtCptCodeId.Text = pnCptCodeId.ToString

    End Sub
    
    ''' <summary>
    ''' Returns False whatever bnew is.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        Return False
    End Function

    Public Overrides Function ValidateForm() As Boolean
        ' An empty copay skips the numeric check.
        If txtCopayAmt.Text <> "" Then
            If IsNumeric(txtCopayAmt.Text) = False Then
                AddErrorMessage("Please enter a valid number for the Copay Amount field.")
            End If
        End If

        ' Returns True whether or not an error message was added above.
        Return True
    End Function


End Class
