' Form for adding or editing one option belonging to a review-of-systems record, keeping the
' parent id, option id and status in its controls. The constructor fills those controls and sets
' the caption. When a new key is requested, the form assigns an option id and places the option
' after the parent's existing options. Once saving completes, it raises Populate.
Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.swdbhelper.dbHelper
Partial Public Class ExamOfSystemsOptionEdit

    Public Event Populate()


    Sub New(ByVal ReviewOfSystemsId As Integer, ByVal OptionId As Integer, ByVal ReviewOfSystemsTitle As String)

        InitializeComponent()
        txtreviewofsystemsid.Text = ReviewOfSystemsId.ToString
        txtOptionId.Text = OptionId.ToString
        cmbStatus.LoadComboBox()
        ' A zero option id is the add case, which also defaults the status to Active.
        If OptionId = 0 Then
            Me.Text = "Add New " & ReviewOfSystemsTitle & " option"
            cmbStatus.Text = "Active"
        Else
            Me.Text = "Edit Existing " & ReviewOfSystemsTitle & " option"
        End If

    End Sub

#Region "SaveForm Routines"

    Public Overrides Function GetNewKey() As Boolean

        'get sequence no
        Dim rdr As SqlClient.SqlDataReader

        Me.BindingContext(myDataset, Me.ZTableName).Current("option_id") = GetKey(ZTableName, "option_id")

        'get sequence no of end of list
        Dim intNewNo As Integer
        Dim commandText As String
        ' The parent id is parsed back from its text box, so the maximum covers only this parent's
        ' options.
        commandText = "Select max(sequence_no) from " & ZTableName & " where exam_of_systems_id = " & CInt(txtreviewofsystemsid.Text).ToString
        rdr = ExecuteReader(gDBConnection1, CommandType.Text, commandText)
        If rdr.Read Then
            intNewNo = intNullToEmpty(rdr.Item(0))
            ' For example, a maximum of 4 gives 5, while no rows, a null maximum or 0 gives 1.
            If intNewNo = Nothing Or intNewNo = 0 Then
                intNewNo = 1
            Else
                intNewNo = intNewNo + 1
            End If
        Else
            intNewNo = 1
        End If
        rdr.Close()

        Me.BindingContext(myDataset, Me.ZTableName).Current("sequence_no") = intNewNo
        ' The text box shows the same sequence number that was written to the bound row.
        txtSequenceNo.Text = intNewNo.ToString

        Return True

    End Function


    Public Overrides Function SaveComplete() As Boolean

        RaiseEvent Populate()

    End Function

    Public Overrides Function ValidateForm() As Boolean

        ' Each empty required field adds its own message, so every missing field is reported
        ' together.
        If txtDescription.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Description field.")
        End If

        If txtPrintDescription.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Print Description field.")
        End If

        If cmbStatus.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Status field.")
        End If

        Return True

    End Function


#End Region

    Private Sub txtDescription_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescription.Leave

        If txtDescription.Text <> "" Then
            ' The description is copied only into an empty print description, so a print text
            ' already entered is kept.
            If txtPrintDescription.Text = "" Then
                txtPrintDescription.Text = txtDescription.Text
            End If
        End If


    End Sub


End Class
