' Edits one provider override setting, which pairs an insurance with a bill-with or tax ID
' instruction. The constructor fills the combo boxes and stores both IDs in text boxes. The
' overridden base-form hooks assign a new key, validate input and raise Populate after a save.
' Validation on a new record also queries provider_override_settings for an existing provider and
' insurance pair.
Imports melralin.solutions.globals
Imports melralin.solutions.swdbhelper
Imports System.Data.SqlClient

Partial Public Class ProviderOverrideOptionsEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

#Region " Declarations "
    Public Event Populate()
#End Region

    Public Sub New(ByVal pnProviderId As Integer, ByVal pnOverrideSettingsId As Integer)
        MyBase.New()

        InitializeComponent()

        cmbBillWith.LoadComboBox()
        cmbInsurance.LoadComboBox()
        cmbTaxId.LoadComboBox()

        ' An ID of zero means a new record, so it picks the add title.
        If pnOverrideSettingsId = 0 Then
            Me.Text = "Add Override Setting"
        Else
            Me.Text = "Edit Existing Override Setting"
        End If

        ' ifSettingExists later reads the provider ID back from this text box.
        txtProviderId.Text = pnProviderId.ToString
        txtOverrideSettingsId.Text = pnOverrideSettingsId.ToString
    End Sub

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        If bnew Then

        End If

        Return True

    End Function

    ''' <summary>
    ''' Writes a key from swglobals.GetKey into the current row bound to ZTableName.
    ''' </summary>
    Public Overrides Function GetNewKey() As Boolean
        'get the current empty row
        Me.BindingContext(myDataset, Me.ZTableName).Current("override_settings_id") = swglobals.GetKey(Me.ZTableName, "override_settings_id")
        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean
        ' Populate lets listeners refresh after a save.
        RaiseEvent Populate()
        Return True
    End Function

    Public Overrides Function ValidateForm() As Boolean

        Dim bError As Boolean = False
        Dim bWarning As Boolean = False
        Dim bRet As Boolean = True

        If cmbInsurance.Text = Nothing Or cmbInsurance.Text = "" Then
            AddErrorMessage("Please enter a value for the Insurance field.")
            bRet = False
        End If

        ' Passes when either instruction is filled and fails only when both are empty.
        If cmbBillWith.Text = "" And cmbTaxId.Text = "" Then
            AddErrorMessage("Please enter a value for the one of the Instruction fields.")
            bRet = False
        End If

        ' The duplicate query runs only for new records that passed the field checks.
        If bNew Then
            If bRet Then
                If ifSettingExists() Then
                    AddErrorMessage("An override with this Provider and Insurance already exists. Please edit the already existing override.")
                    bRet = False
                End If
            End If
        End If


        Return bRet

    End Function

    Function ifSettingExists() As Boolean
        Dim bRet As Boolean = False
        Dim reader As SqlDataReader
        ' CLng throws if the provider text is not numeric.
        Dim gsProviderId As String = CLng(txtProviderId.Text).ToString
        Dim gsInsuranceId As String = cmbInsurance.SelectedValue.ToString
        reader = dbHelper.ExecuteReader(swglobals.gDBConnection1, _
         CommandType.Text, "select a.override_settings_id from provider_override_settings a where a.provider_id=" + _
         gsProviderId + " and a.insurance_id='" + gsInsuranceId.Replace("'", "''") + "'")

        ' Any returned row means the pair already exists.
        While reader.Read()
            bRet = True
        End While
        reader.Close()

        Return bRet
    End Function

End Class
