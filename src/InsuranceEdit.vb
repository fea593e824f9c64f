Imports Melralin.Solutions
Imports melralin.solutions.globals

'-----------------------------------------------------------------------------
' <summary>
'    Insurance edit screen.
'    Log
'    2011/03/17    Added Insurance_id as key due to latest database definition changes
'    2011/11/09    Added taxonomy fields
'    2013/04/25    Inserting Payor Type from shared screen part 1278
'</summary>
'-----------------------------------------------------------------------------
Partial Public Class InsuranceEdit

    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    Friend WithEvents txtInsuranceId As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtName As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtZip As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents cmbPayorType As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents cmbBox33a As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents cmbBox33 As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents cmbBox32a As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents cmbBox32 As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents cmbBox25 As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents cmbTaxonomyType As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents cbTaxonomy As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbNM182Provider As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbGroupInsurance As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents btnLinkInsurance As Melralin.Solutions.swWindowControls.swButtonGeneric

#Region "Events and Delegates"

    Public Delegate Sub PopulateEventHandler()

    Public Event Populate As PopulateEventHandler

#End Region

#Region "Methods"

    '<summary>
    ' Generic function to create and assign a new key to the screen.  This function will only 
    ' be called if the bIsNew flag has not been set to False.
    '</summary>
    Public Overrides Function GetNewKey() As Boolean

        'ZPK (Client Side Key) Technique
        BindingContext(myDataset, ZTableName).Current("insurance_id") = swGlobals.GetKey(ZTableName, "insurance_id")

        ' The key comes from swGlobals.GetKey for this table's insurance_id and is written
        ' into the current bound row, so the new record has its id before it is saved.
        Return True

    End Function 'GetNewKey

    '<summary>
    ' Override function used to perform any screen specific logic after the save is complete.
    '</summary>
    Public Overrides Function SaveComplete() As Boolean

        ' Listeners of Populate are notified each time a save finishes, so they can reload
        ' their own data.
        RaiseEvent Populate()

    End Function

    '<summary>
    ' Overridable function for any screen specific logic for form validation.
    '</summary>
    Public Overrides Function ValidateForm() As Boolean

        'Check to see if the Name field has been entered.
        If txtName.Text = Nothing Then
            ' In Visual Basic an empty string compares equal to Nothing, so both a blank and
            ' an unset name add this message.
            AddErrorMessage("Please enter a value for the Name field.")
        End If

        Return True

    End Function

    '<summary>
    ' Overridable function to allow any screen specific logic to be performed after 
    ' the screen has been populated with data.
    '</summary>
    '<param name="bnew">Boolean flag specifying if the screen has been populated 
    ' with existing or new data.</param>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean


        ' Focus goes to Name, the one field this screen requires.
        txtName.Select()

        ' With Canadian or Australian settings the mask and validation are cleared so non-US
        ' postal codes can be typed. A new record also starts with an empty code.
        If swGlobals.gEnableCanadianSettings Or swGlobals.gEnableAustralianSettings Then
            txtZip.Z_Val_MaskEdit = ""
            txtZip.Z_Val_ValidationMode = 0
            If Me.bNew Then
                txtZip.Text = ""
            End If
        End If

        ' Claim-form defaults are applied only when insurance billing is on and only to a new
        ' record. Existing records keep their stored values.
        If swGlobals.gInsuranceBillingEnabled Then
            If bnew = True Then
                cmbBox25.Text = "Practice Tax ID"
                cmbBox32.Text = "Office Info"
                cmbBox32a.Text = "Office NPI"
                cmbBox33.Text = "Provider Name & Office Info"
                cmbBox33a.Text = "Provider NPI"
                cbTaxonomy.Checked = True
                cbNM182Provider.Checked = True
                cmbTaxonomyType.Text = "Performing"

                ' The same defaults are also written straight into the current row's bound
                ' columns. Payor type is set to "CI" only here, with no matching combo text.
                BindingContext(myDataset, ZTableName).Current(cmbBox25.ZColumnName) = "Practice Tax ID"
                BindingContext(myDataset, ZTableName).Current(cmbBox32.ZColumnName) = "Office Info"
                BindingContext(myDataset, ZTableName).Current(cmbBox32a.ZColumnName) = "Office NPI"
                BindingContext(myDataset, ZTableName).Current(cmbBox33.ZColumnName) = "Provider Name & Office Info"
                BindingContext(myDataset, ZTableName).Current(cmbBox33a.ZColumnName) = "Provider NPI"
                BindingContext(myDataset, ZTableName).Current(cmbTaxonomyType.ZColumnName) = "Performing"
                BindingContext(myDataset, ZTableName).Current(cmbPayorType.ZColumnName) = "CI"
            End If
        End If
    End Function


    Private Sub btnLinkInsurance_Click(sender As System.Object, e As System.EventArgs) Handles btnLinkInsurance.Click
        ' A blank or "0" id means this insurance has not been saved yet, and the link dialog
        ' needs a real id to load and store links.
        If txtInsuranceId.Text <> "" And txtInsuranceId.Text <> "0" Then
            Dim oLinked As New InsuranceLinked(CInt(txtInsuranceId.Text), txtName.Text)
            oLinked.ShowDialog()
        Else
            MessageBox.Show("Save this group insurance before trying to link charges")
        End If
    End Sub

    Private Sub cbGroupInsurance_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbGroupInsurance.CheckedChanged
        ' Linking is available only while the record is marked as a group insurance.
        If cbGroupInsurance.Checked Then
            btnLinkInsurance.Enabled = True
        Else
            btnLinkInsurance.Enabled = False
        End If
    End Sub
#End Region


End Class
