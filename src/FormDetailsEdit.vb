' Adds or edits a form record within a form group, overriding hooks of a standard-save base form.
' The constructor sets the title from the form id, where -1 means a new form, and keeps the group
' id. GetNewKey fills a new row's key, duration and sequence number, the sequence coming from the
' group's current maximum. ValidateForm reports blank fields, and SaveComplete raises Populate
' after a save.
Imports melralin.solutions.swdbhelper
Imports melralin.solutions.globals
Imports melralin.solutions.globals.swglobals
Imports System.Data.SqlClient

Partial Public Class FormDetailsEdit
    Inherits swfrmStandardSave.swfrmStandardSave

    Public Event Populate()
    ''' <summary>
    ''' Group id set only in the constructor; GetNewKey uses it to limit the sequence query to this
    ''' group.
    ''' </summary>
    Dim _GroupId As Integer

#Region "Load Methods"
    Sub New(ByVal pnFormId As Integer, ByVal pnGroupId As Integer)
        ' This call is required by the Win Form Designer.
        InitializeComponent()

        cmbImageTypeId.LoadComboBox()
        ' Only -1 gives the add title; any other id is treated as an existing form.
        If pnFormId = -1 Then
            Me.Text = "Add New Form"
        Else
            Me.Text = "Edit Existing Form"
        End If

        txtFormId.Text = pnFormId.ToString
        txtGroupId.Text = pnGroupId.ToString
        _GroupId = CInt(pnGroupId.ToString)

        SwFileOpen1.AllFiles = True

    End Sub

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        If bnew Then

        End If

    End Function

    Public Overrides Function GetNewKey() As Boolean

        'Get the number for the the form_id field and assign it to the object in the databinding
        BindingContext(myDataset, ZTableName).Current("form_id") = swglobals.GetKey(ZTableName, "form_id")

        'Setting the value for each Radio Button instance to get Saved to the Database. 
        If rbRecurring.Checked Then
            ' Both buttons get the checked button's text as their database value, so the duration
            ' written is the same whichever button is bound.
            rbRecurring.ZDatabaseValue = rbRecurring.Text
            rbOneTime.ZDatabaseValue = rbRecurring.Text
            BindingContext(myDataset, ZTableName).Current("duration") = rbRecurring.ZDatabaseValue
            rbRecurring.PerformClick()
        ElseIf rbOneTime.Checked Then
            rbRecurring.ZDatabaseValue = rbOneTime.Text
            rbOneTime.ZDatabaseValue = rbOneTime.Text
            BindingContext(myDataset, ZTableName).Current("duration") = rbOneTime.ZDatabaseValue
            rbOneTime.PerformClick()
        End If

        Dim dtr_HighestSquence As SqlDataReader
        Dim cnt_HighestSquence As String

        ' Returns the group's highest sequence_no plus one, so a group holding 1 to 3 gives 4.
        cnt_HighestSquence = "select max(sequence_no) + 1 from form_groups_details where form_group_id = "
        cnt_HighestSquence = cnt_HighestSquence & _GroupId.ToString

        dtr_HighestSquence = dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, cnt_HighestSquence)

        dtr_HighestSquence.Read()
        ' A group with no rows makes MAX return NULL, so the first form starts at 1.
        If dtr_HighestSquence.IsDBNull(0) Then
            BindingContext(myDataset, ZTableName).Current("sequence_no") = 1
        Else
            BindingContext(myDataset, ZTableName).Current("sequence_no") = CInt(dtr_HighestSquence(0))
        End If

        'Closing the DataReader.
        dtr_HighestSquence.Close()

        Return True

    End Function

    Public Overrides Function SaveComplete() As Boolean

        ' Lets the owning screen refresh after a save.
        RaiseEvent Populate()

    End Function

    Public Overrides Function ValidateForm() As Boolean
        'Making sure the Form Description is not blank. 
        If txtDescription.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Description field.")
        End If

        ' Each blank field adds its own message, so both can be reported together.
        If txtFilePath.Text = Nothing Then
            AddErrorMessage("Please select a value for the Form File field.")
        End If

        Return True
    End Function


#End Region
    Private Sub SwTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwTextBox2.TextChanged

    End Sub
End Class
