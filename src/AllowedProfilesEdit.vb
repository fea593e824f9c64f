' Edit form for one allowed profile. The constructor takes a profile id, where -1 means a new
' record, and keeps it in txtProfileId. Overridden base-form hooks default the status, assign a
' new key, validate the fields and raise Populate after a save so a listener can refresh.
Imports melralin.solutions.globals
Imports melralin.solutions.swdbhelper.dbHelper
Imports melralin.solutions.swWindowControls

Partial Public Class AllowedProfilesEdit

    ''' <summary>
    ''' Raised only from SaveComplete so a subscriber can reload its list after this form saves.
    ''' </summary>
    Public Event Populate()

    Public Sub New(ByVal pnProfileId As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        If pnProfileId = -1 Then
            Me.Text = "Add New Allowed Profile"
            Me.cmbStatus.Text = "Active"
        Else
            Me.Text = "Edit Existing Allowed Profile "
        End If
        Me.cmbStatus.LoadComboBox()

        ' ValidateForm reads this id back to exclude the current record from the default-profile
        ' check; for a new record it holds -1.
        txtProfileId.Text = pnProfileId.ToString()

    End Sub

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        If bnew Then
            cmbStatus.SelectedIndex = 0
        End If

    End Function

    Public Overrides Function GetNewKey() As Boolean
        ' Writes a key from swglobals.GetKey into allowed_profile_id of the current row that
        ' myDataset binds for ZTableName.
        Me.BindingContext(Me.myDataset, Me.ZTableName).Current("allowed_profile_id") = swglobals.GetKey(Me.ZTableName, "allowed_profile_id")
        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean
        RaiseEvent Populate()
    End Function

    Public Overrides Function ValidateForm() As Boolean
        If Me.txtDescription.Text = Nothing Then
            Me.AddErrorMessage("Please enter a value for the Description field.")
        End If
        If Me.cmbStatus.Text = Nothing Then
            Me.AddErrorMessage("Please enter a value for the Status field.")
        End If
        '--check for other default providers
        If Me.cbDefaultProviderId.Checked Then
            Dim lnCnt As Integer
            Dim lcSQL As String
            Dim lcntReader As SqlClient.SqlDataReader
            ' Example: for a new record the text is "-1", so every row flagged 'Y' is counted;
            ' when editing id 12, flagged rows other than 12 are counted.
            lcSQL = "select count(*) from allowed_profiles where default_allowed_profile = 'Y' and allowed_profile_id != " & CLng(Val(Me.txtProfileId.Text)).ToString()
            lcntReader = ExecuteReader(gDBConnection1, CommandType.Text, lcSQL)
            If lcntReader.Read() Then
                ' If no row is read, lnCnt keeps its default of 0 and no error is added.
                lnCnt = intNullToEmpty(lcntReader(0))
            End If
            lcntReader.Close()
            If lnCnt > 0 Then
                Me.AddErrorMessage("Another Allowed Profile is selected as the default.  Please unselect that one first before enabling this Allowed Profile as the default.")
            End If
        End If
        Return True
    End Function

End Class
