Imports Melralin.Solutions

Partial Public Class ReferralsEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'Raised when a save has completed
    Event Populate()

#Region " Constructor "
    Public Sub New(ByVal pnPatientId As Integer)
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.cmbTitle.LoadComboBox()
        Me.cmbState.LoadComboBox()

        If pnPatientId = 0 Then
            Me.Text = "Add New Referrals"
        Else
            Me.Text = "Edit Existing Referrals "
        End If

        ' Zero marks a new record; the hidden key field is bound to patient_id.
        Me.txtPatientId.Text = pnPatientId.ToString

        'Change state to province for Canadian or Australian settings
        If globals.swglobals.gEnableCanadianSettings Or globals.swglobals.gEnableAustralianSettings Then
            ' Only the captions change here; LoadComplete adjusts the postal code input.
            Me.lblState.Text = "Province:"
            Me.lblZip.Text = "Postal Code:"
        End If
    End Sub
#End Region

#Region "Events"
    '*******************************************************************************************
    '
    'Purpose:   Get key for patient table
    '
    'Tables:    patient
    '
    '*******************************************************************************************
    Public Overrides Function GetNewKey() As Boolean
        Me.BindingContext(Me.myDataset, Me.ZTableName).Current("patient_id") = globals.swglobals.GetKey(Me.ZTableName, "patient_id")
        ' The hidden cbReferral box is bound to this column with the text "Y", so new rows are
        ' stored as referrals.
        Me.BindingContext(Me.myDataset, Me.ZTableName).Current("referral") = "Y"

        Return True
    End Function
    '*******************************************************************************************
    '
    'Purpose:   Notify listeners that the referral was saved
    '
    'Tables:    patient
    '
    '*******************************************************************************************
    Public Overrides Function SaveComplete() As Boolean
        'Raise event patient referal is added
        RaiseEvent Populate()

    End Function
    '*******************************************************************************************
    '
    'Purpose:   Check that first and last names are entered
    '
    'Tables:    patient
    '
    '*******************************************************************************************
    Public Overrides Function ValidateForm() As Boolean

        ' In Visual Basic, comparing a string with Nothing also matches an empty string, so a
        ' blank name adds this message.
        If Me.txtFirstName.Text = Nothing Then
            AddErrorMessage("Please enter a value for the First Name field.")
        End If

        If Me.txtLastName.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Last Name field.")
        End If


        Return True
    End Function
    '*******************************************************************************************
    '
    'Purpose:   Set focus to title field and apply regional settings
    '
    'Tables:    patient
    '
    '*******************************************************************************************
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        Me.cmbTitle.Select()

        ' An empty key means a new record, so the referral flag is set on both the checkbox and
        ' the bound row.
        If Me.txtPatientId.Text = Nothing Or Me.txtPatientId.Text = "" Then
            Me.cbReferral.Checked = True
            Me.BindingContext(Me.myDataset, Me.ZTableName).Current("referral") = "Y"
        End If

        'Changes for Canadian or Australian settings
        If globals.swglobals.gEnableCanadianSettings Or globals.swglobals.gEnableAustralianSettings Then
            'input mask change
            Me.txtZip.Z_Val_MaskEdit = ""
            ' Postal codes are free-form here, so no input mask or validation is applied to this
            ' field.
            Me.txtZip.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None

            If bnew = True Then
                ' Only new records are blanked, so postal codes already saved on existing records
                ' are kept.
                Me.txtZip.Text = ""
            End If
        End If

    End Function
    '*******************************************************************************************
    '
    'Purpose:   Print this label on current printer
    '
    'Tables:    None
    '
    '*******************************************************************************************
    Private Sub btnPrintLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintLabel.Click
        ' LabelPrinter takes a list of ids, so the current record's id is wrapped in a one-element
        ' array.
        Dim lapPatientIds(0) As String
        lapPatientIds(0) = Me.txtPatientId.Text
        Dim lfrmLabels As New SchedulerShared.LabelPrinter(New ArrayList(lapPatientIds), True)
        globals.swglobals.CenterMdiWindow(lfrmLabels)
        lfrmLabels.Show()
    End Sub
#End Region

End Class
