' Edits a single settings record: every value is read from and written to the current row that the
' form's BindingContext exposes for myDataset and ZTableName. LoadComplete copies stored values
' into the controls and locks note-locking settings that are already set. LoadCPTInfo fills three
' charge combos and a CptCodeId list whose positions match the combo items, and the region
' handlers use that alignment to write ids back. SaveBegin rewrites the charge ids from hidden
' text boxes, and ValidateForm checks the logoff seconds and stores the pen colors. When
' gCallFromScheduler is set, both the charge combos and the charge part of SaveBegin are skipped.
Imports System.Data.SqlClient
Imports melralin.solutions.globals

Partial Public Class SystemDefaults
    Inherits swfrmStandardSave.swfrmStandardSave

    ''' <summary>
    ''' Fills controls from the current row after loading and always returns True.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bNew As Boolean) As Boolean
        Const cPasswordChar As Char = "*"c
        ' Setting Text raises TextChanged, so cmbScanDevices_SelectedIndexChanged runs and writes
        ' the same scan_device value back into the row.
        cmbScanDevices.Text = swglobals.sNullToEmpty(Me.BindingContext(myDataset, ZTableName).Current("scan_device"))

		'FB 3542 and PRB0037279 this is not working right, also not referred to anywhere in the sp's.  I think we are being forced to use the new color picker
		txtDefaultPenColor.Visible = False
		txtDefaultHighlighterColor.Visible = False

		'check if value exists
		If swglobals.sNullToEmpty(Me.BindingContext(myDataset, ZTableName).Current("default_pen_color")) <> "" Then
			' Only the pen color is checked for a stored value, but the highlighter color is read
			' in the same block. Any exception from either read is swallowed, and the combos keep
			' their current colors.
			Try
				cmbPenColor.Color = Color.FromName(swglobals.sNullToEmpty(Me.BindingContext(myDataset, ZTableName).Current("default_pen_color")))
				cmbHighlighterColor.Color = Color.FromName(swglobals.sNullToEmpty(Me.BindingContext(myDataset, ZTableName).Current("default_highlighter_color")))
			Catch ex As Exception
			End Try
		End If

		' In scheduler mode the charge combos stay empty and CptCodeId stays unfilled, which is
		' why SaveBegin skips the charge columns under the same flag.
		If Not swglobals.gCallFromScheduler Then
			LoadCPTInfo()
		End If
		' A certified setup forces encryption clean-up on and hides the box so it cannot be
		' cleared here.
		If swglobals.gCertified Then
			cbEncryptionCleanUp.Checked = True
			cbEncryptionCleanUp.Visible = False
		End If

		' Once a lock-notes value is stored (not null and not empty), the setting is read-only on
		' this form.
		If Not Me.BindingContext(myDataset, ZTableName).Current(cbLockNotes.ZColumnName) Is DBNull.Value Then
			If Me.BindingContext(myDataset, ZTableName).Current(cbLockNotes.ZColumnName) <> "" Then
				cbLockNotes.Enabled = False
			End If
		End If
		' Any non-null stored day count disables the field, including zero.
		If Not Me.BindingContext(myDataset, ZTableName).Current(txtNotesLockingNoDays.ZColumnName) Is DBNull.Value Then
			txtNotesLockingNoDays.Enabled = False
		End If
		' A stored password is masked and made read-only, so the form never shows its text.
		If Not Me.BindingContext(myDataset, ZTableName).Current(txtNotesLockingPassword.ZColumnName) Is DBNull.Value Then
			If Me.BindingContext(myDataset, ZTableName).Current(txtNotesLockingPassword.ZColumnName) <> "" Then
				txtNotesLockingPassword.PasswordChar = cPasswordChar
				txtNotesLockingPassword.Enabled = False
			End If
		End If


        Return True
    End Function

    ''' <summary>
    ''' Copies the hidden charge id text boxes into the row: empty text becomes DBNull, and anything
    ''' else is converted with CType, which throws on text that is not an integer.
    ''' </summary>
    Public Overrides Function SaveBegin() As Boolean
        If Not swglobals.gCallFromScheduler Then
            If txtChargeIdRegion_1_2.Text = "" Then
                Me.BindingContext(myDataset, ZTableName).Current("region_1_2_charge_id") = DBNull.Value
            Else
                Me.BindingContext(myDataset, ZTableName).Current("region_1_2_charge_id") = CType(txtChargeIdRegion_1_2.Text, Integer)
            End If
            If txtChargeIdRegion_3_4.Text = "" Then
                Me.BindingContext(myDataset, ZTableName).Current("region_3_4_charge_id") = DBNull.Value
            Else
                Me.BindingContext(myDataset, ZTableName).Current("region_3_4_charge_id") = CType(txtChargeIdRegion_3_4.Text, Integer)
            End If
            If txtChargeIdRegion_5.Text = "" Then
                Me.BindingContext(myDataset, ZTableName).Current("region_5_charge_id") = DBNull.Value
            Else
                Me.BindingContext(myDataset, ZTableName).Current("region_5_charge_id") = CType(txtChargeIdRegion_5.Text, Integer)
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Adds error messages through AddErrorMessage and still returns True; the color copy below
    ''' runs whatever the logoff check finds.
    ''' </summary>
    Public Overrides Function ValidateForm() As Boolean
        'make sure something is entered in this field
        If cbAutomaticLogoff.Checked Then
            'we should automatically exit the program after this much time is entered
            If Me.BindingContext(myDataset, ZTableName).Current(txtAutomaticLogoffSeconds.ZColumnName) Is DBNull.Value Then
                ' The seconds check only runs when logoff is on and the row has no value yet. If a
                ' value is already stored, the text is not checked.
                If txtAutomaticLogoffSeconds.Text = "" Then
                    AddErrorMessage("Please enter a value for the Automatic Logoff Seconds.")
                ElseIf Not IsNumeric(txtAutomaticLogoffSeconds.Text) Then
                    AddErrorMessage("Please enter a number for the Automatic Logoff Seconds.")
                Else
                    'convert to number of seconds
                    Try
                        ' The parse result is thrown away; it only tests the text. For example,
                        ' "12.5" passes IsNumeric but fails here, so the third message is added.
                        Integer.Parse(txtAutomaticLogoffSeconds.Text)
                    Catch ex As Exception
                        AddErrorMessage("Please enter a number of seconds for the Automatic Logoff Seconds.")
                    End Try
                End If
            End If
        End If

        ' The hidden text boxes carry each color's Name into the row on every validation, so a
        ' color picked in the combos is saved even though LoadComplete hides those boxes.
        txtDefaultPenColor.Text = cmbPenColor.Color.Name
		Me.BindingContext(myDataset, ZTableName).Current("default_pen_color") = txtDefaultPenColor.Text

		txtDefaultHighlighterColor.Text = cmbHighlighterColor.Color.Name
		Me.BindingContext(myDataset, ZTableName).Current("default_highlighter_color") = txtDefaultHighlighterColor.Text

		Return True

    End Function

    ''' <summary>
    ''' Splits active treatments into three two-column tables by treatment_cat_id 1, 2 and 3; rows
    ''' in other categories are dropped. The tables must not already have Display or Id columns, and
    ''' each counter assumes its table starts empty.
    ''' </summary>
    Private Sub LoadTreatmentCmbs()
        Dim iAdjunctiveIndex As Integer
        Dim iAdjustmentIndex As Integer
        Dim iRehabIndex As Integer

        AdjustmentList.Columns.Add(New System.Data.DataColumn("Display", GetType(System.String)))
        AdjustmentList.Columns.Add(New System.Data.DataColumn("Id", GetType(System.Int32)))

        AdjunctiveList.Columns.Add(New System.Data.DataColumn("Display", GetType(System.String)))
        AdjunctiveList.Columns.Add(New System.Data.DataColumn("Id", GetType(System.Int32)))

        RehabList.Columns.Add(New System.Data.DataColumn("Display", GetType(System.String)))
        RehabList.Columns.Add(New System.Data.DataColumn("Id", GetType(System.Int32)))

		Dim dr As SqlDataReader
		Dim strSelect As String = "select treatment_id, description, treatment_cat_id from treatments where status = 'Active' order by treatment_cat_id,sequence_no"

		dr = swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, strSelect)

		Do While dr.Read()
			If swglobals.intNullToEmpty(dr(2)) = 1 Then
				' The row is added first and then filled by position; each counter equals its
				' table's row count, so it points at the new row.
				AdjustmentList.Rows.Add(AdjustmentList.NewRow)
				AdjustmentList.Rows(iAdjustmentIndex)(0) = swglobals.sNullToEmpty(dr(1))
				AdjustmentList.Rows(iAdjustmentIndex)(1) = swglobals.intNullToEmpty(dr(0))
				iAdjustmentIndex += 1
			ElseIf swglobals.intNullToEmpty(dr(2)) = 2 Then
				AdjunctiveList.Rows.Add(AdjunctiveList.NewRow)
				AdjunctiveList.Rows(iAdjunctiveIndex)(0) = swglobals.sNullToEmpty(dr(1))
				AdjunctiveList.Rows(iAdjunctiveIndex)(1) = swglobals.intNullToEmpty(dr(0))
				iAdjunctiveIndex += 1
			ElseIf swglobals.intNullToEmpty(dr(2)) = 3 Then
				RehabList.Rows.Add(RehabList.NewRow)
				RehabList.Rows(iRehabIndex)(0) = swglobals.sNullToEmpty(dr(1))
				RehabList.Rows(iRehabIndex)(1) = swglobals.intNullToEmpty(dr(0))
				iRehabIndex += 1
			End If
		Loop
		dr.Close()

		' The tables are bound after they are filled, with Id as each combo's value.
		cmbAdjustmentDefault.DataSource = AdjustmentList
		cmbAdjustmentDefault.DisplayMember = "Display"
		cmbAdjustmentDefault.ValueMember = "Id"

		cmbAdjunctiveDefault.DataSource = AdjunctiveList
		cmbAdjunctiveDefault.DisplayMember = "Display"
		cmbAdjunctiveDefault.ValueMember = "Id"

		cmbRehabDefault.DataSource = RehabList
		cmbRehabDefault.DisplayMember = "Display"
		cmbRehabDefault.ValueMember = "Id"

	End Sub

	''' <summary>
	''' Lists the product names of TWAIN devices, skipping names the combo already holds, then opens
	''' the list. Using disposes the device manager before the dropdown opens.
	''' </summary>
	Private Sub pbGetScanDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbGetScanDevice.Click
		Dim x As Integer

		Using DevMan As New Vintasoft.Twain.DeviceManager
			DevMan.Open()
			For x = 0 To DevMan.Devices.Count - 1
				If Not cmbScanDevices.Items.Contains(DevMan.Devices(x).Info.ProductName) Then
					cmbScanDevices.Items.Add(DevMan.Devices(x).Info.ProductName)
				End If
			Next

		End Using

		cmbScanDevices.DroppedDown = True


	End Sub

	''' <summary>
	''' Handles both selection and typing, so any text in the combo goes straight into scan_device.
	''' </summary>
	Private Sub cmbScanDevices_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbScanDevices.SelectedIndexChanged, cmbScanDevices.TextChanged
		txtScanDevice.Text = cmbScanDevices.Text
		Me.BindingContext(myDataset, ZTableName).Current("scan_device") = cmbScanDevices.Text
	End Sub

	''' <summary>
	''' Fills the three region combos with active billing CPT codes, keeping CptCodeId in step with
	''' them. x is the index of the row being read, so CptCodeId(x) matches item x in each combo.
	''' For example, if region_1_2_charge_id holds 57 and the fourth row read has cpt_code_id 57, x
	''' is 3 and that combo selects index 3.
	''' </summary>
	Private Sub LoadCPTInfo()
		Dim x As Integer
		Dim iLastSelectedIdRegion_1_2 As Integer = -1
		Dim iLastSelectedIdRegion_3_4 As Integer = -1
		Dim iLastSelectedIdRegion_5 As Integer = -1
		Dim dr As SqlDataReader

		' Each item shows code/alternate, so a code with no alternate appears with a trailing
		' slash. The ORDER BY uses this display column, which keeps list order and CptCodeId order
		' the same.
		Dim strIdSelect As String = "select cpt_code_id, cpt_code + '/' + isnull(alternate_code,''), description from cpt_codes a "
		' With gInPhaseEnabled set, codes without an alternate code are left out, so a stored id
		' for such a code finds no match.
		If swglobals.gInPhaseEnabled Then
			strIdSelect &= " where status = 'Active' and alternate_code is not null and alternate_code != '' "
		Else
			strIdSelect &= " where status = 'Active' "
		End If
		strIdSelect &= " and type = 'Billing' "
		strIdSelect &= " order by 2"
		dr = swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, strIdSelect)

		Do While dr.Read
			CptCodeId.Add(dr(0))
			cmbChargeIdRegion_1_2.Items.Add(swglobals.sNullToEmpty(dr(1)) & " - " & swglobals.sNullToEmpty(dr(2)))
			cmbChargeIdRegion_3_4.Items.Add(swglobals.sNullToEmpty(dr(1)) & " - " & swglobals.sNullToEmpty(dr(2)))
			cmbChargeIdRegion_5.Items.Add(swglobals.sNullToEmpty(dr(1)) & " - " & swglobals.sNullToEmpty(dr(2)))

			If Not Me.BindingContext(myDataset, ZTableName).Current("region_1_2_charge_id") Is DBNull.Value Then
				' Ids are compared as strings because dr(0) and the row value are plain objects.
				If dr(0).ToString = Me.BindingContext(myDataset, ZTableName).Current("region_1_2_charge_id").ToString Then
					iLastSelectedIdRegion_1_2 = x
				End If
			End If
			If Not Me.BindingContext(myDataset, ZTableName).Current("region_3_4_charge_id") Is DBNull.Value Then
				If dr(0).ToString = Me.BindingContext(myDataset, ZTableName).Current("region_3_4_charge_id").ToString Then
					iLastSelectedIdRegion_3_4 = x
				End If
			End If
			If Not Me.BindingContext(myDataset, ZTableName).Current("region_5_charge_id") Is DBNull.Value Then
				If dr(0).ToString = Me.BindingContext(myDataset, ZTableName).Current("region_5_charge_id").ToString Then
					iLastSelectedIdRegion_5 = x
				End If
			End If

			x += 1
		Loop
		dr.Close()

		' The blank item sits past the end of CptCodeId. Choosing it gives empty Text, so the
		' handlers take the empty branch and never index CptCodeId with it.
		cmbChargeIdRegion_1_2.Items.Add("")
		cmbChargeIdRegion_3_4.Items.Add("")
		cmbChargeIdRegion_5.Items.Add("")

		' Setting SelectedIndex fires the region handler, which writes the same id back into the
		' row. With no match, the combo is cleared instead.
		If iLastSelectedIdRegion_1_2 >= 0 Then
			cmbChargeIdRegion_1_2.SelectedIndex = iLastSelectedIdRegion_1_2
		Else
			cmbChargeIdRegion_1_2.Text = ""
			cmbChargeIdRegion_1_2.SelectedIndex = -1
		End If
		If iLastSelectedIdRegion_3_4 >= 0 Then
			cmbChargeIdRegion_3_4.SelectedIndex = iLastSelectedIdRegion_3_4
		Else
			cmbChargeIdRegion_3_4.Text = ""
			cmbChargeIdRegion_3_4.SelectedIndex = -1
		End If
		If iLastSelectedIdRegion_5 >= 0 Then
			cmbChargeIdRegion_5.SelectedIndex = iLastSelectedIdRegion_5
		Else
			cmbChargeIdRegion_5.Text = ""
			cmbChargeIdRegion_5.SelectedIndex = -1
		End If

	End Sub

	''' <summary>
	''' Maps the chosen item to its cpt_code_id through CptCodeId and mirrors it in the hidden text
	''' box, which SaveBegin reads. A blank selection stores DBNull.
	''' </summary>
	Private Sub cmbChargeIdRegion_1_2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbChargeIdRegion_1_2.SelectedIndexChanged
		If cmbChargeIdRegion_1_2.Text = "" Then
			txtChargeIdRegion_1_2.Text = ""
		Else
			txtChargeIdRegion_1_2.Text = CptCodeId(cmbChargeIdRegion_1_2.SelectedIndex).ToString
		End If
		If txtChargeIdRegion_1_2.Text = "" Then
			Me.BindingContext(myDataset, ZTableName).Current("region_1_2_charge_id") = DBNull.Value
		Else
			Me.BindingContext(myDataset, ZTableName).Current("region_1_2_charge_id") = CType(txtChargeIdRegion_1_2.Text, Integer)
		End If
	End Sub

	''' <summary>
	''' Same mapping as region 1_2, for region_3_4_charge_id.
	''' </summary>
	Private Sub cmbChargeIdRegion_3_4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbChargeIdRegion_3_4.SelectedIndexChanged
		If cmbChargeIdRegion_3_4.Text = "" Then
			txtChargeIdRegion_3_4.Text = ""
		Else
			txtChargeIdRegion_3_4.Text = CptCodeId(cmbChargeIdRegion_3_4.SelectedIndex).ToString
		End If
		If txtChargeIdRegion_3_4.Text = "" Then
			Me.BindingContext(myDataset, ZTableName).Current("region_3_4_charge_id") = DBNull.Value
		Else
			Me.BindingContext(myDataset, ZTableName).Current("region_3_4_charge_id") = CType(txtChargeIdRegion_3_4.Text, Integer)
		End If
	End Sub

	''' <summary>
	''' Same mapping as region 1_2, for region_5_charge_id.
	''' </summary>
	Private Sub cmbChargeIdRegion_5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbChargeIdRegion_5.SelectedIndexChanged
		If cmbChargeIdRegion_5.Text = "" Then
			txtChargeIdRegion_5.Text = ""
		Else
			txtChargeIdRegion_5.Text = CptCodeId(cmbChargeIdRegion_5.SelectedIndex).ToString
		End If
		If txtChargeIdRegion_5.Text = "" Then
			Me.BindingContext(myDataset, ZTableName).Current("region_5_charge_id") = DBNull.Value
		Else
			Me.BindingContext(myDataset, ZTableName).Current("region_5_charge_id") = CType(txtChargeIdRegion_5.Text, Integer)
		End If
	End Sub

	''' <summary>
	''' Cuts the form down to the Misc and Scanning tabs and hides settings that belong to the
	''' removed tabs.
	''' </summary>
	Private Sub LoadStandAloneScheduler()
		Dim alListOfTabs As New ArrayList
		Dim tabCurrent As TabPage
		alListOfTabs.Add("tpMisc")
		alListOfTabs.Add("tpScanning")
		' The pages are copied into a new ArrayList, so removing pages does not change the
		' collection being looped over.
		For Each tabCurrent In New ArrayList(SwTabControl1.TabPages)
			If alListOfTabs.Contains(tabCurrent.Name) Then
			Else
				SwTabControl1.TabPages.Remove(tabCurrent)
			End If
		Next

		'This is on the security tab that has been removed
		lblSecurity.Visible = False
		cbAutomaticLogoff.Visible = False
		lblAutomaticLogoffSeconds.Visible = False
		txtAutomaticLogoffSeconds.Visible = False
		cbEncryptionCleanUp.Visible = False

		'This is on the Misc tab but too specific to NYC
		lblPenHighlighter.Visible = False
		lblPenColorCode.Visible = False
		cmbPenColor.Visible = False
		lblPenWidth.Visible = False
		txtDefaultPenWidth.Visible = False
		lblHighlighterColorCode.Visible = False
		cmbHighlighterColor.Visible = False
	End Sub

	''' <summary>
	''' Mirrors the external x-rays choice into its hidden text box and the row.
	''' </summary>
	Private Sub cmbExternalXrays_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbExternalXrays.SelectedIndexChanged
		txtExternalXrays.Text = cmbExternalXrays.Text
		Me.BindingContext(myDataset, ZTableName).Current("external_xrays") = txtExternalXrays.Text
	End Sub

	''' <summary>
	''' Adds a blank choice, then starts the combo from the hidden text box's value before hiding
	''' that box.
	''' </summary>
	Private Sub SystemDefaults_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		cmbExternalXrays.Items.Add("")
		cmbExternalXrays.Text = txtExternalXrays.Text

		txtExternalXrays.Visible = False
	End Sub

End Class
