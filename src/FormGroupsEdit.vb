' Edit form for one form group row. The constructor takes the group id, with -1 meaning a new
' record, sets the caption and default status, and stores the id in txtGroupId. The overridden
' hooks supply a new key, raise Populate after saving, and check required fields plus a
' single-default-group rule against the form_groups table.
Imports melralin.solutions.globals
Imports melralin.solutions.swdbhelper.dbHelper

Partial Public Class FormGroupsEdit

#Region "Properties"
    Public Event Populate()

#End Region

#Region "Methods"
    Public Sub New(ByVal pnGroupId As Int32)
        InitializeComponent()

        If pnGroupId = -1 Then
            Me.Text = "Add New Form Group"
            Me.cmbStatus.Text = "Active"
        Else
            Me.Text = "Edit Existing Form Group "
        End If

        Me.cmbStatus.LoadComboBox()
        Me.txtGroupId.Text = pnGroupId.ToString
    End Sub

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        If bnew Then
            Me.cmbStatus.SelectedIndex = 0
        End If
    End Function

    Public Overrides Function GetNewKey() As Boolean
        ' Fills form_group_id on the current bound row with a key fetched for this table.
        Me.BindingContext(Me.myDataset, Me.ZTableName).Current("form_group_id") = swglobals.GetKey(Me.ZTableName, "form_group_id")
        Return True
    End Function


    Public Overrides Function SaveComplete() As Boolean
        ' Lets subscribers react once the save completes.
        RaiseEvent Populate()
    End Function

    Public Overrides Function ValidateForm() As Boolean
        If Me.txtDescription.Text = Nothing Then Me.AddErrorMessage("Please enter a value for the Description field.")
        If Me.cmbStatus.Text = Nothing Then Me.AddErrorMessage("Please enter a value for the Status field.")

        If Me.cbDefaultGroupId.Checked Then
            Dim _nGroupId As Long
            Long.TryParse(Me.txtGroupId.Text, _nGroupId)
            ' Counts other groups already flagged as default, excluding this one. For example,
            ' editing group 5 counts default rows with any id except 5. If the id text fails to
            ' parse, _nGroupId stays 0.
            Dim _sSql As String = "select count(*) from form_groups where default_form_group = 'Y' and form_group_id != " & _nGroupId.ToString
            Dim _oDr As SqlClient.SqlDataReader = ExecuteReader(swglobals.gDBConnection1, CommandType.Text, _sSql)

            Dim _intDefaultCount As Integer
            If _oDr.Read Then
                _intDefaultCount = swglobals.intNullToEmpty(_oDr(0))
            End If
            _oDr.Close()

            If _intDefaultCount > 0 Then Me.AddErrorMessage("Another Form Group is selected as the default.  Please unselect that one first before enabling this Form Group as the default.")
        End If

        Return True
    End Function

#End Region

#Region "Events"
    Private Sub FormGroupsEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub

#End Region

End Class
