' Form for adding or editing a single fee profile, where a profile id of -1 means a new one.
' Validation collects error messages instead of stopping at the first, and Populate is raised when
' the save completes.
Imports System.Windows.Forms
Imports System.Data

Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swColorPicker

Imports Melralin.Solutions.globals.swglobals
Imports Melralin.Solutions.swdbhelper


Partial Public Class FeeProfilesEdit
    Inherits swfrmStandardSave.swfrmStandardSave

    Public Shadows Event Populate()

    Public Sub New(ByVal pnProfileId As Integer)

        MyBase.New()
        InitializeComponent()

        If pnProfileId = -1 Then
            Me.Text = "Add New Fee Profile"
            cmbStatus.Text = "Active"
        Else
            Me.Text = "Edit Existing Fee Profile "
        End If

        cmbStatus.LoadComboBox()
        ' The id is kept in txtProfileId and read back by ValidateForm, so a new profile is
        ' checked with id -1.
        Me.txtProfileId.Text = pnProfileId.ToString

    End Sub

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        If bnew Then
            Me.cmbStatus.SelectedIndex = 0
        End If

    End Function

    Public Overrides Function GetNewKey() As Boolean

        ' Writes the generated key into the current row that the form binds through myDataset and
        ' ZTableName.
        BindingContext.Item(myDataset, ZTableName).Current("fee_profile_id") = GetKey(ZTableName, "fee_profile_id")
        Return True

    End Function

    Public Overrides Function SaveComplete() As Boolean

        RaiseEvent Populate()

    End Function

    Public Overrides Function ValidateForm() As Boolean

        If txtDescription.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Description field.")
        End If

        If cmbStatus.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Status field.")
        End If

        If cbDefaultProviderId.Checked Then

            Dim nProfileId As Long
            ' If parsing fails, nProfileId stays 0.
            Long.TryParse(txtProfileId.Text, nProfileId)
            ' Excludes this profile so that re-saving the current default passes, while a new
            ' profile (-1) counts every flagged one.
            Dim query As String = "select count(*) from fee_profiles where default_fee_profile = 'Y' and fee_profile_id != " & nProfileId.ToString
            Dim mySqlReader = dbHelper.ExecuteReader(gDBConnection1, Data.CommandType.Text, query)
            Dim nCount As Integer
            ' With no row returned, nCount stays 0 and the check passes.
            If mySqlReader.Read Then
                nCount = intNullToEmpty(mySqlReader.Item(0))
            End If
            mySqlReader.Close()

            If nCount > 0 Then
                AddErrorMessage("Another Fee Profile is selected as the default.  Please unselect that one first before enabling this Fee Profile as the default.")
            End If

        End If

        Return True

    End Function

End Class
