' Edits one option belonging to a review-of-systems entry, using the standard save form it
' inherits. The constructor stores the parent and option ids in text boxes, where later steps read
' them. An option id of 0 puts the form in add mode with an Active status. For a new record
' GetNewKey fills option_id and the next sequence number within the same parent. After a save,
' Populate is raised so subscribers can reload their lists.
#Region " Option Statements "

Option Explicit On

#End Region ' Option Statements

#Region " Imports "

Imports melralin.solutions.swfrmStandardSave.swfrmStandardSave
Imports melralin.solutions.swdbhelper
Imports melralin.solutions.globals.swglobals
Imports Melralin.Solutions.swWindowControls

#End Region ' Imports

#Region " Class ReviewOfSystemsOptionEdit "

Partial Public Class ReviewOfSystemsOptionEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    ''' <summary>
    ''' Raised from SaveComplete once a save finishes.
    ''' </summary>
    Public Event Populate()

    Public Sub New(ByVal ReviewOfSystemsId As Integer, ByVal OptionId As Integer, ByVal ReviewOfSystemsTitle As String)

        InitializeComponent()

        txtreviewofsystemsid.Text = ReviewOfSystemsId.ToString
        txtOptionId.Text = OptionId.ToString
        cmbStatus.LoadComboBox()

        If OptionId = 0 Then
            Me.Text = "Add New " & ReviewOfSystemsTitle & " option"
            cmbStatus.Text = "Active"
        Else
            Me.Text = "Edit Existing " & ReviewOfSystemsTitle & " option"
        End If

    End Sub


    Public Overrides Function GetNewKey() As Boolean
        Dim sdrNext As SqlClient.SqlDataReader
        Dim strSQL As String

        Dim intSequenceNumber As Integer

        ' The key comes from GetKey for this table; sequence_no is then computed from the parent
        ' id held in txtreviewofsystemsid.
        Me.BindingContext(Me.myDataset, Me.ZTableName).Current("option_id") = GetKey(Me.ZTableName, "option_id")

        strSQL = "Select max(sequence_no) "
        strSQL &= "from " & Me.ZTableName & " where review_of_systems_id = "
        ' Val then CLng turns the text box value into a whole number before it is joined into the
        ' SQL text.
        strSQL &= CLng(Val(txtreviewofsystemsid.Text)).ToString()
        sdrNext = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, strSQL)

        If sdrNext.Read() Then
            intSequenceNumber = intNullToEmpty(sdrNext(0))
            ' Numbering runs per parent: a maximum of 4 gives 5, while no row or a value read as 0
            ' starts at 1.
            If intSequenceNumber = 0 Or intSequenceNumber = 0 Then
                intSequenceNumber = 1
            Else
                intSequenceNumber = intSequenceNumber + 1
            End If
        Else
            intSequenceNumber = 1
        End If

        sdrNext.Close()

        ' The number is written both to the bound row and to txtSequenceNo, so the form shows what
        ' will be saved.
        Me.BindingContext(Me.myDataset, Me.ZTableName).Current("sequence_no") = intSequenceNumber
        txtSequenceNo.Text = intSequenceNumber.ToString()

        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean

        RaiseEvent Populate()

    End Function


    Public Overrides Function ValidateForm() As Boolean

        ' Each empty required field adds its own message.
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

#Region " Event Procedures "

    'adds the same value which was given for Description field to Print Description field
    Private Sub txtDescription_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescription.Leave
        If txtDescription.Text <> "" Then
            ' Only an empty Print Description is filled, so a value typed there first is kept.
            If txtPrintDescription.Text = "" Then
                txtPrintDescription.Text = txtDescription.Text
            End If
        End If
    End Sub

#End Region ' Event Procedures

End Class
#End Region ' Class ReviewOfSystemsOptionEdit
