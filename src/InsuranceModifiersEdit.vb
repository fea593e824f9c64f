Imports Melralin.Solutions.swdbhelper.dbHelper
Imports melralin.solutions.globals.swglobals
Partial Public Class InsuranceModifiersEdit

    Public Event Populate()

    Private _CptCodeId As Integer
    ''' <summary>
    ''' Keeps track of the cpt code ID's that equal the index number in the combo box.
    ''' </summary>
    ''' <remarks></remarks>
    Private CptCodeId As New ArrayList

    ''' <summary>
    ''' Just incase we decide to add more buttons
    ''' </summary>
    ''' <remarks></remarks>
    Private EndingButtons As New ArrayList

    Private Initializing As Boolean = True


    Public Sub New(ByVal InsuranceId As Integer, ByVal Name As String, ByVal CptCodeId As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        txtInsName.Text = Name

        ' A CptCodeId of 0 means a new rule. When editing, the code is part of the key, so the
        ' combo is locked.
        If CptCodeId = 0 Then
            Me.Text = "Add New Insurance Modifier"
        Else
            Me.Text = "Edit Existing Insurance Modifier"
            cmbCptCode.Enabled = False
        End If

        ' Add any initialization after the InitializeComponent() call.
        txtInsuranceId.Text = InsuranceId.ToString
        txtCptCodeId.Text = CptCodeId.ToString

        _CptCodeId = CptCodeId

    End Sub

#Region " form events "

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        LoadCptCodes()

        ' Cleared only after the list is loaded, so selecting the linked code while loading does
        ' not write back to the bound row.
        Initializing = False

    End Function


    Public Overrides Function SaveComplete() As Boolean

        RaiseEvent Populate()
    End Function


    Public Overrides Function ValidateForm() As Boolean


        ' In VB an empty string equals Nothing, so a blank selection is rejected too.
        If cmbCptCode.Text = Nothing Then
            MyBase.AddErrorMessage("Please enter a Code to link this modifier too.")
            Return False
        End If

        Return True
    End Function

#End Region


    ''' <summary>
    ''' Load the codes into the combo box and set the index to the 
    ''' current cpt code id
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadCptCodes()

        Dim count As Integer = 0
        Dim selectedindex As Integer = -1

        Dim reader As SqlClient.SqlDataReader

        Dim sSQL As String = "select cpt_code_id, cpt_code, description "

        sSQL &= " from cpt_codes where type = 'Billing' "

        ' The linked code is included even when it is no longer active, so editing an existing
        ' rule still shows and selects its code. In add mode the id is 0 and only active or
        ' status-less codes are listed.
        sSQL &= " and ( (status = 'Active' or status is null) or (cpt_code_id = " & _CptCodeId.ToString & ") ) "

        sSQL &= " order by 2 "

        reader = ExecuteReader(gDBConnection1, CommandType.Text, sSQL)

        Do While reader.Read

            cmbCptCode.Items.Add(sNullToEmpty(reader("cpt_code")) & " - " & sNullToEmpty(reader("description")))
            ' Each id is added in step with its combo item, so a combo index is also the index of
            ' its id in this list.
            CptCodeId.Add(intNullToEmpty(reader("cpt_code_id")))

            If intNullToEmpty(reader("cpt_code_id")) = _CptCodeId Then
                selectedindex = count
            End If

            count = count + 1
        Loop

        reader.Close()

        ' Stays at -1 when no listed code matches, leaving the combo with nothing selected.
        If selectedindex >= 0 Then
            cmbCptCode.SelectedIndex = selectedindex
        End If
    End Sub

    Private Sub cmbCptCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCptCode.SelectedIndexChanged

        If Initializing = False Then

            txtCptCodeId.Text = CptCodeId.Item(cmbCptCode.SelectedIndex).ToString

            Me.BindingContext(myDataset, Me.ZTableName).Current("cpt_code_id") = CptCodeId.Item(cmbCptCode.SelectedIndex)

        End If
    End Sub
End Class
