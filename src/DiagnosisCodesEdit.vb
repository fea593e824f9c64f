' A form for adding or editing one diagnostic code record, built on a standard save form whose
' overridable steps it fills in. The constructor titles the form by id and hides the SNOMED
' controls for non-certified users. The overrides set a default status, assign a new key, check
' required fields, convert the SNOMED text into the bound row and raise Populate after a save.
Imports melralin.solutions.globals
Imports melralin.solutions.chirowrite
Partial Public Class DiagnosisCodesEdit
    Inherits swfrmStandardSave.swfrmStandardSave

    Event Populate()

    Sub New(ByVal pnDiagnosticId As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' An id of 0 means a new record; any other id edits an existing one.
        If pnDiagnosticId = 0 Then
            Me.Text = "Add New Diagnostic Code"
        Else
            Me.Text = "Edit Existing Diagnostic Code "
        End If

        txtDiagnosticId.Text = pnDiagnosticId.ToString

        cmbStatus.LoadComboBox()
        If gCertified = False Then
            ' Snomed is only applicable to certified users.
            Me.txtSnomedId.Visible = False
            Me.lblSnomedId.Visible = False
            Me.pbGetSnoMed.Visible = False
        End If


    End Sub

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        If bnew Then
            cmbStatus.Text = "Active"
        End If

    End Function


    Public Overrides Function GetNewKey() As Boolean
        ' Writes a key from swglobals.GetKey into the current bound row of ZTableName.
        Me.BindingContext(Me.myDataset, Me.ZTableName).Current("diagnostic_id") = swglobals.GetKey(Me.ZTableName, "diagnostic_id")

        Return True
    End Function

    Public Overrides Function SaveBegin() As Boolean
        ' Empty text is stored as DBNull; otherwise CLng converts it, so text such as "12a" throws
        ' here.
        If txtSnomedId.Text <> "" Then
            Me.BindingContext(Me.myDataset, Me.ZTableName).Current(txtSnomedId.ZColumnName) = CLng(txtSnomedId.Text)
        Else
            Me.BindingContext(Me.myDataset, Me.ZTableName).Current(txtSnomedId.ZColumnName) = System.DBNull.Value
        End If

        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean

        ' Populate lets listeners refresh after a successful save.
        RaiseEvent Populate()

    End Function


    Public Overrides Function ValidateForm() As Boolean

        ' In VB, comparing a string with Nothing also matches "", so a blank field adds a message.
        If txtCode.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Code field.")

        End If

        If txtDescription.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Description field.")

        End If

        Return True

    End Function

    Private Sub pbGetSnoMed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbGetSnoMed.Click
        Dim snomed As CWGlobals.GetSnomed

        Dim ID As Long
        Dim description As String = ""

        ' ID is still 0 here, since nothing has assigned it yet.
        snomed = New CWGlobals.GetSnomed(Me.txtCode.Text, Me.txtDescription.Text, ID)

        If snomed.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            ID = snomed.SNOMEDCode
            description = snomed.Description

            ' Only an OK result changes the text box; SaveBegin later copies it into the row.
            Me.txtSnomedId.Text = ID.ToString
        End If

        snomed.Dispose()


    End Sub
End Class
