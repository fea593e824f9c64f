' Backs the provider edit form: it loads and saves one provider row through the form's
' BindingContext on myDataset/ZTableName, keeps the signature image in step with the ink panel,
' and maintains the provider's per-insurance override list through child editor forms. ProviderId
' is the shared key. SaveComplete refreshes it from the bound row before raising Populate, and the
' override queries, the main-provider check and the delete statement all read it. Child editors
' report back through their Populate event, which is wired to PopulateInsuranceOverrides so the
' list reloads after they save. The weekly work-hours combo boxes are filled from the scheduler's
' calendar settings, and the day checkboxes turn them on and off.
Imports melralin.solutions.globals
Imports melralin.solutions.swdbhelper

Partial Public Class ProviderEdit
  Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

  ''' <summary>
  ''' Parameterless delegate shape, matching reload handlers such as PopulateInsuranceOverrides that
  ''' take no arguments.
  ''' </summary>
  Public Delegate Sub PopulateEventHandler()

#Region "Standard Form"
  ''' <summary>
  ''' Puts focus in the first-name box and fills the override list for the current ProviderId. It
  ''' then runs the scheduler-only tab toggle.
  ''' </summary>
  Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
    txtFirstName.Focus()
    PopulateInsuranceOverrides()

    If gCallFromScheduler = True Then
      Dim sSelectedTabFirst As String
      'ProviderEdit gets populated, but all tabs EXCEPT the first physical tab don't appear to load correctly.
      'Doing a check and a toggle to show the correct information(running into countless CrossThread Exceptions)
      sSelectedTabFirst = TabControl1.SelectedTab.Name
      ' Layout is suspended so the tab switch and switch back are not laid out in between. Refresh
      ' then forces a full repaint of the restored tab.
      TabControl1.SuspendLayout()
      TabControl1.SelectTab(Me.TabPageWorkDays.Name)
      TabControl1.SelectTab(sSelectedTabFirst)
      TabControl1.ResumeLayout()
      TabControl1.Refresh()

    End If

  End Function

  ''' <summary>
  ''' Writes fresh provider_id and seq_no values into the current bound row, each taken from GetKey
  ''' for this table. Returns True unconditionally.
  ''' </summary>
  Public Overrides Function GetNewKey() As Boolean
    Me.BindingContext(myDataset, Me.ZTableName).Current("provider_id") = GetKey(Me.ZTableName, "provider_id")
    Me.BindingContext(myDataset, Me.ZTableName).Current("seq_no") = GetKey(Me.ZTableName, "seq_no")
    Return True
  End Function

#End Region

  'prevents user from changing main_provider flag when another main provider exists
  Private Sub DisableIsMainProvider()
    ' Looks for any other provider flagged main_provider = 'Y' and excludes this ProviderId. For
    ' example, if provider 5 is the main one, editing 5 returns no rows and the checkbox stays
    ' enabled, while editing 7 returns row 5 and disables it. One row is enough to disable it, and
    ' this method never enables it again.
    Dim sSql As String
    Dim drTemp As SqlClient.SqlDataReader
    Dim bIsMainProvider As Boolean = False

    sSql = "SELECT provider_id FROM"
    sSql &= " providers WHERE"
    sSql &= " main_provider = 'Y' AND"
    sSql &= " provider_id <> " & ProviderId.ToString

    drTemp = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSql)
    Do While drTemp.Read
      bIsMainProvider = True
      cbMainProvider.Enabled = False
    Loop
    ' The reader is closed only after the loop has drained every row.
    drTemp.Close()

  End Sub

  Public Overrides Function SaveComplete() As Boolean
    ' Re-reads the key from the bound row, so a provider inserted by this save has its new id
    ' before Populate handlers run and before the signature update below uses it.
    ProviderId = CInt(Me.BindingContext(myDataset, Me.ZTableName).Current("provider_id"))
    RaiseEvent Populate()
    Dim sSQL As String
    ' The two branches differ only in where the ink lives: the tablet control's own Ink, or its
    ' _inkOverlay otherwise. With strokes present, the rendered panel is stored. With none,
    ' signature_image is set to null, so a signature cleared on screen is also removed from the
    ' database.
    If gRunningOnTabletPC Then
      If ipSignature.Ink.Strokes.Count > 0 Then
        SaveCombinedImage()
      Else
        sSQL = "update providers set" & _
              " signature_image = null" & _
              " where provider_id = " & Me.BindingContext(myDataset, Me.ZTableName).Current("provider_id").ToString

        ' A failed update is only shown to the user, and SaveComplete still returns True.
        Try
          dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSQL)
        Catch ex As Exception
          MessageBox.Show(ex.ToString)
        End Try
      End If
    Else
      If ipSignature._inkOverlay.Ink.Strokes.Count > 0 Then
        SaveCombinedImage()
      Else
        sSQL = "update providers set" & _
              " signature_image = null" & _
              " where provider_id = " & Me.BindingContext(myDataset, Me.ZTableName).Current("provider_id").ToString

        Try
          dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSQL)
        Catch ex As Exception
          MessageBox.Show(ex.ToString)
        End Try
      End If
    End If

    Return True
  End Function

  ''' <summary>
  ''' The name fields are required only when gPMPVersion is False. In VB, comparing a string to
  ''' Nothing also matches "", so an empty box counts as missing. Messages are collected through
  ''' AddErrorMessage, and the function returns True in every case.
  ''' </summary>
  Public Overrides Function ValidateForm() As Boolean
    If Not gPMPVersion Then
      If txtFirstName.Text = Nothing Then
        AddErrorMessage("Please enter a value for the First Name field.")
      End If
      If txtLastName.Text = Nothing Then
        AddErrorMessage("Please enter a value for the Last Name field.")
      End If
    End If


    Return True
  End Function
  ''' <summary>
  ''' Asks for confirmation, then clears the strokes with ink input switched off, re-enables it, and
  ''' repaints. Only the screen is cleared here. The stored image is nulled by SaveComplete at the
  ''' next save, because the stroke count is then zero.
  ''' </summary>
  Private Sub pbClearSignature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbClearSignature.Click
    If MessageBox.Show("Are you sure you wish to clear this signature?", "Clear Validation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
      If gRunningOnTabletPC Then
        ipSignature.InkEnabled = False

        ipSignature.Ink.DeleteStrokes()
        ipSignature.InkEnabled = True
        ipSignature.Refresh()
      Else
        ipSignature._inkOverlay.Enabled = False
        ipSignature._inkOverlay.Ink.DeleteStrokes()
        ipSignature._inkOverlay.Enabled = True
        ipSignature.Refresh()
      End If
    End If

  End Sub
  ''' <summary>
  ''' Captures the signature panel as an image, keeps it in CombinedImage, and writes it to
  ''' Providers.signature_image for the current row's provider_id.
  ''' </summary>
  Private Sub SaveCombinedImage()
    CombinedImage = CreateScreenshot2(ipSignature)
    SaveVisitImageToDB(CInt(Me.BindingContext(myDataset, Me.ZTableName).Current("provider_id")), "Providers", "signature_image", CombinedImage)
  End Sub

  ''' <summary>
  ''' Hides the two id/password label-and-textbox pairs plus the stage label and combo, so only
  ''' scheduler-relevant fields remain.
  ''' </summary>
  Private Sub LoadStandAloneScheduler()
    lblRcopiaId.Visible = False
    txtRcopiaId.Visible = False
    lblRcopiaPassword.Visible = False
    txtRcopiaPassword.Visible = False
    lblMuStage.Visible = False
    cmbStage.Visible = False
  End Sub

  ''' <summary>
  ''' Both the token path and the email must be non-empty; the "" and Nothing checks cover each
  ''' case. The save runs whenever the sync setup reports a token. The button is disabled only if a
  ''' file ending in the email is found under the token path.
  ''' </summary>
  Private Sub btnConfigGoogleSync_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfigGoogleSync.Click
    If gAccessTokenPath = "" Or gAccessTokenPath = Nothing Then
      MessageBox.Show("Please config Access Token Path before continuing.")
    Else
      If txtEmail.Text = "" Or txtEmail.Text = Nothing Then
        MessageBox.Show("Please enter a value for the email field before continuing.")
      Else
        Dim tokenGenerated As Boolean = SchedulerGlobals.globals.RunGoogleSyncConfig(txtEmail.Text)
        If tokenGenerated Then
          Dim files As String()
          files = System.IO.Directory.GetFiles(gAccessTokenPath, "*" & txtEmail.Text, IO.SearchOption.AllDirectories)
          If files.Length > 0 Then
            btnConfigGoogleSync.Enabled = False
          End If
          Me.Save()
        End If

      End If
    End If
  End Sub

  ''' <summary>
  ''' Public so that child editors' Populate events can call it. Each call rebuilds the list from
  ''' scratch for the current ProviderId.
  ''' </summary>
  Public Sub PopulateInsuranceOverrides()

    Dim sSql As String
    Dim drTemp As SqlClient.SqlDataReader
    Dim dgRow As ListViewItem

    lvOverrideOptions.Items.Clear()

    ' Joins override settings to insurance on insurance_id, limits rows to this provider, and
    ' sorts them by insurance name.
    sSql = "select a.override_settings_id, b.name, a.bill_with, a.tax_id" & _
           " from provider_override_settings a, insurance b" & _
           " where a.provider_id=" & ProviderId.ToString & _
           " and a.insurance_id=b.insurance_id " & _
           " order by name"
    drTemp = swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, sSql)

    Do While drTemp.Read
      ' Column 0 holds the override_settings_id as text, and Edit and Remove read it back from
      ' SubItems(0). Null values become empty text, so a row never fails on a null name, bill_with
      ' or tax_id.
      dgRow = New ListViewItem((swglobals.intNullToEmpty(drTemp.Item(0))).ToString)
      dgRow.SubItems.Add(swglobals.sNullToEmpty(drTemp.Item(1)))
      dgRow.SubItems.Add(swglobals.sNullToEmpty(drTemp.Item(2)))
      dgRow.SubItems.Add(swglobals.sNullToEmpty(drTemp.Item(3)))

      lvOverrideOptions.AddRow(dgRow)
    Loop
    drTemp.Close()

  End Sub

  ''' <summary>
  ''' Opens the override editor with id 0 for a new entry. The editor is shown modeless, so the list
  ''' refresh arrives through its Populate event, not after Show returns.
  ''' </summary>
  Private Sub pbNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbNew.Click
    Dim provideroverride As ProviderOverrideOptionsEdit

    provideroverride = New ProviderOverrideOptionsEdit(ProviderId, 0)

    AddHandler provideroverride.Populate, AddressOf PopulateInsuranceOverrides
    CenterMdiWindow(provideroverride)
    provideroverride.Show()
  End Sub

  ''' <summary>
  ''' Needs a selection first. The override id comes from column 0 of the first selected index, and
  ''' Populate is hooked before Show so the list reloads after that editor saves.
  ''' </summary>
  Private Sub pbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEdit.Click
    Dim provideroverride As ProviderOverrideOptionsEdit

    If lvOverrideOptions.SelectedItems.Count <= 0 Then
      MessageBox.Show("Please select a row before pressing Edit")
      Exit Sub
    End If
    provideroverride = New ProviderOverrideOptionsEdit(ProviderId, CInt(lvOverrideOptions.Items.Item(lvOverrideOptions.SelectedIndices(0)).SubItems(0).Text))

    CenterMdiWindow(provideroverride)
    AddHandler provideroverride.Populate, AddressOf PopulateInsuranceOverrides
    provideroverride.Show()
  End Sub

  ''' <summary>
  ''' Reuses the Edit button's logic, including its empty-selection check.
  ''' </summary>
  Private Sub lvOverrideOptions_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvOverrideOptions.DoubleClick
    pbEdit.PerformClick()
  End Sub

  ''' <summary>
  ''' Despite the wording of the message, only an empty selection is rejected, and the first
  ''' selected row is the one removed.
  ''' </summary>
  Private Sub pbRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRemove.Click
    Dim sSQL As String

    If lvOverrideOptions.SelectedItems.Count <= 0 Then
      MessageBox.Show("Please select only one row before proceeding.")
      Exit Sub
    End If

    If (MessageBox.Show("Are you sure you wish to remove this override setting?", _
                   "Remove Confirmation", _
                   MessageBoxButtons.YesNo, _
                   MessageBoxIcon.Question)) = Windows.Forms.DialogResult.Yes Then

      ' The delete is limited by both provider_id and override_settings_id, so it only touches an
      ' override belonging to the provider being edited.
      sSQL = "delete from provider_override_settings" & _
            " where provider_id = " & ProviderId.ToString & " and override_settings_id = " & lvOverrideOptions.Items.Item(lvOverrideOptions.SelectedIndices(0)).SubItems(0).Text
      dbHelper.ExecuteNonQuery(gDBConnection1, _
                           CommandType.Text, _
                           sSQL)

      ' Reloads the list so the removed row disappears.
      PopulateInsuranceOverrides()
    End If
  End Sub

  ''' <summary>
  ''' Runs the main-provider lockout once, when the form loads, using the ProviderId present at that
  ''' time.
  ''' </summary>
  Private Sub ProviderEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    DisableIsMainProvider()
  End Sub

  ''' <summary>
  ''' Runs only when the provider is not already marked as added. The vendor-id lookup must succeed
  ''' first. The provider id is parsed with Convert.ToInt32, which throws if the id box is empty or
  ''' not numeric.
  ''' </summary>
  Private Sub btnPhysiotec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhysiotec.Click
    If Not cbAddedToPhysiotec.Checked Then
      If GetPhysiotecClmID(Convert.ToInt32(txtProviderId.Text)) Then
        ' Success means the response exactly equals this JSON text. Any other reply counts as a
        ' failure, including the same JSON with different spacing.
        If AddPhysiotecUserProcess(Convert.ToInt32(txtProviderId.Text), txtFirstName.Text, txtLastName.Text) = "{""success"":""User created""}" Then
          ' The checkbox is set and then the form is saved, so the added flag is persisted.
          cbAddedToPhysiotec.Checked = True
          Me.Save()
          MsgBox("Provider added to Physiotec.", MsgBoxStyle.OkOnly)
        Else
          MsgBox("Unable to add provider to Physiotec.", MsgBoxStyle.OkOnly)
        End If
      Else
        MsgBox("This Provider has not been set with a vendor id.", MsgBoxStyle.OkOnly)
      End If
    Else
      MsgBox("Provider has already been added to Physiotec.", MsgBoxStyle.OkOnly)
    End If
  End Sub
  ''' <summary>
  ''' Fills all 28 work-hour combos (start, break start, break end and end for each of seven days)
  ''' in three passes. First it loads each combo and removes the static item keyed "XXX". Next it
  ''' adds one time slot per scheduler time-scale step across a single day. Finally it clears each
  ''' selection.
  ''' </summary>
  Private Sub LoadTimeInterval()
    cmbMondayStartTime.LoadComboBox()
    cmbMondayBreakStartTime.LoadComboBox()
    cmbMondayBreakEndTime.LoadComboBox()
    cmbMondayEndTime.LoadComboBox()

    cmbTuesdayStartTime.LoadComboBox()
    cmbTuesdayBreakStartTime.LoadComboBox()
    cmbTuesdayBreakEndTime.LoadComboBox()
    cmbTuesdayEndTime.LoadComboBox()

    cmbWednesdayStartTime.LoadComboBox()
    cmbWednesdayBreakStartTime.LoadComboBox()
    cmbWednesdayBreakEndTime.LoadComboBox()
    cmbWednesdayEndTime.LoadComboBox()

    cmbThursdayStartTime.LoadComboBox()
    cmbThursdayBreakStartTime.LoadComboBox()
    cmbThursdayBreakEndTime.LoadComboBox()
    cmbThursdayEndTime.LoadComboBox()

    cmbFridayStartTime.LoadComboBox()
    cmbFridayBreakStartTime.LoadComboBox()
    cmbFridayBreakEndTime.LoadComboBox()
    cmbFridayEndTime.LoadComboBox()

    cmbSaturdayStartTime.LoadComboBox()
    cmbSaturdayBreakStartTime.LoadComboBox()
    cmbSaturdayBreakEndTime.LoadComboBox()
    cmbSaturdayEndTime.LoadComboBox()

    cmbSundayStartTime.LoadComboBox()
    cmbSundayBreakStartTime.LoadComboBox()
    cmbSundayBreakEndTime.LoadComboBox()
    cmbSundayEndTime.LoadComboBox()

    cmbMondayStartTime.RemoveStaticItem("XXX")
    cmbMondayBreakStartTime.RemoveStaticItem("XXX")
    cmbMondayBreakEndTime.RemoveStaticItem("XXX")
    cmbMondayEndTime.RemoveStaticItem("XXX")

    cmbTuesdayStartTime.RemoveStaticItem("XXX")
    cmbTuesdayBreakStartTime.RemoveStaticItem("XXX")
    cmbTuesdayBreakEndTime.RemoveStaticItem("XXX")
    cmbTuesdayEndTime.RemoveStaticItem("XXX")

    cmbWednesdayStartTime.RemoveStaticItem("XXX")
    cmbWednesdayBreakStartTime.RemoveStaticItem("XXX")
    cmbWednesdayBreakEndTime.RemoveStaticItem("XXX")
    cmbWednesdayEndTime.RemoveStaticItem("XXX")

    cmbThursdayStartTime.RemoveStaticItem("XXX")
    cmbThursdayBreakStartTime.RemoveStaticItem("XXX")
    cmbThursdayBreakEndTime.RemoveStaticItem("XXX")
    cmbThursdayEndTime.RemoveStaticItem("XXX")

    cmbFridayStartTime.RemoveStaticItem("XXX")
    cmbFridayBreakStartTime.RemoveStaticItem("XXX")
    cmbFridayBreakEndTime.RemoveStaticItem("XXX")
    cmbFridayEndTime.RemoveStaticItem("XXX")

    cmbSaturdayStartTime.RemoveStaticItem("XXX")
    cmbSaturdayBreakStartTime.RemoveStaticItem("XXX")
    cmbSaturdayBreakEndTime.RemoveStaticItem("XXX")
    cmbSaturdayEndTime.RemoveStaticItem("XXX")

    cmbSundayStartTime.RemoveStaticItem("XXX")
    cmbSundayBreakStartTime.RemoveStaticItem("XXX")
    cmbSundayBreakEndTime.RemoveStaticItem("XXX")
    cmbSundayEndTime.RemoveStaticItem("XXX")

    ' The range starts at the calendar's FirstDate and spans one day. With FirstDate at midnight
    ' and a 15-minute TimeScale, each combo gets 96 entries, from 12:00 AM to 11:45 PM.
    Dim dtStart As DateTime = SchedulerGlobals.globals.gScheduler.CalendarInfo.FirstDate
    Dim dtEnd As DateTime = SchedulerGlobals.globals.gScheduler.CalendarInfo.FirstDate.AddDays(1)

    While dtStart < dtEnd
      ' Display text and value are the same 12-hour "hh:mm tt" string, so a stored time must use
      ' that exact format to match an entry.
      cmbMondayStartTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbMondayBreakStartTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbMondayBreakEndTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbMondayEndTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))

      cmbTuesdayStartTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbTuesdayBreakStartTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbTuesdayBreakEndTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbTuesdayEndTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))

      cmbWednesdayStartTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbWednesdayBreakStartTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbWednesdayBreakEndTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbWednesdayEndTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))

      cmbThursdayStartTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbThursdayBreakStartTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbThursdayBreakEndTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbThursdayEndTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))

      cmbFridayStartTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbFridayBreakStartTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbFridayBreakEndTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbFridayEndTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))

      cmbSaturdayStartTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbSaturdayBreakStartTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbSaturdayBreakEndTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbSaturdayEndTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))

      cmbSundayStartTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbSundayBreakStartTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbSundayBreakEndTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))
      cmbSundayEndTime.AddItemString(dtStart.ToString("hh:mm tt"), dtStart.ToString("hh:mm tt"))

      ' The loop ends only because each pass advances by TimeScale. A zero or negative scale would
      ' never reach dtEnd.
      dtStart = dtStart + SchedulerGlobals.globals.gScheduler.CalendarInfo.TimeScale
    End While

    ' Setting a value of -1, which no time slot uses, leaves every combo with nothing preselected.
    cmbMondayStartTime.SelectedValue = -1
    cmbMondayBreakStartTime.SelectedValue = -1
    cmbMondayBreakEndTime.SelectedValue = -1
    cmbMondayEndTime.SelectedValue = -1

    cmbTuesdayStartTime.SelectedValue = -1
    cmbTuesdayBreakStartTime.SelectedValue = -1
    cmbTuesdayBreakEndTime.SelectedValue = -1
    cmbTuesdayEndTime.SelectedValue = -1

    cmbWednesdayStartTime.SelectedValue = -1
    cmbWednesdayBreakStartTime.SelectedValue = -1
    cmbWednesdayBreakEndTime.SelectedValue = -1
    cmbWednesdayEndTime.SelectedValue = -1

    cmbThursdayStartTime.SelectedValue = -1
    cmbThursdayBreakStartTime.SelectedValue = -1
    cmbThursdayBreakEndTime.SelectedValue = -1
    cmbThursdayEndTime.SelectedValue = -1

    cmbFridayStartTime.SelectedValue = -1
    cmbFridayBreakStartTime.SelectedValue = -1
    cmbFridayBreakEndTime.SelectedValue = -1
    cmbFridayEndTime.SelectedValue = -1

    cmbSaturdayStartTime.SelectedValue = -1
    cmbSaturdayBreakStartTime.SelectedValue = -1
    cmbSaturdayBreakEndTime.SelectedValue = -1
    cmbSaturdayEndTime.SelectedValue = -1

    cmbSundayStartTime.SelectedValue = -1
    cmbSundayBreakStartTime.SelectedValue = -1
    cmbSundayBreakEndTime.SelectedValue = -1
    cmbSundayEndTime.SelectedValue = -1

  End Sub

  ''' <summary>
  ''' Ties the four Monday combos' enabled state to the Monday checkbox. A cleared day keeps
  ''' whatever times were selected, but they cannot be edited.
  ''' </summary>
  Private Sub cbMonday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMonday.CheckedChanged
    If cbMonday.Checked Then
      cmbMondayBreakEndTime.Enabled = True
      cmbMondayBreakStartTime.Enabled = True
      cmbMondayEndTime.Enabled = True
      cmbMondayStartTime.Enabled = True
    Else
      cmbMondayBreakEndTime.Enabled = False
      cmbMondayBreakStartTime.Enabled = False
      cmbMondayEndTime.Enabled = False
      cmbMondayStartTime.Enabled = False
    End If
  End Sub

  ''' <summary>
  ''' Same pattern for Tuesday: the four combos follow the checkbox.
  ''' </summary>
  Private Sub cbTuesday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTuesday.CheckedChanged
    If cbTuesday.Checked Then
      cmbTuesdayBreakEndTime.Enabled = True
      cmbTuesdayBreakStartTime.Enabled = True
      cmbTuesdayEndTime.Enabled = True
      cmbTuesdayStartTime.Enabled = True
    Else
      cmbTuesdayBreakEndTime.Enabled = False
      cmbTuesdayBreakStartTime.Enabled = False
      cmbTuesdayEndTime.Enabled = False
      cmbTuesdayStartTime.Enabled = False
    End If
  End Sub

  Private Sub cbWednesday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbWednesday.CheckedChanged
    If cbWednesday.Checked Then
      cmbWednesdayBreakEndTime.Enabled = True
      cmbWednesdayBreakStartTime.Enabled = True
      cmbWednesdayEndTime.Enabled = True
      cmbWednesdayStartTime.Enabled = True
    Else
      cmbWednesdayBreakEndTime.Enabled = False
      cmbWednesdayBreakStartTime.Enabled = False
      cmbWednesdayEndTime.Enabled = False
      cmbWednesdayStartTime.Enabled = False
    End If
  End Sub

  Private Sub cbThursday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbThursday.CheckedChanged
    If cbThursday.Checked Then
      cmbThursdayBreakEndTime.Enabled = True
      cmbThursdayBreakStartTime.Enabled = True
      cmbThursdayEndTime.Enabled = True
      cmbThursdayStartTime.Enabled = True
    Else
      cmbThursdayBreakEndTime.Enabled = False
      cmbThursdayBreakStartTime.Enabled = False
      cmbThursdayEndTime.Enabled = False
      cmbThursdayStartTime.Enabled = False
    End If
  End Sub

  ''' <summary>
  ''' Friday's four combos follow its checkbox, like the other days.
  ''' </summary>
  Private Sub cbFriday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFriday.CheckedChanged
    If cbFriday.Checked Then
      cmbFridayBreakEndTime.Enabled = True
      cmbFridayBreakStartTime.Enabled = True
      cmbFridayEndTime.Enabled = True
      cmbFridayStartTime.Enabled = True
    Else
      cmbFridayBreakEndTime.Enabled = False
      cmbFridayBreakStartTime.Enabled = False
      cmbFridayEndTime.Enabled = False
      cmbFridayStartTime.Enabled = False
    End If
  End Sub

  Private Sub cbSaturday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSaturday.CheckedChanged
    If cbSaturday.Checked Then
      cmbSaturdayBreakEndTime.Enabled = True
      cmbSaturdayBreakStartTime.Enabled = True
      cmbSaturdayEndTime.Enabled = True
      cmbSaturdayStartTime.Enabled = True
    Else
      cmbSaturdayBreakEndTime.Enabled = False
      cmbSaturdayBreakStartTime.Enabled = False
      cmbSaturdayEndTime.Enabled = False
      cmbSaturdayStartTime.Enabled = False
    End If
  End Sub

  ''' <summary>
  ''' Last of the seven day handlers, all of which repeat the same enable rule. A change to that
  ''' rule has to be made in all seven, and in LoadTimeInterval's lists if a combo is added.
  ''' </summary>
  Private Sub cbSunday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSunday.CheckedChanged
    If cbSunday.Checked Then
      cmbSundayBreakEndTime.Enabled = True
      cmbSundayBreakStartTime.Enabled = True
      cmbSundayEndTime.Enabled = True
      cmbSundayStartTime.Enabled = True
    Else
      cmbSundayBreakEndTime.Enabled = False
      cmbSundayBreakStartTime.Enabled = False
      cmbSundayEndTime.Enabled = False
      cmbSundayStartTime.Enabled = False
    End If
  End Sub

End Class
